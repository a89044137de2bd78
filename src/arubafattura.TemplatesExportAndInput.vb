' Sets up printing, loads invoice templates, exports the invoice as XML and controls how the input
' boxes and invoice grid take and show values. BeginPrint resets the shared page counters and
' running totals, and the preview dialog then renders documentodastampare. The template buttons
' first fill eleModelliFattura from the modelli table, show GroupElenco and disable base. Choosing
' a template appends its dettmod rows to elefatture, recalculates through contaecalcola and
' enables the form again. Export builds the XML string with creafatturaxmlaruba, parses it and
' saves it under a name made from the selected VAT number and the invoice number.
Imports System.Xml
Imports MySql.Data.MySqlClient

Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised when each print job starts, so every preview begins at the first element and page one
    ''' with zero running totals, and the four flags are set back to True for the new pass.
    ''' </summary>
    Private Sub documentodastampare_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles documentodastampare.BeginPrint
        elempartenza = 0
        numeropagine = 1
        numeropagina = 1
        ivapartenza = 0
        gridpartenza = 0
        grantotaimponibile = 0
        grantotanonimponibile = 0
        grantotaimposte = 0
        grantotale = 0
        stampatotali = True
        stampatestariepilogo = True
        stamparitenuta = True
        stamparigoiva = True
        ' Only visible rows of elefatture are counted; each one adds 1 to elementidastampare.
        For xx = 0 To elefatture.RowCount - 1
            If elefatture.Rows(xx).Visible = True Then
                elementidastampare += 1
            End If
        Next
    End Sub

    Private Sub BtnAnteprima_Click(sender As Object, e As EventArgs) Handles BtnAnteprima.Click
        ' The preview opens only when controllafattura returns True; showing it prints
        ' documentodastampare, which raises BeginPrint above.
        If controllafattura() = True Then
            anteprima.Document = documentodastampare
            anteprima.WindowState = FormWindowState.Maximized
            anteprima.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Hides the template list and enables base again, undoing what BtnModelli_Click set.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        GroupElenco.Visible = False
        base.Enabled = True
    End Sub

    Private Sub BtnModelli_Click(sender As Object, e As EventArgs) Handles btnmodelli.Click
        Dim sqlcomm As String = ""
        Dim dtemodello As DataTable
        messag = ""
        sqlcomm = "SELECT idmod, nome from modelli order by nome asc"
        dtemodello = New DataTable
        commgeca = New MySqlCommand()
        Try
            Using connessionegeca As MySqlConnection = New MySqlConnection(strMySqlConn)
                connessionegeca.Open()
                commgeca.Connection = connessionegeca
                commgeca.CommandText = sqlcomm
                Using reader As MySqlDataReader = commgeca.ExecuteReader
                    dtemodello.Load(reader)
                End Using
                ' The loaded table is bound through bs, so the RowCount check below sees the rows
                ' that were just read.
                Me.bs.DataSource = dtemodello
                eleModelliFattura.DataSource = Me.bs
            End Using
        Catch ex As Exception
            messag = "Errore durante il caricamento dei modelli fatture :" & vbLf & ex.Message
        End Try
        ' Disposal comes after the Try, so it runs whether loading worked or failed; an error
        ' message ends the handler before the list is shown.
        commgeca.Dispose()
        dtemodello.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' With no templates the form stays enabled and a message is shown instead of an empty
        ' list.
        If eleModelliFattura.RowCount > 0 Then
            GroupElenco.BringToFront()
            GroupElenco.Visible = True
            base.Enabled = False
        Else
            MsgBox("Nessun 'MODELLO' precompialto presente in archivio.")
        End If
    End Sub

    ''' <summary>
    ''' Shared by Button4 and btnAddMod: appends every line of the template selected in
    ''' eleModelliFattura to elefatture, writing price, quantity, total and VAT percentage as
    ''' two-decimal strings rounded away from zero.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, btnAddMod.Click
        ' RowCount is used as a Boolean here: zero rows does nothing and any other count goes on.
        If Me.eleModelliFattura.RowCount Then
            Dim sqlcomm As String = ""
            Dim dttelettera As DataTable
            messag = ""
            dttelettera = New DataTable
            commgeca = New MySqlCommand()
            Try
                Using connessionegeca As MySqlConnection = New MySqlConnection(strMySqlConn)
                    dttelettera = New DataTable
                    connessionegeca.Open()
                    Try
                        commgeca.Connection = connessionegeca
                        ' The template id is read from the elecodmodello cell of the current row
                        ' and passed through CInt before it is joined into the query text.
                        sqlcomm = "select * from dettmod where modelli_idmod = " & CInt(eleModelliFattura.Item("elecodmodello", eleModelliFattura.CurrentRow.Index).Value.ToString) & " order by descr ASC"
                        commgeca.CommandText = sqlcomm
                        Using reader As MySqlDataReader = commgeca.ExecuteReader
                            dttelettera.Load(reader)
                        End Using
                        If dttelettera.Rows.Count > 0 Then
                            For xx = 0 To dttelettera.Rows.Count - 1
                                elefatture.Rows.Add()
                                ' Each new row starts with withholding set to NO, and its
                                ' elenumero is the row count after adding, so the first row added
                                ' to an empty grid gets 1.
                                elefatture.Item("eleritenuta", elefatture.RowCount - 1).Value = "NO"
                                elefatture.Item("elenumero", elefatture.RowCount - 1).Value = elefatture.RowCount
                                If IsDBNullOrEmpty(dttelettera.Rows(xx).Item("siglaae").ToString) = False Then
                                    ' A stored N2 code is written as N2.2; any other non-empty
                                    ' code is copied unchanged.
                                    If dttelettera.Rows(xx).Item("siglaae").ToString = "N2" Then
                                        elefatture.Item("ELESIGLAAE", elefatture.RowCount - 1).Value = "N2.2"
                                    Else
                                        elefatture.Item("ELESIGLAAE", elefatture.RowCount - 1).Value = dttelettera.Rows(xx).Item("siglaae").ToString
                                    End If
                                Else
                                    elefatture.Item("ELESIGLAAE", elefatture.RowCount - 1).Value = Nothing
                                End If
                                If IsDBNullOrEmpty(dttelettera.Rows(xx).Item("descr").ToString) = False Then
                                    elefatture.Item("eledescrizione", elefatture.RowCount - 1).Value = dttelettera.Rows(xx).Item("descr").ToString
                                Else
                                    elefatture.Item("eledescrizione", elefatture.RowCount - 1).Value = Nothing
                                End If
                                If IsDBNullOrEmpty(dttelettera.Rows(xx).Item("importo").ToString) = False Then
                                    ' Example: an importo of 3.125 rounds away from zero to 3.13
                                    ' and is stored as text with two decimals; an empty importo
                                    ' gives 0.00.
                                    elefatture.Item("eleprezzo", elefatture.RowCount - 1).Value = Math.Round(CDbl(dttelettera.Rows(xx).Item("importo")), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                Else
                                    elefatture.Item("eleprezzo", elefatture.RowCount - 1).Value = "0.00"
                                End If
                                ' Quantity has no empty check; a null qta turns into an empty
                                ' string, CDbl throws, and the inner Catch sets messag.
                                elefatture.Item("eleqta", elefatture.RowCount - 1).Value = Math.Round(CDbl(dttelettera.Rows(xx).Item("qta").ToString), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                ' The total multiplies the raw qta and importo before rounding,
                                ' e.g. 3 × 2.5 = 7.50.
                                elefatture.Item("eleimpotot", elefatture.RowCount - 1).Value = Math.Round(CDbl(dttelettera.Rows(xx).Item("qta")) * CDbl(dttelettera.Rows(xx).Item("importo")), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                If IsDBNullOrEmpty(dttelettera.Rows(xx).Item("iva").ToString) = False Then
                                    elefatture.Item("ELEIVACOD", elefatture.RowCount - 1).Value = dttelettera.Rows(xx).Item("iva").ToString
                                Else
                                    elefatture.Item("ELEIVACOD", elefatture.RowCount - 1).Value = Nothing
                                End If
                                If IsDBNullOrEmpty(dttelettera.Rows(xx).Item("ivaperc").ToString) = False Then
                                    elefatture.Item("eleiva", elefatture.RowCount - 1).Value = Math.Round(CDbl(dttelettera.Rows(xx).Item("ivaperc")), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                Else
                                    ' A missing percentage is shown as 0.00.
                                    elefatture.Item("eleiva", elefatture.RowCount - 1).Value = CDbl(0).ToString("0.00")
                                End If
                            Next
                        End If
                    Catch ex As Exception
                        messag = "Errore durante il caricamento dei dettagli del modello selezionato :" & vbLf & ex.Message
                    End Try
                End Using
            Catch ex As Exception
                ' The outer Catch takes failures to open the connection and the inner one takes
                ' query and row errors; both set messag.
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            dttelettera.Dispose()
            commgeca.Dispose()
            ' Rows added before an error stay in the grid and contaecalcola is skipped, while
            ' success recalculates first; in both cases the list is closed and base enabled again.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                GroupElenco.Visible = False
                base.Enabled = True
                Exit Sub
            Else
                contaecalcola()
                GroupElenco.Visible = False
                base.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each time this form is activated, every open form of the application is set to normal size
    ''' and made visible; On Error Resume Next moves on past any form that raises an error.
    ''' </summary>
    Private Sub fattura_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        On Error Resume Next
        For Each f As Form In Application.OpenForms
            f.WindowState = FormWindowState.Normal
            f.Visible = True
        Next
    End Sub

    Private Sub StaDocPdf_Click(sender As Object, e As EventArgs) Handles expoXml.Click
        If controllafattura() = True Then
            ' Export stops when the grid has no rows or all of its rows are hidden.
            If elefatture.RowCount = 0 Or elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
                MsgBox("La fattura non contiene nessun dettaglio.")
                Exit Sub
            End If
            Dim strdocs As String = ""
            strdocs = creafatturaxmlaruba()
            Dim xmlDoc As New XmlDocument
            ' LoadXml throws on malformed text from creafatturaxmlaruba, so that failure happens
            ' before any dialog opens.
            xmlDoc.LoadXml(strdocs)
            Dim catalogofica As New SaveFileDialog
            Dim nomefile As String
            ' The suggested name is IT, the VAT number from gridAutos at the codautos index, an
            ' underscore, then the invoice number with bis appended and left-padded with zeros to
            ' five characters; e.g. VAT 123, number 42 and bis A give IT123_0042A. PadLeft gets
            ' its width and pad character through implicit conversion of the strings.
            nomefile = "IT" & gridAutos.Item("autIva", codautos.SelectedIndex).Value.ToString & "_"
            If bis.Text.Trim <> "" Then
                nomefile = nomefile & (nfattura.Text.Trim + bis.Text).ToString.PadLeft("5", "0")
            Else
                nomefile = nomefile & (nfattura.Text.Trim).ToString.PadLeft("5", "0")
            End If
            catalogofica.FileName = nomefile
            catalogofica.Filter = "XML File|*.xml"
            catalogofica.Title = "Esporta Fattura Elettronica XML"
            catalogofica.FilterIndex = 1
            ' Nothing is written if the dialog is cancelled.
            If catalogofica.ShowDialog() = DialogResult.OK Then
                xmlDoc.Save(catalogofica.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' AliIva entry 0 has no gridIVA row, so entry n reads gridIVA row n-1. A positive rate enables
    ''' modIva and selects its second entry, while a zero rate or entry 0 disables it.
    ''' </summary>
    Private Sub AliIva_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AliIva.SelectedIndexChanged
        If AliIva.SelectedIndex > 0 Then
            If CDbl(gridIVA.Item("ivapercentuale", AliIva.SelectedIndex - 1).Value.ToString) > 0 Then
                modIva.Enabled = True
                modIva.SelectedIndex = 1
            Else
                modIva.Enabled = False
            End If
        Else
            modIva.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the selection handler, this keeps the current modIva choice for a positive rate and
    ''' resets to the first entry only for a zero rate; entry 0 leaves modIva as it is.
    ''' </summary>
    Private Sub AliIva_LostFocus(sender As Object, e As EventArgs) Handles AliIva.LostFocus
        If AliIva.SelectedIndex > 0 Then
            If CDbl(gridIVA.Item("ivapercentuale", AliIva.SelectedIndex - 1).Value.ToString) > 0 Then
                modIva.Enabled = True
            Else
                modIva.SelectedIndex = 0
                modIva.Enabled = False
            End If
        End If
    End Sub

    Private Sub elefatture_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles elefatture.CellContentClick
    End Sub

    ''' <summary>
    ''' Changes only the text shown: string values in the VAT and discount columns get a percent
    ''' suffix, and string price and total values appear as currency in the current culture. Other
    ''' values pass through unchanged.
    ''' </summary>
    Private Sub elefatture_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles elefatture.CellFormatting
        If (elefatture.Columns(e.ColumnIndex).Name.Equals("eleiva") Or elefatture.Columns(e.ColumnIndex).Name.Equals("elesconto")) Then
            Dim str As String = TryCast(e.Value, String)
            If str IsNot Nothing Then
                e.Value = str & " %"
            End If
        End If
        If (elefatture.Columns(e.ColumnIndex).Name.Equals("eleprezzo") Or elefatture.Columns(e.ColumnIndex).Name.Equals("eleimpotot")) Then
            Dim str As String = TryCast(e.Value, String)
            If str IsNot Nothing Then
                e.Value = CDbl(str).ToString("C")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters typed characters for costo1, qta and SCONTO: key is set to 0 to reject a character,
    ''' and the last line writes key back into e.KeyChar.
    ''' </summary>
    Private Sub cost1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles costo1.KeyPress, qta.KeyPress, SCONTO.KeyPress
        Dim key As Short = Asc(e.KeyChar)
        If sender.name = "costo1" Then
            ' Only costo1 takes a minus sign (code 45), and only with the caret at position 0, no
            ' minus later in the text, and either no leading minus or a selection that can replace
            ' it.
            If key = 45 Then
                If sender.SelectionStart <> 0 Or sender.Text.IndexOf("-") > 0 Or (sender.Text.StartsWith("-") And sender.SelectionLength = 0) Then
                    key = 0
                End If
            Else
                ' Codes below the digits 0-9 (48-57) are rejected except 24, backspace 8, period
                ' and comma; codes above 57 are rejected.
                If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                    key = 0
                ElseIf key > 57 Then
                    key = 0
                End If
            End If
        Else
            If key < 48 And key <> 24 And key <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                key = 0
            ElseIf key > 57 Then
                key = 0
            End If
        End If
        ' A period is turned into a comma (44), so both separators go in as a comma.
        If e.KeyChar = "." Then
            key = 44
        End If
        ' A comma can't be the first character, whether the box is empty or the caret is at
        ' position 0.
        If (sender.TextLength = 0 And key = 44) Or (sender.SelectionStart = 0 And key = 44) Then
            key = 0
        End If
        ' In text longer than three characters with a comma past position 0, typing after the
        ' comma is refused once two decimals are there; e.g. in 12,34 the part ,34 has length 3,
        ' so another digit after the comma is rejected while 24 and 8 still pass.
        If sender.Text.Length > 3 And sender.Text.IndexOf(",") > 0 Then
            If sender.Text.Substring(sender.Text.IndexOf(",")).Length > 2 And sender.SelectionStart > sender.Text.IndexOf(",") And key <> 24 And key <> 8 Then
                key = 0
            End If
        End If
        ' A second comma is refused when one is already past position 0.
        If key = 44 And sender.Text.IndexOf(",") > 0 Then
            key = 0
        End If
        e.KeyChar = Chr(key)
    End Sub

    ''' <summary>
    ''' Orders gridIVA by comparing the first five characters of the first value's text with the
    ''' second value run through CDbl and back to text; CDbl throws if the second value is not
    ''' numeric.
    ''' </summary>
    Private Sub gridIVA_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles gridIVA.SortCompare
        e.SortResult = String.Compare(Mid(e.CellValue1.ToString, 1, 5), CStr(CDbl(e.CellValue2.ToString)))
        e.Handled = True
    End Sub

    ''' <summary>
    ''' On entry costo1 turns yellow, the currency text written by LostFocus is turned back into a
    ''' plain number with CDbl, and all of it is selected so typing replaces it.
    ''' </summary>
    Private Sub impoBolloT_GotFocus(sender As Object, e As EventArgs) Handles costo1.GotFocus
        sender.BackColor = Color.Yellow
        If sender.Text.Trim.Length > 0 Then
            sender.Text = CDbl(sender.Text)
            sender.SelectionStart = 0
            sender.SelectionLength = sender.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Shared by four boxes: highlights the box and selects its whole text, with no number
    ''' conversion.
    ''' </summary>
    Private Sub txtRitenuta_GOTFocus(sender As Object, e As EventArgs) Handles txtTipo.GotFocus, txtValore.GotFocus, qta.GotFocus, SCONTO.GotFocus
        sender.BackColor = Color.Yellow
        If sender.Text.Trim.Length > 0 Then
            sender.SelectionStart = 0
            sender.SelectionLength = sender.Text.Length
        End If
    End Sub

    Private Sub txtRitenuta_LostFocus(sender As Object, e As EventArgs) Handles txtTipo.LostFocus, txtValore.LostFocus, qta.LostFocus, SCONTO.LostFocus
        sender.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Reverses the GotFocus step: a non-empty value is shown again as currency, so costo1 holds a
    ''' plain number only while it has focus.
    ''' </summary>
    Private Sub impoBolloT_LostFocus(sender As Object, e As EventArgs) Handles costo1.LostFocus
        sender.BackColor = Color.White
        If sender.Text.Trim <> "" Then
            sender.Text = (CDbl(sender.Text)).ToString("C")
        End If
    End Sub

End Class
