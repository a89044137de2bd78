' These handlers drive an exam-booking form. Candidates are picked in a registry dialog and their
' candidate code is looked up in MySQL. A row's payment data can be saved. The session grid
' switches between a manual layout and an automatic layout with a date list and a name list beside
' it, and an HTML session table can be parsed into a DataTable. Each database routine clears the
' shared messagArch, stores any query or connection error there and shows it in the msgeca dialog
' after the connection is closed. The shared commgeca command is replaced on each call. In
' automatic mode the date list is loaded first, then caricanominativi gets the current row's
' iddateesame (or 0 when the list is empty), then sistemacolonne applies the layout.
Imports MySql.Data.MySqlClient
Imports System.Linq
Imports System.Runtime.InteropServices
Imports HtmlAgilityPack
Imports Newtonsoft.Json
Imports System.Web

Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles CercaCand.Click

        ' codric is reset to 0 before the modal dialog, so any value other than "0" after it
        ' closes is treated as a chosen registry code and triggers the lookup.
        codric.Text = 0

        ' The Tag joins school code, the fixed marker "navigatorenew", exam type and exam date
        ' with no separator, so whatever reads it must know these parts and their order.
        anagrafe.BtnSeleziona.Tag = codautos.SelectedItem & "navigatorenew" & TipoEsame.SelectedItem & lDataEsame.Text

        anagrafe.Text = "Prenotazione Esami "
        anagrafe.BtnSeleziona.Visible = True
        anagrafe.PanIscriz.Visible = False
        anagrafe.ShowDialog()

        If codric.Text <> "0" Then

            messagArch = ""

            Dim strsql As String
            Dim tblstorico As New DataTable
            ' For CQC the protocollo column is aliased to marchetta so the checks below read one
            ' column name for both queries. Only the statini query is ordered, newest datains
            ' first.
            If TipoEsame.SelectedItem = "CQC" Then
                strsql = "SELECT iscritti_cod_ana, protocollo as marchetta from patentiCQC where iscritti_cod_ana = @cod"
            Else
                strsql = "SELECT iscritti_cod_ana, marchetta from statini where iscritti_cod_ana = @cod order by datains desc"
            End If
            Try
                Using cn As New MySqlConnection(strMySqlConn)
                    cn.Open()
                    commgeca = New MySqlCommand(strsql, cn)
                    commgeca.Parameters.AddWithValue("@cod", codric.Text)
                    Try
                        Using reader As MySqlDataReader = commgeca.ExecuteReader
                            tblstorico.Load(reader)
                        End Using
                        ' Only the first returned row is used. A missing row, a null value and a
                        ' blank value each end with a message instead of filling CodCand.
                        If tblstorico.Rows.Count > 0 Then
                            If Not IsDBNull(tblstorico.Rows(0).Item("marchetta")) Then
                                If Trim(tblstorico.Rows(0).Item("marchetta")) <> "" Then
                                    If TipoEsame.SelectedItem <> "CQC" Then
                                        ' The mask is set before the text so the stored value is
                                        ' fitted to the new pattern: uppercase, then letter,
                                        ' alphanumeric, two letters, a digit and a letter (six
                                        ' positions).
                                        CodCand.Mask = ">?A??#?"
                                        CodCand.Text = tblstorico.Rows(0).Item("marchetta").ToString
                                    Else
                                        ' CQC pattern, uppercased: two digits, two letters, six
                                        ' digits, ten positions in all.
                                        CodCand.Mask = ">##??######"
                                        CodCand.Text = tblstorico.Rows(0).Item("marchetta").ToString
                                    End If

                                Else
                                    MsgBox("L'iscritto selezionato è privo di Codice Candidato.")
                                End If
                            Else
                                MsgBox("L'iscritto selezionato è privo di Codice Candidato.")
                            End If
                        Else
                            MsgBox("Al candidato non risulta registrato nè 'PROTOCOLLO' nè 'CODICE CANDIDATO'.")
                        End If
                    Catch ex As Exception
                        ' Query errors are kept apart from connection errors (outer catch) so the
                        ' message says which step failed.
                        messagArch = "Errore durante la ricerca :" & vbLf & ex.Message
                    End Try
                    commgeca.Dispose()
                End Using
            Catch ex As Exception
                messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            tblstorico.Dispose()
            ' The error dialog opens only after the connection is closed and the table disposed,
            ' so no database resource stays open while it waits.
            If messagArch <> "" Then
                msgeca.avviso.Text = messagArch
                msgeca.ShowDialog()
            End If
        End If

    End Sub

    ''' <summary>
    ''' nposizi is a row index in EleCandidati. One command runs two statements with the same three
    ''' parameters: an upsert into pagamesami, then an update of every richesami row for that
    ''' candidate. So both tables get the same payment mode and id.
    ''' </summary>
    Private Sub salvapagamento(nposizi As Integer)

        Dim strsql As String
        messagArch = ""

        Try
            Using cn As New MySqlConnection(strMySqlConn)
                commgeca = New MySqlCommand("", cn)
                cn.Open()

                Try

                    ' If the insert collides with an existing unique key, the row's three columns
                    ' are overwritten with the new values instead of the statement failing.
                    strsql = "INSERT INTO pagamesami (iscritti_cod_ana, modpagam, idpagamento) VALUES (@iscritti_cod_ana,@modpagam,@idpagamento) on duplicate key update "
                    strsql = strsql & " iscritti_cod_ana=VALUES(iscritti_cod_ana), modpagam=VALUES(modpagam), idpagamento=VALUES(idpagamento)"

                    ' This statement reuses @modpagam and @idpagamento, so the values given to the
                    ' pagamesami row also go to richesami.
                    strsql = strsql & "; UPDATE richesami Set modpagam =@modpagam, idpagamento=@idpagamento WHERE iscritti_cod_ana = @iscritti_cod_ana"

                    commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@modpagam", MySqlDbType.VarString)
                    commgeca.Parameters.Add("@idpagamento", MySqlDbType.VarString)
                    commgeca.CommandText = strsql
                    ' CInt throws on a non-numeric or empty cell; that exception lands in the
                    ' catch below and is reported as a save error.
                    commgeca.Parameters("@iscritti_cod_ana").Value = CInt(EleCandidati("codicecandidatogeca", nposizi).Value.ToString)
                    ' IsNothing tests only for Nothing. A cell holding DBNull passes the test, and
                    ' its ToString gives an empty string rather than a database null.
                    If Not IsNothing(EleCandidati("modpagamento", nposizi).Value) Then
                        commgeca.Parameters("@modpagam").Value = EleCandidati("modpagamento", nposizi).Value.ToString
                    Else
                        commgeca.Parameters("@modpagam").Value = DBNull.Value
                    End If
                    If Not IsNothing(EleCandidati("idpagamento", nposizi).Value) Then
                        commgeca.Parameters("@idpagamento").Value = EleCandidati("idpagamento", nposizi).Value.ToString
                    Else
                        commgeca.Parameters("@idpagamento").Value = DBNull.Value
                    End If

                    commgeca.ExecuteNonQuery()
                Catch ex As Exception
                    messagArch = "Errore durante il salvataggio del pagamento :" & vbLf & ex.Message
                End Try
                commgeca.Dispose()
            End Using
        Catch ex As Exception
            messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If messagArch <> "" Then
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        End If

    End Sub

    Private Sub CodCand_GotFocus(sender As Object, e As EventArgs) Handles CodCand.GotFocus
        ' Yellow marks the field being edited; selecting the whole text lets a new code replace
        ' the old one in one keystroke sequence.
        CodCand.BackColor = Color.Yellow
        CodCand.SelectionStart = 0
        CodCand.SelectionLength = CodCand.Text.Length
    End Sub

    Private Sub CodCand_LostFocus(sender As Object, e As EventArgs) Handles CodCand.LostFocus
        CodCand.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Layout is chosen from the automatic flag, the exam type and the session state. Manual mode
    ''' hides the side grids and centres EleSedute. Automatic mode narrows it and places EleDateAut
    ''' to its right.
    ''' </summary>
    Private Sub sistemacolonne()
        ' With Resume Next, a column name missing from a grid skips only that line and the rest of
        ' the layout is still applied.
        On Error Resume Next

        If automatic = False Then
            EleNominativi.Visible = False
            EleDateAut.Visible = False
            If TipoEsame.SelectedItem = "QUIZ" Or TipoEsame.SelectedItem = "CQC" Then
                ' Open sessions show seats offered, available and booked by the school. Other
                ' states swap in the alternate status, school seats and total-booked columns.
                If StatoEsame.SelectedItem = "APERTA" Then
                    EleSedute.Width = 745
                    EleSedute.Columns("stato").Visible = True
                    EleSedute.Columns("stato2").Visible = False
                    ' CQC never shows the booking-deadline column, in either state.
                    If TipoEsame.SelectedItem = "CQC" Then
                        EleSedute.Columns("limite").Visible = False
                    Else
                        EleSedute.Columns("limite").Visible = True
                    End If
                    EleSedute.Columns("tipo").Visible = True
                    EleSedute.Columns("fasciaora").Visible = True
                    EleSedute.Columns("fasciaora2").Visible = False
                    EleSedute.Columns("aula").Visible = True
                    EleSedute.Columns("turni").Visible = True
                    EleSedute.Columns("cturno").Visible = False
                    EleSedute.Columns("totposti").Visible = True
                    EleSedute.Columns("disponibili").Visible = True
                    EleSedute.Columns("postiautosc").Visible = True
                    EleSedute.Columns("postiautoscuola2").Visible = False
                    EleSedute.Columns("totprenotati").Visible = False
                    EleSedute.Columns("prenotati").Visible = True
                    EleSedute.Columns("localita").Visible = False
                    EleSedute.Columns("loccod").Visible = False
                Else
                    EleSedute.Width = 745
                    EleSedute.Columns("stato").Visible = False
                    EleSedute.Columns("stato2").Visible = True
                    If TipoEsame.SelectedItem = "CQC" Then
                        EleSedute.Columns("limite").Visible = False
                    Else
                        EleSedute.Columns("limite").Visible = True
                    End If
                    EleSedute.Columns("tipo").Visible = True
                    EleSedute.Columns("fasciaora").Visible = True
                    EleSedute.Columns("fasciaora2").Visible = False
                    EleSedute.Columns("aula").Visible = True
                    EleSedute.Columns("turni").Visible = True
                    EleSedute.Columns("cturno").Visible = False
                    EleSedute.Columns("totposti").Visible = False
                    EleSedute.Columns("disponibili").Visible = False
                    EleSedute.Columns("postiautosc").Visible = False
                    EleSedute.Columns("postiautoscuola2").Visible = True
                    EleSedute.Columns("totprenotati").Visible = True
                    EleSedute.Columns("prenotati").Visible = False
                    EleSedute.Columns("localita").Visible = False
                End If
            End If
            If TipoEsame.SelectedItem = "GUIDA" Then
                ' Driving tests get a 1040-wide grid with location columns, and the date column is
                ' moved to display position 0.
                EleSedute.Width = 1040
                EleSedute.Columns("stato").Visible = False
                EleSedute.Columns("stato2").Visible = False
                EleSedute.Columns("limite").Visible = True
                EleSedute.Columns("tipo").Visible = False
                EleSedute.Columns("fasciaora").Visible = True
                EleSedute.Columns("fasciaora2").Visible = False
                EleSedute.Columns("aula").Visible = False
                EleSedute.Columns("turni").Visible = True
                EleSedute.Columns("cturno").Visible = False
                EleSedute.Columns("totposti").Visible = True
                EleSedute.Columns("disponibili").Visible = True
                EleSedute.Columns("postiautosc").Visible = False
                EleSedute.Columns("postiautoscuola2").Visible = False
                EleSedute.Columns("totprenotati").Visible = False
                EleSedute.Columns("prenotati").Visible = False
                EleSedute.Columns("localita").Visible = True
                EleSedute.Columns("loccod").Visible = True
                EleSedute.Columns("data").DisplayIndex = 0

                ' Index 0 of StatoEsame gets a 500-wide location column, any other state 370.
                If StatoEsame.SelectedIndex = 0 Then
                    EleSedute.Columns("localita").Width = 500
                Else
                    EleSedute.Columns("localita").Width = 370
                End If
            End If

            ' Centring runs only in manual mode; in automatic mode btnAutomatico has already
            ' pinned the grids to fixed left positions.
            sistemacontrolli()
        End If
        If automatic = True Then
            If TipoEsame.SelectedItem = "QUIZ" Or TipoEsame.SelectedItem = "CQC" Then
                EleSedute.Columns("tipo").Visible = True
                EleSedute.Columns("stato").Visible = False
                EleSedute.Columns("stato2").Visible = False
                EleSedute.Columns("limite").Visible = False
                EleSedute.Columns("fasciaora").Visible = True
                EleSedute.Columns("fasciaora2").Visible = False
                EleSedute.Columns("aula").Visible = True
                EleSedute.Columns("turni").Visible = True
                EleSedute.Columns("cturno").Visible = False
                EleSedute.Columns("totposti").Visible = True
                EleSedute.Columns("disponibili").Visible = True
                EleSedute.Columns("postiautosc").Visible = True
                EleSedute.Columns("postiautoscuola2").Visible = False
                EleSedute.Columns("totprenotati").Visible = False
                EleSedute.Columns("prenotati").Visible = True
                EleSedute.Columns("loccod").Visible = False
                EleSedute.Columns("localita").Visible = False
                ' The grids sit side by side: EleSedute spans 2 to 567, EleDateAut starts at 584
                ' and ends at 854. For GUIDA below, 610 wide ends at 612, and the list spans 623
                ' to 853.
                EleSedute.Width = 565
                EleDateAut.Left = 584
                EleDateAut.Width = 270
                EleDateAut.Columns("autaula").Visible = True
            End If
            If TipoEsame.SelectedItem = "GUIDA" Then
                EleSedute.Columns("loccod").Visible = True
                EleSedute.Columns("tipo").Visible = False
                EleSedute.Columns("stato").Visible = False
                EleSedute.Columns("stato2").Visible = False
                EleSedute.Columns("limite").Visible = False
                EleSedute.Columns("fasciaora").Visible = False
                EleSedute.Columns("fasciaora2").Visible = True
                EleSedute.Columns("aula").Visible = False
                EleSedute.Columns("turni").Visible = True
                EleSedute.Columns("cturno").Visible = False
                EleSedute.Columns("totposti").Visible = True
                EleSedute.Columns("disponibili").Visible = True
                EleSedute.Columns("postiautosc").Visible = False
                EleSedute.Columns("postiautoscuola2").Visible = False
                EleSedute.Columns("totprenotati").Visible = False
                EleSedute.Columns("prenotati").Visible = False
                EleSedute.Columns("localita").Width = 240
                EleSedute.Columns("localita").Visible = True
                EleSedute.Width = 610
                EleDateAut.Left = 623
                EleDateAut.Width = 230
                EleDateAut.Columns("autaula").Visible = False
            End If
            ' Both side grids are shown only in automatic mode and hidden again by the manual
            ' branch above.
            EleDateAut.Visible = True
            EleNominativi.Visible = True
        End If

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles btnManuale.Click
        btnAutomatico.Visible = True
        btnManuale.Visible = False
        limite.Visible = True
        ' automatic must be set before sistemacolonne, which reads it to pick the branch.
        automatic = False
        sistemacolonne()

    End Sub

    Private Sub sistemacontrolli()
        ' The division yields a Double that is rounded to an integer Left; e.g. panel 1100 and
        ' grid 745 give 177.5, stored as 178 (round half to even).
        EleSedute.Left = (Panel1.Width - EleSedute.Width) / 2
        nessunaseduta.Left = (Panel1.Width - nessunaseduta.Width) / 2
    End Sub

    ''' <summary>
    ''' Loads the exam dates of the selected school whose type starts with the same letter as the
    ''' selected exam type. They are ordered by date, room and fo, then bound to EleDateAut.
    ''' </summary>
    Private Sub caricaelenco()

        Dim strsql As String = "SELECT autosc, tipo, data, iddateesame, aula, fo from dateesame where " &
            "autosc = @autosc" & " and " & "mid(tipo,1,1) = @tipo" & " order by data ASC, aula ASC, fo ASC  "

        messagArch = ""

        Dim tblstorico As New DataTable
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                commgeca = New MySqlCommand(strsql, cn)
                commgeca.Parameters.AddWithValue("@autosc", Convert.ToString(codautos.SelectedItem))
                ' Only the first letter is compared: "QUIZ" gives "Q", "GUIDA" gives "G", matched
                ' against MySQL mid(tipo,1,1).
                commgeca.Parameters.AddWithValue("@tipo", TipoEsame.SelectedItem.ToString.Substring(0, 1))
                Try
                    Using reader As MySqlDataReader = commgeca.ExecuteReader
                        tblstorico.Load(reader)
                    End Using
                    EleDateAut.DataSource = tblstorico
                Catch ex As Exception
                    messagArch = "Errore durante il caricamento degli elenchi :" & vbLf & ex.Message
                End Try
                commgeca.Dispose()
            End Using
        Catch ex As Exception
            messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        tblstorico.Dispose()
        If messagArch <> "" Then
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        End If
        ' mostrato is set True even when loading failed, after callers reset it to False
        ' beforehand.
        mostrato = True
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles btnAutomatico.Click
        Try

            ' Automatic mode is refused for approved sessions and for CQC bookings; the mode, the
            ' buttons and the grids stay unchanged.
            If StatoEsame.SelectedItem = "APPROVATA" Then
                MsgBox("Impossibile passare alla modalità 'AUTOMATICA' se sono visualizzate le 'SEDUTE APPROVATE'.")
                Return
            End If
            If TipoEsame.SelectedItem = "CQC" Then
                MsgBox("Impossibile passare alla modalità 'AUTOMATICA' per le prenotazioni 'C.Q.C.'.")
                Return
            End If


            messag = ""

            btnManuale.Visible = True
            btnAutomatico.Visible = False
            btnRiepilogo.Visible = True
            ' Fixed left positions replace centring because EleDateAut is placed beside EleSedute.
            EleSedute.Left = 2
            nessunaseduta.Left = 23

            automatic = True
            mostrato = False
            ' The date list must be loaded first because the name list is chosen from EleDateAut's
            ' current row. An empty list passes 0 instead.
            caricaelenco()
            If EleDateAut.RowCount > 0 Then
                caricanominativi(EleDateAut.Item("iddateesame", EleDateAut.CurrentRow.Index).Value)
            Else
                caricanominativi(0)
            End If

            sistemacolonne()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnBack2_Click(sender As Object, e As EventArgs) Handles btnBack2.Click
        ' base is disabled while the summary is shown; re-enabling it here returns input to the
        ' main panel.
        FrmRiepilogo.Visible = False
        base.Enabled = True
    End Sub

    Private Sub codautos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles codautos.SelectedIndexChanged
        On Error Resume Next
        ' btnAutomatico is hidden only while automatic mode is active, so the lists are reloaded
        ' for the new school only in that mode.
        If btnAutomatico.Visible = False Then
            mostrato = False
            caricaelenco()
            If EleDateAut.RowCount > 0 Then
                caricanominativi(EleDateAut.Item("iddateesame", EleDateAut.CurrentRow.Index).Value)
            Else
                caricanominativi(0)
            End If
        End If

    End Sub


    Private Sub btnCreaElenco_Click(sender As Object, e As EventArgs) Handles btnCreaElenco.Click
        On Error Resume Next
        ' The dialog is modal, so the reload below sees any lists it created.
        creaelenchi.ShowDialog()
        If btnAutomatico.Visible = False Then
            mostrato = False
            caricaelenco()
            If EleDateAut.RowCount > 0 Then
                caricanominativi(EleDateAut.Item("iddateesame", EleDateAut.CurrentRow.Index).Value)
            Else
                caricanominativi(0)
            End If
        End If

    End Sub

    Private Sub btnRiepilogo_Click(sender As Object, e As EventArgs) Handles btnRiepilogo.Click
        ' The main panel stays disabled until btnBack2 hides the summary again.
        base.Enabled = False
        FrmRiepilogo.BringToFront()
        FrmRiepilogo.Visible = True
    End Sub

    Private Function leggitable(hTable As HtmlNode) As DataTable
        On Error Resume Next
        ' XPath paths starting with // search from the document root, so these select the
        ' listTable anywhere in hTable's document, not only below hTable.
        Dim headers As HtmlNodeCollection = hTable.SelectNodes("//table[@id='listTable']//th")
        Dim tablebody As HtmlNode = hTable.SelectSingleNode("//table[@id='listTable']//tbody")

        ' The shared tablevuota is cleared and refilled, so each call overwrites the rows that
        ' earlier callers received.
        tablevuota.Rows.Clear()

        Dim npossesso As Integer = 0
        Dim npren As Integer = 0
        For Each row As HtmlNode In tablebody.SelectNodes("tr")
            ' 9999 marks "not read yet" for each row; free seats are computed only when both
            ' counts were read as numbers.
            npossesso = 9999
            npren = 9999
            tablevuota.Rows.Add()
            Dim k As Integer = 0
            For Each cell As HtmlNode In row.SelectNodes("th|td")
                ' Cells are matched to headers by position, and dots and spaces are stripped from
                ' the header text; e.g. "Data Ses." becomes "DataSes".
                Dim sstit As String = Replace(headers(k).InnerText.Trim, ".", "")
                sstit = Replace(sstit, " ", "")
                If sstit <> "" And sstit <> "Esam" And sstit <> "Anomalia" And sstit <> "UfficioProv" Then
                    If sstit = "Sel" Then
                        ' The checkbox value is split on "|" and at most its first six parts are
                        ' kept, each followed by "|": "a|b|c|d|e|f|g" becomes "a|b|c|d|e|f|".
                        Dim acelle As String() = cell.ChildNodes("input").GetAttributeValue("value", "").ToString.Split("|")
                        Dim stringa As String = ""
                        For i As Integer = 0 To acelle.Count - 1
                            If i < 6 Then
                                stringa = stringa & acelle(i) & "|"
                            End If
                        Next
                        tablevuota.Rows(tablevuota.Rows.Count - 1)("Sel") = stringa
                    Else
                        If sstit = "CandPoss" Then
                            ' The text is converted to Integer implicitly. A non-numeric value
                            ' raises an error that Resume Next skips, leaving 9999 and so no
                            ' free-seat value.
                            npossesso = cell.InnerText.Trim
                        End If
                        If sstit = "CandPren" Then
                            npren = cell.InnerText.Trim
                        End If
                        If sstit = "DataSes" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "Stato" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "LimitePren" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "Esame" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "FO" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "Aula" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "Turni" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "CTurno" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "CandPoss" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "CandPossAut" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "CandPren" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "CandPrenAut" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "Loc" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                        If sstit = "DescLocalità" Then
                            tablevuota.Rows(tablevuota.Rows.Count - 1)(sstit) = cell.InnerText.Trim
                        End If
                    End If
                End If
                k += 1
                ' This runs once per row, when the second-to-last cell has been handled. Both
                ' counts must come from earlier columns; e.g. 30 held and 12 booked give
                ' postiliberi 18.
                If k = headers.Count - 1 Then
                    If Not npossesso = 9999 And Not npren = 9999 Then
                        tablevuota.Rows(tablevuota.Rows.Count - 1)("postiliberi") = npossesso - npren
                    End If
                End If
            Next
        Next

        Return tablevuota

    End Function

    Private Sub nAula_TextChanged(sender As Object, e As EventArgs) Handles nAula.TextChanged
        ' Any change to the room number re-applies the grid filters at once.
        impostafiltri()
    End Sub

End Class
