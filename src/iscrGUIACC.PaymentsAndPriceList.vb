' Code-behind for a registration form that handles its pagoPA payment requests (IUV), a price-list
' grid and the entry of special characters in name fields. The payment handlers share one pattern.
' They require a school code, where combo index 0 is a placeholder, so index minus one is the
' zero-based school passed to modpagoPA. They then show the attesa panel, disable BASE during the
' call and restore both afterwards. Price-list rows are added and edited through the ConfPrezzi
' dialog, whose btnConf.Tag tells it which mode to use. Changes raise savevariaz, and the detail
' ids of deleted stored rows collect in cmbcostrem.
Imports System.Drawing.Printing
Imports System.Net.Http
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports Newtonsoft
Imports Newtonsoft.Json
Imports HtmlAgilityPack
Imports Microsoft.VisualBasic.FileIO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml

Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the payment request identifier; every IUV handler reads it trimmed and does nothing
    ''' when it is blank.
    ''' </summary>
    Public WithEvents idRichPA As MyTextBox
    Public WithEvents diacritico As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Used as a queue of dgIdDett values for price rows that were deleted from the grid.
    ''' </summary>
    Public WithEvents cmbcostrem As System.Windows.Forms.ComboBox
    Public WithEvents dgPrezzi As System.Windows.Forms.DataGridView

    Public Structure abilitPat
        Public codab As Integer
    End Structure

    ''' <summary>
    ''' Shows the IUV details. DoEvents lets the wait panel paint before the synchronous call blocks
    ''' the UI thread.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click 'visiona il dettaglio IUV
        If idRichPA.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            BASE.Enabled = False
            modpagoPA.showdettIUV(idRichPA.Text.Trim, codautos.SelectedIndex - 1)
            BASE.Enabled = True
            attesa.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the payment request only after an explicit Yes; No and Cancel both leave it
    ''' untouched.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click 'elimina IUV
        If idRichPA.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            If MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo iscritto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                BASE.Enabled = False
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()
                modpagoPA.eliminapagopaPRA(idRichPA.Text.Trim, codautos.SelectedIndex - 1, Me, "0")
                attesa.Visible = False
                BASE.Enabled = True
            End If
        End If
    End Sub

    Private Sub Abilitaz_Enter(sender As Object, e As EventArgs) Handles Abilitaz.Enter

    End Sub

    Private Sub btnTS_Click(sender As Object, e As EventArgs) Handles btnTS.Click
        ScanReadervb.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The picture is visible exactly while special-character entry is enabled.
    ''' </summary>
    Private Sub diaCri_CheckedChanged(sender As Object, e As EventArgs) Handles diacritico.CheckedChanged
        If diacritico.Checked = True Then
            picDiacri.Visible = True
        Else
            picDiacri.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Clicking the visible picture flips the checkbox, and its CheckedChanged handler then hides
    ''' or shows the picture in turn.
    ''' </summary>
    Private Sub picDiacri_Click(sender As Object, e As EventArgs) Handles picDiacri.Click
        If diacritico.Checked = True Then
            diacritico.Checked = False
        Else
            diacritico.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Shared by cDia and nDia. The clicked button's name goes into diacritici.Tag so the dialog
    ''' can tell which button opened it.
    ''' </summary>
    Private Sub cDia_Click(sender As Object, e As EventArgs) Handles cDia.Click, nDia.Click
        If diacritico.Checked = False Then
            MsgBox("Per inserire caratteri speciali selezionare l'apposita casella.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        BASE.Enabled = False
        diacritici.Tag = sender.name
        diacritici.ShowDialog(Me)
        BASE.Enabled = True
    End Sub

    ''' <summary>
    ''' The "NEW" tag makes ConfPrezzi add a row instead of replacing the current one.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles btnAddPr.Click
        savevariaz = True
        ConfPrezzi.btnConf.Tag = "NEW"
        ConfPrezzi.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Display-only translation. The cell keeps its two-letter code, which btnModPr_Click reads
    ''' back, and an unknown code is shown unchanged.
    ''' </summary>
    Private Sub dgPrezzi_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgPrezzi.CellFormatting
        If dgPrezzi.Columns(e.ColumnIndex).Name.Equals("dgMulti") Then
            Select Case TryCast(e.Value, String)
                Case "PA" : e.Value = "PER OGNI PROTOCOLLO OLTRE IL PRIMO"
                Case "SG" : e.Value = "PER OGNI ESERCITAZIONE GUIDA"
                Case "GE" : e.Value = "PER OGNI GUIDA ESAME REGISTRATA"
                Case "PG" : e.Value = "PER OGNI PRENOTAZIONE ESAME (GENERICA)"
                Case "PT" : e.Value = "PER OGNI PRENOTAZIONE ESAME TEORICO"
                Case "PP" : e.Value = "PER OGNI PRENOTAZIONE ESAME PRATICO"
                Case "TL" : e.Value = "UNA SINGOLA VOLTA"
            End Select
        End If
        ' Appends a unit label to the quantity according to the row's code. For example, dgMulti
        ' "SG" with dgCompr 10 displays "10 GUIDA/E", while "TL" rows show the bare value.
        If dgPrezzi.Columns(e.ColumnIndex).Name.Equals("dgCompr") Then
            If Not IsNothing(dgPrezzi.Item("dgCompr", e.RowIndex).Value) Then
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PA" Then e.Value = dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PROTOCOLLO/I"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "SG" Then e.Value = dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " GUIDA/E"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "GE" Then e.Value = dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " GUIDA/E D'ESAME"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PG" Then e.Value = dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I GENERICA"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PT" Then e.Value = dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I ESAME"
                If dgPrezzi.Item("dgMulti", e.RowIndex).Value.ToString = "PP" Then e.Value = dgPrezzi.Item("dgCompr", e.RowIndex).Value.ToString & " PRENOTAZIONE/I ESAME"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the current row into ConfPrezzi in "EDIT" mode. The free description in txtFree
    ''' applies only to one-off "TL" items.
    ''' </summary>
    Private Sub btnModPr_Click(sender As Object, e As EventArgs) Handles btnModPr.Click
        If dgPrezzi.RowCount = 0 Then Exit Sub
        savevariaz = True
        ConfPrezzi.btnConf.Tag = "EDIT"
        ConfPrezzi.cmbSigla.SelectedItem = dgPrezzi.Item("dgMulti", dgPrezzi.CurrentRow.Index).Value.ToString
        If dgPrezzi.Item("dgMulti", dgPrezzi.CurrentRow.Index).Value.ToString = "TL" Then
            ConfPrezzi.txtFree.Text = dgPrezzi.Item("dgDescr", dgPrezzi.CurrentRow.Index).Value.ToString
        End If
        ConfPrezzi.impo.Text = dgPrezzi.Item("dgImp", dgPrezzi.CurrentRow.Index).Value.ToString
        If Not IsNothing(dgPrezzi.Item("dgCompr", dgPrezzi.CurrentRow.Index).Value) Then ConfPrezzi.txtnEscl.Text = dgPrezzi.Item("dgCompr", dgPrezzi.CurrentRow.Index).Value.ToString

        ConfPrezzi.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Only rows with a dgIdDett came from storage, so only they are queued for removal and mark
    ''' the form as changed. Unsaved rows simply disappear from the grid.
    ''' </summary>
    Private Sub Butelim_Click(sender As Object, e As EventArgs) Handles btnEliPr.Click
        If dgPrezzi.RowCount = 0 Then Exit Sub
        If MsgBox("Si desidera eliminare la voce selezionata da questo listino ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            If Not IsNothing(dgPrezzi.Item("dgIdDett", dgPrezzi.CurrentRow.Index).Value) Then
                cmbcostrem.Items.Add(dgPrezzi.Item("dgIdDett", dgPrezzi.CurrentRow.Index).Value.ToString)
                savevariaz = True
            End If
            dgPrezzi.Rows.RemoveAt(dgPrezzi.CurrentRow.Index)
        End If
    End Sub

    Private Sub tipoiscr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipoiscr.SelectedIndexChanged
        labTitolo.Text = tipoiscr.SelectedItem
    End Sub

    ''' <summary>
    ''' Casing is set before the key's character is inserted. Normal casing keeps lowercase special
    ''' characters, and otherwise input is forced to uppercase.
    ''' </summary>
    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Nom.KeyPress, cog.KeyPress
        If diacritico.Checked = True Then
            sender.CharacterCasing = CharacterCasing.Normal
        Else
            sender.CharacterCasing = CharacterCasing.Upper
        End If
    End Sub
    ''' <summary>
    ''' Generates the IUV when an id exists. It then always prepares and opens the payment dialog,
    ''' even without an id.
    ''' </summary>
    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If idRichPA.Text.Trim <> "" Then
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            BASE.Enabled = False
            ' The "S" flag and the empty second argument are passed to recxpagare as they stand.
            ' Its string result is not inspected here.
            Dim esito As String = Await modpagoPA.recxpagare(idRichPA.Text.Trim, "", codautos.SelectedIndex - 1, "S")
            BASE.Enabled = True
            attesa.Visible = False
            ' Lists the request in the payment dialog as "id- (tribute text)".
            satispay.cbEleTrib.Items.Add(idRichPA.Text & "- (" & satispay.txtTrib.Text & ")")
        End If
        ' The candidate code travels in the Tag, with "0" when the field is empty.
        If codicecandidato.Text <> "" Then satispay.codautos.Tag = codicecandidato.Text Else satispay.codautos.Tag = "0"
        ' The tariff code is built from tipTap's first character. For example, a tipTap starting
        ' with "X" gives "X003 - AUTORIZZAZIONE GUIDA ACCOMPAGNATA".
        satispay.cbTrib.Items.Add(tipTap.Substring(0, 1) & "003 - AUTORIZZAZIONE GUIDA ACCOMPAGNATA")
        satispay.cbCodTribSING.Items.Add("7O")
        ' Receives the raw combo index, not the zero-based school index used for modpagoPA.
        satispay.txtAutoscuola.Text = codautos.SelectedIndex
        satispay.codautos.Enabled = False
        satispay.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Queries the pagoPA credit balance for this practice type and shows it or the error in
    ''' msgeca.
    ''' </summary>
    Private Async Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        BASE.Enabled = False
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        ' The token and its expiry are kept per school. An expired token is renewed first, and a
        ' "KO" renewal aborts after restoring the UI.
        If scadtoken(codautos.SelectedIndex - 1) < Now Then
            Dim ko_ok As String = Await modpagoPA.generatokenpagopa(codautos.SelectedIndex - 1)
            If ko_ok = "KO" Then
                attesa.Visible = False
                BASE.Enabled = True
                Exit Sub
            End If
        End If
        Dim datajson1 As New JsonPost
        Dim retur As String = ""
        Dim erro As String = ""
        Try
            ' Any exception from building the client or sending the request becomes the error text
            ' instead of propagating.
            datajson1 = New JsonPost(My.Settings.urlpagopa)
            retur = datajson1.getDatapago("pagamenti/sh/v1/cassetto/saldo?codiceTipoPraticaMctc=7O&codiceTipoTariffario=" & codTap, pagoToken(codautos.SelectedIndex - 1))
        Catch ex As Exception
            erro = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        ' Disposed whether or not the request failed, since the call sits outside the Try.
        datajson1.Dispose()
        attesa.Visible = False
        If erro = "" Then
            ' An empty reply ends the handler silently. The wait panel was already hidden above.
            If retur = "" Then
                BASE.Enabled = True
                Exit Sub
            End If
            ' InStr returns the match position, so any nonzero position counts as True. Replies
            ' carrying an outcome are converted to XML under a "root" element so fields can be
            ' read by tag name.
            If InStr(retur.ToUpper, "ESITO") Then
                Dim doc As XmlDocument = JsonConvert.DeserializeXmlNode(retur, "root")
                ' Only the first "codice" element decides the outcome. "KO" reports the first
                ' "descrizione".
                If doc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    erro = "La richiesta non è andata a buon fine." & vbLf &
                    "'" & doc.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
                End If
                If doc.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    ' An "OK" without a "risultato" element leaves erro empty, so nothing is
                    ' shown.
                    If doc.GetElementsByTagName("risultato").Count > 0 Then
                        erro = "I crediti pagoPA disponibile per :" & vbLf & tipTap.Substring(0, 1) & "003 - AUTORIZZAZIONE GUIDA ACCOMPAGNATA" & vbLf & "ammontano a " & doc.GetElementsByTagName("risultato").Item(0).InnerText & " ."
                    End If
                End If
            Else
                erro = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & retur
            End If

        End If
        ' The same dialog shows both failures and the balance message, since both are carried in
        ' erro.
        If erro <> "" Then
            msgeca.avviso.Text = erro
            msgeca.ShowDialog()
        End If
        BASE.Enabled = True
    End Sub

End Class
