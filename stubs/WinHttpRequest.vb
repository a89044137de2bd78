' Stand-in for the COM object "WinHttp.WinHttpRequest.5.1" (Windows HTTP Services), which the code
' creates with CreateObject (scansione, menuonline). It does real HTTP with HttpWebRequest and has only
' the members the code calls: open, setRequestHeader, send, responseText, abort.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices

Namespace WinHttp

    <ComVisible(True), ProgId("WinHttp.WinHttpRequest.5.1")>
    Public Class WinHttpRequest
        Private metodo As String = "GET"
        Private indirizzo As String = ""
        Private ReadOnly intestazioni As New List(Of KeyValuePair(Of String, String))
        Private richiesta As HttpWebRequest
        Private testo As String = ""

        ''' <summary>
        ''' The async argument is ignored, so send always blocks until the whole response has been
        ''' read. The real WinHttpRequest, when opened with async True, returns from send at once
        ''' and the caller waits with WaitForResponse.
        ''' </summary>
        Public Sub open(method As String, url As String, Optional async As Object = False)
            metodo = method
            indirizzo = url
            intestazioni.Clear()
            testo = ""
        End Sub

        Public Sub setRequestHeader(header As String, value As Object)
            intestazioni.Add(New KeyValuePair(Of String, String)(header, CStr(value)))
        End Sub

        Public Sub send(Optional body As Object = Nothing)
            richiesta = CType(WebRequest.Create(indirizzo), HttpWebRequest)
            richiesta.Method = metodo
            For Each h In intestazioni
                Select Case h.Key.ToLower
                    Case "host" : richiesta.Host = h.Value
                    Case "content-type" : richiesta.ContentType = h.Value
                    Case "content-length" ' computed from the body
                    Case Else : richiesta.Headers(h.Key) = h.Value
                End Select
            Next
            If body IsNot Nothing AndAlso metodo.ToUpper <> "GET" Then
                Dim dati = Text.Encoding.UTF8.GetBytes(CStr(body))
                richiesta.ContentLength = dati.Length
                Using s = richiesta.GetRequestStream()
                    s.Write(dati, 0, dati.Length)
                End Using
            End If
            Dim risposta As HttpWebResponse
            Try
                risposta = CType(richiesta.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                risposta = CType(ex.Response, HttpWebResponse)
            End Try
            Using sr As New StreamReader(risposta.GetResponseStream())
                testo = sr.ReadToEnd()
            End Using
            risposta.Close()
        End Sub

        Public ReadOnly Property responseText As String
            Get
                Return testo
            End Get
        End Property

        Public Sub abort()
            If richiesta IsNot Nothing Then richiesta.Abort()
        End Sub
    End Class

End Namespace
