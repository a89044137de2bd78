' Fills the form's possession field from checked controls, colours certain controls while they
' have focus, stops the same annotation from being chosen twice in one combo box group, and
' requires a code selection before transmission. matrPatP and matrANN are collections shared with
' the rest of the form. RIEMPICAMPI rebuilds tPatPoss and abiposs from matrPatP on each call. The
' Validating handler reads matrANN through the sender's Tag. The transmit button opens the
' Trasmiss dialog only after codautos has a selection other than index 0.
Imports System.ComponentModel

Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins the part after the first three characters of each checked control's Name, in matrPatP
    ''' order. For example, checked controls named "abc12" and "abc7" give "12,7". A name shorter
    ''' than three characters makes Substring throw.
    ''' </summary>
    Private Sub RIEMPICAMPI()

        ' Clearing the field first makes each call rebuild the list rather than append to the
        ' previous result.
        tPatPoss.Text = ""
        For l = 0 To matrPatP.Count - 1
            If matrPatP(l).Checked Then
                ' The first item gets no leading comma, and Trim means a field holding only spaces
                ' also counts as empty.
                If Trim(tPatPoss.Text) = "" Then
                    tPatPoss.Text = matrPatP(l).Name.Substring(3)
                Else
                    tPatPoss.Text = tPatPoss.Text & "," & matrPatP(l).Name.Substring(3)
                End If

            End If
        Next
        ' abiposs always ends with the same text as tPatPoss, including an empty string when
        ' nothing is checked.
        abiposs.Text = tPatPoss.Text
    End Sub

    ''' <summary>
    ''' BackColor is set through late binding on sender, so any of the listed controls works; the
    ''' LostFocus handler below sets it back to white.
    ''' </summary>
    Private Sub patrich_gotfocus(sender As Object, e As EventArgs) Handles tipdoc.GotFocus, codautos.GotFocus, SESSO.GotFocus, PROVR.GotFocus, STAEST.GotFocus, PROVN.GotFocus, TIPPAG.GotFocus, statorichiesta.GotFocus
        sender.backcolor = Color.Yellow

    End Sub

    Private Sub patrich_LOSTFocus(sender As Object, e As EventArgs) Handles tipdoc.LostFocus, codautos.LostFocus, SESSO.LostFocus, PROVR.LostFocus, STAEST.LostFocus, PROVN.LostFocus, TIPPAG.LostFocus, statorichiesta.LostFocus
        sender.backcolor = Color.White

    End Sub

    Private Sub ann1AM_Validating(sender As Object, e As CancelEventArgs) Handles _
        ann5DE.Validating, ann4DE.Validating, ann5D1E.Validating, ann3DE.Validating, _
        ann2DE.Validating, ann4D1E.Validating, ann1DE.Validating, ann5CE.Validating, _
        ann3D1E.Validating, ann2D1E.Validating, ann4CE.Validating, ann1D1E.Validating, _
        ann5C1E.Validating, ann3CE.Validating, ann2CE.Validating, ann4C1E.Validating, _
        ann1CE.Validating, ann3C1E.Validating, ann2C1E.Validating, ann1C1E.Validating, _
        ann5BE.Validating, ann4BE.Validating, ann3BE.Validating, ann2BE.Validating, _
        ann5D.Validating, ann1BE.Validating, ann4D.Validating, ann3D.Validating, _
        ann2D.Validating, ann5D1.Validating, ann1D.Validating, ann4D1.Validating, _
        ann3D1.Validating, ann2D1.Validating, ann5C.Validating, ann1D1.Validating, _
        ann5B.Validating, ann4C.Validating, ann5C1.Validating, ann3C.Validating, _
        ann2C.Validating, ann4C1.Validating, ann4B.Validating, ann1C.Validating, _
        ann3C1.Validating, ann5B1.Validating, ann2C1.Validating, ann3B.Validating, _
        ann1C1.Validating, ann2B.Validating, ann4B1.Validating, ann1B.Validating, _
        ann3B1.Validating, ann2B1.Validating, ann1B1.Validating, ann5A.Validating, _
        ann4A.Validating, ann3A.Validating, ann2A.Validating, ann1A.Validating, _
        ann5A2.Validating, ann5A1.Validating, ann4A2.Validating, ann3A2.Validating, _
        ann4A1.Validating, ann2A2.Validating, ann5AM.Validating, ann3A1.Validating, _
        ann4AM.Validating, ann2A1.Validating, ann1A1.Validating, ann1A2.Validating, _
        ann3AM.Validating, ann2AM.Validating, ann1AM.Validating

        ' sender.Tag picks this combo box's group in matrANN, so every annotation combo box needs
        ' a Tag that indexes its group.
        For k As Integer = 0 To matrANN(sender.tag).Count - 1
            ' Only choices with an index above 0 are compared, so several boxes can all sit at
            ' index 0 without conflict. The box itself is skipped by comparing names.
            If matrANN(sender.tag)(k).SelectedIndex > 0 AndAlso
               (matrANN(sender.tag)(k).Name <> sender.name And
                matrANN(sender.tag)(k).SelectedItem = sender.selecteditem) Then
                ' The message appears only while Abilitaz is visible, but the choice is rejected
                ' either way.
                If Abilitaz.Visible Then MsgBox("Attenzione l'annotazione scelta è stata già selezionata.")
                ' Cancelling keeps focus on the duplicate box, and reopening its list prompts a
                ' different choice; the first match ends the check.
                e.Cancel = True
                sender.DroppedDown = True
                Exit Sub
            End If
        Next

    End Sub

    Private Sub ann1AM_lOSTFOCUS(sender As Object, e As EventArgs) Handles _
        ann5DE.LostFocus, ann4DE.LostFocus, ann5D1E.LostFocus, ann3DE.LostFocus, _
        ann2DE.LostFocus, ann4D1E.LostFocus, ann1DE.LostFocus, ann5CE.LostFocus, _
        ann3D1E.LostFocus, ann2D1E.LostFocus, ann4CE.LostFocus, ann1D1E.LostFocus, _
        ann5C1E.LostFocus, ann3CE.LostFocus, ann2CE.LostFocus, ann4C1E.LostFocus, _
        ann1CE.LostFocus, ann3C1E.LostFocus, ann2C1E.LostFocus, ann1C1E.LostFocus, _
        ann5BE.LostFocus, ann4BE.LostFocus, ann3BE.LostFocus, ann2BE.LostFocus, _
        ann5D.LostFocus, ann1BE.LostFocus, ann4D.LostFocus, ann3D.LostFocus, _
        ann2D.LostFocus, ann5D1.LostFocus, ann1D.LostFocus, ann4D1.LostFocus, _
        ann3D1.LostFocus, ann2D1.LostFocus, ann5C.LostFocus, ann1D1.LostFocus, _
        ann5B.LostFocus, ann4C.LostFocus, ann5C1.LostFocus, ann3C.LostFocus, _
        ann2C.LostFocus, ann4C1.LostFocus, ann4B.LostFocus, ann1C.LostFocus, _
        ann3C1.LostFocus, ann5B1.LostFocus, ann2C1.LostFocus, ann3B.LostFocus, _
        ann1C1.LostFocus, ann2B.LostFocus, ann4B1.LostFocus, ann1B.LostFocus, _
        ann3B1.LostFocus, ann2B1.LostFocus, ann1B1.LostFocus, ann5A.LostFocus, _
        ann4A.LostFocus, ann3A.LostFocus, ann2A.LostFocus, ann1A.LostFocus, _
        ann5A2.LostFocus, ann5A1.LostFocus, ann4A2.LostFocus, ann3A2.LostFocus, _
        ann4A1.LostFocus, ann2A2.LostFocus, ann5AM.LostFocus, ann3A1.LostFocus, _
        ann4AM.LostFocus, ann2A1.LostFocus, ann1A1.LostFocus, ann1A2.LostFocus, _
        ann3AM.LostFocus, ann2AM.LostFocus, ann1AM.LostFocus
    End Sub

    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        ' Index 0 of codautos counts as no selection.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.")
            ' Switching to TabPage1 first makes codautos visible before it takes focus and opens
            ' its list.
            schede.SelectedTab = TabPage1
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If

        ' The dialog opens modally with this form as owner, so the code waits here until Trasmiss
        ' closes.
        Trasmiss.ShowDialog(Me)
    End Sub


End Class
