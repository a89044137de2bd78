''' <summary>Detail of the highlight selected in frmmenu.eleEvidenze.</summary>
Public Class dettEvidenza

    Private Sub dettEvidenza_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim riga = frmmenu.eleEvidenze.CurrentRow.Index
        ldata.Text = frmmenu.eleEvidenze.Item("ncol", riga).Value.ToString
        ltipo.Text = frmmenu.eleEvidenze.Item("eletipologia", riga).Value.ToString
        levento.Text = frmmenu.eleEvidenze.Item("eleEvento", riga).Value.ToString
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
