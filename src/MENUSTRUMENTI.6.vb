Partial Public Class MENUSTRUMENTI

    ''' <summary>
    ''' Draws the page of the layout chosen in listStampe: the lists of practices (PRATICHE), the
    ''' candidates to book for theory "T" or driving "G" (PRATICHE2), the certified lessons
    ''' (staguiobb) and the medical visits (staVISITE). The school is the one chosen in codautos
    ''' (item n = row n-1 of dAutoscuole).
    ''' </summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Select Case listStampe.SelectedIndex
            Case 2, 7, 8, 10
                PRATICHE(e, codautos.SelectedIndex - 1)
            Case 5
                PRATICHE2(e, codautos.SelectedIndex - 1, "T")
            Case 6
                PRATICHE2(e, codautos.SelectedIndex - 1, "G")
            Case 3
                staguiobb(e)
            Case 4
                staVISITE(e)
        End Select
    End Sub

    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click
        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub

End Class
