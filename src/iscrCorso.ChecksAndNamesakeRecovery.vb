' Checks, fills in and cross-links the enrollment form's fields. controlli blocks saving until the
' school, sex, required names and dates, and both privacy answers are present. The btnCF handler
' finds the birthplace's cadastral code, either from the OleDb towns table or from the
' foreign-state grid on frmmenu, then passes it with name, surname, birth date and SEX to CalcCF.
' BTMRECU lets the user pick a namesake in frmOmoni and copies that person's MySQL record into the
' form, optionally with the stored photo and signature. Most change handlers set the shared
' domanda flag, which iscrizione_Shown clears once the form appears.
Imports GarbeTo.modulo
Imports System.Data.OleDb
Imports HtmlAgilityPack
Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports itextsharp.text
Imports itextsharp.text.pdf
Imports GarbeTo.Conn


Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops at the first blocking problem. The two combo checks each switch to TabPage1 and open
    ''' the list. The four text and date checks are gathered so that every empty field turns red
    ''' before one message. The privacy check comes last.
    ''' </summary>
    Function controlli()
        'Funzione che viene richiamata per verificare de tutti i dati richiesti siano stati inseriti
        'Valori restituiti :
        '   -> False  -->     UscireDalContolli
        '   -> True   -->     comtinua

        ' Verifica Codice Autoscuola selezionato
        '---------------------------------------
        If codautos.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            codautos.Focus()
            ' Opening the drop-down puts the list in front of the user straight away, so they can
            ' pick without another click.
            codautos.DroppedDown = True
            Return False
        End If

        ' Verifica Sesso selezionato
        '---------------------------------------
        If SESSO.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Sesso'.")
            SESSO.Focus()
            SESSO.DroppedDown = True
            Return False
        End If

        ' Works as a flag rather than a count: it only ever becomes 1, and it lets all four checks
        ' run before the single message.
        Dim errori As Integer = 0

        ' Verifica Data Iscrizione
        '---------------------------------------
        If datiscr.MyDate.Text = "  /  /    " Then
            datiscr.MyDate.BackColor = Color.Red
            errori = 1
        End If

        ' Verifica Cognome
        '---------------------------------------
        If Trim(cog.Text) = "" Then
            cog.BackColor = Color.Red
            errori = 1
        End If

        ' Verifica Nome
        '---------------------------------------
        If Trim(Nom.Text) = "" Then
            Nom.BackColor = Color.Red
            errori = 1
        End If

        ' Verifica Data di Nascita
        '---------------------------------------
        If datn.MyDate.Text = "  /  /    " Then
            datn.MyDate.BackColor = Color.Red
            errori = 1
        End If

        'Controllo esistenza errori
        If errori = 1 Then
            MsgBox("I campi evidenziati in rosso non possono essere lasciati vuoti o non selezionati.")
            Return False
        End If

        ' Verifica su inserimento consenso al trattamento dei dati - PrivacyRule 
        '-----------------------------------------------------------------------
        If Not privCb1no.Checked And Not privCb1ok.Checked Or Not privCb2no.Checked And Not privCb2ok.Checked Then
            schede.SelectedTab = tabPrivacy
            MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
            Return False
        End If

        ' ritorno esito
        Return True

    End Function
    ''' <summary>
    ''' Shared by four controls, but it only acts when the sender is datn and holds a real date;
    ''' then it refreshes eta.
    ''' </summary>
    Private Sub cog_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SESSO.Validating, datn.Validating, Nom.Validating, cog.Validating
        If sender.Equals(datn) And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) Then
            Dim dateti As DateTime = CDate(datn.MyDate.Text)
            dateti = DateAdd("d", 1, dateti)
            ' Age is computed against today's date with the time part removed, through the round
            ' trip via ToShortDateString.
            eta = modulo.CalcolaEtascad(CDate(datn.MyDate.Text), CDate(Now.ToShortDateString))
        End If
    End Sub


    Private Sub codautos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles codautos.SelectedIndexChanged
        ' Marks the form as having unsaved changes; the same flag is set by the text and province
        ' handlers and cleared in iscrizione_Shown.
        domanda = True
    End Sub


    Private Sub btmStampe_Click(sender As System.Object, e As System.EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnCF.Click
        ' An Italian province takes precedence over the foreign state; the state grid is used only
        ' when no province is selected.
        If PROVN.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Then
                Dim localita As String = Locn.Text
                ' OleDb binds "?" placeholders by position, so the two AddWithValue calls must
                ' stay in this order whatever their names.
                Dim stringa As String = "SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?"
                Try
                    Using ccittaN As New OleDbConnection(strconncitta)
                        ccittaN.Open()
                        Dim dati As New DataTable
                        Dim command As New OleDbCommand(stringa, ccittaN)
                        command.Parameters.AddWithValue("@comune", Trim(localita))
                        command.Parameters.AddWithValue("@sigla", CStr(PROVN.SelectedItem))
                        Using Reader As OleDbDataReader = command.ExecuteReader
                            dati.Load(Reader)
                        End Using
                        ' When no row matches, CODCODF is cleared.
                        CODCODF.Text = ""
                        If dati.Rows.Count > 0 Then

                            ' A null codf leaves CODCODF empty, which later produces the "COD.
                            ' CATASTO missing" message instead of a calculation.
                            If Not IsDBNull(dati.Rows(0)("codf")) Then
                                CODCODF.Text = dati.Rows(0)("codf").ToString

                            End If

                        End If
                        command.Dispose()
                        dati.Dispose()

                    End Using
                Catch ex As Exception
                    MessageBox.Show("Errore archivio 'CITTA' : " & vbLf & ex.Message)

                End Try
            End If
        ElseIf STAEST.SelectedIndex > 0 Then
            ' Grid rows are offset by one from STAEST items because item 0 is the placeholder:
            ' state index 3 reads grid row 2.
            CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
        End If

        ' All five inputs must be present; SEX is the shared field also set when a record is
        ' recovered in BTMRECU_Click.
        If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And SEX <> "" And Trim(CODCODF.Text) <> "" Then
            Codf.Text = CalcCF(cog.Text, Nom.Text, CDate(datn.MyDate.Text), SEX, CODCODF.Text)
            Codf.BackColor = Color.White
        Else
            ' The message depends on the cause: with a cadastral code present, some other input is
            ' missing; without one, the birthplace lookup found nothing.
            If Trim(CODCODF.Text) <> "" Then
                MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
            Else
                MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each category checkbox's Tag indexes both matrANN, which holds five annotation controls per
    ''' category, and matrPatPData. Checking shows them and turns the box green; unchecking hides
    ''' them. The summary text is rebuilt either way.
    ''' </summary>
    Private Sub CBpAM_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBpDE.CheckedChanged, CBpD1E.CheckedChanged, CBpCE.CheckedChanged, CBpBE.CheckedChanged, CBpD.CheckedChanged, CBpC1E.CheckedChanged, CBpD1.CheckedChanged, CBpC.CheckedChanged, CBpC1.CheckedChanged, CBpA.CheckedChanged, CBpB.CheckedChanged, CBpA2.CheckedChanged, CBpB1.CheckedChanged, CBpA1.CheckedChanged, CBpAM.CheckedChanged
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
    ''' Rebuilds the comma-separated list in matrPatP order from each checked control's name, minus
    ''' its first three characters. For example, CBpB and CBpC1 checked give "B, C1". Writing
    ''' tPatPoss also fires Nom_TextChanged, which sets domanda.
    ''' </summary>
    Private Sub RIEMPICAMPI()
        tPatPoss.Text = ""
        For i As Integer = 0 To matrPatP.Count - 1
            If matrPatP(i).Checked Then
                If Trim(tPatPoss.Text) = "" Then
                    tPatPoss.Text = matrPatP(i).Name.Substring(3)
                Else
                    tPatPoss.Text = tPatPoss.Text & ", " & matrPatP(i).Name.Substring(3)
                End If
            End If
        Next

    End Sub

    ''' <summary>The categories held, under the name the documents (Stampe, stampepdf) read late-bound: tPatPoss.</summary>
    Public ReadOnly Property abiposs As MyTextBox
        Get
            Return tPatPoss
        End Get
    End Property

    Private Sub ann1AM_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ann5BE.SelectedIndexChanged, ann4BE.SelectedIndexChanged, ann3BE.SelectedIndexChanged, ann2BE.SelectedIndexChanged, ann5D.SelectedIndexChanged, ann1BE.SelectedIndexChanged, ann4D.SelectedIndexChanged, ann3D.SelectedIndexChanged, ann2D.SelectedIndexChanged, ann5D1.SelectedIndexChanged, ann1D.SelectedIndexChanged, ann4D1.SelectedIndexChanged, ann3D1.SelectedIndexChanged, ann2D1.SelectedIndexChanged, ann5C.SelectedIndexChanged, ann1D1.SelectedIndexChanged, ann5B.SelectedIndexChanged, ann4C.SelectedIndexChanged, ann5C1.SelectedIndexChanged, ann3C.SelectedIndexChanged, ann2C.SelectedIndexChanged, ann4C1.SelectedIndexChanged, ann4B.SelectedIndexChanged, ann1C.SelectedIndexChanged, ann3C1.SelectedIndexChanged, ann5B1.SelectedIndexChanged, ann2C1.SelectedIndexChanged, ann3B.SelectedIndexChanged, ann1C1.SelectedIndexChanged, ann2B.SelectedIndexChanged, ann4B1.SelectedIndexChanged, ann1B.SelectedIndexChanged, ann3B1.SelectedIndexChanged, ann2B1.SelectedIndexChanged, ann1B1.SelectedIndexChanged, ann5A.SelectedIndexChanged, ann4A.SelectedIndexChanged, ann3A.SelectedIndexChanged, ann2A.SelectedIndexChanged, ann1A.SelectedIndexChanged, ann5A2.SelectedIndexChanged, ann5A1.SelectedIndexChanged, ann4A2.SelectedIndexChanged, ann3A2.SelectedIndexChanged, ann4A1.SelectedIndexChanged, ann2A2.SelectedIndexChanged, ann5AM.SelectedIndexChanged, ann3A1.SelectedIndexChanged, ann4AM.SelectedIndexChanged, ann2A1.SelectedIndexChanged, ann1A1.SelectedIndexChanged, ann1A2.SelectedIndexChanged, ann3AM.SelectedIndexChanged, ann2AM.SelectedIndexChanged, ann1AM.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Tag is reset to 0 so that a value above 0 after the dialog means a record was chosen; that
    ''' value is used as the cod_ana key.
    ''' </summary>
    Private Sub BTMRECU_Click(sender As System.Object, e As System.EventArgs) Handles BTMRECU.Click
        BTMRECU.Tag = 0
        ' On "blocca" the dialog is skipped, Tag stays 0, and nothing is loaded.
        If ricercaOmoni(cog.Text.Trim, Nom.Text.Trim) = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(Me)
        End If
        If BTMRECU.Tag > 0 Then
            Dim DT As New DataTable
            Try
                Using Richiesta As New MySqlConnection(strMySqlConn)
                    Richiesta.Open()
                    Dim comando As String
                    ' The LEFT JOINs keep the person even when the address, photo or phone rows
                    ' are missing; those columns then come back as DBNull.
                    comando = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    comando += "topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,email, foto, firma from iscritti "
                    comando += "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    comando += "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    comando += "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana "
                    ' The key is converted with CInt and concatenated into the SQL text as a
                    ' number.
                    comando += "WHERE iscritti.cod_ana = " & CInt(BTMRECU.Tag)
                    DT = New DataTable
                    Dim command As New MySqlCommand(comando, Richiesta)
                    Using Reader As MySqlDataReader = command.ExecuteReader
                        DT.Load(Reader)
                    End Using

                    If DT.Rows.Count > 0 Then
                        ' A DBNull cell is not Nothing, so these checks pass for null columns too,
                        ' and ToString then writes an empty string into the field.
                        If DT.Rows(0)("cogn") IsNot Nothing Then
                            cog.Text = DT.Rows(0)("cogn").ToString
                        End If
                        If DT.Rows(0)("nom") IsNot Nothing Then
                            Nom.Text = DT.Rows(0)("nom").ToString
                        End If
                        ' An empty string from ToString means null, which avoids passing DBNull to
                        ' Format.
                        If DT.Rows(0)("datan").ToString <> "" Then
                            datn.MyDate.Text = Format(DT.Rows(0)("datan"), "dd/MM/yyyy")
                        End If
                        ' Province, town, foreign state and its code are copied only when
                        ' non-empty, so an existing selection is not blanked.
                        If Not IsDBNullOrEmpty(DT.Rows(0)("provn").ToString) Then
                            PROVN.Text = DT.Rows(0)("provn").ToString
                        End If
                        If Not IsDBNullOrEmpty(DT.Rows(0)("cittan").ToString) Then
                            Locn.Text = DT.Rows(0)("cittan").ToString
                        End If
                        If Not IsDBNullOrEmpty(DT.Rows(0)("statoesteso").ToString) Then
                            STAEST.Text = DT.Rows(0)("statoesteso").ToString
                        End If
                        If Not IsDBNullOrEmpty(DT.Rows(0)("cittae").ToString) Then
                            Loce.Text = DT.Rows(0)("cittae").ToString
                        End If
                        If Not IsDBNullOrEmpty(DT.Rows(0)("stat").ToString) Then
                            SiglaEst.Text = DT.Rows(0)("stat").ToString
                        End If
                        If DT.Rows(0)("sess") IsNot Nothing Then
                            SEX = DT.Rows(0)("sess").ToString
                        End If

                        ' Only "M" and "F" are mapped; any other value leaves the SESSO selection
                        ' as it was.
                        If SEX = "M" Then
                            SESSO.SelectedItem = "UOMO"
                        End If
                        If SEX = "F" Then
                            SESSO.SelectedItem = "DONNA"
                        End If

                        If DT.Rows(0)("codfis") IsNot Nothing Then
                            Codf.Text = DT.Rows(0)("codfis").ToString
                        End If

                        If DT.Rows(0)("indi") IsNot Nothing Then
                            Indr.Text = DT.Rows(0)("indi").ToString
                        End If

                        If DT.Rows(0)("cittar") IsNot Nothing Then
                            Locr.Text = DT.Rows(0)("cittar").ToString
                        End If

                        If DT.Rows(0)("capr") IsNot Nothing Then
                            Capr.Text = DT.Rows(0)("capr").ToString
                        End If

                        If DT.Rows(0)("provr") IsNot Nothing Then
                            PROVR.Text = DT.Rows(0)("provr").ToString
                        End If

                        If DT.Rows(0)("tel1") IsNot Nothing Then
                            Ntel1.Text = DT.Rows(0)("tel1").ToString
                        End If

                        If DT.Rows(0)("tel2") IsNot Nothing Then
                            Ntel2.Text = DT.Rows(0)("tel2").ToString
                        End If

                        If DT.Rows(0)("ubi1") IsNot Nothing Then
                            Dtel1.Text = DT.Rows(0)("ubi1").ToString
                        End If

                        If DT.Rows(0)("ubi2") IsNot Nothing Then
                            Dtel2.Text = DT.Rows(0)("ubi2").ToString
                        End If

                        If DT.Rows(0)("email") IsNot Nothing Then
                            INDIEMAIL.Text = DT.Rows(0)("email").ToString
                        End If

                        If DT.Rows(0)("cittadinanza") IsNot Nothing Then
                            Cittadi.Text = DT.Rows(0)("cittadinanza").ToString
                        Else
                            Cittadi.Text = ""
                        End If

                        If DT.Rows(0)("topo") IsNot Nothing Then
                            Topr.Text = DT.Rows(0)("topo").ToString
                        End If

                        If DT.Rows(0)("nciv") IsNot Nothing Then
                            NCIVR.Text = DT.Rows(0)("nciv").ToString
                        End If

                        If Not IsDBNull(DT.Rows(0)("foto")) Then
                            ' The photo-missing label is hidden as soon as a stored photo exists,
                            ' and shown again if the user declines to reuse it and no photo is loaded.
                            Label49.Visible = False
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FOTO' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                Label49.Visible = False
                                ' delfoto.Tag is set to "S" only when the stored photo is reused.
                                foto.Image = modulo.GetImageFromByteArray(DT.Rows(0)("foto"))
                                delfoto.Tag = "S"

                            Else
                                Label49.Visible = foto.Image Is Nothing
                            End If

                        End If
                        ' Unlike the photo, declining the signature changes nothing on screen:
                        ' Label50 and firma keep their current state.
                        If Not IsDBNull(DT.Rows(0)("firma")) Then
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FIRMA' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                firma.Image = modulo.GetImageFromByteArray(DT.Rows(0)("firma"))
                                Label50.Visible = False
                                delfirma.Tag = "S"
                            End If

                        End If

                    End If
                    command.Dispose()
                End Using

            Catch ex As Exception
                MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf & ex.Message)

            End Try
            ' Disposed outside the Try, so it runs whether the query succeeded or failed.
            DT.Dispose()
        End If
    End Sub

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' protmed is disabled on every opening from this form, before the modal dialog is shown.
        Portale.protmed.Enabled = False
        Portale.ShowDialog(Me)
    End Sub

    Private Sub Locn_KeyDown(sender As Object, e As KeyEventArgs) Handles Locn.KeyDown, Locr.KeyDown
        ' Enter in either town box validates that box immediately; suppressing the key stops the
        ' keystroke from reaching the text box.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            LOCN_Validaloca(sender)

        End If
    End Sub

    ''' <summary>
    ''' Any edit to these personal, address or contact fields, or to the category summary, marks the
    ''' form as changed.
    ''' </summary>
    Private Sub Nom_TextChanged(sender As System.Object, e As System.EventArgs) Handles Ntel2.TextChanged, Ntel1.TextChanged, Dtel2.TextChanged, Dtel1.TextChanged, NCIVR.TextChanged, Indr.TextChanged, Topr.TextChanged, Capr.TextChanged, Locr.TextChanged, Codf.TextChanged, Loce.TextChanged, SiglaEst.TextChanged, Locn.TextChanged, Nom.TextChanged, cog.TextChanged, tPatPoss.TextChanged
        domanda = True
    End Sub

    Private Sub PROVN_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PROVR.SelectedIndexChanged, PROVN.SelectedIndexChanged
        domanda = True
    End Sub

    ''' <summary>
    ''' A pending message means the form must not be used: it is shown and the form disposes itself.
    ''' Otherwise both change flags are cleared, so only edits made after the form appears count.
    ''' </summary>
    Private Sub iscrizione_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
        Else
            domanda = False
            savevariaz = False
        End If

    End Sub

    Private Sub MostraRegistri_Click(sender As System.Object, e As System.EventArgs) Handles MostraRegistri.Click
        ' tipocorsosigle is read at TIPCORSO's selected index, as a code list running in step with
        ' TIPCORSO. "A" and "B" add the licence-points wording to the title; "M", "P" and "K" add
        ' the C.Q.C./C.A.P. wording.
        If tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "A" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "B" Then
            VisRegistro.lTitolo.Text = VisRegistro.lTitolo.Text & " Recupero Punti Patente "
        End If
        If tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "M" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "P" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "K" Then
            VisRegistro.lTitolo.Text = VisRegistro.lTitolo.Text & " Recupero Punti C.Q.C./C.A.P. "
        End If
        VisRegistro.ShowDialog(Me)
    End Sub
    Private Sub iscrCorso_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Errors from any single form are ignored, so every open form is still made visible and
        ' restored to normal size.
        On Error Resume Next
        For Each fm As Form In Application.OpenForms
            fm.Visible = True
            fm.WindowState = FormWindowState.Normal
        Next fm
    End Sub

    Private Sub Button4_Click_2(sender As System.Object, e As System.EventArgs) Handles btnAcc.Click
        ' A positive candidate code opens acconti for an existing candidate.
        ' codicecandidatoricerca holds that code only while the dialog is open.
        If CInt(codicecandidato.Text) > 0 Then
            codicecandidatoricerca = codicecandidato.Text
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

        Else
            ' Otherwise the pending first payment fields are copied into firstAcco; an amount is
            ' carried only if it is above zero, formatted as currency in the current culture.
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

    Private Sub costo1_GotFocus(sender As Object, e As System.EventArgs) Handles cost11.GotFocus

        ' Turns the displayed value back into a plain number for editing, then selects all of it
        ' so that typing replaces it.
        If sender.text.trim <> "" Then
            sender.text = CDbl(sender.text)
        End If

        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0
        sender.SelectionLength = sender.text.length
    End Sub

    Private Sub cmbCorsiEst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCorsi.SelectedIndexChanged

        ' Index 0 means no course, so tipocorsocqc is empty. Otherwise it takes the first two
        ' characters of the matching item in cbmTipicorsosigle, which runs in step with cmbCorsi.
        If cmbCorsi.SelectedIndex = 0 Then
            tipocorsocqc = ""
        Else
            tipocorsocqc = cbmTipicorsosigle.Items(cmbCorsi.SelectedIndex).ToString.Substring(0, 2)
        End If
        ' Only codes starting with "I" or "E" allow a CQC request; any other code resets
        ' cmbCQCrich to its first item and locks it. With index 0 this reads item 0 of the code
        ' list.
        If cbmTipicorsosigle.Items(cmbCorsi.SelectedIndex).ToString.Substring(0, 1) = "I" Or cbmTipicorsosigle.Items(cmbCorsi.SelectedIndex).ToString.Substring(0, 1) = "E" Then
            cmbCQCrich.Enabled = True
        Else
            cmbCQCrich.SelectedIndex = 0
            cmbCQCrich.Enabled = False
        End If
        ' The title shows the chosen course only for C.Q.C. enrollments; other enrollment types
        ' keep their title.
        If TIPOISCR.SelectedItem = "CORSI C.Q.C." Then
            If cmbCorsi.SelectedIndex > 0 Then
                labTitolo.Text = TIPOISCR.SelectedItem & " - " & cmbCorsi.SelectedItem
            Else
                labTitolo.Text = TIPOISCR.SelectedItem
            End If
        End If
    End Sub

    Private Sub tipcqc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipcqc.SelectedIndexChanged
        ' The two combos mirror each other. A ComboBox raises SelectedIndexChanged only when the
        ' index actually changes, so the mutual updates stop after one round.
        corsCQCposs.SelectedIndex = tipcqc.SelectedIndex


    End Sub
    Private Sub corsCQCposs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles corsCQCposs.SelectedIndexChanged
        tipcqc.SelectedIndex = corsCQCposs.SelectedIndex
    End Sub


End Class
