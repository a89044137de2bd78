''' <summary>
''' Notes of a candidate. The caller puts the text in txtNote; confirming copies it back to the
''' caller's own txtNote. The candidate register opens it read-only with btmConf hidden.
''' </summary>
Public Class VisNote

    Private Sub btmConf_Click(sender As Object, e As EventArgs) Handles btmConf.Click
        If Owner IsNot Nothing AndAlso Not txtNote.ReadOnly Then ctlis(Owner, "txtNote").Text = txtNote.Text
        Close()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    ' Each opening starts from the designer state (editable, confirm shown).
    Private Sub VisNote_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
