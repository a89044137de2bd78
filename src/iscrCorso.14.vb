Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As in iscrEsame: one annotation may not be chosen twice for a category (sender.Tag is the
    ''' category's group in matrANN); the list reopens and focus stays.
    ''' </summary>
    Private Sub ann1AM_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ann1A.Validating, ann1A1.Validating, ann1A2.Validating, ann1AM.Validating, ann1B.Validating, ann1B1.Validating, ann1BE.Validating, ann1C.Validating, ann1C1.Validating, ann1C1E.Validating, ann1CE.Validating, ann1D.Validating, ann1D1.Validating, ann1D1E.Validating, ann1DE.Validating, ann2A.Validating, ann2A1.Validating, ann2A2.Validating, ann2AM.Validating, ann2B.Validating, ann2B1.Validating, ann2BE.Validating, ann2C.Validating, ann2C1.Validating, ann2C1E.Validating, ann2CE.Validating, ann2D.Validating, ann2D1.Validating, ann2D1E.Validating, ann2DE.Validating, ann3A.Validating, ann3A1.Validating, ann3A2.Validating, ann3AM.Validating, ann3B.Validating, ann3B1.Validating, ann3BE.Validating, ann3C.Validating, ann3C1.Validating, ann3C1E.Validating, ann3CE.Validating, ann3D.Validating, ann3D1.Validating, ann3D1E.Validating, ann3DE.Validating, ann4A.Validating, ann4A1.Validating, ann4A2.Validating, ann4AM.Validating, ann4B.Validating, ann4B1.Validating, ann4BE.Validating, ann4C.Validating, ann4C1.Validating, ann4C1E.Validating, ann4CE.Validating, ann4D.Validating, ann4D1.Validating, ann4D1E.Validating, ann4DE.Validating, ann5A.Validating, ann5A1.Validating, ann5A2.Validating, ann5AM.Validating, ann5B.Validating, ann5B1.Validating, ann5BE.Validating, ann5C.Validating, ann5C1.Validating, ann5C1E.Validating, ann5CE.Validating, ann5D.Validating, ann5D1.Validating, ann5D1E.Validating, ann5DE.Validating
        Dim cb As ComboBox = sender
        If matrANN(CInt(cb.Tag)).Any(Function(a) a.SelectedIndex > 0 AndAlso a IsNot cb AndAlso a.SelectedItem = cb.SelectedItem) Then
            If Abilitaz.Visible Then MsgBox("Attenzione l'annotazione scelta è stata già selezionata.")
            e.Cancel = True
            cb.DroppedDown = True
        End If
    End Sub

    Private Sub STAEST_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        validastaest(Me)
    End Sub
End Class
