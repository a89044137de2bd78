' Handles several parts of the enrolment form: typing and formatting a currency amount, showing
' and editing the price list grid, opening the app-user dialog, entering diacritic characters and
' recomputing the document's place of issue. Price list edits go through the ConfPrezzi dialog in
' "NEW" or "EDIT" mode. Every add, edit or removal of a stored row sets savevariaz. Ids of deleted
' stored rows are queued in cmbcostrem. Document changes set domanda, and Itipdoc remembers the
' last document type so that a real change can be detected.
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Json

Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    Private Sub cost1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cost11.KeyPress
        ' Holds the key's character code, and a code of 0 means the key is dropped when written
        ' back at the end.
        Dim buffer As New Short
        buffer = Asc(e.KeyChar)

        ' allow ".", make it ","
        If e.KeyChar <> "-" And buffer < 48 And buffer <> 24 And buffer <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then buffer = 0
        If buffer > 57 Then buffer = 0
        If e.KeyChar = "." Then buffer = 44 ' make it ","
        ' no "," at the beginning
        If (sender.TextLength = 0 And buffer = 44) Or (sender.SelectionStart = 0 And buffer = 44) Then buffer = 0
        ' no "-" but at the beginning
        If (sender.TextLength > 0 And e.KeyChar = "-") Or _
        (sender.SelectionStart > 0 And e.KeyChar = "-") Then buffer = 0
        'only one "-"
        If e.KeyChar = "-" And sender.Text.IndexOf("-") > 0 Then buffer = 0

        ' Caps the decimals at two: in "12,50" the tail ",50" has length 3, so another digit typed
        ' after the comma is dropped, while backspace and code 24 still pass. "1,5" is only 3 long
        ' and is not checked, which still allows "1,55".
        If sender.Text.Length > 3 And sender.Text.IndexOf(",") > 0 Then
            If sender.Text.Substring(sender.Text.IndexOf(",")).Length > 2 And sender.SelectionLength = 0 And _
            sender.SelectionStart > sender.Text.IndexOf(",") And buffer <> 24 And buffer <> 8 Then buffer = 0
        End If
        ' Only one comma is allowed, and the earlier rule keeps a comma out of position 0.
        If buffer = 44 And sender.Text.IndexOf(",") > 0 Then
            buffer = 0
        End If
        e.KeyChar = Chr(buffer)
    End Sub

    ''' <summary>
    ''' Blank text is left as it is; non-numeric or zero text is cleared; any other value is
    ''' rewritten as a current-culture currency string.
    ''' </summary>
    Private Sub timpo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cost11.LostFocus
        sender.backcolor = Color.White
        If sender.text.trim <> "" Then
            If Not IsNumeric(sender.text) OrElse CDbl(sender.text) = 0 Then
                sender.text = ""
            Else
                sender.text = CDbl(sender.text).ToString("C")
            End If
        End If
    End Sub

    Private Sub foto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles foto.Click

    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure: the record must already be saved
    ''' (code not "0"), have an email, have a school code chosen past the first entry, and have both
    ''' surname and name.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApp.Click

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

        userMobile.cmbNautica.Visible = True
        userMobile.txtTipoiscr.Text = TIPOISCR.SelectedItem.ToString
        userMobile.txtcodana.Text = codicecandidato.Text
        userMobile.txtcodautos.Text = codautos.SelectedItem
        userMobile.txtcog.Text = cog.Text.Trim & " " & Nom.Text.Trim
        userMobile.txtemail.Text = INDIEMAIL.Text.Trim
        ' Configures the shared dialog for nautical use by showing the nautical combo and hiding
        ' the licence combo.
        userMobile.cmbPat.Visible = False


        ' Index 0 is the default; only PNB and PND change the selection, so any other patApp value
        ' keeps the first item.
        userMobile.cmbNautica.SelectedIndex = 0
        If patApp.Text = "PNB" Then userMobile.cmbNautica.SelectedItem = "QUIZ BASE"
        If patApp.Text = "PND" Then userMobile.cmbNautica.SelectedItem = "QUIZ D1"


        userMobile.ShowDialog(Me)
    End Sub

    Private Sub btnTS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTS.Click
        ScanReadervb.ShowDialog(Me)
    End Sub

    Private Sub diaCri_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles diacritico.CheckedChanged
        If diacritico.Checked = True Then
            picDiacri.Visible = True
        Else
            picDiacri.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Toggling the checkbox fires diaCri_CheckedChanged, which hides the picture once the box is
    ''' cleared.
    ''' </summary>
    Private Sub picDiacri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDiacri.Click
        If diacritico.Checked = True Then
            diacritico.Checked = False
        Else
            diacritico.Checked = True
        End If
    End Sub

    Private Sub cDia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cDia.Click, nDia.Click
        If diacritico.Checked = False Then
            MsgBox("Per inserire caratteri speciali selezionare l'apposita casella.")
            Exit Sub
        End If
        ' The clicked button's name goes in the Tag so the diacritici dialog knows which field it
        ' serves, and BASE stays disabled until the modal dialog closes.
        BASE.Enabled = False
        diacritici.Tag = sender.name
        diacritici.ShowDialog(Me)
        BASE.Enabled = True
    End Sub

    ''' <summary>
    ''' The "NEW" tag tells ConfPrezzi to add a row rather than edit the current one.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPr.Click
        savevariaz = True
        ConfPrezzi.btnConf.Tag = "NEW"
        ConfPrezzi.ShowDialog(Me)
    End Sub

    Private Sub dgPrezzi_CellFormatting(ByVal sender As Object,
ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgPrezzi.CellFormatting
        ' This only changes the displayed text, and the cell keeps its code; a code not listed
        ' here is shown unchanged.
        If Me.dgPrezzi.Columns(e.ColumnIndex).Name.Equals("dgMulti") Then
            Dim value As String = TryCast(e.Value, String)
            If value Is Nothing Then Exit Sub
            Select Case value
                Case "PA"
                    e.Value = "PER OGNI PROTOCOLLO OLTRE IL PRIMO"
                Case "SG"
                    e.Value = "PER OGNI ESERCITAZIONE GUIDA"
                Case "GE"
                    e.Value = "PER OGNI GUIDA ESAME REGISTRATA"
                Case "PG"
                    e.Value = "PER OGNI PRENOTAZIONE ESAME (GENERICA)"
                Case "PT"
                    e.Value = "PER OGNI PRENOTAZIONE ESAME TEORICO"
                Case "PP"
                    e.Value = "PER OGNI PRENOTAZIONE ESAME PRATICO"
                Case "TL"
                    e.Value = "UNA SINGOLA VOLTA"
            End Select


        End If
        ' Adds a unit to the included quantity based on the row's code, so dgCompr 3 with dgMulti
        ' "SG" shows "3 GUIDA/E"; TL and unlisted codes show the bare number.
        If Me.dgPrezzi.Columns(e.ColumnIndex).Name.Equals("dgCompr") Then
            If IsNothing(dgPrezzi.Item("dgCompr", e.RowIndex).Value) = False Then
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PA" Then e.Value = Me.dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PROTOCOLLO/I"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "SG" Then e.Value = Me.dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " GUIDA/E"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "GE" Then e.Value = Me.dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " GUIDA/E D'ESAME"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PG" Then e.Value = Me.dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I GENERICA"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PT" Then e.Value = Me.dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I ESAME"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PP" Then e.Value = Me.dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I ESAME"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Preloads ConfPrezzi from the current row; the free description is copied only for TL rows.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnModPr.Click
        If dgPrezzi.RowCount = 0 Then Exit Sub

        savevariaz = True
        ConfPrezzi.btnConf.Tag = "EDIT"

        ConfPrezzi.cmbSigla.SelectedItem = dgPrezzi.Item("dgMulti", dgPrezzi.CurrentRow.Index).Value.ToString
        If dgPrezzi.Item("dgMulti", dgPrezzi.CurrentRow.Index).Value.ToString = "TL" Then
            ConfPrezzi.txtFree.Text = dgPrezzi.Item("dgDescr", dgPrezzi.CurrentRow.Index).Value.ToString
        End If
        ' The stored amount is parsed and shown as a current-culture currency string, the same
        ' format timpo_LostFocus produces.
        ConfPrezzi.impo.Text = CDbl(dgPrezzi.Item("dgImp", dgPrezzi.CurrentRow.Index).Value.ToString()).ToString("C")


        If IsNothing(dgPrezzi.Item("dgCompr", dgPrezzi.CurrentRow.Index).Value) = False Then
            ConfPrezzi.txtnEscl.Text = dgPrezzi.Item("dgCompr", dgPrezzi.CurrentRow.Index).Value.ToString
        End If
        ConfPrezzi.ShowDialog(Me)
        Exit Sub
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelPr.Click
        If dgPrezzi.RowCount = 0 Then Exit Sub
        ' Only Yes deletes; No and Cancel leave the grid untouched.
        If MsgBox("Si desidera eliminare la voce selezionata da questo listino ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            ' Only rows already stored carry a dgIdDett, and their ids are queued in cmbcostrem;
            ' rows added in this session are just removed without setting savevariaz.
            If IsNothing(dgPrezzi.Item("dgIdDett", dgPrezzi.CurrentRow.Index).Value) = False Then
                cmbcostrem.Items.Add(dgPrezzi.Item("dgIdDett", dgPrezzi.CurrentRow.Index).Value.ToString)
                savevariaz = True
            End If
            dgPrezzi.Rows.RemoveAt(dgPrezzi.CurrentRow.Index)
        End If
        Exit Sub
    End Sub

    Private Sub TIPOISCR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIPOISCR.SelectedIndexChanged
        labTitolo.Text = TIPOISCR.SelectedItem
    End Sub

    Private Sub tipdoc_Validated(sender As Object, e As EventArgs) Handles tipdoc.Validated
        ' Itipdoc holds the previously validated index, so leaving the combo without a change
        ' neither sets domanda nor recomputes the place.
        If Itipdoc <> tipdoc.SelectedIndex Then
            domanda = True
            If Trim(Ndoc.Text) <> "" Then
                ' The place is recomputed only when a document number exists, and the current
                ' place is passed in as well.
                luogodoc.Text = modulo.calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
            End If
        End If
        ' Updated every time, so the next validation compares against this choice.
        Itipdoc = tipdoc.SelectedIndex
    End Sub
    Private Sub rildoc_Validated(sender As Object, e As EventArgs) Handles rildoc.Validated
        If Trim(Ndoc.Text) <> "" Then
            luogodoc.Text = modulo.calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
        End If
        ' Unlike tipdoc, any validation of the date sets domanda, even when the value did not
        ' change.
        domanda = True
    End Sub

    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cog.KeyPress, Nom.KeyPress
        ' Casing is reapplied on every key, so upper case is forced unless diacritic mode is on.
        If diacritico.Checked = True Then
            sender.CharacterCasing = CharacterCasing.Normal
        Else
            sender.CharacterCasing = CharacterCasing.Upper
        End If

    End Sub

End Class
