Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    ''' <summary>IUV of the enrolment (btnGenIUV) or of the provisional permit (Button7, idRichPApp: satispay's btnGenIUV.Tag "PP" tells modpagoPA to write the new request there).</summary>
    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click, Button7.Click
        satispay.btnGenIUV.Tag = If(sender Is Button7, "PP", "")
        Await generaiuvpratica(Me, If(sender Is Button7, idRichPApp, idRichPA).Text, codicecandidato.Text)
    End Sub
End Class
