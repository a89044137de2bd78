''' <summary>
''' Connection settings of this computer: server, user and password of the archive, the school's
''' serial and the cities database. They are saved in the user's settings and read by the menu.
''' </summary>
Public Class configini

    Private Sub configini_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtserver.Text = My.Settings.server
        txtutente.Text = My.Settings.userid
        txtpassword.Text = My.Settings.password
        txtseriale.Text = My.Settings.codseri
        txtcitta.Text = My.Settings.strconncitta
    End Sub

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        My.Settings.server = txtserver.Text.Trim
        My.Settings.userid = txtutente.Text.Trim
        My.Settings.password = txtpassword.Text
        My.Settings.codseri = txtseriale.Text.Trim
        My.Settings.strconncitta = txtcitta.Text.Trim
        My.Settings.Save()
        codserver = My.Settings.server
        usserver = My.Settings.userid
        paserver = My.Settings.password
        strconncitta = My.Settings.strconncitta
        frmmenu.codseri.Text = My.Settings.codseri
        Me.Close()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
