' Saves and deletes exam-session and candidate data in a MySQL database, loads candidate lists
' into grids, and sets up and resets the screen. Each database method opens its own connection and
' reuses the shared fields commgeca and OleDbTran. Errors are collected in the shared string
' messagArch, which each method clears at the start and shows through the msgeca dialog only if it
' is non-empty at the end. sistemacandidati writes a session, its candidates and an evidenze row
' in one transaction. CANCELLACANDIDATI deletes either a whole exam date or single pre-candidates
' and then reloads the lists. The load handler builds the empty placeholder tables that
' sistemaperaggiornare later binds back to EleSedute.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Net

Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds or creates the sedute row for the date, type, band and site on the form, then upserts
    ''' every candidate of EleCandidati and one evidenze row against that session id, all in one
    ''' transaction. Nothing happens when lDataEsame does not hold a valid date.
    ''' </summary>
    Private Sub sistemacandidati()
        Dim idsedute As Integer
        If IsDate(lDataEsame.Text) Then
            Dim desame As Date
            desame = lDataEsame.Text
            Dim dtcand As New DataTable
            Dim Selettagand As String = ""
            ' Cleared here so that only errors from this call reach the dialog at the end.
            messagArch = ""
            Try
                Using sqlConn As New MySqlConnection(strMySqlConn)
                    sqlConn.Open()
                    commgeca = New MySqlCommand
                    commgeca.Connection = sqlConn
                    ' An empty lCodseduta means the session id is not known yet, so it is looked
                    ' up by its four identifying fields; when no row matches, idsedute stays 0 and
                    ' a new session is inserted further down.
                    If lCodseduta.Text = "" Then
                        Selettagand = "Select idseduta from sedute WHERE desame = @seldesame And tipo = @seltipo And fascia = @selfascia And sede = @selsede"
                        commgeca.CommandText = Selettagand
                        ' The date is sent as yyyy-MM-dd text, and the other three fields are
                        ' trimmed before matching.
                        commgeca.Parameters.AddWithValue("@seldesame", Format(desame, "yyyy-MM-dd"))
                        commgeca.Parameters.AddWithValue("@seltipo", Trim(lTipoesame.Text))
                        commgeca.Parameters.AddWithValue("@selfascia", Trim(lFasciaesame.Text))
                        commgeca.Parameters.AddWithValue("@selsede", Trim(lSedeEsame.Text))
                        Using rdgeca As MySqlDataReader = commgeca.ExecuteReader()
                            dtcand.Load(rdgeca)
                        End Using
                        ' Cleared so these lookup parameters do not get mixed with the insert
                        ' parameters added below on the same command.
                        commgeca.Parameters.Clear()
                        If dtcand.Rows.Count > 0 Then
                            idsedute = dtcand.Rows(0)("IDSEDUTA")
                            ' Writing the found id back to lCodseduta means a later call skips the
                            ' lookup and goes to the upsert path directly.
                            lCodseduta.Text = idsedute.ToString
                        End If
                    Else
                        ' Implicit conversion of the label text; non-numeric text throws, and the
                        ' outer handler reports it as a connection error.
                        idsedute = lCodseduta.Text
                    End If
                    OleDbTran = sqlConn.BeginTransaction
                    commgeca.Transaction = OleDbTran
                    Try
                        ' With id 0 a plain insert lets the database assign the key. With a known
                        ' id the upsert either creates the row with that key or overwrites its
                        ' four fields.
                        If idsedute = 0 Then
                            Selettagand = "INSERT INTO sedute (desame, tipo, sede, fascia) VALUES (?,?,?,?)"
                        Else
                            Selettagand = "INSERT INTO sedute (idseduta,desame, tipo, sede, fascia) VALUES (?,?,?,?,?) on duplicate key update "
                            Selettagand += "desame=VALUES(desame),tipo=VALUES(tipo),sede=VALUES(sede),fascia=values(fascia)"
                        End If
                        commgeca.CommandText = Selettagand
                        ' The parameters are added in the same order as the columns in the
                        ' statement, so the id comes first and only when the statement has an
                        ' idseduta column.
                        If idsedute > 0 Then
                            commgeca.Parameters.Add("@idseduta", MySqlDbType.Int32)
                        End If
                        commgeca.Parameters.Add("@desame", MySqlDbType.Date)
                        commgeca.Parameters.Add("@tipo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@sede", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@fascia", MySqlDbType.VarChar)
                        If idsedute > 0 Then
                            commgeca.Parameters("@idseduta").Value = idsedute
                        End If
                        commgeca.Parameters("@desame").Value = Format(CDate(lDataEsame.Text), "yyyy-MM-dd")
                        commgeca.Parameters("@tipo").Value = lTipoesame.Text
                        commgeca.Parameters("@sede").Value = lSedeEsame.Text
                        commgeca.Parameters("@fascia").Value = lFasciaesame.Text
                        commgeca.ExecuteNonQuery()
                        ' Reads back the key just generated, so the candidate and evidenze rows
                        ' below point at the new session.
                        If idsedute = 0 Then
                            commgeca.CommandText = "Select @@IDENTITY As IDrestituito"
                            idsedute = commgeca.ExecuteScalar().ToString()
                        End If
                        ' Rows whose codicecandidatogeca is "0" are skipped. Every other row is
                        ' upserted, so saving twice updates the existing esacand rows instead of
                        ' failing on a duplicate key.
                        For Each rg As DataGridViewRow In EleCandidati.Rows
                            If rg.Cells("codicecandidatogeca").Value.ToString <> "0" Then
                                Selettagand = "INSERT INTO esacand (iscritti_cod_ana, turno, audio, lingua, sedute_idseduta,statini_idstatino,aula) values (?,?,?,?,?,?,?) on duplicate key update "
                                Selettagand += "iscritti_cod_ana=VALUES(iscritti_cod_ana), turno=values(turno), audio=values(audio), lingua=values(lingua), sedute_idseduta=values(sedute_idseduta),statini_idstatino=values(statini_idstatino),aula=Values(aula)"
                                commgeca.CommandText = Selettagand
                                ' Cleared on each pass because the command still holds the session
                                ' parameters or the previous row's parameters.
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@turno", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@audio", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@lingua", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@sedute_ididseduta", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@statini_idstatino", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@aula", MySqlDbType.VarChar)
                                commgeca.Parameters("@iscritti_cod_ana").Value = CInt(rg.Cells("codicecandidatogeca").Value.ToString)
                                commgeca.Parameters("@turno").Value = CInt(rg.Cells("turno").Value.ToString)
                                ' Grid labels become two-letter codes: ITALIANO to it, TEDESCO to
                                ' de, FRANCESE to fr. Any other lingua text leaves the parameter
                                ' with no value assigned.
                                If rg.Cells("lingua").Value.ToString = "ITALIANO" Then commgeca.Parameters("@lingua").Value = "it"
                                If rg.Cells("lingua").Value.ToString = "TEDESCO" Then commgeca.Parameters("@lingua").Value = "de"
                                If rg.Cells("lingua").Value.ToString = "FRANCESE" Then commgeca.Parameters("@lingua").Value = "fr"

                                ' Audio uses the same mapping, plus NO, which is passed through
                                ' unchanged. Any other value leaves @audio unassigned.
                                If rg.Cells("audio").Value.ToString = "ITALIANO" Then commgeca.Parameters("@audio").Value = "it"
                                If rg.Cells("audio").Value.ToString = "TEDESCO" Then commgeca.Parameters("@audio").Value = "de"
                                If rg.Cells("audio").Value.ToString = "FRANCESE" Then commgeca.Parameters("@audio").Value = "fr"
                                If rg.Cells("audio").Value.ToString = "NO" Then commgeca.Parameters("@audio").Value = "NO"

                                ' Every candidate gets the same session id and the same room from
                                ' lAula, so one call puts all rows of the grid into a single
                                ' session.
                                commgeca.Parameters("@sedute_ididseduta").Value = idsedute
                                commgeca.Parameters("@statini_idstatino").Value = CInt(rg.Cells("idstatin").Value.ToString)
                                commgeca.Parameters("@aula").Value = lAula.Text
                                commgeca.ExecuteNonQuery()
                            End If
                        Next
                        ' Clears the candidate parameters before the evidenze statement is built
                        ' on the same command.
                        commgeca.Parameters.Clear()
                        Selettagand = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) on duplicate key update "
                        Selettagand += "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=values(descrizione), dataattivazione=VALUES(dataattivazione)"
                        commgeca.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                        commgeca.CommandText = Selettagand
                        ' The evidenze row is keyed to the session id with type ESAMIQUIZ, so
                        ' saving the same session again updates that entry. If lDataEsame holds D
                        ' and lOra holds H, the description ends in "DEL D - H".
                        commgeca.Parameters("@idsorgente").Value = idsedute
                        commgeca.Parameters("@tipologia").Value = "ESAMIQUIZ"
                        commgeca.Parameters("@descrizione").Value = "ARCHIVIARE ESITI ESAMI QUIZ DEL " & lDataEsame.Text & " - " & lOra.Text
                        commgeca.Parameters("@dataattivazione").Value = Format(CDate(lDataEsame.Text), "yyyy-MM-dd")
                        commgeca.ExecuteNonQuery()
                        ' Commit is reached only when every statement above succeeded, so the
                        ' session, its candidates and the evidenze row are saved together or not
                        ' at all.
                        OleDbTran.Commit()
                    Catch ex As Exception
                        messagArch = "Errore durante il salvataggio dei candidati :" & vbLf & ex.Message
                        ' A failed rollback is ignored so the original error message in messagArch
                        ' is kept.
                        Try
                            OleDbTran.Rollback()
                        Catch
                        End Try
                    End Try
                    commgeca.Dispose()
                    OleDbTran.Dispose()
                End Using
            Catch ex As Exception
                messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            dtcand.Dispose()
            ' Shown only if one of the handlers above set a message.
            If messagArch <> "" Then
                msgeca.avviso.Text = messagArch
                msgeca.ShowDialog()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Counts the rows of EleNominativi marked OK. If all of them are marked, the whole exam date
    ''' selected in EleDateAut is deleted; otherwise only the marked pre-candidates are deleted. For
    ''' example, with 5 rows and 5 marked, the dateesame row goes; with 3 of 5 marked, only those 3
    ''' precandidati rows go. An empty grid gives 0 = 0 and deletes the date.
    ''' </summary>
    Private Sub CANCELLACANDIDATI()
        Dim cancnomin As String = ""
        messagArch = ""
        Try
            Using sqlConn As New MySqlConnection(strMySqlConn)
                sqlConn.Open()
                commgeca = New MySqlCommand
                ' The object created on the line above is replaced straight away by the command
                ' from the connection.
                commgeca = sqlConn.CreateCommand()
                OleDbTran = sqlConn.BeginTransaction
                commgeca.Transaction = OleDbTran
                Try
                    Dim transationOK As Integer = 0
                    ' A missing current row in EleDateAut throws here. That lands in the handler
                    ' below, so nothing is deleted.
                    Dim iddatemodificata As Integer = CInt(EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value)
                    For p = 0 To EleNominativi.RowCount - 1
                        ' An empty OkCand cell is skipped before ToString is called, so it counts
                        ' as not marked.
                        If Not IsNothing(EleNominativi("OkCand", p).Value) Then
                            If EleNominativi("OkCand", p).Value.ToString = "OK" Then
                                transationOK = transationOK + 1
                            End If
                        End If
                    Next
                    ' Every delete runs inside one transaction. Any error skips the Commit and is
                    ' shown to the user, and the lists below are reloaded in either case.
                    If transationOK = EleNominativi.RowCount Then
                        cancnomin = "DELETE from dateesame where iddateesame = @iddateesame"
                        commgeca.CommandText = cancnomin
                        commgeca.Parameters.Clear()
                        ' Uses the same current row of EleDateAut that was read into
                        ' iddatemodificata.
                        commgeca.Parameters.AddWithValue("@iddateesame", EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value)
                        commgeca.ExecuteNonQuery()
                    Else
                        For p = 0 To EleNominativi.RowCount - 1
                            If Not IsNothing(EleNominativi("OkCand", p).Value) Then
                                If EleNominativi("OkCand", p).Value.ToString = "OK" Then
                                    cancnomin = "DELETE  from precandidati where idprecandidati  = @idprecandidati"
                                    commgeca.CommandText = cancnomin
                                    commgeca.Parameters.Clear()
                                    ' elecandid holds the precandidati key of the row being
                                    ' deleted.
                                    commgeca.Parameters.AddWithValue("@idprecandidati", EleNominativi("elecandid", p).Value)
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        Next
                    End If
                    OleDbTran.Commit()
                Catch ex As Exception
                    messagArch = "Errore durante la cancellazione dei candidati :" & vbLf & ex.Message
                End Try
                commgeca.Dispose()
                OleDbTran.Dispose()
            End Using
        Catch ex As Exception
            messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If messagArch <> "" Then
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        End If
        ' Clears mostrato before caricaelenco reloads the lists. The selection-changed handler is
        ' then called directly so the dependent grid is rebuilt from the refreshed data.
        mostrato = False
        caricaelenco()
        EleDateAut_SelectionChanged(EleDateAut, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Loads the pre-registered candidates of one exam date into EleNominativi. IDSED is an
    ''' Integer, so the concatenated filter can only contain digits. On any error the grid is
    ''' cleared and the error is shown.
    ''' </summary>
    Private Sub caricanominativi(ByVal IDSED As Integer)
        ' The filter selects only the pre-candidates linked to the given exam date through
        ' dateesame_iddateesame.
        Dim Selettagtree As String = "SELECT cognome,codice, idprecandidati, lingua, audio, turno from precandidati where dateesame_iddateesame = " & IDSED
        Dim dtcand As New DataTable
        ' Cleared so that an old error does not make the grid empty out below.
        messagArch = ""
        Try
            Using sqlConn As New MySqlConnection(strMySqlConn)
                sqlConn.Open()
                ' The command is kept in the shared field commgeca, which other methods also
                ' overwrite, so it is disposed before this method returns.
                commgeca = New MySqlCommand(Selettagtree, sqlConn)
                Try
                    Using rdgeca As MySqlDataReader = commgeca.ExecuteReader()
                        dtcand.Load(rdgeca)
                    End Using
                    ' The grid is bound only after the whole result has loaded. If the read fails,
                    ' the binding does not change here and the grid is cleared below.
                    EleNominativi.DataSource = dtcand
                Catch ex As Exception
                    messagArch = "Errore durante il caricamento dei candidati :" & vbLf & ex.Message
                End Try
                commgeca.Dispose()
            End Using
        Catch ex As Exception
            messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        dtcand.Dispose()
        If messagArch <> "" Then
            EleNominativi.DataSource = Nothing
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' On Error Resume Next makes any failing statement in this setup be skipped while loading
    ''' continues. For example, a missing named column or an empty combo box leaves that one setting
    ''' undone instead of stopping the form from opening.
    ''' </summary>
    Private Sub NAVIGATORE_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Makes HTTP connections opened through ServicePointManager in this process use TLS 1.2
        ' and skip the Expect: 100-continue handshake.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        ServicePointManager.Expect100Continue = False
        ' With automatic column generation off, only the columns defined on these grids are shown
        ' when they are bound.
        EleSedute.AutoGenerateColumns = False
        newDg.AutoGenerateColumns = False
        ' Wrapping plus row auto-size lets long result text in newDgEsito take several lines
        ' instead of being cut off.
        newDg.Columns("newDgEsito").DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
        newDg.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        cambia = True
        pictNavig.Image = CaricaImmagine(posizione2 & "\img\caricamento.gif", False)
        'SEDUTE NEW------------------------------------------------------------------
        filtroTipoEsame.SelectedIndex = 0
        ' The filter string and total start empty and at zero before any session list is loaded.
        filtrobs = ""
        totbs = 0
        ' tablevuotag and tablevuota get the same sixteen string columns. tablevuota is the empty
        ' placeholder that the load handler and sistemaperaggiornare bind to EleSedute through Bs.
        tablevuotag = New DataTable
        tablevuotag.Columns.Add("DataSes", Type.GetType("System.String"))
        tablevuotag.Columns.Add("Stato", Type.GetType("System.String"))
        tablevuotag.Columns.Add("LimitePren", Type.GetType("System.String"))
        tablevuotag.Columns.Add("Esame", Type.GetType("System.String"))
        tablevuotag.Columns.Add("FO", Type.GetType("System.String"))
        tablevuotag.Columns.Add("Aula", Type.GetType("System.String"))
        tablevuotag.Columns.Add("Turni", Type.GetType("System.String"))
        tablevuotag.Columns.Add("CandPoss", Type.GetType("System.String"))
        tablevuotag.Columns.Add("CandPossAut", Type.GetType("System.String"))
        tablevuotag.Columns.Add("postiliberi", Type.GetType("System.String"))
        tablevuotag.Columns.Add("CandPren", Type.GetType("System.String"))
        tablevuotag.Columns.Add("CandPrenAut", Type.GetType("System.String"))
        tablevuotag.Columns.Add("Sel", Type.GetType("System.String"))
        tablevuotag.Columns.Add("DescLocalità", Type.GetType("System.String"))
        tablevuotag.Columns.Add("CTurno", Type.GetType("System.String"))
        tablevuotag.Columns.Add("Loc", Type.GetType("System.String"))
        tablevuota = New DataTable
        tablevuota.Columns.Add("DataSes", Type.GetType("System.String"))
        tablevuota.Columns.Add("Stato", Type.GetType("System.String"))
        tablevuota.Columns.Add("LimitePren", Type.GetType("System.String"))
        tablevuota.Columns.Add("Esame", Type.GetType("System.String"))
        tablevuota.Columns.Add("FO", Type.GetType("System.String"))
        tablevuota.Columns.Add("Aula", Type.GetType("System.String"))
        tablevuota.Columns.Add("Turni", Type.GetType("System.String"))
        tablevuota.Columns.Add("CandPoss", Type.GetType("System.String"))
        tablevuota.Columns.Add("CandPossAut", Type.GetType("System.String"))
        tablevuota.Columns.Add("postiliberi", Type.GetType("System.String"))
        tablevuota.Columns.Add("CandPren", Type.GetType("System.String"))
        tablevuota.Columns.Add("CandPrenAut", Type.GetType("System.String"))
        tablevuota.Columns.Add("Sel", Type.GetType("System.String"))
        tablevuota.Columns.Add("DescLocalità", Type.GetType("System.String"))
        tablevuota.Columns.Add("CTurno", Type.GetType("System.String"))
        tablevuota.Columns.Add("Loc", Type.GetType("System.String"))
        ToolStrip1.Renderer = New MyToolStripProfRenderer(New MyProfColorTableCollection.Office2003BlueColorTable)
        'elenco Autoscuole in sede di esami
        For c As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            codautos.Items.Add(frmmenu.dAutoscuole("codaut", c).Value.ToString)
            cmbAutosCan.Items.Add(frmmenu.dAutoscuole("codaut", c).Value.ToString)
        Next
        ' The default filter range runs from today to 30 days ahead, written in the short date
        ' format of the current culture.
        filtroIni.MyDate.Text = Now.ToShortDateString
        filtroFin.MyDate.Text = Now.AddDays(30).ToShortDateString
        StatoEsame.SelectedIndex = 0
        TipoEsame.SelectedIndex = 0
        ' Setting SelectedIndex to 0 throws on an empty list; the On Error Resume Next above skips
        ' that statement.
        codautos.SelectedIndex = 0
        FASCIA.SelectedIndex = 0
        cmbAutosCan.SelectedIndex = 0
        cmbStatoCan.SelectedIndex = 0
        cmbTipesCan.SelectedIndex = 0
        cmbTipoConsCan.SelectedIndex = 0
        ' esameprima starts as QUIZ when the form opens.
        esameprima = "QUIZ"
        SchemaTurni.Columns("sTurno").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("tOrario").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("sDurata").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("Sliberi").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("sPrenotati").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("sPossibili").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("sTotTempo").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        SchemaTurni.Columns("sResiduo").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("data").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("stato").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("stato2").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("limite").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("tipo").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("fasciaora").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("fasciaora2").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("totposti").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("prenotati").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("localita").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        EleSedute.Columns("aula").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("turni").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("cturno").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("disponibili").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        EleSedute.Columns("postiautosc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Every column of EleDateAut and EleNominativi gets a centered header.
        For Each c As DataGridViewColumn In EleDateAut.Columns
            c.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
        For Each cc As DataGridViewColumn In EleNominativi.Columns
            cc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
        ' automatic is set to False before the empty table is bound and sistemacontrolli runs.
        automatic = False
        ' EleSedute starts out bound to the empty placeholder, so the grid shows its columns with
        ' no rows until a list is loaded.
        Bs.DataSource = tablevuota
        EleSedute.DataSource = Bs
        sistemacontrolli()
    End Sub
    ''' <summary>
    ''' Leaves the detail panel and refreshes the session list by calling the refresh button handler
    ''' directly. The wait panel and its message are shown first so they are visible while the
    ''' refresh runs.
    ''' </summary>
    Private Sub BtmBackDettaglio_Click(sender As Object, e As EventArgs) Handles BtmBackDettaglio.Click
        On Error Resume Next
        ' The stored HTML of the booked list is dropped, so the next detail view has to obtain it
        ' again.
        htmlElencoprenotati = Nothing
        Dettaglio.Visible = False
        attesa.BringToFront()
        msgattesa.Text = "Aggiornamento Elenco Sedute in corso ......"
        attesa.Visible = True
        Me.BtnAggiorna_Click(BtnAggiorna, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Closes the candidate panel and makes the detail panel usable again. Clearing AcceptButton
    ''' stops the Enter key from triggering the button that had been set as the form's accept
    ''' button.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles backCand.Click
        On Error Resume Next
        attesa.Visible = False
        Me.AcceptButton = Nothing
        GroupCandidato.Visible = False
        Dettaglio.Enabled = True
    End Sub
    ''' <summary>
    ''' Puts the screen back into its waiting-for-refresh state: an empty session grid, hidden
    ''' detail and candidate panels, and the refresh button enabled. An error banner is shown when
    ''' cosa holds errorepagina or nonesiste.
    ''' </summary>
    Private Sub sistemaperaggiornare()
        Bs.DataSource = tablevuota
        EleSedute.DataSource = Bs
        nessunaseduta.BringToFront()
        ' The two checks set the same colors and differ only in the text. Any other value of cosa
        ' leaves the banner as it was.
        If cosa = "errorepagina" Then
            nessunaseduta.BackColor = Color.Salmon
            nessunaseduta.Text = "ERRORE PAGINA PORTALE AGGIORNARE ELENCO SESSIONI"
            nessunaseduta.ForeColor = Color.Black
            nessunaseduta.Visible = True
        End If
        If cosa = "nonesiste" Then
            nessunaseduta.BackColor = Color.Salmon
            nessunaseduta.Text = "ERRORE PAGINA INESISTENTE AGGIORNARE ELENCO SESSIONI"
            nessunaseduta.ForeColor = Color.Black
            nessunaseduta.Visible = True
        End If
        ' Lets pending paint messages run so the banner and hidden panels appear before the rest
        ' of the reset.
        Application.DoEvents()
        Dettaglio.Visible = False
        Dettaglio.Enabled = True
        GroupCandidato.Enabled = True
        GroupCandidato.Visible = False
        Application.DoEvents()
        ' base is in brackets because it is also a reserved word in Visual Basic.
        [base].Enabled = True
        GrouElencoSedute.Text = " Elenco Sessioni Esami "
        BtnAggiorna.Enabled = True
        Bs.DataSource = tablevuota
        EleSedute.DataSource = Bs
        gbNewAutom.Enabled = True
        ' The gbNewAutom panel is re-enabled but hidden, so it starts from an enabled state the
        ' next time it is shown.
        gbNewAutom.Visible = False
        attesa.Visible = False
    End Sub
End Class
