Imports MySql.Data.MySqlClient

''' <summary>
''' Course management: a course (school, number/year, type, dates, hours, points, teachers),
''' its candidates and its calendar of lessons, the attendance forms and the course documents
''' that Mostampe draws from these controls.
''' </summary>
Public Class GeCorsi

    ' Course codes of cmbTipocorso's items, in the same order (item 0 is *SELEZIONA*).
    Private ReadOnly codiciCorso() As String = {"", "RPA", "RPB", "RPM", "RPP", "RPK"}
    ''' <summary>
    ''' Error text of the last save. It stays "" when the save succeeds, and the end of
    ''' btnSalva_Click uses that to choose between the message box and the refresh of the course
    ''' list.
    ''' </summary>
    Private messag As String = ""

    ''' <summary>
    ''' The schools must be listed before nuovocorso runs, because it selects the first school by
    ''' index. The course list is filled last.
    ''' </summary>
    Private Sub GeCorsi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        codautos.Items.Clear()
        codautos.Items.Add("*SELEZIONA*")
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            ' The school codes come from the menu form's grid; cells whose value is Nothing are
            ' skipped, so item 0 stays *SELEZIONA* and the codes follow from item 1.
            If frmmenu.dAutoscuole("codaut", i).Value IsNot Nothing Then codautos.Items.Add(frmmenu.dAutoscuole("codaut", i).Value.ToString)
        Next
        ' paraCorsi is rebuilt on each load with five rows of hours in this fixed order, so a
        ' second load does not duplicate them.
        paraCorsi.Rows.Clear()
        For Each ore As Integer In {12, 12, 7, 7, 7}
            paraCorsi.Rows.Add(ore)
        Next
        nuovocorso()
        caricacorsi()
    End Sub

    ''' <summary>
    ''' Resets the form to an unsaved course. txtidcorso "0" is what btnSalva_Click reads as
    ''' "insert", and what the attendance buttons read as "not saved yet".
    ''' </summary>
    Private Sub nuovocorso()
        txtidcorso.Text = "0"
        ' With at least one school the first real one is preselected: items "*SELEZIONA*", "A",
        ' "B" give Count 3 and index 1; with no school it stays on *SELEZIONA*.
        codautos.SelectedIndex = If(codautos.Items.Count > 1, 1, 0)
        cmbTipocorso.SelectedIndex = 0
        ncorso.Text = ""
        AnnCorso.Text = Year(Now).ToString
        For Each t As Control In {tOre, tPunti, txtRespCorso, txtLuogoT, txtDocenti, txtTelef, txtNote}
            t.Text = ""
        Next
        dataIni.MyDate.Text = ""
        dataFine.MyDate.Text = ""
        ' The candidate and lesson grids start empty, so rows from the previous course are never
        ' saved into the new one.
        eleIscritti.Rows.Clear()
        eleCalendario.Rows.Clear()
        dgdaticqc.Rows.Clear()
        ' dgdaticqc always holds exactly one row, and caricacorso and btnSalva_Click read and
        ' write its cells at row 0, so that row must exist before either runs.
        dgdaticqc.Rows.Add()
    End Sub

    ''' <summary>Lists the saved courses, newest first.</summary>
    Private Sub caricacorsi()
        eleCorsi.Rows.Clear()
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim dt As New DataTable
                ' Newest courses first: by year descending, then by number descending within a
                ' year.
                Using reader = New MySqlCommand("select idcorso, ncorso, anncorso, tipocorso, dataini, codautos from corsi order by anncorso desc, ncorso desc", conn).ExecuteReader()
                    dt.Load(reader)
                End Using
                For Each r As DataRow In dt.Rows
                    ' Values go in the order of eleCorsi's columns, with the course id first so a
                    ' double click can read it back; a missing start date shows as "".
                    eleCorsi.Rows.Add(r("idcorso"), r("ncorso").ToString & "/" & r("anncorso").ToString, r("tipocorso").ToString,
                                      If(IsDBNull(r("dataini")), "", Format(r("dataini"), "dd/MM/yyyy")), r("codautos").ToString)
                Next
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
        End Try
    End Sub

    Private Sub eleCorsi_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleCorsi.CellDoubleClick
        ' A double click on the header row gives RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        caricacorso(CInt(eleCorsi("corIdcorso", e.RowIndex).Value))
    End Sub

    ''' <summary>Loads a course with its candidates and lessons.</summary>
    Friend Sub caricacorso(idcorso As Integer)
        ' Resetting first means fields the course lacks (null dates, no candidates, no lessons)
        ' stay blank instead of keeping the previous course's values.
        nuovocorso()
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand("select * from corsi where idcorso=@id", conn)
                cmd.Parameters.AddWithValue("@id", idcorso)
                Dim dt As New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                ' For an id that no longer exists the form stays as nuovocorso left it, an unsaved
                ' course with id 0.
                If dt.Rows.Count = 0 Then Exit Sub
                Dim r As DataRow = dt.Rows(0)
                txtidcorso.Text = idcorso.ToString
                ' The stored school code is matched among the items loaded from the menu form's
                ' grid.
                codautos.SelectedItem = r("codautos").ToString
                ncorso.Text = r("ncorso").ToString
                AnnCorso.Text = r("anncorso").ToString
                ' IndexOf gives the code's position in codiciCorso, which matches cmbTipocorso's
                ' items: "RPB" gives 2. An unknown or empty code gives -1 and Math.Max turns it
                ' into 0, *SELEZIONA*.
                cmbTipocorso.SelectedIndex = Math.Max(0, Array.IndexOf(codiciCorso, r("tipocorso").ToString))
                If Not IsDBNull(r("dataini")) Then dataIni.MyDate.Text = Format(r("dataini"), "dd/MM/yyyy")
                If Not IsDBNull(r("datafine")) Then dataFine.MyDate.Text = Format(r("datafine"), "dd/MM/yyyy")
                tOre.Text = r("ore").ToString
                tPunti.Text = r("punti").ToString
                txtRespCorso.Text = r("respcorso").ToString
                txtLuogoT.Text = r("luogo").ToString
                txtDocenti.Text = r("docenti").ToString
                txtTelef.Text = r("telefono").ToString
                txtNote.Text = r("note").ToString
                ' Row 0 exists because nuovocorso added it just before.
                dgdaticqc("datacqc", 0).Value = r("datacqc").ToString
                dgdaticqc("ente", 0).Value = r("ente").ToString
                dgdaticqc("protcqc", 0).Value = r("protcqc").ToString

                ' The same command is reused, so the @id added above still selects this course.
                ' The subquery joins the tipo values of the candidate's abilitazioni with
                ' indicatore 'P' into one catpat string; the left joins keep candidates that lack
                ' an interno or patentiposs row, with those columns null.
                cmd.CommandText = "select candidati.idcandidato, iscritti.*, interno.nreg, interno.datareg, patentiposs.npatposs, " &
                    "(select group_concat(tipo) from abilitazioni where abilitazioni.iscritti_cod_ana = iscritti.cod_ana and indicatore = 'P') as catpat " &
                    "from candidati inner join iscritti on iscritti.cod_ana = candidati.iscritti_cod_ana " &
                    "left join interno on interno.iscritti_cod_ana = iscritti.cod_ana left join patentiposs on patentiposs.iscritti_cod_ana = iscritti.cod_ana " &
                    "where candidati.corsi_idcorso=@id order by iscritti.cogn, iscritti.nom"
                ' A fresh table for each query, so the columns of the course row do not mix with
                ' the candidates'.
                dt = New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                For Each c As DataRow In dt.Rows
                    ' Candidates come sorted by surname and name, so their position numbers follow
                    ' that order.
                    aggiungiiscritto(c)
                Next

                cmd.CommandText = "select * from lezioni where corsi_idcorso=@id order by datalezione, orainizio"
                dt = New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                For Each l As DataRow In dt.Rows
                    ' orainizio goes through its text and CDate to show hours and minutes only: a
                    ' value reading "09:00:00" shows as "09:00". Values follow eleCalendario's
                    ' column order, with the lesson id first.
                    eleCalendario.Rows.Add(l("idlezione"), Format(l("datalezione"), "dd/MM/yyyy"), Format(CDate(l("orainizio").ToString), "HH:mm"),
                                           l("durata").ToString, l("argomento").ToString, l("docente").ToString, l("stato").ToString, l("collettivo").ToString)
                Next
            End Using
        Catch ex As Exception
            MsgBox("Errore durante il caricamento del corso :" & vbLf & ex.Message)
        End Try
    End Sub

    ''' <summary>Adds one candidate row from an iscritti row (with idcandidato, nreg, datareg, npatposs, catpat).</summary>
    Private Sub aggiungiiscritto(c As DataRow)
        ' The row is added first and then filled cell by cell by column name, so the order of the
        ' grid's columns does not matter here.
        Dim n As Integer = eleIscritti.Rows.Add()
        ' A row from btnAddCand_Click's query has no idcandidato column, so the cell stays
        ' Nothing; btnSalva_Click reads that as a candidate not yet linked and inserts it into
        ' candidati.
        eleIscritti("iscrIdcand", n).Value = If(c.Table.Columns.Contains("idcandidato"), c("idcandidato"), Nothing)
        eleIscritti("iscrcodana", n).Value = c("cod_ana")
        ' Position number, 1-based from the row index; btnDelCand_Click renumbers after a removal.
        eleIscritti("iscrNum", n).Value = n + 1
        eleIscritti("iscrCognome", n).Value = c("cogn").ToString
        eleIscritti("iscrNome", n).Value = c("nom").ToString
        eleIscritti("iscrdatn", n).Value = If(IsDBNull(c("datan")), "", Format(c("datan"), "dd/MM/yyyy"))
        eleIscritti("iscrsesso", n).Value = c("sess").ToString
        eleIscritti("iscrlocn", n).Value = c("cittan").ToString
        eleIscritti("iscrprovn", n).Value = c("provn").ToString
        eleIscritti("iscrStaest", n).Value = c("statoesteso").ToString
        eleIscritti("iscrloce", n).Value = c("cittae").ToString
        ' Trim drops the spaces left by empty parts: "VIA", "ROMA" and an empty number give "VIA
        ' ROMA".
        eleIscritti("iscrindir", n).Value = (c("topo").ToString & " " & c("indi").ToString & " " & c("nciv").ToString).Trim
        eleIscritti("iscrlocr", n).Value = c("cittar").ToString
        eleIscritti("iscrprovr", n).Value = c("provr").ToString
        eleIscritti("iscrnreg", n).Value = c("nreg").ToString
        eleIscritti("iscrdatreg", n).Value = If(IsDBNull(c("datareg")), "", Format(c("datareg"), "dd/MM/yyyy"))
        eleIscritti("iscrDocumento", n).Value = c("npatposs").ToString
        eleIscritti("iscrCatPat", n).Value = c("catpat").ToString
        ' These two cells are not loaded from the archive and start empty.
        eleIscritti("iscrprotpat", n).Value = ""
        eleIscritti("iscrCQCposs", n).Value = ""
    End Sub

    Private Sub btnNuovo_Click(sender As Object, e As EventArgs) Handles btnNuovo.Click
        nuovocorso()
    End Sub

    ''' <summary>Saves the course, then its candidates and lessons, in one transaction.</summary>
    Private Sub btnSalva_Click(sender As Object, e As EventArgs) Handles btnSalva.Click
        ' School, type, number and a numeric year are required; index 0 of both combos is the
        ' *SELEZIONA* item.
        If codautos.SelectedIndex <= 0 Or cmbTipocorso.SelectedIndex <= 0 Or ncorso.Text.Trim = "" Or Not IsNumeric(AnnCorso.Text) Then
            MsgBox("Indicare autoscuola, tipo, numero e anno del corso.")
            Exit Sub
        End If
        ' Cleared so that only an error of this save can set it.
        messag = ""
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' The course, its new candidates and its lessons are written in one transaction:
                ' any failure rolls back all of it.
                Dim tr As MySqlTransaction = conn.BeginTransaction
                Dim cmd As New MySqlCommand With {.Connection = conn, .Transaction = tr}
                Try
                    ' Val turns the id box into a number; "0", left by nuovocorso, means insert,
                    ' and any other value updates that course.
                    Dim idcorso As Integer = CInt(Val(txtidcorso.Text))
                    If idcorso = 0 Then
                        cmd.CommandText = "insert into corsi (codautos, ncorso, anncorso, tipocorso, dataini, datafine, ore, punti, respcorso, luogo, docenti, telefono, note, datacqc, ente, protcqc) " &
                                          "values (@codautos, @ncorso, @anncorso, @tipocorso, @dataini, @datafine, @ore, @punti, @resp, @luogo, @docenti, @tel, @note, @datacqc, @ente, @protcqc)"
                    Else
                        cmd.CommandText = "update corsi set codautos=@codautos, ncorso=@ncorso, anncorso=@anncorso, tipocorso=@tipocorso, dataini=@dataini, datafine=@datafine, ore=@ore, punti=@punti, " &
                                          "respcorso=@resp, luogo=@luogo, docenti=@docenti, telefono=@tel, note=@note, datacqc=@datacqc, ente=@ente, protcqc=@protcqc where idcorso=@id"
                    End If
                    With cmd.Parameters
                        ' @id is added in both cases; the insert text simply doesn't use it.
                        .AddWithValue("@id", idcorso)
                        .AddWithValue("@codautos", codautos.SelectedItem.ToString)
                        .AddWithValue("@ncorso", ncorso.Text.Trim)
                        .AddWithValue("@anncorso", CInt(AnnCorso.Text))
                        ' The index is above 0 after the check, so it picks a real code: index 3
                        ' gives "RPM".
                        .AddWithValue("@tipocorso", codiciCorso(cmbTipocorso.SelectedIndex))
                        ' A date box that doesn't hold a valid date is written as NULL.
                        .AddWithValue("@dataini", If(IsDate(dataIni.MyDate.Text), CObj(CDate(dataIni.MyDate.Text)), DBNull.Value))
                        .AddWithValue("@datafine", If(IsDate(dataFine.MyDate.Text), CObj(CDate(dataFine.MyDate.Text)), DBNull.Value))
                        .AddWithValue("@ore", tOre.Text.Trim)
                        .AddWithValue("@punti", tPunti.Text.Trim)
                        .AddWithValue("@resp", txtRespCorso.Text.Trim)
                        .AddWithValue("@luogo", txtLuogoT.Text.Trim)
                        .AddWithValue("@docenti", txtDocenti.Text.Trim)
                        .AddWithValue("@tel", txtTelef.Text.Trim)
                        .AddWithValue("@note", txtNote.Text)
                        ' If(…, "") replaces an empty cell's Nothing before ToString, so the
                        ' column gets "" instead of an exception.
                        .AddWithValue("@datacqc", If(dgdaticqc("datacqc", 0).Value, "").ToString)
                        .AddWithValue("@ente", If(dgdaticqc("ente", 0).Value, "").ToString)
                        .AddWithValue("@protcqc", If(dgdaticqc("protcqc", 0).Value, "").ToString)
                    End With
                    cmd.ExecuteNonQuery()
                    ' After an insert, LastInsertedId is the new course's id; the candidate and
                    ' lesson rows below refer to it.
                    If idcorso = 0 Then idcorso = CInt(cmd.LastInsertedId)
                    For i As Integer = 0 To eleIscritti.RowCount - 1
                        ' Only candidates without a candidati id are inserted; rows already linked
                        ' are left as they are, and removals were already written by
                        ' btnDelCand_Click.
                        If IsDBNullOrEmpty(eleIscritti("iscrIdcand", i).Value) Then
                            ' The command is reused, so the previous statement's parameters must
                            ' go before new ones are added.
                            cmd.Parameters.Clear()
                            cmd.CommandText = "insert into candidati (corsi_idcorso, iscritti_cod_ana) values (@id, @codana)"
                            cmd.Parameters.AddWithValue("@id", idcorso)
                            cmd.Parameters.AddWithValue("@codana", CInt(eleIscritti("iscrcodana", i).Value))
                            cmd.ExecuteNonQuery()
                            ' The new id is written back into the grid, so a later save finds the
                            ' candidate already linked.
                            eleIscritti("iscrIdcand", i).Value = CInt(cmd.LastInsertedId)
                        End If
                    Next
                    For i As Integer = 0 To eleCalendario.RowCount - 1
                        ' An invalid date raises an exception that the inner Catch turns into a
                        ' rollback of the whole save; the message numbers lessons from 1.
                        If Not IsDate(eleCalendario("lezdatalezione", i).Value) Then Throw New Exception("Data della lezione " & (i + 1) & " non valida.")
                        cmd.Parameters.Clear()
                        ' A new lesson has id 0 (from btnAddLez_Click) or an empty cell, and both
                        ' give 0, so the row is inserted.
                        Dim idlez As Integer = CInt(Val(If(eleCalendario("lezIdlezione", i).Value, 0).ToString))
                        If idlez = 0 Then
                            cmd.CommandText = "insert into lezioni (corsi_idcorso, datalezione, orainizio, durata, argomento, docente, stato, collettivo) values (@id, @data, @ora, @durata, @arg, @doc, @stato, @coll)"
                        Else
                            cmd.CommandText = "update lezioni set datalezione=@data, orainizio=@ora, durata=@durata, argomento=@arg, docente=@doc, stato=@stato, collettivo=@coll where idlezione=@idlez"
                            cmd.Parameters.AddWithValue("@idlez", idlez)
                        End If
                        ' @id is added in both cases; the update's text doesn't use it and matches
                        ' on @idlez.
                        cmd.Parameters.AddWithValue("@id", idcorso)
                        cmd.Parameters.AddWithValue("@data", CDate(eleCalendario("lezdatalezione", i).Value))
                        ' Empty cells get defaults: start "00:00", duration 0, topic, teacher and
                        ' state "", collettivo "C".
                        cmd.Parameters.AddWithValue("@ora", If(eleCalendario("lezorainizio", i).Value, "00:00").ToString)
                        cmd.Parameters.AddWithValue("@durata", CInt(Val(If(eleCalendario("lezdurata", i).Value, 0).ToString)))
                        cmd.Parameters.AddWithValue("@arg", If(eleCalendario("lezArgomento", i).Value, "").ToString)
                        cmd.Parameters.AddWithValue("@doc", If(eleCalendario("lezdocente", i).Value, "").ToString)
                        cmd.Parameters.AddWithValue("@stato", If(eleCalendario("lezstato", i).Value, "").ToString)
                        cmd.Parameters.AddWithValue("@coll", If(eleCalendario("lezcollettivo", i).Value, "C").ToString)
                        cmd.ExecuteNonQuery()
                        ' The new lesson id goes back into the grid, so the next save updates this
                        ' row and the attendance buttons accept it.
                        If idlez = 0 Then eleCalendario("lezIdlezione", i).Value = CInt(cmd.LastInsertedId)
                    Next
                    ' The commit comes only after every row is written, and the id box is set only
                    ' after it, so a failed new course keeps id 0.
                    tr.Commit()
                    txtidcorso.Text = idcorso.ToString
                Catch ex As Exception
                    messag = "Errore durante il salvataggio del corso :" & vbLf & ex.Message
                    ' The rollback undoes the course row too; messag carries the reason to the
                    ' message box below.
                    tr.Rollback()
                End Try
            End Using
        Catch ex As Exception
            ' Reached when the connection cannot be opened; no transaction exists yet.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            ' On success the course list is reloaded so it shows the saved course.
            caricacorsi()
        End If
    End Sub

    ''' <summary>Picks a candidate in the archive (anagrafe, Tag "GeCorsi") and adds him to the course.</summary>
    Private Sub btnAddCand_Click(sender As Object, e As EventArgs) Handles btnAddCand.Click
        If codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare prima l'autoscuola del corso.")
            Exit Sub
        End If
        ' codicecandidatoricerca is shared with anagrafe and reset to 0 before it opens; a value
        ' other than 0 after the dialog is taken as the chosen cod_ana, and 0 means nothing was
        ' chosen.
        codicecandidatoricerca = 0
        anagrafe.BtnSeleziona.Tag = "GeCorsi"
        anagrafe.BtnSeleziona.Visible = True
        anagrafe.ShowDialog()
        If codicecandidatoricerca = 0 Then Exit Sub
        ' The same cod_ana can't be added twice to the grid.
        For i As Integer = 0 To eleIscritti.RowCount - 1
            If CInt(eleIscritti("iscrcodana", i).Value) = codicecandidatoricerca Then
                MsgBox("Il candidato è già iscritto al corso.")
                codicecandidatoricerca = 0
                Exit Sub
            End If
        Next
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand("select iscritti.*, interno.nreg, interno.datareg, patentiposs.npatposs, " &
                    "(select group_concat(tipo) from abilitazioni where abilitazioni.iscritti_cod_ana = iscritti.cod_ana and indicatore = 'P') as catpat " &
                    "from iscritti left join interno on interno.iscritti_cod_ana = iscritti.cod_ana left join patentiposs on patentiposs.iscritti_cod_ana = iscritti.cod_ana " &
                    "where iscritti.cod_ana=@codana", conn)
                cmd.Parameters.AddWithValue("@codana", codicecandidatoricerca)
                Dim dt As New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                ' If the cod_ana has no row, nothing is added. The candidate reaches the candidati
                ' table only at the next save.
                If dt.Rows.Count > 0 Then aggiungiiscritto(dt.Rows(0))
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
        End Try
        ' Reset again so the shared value doesn't carry into the next search.
        codicecandidatoricerca = 0
    End Sub

    Private Sub btnDelCand_Click(sender As Object, e As EventArgs) Handles btnDelCand.Click
        If eleIscritti.CurrentRow Is Nothing Then Exit Sub
        ' The candidati id is read before the question; "" means a row not yet saved, so only the
        ' grid row is removed.
        Dim idc As String = If(eleIscritti("iscrIdcand", eleIscritti.CurrentRow.Index).Value, "").ToString
        If MsgBox("Si conferma di togliere il candidato dal corso (e le sue presenze) ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If idc <> "" Then
            ' The candidate's attendance rows are deleted before the candidate itself. Each
            ' statement runs on its own connection, immediately, without waiting for btnSalva.
            eseguisql("delete from presenze where candidati_idcandidato=@id", CInt(idc))
            eseguisql("delete from candidati where idcandidato=@id", CInt(idc))
        End If
        eleIscritti.Rows.RemoveAt(eleIscritti.CurrentRow.Index)
        ' Renumbering keeps positions continuous: removing the second of three rows leaves 1 and
        ' 2.
        For i As Integer = 0 To eleIscritti.RowCount - 1
            eleIscritti("iscrNum", i).Value = i + 1
        Next
    End Sub

    Private Sub btnAddLez_Click(sender As Object, e As EventArgs) Handles btnAddLez.Click
        ' A new lesson row: id 0 so the save inserts it, today's date, 09:00, 60 minutes,
        ' collettivo "C".
        eleCalendario.Rows.Add(0, Format(Now, "dd/MM/yyyy"), "09:00", 60, "", "", "", "C")
    End Sub

    Private Sub btnDelLez_Click(sender As Object, e As EventArgs) Handles btnDelLez.Click
        If eleCalendario.CurrentRow Is Nothing Then Exit Sub
        ' A lesson never saved has id 0 and is only removed from the grid.
        Dim idl As Integer = CInt(Val(If(eleCalendario("lezIdlezione", eleCalendario.CurrentRow.Index).Value, 0).ToString))
        If MsgBox("Si conferma di eliminare la lezione (e le sue presenze) ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If idl > 0 Then
            eseguisql("delete from presenze where lezioni_idlezione=@id", idl)
            eseguisql("delete from lezioni where idlezione=@id", idl)
        End If
        ' The database rows are already gone at this point; the grid row follows regardless of the
        ' save button.
        eleCalendario.Rows.RemoveAt(eleCalendario.CurrentRow.Index)
    End Sub

    Private Sub eseguisql(sql As String, id As Integer)
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@id", id)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the attendance form: the lesson's register (btnPresenze), the association of a
    ''' practical lesson (btnAssocia) or one candidate's attendance (btnPresSingolo). The course
    ''' and the lesson must be saved first.
    ''' </summary>
    Private Sub btnPresenze_Click(sender As Object, e As EventArgs) Handles btnPresenze.Click, btnAssocia.Click, btnPresSingolo.Click
        ' Attendance needs the course's id, which exists only after a save.
        If CInt(Val(txtidcorso.Text)) = 0 Then
            MsgBox("Salvare prima il corso.")
            Exit Sub
        End If
        ' A new attendance form each time, filled with the course data before it is shown.
        Dim p As New PRESENZECORSI
        p.txtidcorso.Text = txtidcorso.Text
        p.txtNcorso.Text = ncorso.Text & "/" & AnnCorso.Text
        p.txtCodaut.Text = codautos.SelectedItem.ToString
        p.txtTipoCorso.Text = cmbTipocorso.SelectedItem.ToString
        ' One panel at a time: base the lesson's register, base2 the association, base3 one candidate.
        p.base.Visible = (sender Is btnPresenze)
        p.base2.Visible = (sender Is btnAssocia)
        p.base3.Visible = (sender Is btnPresSingolo)
        If sender Is btnPresSingolo Then
            ' Without a current candidate, or with one not yet saved, the form is left unshown.
            If eleIscritti.CurrentRow Is Nothing OrElse IsDBNullOrEmpty(eleIscritti("iscrIdcand", eleIscritti.CurrentRow.Index).Value) Then Exit Sub
            Dim r As Integer = eleIscritti.CurrentRow.Index
            p.testaSingolo.Text = "ELENCO PRESENZE CANDIDATO : " & eleIscritti("iscrCognome", r).Value & " " & eleIscritti("iscrNome", r).Value
            For i As Integer = 0 To eleCalendario.RowCount - 1
                Dim n As Integer = p.PresenzeSingolo.Rows.Add()
                ' One row per calendar lesson; an empty lesson id becomes 0.
                p.PresenzeSingolo("lezIdlezione", n).Value = If(eleCalendario("lezIdlezione", i).Value, 0)
                p.PresenzeSingolo("presCollettivo", n).Value = If(eleCalendario("lezcollettivo", i).Value, "").ToString
                p.PresenzeSingolo("presidcand", n).Value = eleIscritti("iscrIdcand", r).Value
                p.PresenzeSingolo("lezDataLezione", n).Value = eleCalendario("lezdatalezione", i).Value
                p.PresenzeSingolo("lezArgomento", n).Value = eleCalendario("lezArgomento", i).Value
                p.PresenzeSingolo("lezOrainizio", n).Value = eleCalendario("lezorainizio", i).Value
                p.PresenzeSingolo("lezDurata", n).Value = eleCalendario("lezdurata", i).Value
                p.PresenzeSingolo("lezDocente", n).Value = eleCalendario("lezdocente", i).Value
            Next
        Else
            ' The register and the association need a lesson already saved, with an id other than
            ' 0.
            If eleCalendario.CurrentRow Is Nothing OrElse CInt(Val(If(eleCalendario("lezIdlezione", eleCalendario.CurrentRow.Index).Value, 0).ToString)) = 0 Then
                MsgBox("Selezionare una lezione salvata.")
                Exit Sub
            End If
            Dim l As Integer = eleCalendario.CurrentRow.Index
            ' The lesson's data go both to the register fields and, below, to the association
            ' fields, whichever panel is visible.
            p.TXTidDETT.Text = eleCalendario("lezIdlezione", l).Value.ToString
            p.txtdatacorso.Text = eleCalendario("lezdatalezione", l).Value.ToString
            p.txtinizio.Text = eleCalendario("lezorainizio", l).Value.ToString
            p.txtdurata.Text = eleCalendario("lezdurata", l).Value.ToString
            p.txtargomento.Text = eleCalendario("lezArgomento", l).Value.ToString
            p.txtdocente.Text = eleCalendario("lezdocente", l).Value.ToString
            p.praData.Text = p.txtdatacorso.Text
            p.praoraini.Text = p.txtinizio.Text
            p.oraDurata.Text = p.txtdurata.Text
            p.praArgomento.Text = p.txtargomento.Text
            p.pradocente.Text = p.txtdocente.Text
            For i As Integer = 0 To eleIscritti.RowCount - 1
                ' Only candidates already linked to the course, with a candidati id, appear in the
                ' register.
                If IsDBNullOrEmpty(eleIscritti("iscrIdcand", i).Value) Then Continue For
                Dim n As Integer = p.elePresenze.Rows.Add()
                p.elePresenze("lezIdcand", n).Value = eleIscritti("iscrIdcand", i).Value
                p.elePresenze("lezCognome", n).Value = eleIscritti("iscrCognome", i).Value
                p.elePresenze("lezNome", n).Value = eleIscritti("iscrNome", i).Value
                p.elePresenze("lezregis", n).Value = eleIscritti("iscrnreg", i).Value
            Next
        End If
        p.ShowDialog()
    End Sub

    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click, btnAnteprima.Click
        ' A document, a school and a course type are all needed before printing or preview.
        If cmbStampe.SelectedIndex < 0 Or cmbTipocorso.SelectedIndex <= 0 Or codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare il documento, l'autoscuola e il tipo del corso.")
            Exit Sub
        End If
        If sender Is btnAnteprima Then
            anteprima.ShowDialog()
        Else
            ' StandardPrintController prints without the progress dialog that the default
            ' controller shows.
            documentodastampare.PrintController = New Printing.StandardPrintController
            documentodastampare.Print()
        End If
    End Sub

    ''' <summary>The course document chosen in cmbStampe, drawn by Mostampe from this form.</summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' The course code of the selected type, such as "RPB" for index 2, is passed to each
        ' document routine.
        Dim tipo As String = codiciCorso(cmbTipocorso.SelectedIndex)
        ' One page unless the document asks for another.
        e.HasMorePages = False
        ' Each case is the text of one cmbStampe item; an item not listed here prints an empty
        ' page.
        Select Case cmbStampe.SelectedItem.ToString
            Case "COMUNICAZIONE AVVIO CORSO" : newcorsoRP(e, tipo)
            Case "ELENCO PARTECIPANTI" : elencopartecipanti(e, 1, 1, tipo)
            Case "ELENCO COMPLETATI" : elencocompletati(e, tipo)
            Case "COMUNICAZIONE FINE CORSO" : finecorsoRP(e, tipo)
            Case "VARIAZIONE LEZIONE" : cambiolezione(e, tipo)
        End Select
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

End Class
