''' <summary>
''' Fetches a candidate's data from the ministry portal by protocol (marca operativa) into the
''' enrolment form that opened it: connessioneportalenew runs "RECUPERADAMARCA" (or "RECUPERA"
''' for a medical-certificate protocol) with the credentials of the owner's school.
''' </summary>
Public Class Portale

    Private Sub Portale_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtProtocollo.Text = ""
        txtProtocollo.Focus()
    End Sub

    Private Sub btnCerca_Click(sender As Object, e As EventArgs) Handles btnCerca.Click
        If txtProtocollo.Text.Trim = "" Then
            MsgBox("Digitare il protocollo della richiesta da recuperare.")
            Exit Sub
        End If
        Dim idx As Integer = CObj(Owner).codautos.SelectedIndex - 1
        If idx < 0 Then
            MsgBox("E' necessario selezionare prima il 'CODICE AUTOSCUOLA'.")
            Exit Sub
        End If
        Dim conn As New connessioneportalenew
        conn.userp.Text = frmmenu.dAutoscuole("usport", idx).Value.ToString
        conn.passp.Text = frmmenu.dAutoscuole("pasportdec", idx).Value.ToString
        conn.pinp.Text = frmmenu.dAutoscuole("pinportdec", idx).Value.ToString
        conn.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
        conn.azione.Text = If(protmed.Checked, "RECUPERA", "RECUPERADAMARCA")
        conn.ShowDialog(Me)
        If conn.DATO = "FATTO" Then Me.Close()
    End Sub

    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        Me.Close()
    End Sub

    Private Sub Portale_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        protmed.Enabled = True
    End Sub
End Class
