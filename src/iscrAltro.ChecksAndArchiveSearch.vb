' Validates the enrolment form, fills it from archive data and opens its side dialogs. The
' tax-code button gets a birthplace code from an OleDb place table, or from frmmenu.Desteri for
' foreign states. It passes that code with the personal data to CalcCF. The archive search runs
' ricercaOmoni and frmOmoni, then loads the chosen MySQL record, including an optional photo and
' signature. Other handlers show or hide per-category controls, keep each consent yes/no pair
' exclusive, open the payment dialogs, print a notice through informativa, and minimise or restore
' all open forms together.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Tag carries the record code that the archive search loads: the click handler sets it to
    ''' 0 before the search dialog and loads a record only if it is above zero afterwards.
    ''' </summary>
    Public WithEvents BTMRECU As System.Windows.Forms.Button
    ''' <summary>
    ''' dataaccold, cmbCausaliCod, txtCausale and impoold hold a date, a reason index, a reason text
    ''' and an amount; btnAcc copies them into firstAcco when the candidate code is not positive.
    ''' </summary>
    Public WithEvents dataaccold As GarbeTo.MiaData
    Public WithEvents cmbCausaliCod As System.Windows.Forms.ComboBox
    Public WithEvents txtCausale As GarbeTo.MyTextBox
    Public WithEvents impoold As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Stops at the first failing group and returns False, otherwise True. The groups run in order:
    ''' school code, sex, the four required fields, then consent. Index 0 of each combo counts as
    ''' "nothing selected".
    ''' </summary>
    Function controlli()
        If codautos.SelectedIndex = 0 Then
            Me.schede.SelectedTab = Me.TabPage1
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            Me.codautos.Focus()
            Me.codautos.DroppedDown = True
            Return False
        End If
        If Me.SESSO.SelectedIndex = 0 Then
            Me.schede.SelectedTab = Me.TabPage1
            MsgBox("Selezionare il 'Sesso'.")
            Me.SESSO.Focus()
            Me.SESSO.DroppedDown = True
            Return False

        End If
        ' The flag lets all four empty fields turn red before one shared message appears; the red
        ' colour is not cleared here.
        Dim conta As Integer =0

        ' "  /  /    " is the empty text of the date mask, so it means no date was typed.
        If Me.datiscr.MyDate.Text = "  /  /    " Then
            Me.datiscr.MyDate.BackColor = Color.Red
            conta = 1
        End If

        If Trim(Me.cog.Text) = "" Then
            Me.cog.BackColor = Color.Red
            conta = 1
        End If

        If (Trim(Me.Nom.Text) = "") Then
            Me.Nom.BackColor = Color.Red
            conta = 1
        End If

        If Me.datn.MyDate.Text = "  /  /    " Then
            Me.datn.MyDate.BackColor = Color.Red
            conta = 1
        End If
        If conta = 1 Then
            MsgBox("I campi evidenziati in rosso non possono essere lasciati vuoti o non selezionati.")
            Return False
        End If

        ' And binds tighter than Or, so this fails when either consent pair has neither box
        ' checked. Example: privCb1ok checked but privCb2ok and privCb2no both unchecked makes the
        ' second term True.
        If privCb1no.Checked = False And privCb1ok.Checked = False Or privCb2no.Checked = False And privCb2ok.Checked = False Then
            schede.SelectedTab=tabPrivacy
            MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
            Return False
        End If

        Return True
    End Function

    Private Sub btmStampe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCF.Click
        ' An Italian birthplace takes precedence. The foreign state is used only when no province
        ' is selected. A lookup that finds no row leaves CODCODF empty.
        If Me.PROVN.SelectedIndex > 0 Then
            If Trim(Me.Locn.Text) <> "" Then
                ' OleDb binds "?" markers by position, not by name, so the comune value must be
                ' added before the sigla value.
                Dim aliascom = "SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?"
                Try

                    ' apro la connessione
                    Using sqlConnection1 As New OleDbConnection(strconncitta)
                        sqlConnection1.Open()

                        ' definisco le variabili
                        Dim tbl As New DataTable
                        Dim cmd As OleDbCommand

                        ' eseguo la query
                        cmd = New OleDbCommand(aliascom, sqlConnection1)
                        cmd.Parameters.AddWithValue("@comune", Trim(Me.Locn.Text))
                        cmd.Parameters.AddWithValue("@sigla", CStr(Me.PROVN.SelectedItem))

                        Using reader = cmd.ExecuteReader
                            tbl.Load(reader)
                        End Using

                        ' No row or a null catasto code leaves CODCODF empty.
                        Me.CODCODF.Text = ""
                        If tbl.Rows.Count > 0 Then
                            If Not IsDBNull(tbl.Rows(0)("codf")) Then
                                Me.CODCODF.Text = tbl.Rows(0)("codf").ToString
                            End If

                        End If

                        ' libero risorse
                        cmd.Dispose()

                        tbl.Dispose()
                    End Using

                Catch ex As Exception
                    MessageBox.Show("Errore archivio 'CITTA' : " & vbLf & ex.Message)
                End Try


            End If
        ElseIf Me.STAEST.SelectedIndex > 0 Then

            ' The combo's item 0 is the placeholder, so the row index is shifted by one:
            ' SelectedIndex 3 reads Desteri row 2.
            Me.CODCODF.Text = frmmenu.Desteri("codf", Me.STAEST.SelectedIndex - 1).Value.ToString
        End If


        ' All five inputs must be present. SEX holds the single-letter sex code, not the combo
        ' text. On success the red highlight left by controlli is cleared.
        If Trim(Me.cog.Text) <> "" And Trim(Me.Nom.Text) <> "" And (Me.datn.MyDate.Text) <> "  /  /    " And (Me.SEX) <> "" And Trim(Me.CODCODF.Text) <> "" Then
            Me.Codf.Text = CalcCF(Me.cog.Text, Me.Nom.Text, Me.datn.MyDate.Text, Me.SEX, Me.CODCODF.Text)
            Me.Codf.BackColor = Color.White
            Exit Sub
        End If


        ' A place code that is present means other personal data is missing; otherwise the
        ' birthplace code is what is missing.
        If Trim(Me.CODCODF.Text) <> "" Then
            MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
        Else
            MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
        End If

    End Sub


    ''' <summary>
    ''' Each category checkbox's Tag is a row index into matrANN, which holds five controls per row,
    ''' and into matrPatPData. Checking shows that row and colours the box; unchecking hides the
    ''' row. RIEMPICAMPI runs in both cases.
    ''' </summary>
    Private Sub CBpAM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBpA.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpB.CheckedChanged, CBpB1.CheckedChanged, CBpC.CheckedChanged, CBpC1.CheckedChanged, CBpD.CheckedChanged, CBpD1.CheckedChanged, CBpBE.CheckedChanged, CBpCE.CheckedChanged, CBpC1E.CheckedChanged, CBpDE.CheckedChanged, CBpD1E.CheckedChanged, CBpAM.CheckedChanged
        If sender.checked = True Then

            matrANN(sender.tag)(0).Visible = True
            matrANN(sender.tag)(1).Visible = True
            matrANN(sender.tag)(2).Visible = True
            matrANN(sender.tag)(3).Visible = True
            matrANN(sender.tag)(4).Visible = True

            matrPatPData(sender.tag).Visible = True

            sender.backcolor = Color.DarkOliveGreen

        Else

            matrPatPData(sender.tag).Visible = False

            matrANN(sender.tag)(0).Visible = False
            matrANN(sender.tag)(1).Visible = False
            matrANN(sender.tag)(2).Visible = False
            matrANN(sender.tag)(3).Visible = False
            matrANN(sender.tag)(4).Visible = False

            sender.backcolor = Color.Transparent

        End If

        RIEMPICAMPI()
    End Sub


    ''' <summary>
    ''' Minimise and restore spread to every open form; a maximised state is not passed on.
    ''' </summary>
    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)
        If Me.WindowState = FormWindowState.Minimized Then
            For Each frm As Form In Application.OpenForms
                frm.WindowState = FormWindowState.Minimized
            Next
        ElseIf Me.WindowState = FormWindowState.Normal Then
            For Each frm As Form In Application.OpenForms
                frm.WindowState = FormWindowState.Normal
            Next
        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cercPortale.Click
        Portale.ShowDialog(Me)
    End Sub


    ''' <summary>
    ''' A non-empty messag is shown in msgeca and this form is then disposed. Otherwise savevariaz
    ''' and domanda are cleared and caricato is set.
    ''' </summary>
    Private Sub iscrizione_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
        Else
            savevariaz = False
            caricato = True
            domanda = False
        End If


    End Sub


    ''' <summary>
    ''' The round trip through CDbl rewrites the number in the current culture, so "12,50" in an
    ''' Italian culture shows as "12,5". Text that is not numeric throws here. The whole text is
    ''' then selected so that typing replaces it.
    ''' </summary>
    Private Sub costo1_GotFocus(sender As Object, e As EventArgs) Handles cost11.GotFocus
        If sender.text.trim <> "" Then
            sender.text = CDbl(sender.text)
        End If
        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0
        sender.SelectionLength = sender.text.length

    End Sub


    ''' <summary>
    ''' Tag is reset first so a dialog closed without a choice leaves it at 0 and nothing is loaded.
    ''' </summary>
    Private Sub BTMRECU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTMRECU.Click
        BTMRECU.Tag = 0
        If cog.Text.Trim = "" And Nom.Text.Trim = "" Then
            MsgBox("Per effettuare la ricerca in archivio è necessario indicare almeno una parte del cognome e/o del nome.")
            Exit Sub
        End If
        Dim esito As String
        ' "blocca" from ricercaOmoni means no archive match, so frmOmoni is not shown.
        esito = ricercaOmoni(cog.Text.Trim, Nom.Text.Trim)
        If esito = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(Me)
        End If
        If BTMRECU.Tag() > 0 Then

            Dim tbl2 As New DataTable

            Try
                Using cnMsql As New MySQLConnection(strMySqlConn)
                    cnMsql.Open()

                    Dim SQLexpr As String

                    SQLexpr = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    SQLexpr += "topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,email, foto, firma from iscritti "
                    SQLexpr += "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    SQLexpr += "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    SQLexpr += "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana "
                    ' CInt turns the Tag into an integer before it is joined into the query text.
                    ' The LEFT JOINs still return the person when the address, photo or phone rows
                    ' are missing; those columns then come back as DBNull.
                    SQLexpr += "WHERE iscritti.cod_ana = " & CStr(CInt(BTMRECU.Tag))

                    tbl2 = New DataTable

                    Dim cmd3 As MySQLCommand

                    ' eseguo la query
                    cmd3 = New MySQLCommand(SQLexpr, cnMsql)

                    Using reader3 = cmd3.ExecuteReader
                        tbl2.Load(reader3)
                    End Using

                    If tbl2.Rows.Count > 0 Then

                        ' Row values are DBNull rather than Nothing, so these tests pass for null
                        ' columns. DBNull.ToString gives "", so a null column empties the box.
                        If Not tbl2.Rows(0)("cogn") Is Nothing Then
                            Me.cog.Text = tbl2.Rows(0)("cogn").ToString
                        End If

                        If Not tbl2.Rows(0)("nom") Is Nothing Then
                            Me.Nom.Text = tbl2.Rows(0)("nom").ToString
                        End If

                        ' Formatting as dd/MM/yyyy matches the date mask; an empty value leaves
                        ' the current date in place.
                        If tbl2.Rows(0)("datan").ToString <> "" Then Me.datn.MyDate.Text = Format(tbl2.Rows(0)("datan"), "dd/MM/yyyy")

                        ' Unlike the other fields, these five keep their current text when the
                        ' archive value is empty.
                        If IsDBNullOrEmpty(tbl2.Rows(0)("provn").ToString) = False Then Me.PROVN.Text = tbl2.Rows(0)("provn").ToString
                        If IsDBNullOrEmpty(tbl2.Rows(0)("cittan").ToString) = False Then Me.Locn.Text = tbl2.Rows(0)("cittan").ToString
                        If IsDBNullOrEmpty(tbl2.Rows(0)("statoesteso").ToString) = False Then Me.STAEST.Text = tbl2.Rows(0)("statoesteso").ToString
                        If IsDBNullOrEmpty(tbl2.Rows(0)("cittae").ToString) = False Then Me.Loce.Text = tbl2.Rows(0)("cittae").ToString
                        If IsDBNullOrEmpty(tbl2.Rows(0)("stat").ToString) = False Then Me.SiglaEst.Text = tbl2.Rows(0)("stat").ToString

                        If Not tbl2.Rows(0)("sess") Is Nothing Then
                            Me.SEX = tbl2.Rows(0)("sess").ToString
                        End If

                        ' Only "M" and "F" change the combo; any other code leaves the current
                        ' selection.
                        If Me.SEX = "M" Then
                            Me.SESSO.SelectedItem = "UOMO"
                        End If
                        If Me.SEX = "F" Then
                            Me.SESSO.SelectedItem = "DONNA"
                        End If

                        If Not tbl2.Rows(0)("codfis") Is Nothing Then
                            Me.Codf.Text = tbl2.Rows(0)("codfis").ToString
                        End If

                        If Not tbl2.Rows(0)("indi") Is Nothing Then
                            Me.Indr.Text = tbl2.Rows(0)("indi").ToString
                        End If
                        If Not tbl2.Rows(0)("cittar") Is Nothing Then
                            Me.Locr.Text = tbl2.Rows(0)("cittar").ToString
                        End If
                        If Not tbl2.Rows(0)("capr") Is Nothing Then
                            Me.Capr.Text = tbl2.Rows(0)("capr").ToString
                        End If
                        If Not tbl2.Rows(0)("provr") Is Nothing Then
                            Me.PROVR.Text = tbl2.Rows(0)("provr").ToString
                        End If
                        If Not tbl2.Rows(0)("tel1") Is Nothing Then
                            Me.Ntel1.Text = tbl2.Rows(0)("tel1").ToString
                        End If
                        If Not tbl2.Rows(0)("tel2") Is Nothing Then
                            Me.Ntel2.Text = tbl2.Rows(0)("tel2").ToString
                        End If

                        If Not tbl2.Rows(0)("ubi1") Is Nothing Then
                            Me.Dtel1.Text = tbl2.Rows(0)("ubi1").ToString
                        End If
                        If Not tbl2.Rows(0)("ubi2") Is Nothing Then
                            Me.Dtel2.Text = tbl2.Rows(0)("ubi2").ToString
                        End If
                        If Not tbl2.Rows(0)("email") Is Nothing Then
                            Me.INDIEMAIL.Text = tbl2.Rows(0)("email").ToString
                        End If

                        If Not tbl2.Rows(0)("cittadinanza") Is Nothing Then
                            Me.Cittadi.Text = tbl2.Rows(0)("cittadinanza").ToString
                        Else
                            Cittadi.Text = ""
                        End If

                        If Not tbl2.Rows(0)("topo") Is Nothing Then
                            Me.Topr.Text = tbl2.Rows(0)("topo").ToString
                        End If

                        If Not tbl2.Rows(0)("nciv") Is Nothing Then
                            Me.NCIVR.Text = tbl2.Rows(0)("nciv").ToString
                        End If

                        ' The question is asked only when a photo is stored. Answering Yes loads
                        ' the bytes into the picture box and sets delfoto.Tag to "S".
                        If IsDBNull(tbl2.Rows(0)("foto")) = False Then
                            Label49.Visible = False
                            Dim response As DialogResult
                            response = MessageBox.Show("Si vuole utilizzare la stessa 'FOTO' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If response = DialogResult.Yes Then
                                Label49.Visible = False
                                foto.Image = GetImageFromByteArray(tbl2.Rows(0)("foto"))
                                delfoto.Tag = "S"
                            End If
                        End If

                        ' Same flow for the signature: on Yes the image is loaded, Label50 is
                        ' hidden and delfirma.Tag is set to "S".
                        If IsDBNull(tbl2.Rows(0)("firma")) = False Then
                            Dim response As DialogResult
                            response = MessageBox.Show("Si vuole utilizzare la stessa 'FIRMA' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If response = DialogResult.Yes Then
                                firma.Image = GetImageFromByteArray(tbl2.Rows(0)("firma"))
                                Label50.Visible = False
                                delfirma.Tag = "S"
                            End If
                        End If


                    End If

                    ' libero risorse
                    cmd3.Dispose()

                End Using

            Catch ex As Exception
                MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf & ex.Message)
            End Try
            ' Placed after the Try block so the table is disposed even when the query failed.
            tbl2.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Every open form is made visible again whenever this form gets focus.
    ''' </summary>
    Private Sub iscrAltro_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        For Each frm As Form In Application.OpenForms
            frm.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' CInt of empty or non-numeric candidate text throws. A positive code opens acconti with the
    ''' header data, and codicecandidatoricerca is set only while that dialog is open.
    ''' </summary>
    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles btnAcc.Click
        If CInt(codicecandidato.Text) > 0 Then
            codicecandidatoricerca = CInt(codicecandidato.Text)
            acconti.lcognome.Text = Me.cog.Text
            acconti.lnome.Text = Me.Nom.Text
            If Me.codautos.SelectedIndex > 0 Then
                acconti.lcodaut.Text = Me.codautos.SelectedItem
            End If
            If Me.datiscr.MyDate.Text <> "  /  /    " Then
                acconti.ldatareg.Text = Me.datiscr.MyDate.Text
            End If
            acconti.ltipoiscr.Text = Me.TIPOISCR.SelectedItem
            acconti.ShowDialog()
            codicecandidatoricerca = 0
        Else

            ' Otherwise firstAcco is filled from the fields held on this form. The amount is
            ' copied only when it is above zero, formatted with the current culture's currency
            ' format, so 150 shows as "€ 150,00" in an Italian culture.
            If impoold.Text.Trim <> "" Then
                If CDbl(impoold.Text) > 0 Then
                    firstAcco.timpo.Text = CDbl(impoold.Text).ToString("C")
                End If
            End If

            firstAcco.dataacc.MyDate.Text = dataaccold.MyDate.Text
            firstAcco.cmbCausali.SelectedIndex = cmbCausaliCod.SelectedIndex
            firstAcco.txtCausale.Text = txtCausale.Text
            firstAcco.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Both pairs are refreshed on every change. Checking a yes box unchecks its no box, which
    ''' raises privCb1no_CheckedChanged and repaints that box yellow. Only this handler sets
    ''' domanda.
    ''' </summary>
    Private Sub privCb1ok_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1ok.CheckedChanged, privCb2ok.CheckedChanged

        domanda = True

        If privCb1ok.Checked = True Then
            privCb1ok.ForeColor = Color.LawnGreen
            privCb1no.Checked = False
        Else
            privCb1ok.ForeColor = Color.Yellow
        End If

        If privCb2ok.Checked = True Then
            privCb2ok.ForeColor = Color.LawnGreen
            privCb2no.Checked = False
        Else
            privCb2ok.ForeColor = Color.Yellow
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the yes handler: checking a no box turns it red and unchecks the matching yes box,
    ''' which then turns yellow.
    ''' </summary>
    Private Sub privCb1no_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1no.CheckedChanged, privCb2no.CheckedChanged

        If privCb1no.Checked = True Then
            privCb1no.ForeColor = Color.Red
            privCb1ok.Checked = False

        Else
            privCb1no.ForeColor = Color.Yellow
        End If

        If privCb2no.Checked = True Then
            privCb2no.ForeColor = Color.Red
            privCb2ok.Checked = False

        Else
            privCb2no.ForeColor = Color.Yellow
        End If

    End Sub

    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        ' The document is printed only if the dialog returns OK, using the printer settings chosen
        ' there.
        If finestrastampa.ShowDialog = DialogResult.OK Then
            ' Imposto le proprieta della stampante scelta nel documento
            Me.documentodastampare.PrinterSettings = Me.finestrastampa.PrinterSettings
            Me.finestrastampa.Document = Me.documentodastampare
            'Lancio la stampa
            Me.finestrastampa.Document.Print()
        End If
    End Sub

    ''' <summary>
    ''' informativa draws the page from the event arguments and this form; assigning its result to e
    ''' changes only the local parameter.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        e = informativa(e, Me)
    End Sub


End Class
