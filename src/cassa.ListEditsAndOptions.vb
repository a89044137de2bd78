' Backs the form's list-editing and options screens. Delete buttons remove a detail row from MySQL
' inside a transaction, report any failure through msgeca and otherwise reload the matching grid.
' An options area switches between a password panel, a search panel and a report panel. Stored
' passwords are revealed only after a level-3 operator PIN is checked. The mostrato flag stops
' autosDC change events while school lists are rebuilt or the form is not yet shown. PrintPage
' counters are reset at the start and end of every print job.
Imports System.Data
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports HtmlAgilityPack
Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        ' A failing statement is skipped and the next one runs, so a null or non-numeric cell
        ' leaves that field unfilled but the edit panel still opens.
        On Error Resume Next
        If eledettfree.RowCount = 0 Then Exit Sub
        gbAddDett.Text = " Modifica Dettaglio "
        gbAddDett.BringToFront()
        elDescr.Text = eledettfree.Item("eledettfreedescr", eledettfree.CurrentRow.Index).Value.ToString
        ' The amount is parsed with CDbl and shown in local currency format, for example 12.5
        ' becomes "€ 12,50" under an Italian culture.
        elImp.Text = CDbl(eledettfree.Item("eledettfreeimpo", eledettfree.CurrentRow.Index).Value.ToString).ToString("C")
        For k = 0 To elIva.Items.Count - 1
            ' Each elIva item must begin with its VAT code in the first two characters. The
            ' comparison trims that prefix and the grid value, so a one-digit code padded with a
            ' space still matches.
            If eledettfree.Item("eledettfreeiva", eledettfree.CurrentRow.Index).Value.ToString.Trim = elIva.Items.Item(k).ToString.Substring(0, 2).Trim Then elIva.SelectedIndex = k : Exit For
        Next
        gbAddDett.Visible = True
        ' Panel5 is disabled while the edit box is open, so the selected row cannot change under
        ' the edit.
        Panel5.Enabled = False
        elDescr.Focus()
    End Sub

    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        Dim messaggio As String
        Dim caption As String
        Dim icona As MessageBoxIcon
        Dim pulsante As MessageBoxButtons
        Dim risposta As DialogResult

        ' With an empty grid CurrentRow is Nothing, so the method must stop before reading it.
        If eledettagli.RowCount = 0 Then Exit Sub

        messaggio = "Si conferma di voler eliminare il dettaglio selezionato ?"
        caption = "Ge.C.A. Future - Elenchi Precompilati"
        icona = MessageBoxIcon.Question
        pulsante = MessageBoxButtons.YesNoCancel
        risposta = MessageBox.Show(messaggio, caption, pulsante, icona)
        ' Only Yes deletes. No and Cancel both leave the data untouched.
        If risposta = DialogResult.Yes Then
            ' messag is the outcome flag: it stays empty only if the delete committed, and that is
            ' what decides below between showing an error and reloading.
            messag = ""
            Dim qry As String = ""

            Dim myCmd As New MySqlCommand
            Try
                Using conn As New MySqlConnection(strMySqlConnS)
                    Dim sqlTran As MySqlTransaction
                    conn.Open()
                    myCmd = conn.CreateCommand
                    sqlTran = conn.BeginTransaction()
                    myCmd.Connection = conn
                    myCmd.Transaction = sqlTran
                    Try
                        ' CInt turns the cell value into an integer before it is joined into the
                        ' SQL, so a non-numeric id throws and leads to the rollback branch.
                        qry = "DELETE from dettprecom where iddettprecom = " & CInt(eledettagli.Item("eledettiddett", eledettagli.CurrentRow.Index).Value.ToString)
                        myCmd.CommandText = qry
                        myCmd.ExecuteNonQuery()
                        sqlTran.Commit()
                    Catch ex As Exception
                        ' A failure in Rollback is swallowed so that messag keeps the original
                        ' delete error.
                        Try
                            sqlTran.Rollback()
                        Catch ex_rollback As Exception
                        End Try
                        messag = "Errore durante la cancellazione dello dettaglio selezionato :" & vbLf & ex.Message
                    End Try
                    sqlTran.Dispose()
                    myCmd.Dispose()
                End Using
            Catch ex As Exception
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try

            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
            Else
                ' The list is reloaded only after a successful commit, so the grid shows the row
                ' gone.
                caricasingoloscontrino()
            End If
        End If

    End Sub
    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles btndeletedettfree.Click
        Dim messaggio As String
        Dim caption As String
        Dim icona As MessageBoxIcon
        Dim pulsante As MessageBoxButtons
        Dim risposta As DialogResult

        ' Same confirm, transactional delete and reload sequence as btmdel_Click, but for dettfree
        ' rows, with caricadettfree refreshing that grid.
        If eledettfree.RowCount = 0 Then Exit Sub

        messaggio = "Si conferma di voler eliminare il dettaglio selezionato ?"
        caption = "Ge.C.A. Future - Dettagli Precompilati"
        icona = MessageBoxIcon.Question
        pulsante = MessageBoxButtons.YesNoCancel
        risposta = MessageBox.Show(messaggio, caption, pulsante, icona)
        If risposta = DialogResult.Yes Then
            messag = ""
            Dim qry As String = ""

            Dim myCmd As New MySqlCommand
            Try
                Using conn As New MySqlConnection(strMySqlConnS)
                    Dim sqlTran As MySqlTransaction
                    conn.Open()
                    myCmd = conn.CreateCommand
                    sqlTran = conn.BeginTransaction()
                    myCmd.Connection = conn
                    myCmd.Transaction = sqlTran
                    Try
                        qry = "DELETE from dettfree where iddettfree = " & CInt(eledettfree.Item("eledettfreeid", eledettfree.CurrentRow.Index).Value.ToString)
                        myCmd.CommandText = qry
                        myCmd.ExecuteNonQuery()
                        sqlTran.Commit()
                    Catch ex As Exception
                        Try
                            sqlTran.Rollback()
                        Catch ex_rollback As Exception
                        End Try
                        messag = "Errore durante la cancellazione del dettaglio selezionato :" & vbLf & ex.Message
                    End Try
                    sqlTran.Dispose()
                    myCmd.Dispose()
                End Using
            Catch ex As Exception
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try

            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
            Else
                caricadettfree()
            End If
        End If
    End Sub

    Private Sub dgSelDett_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgSelDett.CellDoubleClick
        If dgSelDett.RowCount = 0 Then Exit Sub
        txtDescr.Text = dgSelDett.Item("dgseldettdescr", dgSelDett.CurrentRow.Index).Value.ToString
        timpo.Text = CDbl(dgSelDett.Item("dgseldettimpo", dgSelDett.CurrentRow.Index).Value.ToString).ToString("C")
        For k = 0 To cmbIva.Items.Count - 1
            ' Unlike the edit panel, this match compares the first two characters of each cmbIva
            ' item with the cell value exactly, with no trimming, so a padded code does not match.
            If cmbIva.Items.Item(k).ToString.Substring(0, 2) = dgSelDett.Item("dgseldettiva", dgSelDett.CurrentRow.Index).Value.ToString Then cmbIva.SelectedIndex = k : Exit For
        Next
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        dgRic.Columns("ricscotp").Visible = True
        dgRic.Columns("ricscoop").Visible = True
        dgRic.Columns("ricScAut").Visible = True
        ' DataSource is cleared before RowCount is set, because a DataGridView rejects setting
        ' RowCount while it is data-bound.
        dgRic.DataSource = Nothing
        dgRic.RowCount = 0
        gbRicerca.Text = " Documenti in Archivio Ge.C.A. "
        panArch.Visible = True
        labRicCass.Visible = False
        gbRicerca.BringToFront()
        base.Enabled = False
        gbRicerca.Visible = True
    End Sub

    Private Sub btnCambPassDC_Click_1(sender As Object, e As EventArgs) Handles btnCambPassDC.Click
        ' autosDC, codautos and autresocon lists begin with a "****" placeholder at index 0,
        ' followed by the school codes.
        If autosDC.Items.Count > 2 Then autosDC.SelectedIndex = 0 Else autosDC.SelectedIndex = autosDC.Items.Count - 1
        btnSendPass.Visible = True
        btnDatiFisc.Visible = True
        gbPIN.Visible = False
        gbOpzioni.Enabled = True
        AcceptButton = btnConf
        ' Each of the three option buttons disables itself and enables the other two, so the
        ' button for the panel on screen cannot be clicked again.
        btnCambPassDC.Enabled = False
        btnRicercadc.Enabled = True
        btnresocon.Enabled = True
        panParamRic.Visible = False
        panpass.Visible = True
        btnSendPass.Visible = True
        BtnSendRic.Visible = False
        autosDC.SelectedIndex = 0
        txtCF.Text = ""
        txtPassCas.Text = ""
        txtPassCasNew.Text = ""
        txtPassCasNewConf.Text = ""
        autosDC.Focus()
    End Sub
    Private Sub BtmHide_Click(sender As Object, e As EventArgs) Handles BtmHide.Click
        ' Re-masks all three password boxes and swaps the buttons back. Unmasking only happens
        ' through btnConf after a PIN check.
        txtPassCas.PasswordChar = "*"
        txtPassCasNew.PasswordChar = "*"
        txtPassCasNewConf.PasswordChar = "*"
        BtmVedi.Visible = True
        BtmHide.Visible = False
    End Sub

    Private Sub BtmVedi_Click(sender As Object, e As EventArgs) Handles BtmVedi.Click
        ' The options area is disabled while the PIN box is open, and btnConf becomes the
        ' Enter-key button for the PIN entry.
        gbOpzioni.Enabled = False
        pinpin.Text = ""
        gbPIN.BringToFront()
        gbPIN.Visible = True
        AcceptButton = btnConf
        pinpin.Focus()
    End Sub
    Private Sub btnback_Click(sender As Object, e As EventArgs) Handles btnback.Click
        ' Cancelling the PIN box restores the options area and clears the Enter-key binding, and
        ' the passwords stay masked.
        AcceptButton = Nothing
        gbPIN.Visible = False
        gbOpzioni.Enabled = True
    End Sub
    Private Sub btnConf_Click(sender As Object, e As EventArgs) Handles btnConf.Click
        ' A blank PIN is rejected before the operator table is searched.
        If pinpin.Text.Trim = "" Then
            MsgBox("Digitare correttamente il P.I.N. di un operatore con 'livello 3'.")
            pinpin.Focus()
            Exit Sub
        End If
        Dim pinpinvalido As Boolean = False
        Dim pinlevello As Integer = 0
        ' The search skips operators marked cancellato and stops at the first active row whose
        ' codpin equals the typed text exactly, with no trimming.
        For X As Integer = 0 To frmmenu.doperatori.RowCount - 1
            If frmmenu.doperatori.Item("cancellato", X).Value = False Then
                If frmmenu.doperatori.Item("codpin", X).Value.ToString = pinpin.Text Then
                    pinpinvalido = True
                    ' livello is read as text and converted implicitly to Integer, so for example
                    ' "3" becomes 3.
                    pinlevello = frmmenu.doperatori.Item("livello", X).Value.ToString
                    Exit For
                End If
            End If
        Next
        If pinpinvalido = False Then
            MsgBox("Il PIN digitato non è valido. Riprovare.")
            pinpin.Focus()
            Exit Sub
        End If
        ' A valid PIN is still not enough: only level 3 unmasks. A level-2 operator gets this
        ' message and the boxes stay masked.
        If pinlevello <> 3 Then
            MsgBox("Solo gli utenti con 'livello 3' possono visualizzare questi dati.")
            Exit Sub
        End If
        AcceptButton = Nothing
        txtPassCas.PasswordChar = ""
        txtPassCasNew.PasswordChar = ""
        txtPassCasNewConf.PasswordChar = ""
        BtmVedi.Visible = False
        BtmHide.Visible = True
    End Sub
    Private Sub btnBackOpz_Click(sender As Object, e As EventArgs) Handles btnBackOpz.Click
        gbOpzioni.Visible = False
        base.Enabled = True
    End Sub
    Private Sub btnDatiFisc_Click(sender As Object, e As EventArgs) Handles btnDatiFisc.Click
        datifisc.ShowDialog()
        ' The data is reloaded after the fiscal-data dialog closes, so edits made there appear in
        ' gridAutos and in the school lists.
        caricadatifatt()
    End Sub

    ''' <summary>
    ''' Loads the schools' fiscal data (datifatt) into gridAutos and rebuilds the school lists.
    ''' </summary>
    Private Sub caricadatifatt()
        ' mostrato is cleared so that clearing and refilling autosDC below does not fire
        ' autosDC_SelectedIndexChanged, which would wipe or refill the password fields.
        mostrato = False
        Dim Cmd As New MySqlCommand
        Dim qry As String = "SELECT * from datifatt order by codautos asc"
        Dim temp As New DataTable
        Try
            ' This uses strMySqlConn, while the delete handlers use strMySqlConnS.
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Cmd = New MySqlCommand(qry, conn)
                Using sdr As MySqlDataReader = Cmd.ExecuteReader
                    temp.Load(sdr)
                    gridAutos.DataSource = temp
                End Using
            End Using
        Catch ex As Exception
            ' A load error is stored in messag and shown to the user.
            messag = "Errore Caricamento Dati Autoscuole :" & vbLf & ex.Message
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End Try
        Cmd.Dispose()
        temp.Dispose()

        ' The current selections are saved as text before the lists are cleared. Index 0 is the
        ' "****" placeholder, so it is never saved.
        Dim codAutosSelezionato As String = ""
        If codautos.SelectedIndex > 0 Then codAutosSelezionato = codautos.SelectedItem.ToString
        Dim codAutosSelezionatoDC As String = ""
        If autosDC.SelectedIndex > 0 Then codAutosSelezionatoDC = autosDC.SelectedItem.ToString
        codautos.Items.Clear()
        autosDC.Items.Clear()
        codautos.Items.Add("****")
        autosDC.Items.Add("****")
        ' Both lists are filled in gridAutos row order, so list index k+1 matches grid row k.
        ' autosDC_SelectedIndexChanged relies on this.
        For k = 0 To gridAutos.Rows.Count - 1
            codautos.Items.Add(gridAutos.Item("codautos", k).Value.ToString)
            autosDC.Items.Add(gridAutos.Item("codautos", k).Value.ToString)
        Next
        codautos.SelectedIndex = 0
        autosDC.SelectedIndex = 0
        ' The saved code is reselected by value, so a selection survives a reload even if rows
        ' were inserted before it.
        If codAutosSelezionato <> "" Then codautos.SelectedItem = codAutosSelezionato
        If codAutosSelezionatoDC <> "" Then autosDC.SelectedItem = codAutosSelezionatoDC
        mostrato = True
    End Sub

    Private Sub cassa_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' A non-empty messag at this point means an earlier step failed. The message is shown and
        ' the form closes itself instead of becoming usable.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Dispose()
        Else
            ' Enables the autosDC change handler only once the form is on screen.
            mostrato = True
        End If
    End Sub

    Private Sub autosDC_SelectedIndexChanged(sender As Object, e As EventArgs) Handles autosDC.SelectedIndexChanged
        If mostrato Then
            txtCF.Text = ""
            txtPassCas.Text = ""
            txtPassCasNew.Text = ""
            txtPassCasNewConf.Text = ""
            ' Index 0 is the placeholder and leaves the fields empty. Otherwise grid row
            ' SelectedIndex-1 is read, for example list index 3 reads gridAutos row 2.
            If autosDC.SelectedIndex > 0 Then
                If Not IsDBNull(gridAutos.Item("cfdc", autosDC.SelectedIndex - 1).Value) Then txtCF.Text = gridAutos.Item("cfdc", autosDC.SelectedIndex - 1).Value.ToString
                ' The stored passdc value goes through DecryptData before display. DBNull columns
                ' leave the box empty.
                If Not IsDBNull(gridAutos.Item("passdc", autosDC.SelectedIndex - 1).Value) Then txtPassCas.Text = DecryptData(gridAutos.Item("passdc", autosDC.SelectedIndex - 1).Value.ToString)
            End If
        End If
    End Sub
    Private Sub Button14_Clic(sender As Object, e As EventArgs) Handles btnRicercadc.Click
        btnCambPassDC.Enabled = True
        btnresocon.Enabled = True
        btnRicercadc.Enabled = False
        ' Today's date on the calendar is set from the current clock each time the search panel
        ' opens.
        calendario.TodayDate = Now
        panParamRic.BringToFront()
        panParamRic.Visible = True
        panResocon.Visible = False
        panpass.Visible = False
        btnSendPass.Visible = False
        BtnSendRic.Visible = True
    End Sub
    Private Sub txtDescr_TextChanged(sender As Object, e As EventArgs) Handles txtDescr.TextChanged
    End Sub
    Private Sub txt_gotfocus(sender As Object, e As EventArgs)
        ' sender is late-bound, so this works for any control that has a BackColor property.
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub txt_Lostfocus(sender As Object, e As EventArgs)
        sender.backcolor = Color.White
    End Sub

    Private Sub btnPanDc_MouseHover(sender As Object, e As EventArgs) Handles btnPanDc.MouseHover
        sender.ForeColor = Color.Black
    End Sub
    Private Sub btnPanDc_MouseLeave(sender As Object, e As EventArgs) Handles btnPanDc.MouseLeave
        sender.ForeColor = Color.White
    End Sub
    Private Sub base_Paint(sender As Object, e As PaintEventArgs) Handles base.Paint
    End Sub
    Private Sub dgRic_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgRic.CellContentClick
    End Sub

    Private Sub txttiposco_TextChanged(sender As Object, e As EventArgs) Handles txttiposco.TextChanged

    End Sub

    Private Sub btnresocon_Click(sender As Object, e As EventArgs) Handles btnresocon.Click
        btnCambPassDC.Enabled = True
        btnresocon.Enabled = False
        btnRicercadc.Enabled = True
        ' The report panel always opens with the first autresocon entry selected.
        autresocon.SelectedIndex = 0
        calendario2.TodayDate = Now
        panResocon.BringToFront()
        panResocon.Visible = True
        panParamRic.Visible = False
        panpass.Visible = False
        btnSendPass.Visible = False
        BtnSendRic.Visible = True
    End Sub
    Private Sub calendario2_DateSelected(sender As Object, e As DateRangeEventArgs) Handles calendario2.DateSelected
        ' The chosen start date of the calendar is copied as text into the ricsing2 date field.
        ricsing2.MyDate.Text = calendario2.SelectionStart.ToString
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        gbResoconAdE.Visible = False
        gbOpzioni.Enabled = True
    End Sub

    Private Sub dgResAde_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgResAde.CellFormatting
        ' Only cells of the dgResAde description column are changed. Other columns keep their
        ' values.
        If dgResAde.Columns(e.ColumnIndex).Name.Equals("dgResAdeDescr") Then
            Dim contentdgResAdeDescr As String = TryCast(e.Value, String)
            If contentdgResAdeDescr IsNot Nothing Then
                ' Only the displayed text changes, and the bound value stays as the N-code. A code
                ' outside N1 to N4 is shown as stored.
                Select Case contentdgResAdeDescr
                    Case "N1"
                        e.Value = "EX ART. 15"
                    Case "N2"
                        e.Value = "NON SOGGETTE"
                    Case "N3"
                        e.Value = "NON IMPONIBILI"
                    Case "N4"
                        e.Value = "ESENTI"
                    Case Else
                        ' nothing to do.
                End Select
            End If
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim dapassaredata As DateTime
        Dim apassaredata As DateTime
        Dim daschontrino As String = ""
        ' "  /  /    " is the text of an empty date field. At least one criterion must be given.
        If txtndocArc.Text.Trim = "" And dalArc.MyDate.Text = "  /  /    " And alArc.MyDate.Text = "  /  /    " Then
            MsgBox("Valorizzare un criterio di ricerca.")
            dalArc.Focus()
            Exit Sub
        End If
        ' A receipt number and a date range cannot be used together.
        If txtndocArc.Text.Trim <> "" AndAlso (dalArc.MyDate.Text <> "  /  /    " Or alArc.MyDate.Text <> "  /  /    ") Then
            MsgBox("Per effettuare la ricerca, valorizzare alternativamente il 'Numero Scontrino' o il periodo da ricercare.")
            txtndocArc.Focus()
            Exit Sub
        End If
        ' A start date alone is allowed, but an end date alone is not.
        If dalArc.MyDate.Text = "  /  /    " And alArc.MyDate.Text <> "  /  /    " Then
            MsgBox("E' possibile valorizzare solo la 'Data Inizio' o entrambe, ma non solo la 'Data Fine'.")
            dalArc.Focus()
            Exit Sub
        End If
        If dalArc.MyDate.Text <> "  /  /    " And alArc.MyDate.Text <> "  /  /    " Then
            If CDate(dalArc.MyDate.Text) > CDate(alArc.MyDate.Text) Then
                MsgBox("La 'Data Inizio' ricerca è successiva alla 'Data Fine'. Correggere.")
                dalArc.Focus()
                Exit Sub
            End If
            ' The end date cannot be later than the current time.
            If CDate(alArc.MyDate.Text) > (Now) Then
                MsgBox("La 'Data' di fine ricerca non può essere superiore alla data odierna.")
                alArc.Focus()
                Exit Sub
            End If
        End If
        If txtndocArc.Text <> "" Then daschontrino = txtndocArc.Text.Trim
        ' With only a start date, both bounds become that day. For example, dal = 05/03/2024 and
        ' al blank search just 05/03/2024.
        If dalArc.MyDate.Text <> "  /  /    " Then
            dapassaredata = CDate(dalArc.MyDate.Text)
            apassaredata = CDate(dalArc.MyDate.Text)
        End If
        ' If no date is given (receipt-number search), both DateTime values keep their default
        ' value when passed on.
        If alArc.MyDate.Text <> "  /  /    " Then apassaredata = CDate(alArc.MyDate.Text)
        ' The school is passed as the selected item's text. This can be the "****" placeholder.
        caricascontrini(dapassaredata, apassaredata, daschontrino, cbAutArc.SelectedItem.ToString)
    End Sub
    Private Sub Button8_Click_2(sender As Object, e As EventArgs) Handles Button8.Click
        Dim rows As Integer = dgRic.Rows.Count
        ' Nothing is printed when dgRic has no rows.
        If rows = 0 Then Exit Sub
        Dim stampa As DialogResult = finestrastampa.ShowDialog()
        If (stampa = Windows.Forms.DialogResult.OK) Then
            ' The printer chosen in the dialog is copied onto the shared document before Print
            ' starts the PrintPage events.
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub
    Private Sub documentodastampare_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' One PrintDocument serves both result grids. The ADE layout is used while the options
        ' panel is visible, the GARBETO layout otherwise.
        If gbOpzioni.Visible = True Then e = stampaade(e, "ADE") Else e = stampaade(e, "GARBETO")
    End Sub
    Private Sub documentodastampare_BeginPrint(sender As Object, e As PrintEventArgs) Handles documentodastampare.BeginPrint
        ' progressivo, elementi and numeropagina carry state across PrintPage calls within one
        ' job. They are zeroed here so each job starts at zero.
        progressivo = 0
        elementi = 0
        numeropagina = 0
    End Sub

    Private Sub documentodastampare_EndPrint(sender As Object, e As PrintEventArgs) Handles documentodastampare.EndPrint
        ' These are zeroed again at the end so that a cancelled or finished job leaves no leftover
        ' counts.
        progressivo = 0
        elementi = 0
        numeropagina = 0
    End Sub

End Class
