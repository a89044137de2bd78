''' <summary>Courses menu: course management and course attendance.</summary>
Public Class menuCorsi

    Private Sub btnCorsi_Click(sender As Object, e As EventArgs) Handles btnCorsi.Click
        GeCorsi.ShowDialog()
    End Sub

    Private Sub btnPresenze_Click(sender As Object, e As EventArgs) Handles btnPresenze.Click
        PRESENZECORSI.ShowDialog()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
