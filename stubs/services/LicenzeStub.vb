' Stand-in for the licence server that the menu's licence check (modulo.faipartire) asks.
' It always refuses: no serial is ever licensed here.

Public Class LicenzeStub
    Implements IStubHandler

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/licenze/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Reply(ctx, "LICENZA NON VALIDA: il seriale " & ctx.Request.QueryString("seriale") & " non risulta attivo.", "text/plain")
    End Sub
End Class
