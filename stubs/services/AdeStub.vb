' Stand-in for the tax agency's portal (Agenzia delle Entrate, "Fatture e Corrispettivi") that
' cassa (BtnSendRic_Click) reaches through My.Settings.urlade: sign-on with tax code, password and
' PIN, choice of the working VAT number, search of the issued sale documents and the daily summary.
' Documents are kept in memory; a test adds them with the stub-only POST /ade/_stub/documenti
' (JSON {cf of the user, piva, numeroProgressivo, data dd/MM/yyyy, tipoOperazione V|A, ammontareComplessivo,
' aliquotaIva, annulli, contanti}).
Imports Newtonsoft.Json.Linq

Public Class AdeStub
    Implements IStubHandler

    Private ReadOnly documenti As New List(Of JObject)
    Private ReadOnly sessioni As New Dictionary(Of String, String())   ' cookie → {cf, piva}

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
        ElseIf path = "portale/web/guest" OrElse path = "dp/api" Then
            Reply(ctx, "<html><body>ok</body></html>", "text/html")
        ElseIf path = "portale/home" Then
            Dim f = Web.HttpUtility.ParseQueryString(Body(ctx))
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
            ' "Me stesso" works on the user's own VAT number: the one of his documents (field cf).
            Dim piva = If(f("sceltapiva"), If(f("sceltaincarico"), "").Replace("-FOL", ""))
            If piva = "" AndAlso f("tipoutenza") <> "" Then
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
            Dim aliquote = docs.GroupBy(Function(d) CDec(If(d("aliquotaIva"), 22))).Select(Function(g)
                Dim lordo = g.Where(Function(d) d("tipoOperazione").ToString = "V").Sum(Function(d) CDec(d("ammontareComplessivo")))
                Dim annulli = g.Where(Function(d) d("tipoOperazione").ToString = "A").Sum(Function(d) CDec(d("ammontareComplessivo")))
                Dim imponibile = Math.Round(lordo / (1 + g.Key / 100), 2)
                Return New JObject(New JProperty("aliquotaIva", g.Key.ToString(Globalization.CultureInfo.InvariantCulture)), New JProperty("imponibile", imponibile.ToString(Globalization.CultureInfo.InvariantCulture)),
                                   New JProperty("imposta", (lordo - imponibile).ToString(Globalization.CultureInfo.InvariantCulture)), New JProperty("resi", "0.00"), New JProperty("annulli", annulli.ToString(Globalization.CultureInfo.InvariantCulture)), New JProperty("natura", Nothing))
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

    Private Function Elenco(piva As String) As List(Of JObject)
        SyncLock documenti
            Return documenti.Where(Function(d) d("piva").ToString = piva).ToList
        End SyncLock
    End Function

    Private Shared Function Data(testo As String, Optional formato As String = "dd/MM/yyyy") As Date
        Return Date.ParseExact(testo.Substring(0, 10), formato, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
