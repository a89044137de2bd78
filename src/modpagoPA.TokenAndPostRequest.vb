' Gets and uses a per-slot bearer token for the pagoPA platform. generatokenpagopa signs in
' through three requests. It posts credentials to the SSO authenticate endpoint for a session
' token, sends that token as a cookie to the OAuth2 authorize endpoint to get a code, then trades
' the code for an id_token. The token and its expiry are stored in pagoToken and scadtoken at the
' given index. postrequest later reads pagoToken at its own index, so a successful
' generatokenpagopa call must come first for that slot. Both functions report failure by showing
' msgeca and returning "KO".
Imports System.Net
Imports System.Web
Imports System.Net.Sockets
Imports System.ServiceProcess
Imports System.Security.Cryptography
Imports System.Text
Imports System.Security.AccessControl
Imports System.Xml
Imports System.Xml.Linq
Imports Newtonsoft.Json
Imports System.Net.Http
Imports Microsoft.Win32

Partial Module modpagoPA
    Public Async Function generatokenpagopa(nposcodautos As Integer) As Task(Of String)
        Dim serror As String = ""
        Dim baseURL As String
        baseURL = My.Settings.urlpagopasso.TrimEnd("/"c)
        ' Clearing the token and setting its expiry to now before any request means every failed
        ' path leaves the slot empty and already expired.
        pagoToken(nposcodautos) = ""
        scadtoken(nposcodautos) = Now
        Dim client = New WebClient()
        Dim response As Byte(), stringa As String = ""
        Dim iPlanetDirectoryPro As String = ""
        Dim Code As String = ""
        Dim ihandler As New HttpClientHandler()
        Try
            client.Headers("content-type") = "application/json"
            ' Username and password come from frmmenu.dAutoscuole at row nposcodautos and travel
            ' only in headers.
            client.Headers("X-OpenAM-Username") = frmmenu.dAutoscuole("usport", nposcodautos).Value.ToString
            client.Headers("X-OpenAM-Password") = frmmenu.dAutoscuole("pasportdec", nposcodautos).Value.ToString
            client.Headers("Accept-API-Version") = "resource=2.0, protocol=1.0"
            ' The body is just the JSON literal for an empty string, because the authenticate call
            ' takes its credentials from the headers.
            Dim originalByte As Byte() = System.Text.Encoding.Default.GetBytes(JsonConvert.SerializeObject(""))
            response = client.UploadData(baseURL & "/sso/json/authenticate", "post", originalByte)
            stringa = System.Text.Encoding.Default.GetString(response)    'bytes to string
            Dim dsRes2 As XmlDocument
            ' An empty reply returns "KO" straight away, without the message dialog.
            If stringa = "" Then
                client.Dispose()
                ihandler.Dispose()
                Return "KO"
            End If
            ' The JSON reply is wrapped in a "root" XML node so that tokenId can be found by tag
            ' name. If tokenId is absent, Item(0) is Nothing and InnerText throws, which ends in
            ' the Catch below.
            dsRes2 = JsonConvert.DeserializeXmlNode(stringa, "root")
            ' Value of req.post.data.tokenId
            iPlanetDirectoryPro = dsRes2.GetElementsByTagName("tokenId").Item(0).InnerText
            client.Dispose()
            ' The authorize endpoint answers with a redirect whose Location carries the code, so
            ' redirects must not be followed. Cookies are off so that the Cookie header added by
            ' hand is the one sent.
            ihandler.UseCookies = False
            ihandler.AllowAutoRedirect = False
            Using httpClient = New HttpClient(ihandler)
                ' Create request message
                Using requestMessage = New HttpRequestMessage(New HttpMethod("POST"), baseURL & "/sso/oauth2/authorize")
                    requestMessage.Headers.TryAddWithoutValidation("Cookie", "iPlanetDirectoryPro=" & iPlanetDirectoryPro)
                    Dim parameters = New List(Of String)
                    parameters.Add("scope=openid profile")
                    parameters.Add("response_type=code")
                    parameters.Add("client_id=" & pagoSH)
                    ' The session token serves both as the cookie and as the csrf value.
                    parameters.Add("csrf=" & iPlanetDirectoryPro)
                    parameters.Add("redirect_uri=https://localhost/")
                    parameters.Add("state=abc123")
                    parameters.Add("nonce=123abc")
                    parameters.Add("decision=allow")
                    ' Set content
                    requestMessage.Content = New StringContent(String.Join("&", parameters))
                    requestMessage.Content.Headers.ContentType = System.Net.Http.Headers.MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                    ' Execute authorize request
                    Dim rsissued = Await httpClient.SendAsync(requestMessage)
                    Dim body = rsissued.Content.ReadAsStringAsync().Result
                    ' Only status 400 counts as an error here. With any other status and no
                    ' Location header, the next line throws and the Catch handles it.
                    If rsissued.StatusCode = 400 Then
                        serror = "Errore durante l'autenticazione di WelteVo nella piattaforma pagoPA."
                    End If
                    If serror = "" Then
                        ' The authorization code is read from the query string of the redirect
                        ' target.
                        Code = HttpUtility.ParseQueryString(rsissued.Headers.Location.Query).[Get]("code")
                        'parte access token
                        Using requestMessageAT = New HttpRequestMessage(New HttpMethod("POST"), baseURL & "/sso/oauth2/access_token")
                            Dim parametersAT = New List(Of String)
                            parametersAT.Add("grant_type=authorization_code")
                            parametersAT.Add("code=" & Code)
                            parametersAT.Add("client_id=" & pagoSH)
                            parametersAT.Add("client_secret=" & pagoPW)
                            parametersAT.Add("redirect_uri=https://localhost/")
                            'Set content
                            requestMessageAT.Content = New StringContent(String.Join("&", parametersAT))
                            requestMessageAT.Content.Headers.ContentType = System.Net.Http.Headers.MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                            ' Execute access_token request
                            Dim rsTK = Await httpClient.SendAsync(requestMessageAT)
                            Dim bodyTK = rsTK.Content.ReadAsStringAsync().Result
                            If rsTK.StatusCode = 400 Then
                                serror = "Errore durante l'autenticazione di WelteVo nella piattaforma pagoPA."
                            Else
                                Dim xmlt = JsonConvert.DeserializeXmlNode(rsTK.Content.ReadAsStringAsync().Result.ToString(), "root")
                                ' Without an id_token the slot keeps the cleared values and the
                                ' function reports an error.
                                If xmlt.GetElementsByTagName("id_token").Count > 0 Then
                                    pagoToken(nposcodautos) = xmlt.GetElementsByTagName("id_token").Item(0).InnerText
                                    ' The expiry is set 300 seconds early. For example, expires_in
                                    ' 3600 gives an expiry 55 minutes from now, so the token is
                                    ' renewed before it lapses. The token is already stored when
                                    ' this line runs, so a missing expires_in throws after the
                                    ' slot has been filled.
                                    scadtoken(nposcodautos) = Now.AddSeconds(xmlt.GetElementsByTagName("expires_in").Item(0).InnerText - 300)
                                Else
                                    serror = "Errore durante l'autenticazione di WelteVo nella piattaforma pagoPA."
                                End If
                            End If
                        End Using
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' The exception text becomes the message shown to the user. The WebClient is disposed
            ' here because the normal path disposes it before the HttpClient steps.
            serror = ex.Message
            client.Dispose()
        End Try
        ihandler.Dispose()
        ' On success only "OK" is returned; the token itself stays in pagoToken and scadtoken.
        If serror <> "" Then
            msgeca.avviso.Text = serror
            msgeca.ShowDialog()
            Return "KO"
        End If
        Return "OK"
    End Function
    ''' <summary>
    ''' Posts a form body under the slot's bearer token and returns the raw response text whatever
    ''' its status code. "KO" comes back only after an exception, once the message has been shown.
    ''' </summary>
    Public Async Function postrequest(slink As String, sParam As List(Of String), npos As Integer) As Task(Of String)
        Dim serror As String = ""
        Dim stringa As String
        Dim ihandler As New HttpClientHandler()
        Try
            Using httpClient = New HttpClient(ihandler)
                Using requestMessageAT = New HttpRequestMessage(New HttpMethod("POST"), slink)
                    ' The HttpClient is new on each call, so this default header applies only to
                    ' this request.
                    httpClient.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", pagoToken(npos))

                    'Set content
                    requestMessageAT.Content = New StringContent(String.Join("&", sParam))
                    requestMessageAT.Content.Headers.ContentType = System.Net.Http.Headers.MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                    ' Execute request
                    Dim rsTK = Await httpClient.SendAsync(requestMessageAT)
                    ' The body is read and returned without checking the status, so callers must
                    ' read error replies from the text itself.
                    stringa = rsTK.Content.ReadAsStringAsync().Result.ToString()
                    Return stringa
                End Using
            End Using
        Catch ex As Exception
            serror = ex.Message
        End Try
        ihandler.Dispose()
        If serror <> "" Then
            msgeca.avviso.Text = serror
            msgeca.ShowDialog()
            Return "KO"
        End If
        Return "OK"
    End Function
End Module
