Imports MySql.Data.MySqlClient
Imports HtmlAgilityPack

Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    ' Fields the form's code uses (commands and transaction of the archive, messages, portal page).
    Private commgeca As MySqlCommand
    Private OleDbTran As MySqlTransaction
    Private messag As String = ""
    Private messagArch As String = ""
    Private cosa As String = ""
    Private documHttp As New HtmlDocument
    ' Sessions read from the portal (columns set on load); tablevuotag keeps the unfiltered copy.
    Private tablevuota As DataTable
    Private tablevuotag As DataTable
    ' Automatic booking: mode flag and the turns tried.
    Private automatic As Boolean
    Private turnoiniziale As Integer
    Private turnodaprovare As Integer
    ' Exam type shown before the last change, and whether a change of type reloads the list.
    Private esameprima As String = ""
    Private cambia As Boolean

    Private Async Sub btnBackNew_Click(sender As Object, e As EventArgs) Handles btnBackNew.Click
        ' Disabled so a second click cannot start another return while the await is pending.
        gbNewAutom.Enabled = False

        msgattesa.Text = "Ritorno Elenco Sedute Attendere"
        attesa.BringToFront()
        attesa.Visible = True
        ' Clearing continuaprocedura here, as in Button2_Click and btnStop_Click, makes a booking
        ' run that is still going stop at its next check; avviaautomatico sets it again.
        continuaprocedura = False
        ' Lets the wait panel paint before the blocking candidate cleanup runs.
        Application.DoEvents()
        CANCELLACANDIDATI()

        ' The session detail is read again only for QUIZ, and that read also refills newDg from
        ' the chosen list. For other types the form goes straight back to the session list.
        If TipoEsame.SelectedItem = "QUIZ" Then
            Await caricadettagliosessioneAUTAsync()
        End If

        btnStop.Enabled = False

        ' The rows are emptied so the grid shows nothing stale. BtnAggiorna_Click is an Async Sub
        ' and is not awaited, so the lines below run before the new list arrives.
        tablevuota.Rows.Clear()
        Bs.DataSource = tablevuota
        GrouElencoSedute.Text = " Elenco Sessioni Esami "
        BtnAggiorna_Click(BtnAggiorna, New EventArgs)

        gbNewAutom.Visible = False
        gbNewAutom.Enabled = True
        base.Enabled = True
    End Sub



    ''' <summary>
    ''' Builds the absolute URL of a booking action by plain concatenation. For example, azione
    ''' "Read_paging.action" gives the configured base followed by
    ''' prenotazione/disponibilitaSessioneEsameEP/Read_paging.action. No separator is added, so the
    ''' base must end with one.
    ''' </summary>
    Private Function urlPrenotazione(azione As String) As String
        Return My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/" & azione
    End Function

    ''' <summary>Messages of a portal page (error, notice, login page): sets messag and returns the state, "ok" when none.</summary>
    Private Function statopagina(doc As HtmlDocument) As String
        ' Nodes are visited in document order and the first match decides, so an error box earlier
        ' in the page wins over a later notice. A page with none of these markers counts as "ok".
        For Each n As HtmlNode In doc.DocumentNode.Descendants
            If n.HasClass("errore-desc") Or n.HasClass("errori") Then
                messag = n.InnerText.Trim
                Return "errore"
            ElseIf n.HasClass("messaggio") Then
                messag = n.InnerText.Trim
                Return "messaggio"
            ElseIf n.Id = "LoginFom_button_value_login" Then
                messag = "E' necessario effettuare nuovamente la connessione"
                Return "login"
            End If
        Next
        Return "ok"
    End Function

    ''' <summary>POST of the form fields ("name=value" each) to a portal page in the session; "" on error (message in messag).</summary>
    Private Async Function InviatPostRequest(url As String, campi As List(Of String)) As Task(Of String)
        ' The fields must already be URL-encoded by the caller; they are only joined with &. For
        ' example, {"sel=12", "operazione=NEW"} becomes the body "sel=12&operazione=NEW".
        Try
            Return Await portalePost(url, String.Join("&", campi))
        Catch ex As Exception
            messag = "Errore di comunicazione con il Portale :" & vbLf & ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Same contract as the POST wrapper: any exception becomes "" with the text in messag, so
    ''' callers test for "" instead of catching. An empty reply body looks the same to them.
    ''' </summary>
    Private Async Function InviaGetRequest(url As String) As Task(Of String)
        Try
            Return Await portaleGet(url)
        Catch ex As Exception
            messag = "Errore di comunicazione con il Portale :" & vbLf & ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>Connects the school chosen in codautos to the portal (login and PIN through connessioneportalenew).</summary>
    Private Sub BtnConnect_Click(sender As Object, e As EventArgs) Handles BtnConnect.Click
        ' The selected index is used directly as the row of frmmenu.dAutoscuole, so codautos must
        ' list the schools in the same order as that grid.
        If codautos.SelectedIndex < 0 Then Exit Sub
        Dim conn As New connessioneportalenew
        conn.userp.Text = frmmenu.dAutoscuole("usport", codautos.SelectedIndex).Value.ToString
        conn.passp.Text = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex).Value.ToString
        conn.pinp.Text = frmmenu.dAutoscuole("pinportdec", codautos.SelectedIndex).Value.ToString
        conn.linkdestinazione.Text = urlPrenotazione("Read_initAction.action")
        conn.azione.Text = "CONNETTI"
        conn.ShowDialog(Me)
        ' A non-empty DATO from the dialog is taken as a successful connection. Only then is the
        ' refresh enabled and the session list read at once.
        If conn.DATO <> "" Then
            LAutConn.Text = "Autoscuola connessa " & codautos.SelectedItem.ToString
            BtnAggiorna.Enabled = True
            BtnAggiorna_Click(BtnAggiorna, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>The stop button of the wait panel ("Interrompe la connessione"): the loops in progress end at their next check.</summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' arresta makes caricadettagliosessioneAsync drop a reply that arrives after the stop.
        ' continuaprocedura is the same flag btnStop_Click clears.
        arresta = True
        continuaprocedura = False
        stoppaconnecthttp()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Replacing portaleCookie with an empty container discards every cookie gathered so far.
        ' resetta then empties LAutConn, so BtnAggiorna_Click refuses to run until a new
        ' connection.
        stoppaconnecthttp()
        portaleCookie = New Net.CookieContainer
        resetta()
    End Sub

    ''' <summary>Back to the disconnected state: no school connected, empty session list.</summary>
    Private Sub resetta()
        LAutConn.Text = ""
        ' tablevuota is Nothing until its columns are set on load, hence the check before
        ' clearing.
        If tablevuota IsNot Nothing Then tablevuota.Rows.Clear()
        Bs.DataSource = tablevuota
        EleSedute.DataSource = Bs
        Dettaglio.Visible = False
        GroupCandidato.Visible = False
        gbNewAutom.Visible = False
        attesa.Visible = False
        [base].Enabled = True
    End Sub

    ''' <summary>Reads the exam sessions of the connected school from the portal (type, state and date filters).</summary>
    Private Async Sub BtnAggiorna_Click(sender As Object, e As EventArgs) Handles BtnAggiorna.Click
        ' LAutConn.Text doubles as the connected flag: BtnConnect_Click fills it and resetta
        ' empties it.
        If LAutConn.Text = "" Then
            MsgBox("Effettuare prima la connessione al Portale.")
            Exit Sub
        End If
        arresta = False
        continuaprocedura = True
        msgattesa.Text = "Aggiornamento Elenco Sedute in corso ......"
        attesa.BringToFront()
        attesa.Visible = True
        ' The exam type is sent as its first letter, e.g. "QUIZ" gives tipoEsame=Q. State and
        ' dates go escaped, and no state selected sends an empty stato.
        Dim html As String = Await InviaGetRequest(urlPrenotazione("Read_paging.action") & "?tipoEsame=" & TipoEsame.SelectedItem.ToString.Substring(0, 1) &
            "&stato=" & Uri.EscapeDataString(If(StatoEsame.SelectedItem, "").ToString) & "&dataDa=" & Uri.EscapeDataString(filtroIni.MyDate.Text) &
            "&dataA=" & Uri.EscapeDataString(filtroFin.MyDate.Text) & "&codAutoscuola=" & codautos.SelectedItem.ToString)
        attesa.Visible = False
        ' An empty reply means the request failed. sistemaperaggiornare is called with cosa =
        ' "errorepagina", and the grid keeps its previous rows.
        If html = "" Then
            cosa = "errorepagina"
            sistemaperaggiornare()
            Exit Sub
        End If
        documHttp.LoadHtml(html)
        cosa = statopagina(documHttp)
        ' On "login" the form returns to the disconnected state before the message is shown, so
        ' the user must connect again.
        If cosa = "login" Then resetta()
        If cosa <> "ok" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' Without listTable the portal returned no sessions, and the table is emptied rather than
        ' left with the previous result.
        If documHttp.GetElementbyId("listTable") Is Nothing Then
            tablevuota.Rows.Clear()
        Else
            leggitable(documHttp.DocumentNode)
        End If
        ' The copy is taken here, before impostafiltri, so it holds every session the portal
        ' returned for these filters.
        tablevuotag = tablevuota.Copy()
        Bs.DataSource = tablevuota
        EleSedute.DataSource = Bs
        nessunaseduta.Visible = tablevuota.Rows.Count = 0
        esameprima = TipoEsame.SelectedItem.ToString
        impostafiltri()
    End Sub

    Private Async Sub EleSedute_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles EleSedute.CellDoubleClick
        ' Header double-clicks arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If Not automatic Then
            Await caricadettagliosessioneAsync()
            Exit Sub
        End If
        ' automatic mode: the chosen list's candidates are booked in this session one by one
        Await caricadettagliosessioneAUTAsync()
        If newDg.RowCount = 0 Then
            MsgBox("Nessun candidato nell'elenco selezionato per la prenotazione automatica.")
            Exit Sub
        End If
        ' Making row 0 current starts the run from the first candidate of the list.
        newDg.CurrentCell = newDg("newDgNom", 0)
        avviaautomatico()
    End Sub

    ''' <summary>Reads the selected session's detail (turns and booked candidates) into SchemaTurni and EleCandidati.</summary>
    Private Async Function caricadettagliosessioneAsync() As Task
        If EleSedute.CurrentRow Is Nothing Then Exit Function
        ' The session key is read from the current row's codiceseduta and sent as sel. Every later
        ' booking post reads the same current row, so that row must stay selected while the detail
        ' is open.
        Dim sel As String = EleSedute("codiceseduta", EleSedute.CurrentRow.Index).Value.ToString
        msgattesa.Text = "Caricamento Dettaglio Seduta in corso ......"
        attesa.BringToFront()
        attesa.Visible = True
        Dim html As String = Await InviaGetRequest(urlPrenotazione("Select_viewDettaglio.action") & "?sel=" & Uri.EscapeDataString(sel))
        attesa.Visible = False
        ' A stop pressed while waiting, or a failed request, leaves the previous detail on screen.
        ' No message is shown for the failure here.
        If arresta Or html = "" Then Exit Function
        documHttp.LoadHtml(html)
        If statopagina(documHttp) <> "ok" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Function
        End If
        txtdettaglioseduta.Text = html
        lDataEsame.Text = EleSedute("data", EleSedute.CurrentRow.Index).Value.ToString
        lAula.Text = EleSedute("aula", EleSedute.CurrentRow.Index).Value.ToString
        lOra.Text = EleSedute("fasciaora", EleSedute.CurrentRow.Index).Value.ToString
        lSedeEsame.Text = EleSedute("loccod", EleSedute.CurrentRow.Index).Value.ToString
        lCodseduta.Text = ""
        SchemaTurni.Rows.Clear()
        ' Each key must match a header of the portal table, case ignored. A row with fewer cells
        ' than headers gets "" for the missing ones.
        For Each tr In righe("listTurni")
            SchemaTurni.Rows.Add(tr("TURNO"), tr("ORARIO"), tr("DURATA"), tr("TOT. TEMPO"), tr("LIBERI"), tr("PRENOTATI"), tr("RESIDUO"), tr("POSSIBILI"), tr("UFFICIO"), tr("TOT. PR."))
        Next
        EleCandidati.Rows.Clear()
        For Each tr In righe("listPrenotazioneCandidatoEP")
            Dim r As Integer = EleCandidati.Rows.Add()
            EleCandidati("turno", r).Value = tr("TURNO")
            EleCandidati("autosc", r).Value = tr("AUTOSCUOLA")
            EleCandidati("cognome", r).Value = tr("COGNOME")
            EleCandidati("nome", r).Value = tr("NOME")
            EleCandidati("protocollo", r).Value = tr("PROTOCOLLO")
            EleCandidati("Patente", r).Value = tr("PATENTE")
            EleCandidati("audio", r).Value = tr("AUDIO")
            EleCandidati("lingua", r).Value = tr("LINGUA")
            ' Each protocol is looked up in the local archive: locale(0) is the local candidate
            ' code and locale(1) the statino id, both 0 when nothing matches.
            Dim locale = candidatolocale(tr("PROTOCOLLO"))
            EleCandidati("codicecandidatogeca", r).Value = locale(0)
            EleCandidati("idstatin", r).Value = locale(1)
        Next
        ' The local type letter: QUIZ maps to T, and any other type to its first letter.
        lTipoesame.Text = If(TipoEsame.SelectedItem.ToString = "QUIZ", "T", TipoEsame.SelectedItem.ToString.Substring(0, 1))
        lFasciaesame.Text = EleSedute("fasciaora", EleSedute.CurrentRow.Index).Value.ToString
        ' The school's own candidates of a quiz session are kept in the archive (sedute, esacand).
        If TipoEsame.SelectedItem.ToString = "QUIZ" AndAlso EleCandidati.Rows.Cast(Of DataGridViewRow).Any(Function(x) CInt(x.Cells("codicecandidatogeca").Value) > 0) Then sistemacandidati()
        Dettaglio.BringToFront()
        Dettaglio.Visible = True
        Dettaglio.Enabled = True
    End Function

    ''' <summary>The rows of table id of documHttp, each as header (upper case) -> cell text ("" for a missing column).</summary>
    Private Function righe(id As String) As List(Of Dictionary(Of String, String))
        Dim l As New List(Of Dictionary(Of String, String))
        Dim t = documHttp.GetElementbyId(id)
        ' A missing table or tbody gives an empty list, which callers treat as no rows.
        If t Is Nothing OrElse t.SelectSingleNode(".//tbody") Is Nothing Then Return l
        Dim th = t.SelectNodes(".//th")
        Dim trs = t.SelectSingleNode(".//tbody").SelectNodes("tr")
        If trs Is Nothing Or th Is Nothing Then Return l
        For Each tr In trs
            ' Keys ignore case, so tr("Turno") and tr("TURNO") read the same cell.
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            ' Every header is preset to "" so a short row still has all keys. When a header text
            ' appears twice, the later column's value wins.
            For Each h In th
                d(h.InnerText.Trim.ToUpper) = ""
            Next
            Dim celle = tr.SelectNodes("td")
            If celle IsNot Nothing Then
                ' Cells are matched to headers by position, up to the shorter of the two. For
                ' example, 10 headers and 8 cells leave the last two headers at "", and 12 cells
                ' drop the extra two.
                For k = 0 To Math.Min(th.Count, celle.Count) - 1
                    d(th(k).InnerText.Trim.ToUpper) = celle(k).InnerText.Trim
                Next
            End If
            l.Add(d)
        Next
        Return l
    End Function

    ''' <summary>The local candidate whose statino (or CQC protocol) is the given one and the statino's id; 0 when none.</summary>
    Private Function candidatolocale(prot As String) As Integer()
        Try
            ' The first SELECT matches a statino by its marchetta, the second a CQC protocol, with
            ' 0 as the statino id. LIMIT 1 covers the whole union and only the first row read is
            ' used.
            Using cn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand("SELECT iscritti_cod_ana, idstatino FROM statini WHERE marchetta = @p UNION SELECT iscritti_cod_ana, 0 FROM patenticqc WHERE protocollo = @p LIMIT 1", cn)
                cmd.Parameters.AddWithValue("@p", prot)
                cn.Open()
                Using r = cmd.ExecuteReader()
                    If r.Read() Then Return {CInt(r(0)), CInt(r(1))}
                End Using
            End Using
        Catch
        End Try
        Return {0, 0}
    End Function

    ''' <summary>The session detail in automatic mode, with the chosen list's candidates in newDg.</summary>
    Private Async Function caricadettagliosessioneAUTAsync() As Task
        Await caricadettagliosessioneAsync()
        ' The names are reloaded for the date row selected in EleDateAut, so EleNominativi matches
        ' that choice before newDg is filled.
        If EleDateAut.CurrentRow IsNot Nothing Then caricanominativi(CInt(EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value))
        ' The binding is removed first because rows cannot be added by hand to a data-bound grid.
        newDg.DataSource = Nothing
        newDg.Rows.Clear()
        Dim lista = TryCast(EleNominativi.DataSource, DataTable)
        If lista Is Nothing Then Exit Function
        For Each c As DataRow In lista.Rows
            ' A turn that is empty, non-numeric or 0 becomes 1, since Val returns 0 for those: ""
            ' or "x" gives turn 1, while "3" stays 3. The last column, the outcome, starts empty.
            newDg.Rows.Add(c("cognome"), c("idprecandidati"), c("codice"), c("lingua"), c("audio"), If(Val(c("turno").ToString) = 0, 1, c("turno")), "")
        Next
    End Function

    ''' <summary>Starts (or restarts from the current candidate) the automatic booking of the list in newDg.</summary>
    Private Sub avviaautomatico()
        ' Both flags are reset so a stop pressed earlier with Button2 or btnStop does not end the
        ' new run at once.
        arresta = False
        continuaprocedura = True
        avviaautomaticoillimitato()
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        ' The button toggles. As stop it clears continuaprocedura and relabels itself RIAVVIA; as
        ' RIAVVIA it restarts from the current newDg row.
        If btnStop.Text = "RIAVVIA" Then
            avviaautomatico()
        Else
            continuaprocedura = False
            btnStop.Text = "RIAVVIA"
        End If
    End Sub

    ''' <summary>
    ''' Sends the candidate of GroupCandidato (code, surname initials, turn, language, audio) to the
    ''' session's booking page: NEW books, EDIT changes, SOSTITUISCI replaces the selected one.
    ''' </summary>
    Private Async Function prenotacandidato(url As String, modo As String) As Task(Of Boolean)
        ' btmconf_Click reloads the detail on cosa = "ok": a refusal must not find the "ok" of an earlier page
        cosa = ""
        ' Values are escaped here because InviatPostRequest joins them as they are. Missing
        ' selections fall back to turn 1, ITALIANO and NO.
        Dim campi As New List(Of String) From {
            "sel=" & Uri.EscapeDataString(EleSedute("codiceseduta", EleSedute.CurrentRow.Index).Value.ToString),
            "operazione=" & modo,
            "codiceCandidato=" & Uri.EscapeDataString(CodCand.Text.Trim),
            "cognome=" & Uri.EscapeDataString(inicog.Text.Trim),
            "turno=" & Uri.EscapeDataString(If(cTurni.SelectedItem, "1").ToString),
            "lingua=" & Uri.EscapeDataString(If(cLingua.SelectedItem, "ITALIANO").ToString),
            "audio=" & Uri.EscapeDataString(If(cAudio.SelectedItem, "NO").ToString)}
        ' For every mode but NEW, the current booked row's protocol names the booking to change,
        ' replace or delete. The field is left out when no row is current.
        If modo <> "NEW" AndAlso EleCandidati.CurrentRow IsNot Nothing Then campi.Add("protocolloPrecedente=" & Uri.EscapeDataString(EleCandidati("protocollo", EleCandidati.CurrentRow.Index).Value.ToString))
        ' Only CQC sessions send the CQC exam type, so cbTipoEsameCQC needs a selection then.
        If TipoEsame.SelectedItem = "CQC" Then campi.Add("tipoEsameCqc=" & Uri.EscapeDataString(cbTipoEsameCQC.SelectedItem.ToString))
        Dim html As String = Await InviatPostRequest(url, campi)
        If html = "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Return False
        End If
        documHttp.LoadHtml(html)
        ' Any page state other than "ok" (error, notice or login) is shown to the user and counts
        ' as a refusal.
        If statopagina(documHttp) = "ok" Then Return True
        msgeca.avviso.Text = messag
        msgeca.ShowDialog()
        Return False
    End Function

    ''' <summary>
    ''' Automatic booking of row i of newDg in the given turn. Returns "avanti" (booked),
    ''' "nondisponibile" (turn full: the caller tries the next), "login", "errore2" (message in
    ''' messag) or "errorepagina".
    ''' </summary>
    Private Async Function inseriscigeAsync(i As Integer, turno As Integer, tentativi As Integer) As Task(Of String)
        ' Unlike prenotacandidato, the fields come from row i of newDg, with the surname column
        ' sent as cognome. The turn is the number the caller is currently trying.
        Dim campi As New List(Of String) From {
            "sel=" & Uri.EscapeDataString(EleSedute("codiceseduta", EleSedute.CurrentRow.Index).Value.ToString),
            "operazione=NEW",
            "codiceCandidato=" & Uri.EscapeDataString(newDg("newDgCodCand", i).Value.ToString),
            "cognome=" & Uri.EscapeDataString(newDg("newDgNom", i).Value.ToString),
            "turno=" & turno,
            "lingua=" & Uri.EscapeDataString(newDg("newDGlingua", i).Value.ToString),
            "audio=" & Uri.EscapeDataString(newDg("newDgaudio", i).Value.ToString)}
        Dim html As String = Await InviatPostRequest(urlPrenotazione("Select_listCandidati.action"), campi)
        If html = "" Then Return "errorepagina"
        documHttp.LoadHtml(html)
        Dim st As String = statopagina(documHttp)
        ' A login page ends the run at once. Both "errore" and "messaggio" fall through to the
        ' text test below.
        If st = "login" Then Return "login"
        If st = "ok" Then
            newDg("newDgEsito", i).Value = "PRENOTATO NEL TURNO " & turno
            newDg.Rows(i).DefaultCellStyle.BackColor = Color.LightGreen
            ' An archive failure is only recorded in messagArch. The portal booking has already
            ' succeeded, so the result is still "avanti".
            Try
                Using cn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand("UPDATE precandidati SET prenotato = 1 WHERE idprecandidati = @id", cn)
                    cmd.Parameters.AddWithValue("@id", newDg("newDgidcand", i).Value)
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                messagArch = ex.Message
            End Try
            ' The key written here is the exam type's first letter plus the selected school, as
            ' caricaorario reads it. The time is formatted yyyy-MM-dd HH:mm:ss for the dataora
            ' column, and nothing is stored when tempattesa is 0.
            If tempattesa > 0 Then salvaesame(TipoEsame.SelectedItem.ToString.Substring(0, 1), Format(Now, "yyyy-MM-dd HH:mm:ss"), codautos.SelectedItem)
            Return "avanti"
        End If
        ' Any refusal whose message contains TURNO, in any case, is read as a full turn, and the
        ' caller moves to another turn. Every other refusal is written into the row and returns
        ' "errore2".
        If InStr(messag.ToUpper, "TURNO") > 0 Then Return "nondisponibile"
        newDg("newDgEsito", i).Value = messag
        Return "errore2"
    End Function

    ''' <summary>Stores the time of a school's last booking of an exam type (lastpren), for the CED's wait between bookings.</summary>
    Private Sub salvaesame(tipo As String, dataora As String, codaut As Object)
        Try
            ' The upsert relies on a unique key over the inserted columns. On a duplicate only
            ' dataora is replaced, so one row per type and school holds the latest booking.
            Using cn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand("INSERT INTO lastpren (tipo, codautos, dataora) VALUES (@t, @c, @d) ON DUPLICATE KEY UPDATE dataora = VALUES(dataora)", cn)
                cmd.Parameters.AddWithValue("@t", tipo)
                cmd.Parameters.AddWithValue("@c", CStr(codaut))
                cmd.Parameters.AddWithValue("@d", dataora)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            messagArch = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The wait before the next booking: "OK" when the last booking (lastpren) is older than
    ''' tempattesa seconds or there is none, otherwise the time of that booking; "" when it
    ''' cannot be read (the wait then starts now).
    ''' </summary>
    Private Function caricaorario(tipo As String, codaut As Object) As String
        Try
            Using cn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand("SELECT dataora FROM lastpren WHERE tipo = @t AND codautos = @c", cn)
                cmd.Parameters.AddWithValue("@t", tipo)
                cmd.Parameters.AddWithValue("@c", CStr(codaut))
                cn.Open()
                Dim v = cmd.ExecuteScalar()
                ' No row (ExecuteScalar gives Nothing) or a NULL time means no earlier booking, so
                ' booking may go ahead.
                If v Is Nothing OrElse IsDBNull(v) Then Return "OK"
                Dim ultima As Date = CDate(v)
                ' For example, with tempattesa = 60 and the last booking 40 seconds ago, the
                ' stored time is returned. From 60 seconds after it, the result is "OK".
                If Now >= ultima.AddSeconds(tempattesa) Then Return "OK"
                ' The returned time is Date.ToString, so it is in the current culture's format.
                Return ultima.ToString
            End Using
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' End of the running wait: set by StartTimer and compared with Now on each tick.
    ''' </summary>
    Private fineattesa As Date

    ''' <summary>Starts timeresami, which counts down to tempattesa seconds after inizio.</summary>
    Private Sub StartTimer(inizio As Date)
        fineattesa = inizio.AddSeconds(tempattesa)
        timeresami.Interval = 1000
        timeresami.Enabled = True
        ' Calling the tick at once shows the remaining seconds immediately instead of after one
        ' second. If the wait has already ended, the timer stops here and the enabled message
        ' shows.
        timeresami_Tick(timeresami, EventArgs.Empty)
    End Sub

    Private Sub timeresami_Tick(sender As Object, e As EventArgs) Handles timeresami.Tick
        ' Ceiling rounds up: 59.3 seconds left displays 60, and 0.2 still shows 1. The enabled
        ' message therefore appears only once the end time is reached.
        Dim resto As Integer = CInt(Math.Ceiling((fineattesa - Now).TotalSeconds))
        If resto <= 0 Then
            timeresami.Enabled = False
            labTimer2.ForeColor = Color.Lime
            labTimer2.Text = "SEI ABILITATO A PRENOTARE !!"
            labSecondi2.Visible = False
        Else
            labTimer2.ForeColor = Color.White
            labTimer2.Text = "ATTESA PRIMA DELLA PROSSIMA PRENOTAZIONE"
            labSecondi2.Text = resto.ToString
        End If
    End Sub

    Private Sub EleDateAut_SelectionChanged(sender As Object, e As EventArgs) Handles EleDateAut.SelectionChanged
        If EleDateAut.CurrentRow Is Nothing Then
            ' With no current row, caricanominativi is called with 0 for the empty selection.
            caricanominativi(0)
        Else
            caricanominativi(CInt(EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value))
        End If
    End Sub


    ' ---- booking panel (GroupCandidato): new, change, substitution, removal ----
    Private Sub apriCandidato(titolo As String)
        ' The panel opens only over an open session detail, because every booking post reads the
        ' session row and the turn list comes from SchemaTurni.
        If Not Dettaglio.Visible Then Exit Sub
        GroupCandidato.Text = titolo
        cTurni.Items.Clear()
        ' One entry per turn row, with at least one: 3 turns give 1, 2, 3, and an empty schema
        ' still offers 1.
        For t As Integer = 1 To Math.Max(1, SchemaTurni.RowCount)
            cTurni.Items.Add(t.ToString)
        Next
        cTurni.SelectedIndex = 0
        cLingua.SelectedIndex = 0
        cAudio.SelectedIndex = 0
        CodCand.Text = ""
        inicog.Text = ""
        ' The title doubles as the mode. Only "Modifica" preloads code, surname and turn from the
        ' current booked row; "Sostituzione" opens empty for the new candidate.
        If titolo <> " Prenota Nuovo Candidato " AndAlso EleCandidati.CurrentRow IsNot Nothing Then
            Dim r As Integer = EleCandidati.CurrentRow.Index
            If titolo = " Modifica Prenotazione Candidato " Then
                CodCand.Text = EleCandidati("protocollo", r).Value.ToString
                inicog.Text = EleCandidati("cognome", r).Value.ToString
                cTurni.SelectedItem = EleCandidati("turno", r).Value.ToString
            End If
        End If
        GroupCandidato.BringToFront()
        GroupCandidato.Visible = True
        ' The detail is disabled while the panel is open, and Enter triggers btmconf.
        Dettaglio.Enabled = False
        AcceptButton = btmconf
        CodCand.Focus()
    End Sub

    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click
        apriCandidato(" Prenota Nuovo Candidato ")
    End Sub

    Private Sub btmedit_Click(sender As Object, e As EventArgs) Handles btmedit.Click
        If EleCandidati.CurrentRow Is Nothing Then Exit Sub
        apriCandidato(" Modifica Prenotazione Candidato ")
    End Sub

    Private Sub SostCand_Click(sender As Object, e As EventArgs) Handles SostCand.Click
        If EleCandidati.CurrentRow Is Nothing Then Exit Sub
        apriCandidato(" Sostituzione Candidato Prenotato ")
    End Sub

    Private Async Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If EleCandidati.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Eliminare dalla prenotazione il candidato " & EleCandidati("cognome", EleCandidati.CurrentRow.Index).Value.ToString & " ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' The detail is reloaded only after the portal accepted the deletion, so the grid then
        ' shows the portal's own list.
        If Await prenotacandidato(urlPrenotazione("SelectCandidato_deleteElementCandidato.action"), "DEL") Then Await caricadettagliosessioneAsync()
    End Sub

    Private Async Sub BtnAggiornaDett_Click(sender As Object, e As EventArgs) Handles BtnAggiornaDett.Click
        Await caricadettagliosessioneAsync()
    End Sub

    Private Sub CodCand_MouseClick(sender As Object, e As MouseEventArgs) Handles CodCand.MouseClick, inicog.MouseClick
        ' Shared by both text boxes. sender is typed Object, so SelectAll is resolved at run time
        ' on whichever box was clicked.
        sender.SelectAll()
    End Sub

    Private Sub picOpNP_Click(sender As Object, e As EventArgs) Handles picOpNP.Click
        cNascNonPren.Checked = Not cNascNonPren.Checked
    End Sub

    Private Sub PicOpPR_Click(sender As Object, e As EventArgs) Handles PicOpPR.Click
        cVediPropri.Checked = Not cVediPropri.Checked
    End Sub

    ' ---- prints ----
    Private righestampa As New List(Of String), righelista As New List(Of String)

    ''' <summary>Previews lines of text on docAllprenotati.</summary>
    Private Sub stampalista(titolo As String, righe As IEnumerable(Of String))
        ' A title line and a blank line precede the rows. Printing consumes righestampa, not
        ' righelista, so the same text can be printed again from the preview.
        righelista = New List(Of String) From {titolo, ""}
        righelista.AddRange(righe)
        anteprima.Document = docAllprenotati
        anteprima.WindowState = FormWindowState.Maximized
        anteprima.ShowDialog()
    End Sub

    ' Each print of the list (the preview, then its print button) starts from its first line.
    Private Sub docAllprenotati_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles docAllprenotati.BeginPrint
        righestampa = New List(Of String)(righelista)
    End Sub

    Private Sub docAllprenotati_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles docAllprenotati.PrintPage
        Using f As New Font("Times New Roman", 10)
            ' Lines are drawn from y = 40, 18 units apart, and each drawn line is removed. With
            ' MarginBounds.Bottom = 1000, a page takes 54 lines (y = 40 up to 994).
            Dim y As Single = 40
            While righestampa.Count > 0 AndAlso y < e.MarginBounds.Bottom
                e.Graphics.DrawString(righestampa(0), f, Brushes.Black, 30, y)
                righestampa.RemoveAt(0)
                y += 18
            End While
        End Using
        ' Another page is requested while lines remain, and each page starts again at y = 40.
        e.HasMorePages = righestampa.Count > 0
    End Sub

    Private Function righegriglia(g As DataGridView) As IEnumerable(Of String)
        ' Each row becomes one line of its visible cells joined by two spaces, skipping the
        ' new-row placeholder. A Nothing value prints as empty.
        Return g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("  ", r.Cells.Cast(Of DataGridViewCell).Where(Function(c) c.Visible).Select(Function(c) If(c.Value, "").ToString)))
    End Function

    Private Sub BtnStampa_Click(sender As Object, e As EventArgs) Handles BtnStampa.Click
        stampalista("PRENOTAZIONE SEDUTA DEL " & lDataEsame.Text & " - AULA " & lAula.Text & " - " & lOra.Text, righegriglia(EleCandidati))
    End Sub

    Private Sub BtnPrenAut_Click(sender As Object, e As EventArgs) Handles BtnPrenAut.Click
        ' documHttp must still hold a detail page. Once another portal reply has replaced it, the
        ' table is missing and nothing is printed.
        If documHttp.GetElementbyId("listPrenotazioneCandidatoEP") Is Nothing Then Exit Sub
        ' Only the cell values are printed, two spaces apart; the header names are not.
        stampalista("ELENCO COMPLETO PRENOTATI SEDUTA DEL " & lDataEsame.Text, righe("listPrenotazioneCandidatoEP").Select(Function(d) String.Join("  ", d.Values)))
    End Sub

    ' ---- candidates' exam situation (gbSituazione) ----
    Private situazione As New DataTable

    Private Sub btnSituaCand_Click(sender As Object, e As EventArgs) Handles btnSituaCand.Click
        gbSituazione.BringToFront()
        gbSituazione.Visible = True
        Button6_Click(btnPosiziona, EventArgs.Empty)
    End Sub

    Private Sub btnSitback_Click(sender As Object, e As EventArgs) Handles btnSitback.Click
        gbSituazione.Visible = False
        ' Clearing AcceptButton stops Enter from triggering the confirm button set by
        ' apriCandidato.
        AcceptButton = Nothing
        [base].Enabled = True
    End Sub

    Private Sub cmbTipoConsCan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTipoConsCan.SelectedIndexChanged
        ' C.Q.C. candidates are booked only for theory.
        If cmbTipoConsCan.SelectedIndex = 1 Then cmbTipesCan.SelectedIndex = 0
        ' While the panel is shown, a change reloads it at once.
        If gbSituazione.Visible Then Button6_Click(btnPosiziona, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The school's candidates with a request (statino, or CQC protocol) not yet booked ("D") or
    ''' booked in a session of the chosen type ("P"), totalled by licence category.
    ''' </summary>
    Private Sub btnSitcarica_Click(sender As Object, e As EventArgs) Handles btnSitcarica.Click, CARICAELENCOBUTTON.Click
        ' Index 1 of cmbStatoCan selects candidates already booked; any other index selects those
        ' not yet booked.
        Dim prenotati As Boolean = cmbStatoCan.SelectedIndex = 1
        Dim cqc As Boolean = cmbTipoConsCan.SelectedIndex = 1
        ' Only the two switches change the SQL text, and the school and type go in as parameters.
        ' For CQC the protocol replaces the statino's marchetta and no expiry is read. The LEFT
        ' JOIN keeps only bookings in sessions of the chosen type, so a candidate booked only in
        ' another type counts as not booked.
        Dim sql As String = "SELECT n.codautos, i.cogn, i.nom, IFNULL(n.patrich, '') AS categoria, " &
            If(cqc, "p.protocollo AS prot, NULL AS scad", "s.marchetta AS prot, s.datscad AS scad") & ", sd.desame, sd.fascia, sd.sede, e.turno " &
            "FROM iscritti i JOIN interno n ON n.iscritti_cod_ana = i.cod_ana " &
            If(cqc, "JOIN patentiCQC p ON p.iscritti_cod_ana = i.cod_ana ", "JOIN statini s ON s.iscritti_cod_ana = i.cod_ana ") &
            "LEFT JOIN esacand e ON e.iscritti_cod_ana = i.cod_ana AND e.sedute_idseduta IN (SELECT idseduta FROM sedute WHERE tipo = @tipo) " &
            "LEFT JOIN sedute sd ON sd.idseduta = e.sedute_idseduta WHERE n.codautos = @aut AND e.idesacand IS " & If(prenotati, "NOT NULL", "NULL") & " ORDER BY categoria, i.cogn"
        ' A fresh table is filled each time, so its columns always match the query just run.
        situazione = New DataTable
        Try
            Using cn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand(sql, cn)
                ' The type is C for CQC, otherwise the first letter of cmbTipesCan.
                cmd.Parameters.AddWithValue("@tipo", If(cqc, "C", cmbTipesCan.SelectedItem.ToString.Substring(0, 1)))
                cmd.Parameters.AddWithValue("@aut", cmbAutosCan.SelectedItem.ToString)
                cn.Open()
                Using r = cmd.ExecuteReader()
                    situazione.Load(r)
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il caricamento dei candidati :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Exit Sub
        End Try
        ' mostrato keeps dgvTipPatCan_SelectionChanged idle while rows are added, so the detail is
        ' not rebuilt once per category.
        mostrato = False
        dgvTipPatCan.Rows.Clear()
        ' One summary row per category with its row count. A candidate with several bookings of
        ' the type yields one row per booking, because the join repeats the candidate.
        For Each g In situazione.AsEnumerable.GroupBy(Function(r) r("categoria").ToString)
            dgvTipPatCan.Rows.Add(g.Key, "VEDI", labTipEsaCan.Text, g.Count)
        Next
        mostrato = True
        ' Called once directly so the detail matches the current category after the rebuild.
        dgvTipPatCan_SelectionChanged(dgvTipPatCan, EventArgs.Empty)
    End Sub

    Private Sub dgvTipPatCan_SelectionChanged(sender As Object, e As EventArgs) Handles dgvTipPatCan.SelectionChanged
        If Not mostrato Then Exit Sub
        dgvDettaglioCan.Rows.Clear()
        If dgvTipPatCan.CurrentRow Is Nothing Then Exit Sub
        ' Rows are matched on the category text, so candidates with no category (IFNULL gives '')
        ' form their own group.
        Dim cat As String = dgvTipPatCan("tipCanPat", dgvTipPatCan.CurrentRow.Index).Value.ToString
        For Each r In situazione.AsEnumerable.Where(Function(x) x("categoria").ToString = cat)
            ' Dates show as dd/MM/yyyy and stay empty when NULL; scad is always NULL for CQC.
            dgvDettaglioCan.Rows.Add(r("codautos"), If(IsDBNull(r("desame")), "", Format(r("desame"), "dd/MM/yyyy")), r("fascia").ToString, r("turno").ToString, r("sede").ToString,
                r("cogn"), r("nom"), r("prot"), If(IsDBNull(r("scad")), "", Format(r("scad"), "dd/MM/yyyy")))
        Next
    End Sub

    Private Sub dgvTipPatCan_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTipPatCan.CellContentClick
        If e.RowIndex >= 0 AndAlso dgvTipPatCan.Columns(e.ColumnIndex).Name = "esaCanLink" Then
            ' Clicking the VEDI link makes its row current and shows its detail even when the row
            ' was already current, when SelectionChanged would not fire.
            dgvTipPatCan.CurrentCell = dgvTipPatCan(e.ColumnIndex, e.RowIndex)
            dgvTipPatCan_SelectionChanged(sender, EventArgs.Empty)
        End If
    End Sub

    Private Sub btnStampaCand_Click(sender As Object, e As EventArgs) Handles btnStampaCand.Click
        stampalista("CANDIDATI " & labTipEsaCan.Text, righegriglia(dgvDettaglioCan))
    End Sub

    Private Sub btnStamaPatenti_Click(sender As Object, e As EventArgs) Handles btnStamaPatenti.Click
        stampalista("TOTALI PER CATEGORIA PATENTE " & labTipEsaCan.Text, righegriglia(dgvTipPatCan))
    End Sub

End Class
