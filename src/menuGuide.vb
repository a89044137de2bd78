''' <summary>Lessons menu: the instructors' planner, a candidate's certified lessons and his accompanied-driving sheet.</summary>
Public Class menuGuide

    Private Sub btnAgenda_Click(sender As Object, e As EventArgs) Handles btnAgenda.Click
        newguide.ShowDialog()
    End Sub

    ''' <summary>The candidate is chosen in the register; its selection opens guiobb.</summary>
    Private Sub btnGuiobb_Click(sender As Object, e As EventArgs) Handles btnGuiobb.Click
        ScegliCandidato("Guide Certificate - Selezione Candidato", "guideobb")
    End Sub

    Private Sub btnConguall_Click(sender As Object, e As EventArgs) Handles btnConguall.Click
        ScegliCandidato("Guide Accompagnate - Selezione Candidato", "conguall")
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
