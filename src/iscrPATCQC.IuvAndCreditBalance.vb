Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        Await generaiuvpratica(Me, idRichPA.Text, codicecandidato.Text)
    End Sub

    ''' <summary>Credits left on the pagoPA portal for the type of enrolment chosen, the tribute of the request.</summary>
    Private Async Sub BtnSalCred_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        Await saldocreditipratica(Me, tipoiscr.Text)
    End Sub
End Class
