Partial Public Class iscrEsame
    Inherits System.Windows.Forms.Form

    Private Sub RitPag_Click(sender As Object, e As EventArgs) Handles RitPag.Click
        ritentapagpratica(Me)
    End Sub

    Private Sub BtnRicCre_Click(sender As Object, e As EventArgs) Handles BtnRicCre.Click
        ricercacreditipratica(Me)
    End Sub

    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        Await generaiuvpratica(Me, idRichPA.Text, codicecandidato.Text)
    End Sub

    ''' <summary>Details of the enrolment's pagoPA request (dettPA) or of the exam's one (dettPAes).</summary>
    Private Sub dettPA_Click(sender As Object, e As EventArgs) Handles dettPA.Click, dettPAes.Click
        dettagliopagopapratica(Me, If(sender Is dettPA, idRichPA, IdRichpaes).Text)
    End Sub

    ''' <summary>Deletes, after confirmation, the enrolment's (Button11) or the exam's (Button9) pagoPA request.</summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click, Button9.Click
        If eliminapagopapratica(Me, If(sender Is Button11, idRichPA, IdRichpaes).Text, If(sender Is Button9, "21", "0")) Then domanda = True
    End Sub

    Private Sub TIPPAG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPPAG.SelectedIndexChanged
        pannellipagamento(Me)
    End Sub

    Private Sub statorichiesta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles statorichiesta.SelectedIndexChanged, statorichiestacod.SelectedIndexChanged
        statopratica(Me, sender)
    End Sub

    ''' <summary>Prints the candidate's GDPR privacy notice (Mostampe.informativa) on the printer chosen.</summary>
    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        If finestrastampa.ShowDialog = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            documentodastampare.Print()
        End If
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        informativa(e, Me)
    End Sub

    Private Sub MostraRegistri_Click(sender As Object, e As EventArgs) Handles MostraRegistri.Click
        VisRegistro.tipo.Text = "Conseguimenti Patente"
        VisRegistro.ShowDialog(Me)
    End Sub
End Class
