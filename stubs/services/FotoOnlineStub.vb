' Stand-in for the photographers' photo download service (SOAP 1.2 downfoto.asmx, passafoto) used by
' scansione. Photos are put in with PUT/POST /fotonline/foto/<name> (the image bytes) and kept in
' memory; passafoto answers "OK" + the base64 of the photo with that name, or "KO" when there is none.

Imports System.Xml.Linq

Public Class FotoOnlineStub
    Implements IStubHandler

    Private Shared ReadOnly foto As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/fotonline/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath
        If path.StartsWith("/fotonline/foto/", StringComparison.OrdinalIgnoreCase) Then
            Using ms As New MemoryStream
                ctx.Request.InputStream.CopyTo(ms)
                SyncLock foto
                    foto(Uri.UnescapeDataString(path.Substring(16))) = Convert.ToBase64String(ms.ToArray())
                End SyncLock
            End Using
            Reply(ctx, "OK", "text/plain")
            Return
        End If
        Dim doc = XDocument.Parse(Body(ctx))
        Dim nome = doc.Descendants().Where(Function(x) x.Name.LocalName = "nomcand").Select(Function(x) x.Value.Trim()).FirstOrDefault()
        Dim esito As String
        SyncLock foto
            esito = If(nome IsNot Nothing AndAlso foto.ContainsKey(nome), "OK" & foto(nome), "KOFoto non trovata: " & nome)
        End SyncLock
        Reply(ctx, SoapRisposta("passafoto", "http://www.weltevo.example/fotonline/ws-foto/", esito), "application/soap+xml")
    End Sub

    ''' <summary>SOAP 1.2 envelope with &lt;op&gt;Response/&lt;op&gt;Result holding the text.</summary>
    Public Shared Function SoapRisposta(op As String, ns As String, testo As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://www.w3.org/2003/05/soap-envelope""><soap:Body>" &
            "<" & op & "Response xmlns=""" & ns & """><" & op & "Result>" & Security.SecurityElement.Escape(testo) & "</" & op & "Result></" & op & "Response></soap:Body></soap:Envelope>"
    End Function
End Class
