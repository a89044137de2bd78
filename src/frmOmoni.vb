''' <summary>
''' Candidates already in the archive: the namesakes found by ricercaOmoni (eleIscritti; the chosen
''' one's cod_ana goes to the caller's BTMRECU.Tag) or, read-only, the phone-number matches of the
''' candidate register (eleRecapiti).
''' </summary>
Public Class frmOmoni

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        If eleIscritti.CurrentRow Is Nothing OrElse Owner Is Nothing Then Exit Sub
        ctlis(Owner, "BTMRECU").Tag = CInt(eleIscritti("cod_ana", eleIscritti.CurrentRow.Index).Value)
        Close()
    End Sub

    Private Sub eleIscritti_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleIscritti.CellDoubleClick
        If e.RowIndex >= 0 AndAlso btmconf.Visible Then btmconf.PerformClick()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    ' Each opening starts from the designer state; the caller sets grid and buttons before showing.
    Private Sub frmOmoni_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
