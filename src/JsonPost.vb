Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Small HTTP/JSON client of the e-invoicing and pagoPA services. The base address is joined to
''' the path of each call; the token, when given, goes in a Bearer Authorization header. The body
''' of the answer is returned as text, also for an error status, so the callers read the service's
''' own "esito"; a network failure throws.
''' </summary>
Public Class JsonPost
    Implements IDisposable

    Private ReadOnly baseUrl As String

    Public Sub New()
        Me.New("")
    End Sub

    Public Sub New(baseUrl As String)
        Me.baseUrl = baseUrl
    End Sub

    ''' <summary>GET on the base address plus path (e-invoicing service).</summary>
    Public Function getDatanew(path As String, token As String) As String
        Return Invia("GET", path, Nothing, token)
    End Function

    ''' <summary>GET on the pagoPA API.</summary>
    Public Function getDatapago(path As String, token As String) As String
        Return Invia("GET", path, Nothing, token)
    End Function

    ''' <summary>PUT with no body on the pagoPA API (cancellation of a request).</summary>
    Public Function putDatapagopa(path As String, token As String) As String
        Return Invia("PUT", path, "", token)
    End Function

    ''' <summary>Sends the fields as one JSON object with the given verb ("post").</summary>
    Public Function postDatanew(dati As Dictionary(Of String, String), metodo As String, token As String) As String
        Return Invia(metodo.ToUpper, "", JsonConvert.SerializeObject(dati), token)
    End Function

    Private Function Invia(metodo As String, path As String, corpo As String, token As String) As String
        Dim req = CType(WebRequest.Create(baseUrl & path), HttpWebRequest)
        req.Method = metodo
        req.Accept = "application/json"
        If token <> "" Then req.Headers.Add("Authorization", "Bearer " & token)
        If corpo IsNot Nothing Then
            Dim dati = Encoding.UTF8.GetBytes(corpo)
            req.ContentType = "application/json"
            req.ContentLength = dati.Length
            Using s = req.GetRequestStream()
                s.Write(dati, 0, dati.Length)
            End Using
        End If
        Dim resp As WebResponse
        Try
            resp = req.GetResponse()
        Catch ex As WebException When ex.Response IsNot Nothing
            resp = ex.Response
        End Try
        Using resp
            Using r As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                Return r.ReadToEnd()
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class
