Imports MySql.Data.MySqlClient

''' <summary>
''' Instructor's weekly lesson planner. A week of one instructor (cbIstruttori) shows one grid per
''' day (dgluncand..dgdomcand) with one row per time slot (sequenza): slot n starts at the day's
''' orainizio plus n times durata (dayguide). Each booked slot is a candguide row.
''' </summary>
Partial Class newguide

    ''' <summary>
    ''' This is the Monday at midnight of the shown week. Every grid, label and query uses a day
    ''' offset from 0 to 6 relative to it.
    ''' </summary>
    Private lunedi As Date
    ''' <summary>
    ''' These are the seven day grids from Monday to Sunday, so an index here is a day offset. The
    ''' array is Nothing until Load runs.
    ''' </summary>
    Private giorni() As DD_DataGridView
    ''' <summary>
    ''' These prefixes follow the same Monday-to-Sunday order as giorni.
    ''' </summary>
    Private prefissi() As String = {"lun", "mar", "mer", "gio", "ven", "sab", "dom"}
    ''' <summary>
    ''' This holds the slot start used until an instructor with his own orainizio is chosen. Because
    ''' it is replaced only by a non-empty value, an instructor without one inherits the previous
    ''' instructor's start.
    ''' </summary>
    Private orainizio As Date = #8:00:00 AM#
    ''' <summary>
    ''' Slot length in minutes. Like orainizio, it keeps the previous instructor's value when the
    ''' new one has none or zero.
    ''' </summary>
    Private durata As Integer = 60
    ''' <summary>
    ''' An error caught in Load is kept here and shown in Shown, so the dialog appears over the
    ''' visible form.
    ''' </summary>
    Private messag As String = ""

    Private Sub newguide_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order must match the day offsets used elsewhere, so Monday comes first and Sunday
        ' last.
        giorni = {dgluncand, dgmarcand, dgmercand, dggiocand, dgvencand, dgsabcand, dgdomcand}
        For Each g In giorni
            g.ContextMenuStrip = OptMenuGrid
        Next
        cbIstruttori.Items.Clear()
        eleIstrut.AutoGenerateColumns = False
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim dt As New DataTable
                ' Only instructors not marked as deleted are read, sorted by name. The combo items
                ' are added in the same row order, which keeps the combo index equal to the
                ' eleIstrut row index.
                Using reader = New MySqlCommand("select idIstruttori, cognome, nome, targa, durata, orainizio, idcell from istruttori where cancella = 0 or cancella is null order by cognome, nome", conn).ExecuteReader()
                    dt.Load(reader)
                End Using
                eleIstrut.DataSource = dt
                For Each r As DataRow In dt.Rows
                    cbIstruttori.Items.Add((r("cognome").ToString & " " & r("nome").ToString).Trim)
                Next
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' Weekday with Monday first returns 1 for Monday through 7 for Sunday. On a Thursday it
        ' returns 4, so three days are subtracted.
        lunedi = Today.AddDays(-((Weekday(Today, FirstDayOfWeek.Monday)) - 1))
        ' The combo was just cleared to index -1, so setting index 0 fires SelectedIndexChanged,
        ' which loads the week. With no instructors, an empty week is drawn directly.
        If cbIstruttori.Items.Count > 0 Then cbIstruttori.SelectedIndex = 0 Else caricasettimana()
    End Sub

    Private Sub newguide_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' A return of 0 means no instructor is selected; callers stop on it.
    ''' </summary>
    Private Function idIstruttore() As Integer
        If cbIstruttori.SelectedIndex < 0 Then Return 0
        Return CInt(eleIstrut("istrIdIstr", cbIstruttori.SelectedIndex).Value)
    End Function

    Private Sub cbIstruttori_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbIstruttori.SelectedIndexChanged
        Dim i As Integer = cbIstruttori.SelectedIndex
        If i < 0 Then Exit Sub
        If Not IsDBNullOrEmpty(If(eleIstrut("istrOrainizio", i).Value, "").ToString) Then orainizio = CDate(eleIstrut("istrOrainizio", i).Value.ToString)
        ' The Val check keeps durata from becoming zero, which would make the slot count a
        ' division by zero.
        If Val(If(eleIstrut("istrDurata", i).Value, "").ToString) > 0 Then durata = CInt(eleIstrut("istrDurata", i).Value)
        caricasettimana()
    End Sub

    ''' <summary>Shows the week starting on lunedi for the selected instructor.</summary>
    Friend Sub caricasettimana()
        Dim etichette() As Label = {lData0, lData1, ldata2, lData3, lData4, lData5, lData6}
        tSettimana.Text = "SETTIMANA DAL " & Format(lunedi, "dd/MM/yyyy") & " AL " & Format(lunedi.AddDays(6), "dd/MM/yyyy")
        ' The count is the number of slots between the start time and 21:00. From 8:00 at 60
        ' minutes it is (1260-480)/60 = 13, ending at 20:00. CInt rounds, so 50-minute slots give
        ' 15.6 → 16, and the last slot runs 20:30–21:20. A start at or after 21:00 still gets one
        ' row.
        Dim nslot As Integer = Math.Max(1, CInt((21 * 60 - (orainizio.Hour * 60 + orainizio.Minute)) / durata))
        ' orari is the time column, with one row per slot and aligned with the day grids.
        orari.Rows.Clear()
        For s As Integer = 0 To nslot - 1
            orari.Rows.Add(Format(orainizio.AddMinutes(s * durata), "HH:mm"))
        Next
        For d As Integer = 0 To 6
            etichette(d).Text = Format(lunedi.AddDays(d), "dd/MM")
            ' The grids are emptied and rebuilt with blank rows even when no instructor is
            ' selected, so the previous week never stays on screen.
            giorni(d).Rows.Clear()
            For s As Integer = 0 To nslot - 1
                giorni(d).Rows.Add()
            Next
        Next
        If idIstruttore() = 0 Then Exit Sub
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' The inner join shows only lessons that belong to a day of this instructor. The
                ' left joins keep lessons without a candidate or phone. A candidate with several
                ' recapititel rows returns the lesson once per row, and the same slot is simply
                ' written again.
                Dim cmd As New MySqlCommand("select candguide.*, dayguide.dataguida, iscritti.cogn, iscritti.nom, recapititel.tel1 from candguide " &
                    "inner join dayguide on dayguide.iddayguide = candguide.dayguide_iddayguide " &
                    "left join iscritti on iscritti.cod_ana = candguide.iscritti_cod_ana " &
                    "left join recapititel on recapititel.iscritti_cod_ana = candguide.iscritti_cod_ana " &
                    "where dayguide.istruttore_idistruttore = @istr and dayguide.dataguida between @dal and @al", conn)
                cmd.Parameters.AddWithValue("@istr", idIstruttore())
                ' lunedi is at midnight, so between covers the whole week including Sunday.
                cmd.Parameters.AddWithValue("@dal", lunedi)
                cmd.Parameters.AddWithValue("@al", lunedi.AddDays(6))
                Dim dt As New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                For Each r As DataRow In dt.Rows
                    ' This is the day offset of the lesson; a Wednesday gives 2.
                    Dim d As Integer = CInt((CDate(r("dataguida")) - lunedi).TotalDays)
                    ' The sequenza is the slot row, as saved by gConfbtn_Click from rigoingrid.
                    Dim s As Integer = CInt(r("sequenza"))
                    ' Lessons outside the week or beyond the current slot count are skipped. For
                    ' example, sequenza 14 does not appear when only 13 slots exist.
                    If d < 0 Or d > 6 Or s < 0 Or s >= nslot Then Continue For
                    Dim g As DD_DataGridView = giorni(d), p As String = prefissi(d)
                    ' The plate goes on a second line. dg_CellDoubleClick splits at the line feed
                    ' to get the name back.
                    g.Rows(s).Cells(0).Value = (r("cogn").ToString & " " & r("nom").ToString).Trim & If(r("targa").ToString <> "", vbLf & r("targa").ToString, "")
                    ' The cell layout is 1 amount, 2 operator, 3 plate, 4 module, 7 candidate
                    ' code, 8 lesson id, 9 note, 10 status and 11 place. Cells 5 and 6 are
                    ' pictures filled by dg_CellFormatting.
                    g.Rows(s).Cells(1).Value = r("soldi")
                    g.Rows(s).Cells(2).Value = r("operatore_idoperatore")
                    g.Rows(s).Cells(3).Value = r("targa").ToString
                    g.Rows(s).Cells(4).Value = r("modgui").ToString
                    g.Rows(s).Cells(7).Value = r("iscritti_cod_ana")
                    g.Rows(s).Cells(8).Value = r("idcandguide")
                    g.Rows(s).Cells(9).Value = r("note").ToString
                    g.Rows(s).Cells(10).Value = r("stato").ToString
                    g.Rows(s).Cells(11).Value = r("luogo").ToString
                    ' The phone rides on the row Tag, and dg_CellDoubleClick passes it on to
                    ' btnWA.
                    g.Rows(s).Tag = r("tel1").ToString
                Next
            End Using
        Catch ex As Exception
            messag = "Errore durante il caricamento delle guide :" & vbLf & ex.Message
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            ' messag is cleared after showing, so gConfbtn_Click's later test is not fooled by an
            ' old load error.
            messag = ""
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click, ToolStripLabel3.Click
        ' The back button moves one week earlier, and the label one week later.
        lunedi = lunedi.AddDays(If(sender Is ToolStripButton2, -7, 7))
        caricasettimana()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        caricasettimana()
    End Sub

    Private Sub ToolStripLabel2_Click(sender As Object, e As EventArgs) Handles ToolStripLabel2.Click
        calendario.Visible = True
        btnCloseCal.Visible = True
        calendario.BringToFront()
        btnCloseCal.BringToFront()
    End Sub

    Private Sub btnCloseCal_Click(sender As Object, e As EventArgs) Handles btnCloseCal.Click
        calendario.Visible = False
        btnCloseCal.Visible = False
    End Sub

    Private Sub calendario_DateSelected(sender As Object, e As DateRangeEventArgs) Handles calendario.DateSelected
        ' This takes the Monday of the week containing the picked date.
        lunedi = e.Start.Date.AddDays(-((Weekday(e.Start, FirstDayOfWeek.Monday)) - 1))
        btnCloseCal_Click(sender, e)
        caricasettimana()
    End Sub

    ''' <summary>Opens the lesson panel on the double-clicked slot: a new booking or the lesson there.</summary>
    Private Sub dg_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgluncand.CellDoubleClick, dgmarcand.CellDoubleClick, dgmercand.CellDoubleClick, dggiocand.CellDoubleClick, dgvencand.CellDoubleClick, dgsabcand.CellDoubleClick, dgdomcand.CellDoubleClick
        ' Header clicks (row -1) and the case with no instructor open nothing.
        If e.RowIndex < 0 Or idIstruttore() = 0 Then Exit Sub
        Dim g As DD_DataGridView = sender
        ' The grid's position in giorni gives the day offset.
        Dim d As Integer = Array.IndexOf(giorni, g)
        Dim r As DataGridViewRow = g.Rows(e.RowIndex)
        Dim giorno As Date = lunedi.AddDays(d)
        ' The grid name is remembered for tsDelete and for printing a single day. The row index
        ' becomes the sequenza on save.
        labSenderTag.Text = g.Name
        rigoingrid.Text = e.RowIndex.ToString
        txtdayguida.Text = Format(giorno, "dd/MM/yyyy")
        labDataGiorno.Text = UCase(giorno.ToString("dddd dd MMMM yyyy")) & " - " & cbIstruttori.Text
        ' The slot times come from the row. Row 3 from 8:00 at 60 minutes gives 11:00 to 12:00.
        txtOraI.Text = Format(orainizio.AddMinutes(e.RowIndex * durata), "HH:mm")
        txtDurata.Text = durata.ToString
        txtOraF.Text = Format(orainizio.AddMinutes((e.RowIndex + 1) * durata), "HH:mm")
        ' An empty slot has no id, which makes the save an insert.
        txtidguida.Text = If(r.Cells(8).Value, "").ToString
        txtidcandidato.Text = If(r.Cells(7).Value, "").ToString
        txtNominativo.Text = If(r.Cells(0).Value, "").ToString.Split(CChar(vbLf))(0)
        ' The If falls back to the instructor's default plate only when the cell value is Nothing,
        ' which is the case for empty slots.
        txtTarga.Text = If(r.Cells(3).Value, eleIstrut("istrTarga", cbIstruttori.SelectedIndex).Value).ToString
        txtSoldi.Text = If(r.Cells(1).Value, "").ToString
        ' This maps the module code to the combo index: "" is 0, A is 1 and so on up to E, and an
        ' unknown code gives -1, raised to 0. gConfbtn_Click maps it back with the same array, so
        ' the two arrays and cbModGui's items must keep the same order.
        cbModGui.SelectedIndex = Math.Max(0, Array.IndexOf({"", "A", "B", "C", "E"}, If(r.Cells(4).Value, "").ToString))
        ' A status not found in the list selects the first item.
        cbStatoGuida.SelectedIndex = Math.Max(0, cbStatoGuida.Items.IndexOf(If(r.Cells(10).Value, "").ToString))
        txtNote.Text = If(r.Cells(9).Value, "").ToString
        txtLocguida.Text = If(r.Cells(11).Value, "").ToString
        btnWA.Tag = If(r.Tag, "")
        foto.Image = Nothing
        ' Delete is offered only for a stored lesson.
        gDelBtn.Visible = (txtidguida.Text <> "")
        ' Accept and refuse appear only for lessons in the RICHIESTA status.
        btnAccetta.Visible = (cbStatoGuida.Text = "RICHIESTA")
        btnRifiuta.Visible = btnAccetta.Visible
        Label14.Visible = btnAccetta.Visible
        gbGuida.Visible = True
        gbGuida.BringToFront()
    End Sub

    Private Sub BTMRECU_Click(sender As Object, e As EventArgs) Handles BTMRECU.Click, esRecuBtn.Click
        ' The shared code is zeroed before and after the dialog. A value above 0 afterwards is
        ' taken as the picked candidate and goes into the lesson panel or the exam panel,
        ' depending on the button.
        codicecandidatoricerca = 0
        anagrafe.BtnSeleziona.Tag = If(sender Is BTMRECU, "GUIDE", "GUIDEESAMI")
        anagrafe.BtnSeleziona.Visible = True
        anagrafe.ShowDialog()
        If codicecandidatoricerca > 0 Then
            If sender Is BTMRECU Then txtidcandidato.Text = codicecandidatoricerca.ToString Else txtesacand.Text = codicecandidatoricerca.ToString
        End If
        codicecandidatoricerca = 0
    End Sub

    ''' <summary>Saves the lesson of the panel: the instructor's day (dayguide) is made when missing.</summary>
    Private Sub gConfbtn_Click(sender As Object, e As EventArgs) Handles gConfbtn.Click
        If Val(txtidcandidato.Text) = 0 Then
            MsgBox("Selezionare il candidato dall'archivio.")
            Exit Sub
        End If
        If txtSoldi.Text.Trim <> "" AndAlso Not IsNumeric(txtSoldi.Text) Then
            MsgBox("Importo non valido.")
            Exit Sub
        End If
        ' Clearing messag here makes only this save's error stop the close.
        messag = ""
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand("select iddayguide from dayguide where istruttore_idistruttore=@istr and dataguida=@data", conn)
                cmd.Parameters.AddWithValue("@istr", idIstruttore())
                cmd.Parameters.AddWithValue("@data", CDate(txtdayguida.Text))
                Dim idday As Object = cmd.ExecuteScalar()
                ' ExecuteScalar returns Nothing when the instructor has no day row for that date.
                ' The day is then created with the current durata and start time, and
                ' LastInsertedId supplies its key.
                If idday Is Nothing Then
                    cmd.CommandText = "insert into dayguide (dataguida, durata, orainizio, istruttore_idistruttore) values (@data, @durata, @ora, @istr)"
                    cmd.Parameters.AddWithValue("@durata", durata)
                    cmd.Parameters.AddWithValue("@ora", Format(orainizio, "HH:mm"))
                    cmd.ExecuteNonQuery()
                    idday = cmd.LastInsertedId
                End If
                ' The same command is reused, so the day's parameters are removed before the
                ' lesson's are added.
                cmd.Parameters.Clear()
                ' The slot (sequenza) is written only on insert; an update keeps the lesson in its
                ' original slot.
                If txtidguida.Text = "" Then
                    cmd.CommandText = "insert into candguide (dayguide_iddayguide, iscritti_cod_ana, modgui, targa, sequenza, soldi, note, stato, luogo, operatore_idoperatore) " &
                                      "values (@day, @codana, @mod, @targa, @seq, @soldi, @note, @stato, @luogo, @oper)"
                Else
                    cmd.CommandText = "update candguide set iscritti_cod_ana=@codana, modgui=@mod, targa=@targa, soldi=@soldi, note=@note, stato=@stato, luogo=@luogo, operatore_idoperatore=@oper where idcandguide=@id"
                    cmd.Parameters.AddWithValue("@id", CInt(txtidguida.Text))
                End If
                cmd.Parameters.AddWithValue("@day", CInt(idday))
                cmd.Parameters.AddWithValue("@codana", CInt(txtidcandidato.Text))
                ' The combo index is turned back into the module code. A selection of -1 maps to
                ' "".
                cmd.Parameters.AddWithValue("@mod", {"", "A", "B", "C", "E"}(Math.Max(0, cbModGui.SelectedIndex)))
                cmd.Parameters.AddWithValue("@targa", txtTarga.Text.Trim)
                cmd.Parameters.AddWithValue("@seq", CInt(rigoingrid.Text))
                ' A blank amount is stored as 0.
                cmd.Parameters.AddWithValue("@soldi", If(IsNumeric(txtSoldi.Text), CDec(txtSoldi.Text), 0D))
                cmd.Parameters.AddWithValue("@note", txtNote.Text)
                cmd.Parameters.AddWithValue("@stato", cbStatoGuida.Text)
                cmd.Parameters.AddWithValue("@luogo", txtLocguida.Text)
                cmd.Parameters.AddWithValue("@oper", CoOper)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            messag = "Errore durante il salvataggio della guida :" & vbLf & ex.Message
        End Try
        ' On error the panel stays open with the entered data; on success it closes and the week
        ' is reloaded.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        gbGuida.Visible = False
        caricasettimana()
    End Sub

    Private Sub gDelBtn_Click(sender As Object, e As EventArgs) Handles gDelBtn.Click, tsDelete.Click
        If sender Is tsDelete Then
            ' From the context menu, the grid is the one named by labSenderTag and the row is its
            ' current row. dg_MouseDown moves that row under a right click. An empty slot has no
            ' id in cell 8 and stops here.
            Dim g As DD_DataGridView = giorni.FirstOrDefault(Function(x) x.Name = labSenderTag.Text)
            If g Is Nothing OrElse g.CurrentRow Is Nothing OrElse g.CurrentRow.Cells(8).Value Is Nothing Then Exit Sub
            txtidguida.Text = g.CurrentRow.Cells(8).Value.ToString
        End If
        If txtidguida.Text = "" Then Exit Sub
        If MsgBox("Si conferma la cancellazione definitiva della guida ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand("delete from candguide where idcandguide=@id", conn)
                cmd.Parameters.AddWithValue("@id", CInt(txtidguida.Text))
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox("Errore durante la cancellazione della guida :" & vbLf & ex.Message)
            Exit Sub
        End Try
        gbGuida.Visible = False
        caricasettimana()
    End Sub

    Private Sub gBackbtn_Click(sender As Object, e As EventArgs) Handles gBackbtn.Click
        gbGuida.Visible = False
    End Sub

    ''' <summary>Accepts or refuses a lesson asked from the app and prepares the notice to the candidate.</summary>
    Private Sub btnAccetta_Click(sender As Object, e As EventArgs) Handles btnAccetta.Click, btnRifiuta.Click
        ' Only the combo and the notice text change here. The new status is stored when
        ' gConfbtn_Click saves, and btnNotCand_Click sends this prepared text because the box is
        ' not empty.
        cbStatoGuida.SelectedItem = If(sender Is btnAccetta, "CONFERMATA", "RIFIUTATA")
        txtnotifica.Text = "La guida del " & txtdayguida.Text & " alle ore " & txtOraI.Text & If(sender Is btnAccetta, " è confermata.", " non può essere effettuata.")
    End Sub

    ''' <summary>The candidate's lessons count; the certified lessons open guiobb.</summary>
    Private Sub btmguide_Click(sender As Object, e As EventArgs) Handles btmguide.Click
        If Val(txtidcandidato.Text) = 0 Then Exit Sub
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' This counts every candguide row of the candidate, across all instructors and
                ' dates.
                Dim cmd As New MySqlCommand("select count(*) from candguide where iscritti_cod_ana=@c", conn)
                cmd.Parameters.AddWithValue("@c", CInt(txtidcandidato.Text))
                MsgBox("Guide prenotate per " & txtNominativo.Text & ": " & cmd.ExecuteScalar().ToString)
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
        End Try
    End Sub

    Private Sub btmguiobb_Click(sender As Object, e As EventArgs) Handles btmguiobb.Click
        If Val(txtidcandidato.Text) = 0 Then Exit Sub
        ' The candidate code is handed to guiobb through the shared field and reset after the
        ' dialog closes.
        codicecandidatoricerca = CInt(txtidcandidato.Text)
        guiobb.ShowDialog()
        codicecandidatoricerca = 0
    End Sub

    ''' <summary>Image columns: the euro mark for a paid lesson and the module picture, empty otherwise.</summary>
    Private Sub dg_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgluncand.CellFormatting, dgmarcand.CellFormatting, dgmercand.CellFormatting, dggiocand.CellFormatting, dgvencand.CellFormatting, dgsabcand.CellFormatting, dgdomcand.CellFormatting
        Dim g As DataGridView = sender
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 5 Then
            ' Any amount above 0 shows the euro mark. Other cells get a 1×1 bitmap instead of a
            ' null value.
            e.Value = If(Val(If(g.Rows(e.RowIndex).Cells(1).Value, "").ToString) > 0, My.Resources.Resources.euro2, New Bitmap(1, 1))
        ElseIf e.ColumnIndex = 6 Then
            ' Modules A, B and C use pictures 1 to 3 of ImageList1. E, a blank module, or a
            ' too-short list shows the 1×1 bitmap.
            Dim i As Integer = Array.IndexOf({"A", "B", "C"}, If(g.Rows(e.RowIndex).Cells(4).Value, "").ToString)
            e.Value = If(i >= 0 AndAlso i + 1 < ImageList1.Images.Count, ImageList1.Images(i + 1), New Bitmap(1, 1))
        End If
    End Sub

    Private Sub dg_MouseDown(sender As Object, e As MouseEventArgs) Handles dgluncand.MouseDown, dgmarcand.MouseDown, dgmercand.MouseDown, dggiocand.MouseDown, dgvencand.MouseDown, dgsabcand.MouseDown, dgdomcand.MouseDown
        Dim g As DataGridView = sender
        labSenderTag.Text = g.Name
        If e.Button = MouseButtons.Right Then
            ' On a right click the current cell moves to the clicked row, so context-menu actions
            ' act on it. A click outside the rows leaves the current cell unchanged.
            Dim h = g.HitTest(e.X, e.Y)
            If h.RowIndex >= 0 Then g.CurrentCell = g.Rows(h.RowIndex).Cells(0)
        End If
    End Sub

    Private Sub dg_MouseUp(sender As Object, e As MouseEventArgs) Handles dgluncand.MouseUp, dgmarcand.MouseUp, dgmercand.MouseUp, dggiocand.MouseUp, dgvencand.MouseUp, dgsabcand.MouseUp, dgdomcand.MouseUp
        labSenderTag.Text = CType(sender, DataGridView).Name
    End Sub

    ''' <summary>Only the grid in use keeps a selection; its day label is highlighted.</summary>
    Private Sub dg_GotFocus(sender As Object, e As EventArgs) Handles dgluncand.GotFocus, dgmarcand.GotFocus, dgmercand.GotFocus, dggiocand.GotFocus, dgvencand.GotFocus, dgsabcand.GotFocus, dgdomcand.GotFocus, dgluncand.SelectionChanged, dgmarcand.SelectionChanged, dgmercand.SelectionChanged, dggiocand.SelectionChanged, dgvencand.SelectionChanged, dgsabcand.SelectionChanged, dgdomcand.SelectionChanged
        ' giorni is Nothing before Load. SelectionChanged also fires on grids without focus, for
        ' example while rows are cleared, and those calls are ignored.
        If giorni Is Nothing OrElse Not CType(sender, Control).Focused Then Exit Sub
        Dim giornilab() As Label = {labLun, labMar, labMer, labGio, labVen, labSab, labDom}
        For d As Integer = 0 To 6
            ' Clearing the other grids leaves a single selection across the week.
            If giorni(d) IsNot sender Then giorni(d).ClearSelection()
            giornilab(d).ForeColor = If(giorni(d) Is sender, Color.Yellow, Color.White)
        Next
    End Sub

    Private Sub dg_LostFocus(sender As Object, e As EventArgs) Handles dgluncand.LostFocus, dgmarcand.LostFocus, dgmercand.LostFocus, dggiocand.LostFocus, dgvencand.LostFocus, dgsabcand.LostFocus, dgdomcand.LostFocus
        For Each l As Label In {labLun, labMar, labMer, labGio, labVen, labSab, labDom}
            l.ForeColor = Color.White
        Next
    End Sub

    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgluncand.CellContentClick, dgmarcand.CellContentClick
        labSenderTag.Text = CType(sender, DataGridView).Name
    End Sub

    Private Sub cbModGui_DrawItem(sender As Object, e As DrawItemEventArgs) Handles cbModGui.DrawItem
        e.DrawBackground()
        ' The item text is drawn 2 pixels inside the bounds. Index -1 (no item) draws only the
        ' background.
        If e.Index >= 0 Then e.Graphics.DrawString(cbModGui.Items(e.Index).ToString, e.Font, New SolidBrush(e.ForeColor), e.Bounds.X + 2, e.Bounds.Y + 2)
        e.DrawFocusRectangle()
    End Sub

    Private Sub cbNominativi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbNominativi.SelectedIndexChanged
        ' Index 0 is never copied into the name.
        If cbNominativi.SelectedIndex > 0 Then txtNominativo.Text = cbNominativi.Text
    End Sub

    Private Sub txtSoldi_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSoldi.KeyPress
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> ","c AndAlso e.KeyChar <> "."c Then e.Handled = True
    End Sub

    Private Sub txtSoldi_GotFocus(sender As Object, e As EventArgs) Handles txtSoldi.GotFocus, txtSoldi.Click
        txtSoldi.SelectAll()
        txtSoldi.BackColor = Color.Yellow
    End Sub

    Private Sub txtSoldi_LostFocus(sender As Object, e As EventArgs) Handles txtSoldi.LostFocus
        txtSoldi.BackColor = Color.White
        ' The amount is rewritten with two decimals in the current culture, for example 12,5 →
        ' 12,50 where the comma is the separator.
        If IsNumeric(txtSoldi.Text) Then txtSoldi.Text = Format(CDec(txtSoldi.Text), "0.00")
    End Sub

    ' Printing: the weekly plan (stPiano/antStPiano) or only the selected day (stSelez/antStSelez).
    Private soloSelezione As Boolean

    Private Sub stPiano_Click(sender As Object, e As EventArgs) Handles stPiano.Click, antStPiano.Click, stSelez.Click, antStSelez.Click
        ' The two selection buttons print only the day whose grid name is in labSenderTag.
        soloSelezione = (sender Is stSelez Or sender Is antStSelez)
        If sender Is antStPiano Or sender Is antStSelez Then
            anteprima.ShowDialog()
        ElseIf finestrastampa.ShowDialog() = DialogResult.OK Then
            ' StandardPrintController prints without the progress dialog that WinForms shows by
            ' default.
            documentodastampare.PrintController = New Printing.StandardPrintController
            documentodastampare.Print()
        End If
    End Sub

    Private Sub documentodastampare_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.BeginPrint
        ' Landscape is set again at the start of every job, both print and preview.
        documentodastampare.DefaultPageSettings.Landscape = True
    End Sub

    ' The orientation is kept after the print: Mono sends the job with the one it reads after EndPrint.
    Private Sub documentodastampare_EndPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.EndPrint
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Dim f As New Font("Times New Roman", 8), fb As New Font("Times New Roman", 10, FontStyle.Bold)
        e.Graphics.DrawString("PIANO GUIDE - " & cbIstruttori.Text & " - " & tSettimana.Text, fb, Brushes.Black, 20, 20)
        Dim giornilab() As Label = {labLun, labMar, labMer, labGio, labVen, labSab, labDom}
        ' The layout is in printer units: day columns 150 wide from x 60, a header at y 50, then
        ' rows 34 high.
        Dim colw As Integer = 150, x0 As Integer = 60, y0 As Integer = 50, rh As Integer = 34
        Dim col As Integer = 0
        For d As Integer = 0 To 6
            ' col counts only the printed days, so a single selected day lands in the first
            ' column.
            If soloSelezione AndAlso giorni(d).Name <> labSenderTag.Text Then Continue For
            e.Graphics.DrawString(giornilab(d).Text & " " & Format(lunedi.AddDays(d), "dd/MM"), fb, Brushes.Black, x0 + col * colw, y0)
            For s As Integer = 0 To giorni(d).RowCount - 1
                ' Slot 2 of the first column has its box at (60, 136), which is 50+18+2×34.
                e.Graphics.DrawRectangle(Pens.Black, x0 + col * colw, y0 + 18 + s * rh, colw, rh)
                e.Graphics.DrawString(If(giorni(d).Rows(s).Cells(0).Value, "").ToString, f, Brushes.Black, New RectangleF(x0 + col * colw + 2, y0 + 20 + s * rh, colw - 4, rh - 4))
            Next
            col += 1
        Next
        ' The times come from orari at x 20, offset to match the slot boxes.
        For s As Integer = 0 To orari.RowCount - 1
            e.Graphics.DrawString(orari.Rows(s).Cells(0).Value.ToString, f, Brushes.Black, 20, y0 + 20 + s * rh)
        Next
        ' The whole plan goes on one page; rows past the page height are not carried over.
        e.HasMorePages = False
    End Sub

End Class
