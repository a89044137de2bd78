Partial Public Class iscrRinnovo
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

    ''' <summary>Details of the candidate's pagoPA request.</summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        dettagliopagopapratica(Me, idRichPA.Text)
    End Sub

    ''' <summary>Deletes, after confirmation, the candidate's pagoPA request.</summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If eliminapagopapratica(Me, idRichPA.Text, "0") Then domanda = True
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
        VisRegistro.tipo.Text = "Incarichi"
        VisRegistro.ShowDialog(Me)
    End Sub
End Class
