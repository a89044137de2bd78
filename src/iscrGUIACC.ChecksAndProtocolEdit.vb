' Validates the form's data and runs an inline edit mode for the protocol and register fields. It
' also computes the codice fiscale, shows or hides grouped controls from checkboxes, and reloads a
' person found in the archive. controlli returns False at the first blocking problem.
' Button2_Click and btmconfmoddup_Click must run as a pair: the first locks the rest of the form
' while propat, datemi, nreg and datreg are editable, and the second validates them, copies them
' into display labels and unlocks the form. Button1_Click finds the place code through an OLE DB
' lookup or a grid row and passes it to CalcCF, while BTMRECU_Click loads one MySQL record picked
' through frmOmoni.
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.VisualStyles
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.ComponentModel
Imports System.Text.Json
Imports System.Net.Http
Imports System.Net.Http.Json

Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These editors are visible only between Button2_Click and a successful confirm, which copies
    ''' their values into lpropat, ldatemi, lnreg and ldatreg and hides them again.
    ''' </summary>
    Public WithEvents nreg As GarbeTo.MyTextBox
    Public WithEvents datreg As MiaData
    Public WithEvents datemi As MiaData
    Public WithEvents propat As MaskedTextBox

    ''' <summary>
    ''' Runs checks in a fixed order and returns True only when every one passes. Index 0 in the
    ''' combos counts as "nothing selected", and an unfilled date field reads as the literal mask "
    ''' /  /    ".
    ''' </summary>
    Public Function controlli()
        ' Each combo failure stops at once, switches to TabPage1 and opens the drop-down so the
        ' user can pick straight away.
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


        ' Text and date fields are not checked one at a time: every empty one is painted red
        ' before a single shared message. This code never resets the red colour.
        Dim vuoto As Integer = 0

        If datiscr.MyDate.Text = "  /  /    " Then
            datiscr.MyDate.BackColor = Color.Red
            vuoto = 1
        End If

        If Trim(cog.Text) = "" Then
            cog.BackColor = Color.Red
            vuoto = 1
        End If

        If Trim(Nom.Text) = "" Then
            Nom.BackColor = Color.Red
            vuoto = 1
        End If

        If datn.MyDate.Text = "  /  /    " Then
            datn.MyDate.BackColor = Color.Red
            vuoto = 1
        End If

        If vuoto = 1 Then
            MsgBox("I campi evidenziati in rosso non possono essere lasciati vuoti o non selezionati.")
            Return False
        End If


        ' Each of the two consent pairs needs at least one of its boxes (ok or no) ticked. For
        ' example, privCb1ok ticked with neither privCb2 box ticked still fails.
        If (privCb1no.Checked = False And privCb1ok.Checked = False) Or (privCb2no.Checked = False And privCb2ok.Checked = False) Then
            schede.SelectedTab = tabPrivacy
            MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' This handler is shared by four controls, but it only acts for datn. It recomputes eta from a
    ''' filled, parseable birth date through CalcolaEtascad and today's short date; validation is
    ''' never cancelled.
    ''' </summary>
    Private Sub cog_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cog.Validating, Nom.Validating, datn.Validating, SESSO.Validating
        If sender.Equals(datn) And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) Then
            Dim datadinasata = CDate(datn.MyDate.Text)
            datadinasata = DateAdd("d", 1, datadinasata)
            eta = CalcolaEtascad(datn.MyDate.Text, Now.ToShortDateString)
        End If
    End Sub

    Private Sub codautos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles codautos.SelectedIndexChanged
        ' Any change of school sets the domanda flag; this code does not read it.
        domanda = True
    End Sub

    Private Sub PROVN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PROVN.Validating
    End Sub

    ''' <summary>
    ''' Enters protocol edit mode. It shows the four editors, disables the surrounding groups and
    ''' every Button that is a direct child of BASE, and recolours GroupGA so the mode is visible.
    ''' Only btmconfmoddup_Click reverses these steps.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btmModProt.Click
        btnAnnulla.Visible = True
        propat.Visible = True
        datemi.Visible = True
        nreg.Visible = True
        datreg.Visible = True


        autoscuola.Enabled = False
        AnaRes.Enabled = False
        Groupdocum.Enabled = False
        GroupScans.Enabled = False
        GroupGuiAcc.Enabled = False

        ' OfType only walks BASE's direct children, so buttons nested inside child containers are
        ' not disabled here.
        For Each b In BASE.Controls.OfType(Of Button)()
            b.Enabled = False
        Next


        GroupGA.ForeColor = Color.Black
        GroupGA.BackColor = Color.DarkKhaki
        Label233.ForeColor = Color.Black
        Label234.ForeColor = Color.Black
        Label216.ForeColor = Color.Black
        Label217.ForeColor = Color.Black

        btmModProt.Visible = False
        BtmConfProt.Visible = True

        propat.Focus()

    End Sub

    ''' <summary>
    ''' Confirms the protocol edit. Every validation failure exits early and leaves edit mode open
    ''' with the form still locked; only when all checks pass does it copy values to labels and undo
    ''' what Button2_Click changed.
    ''' </summary>
    Private Sub btmconfmoddup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmConfProt.Click

        If Trim(propat.Text) <> "" Then
            Dim rx As Regex
            ' An empty protocol is allowed. A non-empty one must contain two digits, two capital
            ' letters and six digits, such as "12AB345678". The pattern is unanchored, so it only
            ' has to appear somewhere in the text.
            rx = New Regex("[0-9]{2}[A-Z]{2}[0-9]{6}")
            If Not rx.IsMatch(propat.Text) Then
                MsgBox("Il protocollo digitato non è valido. Il formato accettato è : '99XX999999'.")
                propat.Focus()
                Exit Sub
            End If
        End If

        ' An empty protocol re-enables the school combo. A protocol together with a chosen school
        ' (index above 0) locks it; with index 0, the combo's enabled state is left as it was.
        If propat.Text.Trim = "" Then
            codautos.Enabled = True
        Else
            If codautos.SelectedIndex > 0 Then
                codautos.Enabled = False
            End If
        End If


        ' Val reads leading digits, so "15" counts as a register number and needs a date, while
        ' "0" or "abc" give 0 and count as no number.
        If nreg.Text.Trim <> "" And Val(nreg.Text) > 0 Then
            If datreg.MyDate.Text = "  /  /    " Then
                MsgBox("Se digitato il 'Numero Registro', digitare la 'Data Iscrizione Registro'.")
                datreg.Focus()
                Exit Sub
            End If
        End If

        ' With no usable number the date must stay empty. A value such as "0" is then blanked, so
        ' lnreg shows empty rather than zero.
        If nreg.Text.Trim = "" Or Val(nreg.Text) = 0 Then
            If datreg.MyDate.Text <> "  /  /    " Then
                MsgBox("Se il 'Numero Registro' non viene digitato, la 'Data Iscrizione Registro' deve restare vuota.")
                datreg.Focus()
                Exit Sub
            Else
                nreg.Text = ""
            End If
        End If

        If Val(nreg.Text) > 0 Then
            ' checkregistro runs only for a positive number, and by this point the date is known
            ' to be filled, so CDate has text to parse. A False result leaves edit mode open.
            If Not checkregistro("ESAME", codicecandidato.Text, Me, Year(CDate(datreg.MyDate.Text)), nreg.Text) Then
                Exit Sub
            End If
        End If

        If Trim(propat.Text) <> "" Then
            lpropat.Text = propat.Text
        Else
            lpropat.Text = ""
        End If


        ' Mask-only dates are shown as empty labels rather than as the literal "  /  /    ".
        If datemi.MyDate.Text <> "  /  /    " Then
            ldatemi.Text = datemi.MyDate.Text
        Else
            ldatemi.Text = ""
        End If


        If datreg.MyDate.Text <> "  /  /    " Then
            ldatreg.Text = datreg.MyDate.Text
        Else
            ldatreg.Text = ""
        End If

        lnreg.Text = nreg.Text


        propat.Visible = False
        datemi.Visible = False
        nreg.Visible = False
        datreg.Visible = False


        autoscuola.Enabled = True
        AnaRes.Enabled = True
        Groupdocum.Enabled = True
        GroupScans.Enabled = True
        GroupGuiAcc.Enabled = True

        For Each b In BASE.Controls.OfType(Of Button)()
            b.Enabled = True
        Next


        GroupGA.ForeColor = Color.Yellow
        GroupGA.BackColor = Color.Navy
        Label216.ForeColor = Color.White
        Label217.ForeColor = Color.White
        Label233.ForeColor = Color.White
        Label234.ForeColor = Color.White

        btnAnnulla.Visible = False
        btmModProt.Visible = True
        BtmConfProt.Visible = False
    End Sub

    Private Sub btmStampe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Finds the birthplace code and then calculates the codice fiscale. When PROVN has a province
    ''' selected, the code comes from the city archive by town and province; otherwise it comes from
    ''' the foreign-state grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCF.Click

        ' If a province is selected but Locn is blank, no lookup runs and CODCODF keeps whatever
        ' value it already held.
        If PROVN.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Then
                Dim myquery As String
                Dim comstr As String
                comstr = Trim(Locn.Text)
                ' OLE DB matches "?" placeholders by position, so the two AddWithValue calls must
                ' keep the comune-then-sigla order; their names are ignored.
                myquery = "SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?"

                Try
                    Using connessioneCitta = New OleDb.OleDbConnection(strconncitta)
                        connessioneCitta.Open()

                        Dim mydatatablecodf As New DataTable()

                        Dim sqlSelect As New OleDb.OleDbCommand(myquery, connessioneCitta)
                        sqlSelect.Parameters.AddWithValue("@comune", comstr)
                        sqlSelect.Parameters.AddWithValue("@sigla", CStr(PROVN.SelectedItem))
                        Using mydatareadercodf As OleDb.OleDbDataReader = sqlSelect.ExecuteReader()

                            mydatatablecodf.Load(mydatareadercodf)

                        End Using
                        ' When no row or a null code comes back, CODCODF is cleared.
                        CODCODF.Text = ""
                        If mydatatablecodf.Rows.Count > 0 Then
                            If Not IsDBNull(mydatatablecodf.Rows(0)("codf")) Then
                                CODCODF.Text = mydatatablecodf.Rows(0)("codf").ToString()
                            End If
                        End If

                        sqlSelect.Dispose()
                        mydatatablecodf.Dispose()
                    End Using
                Catch ex1 As Exception
                    MessageBox.Show("Errore archivio 'CITTA' : " & vbLf + ex1.Message)
                End Try
            End If
        Else
            If STAEST.SelectedIndex > 0 Then
                ' The grid row is the combo index minus 1 because index 0 of STAEST is the empty
                ' choice. For example, index 3 reads row 2.
                CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString()
            End If
        End If

        ' All five inputs are required. When one is missing, the message depends on CODCODF: if it
        ' is filled, other data is missing; if it is empty, the place code is missing.
        If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And SEX <> "" And Trim(CODCODF.Text) <> "" Then
            Codf.Text = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)

            Codf.BackColor = Color.White
        Else
            If Trim(CODCODF.Text) <> "" Then
                MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
            Else
                MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shared by every category checkbox. sender is late-bound, and its Tag is the key into matrANN
    ''' and matrPatPData, so each checkbox's Tag must match an entry in both.
    ''' </summary>
    Private Sub CBpAM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CBpAM.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpA.CheckedChanged, CBpB1.CheckedChanged, CBpB.CheckedChanged, _
        CBpC1.CheckedChanged, CBpC.CheckedChanged, CBpD1.CheckedChanged, _
        CBpD.CheckedChanged, CBpC1E.CheckedChanged, CBpBE.CheckedChanged, CBpCE.CheckedChanged, CBpD1E.CheckedChanged, CBpDE.CheckedChanged
        If sender.checked = True Then

            ' Each matrANN entry holds at least five controls, indexes 0 to 4, which are shown or
            ' hidden together with the matching matrPatPData control.
            matrANN.Item(sender.tag).Item(0).Visible = True
            matrANN.Item(sender.tag).Item(1).Visible = True
            matrANN.Item(sender.tag).Item(2).Visible = True
            matrANN.Item(sender.tag).Item(3).Visible = True
            matrANN.Item(sender.tag).Item(4).Visible = True
            matrPatPData.Item(sender.tag).Visible = True

            sender.backcolor = Color.DarkOliveGreen
        Else
            matrPatPData.Item(sender.tag).Visible = False
            matrANN.Item(sender.tag).Item(0).Visible = False
            matrANN.Item(sender.tag).Item(1).Visible = False
            matrANN.Item(sender.tag).Item(2).Visible = False
            matrANN.Item(sender.tag).Item(3).Visible = False
            matrANN.Item(sender.tag).Item(4).Visible = False

            sender.backcolor = Color.Transparent

        End If

        ' RIEMPICAMPI runs after both checking and unchecking.
        RIEMPICAMPI()
    End Sub


    ''' <summary>
    ''' Tag is cleared first, so the load below runs only if something during the frmOmoni dialog
    ''' sets BTMRECU.Tag to a positive value. When ricercaOmoni returns "blocca", no dialog opens
    ''' and nothing is loaded.
    ''' </summary>
    Private Sub BTMRECU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTMRECU.Click
        BTMRECU.Tag = 0
        Dim Rin As String
        Rin = ricercaOmoni(cog.Text.Trim, Nom.Text.Trim)

        If Rin = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(Me)
        End If

        If BTMRECU.Tag > 0 Then
            Dim mydatatable As New DataTable()
            Try
                Using connessione = New MySqlConnection(strMySqlConn) ' Connessione in using (Dispose + close)
                    connessione.Open()
                    Dim strquerysel As String
                    strquerysel = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    strquerysel = strquerysel & "topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,ubi3,tel3, foto, firma from iscritti "
                    strquerysel = strquerysel & "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    strquerysel = strquerysel & "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    ' The selected key is passed through CInt before it is joined into the SQL, so
                    ' only an integer reaches the WHERE clause. The LEFT JOINs still return the
                    ' person when there are no interno, photo or phone rows; those columns then
                    ' come back as DBNull.
                    strquerysel = strquerysel & "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana WHERE iscritti.cod_ana = " & CInt(BTMRECU.Tag)

                    mydatatable = New DataTable()

                    Dim sqlSelect1 As New MySqlCommand(strquerysel, connessione)

                    Using mydatareader As MySqlDataReader = sqlSelect1.ExecuteReader()
                        mydatatable.Load(mydatareader)
                    End Using

                    ' Only the first returned row is used to fill the form.
                    If mydatatable.Rows.Count > 0 Then

                        If Not mydatatable.Rows(0)("cogn") Is Nothing Then
                            cog.Text = mydatatable.Rows(0)("cogn").ToString
                        End If

                        If Not mydatatable.Rows(0)("nom") Is Nothing Then
                            Nom.Text = mydatatable.Rows(0)("nom").ToString
                        End If


                        ' ToString turns a DBNull birth date into "", which skips the assignment;
                        ' otherwise the date is shown as dd/MM/yyyy.
                        If mydatatable.Rows(0)("datan").ToString <> "" Then
                            datn.MyDate.Text = Format(mydatatable.Rows(0)("datan"), "dd/MM/yyyy")
                        End If

                        If Not IsDBNullOrEmpty(mydatatable.Rows(0)("provn").ToString) Then
                            PROVN.Text = mydatatable.Rows(0)("provn").ToString
                        End If

                        If Not IsDBNullOrEmpty(mydatatable.Rows(0)("cittan").ToString) Then
                            Locn.Text = mydatatable.Rows(0)("cittan").ToString
                        End If
                        If Not IsDBNullOrEmpty(mydatatable.Rows(0)("statoesteso").ToString) Then
                            STAEST.Text = mydatatable.Rows(0)("statoesteso").ToString
                        End If
                        If Not IsDBNullOrEmpty(mydatatable.Rows(0)("cittae").ToString) Then
                            Loce.Text = mydatatable.Rows(0)("cittae").ToString
                        End If
                        If Not IsDBNullOrEmpty(mydatatable.Rows(0)("stat").ToString) Then
                            SiglaEst.Text = mydatatable.Rows(0)("stat").ToString
                        End If
                        If Not mydatatable.Rows(0)("sess") Is Nothing Then
                            SEX = mydatatable.Rows(0)("sess").ToString
                        End If
                        ' SESSO is set only for "M" or "F"; any other value leaves the combo
                        ' unchanged.
                        If SEX = "M" Then
                            SESSO.SelectedItem = "UOMO"
                        End If
                        If SEX = "F" Then
                            SESSO.SelectedItem = "DONNA"
                        End If
                        If Not mydatatable.Rows(0)("codfis") Is Nothing Then
                            Codf.Text = mydatatable.Rows(0)("codfis").ToString
                        End If
                        If Not mydatatable.Rows(0)("indi") Is Nothing Then
                            Indr.Text = mydatatable.Rows(0)("indi").ToString
                        End If

                        If Not mydatatable.Rows(0)("cittar") Is Nothing Then
                            Locr.Text = mydatatable.Rows(0)("cittar").ToString
                        End If
                        If Not mydatatable.Rows(0)("capr") Is Nothing Then
                            Capr.Text = mydatatable.Rows(0)("capr").ToString
                        End If
                        If Not mydatatable.Rows(0)("provr") Is Nothing Then
                            PROVR.Text = mydatatable.Rows(0)("provr").ToString
                        End If
                        If Not mydatatable.Rows(0)("tel1") Is Nothing Then
                            Ntel1.Text = mydatatable.Rows(0)("tel1").ToString
                        End If
                        If Not mydatatable.Rows(0)("tel2") Is Nothing Then
                            Ntel2.Text = mydatatable.Rows(0)("tel2").ToString
                        End If
                        If Not mydatatable.Rows(0)("ubi1") Is Nothing Then
                            Dtel1.Text = mydatatable.Rows(0)("ubi1").ToString
                        End If
                        If Not mydatatable.Rows(0)("ubi2") Is Nothing Then
                            Dtel2.Text = mydatatable.Rows(0)("ubi2").ToString
                        End If
                        If Not mydatatable.Rows(0)("cittadinanza") Is Nothing Then
                            Cittadi.Text = mydatatable.Rows(0)("cittadinanza").ToString
                        Else
                            Cittadi.Text = ""
                        End If
                        If Not mydatatable.Rows(0)("topo") Is Nothing Then
                            Topr.Text = mydatatable.Rows(0)("topo").ToString
                        End If
                        If Not mydatatable.Rows(0)("nciv") Is Nothing Then
                            NCIVR.Text = mydatatable.Rows(0)("nciv").ToString
                        End If
                        ' A stored photo is offered, not applied automatically. Declining keeps
                        ' the current image, and Label49 reappears only when foto has no image.
                        ' Accepting marks delfoto.Tag with "S".
                        If Not IsDBNull(mydatatable.Rows(0)("foto")) Then
                            Label49.Visible = False
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FOTO' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                Label49.Visible = False
                                foto.Image = GetImageFromByteArray(mydatatable.Rows(0)("foto"))
                                delfoto.Tag = "S"
                            Else
                                Label49.Visible = foto.Image Is Nothing
                            End If
                        End If

                        ' The signature follows the same choice as the photo. Accepting also hides
                        ' Label50 and marks delfirma.Tag with "S".
                        If Not IsDBNull(mydatatable.Rows(0)("firma")) Then
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FIRMA' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                firma.Image = GetImageFromByteArray(mydatatable.Rows(0)("firma"))
                                Label50.Visible = False
                                delfirma.Tag = "S"

                            End If
                        End If

                    End If

                    sqlSelect1.Dispose()
                End Using
            Catch ex1 As Exception
                MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf + ex1.Message)
            End Try
            mydatatable.Dispose()
        End If

    End Sub


End Class
