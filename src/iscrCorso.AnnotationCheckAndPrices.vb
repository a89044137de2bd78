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

    ' Leaving an annotation does nothing more, as in iscrEsame and iscrGUIACC (the choice is checked on Validating).
    Private Sub ann1AM_lOSTFOCUS(sender As Object, e As EventArgs) Handles ann1A.LostFocus, ann1A1.LostFocus, ann1A2.LostFocus, ann1AM.LostFocus, ann1B.LostFocus, ann1B1.LostFocus, ann1BE.LostFocus, ann1C.LostFocus, ann1C1.LostFocus, ann1C1E.LostFocus, ann1CE.LostFocus, ann1D.LostFocus, ann1D1.LostFocus, ann1D1E.LostFocus, ann1DE.LostFocus, ann2A.LostFocus, ann2A1.LostFocus, ann2A2.LostFocus, ann2AM.LostFocus, ann2B.LostFocus, ann2B1.LostFocus, ann2BE.LostFocus, ann2C.LostFocus, ann2C1.LostFocus, ann2C1E.LostFocus, ann2CE.LostFocus, ann2D.LostFocus, ann2D1.LostFocus, ann2D1E.LostFocus, ann2DE.LostFocus, ann3A.LostFocus, ann3A1.LostFocus, ann3A2.LostFocus, ann3AM.LostFocus, ann3B.LostFocus, ann3B1.LostFocus, ann3BE.LostFocus, ann3C.LostFocus, ann3C1.LostFocus, ann3C1E.LostFocus, ann3CE.LostFocus, ann3D.LostFocus, ann3D1.LostFocus, ann3D1E.LostFocus, ann3DE.LostFocus, ann4A.LostFocus, ann4A1.LostFocus, ann4A2.LostFocus, ann4AM.LostFocus, ann4B.LostFocus, ann4B1.LostFocus, ann4BE.LostFocus, ann4C.LostFocus, ann4C1.LostFocus, ann4C1E.LostFocus, ann4CE.LostFocus, ann4D.LostFocus, ann4D1.LostFocus, ann4D1E.LostFocus, ann4DE.LostFocus, ann5A.LostFocus, ann5A1.LostFocus, ann5A2.LostFocus, ann5AM.LostFocus, ann5B.LostFocus, ann5B1.LostFocus, ann5BE.LostFocus, ann5C.LostFocus, ann5C1.LostFocus, ann5C1E.LostFocus, ann5CE.LostFocus, ann5D.LostFocus, ann5D1.LostFocus, ann5D1E.LostFocus, ann5DE.LostFocus
    End Sub

    ' Nothing to do on these events, as in iscrNaut's BASE_Paint and foto_Click.
    Private Sub BASE_Paint(sender As Object, e As EventArgs) Handles BASE.Paint, foto.Click
    End Sub

    ''' <summary>Credits left on the pagoPA portal for 'ESAME TEORIA CONSEGUIMENTO PATENTE', the tribute the button names.</summary>
    Private Async Sub BtnSalCred_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        Await saldocreditipratica(Me, "ESAME TEORIA CONSEGUIMENTO PATENTE")
    End Sub

    ''' <summary>
    ''' The school's price list of the enrolment (TIPOISCRSIGLE, as the save stores tipoiscrn) for the course
    ''' chosen (the code the save stores in rich: course type, C.Q.C. course or A.D.R. course).
    ''' </summary>
    Private Sub btnImpPrezzi_Click(sender As Object, e As EventArgs) Handles btnImpPrezzi.Click
        Dim corso As String = ""
        If TIPOISCR.SelectedIndex = 0 AndAlso TIPCORSO.SelectedIndex > 0 Then corso = tipocorsosigle.Items(TIPCORSO.SelectedIndex).ToString
        If TIPOISCR.SelectedIndex = 1 AndAlso cmbCorsi.SelectedIndex > 0 Then corso = cbmTipicorsosigle.Items(cmbCorsi.SelectedIndex).ToString.Substring(0, 2)
        If TIPOISCR.SelectedIndex = 2 AndAlso cbAdrcorso.SelectedIndex > 0 Then corso = cbAdrcorso.Text.Substring(0, 2)
        If listinopratica(Me, TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex).ToString, corso, labTitolo.Text) Then domanda = True : savevariaz = True
    End Sub
End Class
