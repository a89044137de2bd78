''' <summary>
''' The program's message box: the caller writes the message into avviso (or rtbAvviso) and opens
''' it with ShowDialog. With btndownload shown it offers the program's update; when its Tag is
''' "END" the update is required and INDIETRO closes the program.
''' </summary>
Public Class msgeca

    Private Sub btndownload_Click(sender As Object, e As EventArgs) Handles btndownload.Click
        Try
            Process.Start(My.Settings.urlaggiornamenti)
        Catch ex As Exception
            avviso.Text = "Impossibile aprire la pagina degli aggiornamenti :" & vbLf & ex.Message
            Exit Sub
        End Try
        Me.Close()
    End Sub

    Private Sub msgeca_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If btndownload.Visible AndAlso CStr(btndownload.Tag) = "END" Then
            Application.Exit()
            End
        End If
    End Sub
End Class
