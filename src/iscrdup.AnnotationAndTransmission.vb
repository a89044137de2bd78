' Keeps annotation choices within one group of drop-downs from repeating, and requires two
' selections before the transmission dialog opens. Every annotation combo shares the Validating
' handler. Each control's Tag picks its group in matrANN, and the handler compares the sender's
' selection with the other members of that group. The transmit button checks codautos and then
' tipoiscr, stops at the first one still on index 0, and only then opens Trasmiss.
Partial Public Class iscrdup
    Inherits System.Windows.Forms.Form

    Private Sub ann1AM_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ann5DE.Validating, ann4DE.Validating, ann5D1E.Validating, ann3DE.Validating, ann2DE.Validating, ann4D1E.Validating, ann1DE.Validating, ann5CE.Validating, ann3D1E.Validating, ann2D1E.Validating,
            ann4CE.Validating, ann1D1E.Validating, ann5C1E.Validating, ann3CE.Validating, ann2CE.Validating, ann4C1E.Validating, ann1CE.Validating, ann3C1E.Validating, ann2C1E.Validating, ann1C1E.Validating,
            ann5BE.Validating, ann4BE.Validating, ann3BE.Validating, ann2BE.Validating, ann5D.Validating, ann1BE.Validating, ann4D.Validating, ann3D.Validating, ann2D.Validating, ann5D1.Validating,
            ann1D.Validating, ann4D1.Validating, ann3D1.Validating, ann2D1.Validating, ann5C.Validating, ann1D1.Validating, ann5B.Validating, ann4C.Validating, ann5C1.Validating, ann3C.Validating,
            ann2C.Validating, ann4C1.Validating, ann4B.Validating, ann1C.Validating, ann3C1.Validating, ann5B1.Validating, ann2C1.Validating, ann3B.Validating, ann1C1.Validating, ann2B.Validating,
            ann4B1.Validating, ann1B.Validating, ann3B1.Validating, ann2B1.Validating, ann1B1.Validating, ann5A.Validating, ann4A.Validating, ann3A.Validating, ann2A.Validating, ann1A.Validating,
            ann5A2.Validating, ann5A1.Validating, ann4A2.Validating, ann3A2.Validating, ann4A1.Validating, ann2A2.Validating, ann5AM.Validating, ann3A1.Validating, ann4AM.Validating, ann2A1.Validating,
            ann1A1.Validating, ann1A2.Validating, ann3AM.Validating, ann2AM.Validating, ann1AM.Validating
        ' sender is late-bound, so its Tag must index matrANN, and every group member must expose
        ' SelectedIndex, SelectedItem and Name.
        For g = 0 To matrANN(sender.tag).Count - 1
            ' Members on index 0 are ignored, so any number of boxes can rest on that entry. The
            ' Name test keeps the sender from matching itself. For example, a sender on item 3
            ' clashes with a sibling already on item 3.
            If matrANN(sender.tag)(g).SelectedIndex > 0 _
                     AndAlso (matrANN(sender.tag)(g).Name <> sender.name _
                     And matrANN(sender.tag)(g).SelectedItem = sender.selecteditem) Then
                ' The warning shows only while Abilitaz is visible, but the cancel and reopen
                ' below happen either way.
                If Me.Abilitaz.Visible Then MsgBox("Attenzione l'annotazione scelta è stata già selezionata.")
                e.Cancel = True
                ' Cancelling keeps focus on this box, and opening its list prompts another choice.
                ' The loop stops at the first clash.
                sender.DroppedDown = True
                Exit For
            End If
        Next
    End Sub

    Private Sub btmTrasm_Click(sender As Object, e As System.EventArgs) Handles btmTrasm.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.")
            schede.SelectedTab = TabPage1
            ' Processes pending messages so the tab switch is drawn before focus moves and the
            ' list opens.
            Application.DoEvents()
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If
        If tipoiscr.SelectedIndex = 0 Then
            MsgBox("Selezionare il TIPO ISCRIZIONE.")
            schede.SelectedTab = TabPage1
            Application.DoEvents()
            tipoiscr.Focus()
            tipoiscr.DroppedDown = True
            Exit Sub
        End If
        ' Reached only when both combos are past index 0. The dialog opens modally with this form
        ' as its owner.
        Trasmiss.ShowDialog(Me)
    End Sub

End Class
