Partial Public Class iscrdup
    Inherits System.Windows.Forms.Form

    ' Closes the form; with unsaved changes the operator confirms first (read-only operators never).
    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' domanda is the unsaved-changes flag: handlers here set it after a dialog or deletion,
        ' and a normal load clears it at its end, so an untouched record closes without asking.
        If livcooper <> 1 AndAlso domanda Then
            ' A candidate code of "0" means no stored record, so the wording changes from
            ' discarding edits to abandoning a new registration.
            Dim testo As String = If(codicecandidato.Text <> "0", "Si conferma di voler annullare le modifiche apportate a questo iscritto ?", "Si conferma di voler annullare la procedura di registrazione 'Nuova Iscrizione' ?")
            ' No and Cancel both keep the form open.
            If MsgBox(testo, MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        End If
        Me.Dispose()
    End Sub

    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)
        ' Set once the modal dialog closes, whether or not the note changed.
        domanda = True
        btmNote.BackColor = If(txtNote.Text.Trim <> "", Color.Chartreuse, Color.Silver)
    End Sub

    ' Photo and signature are acquired in scansione, which starts from copies of the current ones.
    Private Sub foto_DoubleClick(sender As Object, e As EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
        ' Each slot gets its own new Bitmap copy, so scansione can alter or discard its images
        ' without touching foto or firma.
        If foto.Image IsNot Nothing Then
            scansione.fotosi.Text = "si"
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
        domanda = True
    End Sub

    ' delfoto/delfirma Tag "E" tells the save to delete the stored image.
    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click, delfirma.Click
        ' One handler serves both buttons; the sender picks the picture box, the word in the
        ' message and the placeholder label.
        Dim immagine As PictureBox = If(sender Is delfoto, foto, firma)
        If immagine.Image Is Nothing Then Exit Sub
        If MsgBox("Si conferma di voler cancellare questa " & If(sender Is delfoto, "foto", "firma") & " ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        domanda = True
        immagine.Image = Nothing
        If sender Is delfoto Then Label49.Visible = True Else Label50.Visible = True
        sender.Tag = "E"
    End Sub

    Private Sub btmStampe_Click(sender As Object, e As EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub

    ' Deposits of the candidate.
    Private Sub btnAcc_Click(sender As Object, e As EventArgs) Handles btnAcc.Click
        accontipratica(Me, tipoiscr)
    End Sub


    ' Current state of the duplicate or conversion on the C.E.D.
    Private Sub AggStato_Click(sender As Object, e As EventArgs) Handles AggStato.Click
        ' CStr of a missing selection gives an empty string, which InStr does not match, so no
        ' selection asks for the duplicate detail.
        Dim servizio As String = If(InStr(CStr(tipoiscr.SelectedItem), "CONV") <> 0, "dettaglioPrenotazioneConversione", "dettaglioPrenotazioneDuplicato")
        ' A non-empty reply marks the form as changed.
        If aggiornastatopratica(Me, servizio, "<dtt:marcaOperativa>" & propat.Text.Trim & "</dtt:marcaOperativa>", propat.Text) <> "" Then domanda = True
    End Sub
End Class
