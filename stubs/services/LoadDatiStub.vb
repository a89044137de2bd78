' Stand-in for the service of the files the customers upload (SOAP 1.2 loadfile.asmx, passafiles) used
' by scansione. Files are put in with POST /loaddati/file?seriale=&cf=&tipo=FO|FI (the bytes) and kept
' in memory. passafiles with an empty nomFile lists the files of the school (seriale), of one fiscal
' code when sCodFis is given: "OK" + items joined by "£", each = cf(16) + type(2) + number(4) + date;
' with nomFile (the first 22 characters of an item) it answers "OK" + the base64 of that file.

Imports System.Xml.Linq

Public Class LoadDatiStub
    Implements IStubHandler

    Private Class Caricato
        Public Seriale, Cf, Tipo, Numero, Dati As String
        Public Data As Date
    End Class

    Private Shared ReadOnly files As New List(Of Caricato)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/loaddati/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim q = ctx.Request.QueryString
        If ctx.Request.Url.AbsolutePath.EndsWith("/file", StringComparison.OrdinalIgnoreCase) Then
            Using ms As New MemoryStream
                ctx.Request.InputStream.CopyTo(ms)
                SyncLock files
                    files.Add(New Caricato With {.Seriale = q("seriale"), .Cf = (q("cf") & "").ToUpper().PadRight(16).Substring(0, 16), .Tipo = (q("tipo") & "FO").Substring(0, 2).ToUpper(),
                              .Numero = (files.Count + 1).ToString("0000"), .Dati = Convert.ToBase64String(ms.ToArray()), .Data = Now})
                End SyncLock
            End Using
            Reply(ctx, "OK", "text/plain")
            Return
        End If
        Dim doc = XDocument.Parse(Body(ctx))
        Dim campo = Function(n As String) doc.Descendants().Where(Function(x) x.Name.LocalName = n).Select(Function(x) x.Value.Trim()).FirstOrDefault() & ""
        Dim seriale = campo("seriale"), cf = campo("sCodFis").ToUpper(), nomFile = campo("nomFile").ToUpper()
        Dim esito As String
        SyncLock files
            Dim miei = files.Where(Function(f) f.Seriale = seriale AndAlso (cf = "" OrElse f.Cf = cf)).ToList()
            If nomFile <> "" Then
                Dim f = files.FirstOrDefault(Function(x) x.Seriale = seriale AndAlso (x.Cf & x.Tipo & x.Numero) = nomFile)
                esito = If(f Is Nothing, "KOFile non trovato", "OK" & f.Dati)
            ElseIf miei.Count = 0 Then
                esito = "KONessun file presente"
            Else
                esito = "OK" & String.Join("£", miei.Select(Function(f) f.Cf & f.Tipo & f.Numero & f.Data.ToString("yyyy-MM-dd HH:mm:ss")))
            End If
        End SyncLock
        Reply(ctx, FotoOnlineStub.SoapRisposta("passafiles", "http://www.datanova.example/LoadDati/loadfile/", esito), "application/soap+xml")
    End Sub
End Class
