' Handles this registration form's photo and signature pictures, its back, notes and send buttons,
' and the field checks for birthplace, sex, tax code, phone digits and annotation combos. The flag
' domanda is set when the user changes sex or deletes the photo or signature, and btmback reads it
' to decide whether to ask before closing. SEX is filled from the sex combo and then used by
' Codf_Validating to recompute the tax code. Birthplace validation reads the foreign-state table
' in frmmenu.Desteri, and the annotation combos use matrANN, keyed by each combo's Tag, to keep
' choices unique within a group. Photo, signature, notes, payment and send work is handed to other
' forms opened as modal dialogs.
Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A value of "0" marks a new registration rather than an edit of an existing one;
    ''' btmback_Click uses it to choose which confirmation message to show.
    ''' </summary>
    Public WithEvents codicecandidato As System.Windows.Forms.Label

    ''' <summary>
    ''' Double-clicking the photo, the signature or either of their two labels opens the scansione
    ''' dialog. On Error Resume Next skips any failing line, so the dialog is still shown.
    ''' </summary>
    Private Sub foto_DoubleClick(sender As Object, e As EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
        On Error Resume Next
        If foto.Image IsNot Nothing Then
            scansione.fotosi.Text = "si"
            ' New Bitmap makes a separate copy for each of the three picture boxes, so the dialog
            ' holds its own images rather than this form's Image objects.
            scansione.foto.Image = New Bitmap(foto.Image)
            scansione.foto2.Image = New Bitmap(foto.Image)
            scansione.fotoPrimaGomma.Image = New Bitmap(foto.Image)
        End If
        If firma.Image IsNot Nothing Then
            scansione.firmasi.Text = "si"
            scansione.firma.Image = New Bitmap(firma.Image)
            scansione.firma2.Image = New Bitmap(firma.Image)
            scansione.firmaprimagomma.Image = New Bitmap(firma.Image)
        End If
        scansione.ShowDialog(Me)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' When livcooper is 1 the form closes without asking. Otherwise a prompt appears only if
        ' domanda is set, and any answer but Yes, including Cancel, keeps the form open.
        If modulo.livcooper = 1 Then
        Else
            If codicecandidato.Text <> "0" Then
                If domanda Then
                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", vbYesNoCancel) <> vbYes Then Exit Sub
                End If
            Else
                If domanda Then
                    If MsgBox("Si conferma di voler annullare la procedura di inserimento 'Nuovo Iscritto' ?", vbYesNoCancel) <> vbYes Then Exit Sub
                End If
            End If
        End If
        ' Dispose closes and releases the form, so any unsaved edits are dropped.
        Dispose()
    End Sub

    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)
        ' The button colour follows this form's txtNote after the dialog closes: chartreuse when
        ' it holds non-blank text, silver otherwise.
        If txtNote.Text.Trim <> "" Then
            btmNote.BackColor = Color.Chartreuse
        Else
            btmNote.BackColor = Color.Silver
        End If

    End Sub

    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click
        If foto.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa foto ?", vbYesNoCancel) = vbYes Then
                ' Setting domanda makes the back button ask before discarding, and Tag "E" records
                ' that the photo was removed. Label49 is shown again in the empty space.
                domanda = True
                foto.Image = Nothing
                Label49.Visible = True
                delfoto.Tag = "E"
            End If
        End If
    End Sub

    Private Sub delfirma_Click(sender As Object, e As EventArgs) Handles delfirma.Click
        If firma.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa firma ?", vbYesNoCancel) = vbYes Then
                ' Mirrors delfoto_Click for the signature: it sets the change flag, clears the
                ' image, shows Label50 and marks the Tag with "E".
                domanda = True
                firma.Image = Nothing
                Label50.Visible = True
                delfirma.Tag = "E"
            End If
        End If
    End Sub

    Private Sub Ntel1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ntel1.KeyPress, Ntel2.KeyPress, Capr.KeyPress
        ' Lets only digits and Backspace (ASCII 8) through, for example '5' and Backspace pass but
        ' 'a' or '-' are swallowed. This applies to both phone fields and Capr.
        If Not IsNumeric(e.KeyChar) And Not Asc(e.KeyChar) = 8 Then
            e.Handled = True
        End If
    End Sub

    Private Sub STAEST_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        ' Index 0 is the empty placeholder, so a value above 0 means a real foreign state was
        ' picked. An Italian birthplace that is already filled in then has to be cleared first.
        If STAEST.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Or PROVN.SelectedIndex > 0 Then
                Dim msg As String = ""
                If PROVN.SelectedIndex > 0 Then
                    msg = "Attenzione. Risulta selezionata Provincia Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                ' When both an Italian province and a locality are filled in, this message
                ' replaces the province one, so the user sees only the locality warning.
                If Trim(Locn.Text) <> "" Then
                    msg = "Attenzione. Risulta inserita una Località' Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                If MsgBox(msg, vbYesNoCancel) = vbYes Then
                    Locn.Text = ""
                    Locn.BackColor = Color.White
                    PROVN.BackColor = Color.White
                    PROVN.DrawMode = DrawMode.Normal
                    PROVN.SelectedIndex = 0
                    ' Desteri rows are offset by one from the combo because of the placeholder
                    ' entry. For example, SelectedIndex 3 reads row 2 for both the state's sigla
                    ' and its codf, and CODCODF later feeds CalcCF.
                    SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                    CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                    Loce.Focus()
                Else
                    ' If the user declines, the foreign-state choice is undone and focus moves on
                    ' to the tax code, keeping the Italian birthplace.
                    STAEST.SelectedIndex = 0
                    SiglaEst.Text = ""
                    Loce.Text = ""
                    SiglaEst.BackColor = Color.White
                    Loce.BackColor = Color.White
                    STAEST.BackColor = Color.White
                    Codf.Focus()
                End If
            Else
                SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                SiglaEst.BackColor = Color.White
                Loce.BackColor = Color.White
                STAEST.BackColor = Color.White
                Loce.Focus()
            End If
        Else
            ' With no state selected, the foreign abbreviation and locality are blanked. CODCODF
            ' is not touched here.
            SiglaEst.Text = ""
            Loce.Text = ""
            SiglaEst.BackColor = Color.White
            Loce.BackColor = Color.White
        End If
    End Sub

    Private Sub SESSO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SESSO.SelectedIndexChanged

        ' Any change of sex marks the record as modified. SEX becomes "M" or "F", or empty for the
        ' placeholder, and Codf_Validating needs it to be non-empty before it recomputes the code.
        domanda = True
        If SESSO.SelectedItem = "UOMO" Then SEX = "M"
        If SESSO.SelectedItem = "DONNA" Then SEX = "F"
        If SESSO.SelectedIndex = 0 Then SEX = ""
    End Sub

    Private Sub Codf_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        ' A non-blank code shorter than 16 characters is rejected, and e.Cancel keeps focus in the
        ' field. A blank field passes.
        If Len(Trim(Codf.Text)) < 16 And Trim(Codf.Text) <> "" Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            e.Cancel = True
            Exit Sub
        End If
        If Len(Trim(Codf.Text)) = 16 Then
            Dim cff As Boolean = ValidCF(Codf.Text)
            If Not cff Then
                ' A 16-character code that fails ValidCF can still be kept if the user answers
                ' Yes.
                If MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", vbYesNo) = vbNo Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                ' Recomputes the code only when surname, name, a real date (not the empty mask "
                ' /  /    "), sex and the birthplace code are all present. CalcCF's result
                ' replaces the typed code only if it is 16 characters long, differs from it and
                ' the user agrees.
                If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) And SEX <> "" And CODCODF.Text <> "" Then

                    Dim cff2 As String = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)
                    If Len(Trim(cff2)) = 16 And cff2 <> Codf.Text Then
                        If MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", vbYesNo) = vbYes Then
                            Codf.Text = cff2
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies name, surname, registration date and the selected school code and registration type
    ''' into the acconti form, then shows it modally. When a combo is on its placeholder, that label
    ''' keeps whatever text it already had.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs)

        acconti.lnome.Text = Nom.Text
        acconti.lcognome.Text = cog.Text
        If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
        acconti.ldatareg.Text = datiscr.MyDate.Text
        If tipoiscr.SelectedIndex > 0 Then acconti.ltipoiscr.Text = tipoiscr.SelectedItem
        acconti.ShowDialog()
    End Sub

    Private Function quadropatenti() As Boolean

        Return True
    End Function
    Private Sub RIEMPICAMPI()
        Dim i As Integer
        tPatPoss.Text = ""
        ' Builds a comma-separated list from each checked control in matrPatP, dropping the first
        ' three characters of its name. For example, checked controls named "xxxB" and "xxxC1"
        ' give "B,C1".
        For i = 0 To matrPatP.Count - 1
            If matrPatP(i).Checked Then
                If Trim(tPatPoss.Text) = "" Then
                    tPatPoss.Text = matrPatP(i).Name.Substring(3)
                Else
                    tPatPoss.Text = tPatPoss.Text & "," & matrPatP(i).Name.Substring(3)
                End If
            End If
        Next

        ' The same list is mirrored into abiposs.
        abiposs.Text = tPatPoss.Text
    End Sub
    Private Sub patrich_gotfocus(sender As Object, e As EventArgs) Handles SESSO.GotFocus, PROVN.GotFocus, PROVR.GotFocus, STAEST.GotFocus, tipdoc.GotFocus, tipoiscr.GotFocus, codautos.GotFocus
        ' sender is late-bound, so BackColor is set on whichever combo raised the event: yellow
        ' while it has focus and white again on LostFocus.
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub patrich_LOSTFocus(sender As Object, e As EventArgs) Handles SESSO.LostFocus, PROVN.LostFocus, PROVR.LostFocus, STAEST.LostFocus, tipdoc.LostFocus, tipoiscr.LostFocus, codautos.LostFocus
        sender.backcolor = Color.White
    End Sub
    Private Sub ann1AM_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ann5DE.Validating, ann4DE.Validating, ann5D1E.Validating, ann3DE.Validating, ann2DE.Validating, ann4D1E.Validating, ann1DE.Validating, ann5CE.Validating, ann3D1E.Validating, ann2D1E.Validating, ann4CE.Validating, ann1D1E.Validating, ann5C1E.Validating, ann3CE.Validating, ann2CE.Validating, ann4C1E.Validating, ann1CE.Validating, ann3C1E.Validating, ann2C1E.Validating, ann1C1E.Validating, ann5BE.Validating, ann4BE.Validating, ann3BE.Validating, ann2BE.Validating, ann5D.Validating, ann1BE.Validating, ann4D.Validating, ann3D.Validating, ann2D.Validating, ann5D1.Validating, ann1D.Validating, ann4D1.Validating, ann3D1.Validating, ann2D1.Validating, ann5C.Validating, ann1D1.Validating, ann5B.Validating, ann4C.Validating, ann5C1.Validating, ann3C.Validating, ann2C.Validating, ann4C1.Validating, ann4B.Validating, ann1C.Validating, ann3C1.Validating, ann5B1.Validating, ann2C1.Validating, ann3B.Validating, ann1C1.Validating, ann2B.Validating, ann4B1.Validating, ann1B.Validating, ann3B1.Validating, ann2B1.Validating, ann1B1.Validating, ann5A.Validating, ann4A.Validating, ann3A.Validating, ann2A.Validating, ann1A.Validating, ann5A2.Validating, ann5A1.Validating, ann4A2.Validating, ann3A2.Validating, ann4A1.Validating, ann2A2.Validating, ann5AM.Validating, ann3A1.Validating, ann4AM.Validating, ann2A1.Validating, ann1A1.Validating, ann1A2.Validating, ann3AM.Validating, ann2AM.Validating, ann1AM.Validating
        ' Fare un check:
        ' 1- Solo Annotazione diversa dalla stessa cella
        Dim i As Integer
        ' The sender's Tag selects its group in matrANN. Each other combo in that group with a
        ' non-placeholder choice is compared by SelectedItem, so the same annotation cannot be
        ' chosen twice in one group.
        For i = 0 To matrANN(sender.tag).Count - 1
            If matrANN(sender.tag)(i).SelectedIndex > 0 Then
                If matrANN(sender.tag)(i).Name <> sender.name And matrANN(sender.tag)(i).SelectedItem = sender.selecteditem Then
                    ' The message appears only while Abilitaz is visible, but the cancel and the
                    ' reopened drop-down happen either way, keeping focus on the duplicate until
                    ' it is changed.
                    If Abilitaz.Visible Then MsgBox("Attenzione l'annotazione scelta è stata già selezionata.")
                    e.cancel = True
                    sender.droppeddown = True
                    Exit For
                End If
            End If
        Next
    End Sub
    Private Sub ann1AM_lOSTFOCUS(sender As Object, e As EventArgs) Handles ann5DE.LostFocus, ann4DE.LostFocus, ann5D1E.LostFocus, ann3DE.LostFocus, ann2DE.LostFocus, ann4D1E.LostFocus, ann1DE.LostFocus, ann5CE.LostFocus, ann3D1E.LostFocus, ann2D1E.LostFocus, ann4CE.LostFocus, ann1D1E.LostFocus, ann5C1E.LostFocus, ann3CE.LostFocus, ann2CE.LostFocus, ann4C1E.LostFocus, ann1CE.LostFocus, ann3C1E.LostFocus, ann2C1E.LostFocus, ann1C1E.LostFocus, ann5BE.LostFocus, ann4BE.LostFocus, ann3BE.LostFocus, ann2BE.LostFocus, ann5D.LostFocus, ann1BE.LostFocus, ann4D.LostFocus, ann3D.LostFocus, ann2D.LostFocus, ann5D1.LostFocus, ann1D.LostFocus, ann4D1.LostFocus, ann3D1.LostFocus, ann2D1.LostFocus, ann5C.LostFocus, ann1D1.LostFocus, ann5B.LostFocus, ann4C.LostFocus, ann5C1.LostFocus, ann3C.LostFocus, ann2C.LostFocus, ann4C1.LostFocus, ann4B.LostFocus, ann1C.LostFocus, ann3C1.LostFocus, ann5B1.LostFocus, ann2C1.LostFocus, ann3B.LostFocus, ann1C1.LostFocus, ann2B.LostFocus, ann4B1.LostFocus, ann1B.LostFocus, ann3B1.LostFocus, ann2B1.LostFocus, ann1B1.LostFocus, ann5A.LostFocus, ann4A.LostFocus, ann3A.LostFocus, ann2A.LostFocus, ann1A.LostFocus, ann5A2.LostFocus, ann5A1.LostFocus, ann4A2.LostFocus, ann3A2.LostFocus, ann4A1.LostFocus, ann2A2.LostFocus, ann5AM.LostFocus, ann3A1.LostFocus, ann4AM.LostFocus, ann2A1.LostFocus, ann1A1.LostFocus, ann1A2.LostFocus, ann3AM.LostFocus, ann2AM.LostFocus, ann1AM.LostFocus

    End Sub

    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        ' A school code must be chosen before the Trasmiss dialog opens. Otherwise focus returns
        ' to codautos with its list dropped down.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.")
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If

        Trasmiss.ShowDialog(Me)

    End Sub

End Class
