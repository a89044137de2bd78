' Recovers past exam sessions from the portal at My.Settings.urlministero and stores them in
' MySQL, and shows recoveries already stored. The first handler walks date windows from the start
' of 2018 up to now. For each window it posts a search through InviatPostRequest and parses the
' page with HtmlAgilityPack into session ids held in cbelencosessioni. It then posts one detail
' request per id and fills the drecuperi grid with the candidate rows. Each window with rows
' becomes one esamivecchi record plus one recuperivecchi record per grid row, linked by the
' identity of the first insert, while the arresta flag is polled between steps so a long run can
' be stopped. The second handler shows the stored recuperi rows for the current database code and
' then opens the portal dialog with the selected school's credentials.
Imports HtmlAgilityPack
Imports MySql.Data.MySqlClient
Partial Public Class NAVIGATOREnew
    Inherits Form

    ''' <summary>
    ''' Runs the whole recovery in one click. documHttp, cosa and messag are form-level and reused
    ''' for every page parsed, so each parse resets cosa and messag first. A school must be selected
    ''' in cmbAutosCan, since its index picks the row of frmmenu.dAutoscuole that supplies the
    ''' office code.
    ''' </summary>
    Private Async Sub Button1_Click_4(sender As Object, e As EventArgs) Handles Button1.Click

        'recuperi vecchi
        drecuperi.BringToFront()
        Dim asql As String = ""
        ' One command object serves every window; its Connection is reassigned to the new
        ' connection opened for each window.
        Dim comme As New MySqlCommand

        Dim provider As String = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=aprotocolli;old guids=True"
        ' Start of the scan: the string literal is converted to a Date, and the loop runs until
        ' the window start passes the current time.
        Dim daltadat As Date = "01/01/2018"

        Dim esamtr As String = ""
        Dim listvalue As New List(Of String)
        ' Each pass covers one window. Example: the first pass asks for 01/01/2018 to 08/01/2018,
        ' then the start moves 8 days to 09/01/2018, so consecutive windows follow one another
        ' without sharing a day.
        Do While daltadat < Now
            ' The combo box serves as the list of session ids found in this window, so it is
            ' emptied before each search.
            cbelencosessioni.Items.Clear()
            Dim percorso As String = My.Settings.urlministero & "prenotazione/sessioneEsameAbilitazioneEP/Read_initActionVerbaliSvoltiConseguimento.action"
            listvalue.Clear()

            listvalue.Add("sessioneEsameAbilitazioneEPView.indicatoreTipoSessione=VSC")
            listvalue.Add("sessioneEsameAbilitazioneEPView.indicatoreComboUfficioProvinciale=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.codUfficioMCTCProfilo=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.codiceCategoriaAbilitazioneEsaminatore=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.progressivoAbilitazioneEsaminatore=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.theTipoProvaSessioneEsameAbilitazioneEP.codiceTipoProvaSedutaEsame=G")
            ' Concatenating the Date turns it into text using the current culture's date format.
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.dataVerbaleEsameAbilitazione=" & daltadat)
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPTo.dataVerbaleEsameAbilitazione=" & daltadat.AddDays(7))
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.indicatoreFasciaOrariaSessioneEsame=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.progressivoVerbaleEsameAbilitazione=")
            ' The office code comes from the pref column of the school row matching the
            ' cmbAutosCan selection.
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.theUfficioCompetenteMCTCAN.codUfficioMCTC=" & frmmenu.dAutoscuole("pref", cmbAutosCan.SelectedIndex).Value.ToString)
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.progressivoLocalitaEsameAbilitazione=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.theLocalitaEsameAbilitazioneEP.indicatoreStatoLocalitaEsameAbilitazione=&sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.theAbilitazioneEsaminatoreMCTCEP.codiceEsaminatore=")
            listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.theAbilitazioneEsaminatoreMCTCEP.descrizioneCognomeEsaminatore=")
            listvalue.Add("ssessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.annoVerbaleEsameAbilitazione=&action:ReadConseguimento_pagingConseguimento=Ricerca")

            ' Advancing here does not affect this request, because both date entries were already
            ' built from the old value.
            daltadat = daltadat.AddDays(8)
            ' An empty string from InviatPostRequest is treated as failure: the wait indicator is
            ' hidden and the whole scan ends, not only this window.
            Dim risultatored As String = Await InviatPostRequest(percorso, listvalue)


            If arresta Then Exit Sub
            If risultatored = "" Then
                attesa.Visible = False
                Exit Sub
            End If

            documHttp.LoadHtml(risultatored)
            cosa = ""
            messag = ""
            ' Descendants are visited in document order, so whichever comes first decides the
            ' outcome: an element with class messaggio or the listTable element. A page with
            ' neither leaves cosa empty, and the window yields no sessions.
            For Each sottoelem As HtmlNode In documHttp.DocumentNode.Descendants()
                If sottoelem.HasClass("messaggio") Then
                    messag = sottoelem.InnerText.Trim
                    ' An error page only skips collecting sessions; the window still goes through
                    ' the grid reset below.
                    cosa = "errore"
                    Exit For
                End If
                If sottoelem.Id = "listTable" Then
                    cosa = "ok"
                    Exit For
                End If
            Next
            If cosa = "ok" Then
                Dim tabel As HtmlNode = documHttp.GetElementbyId("listTable")
                Dim av As Integer = 0
                If arresta Then Exit Sub
                If Not IsNothing(tabel) Then
                    If arresta Then Exit Sub
                    ' These XPath expressions start with //, so they search the whole document for
                    ' the table, not just the tabel node. The header cells are then indexed by
                    ' position to name each data cell.
                    Dim colonne As HtmlNodeCollection = tabel.SelectNodes("//table[@id='listTable']//th")
                    Dim tbody As HtmlNode = tabel.SelectSingleNode("//table[@id='listTable']//tbody")
                    For Each row As HtmlNode In tbody.SelectNodes("tr")
                        If arresta Then Exit Sub
                        av = 0
                        ' av counts the cells of the row so that colonne(av) is the header of the
                        ' current cell, which relies on header cells and row cells lining up one
                        ' to one.
                        For Each iags As HtmlNode In row.SelectNodes("th|td")
                            If arresta Then Exit Sub

                            ' In the selection column, the value of the first input child is the
                            ' row's id, which the detail request sends back as selectRowId; the
                            ' rest of the row is not needed.
                            If colonne(av).InnerText.Trim.ToUpper = "SEL." Then
                                'con sel
                                esamtr = iags.ChildNodes("input").GetAttributeValue("value", "").ToString

                                cbelencosessioni.Items.Add(esamtr)
                                Exit For
                            End If
                            av = av + 1
                        Next
                    Next
                End If
            End If
            ' The grid is unbound and emptied so it holds only the candidates of the current
            ' window; rows are then added one by one.
            drecuperi.DataSource = Nothing
            drecuperi.RowCount = 0
            ' Declared inside the window loop, these start empty for each window and are
            ' overwritten by each session detail that is read.
            Dim veData, veTipo, vePat, veEsa, veAula, veSede As String
            veData = "" : veTipo = ""
            vePat = "" : veEsa = "" : veAula = "" : veSede = ""
            Dim idtriore As Integer = 0
            If cbelencosessioni.Items.Count > 0 Then
                ' One detail request per session id found in the window, in the order they were
                ' listed.
                For i As Integer = 0 To cbelencosessioni.Items.Count - 1

                    Dim percorsodettaglio As String = My.Settings.urlministero & "prenotazione/sessioneEsameAbilitazioneEP/ReadConseguimento_pagingConseguimento.action"
                    listvalue.Clear()

                    listvalue.Add("sessioneEsameAbilitazioneEPView.indicatoreTipoSessione=VSC")
                    listvalue.Add("sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEPFrom.selectRowId=" & cbelencosessioni.Items(i).ToString)
                    listvalue.Add("action:Select_viewDetailVerbale=Dettaglio")
                    ' The same empty-response rule as the search applies: the scan stops entirely.
                    risultatored = Await InviatPostRequest(percorsodettaglio, listvalue)

                    If arresta Then Exit Sub
                    If risultatored = "" Then
                        attesa.Visible = False
                        Exit Sub
                    End If
                    documHttp.LoadHtml(risultatored)
                    cosa = ""
                    messag = ""
                    For Each sottoelem As HtmlNode In documHttp.DocumentNode.Descendants()
                        If sottoelem.HasClass("messaggio") Then
                            messag = sottoelem.InnerText.Trim
                            cosa = "errore"
                            Exit For
                        End If
                        ' The detail page is recognised by its candidates table; the session
                        ' header fields are then read by their element ids.
                        If sottoelem.Id = "listSedutaEsameAbilitazioneEP" Then
                            cosa = "ok"
                            Exit For
                        End If
                    Next
                    If cosa = "ok" Then
                        Dim tabel As HtmlNode = documHttp.GetElementbyId("listSedutaEsameAbilitazioneEP")
                        Dim av As Integer = 0

                        If arresta Then Exit Sub
                        If Not IsNothing(tabel) Then
                            If arresta Then Exit Sub
                            ' The session date is kept as text here and parsed only when the
                            ' insert is built.
                            veData = documHttp.GetElementbyId("DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_dataVerbaleEsameAbilitazione").GetAttributeValue("value", "")
                            ' Only the first character of the test type description is kept, and
                            ' it decides which of the following fields are read. The description
                            ' must be non-empty for Substring to succeed.
                            veTipo = documHttp.GetElementbyId("DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_theTipoProvaSessioneEsameAbilitazioneEP_descrizioneTipoProva").GetAttributeValue("value", "").Substring(0, 1)
                            If veTipo = "G" Then
                                ' The examiner description loses its first five characters, then
                                ' runs of spaces are shrunk. Replacing four spaces, then three,
                                ' then two twice turns "A    B" into "A B", and five spaces also
                                ' end as one.
                                veEsa = documHttp.GetElementbyId("DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_theAbilitazioneEsaminatoreMCTCEP_descrizioneCompletaEsaminatore").GetAttributeValue("value", "").Substring(5).Replace("    ", " ").Replace("   ", " ").Replace("  ", " ").Replace("  ", " ").Trim
                            End If
                            ' Only the first character of the time slot description is kept; it is
                            ' later written to the fascia column.
                            veAula = documHttp.GetElementbyId("DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_theTipoProvaSessioneEsameAbilitazioneEP_descrizioneCompletaFasciaOrariaSessioneEsame").GetAttributeValue("value", "").Substring(0, 1)
                            If veTipo = "Q" Then
                                ' Read only for type Q; for other types vePat keeps whatever value
                                ' it already had in this window. It is later written to the aula
                                ' column.
                                vePat = documHttp.GetElementbyId("DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_progressivoAula").GetAttributeValue("value", "")
                            End If

                            veSede = documHttp.GetElementbyId("DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_theLocalitaEsameAbilitazioneEP_descrizioneCompletaLocalitaEsame").GetAttributeValue("value", "")
                            Dim colonne As HtmlNodeCollection = tabel.SelectNodes("//table[@id='listSedutaEsameAbilitazioneEP']//th")
                            Dim tbody As HtmlNode = tabel.SelectSingleNode("//table[@id='listSedutaEsameAbilitazioneEP']//tbody")
                            Dim veprot, vepatente, veescr As String

                            ' Cells are scanned left to right, so the protocol column must come
                            ' before the licence and attendance columns. Those two are captured
                            ' only once veprot is set in the same row.
                            For Each row As HtmlNode In tbody.SelectNodes("tr")
                                If arresta Then Exit Sub
                                av = 0
                                veprot = "" : vepatente = "" : veescr = ""
                                For Each iags As HtmlNode In row.SelectNodes("th|td")
                                    If arresta Then Exit Sub
                                    If colonne(av).InnerText.Trim.ToUpper = "MARCA OPERATIVA" Then
                                        If iags.InnerText <> "" Then
                                            veprot = iags.InnerText.Trim
                                        End If
                                    End If
                                    If veprot <> "" Then
                                        If colonne(av).InnerText.Trim.ToUpper = "ABILITAZIONE" Then
                                            vepatente = iags.InnerText.Trim
                                        End If
                                        If colonne(av).InnerText.Trim.ToUpper = "DESC. STATO PRES." Then
                                            ' Only the first character of the attendance state is
                                            ' kept, and an empty cell gives an empty value.
                                            veescr = Strings.Left(iags.InnerText, 1)
                                        End If
                                    End If
                                    av = av + 1
                                Next
                                ' Rows with no protocol are dropped. Each kept row becomes a grid
                                ' row, and rows from every session of the window accumulate in the
                                ' same grid.
                                If veprot <> "" Then
                                    drecuperi.Rows.Add()
                                    drecuperi("veProtocollo", drecuperi.RowCount - 1).Value = veprot
                                    drecuperi("vePat", drecuperi.RowCount - 1).Value = vepatente
                                    drecuperi("veEsito", drecuperi.RowCount - 1).Value = veescr
                                End If

                            Next
                        End If
                    End If
                Next
            End If
            Dim idrestituito As Integer

            ' Nothing is written for a window that produced no rows.
            If drecuperi.RowCount > 0 Then
                Try

                    ' A new connection is opened per window, and Using closes it even when an
                    ' insert fails.
                    Using conn As New MySqlConnection(provider)

                        conn.Open()

                        comme.Connection = conn
                        idrestituito = 0
                        Try

                            ' The parameters are added in the same order as the listed columns.
                            asql = "insert into esamivecchi (db,dataes,tipo,esaminatore,fascia, aula,sede) VALUES (?,?,?,?,?,?,?)"
                            comme.CommandText = asql
                            comme.Parameters.Clear()
                            comme.Parameters.Add("@db", MySqlDbType.VarString)
                            comme.Parameters.Add("@dataes", MySqlDbType.Date)
                            comme.Parameters.Add("@tipo", MySqlDbType.VarString)
                            comme.Parameters.Add("@esaminatore", MySqlDbType.VarString)
                            comme.Parameters.Add("@fascia", MySqlDbType.VarString)
                            comme.Parameters.Add("@aula", MySqlDbType.VarString)
                            comme.Parameters.Add("@sede", MySqlDbType.VarString)

                            ' The database name stored is db followed by the trimmed code in
                            ' frmmenu.codseri, the same form used for nomdb below and for the
                            ' filter in the second handler.
                            comme.Parameters("@db").Value = "db" & frmmenu.codseri.Text.Trim
                            If veData <> "" Then
                                ' CDate parses the text with the current culture, and Format
                                ' rewrites it as yyyy-MM-dd; an empty date stores NULL.
                                comme.Parameters("@dataes").Value = Format(CDate(veData), "yyyy-MM-dd")
                            Else
                                comme.Parameters("@dataes").Value = DBNull.Value
                            End If
                            comme.Parameters("@tipo").Value = veTipo
                            comme.Parameters("@esaminatore").Value = veEsa
                            comme.Parameters("@fascia").Value = veAula
                            comme.Parameters("@aula").Value = vePat
                            comme.Parameters("@sede").Value = veSede

                            comme.ExecuteNonQuery()
                            comme.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            Dim readerguida2 = comme.ExecuteScalar
                            ' The scalar result is turned into text and then converted implicitly
                            ' to Integer.
                            idrestituito = readerguida2.ToString

                            ' Each grid row becomes one recuperivecchi record linked to that id.
                            ' The parameters are rebuilt on every pass, because the command was
                            ' last used for the identity query.
                            For i As Integer = 0 To drecuperi.RowCount - 1

                                asql = "Insert into recuperivecchi (esamivecchi_idsed,nomdb,autos,protocollo, patente, esito) VALUES (?,?,?,?,?,?)"
                                comme.CommandText = asql
                                comme.Parameters.Clear()
                                comme.Parameters.Add("@esamivecchi_idsed", MySqlDbType.Int32)
                                comme.Parameters.Add("@nomdb", MySqlDbType.VarString)
                                comme.Parameters.Add("@autos", MySqlDbType.VarString)
                                comme.Parameters.Add("@protocollo", MySqlDbType.VarString)
                                comme.Parameters.Add("@patente", MySqlDbType.VarString)
                                comme.Parameters.Add("@esito", MySqlDbType.VarString)




                                comme.Parameters("@esamivecchi_idsed").Value = idrestituito
                                comme.Parameters("@nomdb").Value = "db" & frmmenu.codseri.Text.Trim
                                ' The school stored is the selected item of cmbAutosCan, the same
                                ' selection that chose the office code for the search.
                                comme.Parameters("@autos").Value = cmbAutosCan.SelectedItem
                                comme.Parameters("@protocollo").Value = drecuperi("veProtocollo", i).Value.ToString
                                comme.Parameters("@patente").Value = drecuperi("vePat", i).Value.ToString
                                comme.Parameters("@esito").Value = drecuperi("veEsito", i).Value.ToString
                                comme.ExecuteNonQuery()

                            Next
                        Catch exee As Exception
                            ' An error shows a message and skips the remaining inserts of this
                            ' window. Records already written stay, and the loop moves on to the
                            ' next window.
                            MsgBox("Errore" & exee.Message)
                        End Try
                    End Using
                Catch ee As Exception
                    ' Catches failures in opening the connection; the scan still continues with
                    ' the next window.
                    MsgBox("Errore" & ee.Message)
                End Try
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Shows the recuperi rows stored for the current database code, then opens the portal dialog
    ''' for the school chosen in codautos.
    ''' </summary>
    Private Async Sub Button3_Click_3(sender As Object, e As EventArgs) Handles Button3.Click
        drecuperi.BringToFront()
        drecuperi.Visible = True
        'carica i vecchi
        Dim datat As New DataTable
        Dim provider As String = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=aprotocolli;old guids=True"


        ' commgeca is a form-level command that is replaced with a new one on each click.
        commgeca = New MySqlCommand


        Try

            Using conn As New MySqlConnection(provider)

                conn.Open()

                commgeca.Connection = conn

                Try
                    Dim sql As String
                    sql = "select * from recuperi where nomdb = @nomdb"
                    commgeca.CommandText = sql
                    commgeca.Parameters.Clear()
                    ' The filter uses the same db-prefixed code that the recovery inserts store.
                    commgeca.Parameters.AddWithValue("@nomdb", "db" & frmmenu.codseri.Text.Trim)
                    Using readerguida = commgeca.ExecuteReader()


                        ' Load copies every row, so the reader can be closed before the grid is
                        ' bound.
                        datat.Load(readerguida)
                    End Using
                    ' Binding happens only when the query succeeds; on error the grid keeps
                    ' whatever it showed before.
                    drecuperi.DataSource = datat
                Catch exee As Exception
                    MsgBox("Errore" & exee.Message)
                End Try
            End Using
        Catch ee As Exception
            MsgBox("Errore" & ee.Message)
        End Try
        datat.Dispose()
        Dim lapag As String = My.Settings.urlministero & "RichiestaPatenti"
        Dim apri As New connessioneportalenew
        ' The credentials come from the usport, pasportdec and pinportdec columns of the school
        ' row at the codautos index, so a school must be selected there.
        apri.userp.Text = frmmenu.dAutoscuole("usport", codautos.SelectedIndex).Value.ToString
        apri.passp.Text = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex).Value.ToString
        apri.pinp.Text = frmmenu.dAutoscuole("pinportdec", codautos.SelectedIndex).Value.ToString
        apri.linkdestinazione.Text = lapag
        ' The dialog receives the target page and the RECUPERAVECCHI action in its text fields.
        ' ShowDialog waits until the dialog closes, and DATO is read afterwards.
        apri.azione.Text = "RECUPERAVECCHI"
        apri.ShowDialog(Me)
        Dim doc1 As String = apri.DATO


    End Sub


End Class
