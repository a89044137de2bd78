''' <summary>Exams menu: theory (licence or CQC quiz) and driving exam sessions, a candidate's exams and the ministry's exam navigator.</summary>
Public Class gestesame

    Private Sub btnTeoria_Click(sender As Object, e As EventArgs) Handles btnTeoria.Click
        ' One preTeoria dialog serves both theory kinds: lTipo carries T here and C for the CQC
        ' button, and it is set before ShowDialog.
        preTeoria.lTipo.Text = "T"
        preTeoria.ShowDialog()
    End Sub

    Private Sub btnCQC_Click(sender As Object, e As EventArgs) Handles btnCQC.Click
        preTeoria.lTipo.Text = "C"
        preTeoria.ShowDialog()
    End Sub

    Private Sub btnGuida_Click(sender As Object, e As EventArgs) Handles btnGuida.Click
        preGuida.ShowDialog()
    End Sub

    Private Sub btnEsamican_Click(sender As Object, e As EventArgs) Handles btnEsamican.Click
        ScegliCandidato("Esami del Candidato - Selezione Candidato", "esamicandidato")
    End Sub

    Private Sub btnNavigatore_Click(sender As Object, e As EventArgs) Handles btnNavigatore.Click
        NAVIGATOREnew.ShowDialog()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' Closing returns to the main menu, which reloads its highlights once this dialog ends.
        Me.Close()
    End Sub
End Class
