' Stand-in for the freeinvoice e-invoicing service that newfatturaz reaches through JsonPost and
' My.Settings.urlfreeinvoice: state of a sent invoice (api/v1/invoices/<id>) and its SdI
' notification (api/v1/notifications/<id>), with the school's key as Bearer token. Invoices are
' known once a test sends them with the stub-only POST /freeinvoice/_stub/invoices (JSON {id,
' status, sent_at, delivered_at, file_name, notification: {id, type, message}}).
Imports Newtonsoft.Json.Linq

Public Class FreeinvoiceStub
    Implements IStubHandler

    Private ReadOnly fatture As New Dictionary(Of String, JObject)
    Private ReadOnly notifiche As New Dictionary(Of String, JObject)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/freeinvoice/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        SyncLock fatture
            If path = "_stub/invoices" Then
                Dim f = JObject.Parse(Body(ctx))
                Dim n = TryCast(f("notification"), JObject)
                f.Remove("notification")
                If n IsNot Nothing Then
                    notifiche(n("id").ToString) = n
                    f("last_notification_id") = n("id")
                End If
                fatture(f("id").ToString) = f
                Reply(ctx, "{""ok"":true}")
            ElseIf If(ctx.Request.Headers("Authorization"), "").Replace("Bearer", "").Trim = "" Then
                Reply(ctx, "{""error"":""missing api key""}", "application/json", 401)
            ElseIf path.StartsWith("api/v1/invoices/") AndAlso fatture.ContainsKey(path.Substring(16)) Then
                Reply(ctx, fatture(path.Substring(16)).ToString)
            ElseIf path.StartsWith("api/v1/notifications/") AndAlso notifiche.ContainsKey(path.Substring(21)) Then
                Reply(ctx, New JObject(New JProperty("notification", notifiche(path.Substring(21)))).ToString)
            Else
                Reply(ctx, "{""error"":""not found""}", "application/json", 404)
            End If
        End SyncLock
    End Sub
End Class
