' Stand-in for the transport portal's sign-on (OpenAM) that modpagoPA.generatokenpagopa reaches
' through My.Settings.urlpagopasso: authenticate (user/password headers) → tokenId, authorize
' (cookie iPlanetDirectoryPro) → redirect with a code, access_token (code, client id/secret) →
' id_token. The id_tokens issued are the Bearer tokens PagoPaStub accepts.
Imports Newtonsoft.Json.Linq

''' <summary>
''' Accepts any non-empty username and password, unlike OpenAM, which checks them; the token step
''' ignores the client id, checks only that the code was issued and the secret non-empty, and
''' returns no access_token, which OAuth 2.0 requires.
''' </summary>
Public Class PagoPaSsoStub
    Implements IStubHandler

    Public Shared ReadOnly TokenValidi As New HashSet(Of String)
    Private ReadOnly sessioni As New HashSet(Of String)
    Private ReadOnly codici As New HashSet(Of String)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/pagopasso/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        SyncLock sessioni
            Select Case path
                Case "sso/json/authenticate"
                    If ctx.Request.Headers("X-OpenAM-Username") = "" OrElse ctx.Request.Headers("X-OpenAM-Password") = "" Then
                        Reply(ctx, "{""code"":401,""reason"":""Unauthorized"",""message"":""Authentication Failed""}", "application/json", 401)
                        Return
                    End If
                    Dim t = Guid.NewGuid.ToString("N")
                    sessioni.Add(t)
                    Reply(ctx, New JObject(New JProperty("tokenId", t), New JProperty("successUrl", "/sso/console")).ToString)
                Case "sso/oauth2/authorize"
                    Dim cookie = If(ctx.Request.Headers("Cookie"), "").Replace("iPlanetDirectoryPro=", "").Trim
                    Dim f = Web.HttpUtility.ParseQueryString(Body(ctx))
                    If Not sessioni.Contains(cookie) OrElse f("client_id") = "" Then
                        Reply(ctx, "{""error"":""invalid_request""}", "application/json", 400)
                        Return
                    End If
                    Dim c = Guid.NewGuid.ToString("N")
                    codici.Add(c)
                    ctx.Response.RedirectLocation = f("redirect_uri") & "?code=" & c & "&state=" & f("state")
                    Reply(ctx, "", "text/plain", 302)
                Case "sso/oauth2/access_token"
                    Dim f = Web.HttpUtility.ParseQueryString(Body(ctx))
                    If Not codici.Remove(f("code")) OrElse f("client_secret") = "" Then
                        Reply(ctx, "{""error"":""invalid_grant""}", "application/json", 400)
                        Return
                    End If
                    Dim idt = "eyJ" & Guid.NewGuid.ToString("N")
                    TokenValidi.Add(idt)
                    Reply(ctx, New JObject(New JProperty("id_token", idt), New JProperty("token_type", "Bearer"), New JProperty("expires_in", 3599)).ToString)
                Case Else
                    Reply(ctx, "not found", "text/plain", 404)
            End Select
        End SyncLock
    End Sub
End Class
