' Stand-in for the mail server of the receipt e-mail (cassa btnEmail_Click, settings smtpcassa and
' smtpcassaporta): a minimal SMTP receiver on 127.0.0.1, port 2525 (or STUB_SMTP_PORT), started
' with the stub host, that accepts every message. GET /smtp/messages lists what it received
' (from, to, data), so a test can see the mail.
Imports System.Net.Sockets
Imports Newtonsoft.Json.Linq

Public Class SmtpSinkStub
    Implements IStubHandler

    Private Shared ReadOnly ricevuti As New JArray

    Public Sub New()
        Dim porta = CInt(If(Environment.GetEnvironmentVariable("STUB_SMTP_PORT"), "2525"))
        Dim t As New Threading.Thread(Sub() Ascolta(porta)) With {.IsBackground = True}
        t.Start()
    End Sub

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/smtp/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        SyncLock ricevuti
            Reply(ctx, ricevuti.ToString)
        End SyncLock
    End Sub

    Private Shared Sub Ascolta(porta As Integer)
        Dim l As New TcpListener(IPAddress.Loopback, porta)
        Try
            l.Start()
        Catch ex As SocketException
            Console.WriteLine("smtp sink: port " & porta & " busy, not started")
            Return
        End Try
        Do
            Dim c = l.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Sessione(c))
        Loop
    End Sub

    Private Shared Sub Sessione(c As TcpClient)
        Using c
            Dim s = c.GetStream()
            Dim r As New StreamReader(s, Encoding.UTF8)
            Dim w As New StreamWriter(s, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
            Dim msg As New JObject(New JProperty("to", New JArray()))
            w.WriteLine("220 127.0.0.1 stub SMTP")
            Do
                Dim riga = r.ReadLine()
                If riga Is Nothing Then Exit Do
                Dim cmd = riga.ToUpperInvariant
                If cmd.StartsWith("EHLO") Then
                    w.WriteLine("250-127.0.0.1") : w.WriteLine("250 AUTH LOGIN PLAIN")
                ElseIf cmd.StartsWith("AUTH LOGIN") Then
                    ' Any username and password get 235 here; a real SMTP server checks them and
                    ' answers 535 when they are wrong.
                    w.WriteLine("334 VXNlcm5hbWU6") : r.ReadLine() : w.WriteLine("334 UGFzc3dvcmQ6") : r.ReadLine() : w.WriteLine("235 ok")
                ElseIf cmd.StartsWith("AUTH") Then
                    w.WriteLine("235 ok")
                ElseIf cmd.StartsWith("MAIL FROM:") Then
                    msg("from") = riga.Substring(10).Trim : w.WriteLine("250 ok")
                ElseIf cmd.StartsWith("RCPT TO:") Then
                    CType(msg("to"), JArray).Add(riga.Substring(8).Trim) : w.WriteLine("250 ok")
                ElseIf cmd = "DATA" Then
                    w.WriteLine("354 end with .")
                    Dim testo As New StringBuilder
                    Do
                        Dim d = r.ReadLine()
                        ' Lines are stored as received: a real SMTP server removes the extra
                        ' leading dot that clients add to lines starting with a dot, while this
                        ' stub keeps it.
                        If d Is Nothing OrElse d = "." Then Exit Do
                        testo.AppendLine(d)
                    Loop
                    msg("data") = testo.ToString
                    SyncLock ricevuti
                        ricevuti.Add(msg)
                    End SyncLock
                    msg = New JObject(New JProperty("to", New JArray()))
                    w.WriteLine("250 queued")
                ElseIf cmd = "QUIT" Then
                    w.WriteLine("221 bye") : Exit Do
                Else
                    w.WriteLine("250 ok")
                End If
            Loop
        End Using
    End Sub
End Class
