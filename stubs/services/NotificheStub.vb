' Stand-in for the push-notification service of the quiz app (notifica.php?titolo=&messaggio=&regapp=<token>),
' called by msgapp once per token. Every notification received is recorded; "elenco" lists them
' (one JSON object each), so a test can see what was sent. An empty token is refused.

Public Class NotificheStub
    Implements IStubHandler

    Private Shared ReadOnly ricevute As New List(Of Dictionary(Of String, String))

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/notifiche/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim q = ctx.Request.QueryString
        If ctx.Request.Url.AbsolutePath.EndsWith("/elenco") Then
            SyncLock ricevute
                Reply(ctx, "[" & String.Join(",", ricevute.Select(Function(n) "{" & String.Join(",", n.Select(Function(kv) """" & kv.Key & """:""" & kv.Value.Replace("\", "\\").Replace("""", "\""") & """")) & "}")) & "]")
            End SyncLock
            Return
        End If
        If String.IsNullOrEmpty(q("regapp")) Then
            Reply(ctx, "errore: token mancante", "text/plain", 400)
            Return
        End If
        SyncLock ricevute
            ricevute.Add(New Dictionary(Of String, String) From {{"titolo", q("titolo")}, {"messaggio", q("messaggio")}, {"regapp", q("regapp")}})
        End SyncLock
        Reply(ctx, "notifica inviata", "text/plain")
    End Sub
End Class
