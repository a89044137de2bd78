' Handles an enrolment form: it checks the required fields before saving, builds the Italian tax
' code from the birth place's cadastral code, reloads a namesake's earlier record from the MySQL
' registry, and prints the privacy notice. Birth places in Italy are looked up in an OleDb city
' archive. Foreign birth places are read from the grid on frmmenu. Edit, selection and text-change
' handlers set the shared domanda flag, which the Shown handler clears once the form is on screen.
' Two pairs of consent checkboxes are kept mutually exclusive, and controlli reads them.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb

Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every check passes. School code and sex are checked first, one at a
    ''' time: each switches to the first tab, opens its drop-down and stops. The four text and date
    ''' fields are then all checked together, so every empty one turns red before a single message
    ''' appears. The privacy consent is checked last.
    ''' </summary>
    Public Function controlli()
        ' Index 0 of these combo boxes counts as "nothing selected".
        If codautos.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            codautos.Focus()
            codautos.DroppedDown = True
            Return False
        End If
        If SESSO.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Sesso'.")
            SESSO.Focus()
            SESSO.DroppedDown = True
            Return False
        End If
        Dim controllo As Integer = 0
        ' This literal is the masked date box with no digits typed, so it means an empty date.
        If datiscr.MyDate.Text = "  /  /    " Then
            datiscr.MyDate.BackColor = System.Drawing.Color.Red
            controllo = 1
        End If
        If Trim(cog.Text) = "" Then
            cog.BackColor = System.Drawing.Color.Red
            controllo = 1
        End If
        If Trim(Nom.Text) = "" Then
            Nom.BackColor = System.Drawing.Color.Red
            controllo = 1
        End If
        If datn.MyDate.Text = "  /  /    " Then
            datn.MyDate.BackColor = System.Drawing.Color.Red
            controllo = 1
        End If
        If controllo = 1 Then
            MsgBox("I campi evidenziati in rosso non possono essere lasciati vuoti o non selezionati.")
            Return False
        End If
        ' Each consent pair needs one of its two boxes ticked, and a refusal also passes. For
        ' example, privCb1ok ticked but both privCb2 boxes clear makes the second clause True, so
        ' the check fails.
        If (Not privCb1no.Checked And Not privCb1ok.Checked) Or (Not privCb2no.Checked And Not privCb2ok.Checked) Then
            schede.SelectedTab = tabPrivacy
            MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
            Return False
        End If
        Return True
    End Function

    Private Sub cog_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SESSO.Validating, datn.Validating, Nom.Validating, cog.Validating
        ' The age is recalculated only when the birth-date box loses focus and holds a parseable
        ' date. The other controls share this handler but do nothing here.
        If sender.Equals(datn) And datn.MyDate.Text <> "  /  /    " AndAlso IsDate(datn.MyDate.Text) Then
            Dim date1 As Date
            date1 = CDate(datn.MyDate.Text)
            date1 = DateAdd("d", 1, date1)

            ' eta is computed from the birth date and today's date with its time part dropped.
            eta = CalcolaEtascad(CDate(datn.MyDate.Text), CDate(Now.ToShortDateString))
        End If
    End Sub

    Private Sub codautos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles codautos.SelectedIndexChanged
        ' domanda marks the form as having unsaved changes.
        domanda = True
    End Sub

    Private Sub btmStampe_Click(sender As System.Object, e As System.EventArgs) Handles btmStampe.Click
        ' Opens the print dialog as a modal child of this form.
        Stampe.ShowDialog(Me)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btnCF.Click
        ' prendo l'id del luogo di nascita
        If PROVN.SelectedIndex > 0 Then
            ' With a province chosen but no town typed, CODCODF keeps whatever it held before.
            If Trim(Locn.Text) <> "" Then
                Dim rs As DataTable
                Dim sql As String
                ' The ? placeholders are positional under OleDb, so the parameters must be added
                ' in this order, town then province; their names play no part.
                sql = "SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?"
                Try
                    Using cn As New System.Data.OleDb.OleDbConnection(strconncitta)
                        cn.Open()
                        rs = New DataTable
                        Dim cmd As New OleDbCommand(sql, cn)
                        cmd.Parameters.AddWithValue("@comune", Trim(Locn.Text))
                        cmd.Parameters.AddWithValue("@sigla", CStr(PROVN.SelectedItem))
                        Using dr As OleDbDataReader = cmd.ExecuteReader()
                            rs.Load(dr)
                        End Using
                        ' With no match or a null code, CODCODF is cleared.
                        If rs.Rows.Count > 0 AndAlso Not IsDBNull(rs.Rows(0)("codf")) Then
                            CODCODF.Text = rs.Rows(0)("codf").ToString
                        Else
                            CODCODF.Text = ""
                        End If
                        cmd.Dispose()
                        rs.Dispose()
                    End Using
                Catch ex As Exception
                    MessageBox.Show("Errore archivio 'CITTA' : " & vbLf & ex.Message)
                End Try
            End If
        Else
            If STAEST.SelectedIndex > 0 Then
                ' The grid row is the selected index minus one, because index 0 of STAEST holds no
                ' choice.
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
            End If
        End If
        ' Surname, name, birth date, sex and the cadastral code must all be present. SEX is the
        ' single letter set elsewhere (for example by the record reload below), not the combo
        ' text.
        If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And SEX <> "" And Trim(CODCODF.Text) <> "" Then
            Codf.Text = CalcCF(cog.Text, Nom.Text, CDate(datn.MyDate.Text), SEX, CODCODF.Text)
            Codf.BackColor = System.Drawing.Color.White
        Else
            ' The message depends on whether the cadastral code is what is missing or some other
            ' field.
            If Trim(CODCODF.Text) <> "" Then
                MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
            Else
                MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
            End If
        End If
    End Sub

    Private Sub BTMRECU_Click(sender As System.Object, e As System.EventArgs) Handles BTMRECU.Click
        ' Tag is reset so that a record loads only when the namesake dialog leaves a positive
        ' record id in it.
        BTMRECU.Tag = 0
        ' The "blocca" result means no namesake was found, so the dialog is skipped and Tag stays
        ' 0.
        If ricercaOmoni(cog.Text.Trim, Nom.Text.Trim) = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(Me)
        End If
        If BTMRECU.Tag > 0 Then
            Dim rs As New DataTable
            Dim sql As String
            Try
                Using cn As New MySqlConnection(strMySqlConn)
                    cn.Open() 'Apri SQL 
                    ' The LEFT JOINs keep the registry row even when there is no matching address,
                    ' photo or phone row; the columns from those tables then come back as DBNull.
                    sql = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    sql = sql & "topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,email, foto, firma from iscritti "
                    sql = sql & "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    sql = sql & "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    sql = sql & "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana"
                    ' CInt turns the Tag into an integer before it is joined into the SQL text.
                    sql = sql & " WHERE iscritti.cod_ana = " & CInt(BTMRECU.Tag)
                    rs = New DataTable
                    Dim cmd As New MySqlCommand(sql, cn)

                    Using dr As MySqlDataReader = cmd.ExecuteReader()
                        rs.Load(dr)
                    End Using

                    ' Filling these text boxes fires Nom_TextChanged, so a reload marks the form
                    ' as changed.
                    If rs.Rows.Count > 0 Then
                        If Not rs.Rows(0)("cogn") Is Nothing Then
                            cog.Text = rs.Rows(0)("cogn").ToString
                        End If
                        If Not rs.Rows(0)("nom") Is Nothing Then
                            Nom.Text = rs.Rows(0)("nom").ToString
                        End If
                        If rs.Rows(0)("datan").ToString <> "" Then
                            ' The stored date is shown as dd/MM/yyyy to match the date box's mask.
                            datn.MyDate.Text = Format(rs.Rows(0)("datan"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNullOrEmpty(rs.Rows(0)("provn").ToString) Then
                            PROVN.Text = rs.Rows(0)("provn").ToString
                        End If
                        If Not IsDBNullOrEmpty(rs.Rows(0)("cittan").ToString) Then
                            Locn.Text = rs.Rows(0)("cittan").ToString
                        End If
                        If Not IsDBNullOrEmpty(rs.Rows(0)("statoesteso").ToString) Then
                            STAEST.Text = rs.Rows(0)("statoesteso").ToString
                        End If
                        If Not IsDBNullOrEmpty(rs.Rows(0)("cittae").ToString) Then
                            Loce.Text = rs.Rows(0)("cittae").ToString
                        End If
                        If Not IsDBNullOrEmpty(rs.Rows(0)("stat").ToString) Then
                            SiglaEst.Text = rs.Rows(0)("stat").ToString
                        End If
                        If Not rs.Rows(0)("sess") Is Nothing Then
                            SEX = rs.Rows(0)("sess").ToString
                        End If
                        ' Only "M" and "F" change the combo; any other value leaves SESSO as it
                        ' was.
                        If SEX = "M" Then
                            SESSO.SelectedItem = "UOMO"
                        End If
                        If SEX = "F" Then
                            SESSO.SelectedItem = "DONNA"
                        End If
                        If Not rs.Rows(0)("codfis") Is Nothing Then
                            Codf.Text = rs.Rows(0)("codfis").ToString
                        End If
                        If Not rs.Rows(0)("indi") Is Nothing Then
                            Indr.Text = rs.Rows(0)("indi").ToString
                        End If
                        If Not rs.Rows(0)("cittar") Is Nothing Then
                            Locr.Text = rs.Rows(0)("cittar").ToString
                        End If
                        If Not rs.Rows(0)("capr") Is Nothing Then
                            Capr.Text = rs.Rows(0)("capr").ToString
                        End If
                        If Not rs.Rows(0)("provr") Is Nothing Then
                            PROVR.Text = rs.Rows(0)("provr").ToString
                        End If
                        If Not rs.Rows(0)("tel1") Is Nothing Then
                            Ntel1.Text = rs.Rows(0)("tel1").ToString
                        End If
                        If Not rs.Rows(0)("tel2") Is Nothing Then
                            Ntel2.Text = rs.Rows(0)("tel2").ToString
                        End If
                        If Not rs.Rows(0)("ubi1") Is Nothing Then
                            Dtel1.Text = rs.Rows(0)("ubi1").ToString
                        End If
                        If Not rs.Rows(0)("ubi2") Is Nothing Then
                            Dtel2.Text = rs.Rows(0)("ubi2").ToString
                        End If
                        If Not rs.Rows(0)("email") Is Nothing Then
                            INDIEMAIL.Text = rs.Rows(0)("email").ToString
                        End If
                        If Not rs.Rows(0)("cittadinanza") Is Nothing Then
                            Cittadi.Text = rs.Rows(0)("cittadinanza").ToString
                        Else
                            Cittadi.Text = ""
                        End If
                        If Not rs.Rows(0)("topo") Is Nothing Then
                            Topr.Text = rs.Rows(0)("topo").ToString
                        End If
                        If Not rs.Rows(0)("nciv") Is Nothing Then
                            NCIVR.Text = rs.Rows(0)("nciv").ToString
                        End If

                        ' The photo and signature are reused only if the user confirms. Tag "S" on
                        ' the delete buttons and the hidden placeholder labels show that an image
                        ' is now present.
                        If Not IsDBNull(rs.Rows(0)("foto")) Then
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FOTO' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                Label49.Visible = False
                                foto.Image = GetImageFromByteArray(CType(rs.Rows(0)("foto"), Byte()))
                                delfoto.Tag = "S"
                            End If
                        End If
                        If Not IsDBNull(rs.Rows(0)("firma")) Then
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FIRMA' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                firma.Image = GetImageFromByteArray(CType(rs.Rows(0)("firma"), Byte()))
                                Label50.Visible = False
                                delfirma.Tag = "S"
                            End If
                        End If
                    End If

                    cmd.Dispose()
                End Using

            Catch ex As Exception
                MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf & ex.Message)
            End Try
            ' The table is disposed after the Try, so it is released whether the query succeeded
            ' or failed.
            rs.Dispose()
        End If
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' protmed is disabled before the portal window opens modally.
        Portale.protmed.Enabled = False
        Portale.ShowDialog(Me)
    End Sub

    Private Sub Locn_KeyDown(sender As Object, e As KeyEventArgs) Handles Locn.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Return Then
            ' Suppressing Enter stops the key being handled further before the birth town is
            ' validated.
            e.SuppressKeyPress = True
            LOCN_Validaloca(sender)
        End If
    End Sub

    ''' <summary>
    ''' Any edit to these text fields marks the form as changed.
    ''' </summary>
    Private Sub Nom_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ntel2.TextChanged, Dtel2.TextChanged, Dtel1.TextChanged, NCIVR.TextChanged, Indr.TextChanged, Topr.TextChanged, Capr.TextChanged, Locr.TextChanged, Codf.TextChanged, Loce.TextChanged, SiglaEst.TextChanged, Locn.TextChanged, Nom.TextChanged, cog.TextChanged, Ntel1.TextChanged
        domanda = True
    End Sub

    Private Sub PROVN_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PROVR.SelectedIndexChanged, PROVN.SelectedIndexChanged
        domanda = True
    End Sub

    Private Sub iscrizione_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A pending message in messag means the form must not be used: the notice is shown, then
        ' the form is disposed.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Dispose()
            Return
        End If
        ' Shown fires after loading, so clearing the flags here discards changes raised by
        ' TextChanged while the controls were being filled.
        domanda = False
        savevariaz = False
    End Sub

    Private Sub iscrCorso_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Every open form is made visible and restored each time this form is activated; On Error
        ' Resume Next skips any form that raises an error.
        On Error Resume Next
        Dim forme As System.Windows.Forms.Form
        For Each forme In Application.OpenForms
            forme.Visible = True
            forme.WindowState = FormWindowState.Normal
        Next
    End Sub

    Private Sub Button4_Click_2(sender As System.Object, e As System.EventArgs) Handles btnAcc.Click
        ' A positive code means the candidate already exists, so the full payments dialog opens
        ' with that code. The shared search code is set to 0 again after the dialog closes.
        If CInt(codicecandidato.Text) > 0 Then 'il candidato e' gia' quadrillato
            codicecandidatoricerca = CInt(codicecandidato.Text)
            acconti.lcognome.Text = cog.Text
            acconti.lnome.Text = Nom.Text
            If codautos.SelectedIndex > 0 Then
                acconti.lcodaut.Text = codautos.SelectedItem
            End If
            If datiscr.MyDate.Text <> "  /  /    " Then
                acconti.ldatareg.Text = datiscr.MyDate.Text
            End If
            acconti.ltipoiscr.Text = TIPOISCR.SelectedItem
            acconti.ShowDialog()
            codicecandidatoricerca = 0
        Else        'casi particolari

            ' Otherwise the first-payment dialog is prefilled from the stored amount, date and
            ' reason. The amount is shown as currency only when it is greater than zero.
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

    Private Sub costo1_GotFocus(sender As Object, e As EventArgs) Handles cost11.GotFocus
        ' Uses late binding on sender: the text is replaced by its numeric value, highlighted, and
        ' fully selected so that typing overwrites it.
        If sender.text.trim <> "" Then sender.text = CDbl(sender.text)
        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0
        sender.SelectionLength = sender.text.length
    End Sub

    Private Sub privCb1ok_CheckedChanged(sender As Object, e As EventArgs) Handles privCb2ok.CheckedChanged, privCb1ok.CheckedChanged
        ' One handler serves both "yes" boxes and recolours both pairs. Ticking "yes" clears the
        ' matching "no", which runs the "no" handler and turns that box yellow.
        If privCb1ok.Checked Then
            privCb1ok.ForeColor = Color.LawnGreen
            privCb1no.Checked = False
        Else
            privCb1ok.ForeColor = Color.Yellow
        End If
        If privCb2ok.Checked Then
            privCb2ok.ForeColor = Color.LawnGreen
            privCb2no.Checked = False
        Else
            privCb2ok.ForeColor = Color.Yellow
        End If
    End Sub

    Private Sub privCb1no_CheckedChanged(sender As Object, e As EventArgs) Handles privCb2no.CheckedChanged, privCb1no.CheckedChanged
        ' Mirror of the "yes" handler: ticking "no" clears the matching "yes", so each pair never
        ' has both boxes ticked.
        If privCb1no.Checked Then
            privCb1no.ForeColor = Color.Red
            privCb1ok.Checked = False
        Else
            privCb1no.ForeColor = Color.Yellow
        End If
        If privCb2no.Checked Then
            privCb2no.ForeColor = Color.Red
            privCb2ok.Checked = False
        Else
            privCb2no.ForeColor = Color.Yellow
        End If
    End Sub

    Private Sub BASE_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles BASE.Paint

    End Sub

    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The printer chosen in the dialog is copied into the document before Print raises its
            ' PrintPage event.
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' The page content comes from informativa, which receives the event arguments and this
        ' form.
        e = informativa(e, Me)
    End Sub

End Class
