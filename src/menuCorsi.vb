''' <summary>Courses menu: course management (its attendance opens from the course).</summary>
Public Class menuCorsi

    Private Sub btnCorsi_Click(sender As Object, e As EventArgs) Handles btnCorsi.Click
        GeCorsi.ShowDialog()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
