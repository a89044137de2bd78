''' <summary>
''' The requests whose credit can be recovered, as found by ricercacrediti/mostracrediti
''' (modulo) for the school in codpoeratore. impProtRC copies the chosen protocol into the
''' caller's "recupero credito" protocol (protrecucre).
''' </summary>
Public Class dettcrediti

    Private Sub impProtRC_Click(sender As Object, e As EventArgs) Handles impProtRC.Click
        If eleCrediti.CurrentRow Is Nothing Then
            MsgBox("Selezionare la richiesta da cui recuperare il credito.")
            Exit Sub
        End If
        CObj(Owner).protrecucre.Text = eleCrediti("crprotocollo", eleCrediti.CurrentRow.Index).Value.ToString
        Me.Close()
    End Sub

    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    Private Sub dettcrediti_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The next search starts from an empty list.
        eleCrediti.Rows.Clear()
        impProtRC.Visible = True
    End Sub
End Class
