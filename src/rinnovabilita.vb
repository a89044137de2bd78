''' <summary>
''' Asks the ministry portal whether a licence can be renewed: the portal connection
''' (connessioneportalenew, action RINNOVABILITA) runs with the selected school's credentials and
''' the licence number in VALORE; its answer (DATO) is shown.
''' </summary>
Public Class rinnovabilita

    Private Sub rinnovabilita_Load(sender As Object, e As EventArgs) Handles Me.Load
        codautos.Items.Clear()
        codautos.Items.Add("****")
        For i = 0 To frmmenu.dAutoscuole.RowCount - 1
            codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString & " - " & frmmenu.dAutoscuole.Item("denom", i).Value.ToString)
        Next
        codautos.SelectedIndex = If(codautos.Items.Count = 2, 1, 0)
        esito.Text = ""
    End Sub

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        If codautos.SelectedIndex < 1 OrElse txtpatente.Text.Trim = "" Then
            msgeca.avviso.Text = "Selezionare l'autoscuola e digitare il numero della patente."
            msgeca.ShowDialog()
            Exit Sub
        End If
        Dim portale As New connessioneportalenew
        portale.userp.Text = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
        portale.passp.Text = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        portale.pinp.Text = frmmenu.dAutoscuole.Item("pinportdec", codautos.SelectedIndex - 1).Value.ToString
        portale.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
        portale.azione.Text = "RINNOVABILITA"
        portale.VALORE.Text = txtpatente.Text.Trim
        portale.ShowDialog(Me)
        esito.Text = portale.DATO
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
