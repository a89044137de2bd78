' Stand-in for the program's update site that the menu asks at start (onlineversion.txt: the
' published version, first line) and whose page the message box's DOWNLOAD button opens. The
' published version is kept here; POST /aggiornamenti/versione with a version publishes another.

Public Class AggiornamentiStub
    Implements IStubHandler

    Private pubblicata As String = "1.0.0.0"

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/aggiornamenti/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim percorso = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        If ctx.Request.HttpMethod = "POST" AndAlso percorso = "versione" Then pubblicata = Body(ctx).Trim
        If percorso = "onlineversion.txt" OrElse percorso = "versione" Then
            Reply(ctx, pubblicata & vbLf, "text/plain")
        Else
            Reply(ctx, "<html><body><h1>Ge.C.A. Future</h1><p>Versione pubblicata: " & pubblicata & "</p></body></html>", "text/html")
        End If
    End Sub
End Class
