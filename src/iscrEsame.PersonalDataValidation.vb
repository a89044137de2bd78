' Handles the personal-data fields of the enrolment form: birthplace versus foreign state of
' birth, residence locality, tax code, identity and licence documents, photo and signature, notes
' and the exit button. Locality fields are checked against the city and province tables through
' OleDb, and when a name matches more than one row the choice goes to the riccomuni dialog. The
' shared flag domanda is set True by almost every edit, and the exit button reads it to decide
' whether to ask before closing. CODCODF holds the code of the birthplace, Italian or foreign, and
' Codf_Validating reads it to rebuild the tax code.
Imports System.Data.OleDb
Imports System.ComponentModel
Partial Public Class iscrEsame
    Inherits Form

    Public WithEvents SiglaEst As MyTextBox
    Public WithEvents Label50 As Label
    Public WithEvents Label49 As Label
    Public WithEvents firma As PictureBox
    Public WithEvents foto As PictureBox
    Public WithEvents delfirma As Button
    Public WithEvents delfoto As Button
    Public WithEvents CODCODF As Label
    ''' <summary>
    ''' rildoc and emiss are date controls whose text is read through MyDate.Text when recomputing
    ''' the document issuing place.
    ''' </summary>
    Public WithEvents rildoc As MiaData
    Public WithEvents luogodoc As MyTextBox
    Public WithEvents Ndoc As MyTextBox
    Public WithEvents tipdoc As ComboBox
    Public WithEvents TIPOISCR As ComboBox
    Public WithEvents npatposs As MyTextBox
    Public WithEvents emiss As MiaData
    Public WithEvents luogo As MyTextBox
    Public WithEvents txtNote As MyTextBox


    ''' <summary>
    ''' Only fills the foreign code fields when no Italian birthplace is typed; the conflicting case
    ''' is handled in STAEST_Validating. Index 0 of STAEST is the empty entry, so frmmenu.Desteri is
    ''' read at SelectedIndex - 1 (for example index 3 reads row 2).
    ''' </summary>
    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True
        If Trim(Locn.Text) = "" Then
            PROVN.SelectedIndex = 0
            If STAEST.SelectedIndex = 0 Then
                SiglaEst.Text = ""
                CODCODF.Text = ""
            Else
                SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
            End If

        End If
    End Sub
    ''' <summary>
    ''' Serves both Locn (birthplace) and Locr (residence). It returns False to keep focus in the
    ''' field and True to let it go. Lookup is in two passes: first an exact match on comesteso or
    ''' comune, then, if nothing matched, a prefix match with LIKE. One row fills the field
    ''' directly, and several rows open riccomuni.
    ''' </summary>
    Private Function LOCN_Validaloca(sender As Object) As Boolean
        Dim loc As String = "", va As Boolean = True
        If sender.name = "Locn" And STAEST.SelectedIndex > 0 Then

            ' Yes drops the foreign state and goes on with the Italian lookup. No or Cancel
            ' empties Locn instead and accepts the field, so the foreign state stays.
            If MsgBox("Attenzione. Risulta selezionato uno 'Stato Estero' di nascita. Si desidera cancellare lo 'Stato Estero' per selezionare una 'Località Italiana'", MsgBoxStyle.YesNoCancel) = vbYes Then
                STAEST.SelectedIndex = 0
                Loce.Text = ""
                Loce.BackColor = Color.White
                SiglaEst.Text = ""
                SiglaEst.BackColor = Color.White

            Else
                Locn.Text = ""
                PROVN.SelectedIndex = 0
                Locn.BackColor = Color.White
                Return True
            End If
        End If
        ' CODCODF is cleared before the lookup so that a failed lookup on Locn does not leave the
        ' code of a previous town.
        If sender.name = "Locn" Then
            CODCODF.Text = ""
        End If
        loc = CType(sender.text, String)
        If Trim(loc) = "" Then Return True
        ' OleDb binds ? placeholders by position, not by name, so the same text is added twice to
        ' match comesteso and comune.
        Dim sql As String = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al  from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso = ? or comune = ?  order by comesteso"
        Dim dt As New DataTable
        Dim cmd2 As New OleDbCommand
        Dim scelta1Trovata As Boolean = False
        Dim scelta2Trovata As Boolean = False

        messag = ""
        Using ConnGARBETO As New OleDbConnection(strconncitta)
            Try
                ConnGARBETO.Open()
                cmd2 = New OleDbCommand(sql, ConnGARBETO)
                cmd2.Parameters.AddWithValue("@loc1", loc)
                cmd2.Parameters.AddWithValue("@loc2", loc)
                Using rs = cmd2.ExecuteReader
                    dt.Load(rs)
                End Using
                If dt.Rows.Count > 0 Then
                    If dt.Rows.Count = 1 Then
                        scelta1Trovata = True
                        If sender.name = "Locn" Then
                            Codf.BackColor = Color.White 'comune pulito riconquista il colore bianco
                            Locn.Text = dt.Rows(0)("comune").ToString
                            If Not IsDBNull(dt.Rows(0)("sigla")) Then PROVN.Text = dt.Rows(0)("sigla").ToString
                            If Not IsDBNull(dt.Rows(0)("codf")) Then CODCODF.Text = dt.Rows(0)("codf").ToString
                        End If
                        If sender.name = "Locr" Then
                            Locr.Text = dt.Rows(0)("comune").ToString
                            If Not IsDBNull(dt.Rows(0)("sigla")) Then PROVR.Text = dt.Rows(0)("sigla").ToString
                            If Not IsDBNull(dt.Rows(0)("cap")) Then Capr.Text = dt.Rows(0)("cap").ToString
                            Capr.BackColor = Color.White
                        End If
                    Else
                        scelta2Trovata = True
                    End If
                Else
                    ' The second pass reuses the same command and connection. The parameters are
                    ' cleared and re-added with a trailing % so that, for example, "ROM" matches
                    ' every town starting with ROM.
                    dt.Dispose()
                    dt = New DataTable
                    sql = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al  from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso Like  ? or comune Like  ? order by comesteso"
                    cmd2.CommandText = sql
                    cmd2.Parameters.Clear()
                    cmd2.Parameters.AddWithValue("@loc1", loc & "%")
                    cmd2.Parameters.AddWithValue("@loc2", loc & "%")
                    Using rs = cmd2.ExecuteReader
                        dt.Load(rs)
                    End Using
                    If dt.Rows.Count > 0 Then
                        If dt.Rows.Count = 1 Then
                            scelta1Trovata = True
                            If sender.name = "Locn" Then
                                Codf.BackColor = Color.White 'comune pulito riconquista il colore bianco
                                Locn.Text = dt.Rows(0)("comune").ToString
                                If Not IsDBNull(dt.Rows(0)("sigla")) Then PROVN.Text = dt.Rows(0)("sigla").ToString
                                If Not IsDBNull(dt.Rows(0)("codf")) Then CODCODF.Text = dt.Rows(0)("codf").ToString
                            End If
                            If sender.name = "Locr" Then
                                Locr.Text = dt.Rows(0)("comune").ToString
                                If Not IsDBNull(dt.Rows(0)("sigla")) Then PROVR.Text = dt.Rows(0)("sigla").ToString
                                If Not IsDBNull(dt.Rows(0)("cap")) Then Capr.Text = dt.Rows(0)("cap").ToString
                                Capr.BackColor = Color.White
                            End If
                        Else
                            scelta2Trovata = True
                        End If
                    Else
                        ' Only this branch sets va to False. On an exception the message is shown
                        ' but va is still True, so the field is accepted.
                        messag = "Nessuna corrispondenza in archivio località, provare a digitate le lettere iniziali per visualizzare un elenco."
                        va = False
                    End If
                End If
            Catch ex As Exception
                messag = "Caricamento Località e Province : " & vbLf & ex.Message
            End Try
            cmd2.Dispose()
        End Using
        ' messag was reset before the lookup, so a non-empty value here comes only from this call.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Return va
        ElseIf scelta1Trovata Then
            If sender.name = "Locn" Then Codf.Focus()
            If sender.NAME = "Locr" Then Topr.Focus()
            Return scelta1Trovata
        Else
            ' Before the dialog opens, the matching province combo is reset to 0, and posizione
            ' tells riccomuni which field the rows are for ("0" birthplace, "1" residence). After
            ' the dialog closes, the choice counts as made only if the province combo is above
            ' index 0 again. Otherwise va becomes False and focus stays in the field.
            If scelta2Trovata Then
                If sender.name = "Locn" Then
                    riccomuni.posizione.Text = "0"
                    PROVN.SelectedIndex = 0

                End If
                If sender.name = "Locr" Then
                    riccomuni.posizione.Text = "1"
                    PROVR.SelectedIndex = 0
                End If
                riccomuni.eleComuni.DataSource = dt
                riccomuni.ShowDialog(Me)
                If sender.name = "Locn" Then
                    If PROVN.SelectedIndex > 0 Then
                        Codf.Focus()
                    Else
                        va = False
                    End If
                End If
                If sender.NAME = "Locr" Then
                    If PROVR.SelectedIndex > 0 Then
                        Topr.Focus()
                    Else
                        va = False
                    End If
                End If
            End If
            Return va
        End If
    End Function

    ''' <summary>
    ''' An empty field skips the lookup and clears its dependent values: the province for both
    ''' fields, and also the postal code for Locr. CODCODF is cleared only when no foreign state and
    ''' no Italian birthplace remain. Any other text goes through LOCN_Validaloca, and a False
    ''' result cancels the move of focus.
    ''' </summary>
    Private Sub locn_Validating(sender As Object, e As CancelEventArgs) Handles Locn.Validating, Locr.Validating
        If sender.text = "" Then
            If sender.NAME = "Locn" Then
                PROVN.SelectedIndex = 0
            End If
            If sender.NAME = "Locr" Then
                PROVR.SelectedIndex = 0
                Capr.Text = ""
            End If
            If STAEST.SelectedIndex = 0 And Locn.Text = "" Then
                CODCODF.Text = ""
            End If
        Else
            If LOCN_Validaloca(sender) = False Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Errors are ignored for the whole handler. Each image is copied into new Bitmaps, so the
    ''' three picture boxes on scansione get copies of the image rather than the same object. The
    ''' fotosi and firmasi labels are set to "si" only for the images that exist. domanda is set
    ''' after the dialog whether or not anything changed there.
    ''' </summary>
    Private Sub foto_DoubleClick(sender As Object, e As EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
        On Error Resume Next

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

    ''' <summary>
    ''' When livcooper is 1, the form closes without asking. Otherwise, if domanda is True, it asks
    ''' before closing, with a different message when codicecandidato is "0". Any answer but Yes
    ''' keeps the form open.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles btmback.Click

        If livcooper <> 1 Then 'se non si è self controlla se la domanda va fatta
            If codicecandidato.Text <> "0" Then
                If domanda = True Then
                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                End If
            Else
                If domanda = True Then
                    If MsgBox("Si conferma di voler annullare la procedura di registrazione 'Nuova Iscrizione' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                End If
            End If
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The button colour follows this form's txtNote after the dialog: Chartreuse when it has
    ''' non-blank text, Silver otherwise.
    ''' </summary>
    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)
        domanda = True
        If txtNote.Text.Trim <> "" Then
            btmNote.BackColor = Color.Chartreuse
        Else
            btmNote.BackColor = Color.Silver
        End If

    End Sub

    ''' <summary>
    ''' Clearing the photo makes Label49 visible again, and Tag "E" records on the button that the
    ''' photo was deleted. delfirma does the same for the signature with Label50.
    ''' </summary>
    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click
        If foto.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa foto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                domanda = True
                foto.Image = Nothing
                Label49.Visible = True
                delfoto.Tag = "E"
            End If
        End If
    End Sub

    Private Sub delfirma_Click(sender As Object, e As EventArgs) Handles delfirma.Click
        If firma.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa firma ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                domanda = True
                firma.Image = Nothing
                Label50.Visible = True
                delfirma.Tag = "E"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lets through only characters IsNumeric accepts and backspace (code 8). Every other key is
    ''' marked handled and never reaches the field.
    ''' </summary>
    Private Sub Ntel1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ntel1.KeyPress, Ntel2.KeyPress, txtdistanza.KeyPress, txtvelocita.KeyPress, nreg.KeyPress, Capr.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            If Asc(e.KeyChar) <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the birthplace either foreign or Italian, not both. If both a province and a locality
    ''' are set, the locality message wins because it is assigned last. Yes clears the Italian
    ''' birthplace and loads the foreign codes. No returns STAEST to the empty entry and moves to
    ''' Codf.
    ''' </summary>
    Private Sub STAEST_Validating(sender As Object, e As CancelEventArgs) Handles STAEST.Validating
        If STAEST.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Or PROVN.SelectedIndex > 0 Then

                Dim msg As String = ""
                If PROVN.SelectedIndex > 0 Then msg = "Attenzione. Risulta selezionata Provincia Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                If Trim(Locn.Text) <> "" Then msg = "Attenzione. Risulta inserita una Località' Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                If MsgBox(msg, MsgBoxStyle.YesNoCancel) = vbYes Then
                    Locn.Text = ""
                    Locn.BackColor = Color.White
                    PROVN.BackColor = Color.White
                    PROVN.DrawMode = DrawMode.Normal
                    PROVN.SelectedIndex = 0
                    SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                    CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                    Loce.Focus()
                Else
                    STAEST.SelectedIndex = 0
                    SiglaEst.Text = ""
                    Loce.Text = ""
                    SiglaEst.BackColor = Color.White
                    Loce.BackColor = Color.White
                    STAEST.BackColor = Color.White
                    Codf.Focus()
                End If
            Else
                ' No Italian birthplace conflicts, so the foreign codes are loaded from row
                ' SelectedIndex - 1 and focus goes to Loce.
                SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                SiglaEst.BackColor = Color.White
                Loce.BackColor = Color.White
                STAEST.BackColor = Color.White
                Loce.Focus()
            End If
        Else
            ' With no foreign state, the foreign abbreviation and place are emptied. CODCODF is
            ' left as it is.
            SiglaEst.Text = ""
            Loce.Text = ""
            SiglaEst.BackColor = Color.White
            Loce.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Itipdoc holds the document type seen at the last validation, so the issuing place is
    ''' recomputed only when the type really changed. The current luogodoc value is passed in and
    ''' replaced by the result.
    ''' </summary>
    Private Sub tipdoc_Validated(sender As Object, e As EventArgs) Handles tipdoc.Validated
        If Itipdoc <> tipdoc.SelectedIndex Then
            domanda = True
            If Trim(Ndoc.Text) <> "" Then
                luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
            End If
        End If
        Itipdoc = tipdoc.SelectedIndex
    End Sub

    ''' <summary>
    ''' Any validation of the issue date recomputes the place, as long as a document number exists.
    ''' </summary>
    Private Sub rildoc_Validated(sender As Object, e As EventArgs) Handles rildoc.Validated
        If Trim(Ndoc.Text) <> "" Then
            luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
        End If
        domanda = True

    End Sub

    ''' <summary>
    ''' The licence place is derived from the licence number and its issue date through
    ''' calcololuogo2. Without a number, luogo is left unchanged.
    ''' </summary>
    Private Sub emiss_Validated(sender As Object, e As EventArgs) Handles emiss.Validated
        domanda = True
        If Trim(npatposs.Text) <> "" Then
            luogo.Text = calcololuogo2(npatposs.Text, emiss.MyDate.Text)
        End If

    End Sub

    ''' <summary>
    ''' SEX feeds the tax code check in Codf_Validating: "M", "F", or empty for the first entry.
    ''' </summary>
    Private Sub SESSO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SESSO.SelectedIndexChanged
        domanda = True
        If SESSO.SelectedItem = "UOMO" Then SEX = "M"
        If SESSO.SelectedItem = "DONNA" Then SEX = "F"
        If SESSO.SelectedIndex = 0 Then SEX = ""
    End Sub

    ''' <summary>
    ''' Checks the tax code in two steps. From 1 to 15 characters, the code is rejected and focus is
    ''' kept. At 16 characters, a code that ValidCF rejects can be kept only with the user's
    ''' consent.
    ''' </summary>
    Private Sub Codf_Validating(sender As Object, e As CancelEventArgs) Handles Codf.Validating
        Dim coddig As String
        If Len(Trim(Codf.Text)) < 16 And Trim(Codf.Text) <> "" Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            e.Cancel = True
        End If
        If Len(Trim(Codf.Text)) = 16 Then
            If ValidCF(Codf.Text) = False Then
                If MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                ' A code that ValidCF accepts is compared with the one CalcCF builds from surname,
                ' name, birth date, SEX and CODCODF. "  /  /    " is the text of an empty date
                ' mask, so all six inputs must be filled. The comparison uses the untrimmed Codf
                ' text, and replacing it is offered only when CalcCF returns 16 characters.
                If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) And SEX <> "" And CODCODF.Text <> "" Then

                    coddig = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)

                    If Len(Trim(coddig)) = 16 And coddig <> Codf.Text Then

                        If MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Codf.Text = coddig
                        End If

                    End If
                End If
            End If
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Copies the candidate's name, surname and registration date into acconti's labels. The
    ''' licence and enrolment type are copied only when a real entry above index 0 is chosen,
    ''' otherwise acconti keeps whatever those labels held before.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles btnAcc.Click
        acconti.lnome.Text = Nom.Text
        acconti.lcognome.Text = cog.Text
        If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
        acconti.ldatareg.Text = datiscr.MyDate.Text
        If TIPOISCR.SelectedIndex > 0 Then acconti.ltipoiscr.Text = TIPOISCR.SelectedItem


        acconti.ShowDialog()
    End Sub
End Class
