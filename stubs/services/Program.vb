' Stand-in for the outside network services the program calls (ministry portal and web services,
' payment and e-invoicing APIs, push notifications, mail, licence server). One local HTTP server
' on 127.0.0.1 and 127.0.0.2 (port from the first argument, 8765 by default); each service is a class that
' implements IStubHandler and answers the paths under its Prefix. The program reaches them through
' its settings, which point at this address.

Public Interface IStubHandler
    ''' <summary>Path prefix served, e.g. "/pagopa/".</summary>
    ReadOnly Property Prefix As String
    Sub Handle(ctx As HttpListenerContext)
End Interface

Public Module Program

    ''' <summary>Writes a text answer with the given status and content type.</summary>
    Public Sub Reply(ctx As HttpListenerContext, body As String, Optional contentType As String = "application/json", Optional status As Integer = 200)
        Dim data = Encoding.UTF8.GetBytes(body)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = contentType & "; charset=utf-8"
        ctx.Response.ContentLength64 = data.Length
        ctx.Response.OutputStream.Write(data, 0, data.Length)
        ctx.Response.OutputStream.Close()
    End Sub

    ''' <summary>The request body as text.</summary>
    Public Function Body(ctx As HttpListenerContext) As String
        Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            Return r.ReadToEnd()
        End Using
    End Function

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), "8765")
        Dim handlers = GetType(Program).Assembly.GetTypes().
            Where(Function(t) GetType(IStubHandler).IsAssignableFrom(t) AndAlso Not t.IsInterface AndAlso Not t.IsAbstract).
            Select(Function(t) CType(Activator.CreateInstance(t), IStubHandler)).
            OrderByDescending(Function(h) h.Prefix.Length).ToList()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        ' A second loopback address for the update site: the menu's update check leaves its
        ' connections open, and a client keeps only two per address.
        listener.Prefixes.Add("http://127.0.0.2:" & port & "/")
        listener.Start()
        Console.WriteLine("stub services on 127.0.0.1:" & port & ": " & String.Join(" ", handlers.Select(Function(h) h.Prefix)))
        Do
            Dim ctx = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(
                Sub()
                    Try
                        Dim path = ctx.Request.Url.AbsolutePath
                        Dim h = handlers.FirstOrDefault(Function(x) path.StartsWith(x.Prefix, StringComparison.OrdinalIgnoreCase))
                        If h Is Nothing Then
                            Reply(ctx, "not found", "text/plain", 404)
                        Else
                            h.Handle(ctx)
                        End If
                    Catch ex As Exception
                        Try
                            Reply(ctx, ex.Message, "text/plain", 500)
                        Catch
                        End Try
                    End Try
                End Sub)
        Loop
    End Sub
End Module
