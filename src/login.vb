''' <summary>
''' Operator login: the P.I.N. typed is looked up among the operators of frmmenu.doperatori that
''' are not cancelled. On a match CoOper, livcooper and frmmenu.Lutente take the operator's data;
''' a wrong P.I.N. is refused and the dialog stays open. After the login the highlights are loaded. INDIETRO leaves CoOper at 99999.
''' </summary>
Public Class login

    Private Sub login_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtpin.Clear()
        labmsg.Text = ""
        txtpin.Focus()
    End Sub

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        For X As Integer = 0 To frmmenu.doperatori.RowCount - 1
            If CBool(frmmenu.doperatori.Item("cancellato", X).Value) = False AndAlso frmmenu.doperatori.Item("codpin", X).Value.ToString = txtpin.Text Then
                CoOper = CInt(frmmenu.doperatori.Item("idoperatori", X).Value)
                livcooper = CInt(frmmenu.doperatori.Item("livello", X).Value)
                frmmenu.Lutente.Text = frmmenu.doperatori.Item("nominativo", X).Value.ToString
                SALVALOG(CoOper, "CONNESSIONE A GE.C.A.", 0, "LG")
                caricaevidenze()
                Me.Close()
                Exit Sub
            End If
        Next
        labmsg.Text = "P.I.N. non valido."
        txtpin.SelectAll()
        txtpin.Focus()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
