''' <summary>
''' Remote-assistance connection window, opened from Strumenti (MENUSTRUMENTI); its callers only show it.
''' </summary>
Public Class vpnform

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub

End Class
