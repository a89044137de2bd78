''' <summary>
''' List of the places that match what was typed (rows of cittaecod⋈province). The chosen place
''' goes back to the caller: posizione "0" fills the birth place (Locn, PROVN, CODCODF), "1" the
''' residence (Locr, PROVR, Capr), "2" the shipping address (LocSped, ProvSped, CapSped).
''' </summary>
Public Class riccomuni

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        If eleComuni.CurrentRow Is Nothing OrElse Owner Is Nothing Then Exit Sub
        Dim r As Integer = eleComuni.CurrentRow.Index
        Dim comune As String = eleComuni("comune", r).Value.ToString
        Dim sigla As String = eleComuni("sigla", r).Value.ToString
        Dim cap As String = eleComuni("cap", r).Value.ToString
        Dim campi As String() = {"Locn|PROVN|CODCODF", "Locr|PROVR|Capr", "LocSped|ProvSped|CapSped"}(CInt(Val(posizione.Text))).Split("|"c)
        ctlis(Owner, campi(0)).Text = comune
        ctlis(Owner, campi(1)).Text = sigla
        ctlis(Owner, campi(2)).Text = If(posizione.Text = "0", eleComuni("codf", r).Value.ToString, cap)
        Close()
    End Sub

    Private Sub eleComuni_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleComuni.CellDoubleClick
        If e.RowIndex >= 0 Then btmconf.PerformClick()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub
End Class
