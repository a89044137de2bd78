''' <summary>
''' The doctor's login for the renewal and medical-certificate services: the user and password
''' typed here are kept in userMedico/passMedico for the session (Trasmiss clears them).
''' </summary>
Public Class LoginMedico

    Private Sub LoginMedico_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtUtente.Text = userMedico
        txtPassword.Text = ""
        txtUtente.Focus()
    End Sub

    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click
        If txtUtente.Text.Trim = "" Or txtPassword.Text.Trim = "" Then
            MsgBox("Inserire 'Utente' e 'Password' del medico.")
            Exit Sub
        End If
        userMedico = txtUtente.Text.Trim
        passMedico = txtPassword.Text.Trim
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
