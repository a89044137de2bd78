' Event handlers for a summary form that keep its grouped check boxes, text boxes and
' code/description combo pairs in step, and send a document to the printer. Checking a box gives
' it a background colour that depends on its group (Lime, DarkOliveGreen or Red) and makes it
' visible, and filling a field also makes it visible. Clicking a box flips its Checked state,
' which raises CheckedChanged, so the colour handlers run after each click. All members are
' reached late-bound through sender, so every wired control must expose Checked, BackColor and
' Visible.
Partial Public Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    Private Sub statorichiestacod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statorichiestacod.SelectedIndexChanged
        ' The code list and the description list are matched by position, so index i in one must
        ' be the same entry as index i in the other. An index beyond the second list's count
        ' throws, and an index of -1 clears both.
        statorichiesta.SelectedIndex = statorichiestacod.SelectedIndex
        ' With no selection, SelectedItem is Nothing and the shared text box ends up empty.
        Textstatorichiesta.Text = statorichiesta.SelectedItem

    End Sub

    Private Sub CBrAM_CheckedChanged(sender As Object, e As EventArgs) Handles CBrA.CheckedChanged, CBrA1.CheckedChanged, CBrA2.CheckedChanged, CBrB.CheckedChanged, CBrB1.CheckedChanged, CBrC.CheckedChanged, CBrC1.CheckedChanged, CBrD.CheckedChanged, CBrD1.CheckedChanged, CBrBE.CheckedChanged, CBrCE.CheckedChanged, CBrC1E.CheckedChanged, CBrDE.CheckedChanged, CBrD1E.CheckedChanged, CBrAM.CheckedChanged
        ' Checked, BackColor and Visible are resolved at run time on Object, so a sender without
        ' these members fails only when the event fires.
        If (sender.checked = True) Then
            sender.backcolor = Color.Lime

            ' A box set to Visible = False in the designer appears as soon as it is checked;
            ' unchecking only clears the colour and leaves it visible.
            sender.visible = True
        Else
            sender.backcolor = Color.Transparent
        End If

    End Sub

    Private Sub CBpAM_CheckedChanged(sender As Object, e As EventArgs) Handles CBpA.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpB.CheckedChanged, CBpB1.CheckedChanged, CBpC.CheckedChanged, CBpC1.CheckedChanged, CBpD.CheckedChanged, CBpD1.CheckedChanged, CBpBE.CheckedChanged, CBpCE.CheckedChanged, CBpC1E.CheckedChanged, CBpDE.CheckedChanged, CBpD1E.CheckedChanged, CBpAM.CheckedChanged
        If (sender.checked = True) Then
            ' Same show-and-colour rule as the previous handler, with a darker green for this
            ' group.
            sender.backcolor = Color.DarkOliveGreen
            sender.visible = True

        Else
            sender.backcolor = Color.Transparent
        End If

    End Sub

    Private Sub CBeAM_CheckedChanged(sender As Object, e As EventArgs) Handles CBeA.CheckedChanged, CBeA1.CheckedChanged, CBeA2.CheckedChanged, CBeB.CheckedChanged, CBeB1.CheckedChanged, CBeC.CheckedChanged, CBeC1.CheckedChanged, CBeD.CheckedChanged, CBeD1.CheckedChanged, CBeBE.CheckedChanged, CBeCE.CheckedChanged, CBeC1E.CheckedChanged, CBeDE.CheckedChanged, CBeD1E.CheckedChanged, CBeAM.CheckedChanged
        If (sender.checked = True) Then
            ' Red marks this group; Transparent on uncheck lets the container background show
            ' through.
            sender.backcolor = Color.Red
            sender.visible = True

        Else
            sender.backcolor = Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' Each of the four groups is wired here, and the last group has only five boxes. Every flip
    ''' raises CheckedChanged, so the colour or visibility handler for that group runs inside this
    ''' call.
    ''' </summary>
    Private Sub CBpAM_click(sender As Object, e As EventArgs) Handles CBpA.Click, CBpA1.Click, CBpA2.Click, CBpB.Click, CBpB1.Click, CBpC.Click, CBpC1.Click, CBpD.Click, CBpD1.Click, CBpBE.Click, CBpCE.Click, CBpC1E.Click, CBpDE.Click, CBpD1E.Click, CBpAM.Click,
                CBeA.Click, CBeA1.Click, CBeA2.Click, CBeB.Click, CBeB1.Click, CBeC.Click, CBeC1.Click, CBeD.Click, CBeD1.Click, CBeBE.Click, CBeCE.Click, CBeC1E.Click, CBeDE.Click, CBeD1E.Click, CBeAM.Click,
                CBrA.Click, CBrA1.Click, CBrA2.Click, CBrB.Click, CBrB1.Click, CBrC.Click, CBrC1.Click, CBrD.Click, CBrD1.Click, CBrBE.Click, CBrCE.Click, CBrC1E.Click, CBrDE.Click, CBrD1E.Click, CBrAM.Click,
                CBtBE.Click, CBtCE.Click, CBtC1E.Click, CBtDE.Click, CBtD1E.Click
        ' Example: a box that is checked when clicked ends up unchecked, and its CheckedChanged
        ' handler resets the colour to Transparent.
        If (sender.checked = True) Then
            sender.checked = False
        Else
            If (sender.checked = False) Then
                sender.checked = True
            End If

        End If
    End Sub

    Private Sub dataAM_TextChanged(sender As Object, e As EventArgs) Handles dataA.TextChanged, dataA1.TextChanged, dataA2.TextChanged, dataB.TextChanged, dataB1.TextChanged, dataC.TextChanged, dataC1.TextChanged, dataD.TextChanged, dataD1.TextChanged, dataBE.TextChanged, dataCE.TextChanged, dataC1E.TextChanged, dataDE.TextChanged, dataD1E.TextChanged, dataAM.TextChanged
        ' Any text change, including one made in code when data is loaded, reveals the date field,
        ' so empty fields can stay hidden.
        sender.visible = True
    End Sub

    Private Sub ann1AM_textchanged(sender As Object, e As EventArgs) Handles ann1A.TextChanged, ann1B.TextChanged, ann1C.TextChanged, ann1C1.TextChanged, ann1D.TextChanged, ann1D1.TextChanged, ann1BE.TextChanged, ann1CE.TextChanged, ann1C1E.TextChanged, ann1DE.TextChanged, ann1D1E.TextChanged, ann2A.TextChanged, ann2B.TextChanged, ann2C.TextChanged, ann2C1.TextChanged, ann2D.TextChanged, ann2D1.TextChanged, ann2BE.TextChanged, ann2CE.TextChanged, ann2C1E.TextChanged, ann2DE.TextChanged, ann2D1E.TextChanged, ann3A.TextChanged, ann3B.TextChanged, ann3C.TextChanged, ann3C1.TextChanged, ann3D.TextChanged, ann3D1.TextChanged, ann3BE.TextChanged, ann3CE.TextChanged, ann3C1E.TextChanged, ann3DE.TextChanged, ann3D1E.TextChanged, ann4A.TextChanged, ann4B.TextChanged, ann4C.TextChanged, ann4C1.TextChanged, ann4D.TextChanged, ann4D1.TextChanged, ann4BE.TextChanged, ann4CE.TextChanged, ann4C1E.TextChanged, ann4DE.TextChanged, ann4D1E.TextChanged, ann5A.TextChanged, ann5B.TextChanged, ann5C.TextChanged, ann5C1.TextChanged, ann5D.TextChanged, ann5D1.TextChanged, ann5BE.TextChanged, ann5CE.TextChanged, ann5C1E.TextChanged, ann5DE.TextChanged, ann5D1E.TextChanged, ann1AM.TextChanged, ann2AM.TextChanged, ann3AM.TextChanged, ann4AM.TextChanged, ann5AM.TextChanged, ann1A1.TextChanged, ann1B1.TextChanged, ann2A1.TextChanged, ann2B1.TextChanged, ann3A1.TextChanged, ann3B1.TextChanged, ann4A1.TextChanged, ann4B1.TextChanged, ann5A1.TextChanged, ann5B1.TextChanged, ann1A2.TextChanged, ann2A2.TextChanged, ann3A2.TextChanged, ann4A2.TextChanged, ann5A2.TextChanged
        ' Same reveal rule for the five numbered rows of fields in every group.
        sender.visible = True
    End Sub

    Private Sub ann1A2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This group gets no colour, and unchecking leaves both visibility and colour as they are.
    ''' </summary>
    Private Sub CBtBE_CheckedChanged(sender As Object, e As EventArgs) Handles CBtBE.CheckedChanged, CBtCE.CheckedChanged, CBtC1E.CheckedChanged, CBtDE.CheckedChanged, CBtD1E.CheckedChanged
        If (sender.checked = True) Then
            sender.visible = True
        End If
    End Sub

    Private Sub CB51AM_CheckedChanged(sender As Object, e As EventArgs)
        If (sender.checked = True) Then
            sender.visible = True
        End If
    End Sub

    Private Sub statorichiestacodR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statorichiestacodR.SelectedIndexChanged
        statorichiestaR.SelectedIndex = statorichiestacodR.SelectedIndex
        ' All three combo pairs write into the same Textstatorichiesta box, so it shows whichever
        ' pair changed last.
        Textstatorichiesta.Text = statorichiestaR.SelectedItem
    End Sub

    Private Sub GroupRinn_Enter(sender As Object, e As EventArgs) Handles GroupRinn.Enter

    End Sub

    Private Sub statorichiestacodd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statorichiestacodd.SelectedIndexChanged
        statorichiestad.SelectedIndex = statorichiestacodd.SelectedIndex
        ' Same positional pairing as the other combo pairs, here for the third pair.
        Textstatorichiesta.Text = statorichiestad.SelectedItem
    End Sub


    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click


        ' Nothing is printed unless the user confirms with OK; Cancel leaves the document's
        ' settings unchanged.
        If finestrastampa.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The printer and page range chosen in the dialog are copied to the document before
            ' printing, so the job uses the user's choice.
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            ' StandardPrintController prints without the default progress dialog that a new
            ' PrintDocument would show.
            documentodastampare.PrintController = New Printing.StandardPrintController
            ' Print raises BeginPrint, then PrintPage for each page, on the document wired to this
            ' form.
            finestrastampa.Document.Print()

        End If


    End Sub

    Private Sub documentodastampare_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles documentodastampare.BeginPrint


    End Sub
End Class
