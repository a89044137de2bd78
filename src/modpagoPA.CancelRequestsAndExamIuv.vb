' Cancels and creates pagoPA payment requests against the service at My.Settings.urlpagopa, and
' reports outcomes through the msgeca dialog. Each function first renews the bearer token in
' pagoToken with generatokenpagopa when its expiry in scadtoken, indexed by nposaut, has passed.
' JSON replies that contain "ESITO" are turned into an XmlDocument under a "root" element, so the
' first "codice" and "descrizione" elements can be read by tag name. Cancellation searches the
' request by id and sends the cancel PUT only when the state is not PAGATA. Creation posts one
' item, then searches by the returned cart id to get the request id shown on the caller's forms.
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Net
Imports System.Text
Imports System.Xml
Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient

Partial Module modpagoPA

    ''' <summary>
    ''' Completes with an empty string, except when token renewal returns "KO": the jump to uscita
    ''' leaves without a Return, so the task result is Nothing. On success it clears cmIdRich and
    ''' cmpagopa on fmchiamante, which is late bound, so those controls have to exist on whatever
    ''' form is passed.
    ''' </summary>
    Public Async Function eliminapagopaCM(strIdRich As String, nposaut As Integer, fmchiamante As Object) As Task(Of String)
        ' Date.Compare below zero means the stored expiry is earlier than now; a token that is
        ' still valid is reused as it is.
        If Date.Compare(scadtoken(nposaut), Now) < 0 Then
            Dim esitotoken As String = Await generatokenpagopa(nposaut)
            If esitotoken = "KO" Then
                GoTo uscita
            End If
        End If
        Dim json As New JsonPost()
        Dim strresp As String = ""
        Dim stresito As String = ""
        Try
            json = New JsonPost(My.Settings.urlpagopa)
            ' This first call only looks the request up, so its state can be checked before
            ' anything is cancelled.
            strresp = json.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idRichiesta=" + strIdRich, pagoToken(nposaut))
        Catch ex As Exception
            stresito = "Errore durante l'invio della richiesta :" + ex.Message
        End Try
        json.Dispose()
        ' stresito doubles as the error flag: any non-empty value skips the remaining steps and
        ' ends in the dialog at the bottom.
        If stresito = "" Then
            If strresp = "" Then
                Return ""
                GoTo uscita
            End If
            ' InStr returns a 1-based position, so any non-zero value counts as True, and ToUpper
            ' makes the match case-insensitive. A reply without "ESITO" anywhere falls through
            ' with no message and nothing cancelled.
            If InStr(strresp.ToUpper, "ESITO") Then
                Dim xmlresp As System.Xml.XmlDocument = JsonConvert.DeserializeXmlNode(strresp, "root")
                ' Only the first "codice" element is read. If the reply has none, Item(0) is
                ' Nothing and the InnerText access throws, and this line is outside the Try.
                If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    stresito = "La richiesta non è andata a buon fine." + vbLf + "'" + xmlresp.GetElementsByTagName("descrizione").Item(0).InnerText + "'"
                End If
                If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    Dim stato As String = ""
                    ' The state is read only when both "risultato" and "statoRichiesta" are
                    ' present. Otherwise stato stays empty and the request is treated as
                    ' cancellable.
                    If xmlresp.GetElementsByTagName("risultato").Count > 0 AndAlso xmlresp.GetElementsByTagName("statoRichiesta").Count > 0 Then
                        stato = xmlresp.GetElementsByTagName("statoRichiesta").Item(0).InnerText
                    End If
                    ' A paid request is left alone and reported. Any other state, including an
                    ' empty one, goes on to cancellation.
                    If stato = "PAGATA" Then
                        stresito = "Attenzione, la richiesta con Identificativo " + strIdRich + " risulta con stato 'PAGATA' e per tanto non verrà cancellata fino a quando non verrà bruciata."
                    Else
                        strresp = ""
                        Try
                            json = New JsonPost(My.Settings.urlpagopa)
                            ' The cancel is a PUT with the id in the path, sent through a new
                            ' JsonPost because the previous one was disposed above.
                            strresp = json.putDatapagopa("pagamenti/sh/v1/cassetto/cancellarichiesta/" + strIdRich, pagoToken(nposaut))
                        Catch ex As Exception
                            stresito = "Errore durante l'invio della richiesta :" + ex.Message
                        End Try
                        json.Dispose()
                        If stresito = "" Then
                            If strresp = "" Then
                                Return ""
                                GoTo uscita
                            End If
                            ' Unlike the search, a cancel reply without "ESITO" is not an error:
                            ' stresito stays empty and the caller's fields are cleared below.
                            If InStr(strresp.ToUpper, "ESITO") Then
                                xmlresp = JsonConvert.DeserializeXmlNode(strresp, "root")
                                ' Here the Count check guards Item(0), so a reply without "codice"
                                ' counts as success.
                                If xmlresp.GetElementsByTagName("codice").Count > 0 AndAlso xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                                    stresito = "La richiesta non è andata a buon fine." + vbLf + "'" + xmlresp.GetElementsByTagName("descrizione").Item(0).InnerText + "'"
                                End If
                            End If
                            ' The caller's fields are cleared only when no error or warning was
                            ' recorded, so they still show the id whenever the cancel did not
                            ' succeed.
                            If stresito = "" Then
                                fmchiamante.cmIdRich.Text = ""
                                fmchiamante.cmpagopa.Text = ""
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' The PAGATA warning and every error end up in this one modal dialog; the function still
        ' returns an empty string afterwards.
        If stresito <> "" Then
            msgeca.avviso.Text = stresito
            msgeca.ShowDialog()
        End If
        Return ""
uscita:
    End Function

    ''' <summary>
    ''' Deletes a candidate's pagoPA request from the enrolment forms: the same search and
    ''' cancellation as eliminapagopaCM, then clears the caller's request id, idRichPA (tipo "0") or
    ''' IdRichpaes (tipo "21"). A paid request is not cancelled.
    ''' </summary>
    Public Async Function eliminapagopaPRA(strIdRich As String, nposaut As Integer, fmchiamante As Object, tipo As String) As Task(Of String)
        If Date.Compare(scadtoken(nposaut), Now) < 0 Then
            ' Token failure returns an empty string here, whereas eliminapagopaCM ends with
            ' Nothing.
            If Await generatokenpagopa(nposaut) = "KO" Then Return ""
        End If
        Dim stresito As String = ""
        ' One Try covers both requests and the parsing. A missing element is reported with the
        ' same "Errore durante l'invio della richiesta" prefix as a network error.
        Try
            ' The Using disposes the client on every path, including the early Return below. The
            ' same instance serves both the search and the cancel.
            Using json As New JsonPost(My.Settings.urlpagopa)
                Dim strresp As String = json.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idRichiesta=" + strIdRich, pagoToken(nposaut))
                ' A search reply without "ESITO" ends quietly, with no dialog.
                If InStr(strresp.ToUpper, "ESITO") = 0 Then Return ""
                Dim xmlresp As System.Xml.XmlDocument = JsonConvert.DeserializeXmlNode(strresp, "root")
                If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    stresito = "La richiesta non è andata a buon fine." + vbLf + "'" + xmlresp.GetElementsByTagName("descrizione").Item(0).InnerText + "'"
                ElseIf xmlresp.GetElementsByTagName("statoRichiesta").Count > 0 AndAlso xmlresp.GetElementsByTagName("statoRichiesta").Item(0).InnerText = "PAGATA" Then
                    stresito = "Attenzione, la richiesta con Identificativo " + strIdRich + " risulta con stato 'PAGATA' e per tanto non verrà cancellata fino a quando non verrà bruciata."
                Else
                    strresp = json.putDatapagopa("pagamenti/sh/v1/cassetto/cancellarichiesta/" + strIdRich, pagoToken(nposaut))
                    ' xmlresp is replaced only when the cancel reply has "ESITO". The next test
                    ' repeats the InStr check, so the old search document is never read for the
                    ' cancel outcome.
                    If InStr(strresp.ToUpper, "ESITO") Then xmlresp = JsonConvert.DeserializeXmlNode(strresp, "root")
                    If InStr(strresp.ToUpper, "ESITO") AndAlso xmlresp.GetElementsByTagName("codice").Count > 0 AndAlso xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                        stresito = "La richiesta non è andata a buon fine." + vbLf + "'" + xmlresp.GetElementsByTagName("descrizione").Item(0).InnerText + "'"
                    ElseIf strresp <> "" Then
                        ' Any tipo other than "21" clears idRichPA.
                        If tipo = "21" Then fmchiamante.IdRichpaes.Text = "" Else fmchiamante.idRichPA.Text = ""
                    End If
                End If
            End Using
        Catch ex As Exception
            stresito = "Errore durante l'invio della richiesta :" + ex.Message
        End Try
        If stresito <> "" Then
            msgeca.avviso.Text = stresito
            msgeca.ShowDialog()
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Creates one spontaneous payment request and returns "OK" only when both the insert and the
    ''' follow-up search succeed. "KO" means token renewal failed. An empty string covers service
    ''' errors and empty replies. The jumps to Uscita after data or validation errors end with
    ''' Nothing. When abbman is "S", the payer is read from the candidate registry and attached, and
    ''' the request id is also written to preGuida.idRichPAES.
    ''' </summary>
    Public Async Function genereIUVESAMEAsyncPR(nrigo As Integer, causalePagamento As String, codiceTipoPratica As String, nposAut As Integer, abbman As String, strTariffario As String) As Task(Of String)
        If Date.Compare(scadtoken(nposAut), Now) < 0 Then
            Dim esitotoken As String = Await generatokenpagopa(nposAut)
            If esitotoken = "KO" Then
                Return "KO"
                GoTo Uscita
            End If
        End If

        Dim stmessaggio As String = ""
        Dim json As New JsonPost()
        ' The item describes a single practice with every flag set to "N". Only the reason,
        ' practice type, tariff type and automatic-binding flag vary between calls.
        Dim listdati As New classIUV.ListaItem()
        listdati.causalePagamento = causalePagamento
        listdati.codiceTipoPraticaMctc = codiceTipoPratica
        listdati.flagAggregato = "N"
        listdati.codiceTipoTariffario = strTariffario
        listdati.flagCumulativo = "N"
        listdati.flagEsenzione = "N"
        listdati.flagUrgenza = "N"
        listdati.numeroPratiche = "1"
        listdati.flagAbbinamentoAutomatico = abbman
        Dim cognome As String = ""
        Dim nome As String = ""
        Dim sesso As String = ""
        Dim compnas As String = ""
        Dim statoesnas As String = ""
        Dim codcomnas As String = ""
        Dim cinaz As String = ""
        Dim provnas As String = "", codprovnas As String = ""
        Dim localeestera As String = ""
        Dim strsql As String = ""
        Dim codfis As String = ""
        Dim datanc As Date
        Dim amultimap As Object = Nothing
        ' Payer data is gathered and validated only for "S"; any other abbman goes straight to the
        ' request, with no pagatore.
        If abbman = "S" Then
            Dim cmd As New MySqlCommand
            Dim dt As New DataTable
            Try
                Using MySqlCon2 As New MySqlConnection(strMySqlConn)
                    MySqlCon2.Open()
                    cmd.Connection = MySqlCon2
                    ' CreateCommand returns a new command already bound to MySqlCon2, so this
                    ' command, not the one created above, runs the query.
                    cmd = MySqlCon2.CreateCommand()
                    Try
                        strsql = "select cogn,nom,datan,cittan,provn,cittae,statoesteso,sess,codfis,topo,indi,nciv,cittar,provr,capr from iscritti WHERE iscritti.cod_ana = @codana"
                        cmd.CommandText = strsql
                        ' The candidate key comes from the codcand column of row nrigo in the
                        ' preGuida.eleCandidati grid, so nrigo has to be a valid row index there.
                        cmd.Parameters.AddWithValue("@codana", preGuida.eleCandidati.Item("codcand", nrigo).Value.ToString)
                        Using myreadersql As MySqlDataReader = cmd.ExecuteReader()
                            dt.Load(myreadersql)
                        End Using
                        ' With no matching row, every field stays empty and datanc stays
                        ' Date.MinValue, so the validation below reports all of them.
                        If dt.Rows.Count > 0 Then
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("cogn").ToString) Then cognome = dt.Rows(0).Item("cogn").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("nom").ToString) Then nome = dt.Rows(0).Item("nom").ToString
                            ' The birth date passes through a dd/MM/yyyy string and CDate, which
                            ' parses it by the current culture.
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("datan").ToString) Then datanc = CDate(Format(dt.Rows(0).Item("datan"), "dd/MM/yyyy"))
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("cittan").ToString) Then cinaz = dt.Rows(0).Item("cittan").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("provn").ToString) Then provnas = dt.Rows(0).Item("provn").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("statoesteso").ToString) Then statoesnas = dt.Rows(0).Item("statoesteso").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("cittae").ToString) Then localeestera = dt.Rows(0).Item("cittae").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("sess").ToString) Then sesso = dt.Rows(0).Item("sess").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0).Item("codfis").ToString) Then codfis = dt.Rows(0).Item("codfis").ToString
                        End If
                        ' The province sigla is mapped to its codprov through the
                        ' frmmenu.Dprovince grid. With no match, codprovnas stays empty and the
                        ' city lookup below finds no row.
                        If provnas <> "" Then
                            For i As Integer = 0 To frmmenu.Dprovince.Rows.Count - 1
                                If frmmenu.Dprovince.Item("sigla", i).Value.ToString = provnas Then
                                    codprovnas = frmmenu.Dprovince.Item("codprov", i).Value.ToString
                                    Exit For
                                End If
                            Next
                        End If
                        ' The foreign state name is mapped to its sigla through frmmenu.Desteri.
                        ' When no foreign state is recorded, compnas gets the fixed code "III".
                        If statoesnas <> "" Then
                            For j As Integer = 0 To frmmenu.Desteri.Rows.Count - 1
                                If frmmenu.Desteri.Item("statoestero", j).Value.ToString = statoesnas Then
                                    compnas = frmmenu.Desteri.Item("sigla", j).Value.ToString
                                    Exit For
                                End If
                            Next
                        Else
                            compnas = "III"
                        End If
                    Catch ex As Exception
                        stmessaggio = "Errore durante il recupero dei dati anagrafici :" + vbLf + ex.Message
                    End Try
                End Using
            Catch ex As Exception
                ' The inner exception's message is shown when there is one; otherwise the outer
                ' one is shown.
                stmessaggio = "Errore Connessione Archivi :" + vbLf + If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message)
            End Try

            If stmessaggio <> "" Then
                msgeca.avviso.Text = stmessaggio
                msgeca.ShowDialog()
                ' Jumping to Uscita skips every Return, so the task completes with Nothing.
                GoTo Uscita
            End If
            ' The header is set here in advance and is discarded at the Else below when nothing is
            ' missing.
            stmessaggio = "I seguenti dati anagrafici risultano errati o mancanti :" + vbLf
            Dim stmanc As String = ""
            Dim nomanc As Boolean = False
            If Trim(cognome) = "" Then
                nomanc = True
                stmanc = "Cognome,"
            End If
            If Trim(nome) = "" Then
                stmanc = stmanc + "Nome,"
                nomanc = True
            End If
            If datanc = Date.MinValue Then
                stmanc = stmanc + "Data Nascita,"
                nomanc = True
            End If
            If sesso = "" Then
                stmanc = stmanc + "Sesso,"
                nomanc = True
            End If
            ' At least one birthplace field has to be present. The checks that follow accept only
            ' two shapes: an Italian city with a province and no foreign fields, or no city and no
            ' province with both a foreign state and a foreign locality.
            If cinaz = "" And provnas = "" And statoesnas = "" And Trim(localeestera) = "" Then
                stmanc = stmanc + "Localita o Stato Estero nascita,"
                nomanc = True
            End If
            If cinaz.Trim <> "" Then
                If provnas = "" Then
                    stmanc = stmanc + "Provincia nascita,"
                    nomanc = True
                End If
                If statoesnas <> "" Then
                    stmanc = stmanc + "Stato Estero nascita,"
                    nomanc = True
                End If
                If localeestera <> "" Then
                    stmanc = stmanc + "Localita Estera nascita,"
                    nomanc = True
                End If
            Else
                If provnas <> "" Then
                    stmanc = stmanc + "Provincia nascita,"
                    nomanc = True
                End If
                If statoesnas <> "" Then
                    If Trim(localeestera) = "" Then
                        stmanc = stmanc + "Localita Estera nascita,"
                        nomanc = True
                    End If
                Else
                    If Trim(localeestera) <> "" Then
                        stmanc = stmanc + "Stato Estero nascita,"
                        nomanc = True
                    End If
                End If
            End If
            ' Only the length is checked, so a tax code of 16 or more characters passes.
            If codfis.Length < 16 Then
                stmanc = stmanc + "Codice Fiscale,"
                nomanc = True
            End If
            If nomanc = True Then
                ' Substring drops the trailing comma. For example, a missing surname and sex give
                ' "Cognome,Sesso,", which becomes "Cognome,Sesso".
                stmessaggio = stmessaggio + stmanc.Substring(0, stmanc.Length - 1)
                msgeca.avviso.Text = stmessaggio
                msgeca.ShowDialog()
                GoTo Uscita
            Else
                stmessaggio = ""
            End If

            ' The OLE DB query uses positional ? markers, so the parameters have to be added in
            ' the order they appear: province code first, then city name. Their names are ignored.
            strsql = "Select codced from cittaecod where codprov = "
            Dim cdb0 As New OleDbCommand
            Using conncdb As New OleDbConnection(strconncitta)
                Try
                    conncdb.Open()
                    cdb0 = New OleDbCommand()
                    cdb0.Connection = conncdb
                    ' The city code is looked up only for Italian births. Foreign births leave
                    ' codcomnas empty and use the locality instead.
                    If provnas <> "" Then
                        cdb0.CommandText = strsql + "? and comune = ?"
                        cdb0.Parameters.AddWithValue("codprov", codprovnas)
                        cdb0.Parameters.AddWithValue("comune", cinaz.Trim)
                        Using rireads As OleDbDataReader = cdb0.ExecuteReader()
                            If rireads.HasRows Then
                                ' If several rows match, the last one read wins.
                                While rireads.Read()
                                    codcomnas = rireads.Item(0).ToString
                                End While
                                rireads.Close()
                            Else
                                ' A city with no match blocks the request, which keeps the
                                ' Substring below from running on an empty code.
                                stmessaggio = "Attenzione il 'Comune Nascita' non è presente in archivio con la provincia selezionata."
                            End If
                        End Using
                    End If
                Catch ex As Exception
                    stmessaggio = "Errore Ricerca Province : " + vbLf + ex.Message
                End Try
                cdb0.Dispose()
            End Using

            If stmessaggio <> "" Then
                msgeca.avviso.Text = stmessaggio
                msgeca.ShowDialog()
                GoTo Uscita
            Else
                stmessaggio = ""
            End If
            If provnas <> "" Then
                Dim pagatore As New classIUV.Pagatore()
                pagatore.cognome = cognome
                pagatore.nome = nome
                pagatore.flagSesso = sesso
                pagatore.dataNascita = Format(datanc, "yyyy-MM-dd")
                ' The city code sent is the three characters starting at zero-based index 4 of
                ' codced, so codced has to be at least seven characters long or Substring throws.
                ' For a seven-character code, these are its last three characters.
                pagatore.codiceComuneNascita = codcomnas.Substring(4, 3)
                pagatore.codiceProvinciaNascita = codprovnas
                pagatore.codiceStatoNascita = compnas
                pagatore.codiceFiscale = codfis
                pagatore.tipoPagatore = "F"
                pagatore.flagPagatoreOpEsterno = "S"
                amultimap = pagatore
            Else
                Dim pagatore As New classIUV.Pagatore()
                pagatore.cognome = cognome
                pagatore.nome = nome
                pagatore.flagSesso = sesso
                pagatore.dataNascita = Format(datanc, "yyyy-MM-dd")
                pagatore.localitaEsteraNascita = localeestera
                pagatore.codiceStatoNascita = compnas
                pagatore.codiceFiscale = codfis
                pagatore.tipoPagatore = "F"
                pagatore.flagPagatoreOpEsterno = "S"
                amultimap = pagatore
            End If

        End If

        Dim listari As New classIUV.Root()
        listari.listaItem = New List(Of classIUV.ListaItem) From {
            listdati
        }
        ' pagatore is attached only for "S"; otherwise the JSON carries the item list alone.
        If abbman = "S" Then listari.pagatore = amultimap
        Dim requestPost As New WebClient()
        Dim risposta As Byte()
        Dim responJson As String = ""
        Dim responData As String = ""
        Dim idCarr As String = ""
        Try
            requestPost.Headers("content-type") = "application/json"
            requestPost.Headers(HttpRequestHeader.Authorization) = "Bearer " + pagoToken(nposAut)
            Dim utf8 As Encoding = Encoding.UTF8
            ' The body is encoded as UTF-8. The same encoding decodes the
            ' response.
            Dim arrayByte As Byte() = utf8.GetBytes(JsonConvert.SerializeObject(listari, Newtonsoft.Json.Formatting.None))
            ' responJson holds the request text only until the reply overwrites it. If UploadData
            ' throws, stmessaggio is set, so this value is never read.
            responJson = utf8.GetString(arrayByte)
            ' UploadData sends the body synchronously as a POST to the spontaneous-insert endpoint
            ' and returns the raw reply bytes.
            risposta = requestPost.UploadData(My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/inserimentospontaneosync", "post", arrayByte)
            responJson = utf8.GetString(risposta)
        Catch ex As Exception
            stmessaggio = "Errore durante l'invio della richiesta :" + vbLf + ex.Message
        End Try
        requestPost.Dispose()
        If stmessaggio = "" Then
            ' An empty reply returns an empty string with no dialog.
            If responJson = "" Then
                Return ""
                GoTo Uscita
            End If
            If InStr(responJson.ToUpper, "ESITO") Then
                Dim xmlresp As System.Xml.XmlDocument = JsonConvert.DeserializeXmlNode(responJson, "root")
                If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    stmessaggio = "La richiesta di creazione IUV non è andata a buon fine :" + vbLf + xmlresp.GetElementsByTagName("descrizione").Item(0).InnerText
                End If
                If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    ' Only the cart id is read from the insert reply; the request id is obtained
                    ' through the search by cart below. The cart id is also shown in the
                    ' idcarrello field of the satispay form.
                    idCarr = xmlresp.GetElementsByTagName("idCarrello").Item(0).InnerText
                    satispay.idcarrello.Text = idCarr
                    Try
                        json = New JsonPost(My.Settings.urlpagopa)
                        responData = json.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" + idCarr, pagoToken(nposAut))
                    Catch ex As Exception
                        stmessaggio = "Errore durante l'invio della richiesta :" + ex.Message
                    End Try
                    json.Dispose()
                    If stmessaggio = "" Then
                        ' A search reply without "ESITO" sets no message, so the function returns
                        ' an empty string even though the cart id is already shown.
                        If InStr(responData.ToUpper, "ESITO") Then
                            xmlresp = JsonConvert.DeserializeXmlNode(responData, "root")
                            If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                                stmessaggio = "Si è verificato un errore durante la creazione della richiesta :" + vbLf + "'" +
                                    xmlresp.GetElementsByTagName("descrizione").Item(0).InnerText + "'"
                            End If
                            If xmlresp.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                                satispay.lIdRich.Text = xmlresp.GetElementsByTagName("idRichiesta").Item(0).InnerText
                                ' The combo entry joins the request id and the reason. For
                                ' example, id 123 with reason X gives "123- (X)".
                                satispay.cbEleTrib.Items.Add(xmlresp.GetElementsByTagName("idRichiesta").Item(0).InnerText + "- (" + causalePagamento + ")")
                                stmessaggio = "Creazione della Richiesta effettuata correttamente." + vbLf
                                ' With automatic binding, the practice type is added to
                                ' listPagati, the request id is copied to preGuida, and the
                                ' message also offers printing the payment notice.
                                If abbman = "S" Then
                                    satispay.listPagati.Items.Add(codiceTipoPratica)
                                    preGuida.idRichPAES.Text = xmlresp.GetElementsByTagName("idRichiesta").Item(0).InnerText
                                    stmessaggio = stmessaggio + "E' possibile effettuare la 'STAMPA AVVISO PAGAMENTO' da consegnare all'utente, oppure procedere al pagamento tramite il pulsante 'Paga con Satispay'."
                                Else
                                    stmessaggio = stmessaggio + "E' possibile procedere al pagamento tramite il pulsante 'Paga con Satispay'."
                                End If
                            End If
                        End If
                    End If
                End If
            Else
                ' Any non-empty reply without "ESITO" is shown raw after this text.
                stmessaggio = "Il sistema di pagamento ha restituito un messaggio inaspettato." + vbLf + responJson
            End If
        End If
        If stmessaggio = "" Then
            Return ""
        Else
            msgeca.BtmMsg.Visible = False
            msgeca.avviso.Text = stmessaggio
            msgeca.ShowDialog()
            ' Both success messages end with the pay-button text, and none of the error texts
            ' built here contain it, so its presence is the success test. Changing either wording
            ' changes what the function returns.
            If InStr(stmessaggio, "Paga con Satispay") Then
                Return "OK"
            Else
                Return ""
            End If
        End If
Uscita:
    End Function

End Module
