Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the course's pagoPA request id and candidate code to generaiuvpratica, awaited so the
    ''' form stays responsive.
    ''' </summary>
    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        Await generaiuvpratica(Me, idRichPA.Text, codicecandidato.Text)
    End Sub
End Class
