' Stand-in for the drivers' portal points service (ilportaledellautomobilista.it,
' interrogazionipuntipatente/api/v1/puntipatente/cf/{codice fiscale}/{patente}).
' Every licence starts at 20 points; a POST to the same path with {"punteggio": n,
' "dataAttribuzionePunteggio": "...", "descrizione": "..."} records a movement, and the balance
' is 20 plus the movements kept in memory. Calls without credentials are refused (codice 401).
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class PortaleAutomobilistaStub
    Implements IStubHandler

    Private Shared ReadOnly movimenti As New Dictionary(Of String, List(Of JObject))

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/portaleautomobilista/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim parti = ctx.Request.Url.AbsolutePath.TrimEnd("/"c).Split("/"c)
        Dim i = Array.IndexOf(parti, "cf")
        If i < 0 OrElse parti.Length <> i + 3 Then
            Reply(ctx, "{""codice"":""404"",""messaggio"":""Servizio non trovato""}", , 404)
            Return
        End If
        Dim auth = ctx.Request.Headers("Authorization")
        Dim utente = ""
        If auth IsNot Nothing AndAlso auth.StartsWith("Basic ") Then utente = Encoding.UTF8.GetString(Convert.FromBase64String(auth.Substring(6))).Split(":"c)(0)
        If utente = "" Then
            Reply(ctx, "{""codice"":""401"",""messaggio"":""Credenziali di accesso al portale non valide""}")
            Return
        End If
        Dim chiave = parti(i + 1).ToUpper & "/" & parti(i + 2).ToUpper
        SyncLock movimenti
            If Not movimenti.ContainsKey(chiave) Then movimenti(chiave) = New List(Of JObject)
            If ctx.Request.HttpMethod = "POST" Then movimenti(chiave).Add(JObject.Parse(Body(ctx)))
            Dim dati As New JObject From {
                {"codiceFiscale", parti(i + 1).ToUpper}, {"numeroPatente", parti(i + 2).ToUpper},
                {"saldoPunti", 20 + movimenti(chiave).Sum(Function(m) CInt(m("punteggio")))},
                {"movPat", New JArray(movimenti(chiave))}}
            Reply(ctx, New JObject From {{"codice", "200"}, {"messaggio", "OK"}, {"datiPatente", dati}}.ToString(Formatting.None))
        End SyncLock
    End Sub
End Class
