Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text

''' <summary>
''' Calls to the drivers' portal (ilportaledellautomobilista) made with the school's portal
''' credentials. The address comes from My.Settings.urlportaleautomobilista; the path of the
''' service the caller names is kept.
''' </summary>
Public Module modConnPort

    ''' <summary>
    ''' Points balance of a licence: the JSON text the portal answers ("codice", "messaggio",
    ''' "datiPatente" with "saldoPunti" and the "movPat" movements).
    ''' </summary>
    Public Async Function recuperasaldopunti(url As String, utente As String, password As String) As Task(Of String)
        Dim indirizzo As String = My.Settings.urlportaleautomobilista.TrimEnd("/"c) & New Uri(url).PathAndQuery
        Using client As New HttpClient()
            client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Basic", Convert.ToBase64String(Encoding.UTF8.GetBytes(utente & ":" & password)))
            Using risposta As HttpResponseMessage = Await client.GetAsync(indirizzo)
                Return Await risposta.Content.ReadAsStringAsync()
            End Using
        End Using
    End Function

End Module
