' Lets the user pick an enrolled person from the eleIscritti grid and hands that person's data to
' whichever form asked for it. BtnSeleziona_Click reads BtnSeleziona.Tag and pushes fields from
' the current or selected rows into that form's controls. It then either disposes this picker or
' opens a modal dialog over it. The shared variable codicecandidatoricerca carries the selected
' codcand. It is zeroed first, set from the row, and zeroed again once a modal dialog closes, so
' each dialog sees the code only while it is open. The other buttons open per-person dialogs the
' same way, and the Activated handler restores every open form.
Partial Public Class anagrafe
    Inherits System.Windows.Forms.Form

    Friend WithEvents cogno As System.Windows.Forms.TextBox
    Friend WithEvents foto As System.Windows.Forms.PictureBox
    Friend WithEvents PanIscriz As System.Windows.Forms.Panel
    Friend WithEvents BtnSeleziona As System.Windows.Forms.Button

    Private Sub BtnSeleziona_Click(sender As Object, e As EventArgs) Handles BtnSeleziona.Click
        ' With no rows there is no CurrentRow to read, so the click does nothing.
        If eleIscritti.RowCount = 0 Then Exit Sub
        ' Branches that never assign the code leave it at 0, so a stale code from an earlier
        ' selection cannot reach the caller.
        codicecandidatoricerca = 0
        ' Every branch below needs a codcand on the current row; if it is blank, no Tag is acted
        ' on.
        If Not IsDBNullOrEmpty(eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString) Then

            If BtnSeleziona.Tag.ToString = "GUIDE" Then
                ' A blank or whitespace-only phone number stores an empty Tag on btnWA rather than
                ' the untrimmed text.
                If txtTel.Text.Trim <> "" Then
                    newguide.btnWA.Tag = txtTel.Text
                Else
                    newguide.btnWA.Tag = ""
                End If

                newguide.cbNominativi.SelectedIndex = 0
                ' Cleared first so that, if no row in dAutoscuole matches, the location stays
                ' empty instead of keeping an earlier value.
                newguide.txtLocguida.Text = ""
                newguide.txtNominativo.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString + " " + eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
                codicecandidatoricerca = CInt(eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString)

                newguide.foto.Image = foto.Image
                ' Linear scan of frmmenu.dAutoscuole for the first row whose codaut equals this
                ' person's eleCodaut; its luogogui fills the location and the loop stops at that
                ' match.
                For i As Integer = 0 To frmmenu.dAutoscuole.Rows.Count - 1
                    If eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString = frmmenu.dAutoscuole("codaut", i).Value.ToString Then
                        newguide.txtLocguida.Text = frmmenu.dAutoscuole("luogogui", i).Value.ToString
                        Exit For
                    End If
                Next
                ' Disposing closes the picker while codicecandidatoricerca keeps the code just
                ' set, for the calling form to read.
                Me.Dispose()
                Exit Sub
            End If

            ' Both tags fill the same EsCogno and fotoes controls on newguide, so they share one
            ' branch.
            If BtnSeleziona.Tag = "GUIDEESAMI" Or BtnSeleziona.Tag = "GUIDEMOTO" Then
                newguide.EsCogno.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString + " " + eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
                newguide.fotoes.Image = foto.Image
                codicecandidatoricerca = CInt(eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString)
                Me.Dispose()
                Exit Sub
            End If


            ' InStr returns the match position, and any non-zero value counts as True, so any Tag
            ' that contains this text selects the branch.
            If InStr(BtnSeleziona.Tag.ToString, "navigatorenew") Then
                ' The row's eleCodaut is compared with the last four characters of LAutConn. A
                ' label ending in "0457" matches a row code "0457" and jumps to RW with no prompt.
                ' Otherwise OK continues to RW, and Cancel leaves the picker open with nothing
                ' copied.
                If eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString = Microsoft.VisualBasic.Right(NAVIGATOREnew.LAutConn.Text, 4) Then GoTo RW Else If MsgBox("Attenzione. L'iscritto selezionato risulta possedere codice autoscuola " + eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString + " mentre la connessione attiva risulta per l'autoscuola " + Microsoft.VisualBasic.Right(NAVIGATOREnew.LAutConn.Text, 4) + ". Si desiderano, comunque utilizzare i dati di questo iscritto ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
RW:
                NAVIGATOREnew.codric.Text = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
                ' Surnames longer than three characters are cut to four, so "Rossi" becomes "Ross"
                ' while "Poe" is copied whole.
                If Len(eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString) > 3 Then
                    NAVIGATOREnew.inicog.Text = Strings.Left(eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString, 4)
                Else
                    NAVIGATOREnew.inicog.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString
                End If
                Me.Dispose()
                Exit Sub
            End If

            If InStr(BtnSeleziona.Tag.ToString, "creaelenchi") Then
                ' Same check as the navigator branch, but the reference code is the eAutoscuola
                ' cell of the current row in creaelenchi's EleDateAut grid.
                If eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString = creaelenchi.EleDateAut("eAutoscuola", creaelenchi.EleDateAut.CurrentRow.Index).Value.ToString Then GoTo RW2 Else If MsgBox("Attenzione. L'iscritto selezionato risulta possedere codice autoscuola " + eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString + " mentre l'elenco creato risulta per l'autoscuola " + creaelenchi.EleDateAut("eAutoscuola", creaelenchi.EleDateAut.CurrentRow.Index).Value.ToString + ". Si desiderano, comunque utilizzare i dati di questo iscritto ?", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
RW2:
                creaelenchi.codric.Text = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
                creaelenchi.tIniCogn.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString + " " + eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
                Me.Dispose()
                Exit Sub
            End If

            ' This branch and the next both copy the row's elenpatposs into preTeoria.tprot and
            ' close the picker.
            If InStr(BtnSeleziona.Tag.ToString, "esamiteoria") Then
                preTeoria.tprot.Text = eleIscritti("elenpatposs", eleIscritti.CurrentRow.Index).Value.ToString
                Me.Dispose()
                Exit Sub
            End If

            If InStr(BtnSeleziona.Tag.ToString, "quizesamiCQC") Then
                preTeoria.tprot.Text = eleIscritti("elenpatposs", eleIscritti.CurrentRow.Index).Value.ToString
                Me.Dispose()
                Exit Sub
            End If

            ' Tested before the exact "MENUSTRUMENTI" match further down, so a Tag containing
            ' "MENUSTRUMENTIQUIZ" is handled here. This branch reads every selected row, not just
            ' the current one.
            If InStr(BtnSeleziona.Tag.ToString, "MENUSTRUMENTIQUIZ") Then
                Dim appsmartcardquiz As String = ""
                For i As Integer = 0 To eleIscritti.SelectedRows.Count - 1
                    If appsmartcardquiz = "" Then
                        ' Each entry is the enrolment type followed by the code with no separator.
                        ' Rows IN/123 and RE/456 give "IN123,RE456", in the order of the
                        ' SelectedRows collection.
                        appsmartcardquiz = eleIscritti.SelectedRows(i).Cells("eleTipoIscrizione").Value.ToString + eleIscritti.SelectedRows(i).Cells("codcand").Value.ToString
                    Else
                        appsmartcardquiz = appsmartcardquiz + "," + eleIscritti.SelectedRows(i).Cells("eleTipoIscrizione").Value.ToString + eleIscritti.SelectedRows(i).Cells("codcand").Value.ToString
                    End If
                Next
                MENUSTRUMENTI.btnElabora.Tag = appsmartcardquiz
                Me.Dispose()
                Exit Sub
            End If

            If InStr(BtnSeleziona.Tag.ToString, "MENUSTRUMENTIGUIDA") Then
                Dim appsmartcardquiz As String = ""
                For i As Integer = 0 To eleIscritti.SelectedRows.Count - 1
                    If appsmartcardquiz = "" Then
                        appsmartcardquiz = eleIscritti.SelectedRows(i).Cells("eleTipoIscrizione").Value.ToString + eleIscritti.SelectedRows(i).Cells("codcand").Value.ToString
                    Else
                        appsmartcardquiz = appsmartcardquiz + "," + eleIscritti.SelectedRows(i).Cells("eleTipoIscrizione").Value.ToString + eleIscritti.SelectedRows(i).Cells("codcand").Value.ToString
                    End If
                Next
                MENUSTRUMENTI.btnElabora.Tag = appsmartcardquiz
                Me.Dispose()
                Exit Sub
            End If

            ' Only enrolment types IN, RE and PR may continue. Any other type shows a message and
            ' leaves the picker open so another row can be chosen.
            If InStr(BtnSeleziona.Tag, "esamiguida") Then
                If eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString <> "IN".ToUpper And eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString <> "RE" And eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString <> "PR" Then
                    MsgBox("Il tipo di iscrizione del soggetto selezionato non prevede lo svolgimento dell'esame di teoria.")
                    Exit Sub
                End If
                ' The cell's Object value is converted implicitly to the TextBox's String Text.
                preGuida.codric.Text = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                Me.Dispose()
                Exit Sub
            End If


            If BtnSeleziona.Tag = "fattura" Then
                ' There is no Exit Sub here, so execution continues through the remaining Tag
                ' tests after the picker is disposed. None of those tests equal "fattura".
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                Me.Dispose()
            End If

            ' Builds the same comma-separated type+code list as the MENUSTRUMENTIQUIZ and
            ' MENUSTRUMENTIGUIDA branches, for a Tag that is exactly "MENUSTRUMENTI".
            If BtnSeleziona.Tag = "MENUSTRUMENTI" Then
                Dim appsmartcardquiz As String = ""
                For i As Integer = 0 To eleIscritti.SelectedRows.Count - 1
                    If appsmartcardquiz = "" Then
                        appsmartcardquiz = eleIscritti.SelectedRows(i).Cells("eleTipoIscrizione").Value.ToString + eleIscritti.SelectedRows(i).Cells("codcand").Value.ToString
                    Else
                        appsmartcardquiz = appsmartcardquiz + "," + eleIscritti.SelectedRows(i).Cells("eleTipoIscrizione").Value.ToString + eleIscritti.SelectedRows(i).Cells("codcand").Value.ToString
                    End If
                Next
                MENUSTRUMENTI.btnElabora.Tag = appsmartcardquiz
                Me.Dispose()
            End If

            If BtnSeleziona.Tag = "guideobb" Then
                codicecandidatoricerca = 0
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                ' The picker stays open here. The code is set only while guiobb runs modally and
                ' is cleared once it closes.
                guiobb.ShowDialog()
                codicecandidatoricerca = 0
                Exit Sub
            End If

            ' Like the "fattura" case, the code is left set and the picker is disposed, so the
            ' caller reads it afterwards.
            If BtnSeleziona.Tag = "aulecand" Then
                codicecandidatoricerca = 0
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                Me.Dispose()
            End If

            If BtnSeleziona.Tag = "conguall" Then
                codicecandidatoricerca = 0
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                newcontguiall.ShowDialog()
                codicecandidatoricerca = 0
                Exit Sub
            End If


            If BtnSeleziona.Tag = "acconti" Then
                codicecandidatoricerca = 0
                ' The photo, phone and email come from this form's own controls, while the
                ' remaining fields come from the grid's current row.
                acconti.foto.Image = foto.Image
                acconti.txttel.Text = txtTel.Text
                acconti.txtemail.Text = txtEmail.Text
                acconti.lcognome.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString
                acconti.lnome.Text = eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
                acconti.lcodaut.Text = eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString
                ' Format with "dd/MM/yyyy" renders the registration date as two-digit day,
                ' two-digit month and four-digit year.
                acconti.ldatareg.Text = Format(eleIscritti("eleDataRegis", eleIscritti.CurrentRow.Index).Value, "dd/MM/yyyy")
                acconti.ltipoiscr.Text = eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString
                acconti.lpatente.Text = eleIscritti("elePat", eleIscritti.CurrentRow.Index).Value.ToString
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                acconti.ShowDialog()
                codicecandidatoricerca = 0
                Exit Sub
            End If


            If BtnSeleziona.Tag = "esamicandidato" Then
                codicecandidatoricerca = 0
                esamican.lcognome.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString
                esamican.lnome.Text = eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
                esamican.lcodaut.Text = eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString
                esamican.ldatareg.Text = Format(eleIscritti("eleDataRegis", eleIscritti.CurrentRow.Index).Value, "dd/MM/yyyy")
                esamican.ltipoiscr.Text = eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString
                esamican.lpatente.Text = eleIscritti("elePat", eleIscritti.CurrentRow.Index).Value.ToString
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                esamican.ShowDialog()
                codicecandidatoricerca = 0
                Exit Sub
            End If

            If InStr(BtnSeleziona.Tag.ToString, "GeCorsi") Then
                codicecandidatoricerca = 0
                ' The row's school code is compared with the item selected in GeCorsi.codautos.
                ' The prompt is YesNoCancel, and both No and Cancel abort, so only Yes goes on to
                ' use the row.
                If eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString <> GeCorsi.codautos.SelectedItem Then
                    If MsgBox("Attenzione. L'iscritto selezionato risulta possedere codice autoscuola " + eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString + " mentre il corso è dell'autoscuola " & GeCorsi.codautos.SelectedItem & ". Si desiderano, comunque utilizzare i dati di questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                End If
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                Me.Dispose()
                Exit Sub
            End If

            If BtnSeleziona.Tag = "schedacontabile" Then
                codicecandidatoricerca = 0

                ' Surname and first name are trimmed before joining, so padded database values
                ' give a single space between them.
                newschecont.lcognome.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString.Trim + " " + eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString.Trim
                newschecont.lcodaut.Text = eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString
                newschecont.ldatareg.Text = Format(eleIscritti("eleDataRegis", eleIscritti.CurrentRow.Index).Value, "dd/MM/yyyy")
                newschecont.ltipoiscr.Text = eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString
                newschecont.lpatente.Text = eleIscritti("elePat", eleIscritti.CurrentRow.Index).Value.ToString
                codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
                newschecont.foto.Image = foto.Image
                ' The picker stays open under newschecont, and the code is cleared as soon as the
                ' dialog closes.
                newschecont.ShowDialog()
                codicecandidatoricerca = 0

            End If
        End If
    End Sub

    Private Sub btmedit_KeyDown(sender As Object, e As KeyEventArgs) Handles btmedit.KeyDown
        ' Marks every key as handled while btmedit has focus and suppresses its KeyPress event.
        e.SuppressKeyPress = True
    End Sub
    Private Sub btmadd_KeyDown(sender As Object, e As KeyEventArgs) Handles btmadd.KeyDown
        ' Same key suppression for btmadd.
        e.SuppressKeyPress = True
    End Sub
    Private Sub btmedit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles btmedit.KeyPress
        e.Handled = False
    End Sub
    Private Sub btmadd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles btmadd.KeyPress
        e.Handled = False
    End Sub

    ''' <summary>
    ''' Opens the frmstatini dialog for the current row's person, with its labels filled from that
    ''' row.
    ''' </summary>
    Private Sub btnFoglirosa_Click(sender As Object, e As EventArgs) Handles btnFoglirosa.Click
        ' With Resume Next, a failing statement is skipped. If reading codcand fails, the code
        ' stays 0 from the next line and frmstatini still opens.
        On Error Resume Next
        codicecandidatoricerca = 0
        ' Only visible rows are counted, so a grid whose rows are all hidden is treated as empty.
        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then Exit Sub
        frmstatini.lcognome.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString
        frmstatini.lnome.Text = eleIscritti("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
        frmstatini.lcodaut.Text = eleIscritti("eleCodaut", eleIscritti.CurrentRow.Index).Value.ToString
        frmstatini.ldatareg.Text = Format(eleIscritti("eleDataRegis", eleIscritti.CurrentRow.Index).Value, "dd/MM/yyyy")
        frmstatini.ltipoiscr.Text = eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString
        frmstatini.lpatente.Text = eleIscritti("elePat", eleIscritti.CurrentRow.Index).Value.ToString
        codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
        frmstatini.ShowDialog()
        codicecandidatoricerca = 0
    End Sub


    Private Sub btnPatenti_Click(sender As Object, e As EventArgs) Handles btnPatenti.Click
        codicecandidatoricerca = 0
        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then Exit Sub
        ' Set only while frmpatenti is shown modally, then reset to 0.
        codicecandidatoricerca = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value
        frmpatenti.ShowDialog()
        codicecandidatoricerca = 0
    End Sub

    Private Sub anagrafe_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Runs the SelectionChanged handler once for the row that is current when the form first
        ' appears, since no selection event has fired yet.
        eleIscritti_SelectionChanged(eleIscritti, New EventArgs)
        cogno.Focus()
    End Sub

    Private Sub eleIscritti_MouseWheel(sender As Object, e As MouseEventArgs) Handles eleIscritti.MouseWheel
        ' A positive Delta means the wheel turned away from the user. Each wheel event becomes one
        ' Up or Down key, sent to the focused control, so the current row moves by one instead of
        ' the grid scrolling.
        If e.Delta > 0 Then
            SendKeys.Send("{UP}")
        Else
            SendKeys.Send("{DOWN}")
        End If
    End Sub

    Private Sub eleIscritti_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleIscritti.CellDoubleClick
        ' Double-click acts as the edit button only while PanIscriz is shown.
        If PanIscriz.Visible Then
            btmedit_Click(btmedit, New EventArgs)
        End If
    End Sub

    Private Sub btnRiepilogo_Click(sender As Object, e As EventArgs) Handles btnRiepilogo.Click
        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then Exit Sub
        ' Requires a non-empty codcand before frmRiepilogo is given a code to show.
        If IsDBNullOrEmpty(eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString) Then Exit Sub

        frmRiepilogo.codicecandidato.Text = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
        frmRiepilogo.ShowDialog()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If eleIscritti.RowCount = 0 Then Exit Sub
        ' This form stays disabled while frmRiepilogo is open. The GoTo on an empty code still
        ' reaches the re-enable below, so the form is never left disabled.
        Me.Enabled = False
        If IsDBNullOrEmpty(eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString) Then GoTo RW
        frmRiepilogo.codicecandidato.Text = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
        frmRiepilogo.ShowDialog()
RW:
        Me.Enabled = True
    End Sub

    Private Sub anagrafe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each time this form is activated, every open form is restored to Normal and made
        ' visible. Resume Next lets the loop continue past a form whose change throws.
        On Error Resume Next
        For Each f As Form In Application.OpenForms
            f.WindowState = FormWindowState.Normal
            f.Visible = True
        Next
    End Sub

End Class
