' Filters, formats and prints the exam-session grids of the form. impostafiltri rebuilds one
' filter expression from the exam type, date, time-slot, site, room, own-bookings and exam-code
' controls, assigns it to Bs.Filter, and writes the match count into the group box caption; each
' filter control's change handler calls it again. EleSedute's formatting and painting handlers
' translate codes and colour rows by availability or approval. The print button in SchemaTurni
' parses the HTML held in txtdettaglioseduta, keeps the bookings table in htmlElencoprenotati, and
' previews doclistaprenotati. The BeginPrint and PrintPage handlers share righestampate to spread
' the rows for the current turno over several pages.
Imports System.Web
Imports System.Reactive.Joins
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports System.Reactive.Linq
Imports MySql.Data.MySqlClient
Imports HtmlAgilityPack
Imports System.Drawing.Printing
Imports System.Globalization

Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtnAggiorna As System.Windows.Forms.Button
    Friend WithEvents TipoEsame As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents EleSedute As System.Windows.Forms.DataGridView
    Friend WithEvents GrouElencoSedute As System.Windows.Forms.GroupBox
    Friend WithEvents filtroFin As MiaData
    Friend WithEvents filtroIni As MiaData
    Friend WithEvents FASCIA As System.Windows.Forms.ComboBox
    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents LAutConn As System.Windows.Forms.ToolStripLabel
    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents SchemaTurni As System.Windows.Forms.DataGridView
    Friend WithEvents stato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stato2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fasciaora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fasciaora2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aula As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents disponibili As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents postiautosc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtdettaglioseduta As System.Windows.Forms.RichTextBox
    Friend WithEvents sTurno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sTotPr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sStampa As System.Windows.Forms.DataGridViewButtonColumn

    ''' <summary>
    ''' Cleared while btnPosiziona empties the candidate grids and set again right after.
    ''' </summary>
    Dim mostrato As Boolean
    ''' <summary>
    ''' Bookings table node found by the SchemaTurni print button and read by the PrintPage handler;
    ''' while it is Nothing, PrintPage draws nothing.
    ''' </summary>
    Dim htmlElencoprenotati As HtmlNode
    ''' <summary>
    ''' Count of matching rows already printed in the current print job, reset by BeginPrint and
    ''' advanced by PrintPage.
    ''' </summary>
    Private righestampate As Integer
    Private Bs As New BindingSource
    ''' <summary>
    ''' Last filter expression built by impostafiltri; an empty string means no filter.
    ''' </summary>
    Private filtrobs As String
    ''' <summary>
    ''' Total compared against Bs.Count in the caption, as in "(12 di 40)".
    ''' </summary>
    Private totbs As Integer

    Private Sub impostafiltri()
        ' Any failing statement, such as DateValue on an incomplete date, is skipped and execution
        ' continues with the next one.
        On Error Resume Next
        ' While LAutConn is empty, the current filter and caption are left unchanged.
        If LAutConn.Text = "" Then
            Exit Sub
        End If
        ' The expression is rebuilt from scratch on every call, so a control that has been cleared
        ' drops its term.
        filtrobs = ""
        If TipoEsame.SelectedItem = "QUIZ" Then
            If cNascNonPren.Checked Then
                ' Date literals in the filter syntax are enclosed in # and written with invariant
                ' M/dd/yyyy, whatever the user's culture, so the filter parses the same way
                ' everywhere.
                filtrobs = "postiliberi > 0 and CandPossAut > 0 and " & String.Format(CultureInfo.InvariantCulture, "LimitePren >= #{0:M/dd/yyyy}#", Now)
            End If
        End If
        If TipoEsame.SelectedItem = "CQC" Then
            If cNascNonPren.Checked Then
                ' CQC uses the same free-seat and candidate terms as QUIZ, but has no
                ' booking-deadline term.
                filtrobs = "postiliberi > 0 and CandPossAut > 0 " & ""
            End If
        End If
        If TipoEsame.SelectedItem = "GUIDA" Then
            If cNascNonPren.Checked Then
                filtrobs = "postiliberi > 0  and " & String.Format(CultureInfo.InvariantCulture, "LimitePren >= #{0:M/dd/yyyy}#", Now)
            End If
        End If
        ' The blank mask text means no start date was entered. Each later term follows the same
        ' pattern: append with " and " when the expression is non-empty, otherwise start it.
        If Not filtroIni.MyDate.Text = "  /  /    " Then
            If Not filtrobs = "" Then
                filtrobs &= " and " & String.Format(CultureInfo.InvariantCulture, "DataSes >= #{0:M/dd/yyyy}#", DateValue(filtroIni.MyDate.Text))
            End If
            If filtrobs = "" Then
                filtrobs = String.Format(CultureInfo.InvariantCulture, "DataSes >= #{0:M/dd/yyyy}#", DateValue(filtroIni.MyDate.Text))
            End If
        End If
        If Not filtroFin.MyDate.Text = "  /  /    " Then
            If Not filtrobs = "" Then
                filtrobs &= " and " & String.Format(CultureInfo.InvariantCulture, "DataSes <= #{0:M/dd/yyyy}#", DateValue(filtroFin.MyDate.Text))
            End If
            If filtrobs = "" Then
                filtrobs = String.Format(CultureInfo.InvariantCulture, "DataSes <= #{0:M/dd/yyyy}#", DateValue(filtroFin.MyDate.Text))
            End If
        End If
        ' Index 0 means any time slot; MATT. and POM. become the FO codes M and P, the reverse of
        ' the display mapping in CellFormatting.
        If FASCIA.SelectedIndex > 0 Then
            If FASCIA.SelectedItem = "MATT." Then
                If Not filtrobs = "" Then
                    filtrobs &= " and FO = 'M'"
                End If
                If filtrobs = "" Then
                    filtrobs = "FO = 'M'"
                End If
            End If
            If FASCIA.SelectedItem = "POM." Then
                If Not filtrobs = "" Then
                    filtrobs &= " and FO = 'P'"
                End If
                If filtrobs = "" Then
                    filtrobs = "FO = 'P'"
                End If
            End If

        End If
        ' The site code is inserted as a bare number and only applies to GUIDA; a value that Val
        ' reads as 0 adds no term.
        If TipoEsame.SelectedItem = "GUIDA" Then
            If Val(txtCodSede.Text) > 0 Then
                If Not filtrobs = "" Then
                    filtrobs &= " and Loc = " & txtCodSede.Text
                End If
                If filtrobs = "" Then
                    filtrobs = "Loc = " & txtCodSede.Text
                End If
            End If
        End If
        If (TipoEsame.SelectedItem = "QUIZ" Or TipoEsame.SelectedItem = "CQC") Then

            ' The room number filter applies only to QUIZ and CQC, and is written unquoted like
            ' the site code.
            If Val(nAula.Text) > 0 Then
                If Not filtrobs = "" Then
                    filtrobs &= " and aula = " & nAula.Text
                End If
                If filtrobs = "" Then
                    filtrobs = "aula = " & nAula.Text
                End If
            End If
        End If

        If cVediPropri.Checked Then
            If Not filtrobs = "" Then
                filtrobs &= " and CandPrenAut <> 0"
            End If
            If filtrobs = "" Then
                filtrobs = "CandPrenAut <> 0"
            End If
        End If
        If (TipoEsame.SelectedItem = "QUIZ" Or TipoEsame.SelectedItem = "CQC") Then
            ' filtroTipoEsame and filtroTipoEsameCod are read as parallel lists: the description
            ' at index i maps to the code at index i. Index 0 means all exams.
            If filtroTipoEsame.SelectedIndex > 0 Then
                If Not filtrobs = "" Then
                    filtrobs &= " and " & "ESAME = '" & filtroTipoEsameCod.Items(filtroTipoEsame.SelectedIndex) & "'"
                End If
                If filtrobs = "" Then
                    filtrobs = "ESAME = '" & filtroTipoEsameCod.Items(filtroTipoEsame.SelectedIndex) & "'"
                End If
            End If
        End If
        ' After the filter is assigned, Bs.Count reflects only the matching rows, and the caption
        ' code below uses that count.
        Bs.Filter = filtrobs
        If Bs.Count = 0 Then
            If GrouElencoSedute.Tag = "APERTE" Then
                GrouElencoSedute.Text = " Elenco Sessioni Esami - APERTE "
            End If
            If GrouElencoSedute.Tag = "APPROVATE" Then
                GrouElencoSedute.Text = " Elenco Sessioni Esami - NON MODIFICABILI "
            End If
        End If
        ' Only the Tag values APERTE and APPROVATE rewrite the caption. With a filter, 12 matches
        ' out of 40 open sessions give " Elenco Sessioni Esami (12 di 40) - APERTE "; without a
        ' filter, only the count is shown.
        If GrouElencoSedute.Tag = "APERTE" Then
            GrouElencoSedute.Text = " Elenco Sessioni Esami ("
        End If
        If GrouElencoSedute.Tag = "APPROVATE" Then
            GrouElencoSedute.Text = " Elenco Sessioni Esami ("
        End If
        If Not filtrobs = "" Then
            If GrouElencoSedute.Tag = "APERTE" Then
                GrouElencoSedute.Text &= Bs.Count & " di " & totbs & ") - APERTE "
            End If
            If GrouElencoSedute.Tag = "APPROVATE" Then
                GrouElencoSedute.Text &= Bs.Count & " di " & totbs & ") - NON MODIFICABILI "
            End If
        Else
            If GrouElencoSedute.Tag = "APERTE" Then
                GrouElencoSedute.Text &= Bs.Count & ") - APERTE "
            End If
            If GrouElencoSedute.Tag = "APPROVATE" Then
                GrouElencoSedute.Text &= Bs.Count & ") - NON MODIFICABILI "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by the room and site boxes: only digit keys and backspace (character code 8) pass;
    ''' any other key is marked handled and dropped.
    ''' </summary>
    Private Sub nAula_KeyPress(sender As Object, e As KeyPressEventArgs) Handles nAula.KeyPress, txtCodSede.KeyPress
        If Not IsNumeric(e.KeyChar) And Not (Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TipoEsame_Click(sender As Object, e As EventArgs) Handles TipoEsame.Click


    End Sub


    Private Sub EleSedute_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles EleSedute.CellFormatting
        ' fasciaora shows the long labels MATT./POM. and fasciaora2 shows AM/PM; any other value
        ' is displayed unchanged.
        If EleSedute.Columns(e.ColumnIndex).Name.Equals("fasciaora") Then
            Dim value = TryCast(e.Value, String)
            If value IsNot Nothing Then
                Select Case value
                    Case "M".ToUpper()
                        e.Value = "MATT."
                    Case "P".ToUpper()
                        e.Value = "POM."
                End Select
            End If
        End If
        If EleSedute.Columns(e.ColumnIndex).Name.Equals("fasciaora2") Then
            Dim value = TryCast(e.Value, String)
            If value IsNot Nothing Then
                Select Case value
                    Case "M".ToUpper()
                        e.Value = "AM"
                    Case "P".ToUpper()
                        e.Value = "PM"
                    Case Else
                        ' Do nothing 
                End Select
            End If
        End If
        ' The string is converted to a number for the comparison, so "0" colours the whole row
        ' light coral. Nothing in this handler sets the colour back.
        If EleSedute.Columns(e.ColumnIndex).Name.Equals("disponibili") Then
            Dim value = TryCast(e.Value, String)
            If value IsNot Nothing Then
                If value < 1 Then
                    EleSedute.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightCoral
                End If
            End If
        End If
        ' Either status column holding APPROVATA marks the row the same way as a session with no
        ' free places.
        If EleSedute.Columns(e.ColumnIndex).Name.Equals("stato") Or EleSedute.Columns(e.ColumnIndex).Name.Equals("stato2") Then
            Dim value = TryCast(e.Value, String)
            If value IsNot Nothing Then
                If value = "APPROVATA" Then
                    EleSedute.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightCoral
                End If
            End If
        End If
        If EleSedute.Columns(e.ColumnIndex).Name.Equals("postiautosc") Then
            Dim value = TryCast(e.Value, String)
            If value IsNot Nothing Then
                If value < 1 Then
                    EleSedute.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightCoral
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by both checkboxes: the filter is rebuilt first, then each indicator picture is shown
    ''' only while its box is checked.
    ''' </summary>
    Private Sub cNascNonPren_CheckedChanged(sender As Object, e As EventArgs) Handles cNascNonPren.CheckedChanged, cVediPropri.CheckedChanged
        impostafiltri()
        If cNascNonPren.Checked = True Then
            picOpNP.Visible = True
        Else
            picOpNP.Visible = False
        End If
        If cVediPropri.Checked = True Then
            PicOpPR.Visible = True
        Else
            PicOpPR.Visible = False
        End If
    End Sub

    Private Sub EleSedute_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles EleSedute.CellPainting
        ' Custom drawing only for data cells of disponibili; the header row has RowIndex -1 and
        ' keeps the default painting.
        If (EleSedute.Columns("disponibili").Index = e.ColumnIndex AndAlso e.RowIndex >= 0) Then
            ' The inset frame starts 1 unit inside and is 4 units smaller; a 100 by 22 cell gets a
            ' 96 by 18 blue frame at offset 1,1.
            Dim iBounds As Rectangle = New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 4, e.CellBounds.Height - 4)
            Dim iBackBrush As SolidBrush = New SolidBrush(e.CellStyle.BackColor)
            Dim iForeBrush As SolidBrush = New SolidBrush(EleSedute.GridColor)
            Dim iPen As Pen = New Pen(iForeBrush)
            Try
                ' The fill uses the cell style's back colour, so the light coral set during
                ' formatting still shows. The bottom and right lines redraw the grid lines that
                ' default painting would have drawn.
                e.Graphics.FillRectangle(iBackBrush, e.CellBounds)
                e.Graphics.DrawLine(iPen, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(iPen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                'Draw the rectangle with control's property
                e.Graphics.DrawRectangle(Pens.Blue, iBounds)
                If Not (e.Value Is Nothing) Then
                    e.Graphics.DrawString(e.Value, e.CellStyle.Font, Brushes.Crimson, e.CellBounds.X + 2, e.CellBounds.Y + 2, StringFormat.GenericDefault)
                End If
                ' Marking the event handled stops the grid from painting over the custom drawing.
                ' The Finally block releases the pen and brushes even if drawing throws.
                e.Handled = True
            Finally
                iPen.Dispose()
                iForeBrush.Dispose()
                iBackBrush.Dispose()
            End Try
        End If
    End Sub

    Private Sub CodCand_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles CodCand.MaskInputRejected

    End Sub

    ''' <summary>
    ''' Each wheel event moves the current row by one through a simulated arrow key sent to the
    ''' active control: up for a positive delta, down otherwise.
    ''' </summary>
    Private Sub EleSedute_MouseWheel(sender As Object, e As MouseEventArgs) Handles EleSedute.MouseWheel
        If e.Delta > 0 Then
            SendKeys.Send("{UP}")
        Else
            SendKeys.Send("{DOWN}")
        End If
    End Sub

    Private Sub FASCIA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FASCIA.SelectedIndexChanged
        impostafiltri()
    End Sub

    Private Sub filtroIni_Validated(sender As Object, e As EventArgs) Handles filtroIni.Validated, filtroFin.Validated
        ' Validating a start date fills the end date 30 days later in the short-date format of the
        ' current culture; validating the end date only reapplies the filter.
        If sender.name = "filtroIni" Then
            If Not filtroIni.MyDate.Text = "  /  /    " Then
                filtroFin.MyDate.Text = DateValue(filtroIni.MyDate.Text).AddDays(30).ToShortDateString
            End If
        End If

        impostafiltri()
    End Sub
    Private continuaprocedura As Boolean
    Private arresta As Boolean
    ''' <summary>
    ''' The HTTP connection is stopped first. If the candidate summary panel is visible, the handler
    ''' only resets that panel and returns; otherwise it runs a full refresh.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles btnPosiziona.Click
        stoppaconnecthttp()
        If gbSituazione.Visible Then
            gbSituazione.Enabled = True
            btnStamaPatenti.Tag = ""
            btnStampaCand.Tag = ""
            labTipEsaCan.Text = ""
            mostrato = False
            dgvTipPatCan.RowCount = 0
            dgvDettaglioCan.RowCount = 0
            mostrato = True
            ' Index 0 of cmbTipesCan means TEORIE, and any other index means GUIDE.
            If cmbTipesCan.SelectedIndex = 0 Then
                labTipEsaCan.Text = "TEORIE "
            Else
                labTipEsaCan.Text = "GUIDE "
            End If
            ' The first four characters of the selected status text are dropped, so every
            ' cmbStatoCan item must be at least four characters long.
            labTipEsaCan.Text &= " " & cmbStatoCan.SelectedItem.ToString.Substring(4) & " " & cmbAutosCan.SelectedItem
            ' The main panel is disabled so only the summary panel stays usable, and Enter now
            ' triggers btnSitcarica.
            base.Enabled = False
            Application.DoEvents()
            btnSitcarica.Focus()
            AcceptButton = btnSitcarica
            attesa.Visible = False
            Exit Sub
        End If
        ' The button stays disabled for the whole refresh, so clicks handled during DoEvents
        ' cannot start a second one.
        btnPosiziona.Enabled = False
        arresta = True
        continuaprocedura = False
        sistemaperaggiornare()
        Application.DoEvents()
        ' The refresh handler is called directly with BtnAggiorna as sender; the button colour
        ' changes only after it returns.
        BtnAggiorna_Click(BtnAggiorna, New EventArgs)
        btnPosiziona.Enabled = True
        BtnAggiorna.BackColor = Color.GreenYellow
        attesa.Visible = False
    End Sub

    Private Sub filtroTipoEsame_SelectedIndexChanged(sender As Object, e As EventArgs) Handles filtroTipoEsame.SelectedIndexChanged
        impostafiltri()
    End Sub

    Private Sub SchemaTurni_SelectionChanged(sender As Object, e As EventArgs) Handles SchemaTurni.SelectionChanged
        ' The selection highlight is cleared on every change; the current row is not affected, and
        ' PrintPage still reads the turno from it.
        SchemaTurni.ClearSelection()
    End Sub

    Private Sub NAVIGATORE_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        On Error Resume Next
        ' Every open form is shown and restored whenever this form is activated; a form that fails
        ' is skipped by On Error.
        For Each ff As Form In Application.OpenForms
            ff.Visible = True
            ff.WindowState = FormWindowState.Normal
        Next
    End Sub
    Private Sub locEsaRoma_TextChanged(sender As Object, e As EventArgs) Handles txtCodSede.TextChanged
        ' The filter is rebuilt on every keystroke in the site box.
        impostafiltri()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)
        btmadd.Enabled = True
    End Sub

    Private Sub SchemaTurni_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SchemaTurni.CellContentClick
        ' The print button does nothing when the turno has no bookings ("0" in sTotPr).
        If SchemaTurni.Columns(e.ColumnIndex).Name = "sStampa" Then
            If Not SchemaTurni("sTotPr", e.RowIndex).Value.ToString = "0" Then
                Dim htmlprenotazioniagg As New HtmlDocument()
                ' The bookings page is reparsed from the rich text box on each click, and the
                ' table is found by its id listPrenotazioneCandidatoEP.
                htmlprenotazioniagg.LoadHtml(txtdettaglioseduta.Text)
                If Not IsNothing(htmlprenotazioniagg.GetElementbyId("listPrenotazioneCandidatoEP")) Then
                    htmlElencoprenotati = htmlprenotazioniagg.GetElementbyId("listPrenotazioneCandidatoEP")

                    ' The preview is modal, so htmlElencoprenotati stays set while
                    ' doclistaprenotati renders the pages.
                    anteprima.Document = doclistaprenotati
                    anteprima.WindowState = FormWindowState.Maximized
                    anteprima.ShowDialog()
                End If
            End If
        End If
    End Sub

    Private Sub SchemaTurni_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles SchemaTurni.CellPainting
        If SchemaTurni.Columns(e.ColumnIndex).Name = "sStampa" AndAlso e.RowIndex >= 0 Then

            ' The default cell is painted first, then the icon is drawn 3 units inside its
            ' top-left corner: printB when sTotPr is 0, printC otherwise. sTotPr must hold an
            ' integer for CInt.
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)

            Dim image As Bitmap
            Dim defImage As Bitmap

            Dim tx = SchemaTurni("sStampa", e.RowIndex)
            If CInt(SchemaTurni("sTotPr", e.RowIndex).Value.ToString) = 0 Then
                image = My.Resources.printB
                e.Graphics.DrawImage(image, e.CellBounds.Left + 3, e.CellBounds.Top + 3)
                image.Dispose()
            Else
                defImage = My.Resources.printC
                e.Graphics.DrawImage(defImage, e.CellBounds.Left + 3, e.CellBounds.Top + 3)
                defImage.Dispose()
            End If
            e.Handled = True
        End If
    End Sub

    Private Sub doclistaprenotati_BeginPrint(sender As Object, e As PrintEventArgs) Handles doclistaprenotati.BeginPrint
        ' Each print job, including a preview render, starts again from the first matching row.
        righestampate = 0
    End Sub

    Private Sub doclistaprenotati_PrintPage(sender As Object, e As PrintPageEventArgs) Handles doclistaprenotati.PrintPage
        If IsNothing(htmlElencoprenotati) Then
            Exit Sub
        End If
        Dim printFont As New Font("Times New Roman", 9)
        Dim printFontNormal As New Font("Times New Roman", 11)
        Dim printFontSmall As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim printFontTitle As New Font("Times New Roman", 12, FontStyle.Italic Or FontStyle.Underline Or FontStyle.Bold)
        Dim printFontNormalB As New Font("Times New Roman", 12, FontStyle.Bold)

        Dim pen As New Pen(Color.Black, 0.5)
        ' The title and the row filter below both use the turno of SchemaTurni's current row.
        e.Graphics.DrawString("ELENCO AUTOSCUOLE CON CANDIDATI IN PRENOTAZIONE NEL TURNO " & SchemaTurni("sTurno", SchemaTurni.CurrentRow.Index).Value.ToString, printFontTitle, Brushes.Black, 30, 40)
        Dim datiriga As String = ""
        Dim enteins As String = ""
        Dim nturno As String = ""
        Dim nr As String = ""
        Dim conta As Integer = 0
        Dim conta1 As Integer = 0
        Dim cont As Integer
        Dim trovate As Integer = 0
        ' The XPath paths start with //, so they search from the document root of the stored node.
        ' Header cells name the columns by position.
        Dim th = htmlElencoprenotati.SelectNodes("//table[@id='listPrenotazioneCandidatoEP']//th")
        Dim tbody = htmlElencoprenotati.SelectSingleNode("//table[@id='listPrenotazioneCandidatoEP']//tbody")
        ' From here, a failing statement, such as a row with more cells than headers, is skipped
        ' and the loop continues.
        On Error Resume Next
        For Each tr In tbody.SelectNodes("tr")
            datiriga = ""
            enteins = ""
            nturno = ""
            nr = ""
            cont = 0
            ' Header and data cells are counted together, so cont matches the position of the
            ' header that names each cell.
            For Each td In tr.SelectNodes("th|td")
                Dim nomecampo As String = th(cont).InnerText.Trim.ToUpper
                If nomecampo.ToUpper = "NR." Then
                    nr = td.InnerText.Trim
                End If
                If nomecampo.ToUpper = "TURNO" Then
                    nturno = td.InnerText
                End If
                If nomecampo.ToUpper = "ENTE" Then
                    enteins = td.InnerText
                End If
                ' AUTOSCUOLA and TIPO ESAME both write datiriga, so whichever column comes later
                ' in the row wins.
                If nomecampo.ToUpper = "AUTOSCUOLA" Then
                    datiriga = td.InnerText
                End If
                If nomecampo.ToUpper = "TIPO ESAME" Then
                    datiriga = td.InnerText
                End If
                cont += 1
            Next
            ' trovate counts matches from the top of the table on every page, so each page can
            ' compare it with righestampate.
            If nturno = SchemaTurni("sTurno", SchemaTurni.CurrentRow.Index).Value.ToString Then
                trovate += 1
                ' The codes A and U are spelled out; any other value is printed as it is.
                If enteins = "A" Then
                    enteins = "AUTOSCUOLA"
                End If
                If enteins = "U" Then
                    enteins = "UFFICIO PROVINCIALE"
                End If
                ' Rows printed on earlier pages are skipped. A row that would reach the footer
                ' moves to the next page.
                If trovate > righestampate Then
                    ' With rows 25 units apart from y 120, the 36th row on a page would land at
                    ' 995, past 975, so a page holds 35 rows, ending at y 970 above the footer at
                    ' 1000.
                    If 120 + conta1 > 1000 - 25 Then
                        Exit For
                    End If
                    e.Graphics.DrawString("Nr." & nr, printFontNormal, Brushes.Black, 30, 120 + conta1)
                    ' conta is never changed from 0, so the text always starts at x 70.
                    e.Graphics.DrawString("Cod. Autosc. " & datiriga & " Inserim. effettuato da " & enteins, printFontNormal, Brushes.Black, 70 + conta, 120 + conta1)
                    conta1 += 25
                    ' Recording the last printed match makes the next page skip it. With 50
                    ' matches, page one prints 1 to 35, and page two prints 36 to 50 and then
                    ' stops.
                    righestampate = trovate
                End If
            End If
        Next

        ' The footer prints the current time at y 1000 on every page.
        e.Graphics.DrawString("Stampa del " & Now(), printFont, Brushes.Black, 500, 1000)
        ' Rows that do not fit above the footer continue on the next page. Each row is 25 units lower, starting at y 120, so
        ' the 20th matching row lands at y 595.
        e.HasMorePages = trovate > righestampate
        printFont.Dispose()
        printFontNormal.Dispose()
        printFontSmall.Dispose()
        printFontTitle.Dispose()
        printFontNormalB.Dispose()
        pen.Dispose()
    End Sub


End Class
