' Event handlers for a candidate enrolment form, covering five areas: opening the mobile-app user
' dialog pre-filled from the form, showing or deleting the payment requests whose ids sit in
' idRichPA and IdRichpaes, editing the price grid through the ConfPrezzi dialog, toggling
' special-character input, and field focus and Enter handling. Handlers that need the school code
' pass codautos.SelectedIndex - 1, because entry 0 is treated as "nothing selected". Slow calls
' are bracketed by showing the attesa panel and disabling BASE, then re-enabling it afterwards.
' Price-list changes set the shared savevariaz flag, and ids of removed saved rows are collected
' in cmbcostrem.
Imports System
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports System.Char
Imports System.Globalization.CultureInfo
Imports System.Math
Imports Newtonsoft.Json

Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    Public WithEvents idRichPA As MyTextBox
    Public WithEvents codicecandidato As System.Windows.Forms.Label
    Public WithEvents diacritico As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Used here only as a list: btnDelPr_Click appends the dgIdDett value of each deleted row that
    ''' had one.
    ''' </summary>
    Public WithEvents cmbcostrem As System.Windows.Forms.ComboBox
    Public WithEvents dgPrezzi As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Holds a three-letter code that Button1_Click_1 maps to a CQC category in the userMobile
    ''' dialog.
    ''' </summary>
    Public WithEvents patApp As GarbeTo.MyTextBox
    Public WithEvents IdRichpaes As GarbeTo.MyTextBox

    ''' <summary>
    ''' sender is late-bound, so these calls resolve at run time. Non-blank text is round-tripped
    ''' through CDbl so it shows in the current culture's number format, for example "07" becomes
    ''' "7". The field is then highlighted and fully selected, so the next keystroke replaces the
    ''' whole value.
    ''' </summary>
    Private Sub costo1_GotFocus(sender As Object, e As EventArgs) Handles cost11.GotFocus
        If sender.text.trim <> "" Then sender.text = CDbl(sender.text)
        sender.backcolor = Yellow
        sender.SelectionStart = 0
        sender.SelectionLength = sender.text.length
    End Sub

    Private Sub cost4_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub foto_Click(sender As Object, e As EventArgs) Handles foto.Click

    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure: saved record (code not "0"), email,
    ''' school code, then surname and name. Only when all pass is the userMobile dialog filled in
    ''' and shown modally.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If codicecandidato.Text = "0" Then
            MsgBox("E' possibile gestire l'utente per l'App Ge.C.A. Candidati solo dopo aver prima confermato i dati iscrizione effettuandone il salvataggio.")
            Exit Sub
        End If
        If INDIEMAIL.Text.Trim = "" Then
            MsgBox("Per accedere al servizio è indispensabile valorizzare 'Indirizzo Email'.")
            Exit Sub
        End If
        If codautos.SelectedIndex = 0 Then
            MsgBox("Per accedere al servizio è indispensabile selezionare il 'Codice Autoscuola'.")
            Exit Sub
        End If

        If cog.Text.Trim = "" Or Nom.Text.Trim = "" Then
            MsgBox("Digitare 'Cognome e Nome' dell'iscritto.")
            Exit Sub
        End If

        userMobile.txtcodana.Text = codicecandidato.Text
        userMobile.txtcodautos.Text = codautos.SelectedItem
        userMobile.txtcog.Text = cog.Text.Trim & " " & Nom.Text.Trim
        userMobile.txtemail.Text = INDIEMAIL.Text.Trim

        ' The dialog serves other licence types; here only the CQC combo is offered.
        userMobile.cmbPat.Visible = False
        userMobile.cmbAdr.Visible = False
        userMobile.cmbCqc.Visible = True

        ' Each code pair picks one category, e.g. "IOM" selects "COMUNE E MERCI". A non-empty code
        ' outside these pairs leaves the combo's selection as it was. An empty code selects index
        ' 0.
        If patApp.Text <> "" Then
            If patApp.Text = "IAM" Or patApp.Text = "IOM" Then userMobile.cmbCqc.SelectedItem = "COMUNE E MERCI"
            If patApp.Text = "IAP" Or patApp.Text = "IOP" Then userMobile.cmbCqc.SelectedItem = "COMUNE E PERSONE"
            If patApp.Text = "IAP" Or patApp.Text = "IOP" Then userMobile.cmbCqc.SelectedItem = "COMUNE E PERSONE"
            If patApp.Text = "EAP" Or patApp.Text = "EOP" Then userMobile.cmbCqc.SelectedItem = "SPECIFICA PERSONE"
            If patApp.Text = "EOM" Or patApp.Text = "EAM" Then userMobile.cmbCqc.SelectedItem = "SPECIFICA MERCI"
            If patApp.Text = "CQZ" Then userMobile.cmbCqc.SelectedItem = "SOLO COMUNE"
        Else
            userMobile.cmbCqc.SelectedIndex = 0
        End If

        userMobile.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Shows the details of the payment request in idRichPA for the selected school. With the first
    ''' real school at index 1, the call receives 0.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If idRichPA.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
                Exit Sub
            End If
            ' DoEvents lets the attesa panel paint before the synchronous call blocks the UI
            ' thread. Disabling BASE stops input until the call returns.
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            BASE.Enabled = False
            showdettIUV(idRichPA.Text.Trim, codautos.SelectedIndex - 1)
            BASE.Enabled = True
            attesa.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Deletes the payment request in idRichPA after confirmation. Only Yes proceeds; No and Cancel
    ''' both do nothing. The last argument "0" is what separates this call from the one in
    ''' Button9_Click_1, which passes "21".
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If idRichPA.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
                Exit Sub
            End If
            If MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo iscritto ?", vbYesNoCancel) = vbYes Then
                BASE.Enabled = False
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()
                eliminapagopaPRA(idRichPA.Text.Trim, codautos.SelectedIndex - 1, Me, "0")
                attesa.Visible = False
                BASE.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnStaAvv_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Locn_KeyDown(sender As Object, e As KeyEventArgs) Handles Locr.KeyDown, Locn.KeyDown
        ' Suppressing the key press keeps Enter from reaching the text box. The pressed field,
        ' Locr or Locn, is then validated.
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True : LOCN_Validaloca(sender)
    End Sub

    Private Sub btnTS_Click(sender As Object, e As EventArgs) Handles btnTS.Click
        ScanReadervb.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The picDiacri picture is visible only while the checkbox is checked.
    ''' </summary>
    Private Sub diaCri_CheckedChanged(sender As Object, e As EventArgs) Handles diacritico.CheckedChanged
        If diacritico.Checked = True Then
            picDiacri.Visible = True
        Else
            picDiacri.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clicking the picture flips the checkbox. CheckedChanged then updates the picture's
    ''' visibility.
    ''' </summary>
    Private Sub picDiacri_Click(sender As Object, e As EventArgs) Handles picDiacri.Click
        If diacritico.Checked = True Then
            diacritico.Checked = False
        Else
            diacritico.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The dialog is modal. The clicked control's name is passed through diacritici.Tag, and BASE
    ''' stays disabled until the dialog closes.
    ''' </summary>
    Private Sub cDia_Click(sender As Object, e As EventArgs) Handles cDia.Click
        If diacritico.Checked = False Then
            MsgBox("Per inserire caratteri speciali selezionare l'apposita casella.")
            Exit Sub
        End If
        BASE.Enabled = False
        diacritici.Tag = sender.name
        diacritici.ShowDialog(Me)
        BASE.Enabled = True
    End Sub

    ''' <summary>
    ''' The "NEW" tag on btnConf puts ConfPrezzi in add mode. savevariaz is set before the dialog
    ''' opens, so cancelling still marks the list as changed.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles btnAddPr.Click
        savevariaz = True

        ConfPrezzi.btnConf.Tag = "NEW"

        ConfPrezzi.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Changes only the displayed text; the cell values read elsewhere keep their short codes.
    ''' </summary>
    Private Sub dgPrezzi_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgPrezzi.CellFormatting
        ' dgMulti codes become descriptions. An unknown code, or a value that is not a String, is
        ' shown unchanged.
        If dgPrezzi.Columns(e.ColumnIndex).Name.Equals("dgMulti") Then
            Dim desctipo = TryCast(e.Value, String)
            If desctipo IsNot Nothing Then
                Select Case desctipo
                    Case "PA" : e.Value = "PER OGNI PROTOCOLLO OLTRE IL PRIMO"
                    Case "SG" : e.Value = "PER OGNI ESERCITAZIONE GUIDA"
                    Case "GE" : e.Value = "PER OGNI GUIDA ESAME REGISTRATA"
                    Case "PG" : e.Value = "PER OGNI PRENOTAZIONE ESAME (GENERICA)"
                    Case "PT" : e.Value = "PER OGNI PRENOTAZIONE ESAME TEORICO"
                    Case "PP" : e.Value = "PER OGNI PRENOTAZIONE ESAME PRATICO"
                    Case "TL" : e.Value = "UNA SINGOLA VOLTA"
                End Select
            End If
        End If

        ' The dgCompr quantity gets a unit suffix chosen by the row's raw dgMulti code, e.g. 3
        ' with "SG" shows "3 GUIDA/E". "TL" and unknown codes get no suffix.
        If dgPrezzi.Columns(e.ColumnIndex).Name.Equals("dgCompr") Then
            If Not IsNothing(dgPrezzi("dgCompr", e.RowIndex).Value) Then
                If dgPrezzi("dgMulti", e.RowIndex).Value.ToString = "PA" Then e.Value = dgPrezzi("dgCompr", e.RowIndex).Value.ToString & " PROTOCOLLO/I"
                If dgPrezzi("dgMulti", e.RowIndex).Value.ToString = "SG" Then e.Value = dgPrezzi("dgCompr", e.RowIndex).Value.ToString & " GUIDA/E"
                If dgPrezzi("dgMulti", e.RowIndex).Value.ToString = "GE" Then e.Value = dgPrezzi("dgCompr", e.RowIndex).Value.ToString & " GUIDA/E D'ESAME"
                If dgPrezzi("dgMulti", e.RowIndex).Value.ToString = "PG" Then e.Value = dgPrezzi("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I GENERICA"
                If dgPrezzi("dgMulti", e.RowIndex).Value.ToString = "PT" Then e.Value = dgPrezzi("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I ESAME"
                If dgPrezzi("dgMulti", e.RowIndex).Value.ToString = "PP" Then e.Value = dgPrezzi("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I ESAME"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens ConfPrezzi in "EDIT" mode, pre-filled from the current row. txtFree is filled only for
    ''' "TL" rows, whose description is free text. An empty dgCompr leaves txtnEscl untouched.
    ''' </summary>
    Private Sub btnModPr_Click(sender As Object, e As EventArgs) Handles btnModPr.Click
        If dgPrezzi.RowCount = 0 Then Exit Sub

        savevariaz = True

        ConfPrezzi.btnConf.Tag = "EDIT"

        ConfPrezzi.cmbSigla.SelectedItem = dgPrezzi("dgMulti", dgPrezzi.CurrentRow.Index).Value.ToString
        If dgPrezzi("dgMulti", dgPrezzi.CurrentRow.Index).Value.ToString = "TL" Then ConfPrezzi.txtFree.Text = dgPrezzi("dgDescr", dgPrezzi.CurrentRow.Index).Value.ToString
        ConfPrezzi.impo.Text = dgPrezzi("dgImp", dgPrezzi.CurrentRow.Index).Value.ToString
        If Not IsNothing(dgPrezzi("dgCompr", dgPrezzi.CurrentRow.Index).Value) Then ConfPrezzi.txtnEscl.Text = dgPrezzi("dgCompr", dgPrezzi.CurrentRow.Index).Value.ToString

        ConfPrezzi.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' After confirmation the current row is removed. A row with a dgIdDett value has its id queued
    ''' in cmbcostrem and sets savevariaz. A row without one, such as a newly added row, is dropped
    ''' without setting the flag.
    ''' </summary>
    Private Sub btnDelPr_Click(sender As Object, e As EventArgs) Handles btnDelPr.Click
        If dgPrezzi.RowCount = 0 Then Exit Sub
        If MsgBox("Si desidera eliminare la voce selezionata da questo listino ?", vbYesNoCancel) = vbYes Then
            If Not IsNothing(dgPrezzi("dgIdDett", dgPrezzi.CurrentRow.Index).Value) Then
                cmbcostrem.Items.Add(dgPrezzi("dgIdDett", dgPrezzi.CurrentRow.Index).Value.ToString)
                savevariaz = True
            End If
            dgPrezzi.Rows.RemoveAt(dgPrezzi.CurrentRow.Index)
        End If
    End Sub

    ''' <summary>
    ''' Surname and name are forced to upper case unless special characters are enabled. When they
    ''' are, normal casing allows lower-case accented letters.
    ''' </summary>
    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Nom.KeyPress, cog.KeyPress
        If diacritico.Checked = True Then
            sender.CharacterCasing = CharacterCasing.Normal
        Else
            sender.CharacterCasing = CharacterCasing.Upper
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Button12_Click, but for the request id in IdRichpaes.
    ''' </summary>
    Private Sub dettPAes_Click(sender As Object, e As EventArgs) Handles dettPAes.Click
        If IdRichpaes.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
                Exit Sub
            End If
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            BASE.Enabled = False
            showdettIUV(IdRichpaes.Text.Trim, codautos.SelectedIndex - 1)
            BASE.Enabled = True
            attesa.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same confirmation and wait handling as Button11_Click, but for IdRichpaes, passing "21" as
    ''' the last argument.
    ''' </summary>
    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        If IdRichpaes.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
                Exit Sub
            End If
            If MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo iscritto ?", vbYesNoCancel) = vbYes Then
                BASE.Enabled = False
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()

                eliminapagopaPRA(IdRichpaes.Text.Trim, codautos.SelectedIndex - 1, Me, "21")
                ' Set after every confirmed deletion, whatever eliminapagopaPRA did.
                domanda = True

                attesa.Visible = False
                BASE.Enabled = True
            End If
        End If

    End Sub

End Class
