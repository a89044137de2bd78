' Stand-in for the tax agency's portal (Agenzia delle Entrate, "Fatture e Corrispettivi") that
' cassa (BtnSendRic_Click, btnSendAdE_Click, AggStato_Click) reaches through My.Settings.urlade:
' sign-on with tax code, password and PIN, choice of the working VAT number, the sending of a sale
' document or of its void (checked, numbered and answered with the outcome), search of the issued
' sale documents and the daily summary. Documents are kept in memory; a test adds them with the
' stub-only POST /ade/_stub/documenti (JSON {cf of the user, piva, numeroProgressivo, data dd/MM/yyyy,
' tipoOperazione V|A, ammontareComplessivo, aliquotaIva, annulli, contanti}), and names a user's own
' VAT number (the one "Me stesso" works on) with POST /ade/_stub/utenti (JSON {cf, piva}).
Imports Newtonsoft.Json.Linq

''' <summary>
''' Handle routes each request by the path after /ade/. The two _stub paths, the guest pages and the
''' login answer without a session; every other path answers 401 unless the JSESSIONID cookie names
''' a session made at login. A session is the array {tax code, VAT number}, with the VAT number
''' empty until the POST to scelta-utenza-lavoro sets it. Invia checks documents and Elenco lists
''' them by that VAT number. The daily summary (dettaglio) also needs the X-Token header that
''' tokenB2BCookie/get returned for the same session.
''' </summary>
Public Class AdeStub
    Implements IStubHandler

    Private ReadOnly documenti As New List(Of JObject)
    Private ReadOnly sessioni As New Dictionary(Of String, String())   ' cookie → {cf, piva}
    Private ReadOnly utenti As New Dictionary(Of String, String)   ' cf → own VAT number
    ' Progressive numbers of the documents sent: a series of this run and a counter.
    Private ReadOnly serie As String = New Random().Next(1000, 9999).ToString
    Private numero As Integer

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/ade/"
        End Get
    End Property

    Private Function Sessione(ctx As HttpListenerContext) As String()
        Dim c = ctx.Request.Cookies("JSESSIONID")
        SyncLock sessioni
            If c IsNot Nothing AndAlso sessioni.ContainsKey(c.Value) Then Return sessioni(c.Value)
        End SyncLock
        Return Nothing
    End Function

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        Dim q = ctx.Request.QueryString
        Dim s = Sessione(ctx)
        If path = "_stub/documenti" Then
            SyncLock documenti
                documenti.Add(JObject.Parse(Body(ctx)))
            End SyncLock
            Reply(ctx, "{""ok"":true}")
        ElseIf path = "_stub/utenti" Then
            Dim u = JObject.Parse(Body(ctx))
            SyncLock utenti
                utenti(u("cf").ToString) = u("piva").ToString
            End SyncLock
            Reply(ctx, "{""ok"":true}")
        ElseIf path = "portale/web/guest" OrElse path = "dp/api" Then
            Reply(ctx, "<html><body>ok</body></html>", "text/html")
        ElseIf path = "portale/home" Then
            Dim f = Web.HttpUtility.ParseQueryString(Body(ctx))
            ' Any non-empty tax code, password and PIN sign on here, whereas the real portal
            ' checks them against the user's account and refuses wrong ones.
            If f("_58_login") = "" OrElse f("_58_password") = "" OrElse f("_58_pin") = "" Then
                Reply(ctx, "<html><body><div class=""alert alert-error"">AUTENTICAZIONE FALLITA</div></body></html>", "text/html")
                Return
            End If
            Dim id = Guid.NewGuid.ToString("N")
            SyncLock sessioni
                sessioni(id) = {f("_58_login"), ""}
            End SyncLock
            ctx.Response.AppendCookie(New Cookie("JSESSIONID", id, "/"))
            Reply(ctx, "<html><body><div id=""utente"">" & f("_58_login") & "</div><script>Liferay.authToken = '" & id.Substring(0, 8) & "';</script></body></html>", "text/html")
        ElseIf s Is Nothing Then
            Reply(ctx, "{""error"":""non autenticato""}", "application/json", 401)
        ElseIf path = "portale/scelta-utenza-lavoro" AndAlso ctx.Request.HttpMethod = "GET" Then
            Reply(ctx, "<html><body><select id=""sceltapiva""><option value="""">--</option></select></body></html>", "text/html")
        ElseIf path = "portale/scelta-utenza-lavoro" Then
            Dim f = Web.HttpUtility.ParseQueryString(Body(ctx))
            ' "Me stesso" works on the user's own VAT number: the one named for him, or the one of
            ' his documents (field cf).
            Dim piva = If(f("sceltapiva"), If(f("sceltaincarico"), "").Replace("-FOL", ""))
            If piva = "" AndAlso f("tipoutenza") <> "" Then
                SyncLock utenti
                    utenti.TryGetValue(s(0), piva)
                End SyncLock
            End If
            If String.IsNullOrEmpty(piva) AndAlso f("tipoutenza") <> "" Then
                SyncLock documenti
                    piva = documenti.Where(Function(d) If(d("cf"), "").ToString = s(0)).Select(Function(d) d("piva").ToString).FirstOrDefault
                End SyncLock
            End If
            If String.IsNullOrEmpty(piva) Then
                Reply(ctx, "<html><body><div class=""alert alert-error"">Selezionare un incaricante valido</div></body></html>", "text/html")
                Return
            End If
            s(1) = piva
            Reply(ctx, "<html><body><p class=""piva_utenza_lavoro"">" & piva & "</p><p class=""cf_utenza_lavoro"">" & s(0) & "</p></body></html>", "text/html")
        ElseIf path.StartsWith("ser/api/fatture/v1/ul/me/adesione/stato") Then
            Reply(ctx, "{}")
        ElseIf path.StartsWith("ser/api/documenti/v1/doc/documenti") AndAlso ctx.Request.HttpMethod = "POST" Then
            Invia(ctx, s, JObject.Parse(Body(ctx)))
        ElseIf path.StartsWith("ser/api/documenti/v1/doc/documenti") Then
            Dim trovati = Elenco(s(1)).Where(Function(d)
                                                 If q("numeroProgressivo") IsNot Nothing Then Return d("numeroProgressivo").ToString = q("numeroProgressivo")
                                                 Dim dt = Data(d("data").ToString)
                                                 Return dt >= Data(q("dataDal"), "MM/dd/yyyy") AndAlso dt <= Data(q("dataInvioAl"), "MM/dd/yyyy")
                                             End Function).ToList
            Reply(ctx, New JObject(New JProperty("totalCount", trovati.Count), New JProperty("elencoRisultati", New JArray(trovati))).ToString)
        ElseIf path.StartsWith("cons/cons-services/sc/tokenB2BCookie/get") Then
            ctx.Response.AddHeader("x-token", "tk" & s(0))
            ctx.Response.AddHeader("x-b2bcookie", "ck" & s(0))
            Reply(ctx, "{}")
        ElseIf path.StartsWith("cons/cons-services/rs/corrispettivi/dc/dettaglio/") Then
            If ctx.Request.Headers("X-Token") <> "tk" & s(0) Then
                Reply(ctx, "{""error"":""token""}", "application/json", 403)
                Return
            End If
            Dim chiave = path.Substring(path.LastIndexOf("/"c) + 1)
            Dim giorno = Date.ParseExact(chiave.Substring(0, 8), "ddMMyyyy", Nothing)
            Dim docs = Elenco(chiave.Substring(10)).Where(Function(d) Data(d("data").ToString) = giorno).ToList
            If docs.Count = 0 Then
                Reply(ctx, "{""messaggio"":""documenti non trovati""}")
                Return
            End If
            Dim segno = Function(d As JObject) If(d("tipoOperazione").ToString = "A", -1D, 1D) * CDec(d("ammontareComplessivo"))
            ' A document's amounts by rate (or nature N1-N6): those of its accounting lines when it
            ' was sent here, else its whole amount at its rate.
            Dim quote = docs.SelectMany(Function(d) If(TryCast(d("elementiContabili"), JArray)?.Select(Function(r) Tuple.Create(d, r("aliquotaIVA").ToString, CDec(r("totale")))),
                                                       {Tuple.Create(d, CDec(If(d("aliquotaIva"), 22)).ToString(Globalization.CultureInfo.InvariantCulture), CDec(d("ammontareComplessivo")))}))
            Dim aliquote = quote.GroupBy(Function(x) x.Item2).Select(Function(g)
                Dim lordo = g.Where(Function(x) x.Item1("tipoOperazione").ToString = "V").Sum(Function(x) x.Item3)
                Dim annulli = g.Where(Function(x) x.Item1("tipoOperazione").ToString = "A").Sum(Function(x) x.Item3)
                Dim natura = If(g.Key.StartsWith("N"), g.Key, Nothing)
                Dim imponibile = If(natura Is Nothing, Math.Round(lordo / (1 + CDec(g.Key) / 100), 2), lordo)
                Return New JObject(New JProperty("aliquotaIva", If(natura Is Nothing, g.Key, "0")), New JProperty("imponibile", imponibile.ToString(Globalization.CultureInfo.InvariantCulture)),
                                   New JProperty("imposta", (lordo - imponibile).ToString(Globalization.CultureInfo.InvariantCulture)), New JProperty("resi", "0.00"), New JProperty("annulli", annulli.ToString(Globalization.CultureInfo.InvariantCulture)), New JProperty("natura", natura))
            End Function)
            Dim contanti = docs.Where(Function(d) If(d("contanti"), True).ToObject(Of Boolean)).Sum(segno)
            Dim totale = docs.Sum(segno)
            Reply(ctx, New JObject(New JProperty("piva", chiave.Substring(10)), New JProperty("il", giorno.ToString("dd/MM/yyyy")), New JProperty("listaAliquota", New JArray(aliquote)),
                New JProperty("pagatoContanti", contanti), New JProperty("pagatoElettronico", totale - contanti), New JProperty("numeroDocCommerciali", docs.Count),
                New JProperty("nonRiscossoCessione", 0), New JProperty("nonRiscossoPrestazione", 0), New JProperty("nonRiscossoFattura", 0), New JProperty("nonRiscossoOmaggio", 0),
                New JProperty("sconto", 0), New JProperty("scontoAPagare", 0), New JProperty("ammontareTicket", 0), New JProperty("numeroTicket", 0),
                New JProperty("disclaimer", False), New JProperty("disabilitato", False), New JProperty("profiloDownload", False)).ToString)
        Else
            Reply(ctx, "not found", "text/plain", 404)
        End If
    End Sub

    ''' <summary>
    ''' A sale document (tipoOperazione V) or the void (A) of one sent before (progressivoCollegato),
    ''' for the VAT number chosen in the session: checked, then kept and numbered. The answer is the
    ''' portal's outcome {esito, idtrx, progressivo, errori [{codice, descrizione}]}.
    ''' </summary>
    Private Sub Invia(ctx As HttpListenerContext, s As String(), d As JObject)
        Dim errori As New JArray
        Dim errore = Sub(codice As String, descrizione As String) errori.Add(New JObject(New JProperty("codice", codice), New JProperty("descrizione", descrizione)))
        Dim tipo = If(d("tipoOperazione"), "").ToString
        Dim righe = If(TryCast(d("elementiContabili"), JArray), New JArray)
        Dim totale = CDec(If(d("ammontareComplessivo"), 0))
        If s(1) = "" Then errore("DC001", "Nessuna partita IVA scelta per operare")
        If tipo <> "V" AndAlso tipo <> "A" Then errore("DC002", "Tipo operazione non valido: " & tipo)
        If righe.Count = 0 Then errore("DC003", "Il documento non contiene elementi contabili")
        For Each r In righe
            Dim descrizione = If(r("descrizioneProdotto"), "").ToString.Trim
            If descrizione = "" OrElse CDec(r("quantita")) <= 0 OrElse CDec(r("prezzoUnitario")) <= 0 Then
                errore("DC004", "Elemento contabile incompleto: " & descrizione)
            ElseIf Math.Round(CDec(r("quantita")) * CDec(r("prezzoUnitario")), 2) <> CDec(r("totale")) Then
                errore("DC005", "Il totale dell'elemento '" & descrizione & "' non è quantità per prezzo")
            End If
            If Not {"22", "10", "5", "4", "N1", "N2", "N3", "N4", "N5", "N6"}.Contains(If(r("aliquotaIVA"), "").ToString) Then errore("DC006", "Aliquota IVA o natura non valida: " & If(r("aliquotaIVA"), "").ToString)
        Next
        If righe.Count > 0 AndAlso righe.Sum(Function(r) CDec(r("totale"))) <> totale Then errore("DC007", "L'ammontare complessivo non corrisponde agli elementi contabili")
        Dim vendita As JObject = Nothing
        If tipo = "A" Then
            vendita = Elenco(s(1)).FirstOrDefault(Function(x) x("tipoOperazione").ToString = "V" AndAlso x("numeroProgressivo").ToString = If(d("progressivoCollegato"), "").ToString)
            If vendita Is Nothing Then
                errore("DC008", "Documento da annullare non trovato: " & If(d("progressivoCollegato"), "").ToString)
            ElseIf If(vendita("annulli"), "").ToString = "A" Then
                errore("DC009", "Il documento " & vendita("numeroProgressivo").ToString & " risulta già annullato")
            ElseIf CDec(vendita("ammontareComplessivo")) <> totale Then
                errore("DC010", "L'ammontare dell'annullo non corrisponde a quello del documento annullato")
            End If
        End If
        If errori.Count > 0 Then
            Reply(ctx, New JObject(New JProperty("esito", False), New JProperty("idtrx", Nothing), New JProperty("progressivo", Nothing), New JProperty("errori", errori)).ToString)
            Return
        End If
        Dim idtrx = Guid.NewGuid.ToString("N")
        Dim progressivo As String
        SyncLock documenti
            numero += 1
            progressivo = "DCW" & Now.Year & "/" & serie & "-" & numero.ToString("0000")
            documenti.Add(New JObject(New JProperty("cf", s(0)), New JProperty("piva", s(1)), New JProperty("idtrx", idtrx), New JProperty("numeroProgressivo", progressivo),
                New JProperty("data", Now.ToString("dd/MM/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)), New JProperty("tipoOperazione", tipo), New JProperty("ammontareComplessivo", totale),
                New JProperty("annulli", If(tipo = "A", vendita("numeroProgressivo").ToString, "")), New JProperty("contanti", If(d("pagamento"), "").ToString = "PC"), New JProperty("elementiContabili", righe)))
            If vendita IsNot Nothing Then vendita("annulli") = "A"
        End SyncLock
        Reply(ctx, New JObject(New JProperty("esito", True), New JProperty("idtrx", idtrx), New JProperty("progressivo", progressivo), New JProperty("errori", New JArray)).ToString)
    End Sub

    Private Function Elenco(piva As String) As List(Of JObject)
        SyncLock documenti
            Return documenti.Where(Function(d) d("piva").ToString = piva).ToList
        End SyncLock
    End Function

    Private Shared Function Data(testo As String, Optional formato As String = "dd/MM/yyyy") As Date
        Return Date.ParseExact(testo.Substring(0, 10), formato, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
