' Validation and event handlers for the registration form's personal data: birth and residence
' locality lookup against a city database, foreign birth state, tax code and licence number
' checks, photo and signature handling, notes, licence categories and duplicate annotations.
' Locality validation runs an exact search and then a prefix search, fills province, postcode and
' CODCODF from a single match, and sends several matches to the riccomuni picker. Validating
' handlers set e.Cancel to keep focus on a bad field. The birth-place handlers share STAEST,
' PROVN, Locn and CODCODF, so a foreign state and an Italian birth place are kept mutually
' exclusive.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    Public WithEvents tPatPoss As GarbeTo.MyTextBox
    Public WithEvents txtNote As GarbeTo.MyTextBox

    ''' <summary>
    ''' Returns False only when the field must keep focus: nothing found, the picker closed without
    ''' a province, or a message was set while conferma was already False. Sender must be Locn or
    ''' Locr, because the code reads its name and text late-bound.
    ''' </summary>
    Private Function LOCN_Validaloca(sender As Object) As Boolean
        Dim locali As String = ""
        Dim conferma As Boolean = True

        'se il campo luogo non e' vuoto cerco in archivio
        '>>> Controllo se e' stata inserita una loc nascita estera


        If (sender.name = "Locn" And STAEST.SelectedIndex > 0) Then
            ' Any answer other than Yes empties the Italian birth locality and keeps the foreign
            ' state. Only Yes clears the foreign state, its locality and its code so the Italian
            ' lookup can go on.
            If MsgBox("Attenzione. Risulta selezionato uno 'Stato Estero' di nascita. Si desidera cancellare lo 'Stato Estero' per selezionare una 'Località Italiana'", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                Locn.Text = ""
                PROVN.SelectedIndex = 0
                Locn.BackColor = Color.White
                Return True
            Else
                STAEST.SelectedIndex = 0
                Loce.Text = ""
                Loce.BackColor = Color.White
                SiglaEst.Text = ""
                SiglaEst.BackColor = Color.White
            End If
        End If

        ' Editing the birth locality drops the old code, so CODCODF is filled again only from a
        ' match found below.
        If sender.name = "Locn" Then CODCODF.Text = ""

        locali = sender.text
        ' An empty or all-blank field passes without any database access.
        If Trim(locali) = "" Then
            Return True
        End If
        ' OleDb binds ? placeholders by position, not by name, so the two parameters below must
        ' stay in this order. The same text is tried against both the long and the short city
        ' name.
        Dim myQuery As String = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al " & _
        " from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso = ? or comune = ?  order by comesteso"
        Dim TabCitta As New DataTable
        Dim myCmd As New OleDbCommand
        Dim prima As Boolean = False
        Dim alternat As Boolean = False
        messag = ""
        Using MyConnection As New OleDbConnection(strconncitta)
            Try
                MyConnection.Open()
                myCmd = New OleDbCommand(myQuery, MyConnection)
                myCmd.Parameters.AddWithValue("@comesteso", locali)
                myCmd.Parameters.AddWithValue("@comune", locali)
                Using myReader As OleDbDataReader = myCmd.ExecuteReader()
                    ' The whole result set is loaded into a DataTable so its row count can choose
                    ' between a direct fill and the picker.
                    TabCitta.Load(myReader)
                End Using
                If TabCitta.Rows.Count > 0 Then
                    '
                    ' ho trovato=> validazione comune e prov
                    '
                    If TabCitta.Rows.Count = 1 Then
                        ' Exactly one row is taken as the answer: the field gets that row's
                        ' canonical comune, and province, code or postcode are set only when they
                        ' are not DBNull.
                        prima = True
                        If sender.name = "Locn" Then
                            Codf.BackColor = Color.White
                            Locn.Text = TabCitta.Rows(0).Item("comune").ToString
                            If Not IsDBNull(TabCitta.Rows(0).Item("sigla")) Then PROVN.Text = TabCitta.Rows(0).Item("sigla").ToString
                            If Not IsDBNull(TabCitta.Rows(0).Item("codf")) Then CODCODF.Text = TabCitta.Rows(0).Item("codf").ToString
                        End If
                        If sender.name = "Locr" Then
                            Locr.Text = TabCitta.Rows(0).Item("comune").ToString
                            If Not IsDBNull(TabCitta.Rows(0).Item("sigla")) Then PROVR.Text = TabCitta.Rows(0).Item("sigla").ToString
                            If Not IsDBNull(TabCitta.Rows(0).Item("cap")) Then Capr.Text = TabCitta.Rows(0).Item("cap").ToString
                            Capr.BackColor = Color.White
                        End If
                    Else
                        ' Several exact matches are not resolved here; they go to the picker after
                        ' the connection is closed.
                        alternat = True
                    End If
                Else
                    'se non trovo cerco con LIKE "..%"


                    TabCitta.Dispose()
                    ' The fallback runs only when the exact search finds nothing. It reuses the
                    ' open command with a new text and new parameters, so the old parameters must
                    ' be cleared first.
                    TabCitta = New DataTable
                    myQuery = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al " & _
                " from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso Like  ? or comune Like  ? order by comesteso"

                    myCmd.CommandText = myQuery
                    myCmd.Parameters.Clear()
                    ' A trailing % makes this a prefix search: typing "Ro" sends "Ro%" for both
                    ' columns, so every city starting with those letters is listed.
                    myCmd.Parameters.AddWithValue("@comesteso", locali & "%")
                    myCmd.Parameters.AddWithValue("@comune", locali & "%")
                    Using myReader2 As OleDbDataReader = myCmd.ExecuteReader()
                        TabCitta.Load(myReader2)
                    End Using
                    If TabCitta.Rows.Count > 0 Then
                        '
                        ' ho trovato=> validazione comune e prov
                        '
                        If TabCitta.Rows.Count = 1 Then
                            prima = True
                            If sender.name = "Locn" Then
                                Codf.BackColor = Color.White
                                Locn.Text = TabCitta.Rows(0).Item("comune").ToString
                                If Not IsDBNull(TabCitta.Rows(0).Item("sigla")) Then PROVN.Text = TabCitta.Rows(0).Item("sigla").ToString
                                If Not IsDBNull(TabCitta.Rows(0).Item("codf")) Then CODCODF.Text = TabCitta.Rows(0).Item("codf").ToString
                            End If
                            If sender.name = "Locr" Then
                                Locr.Text = TabCitta.Rows(0).Item("comune").ToString
                                If Not IsDBNull(TabCitta.Rows(0).Item("sigla")) Then PROVR.Text = TabCitta.Rows(0).Item("sigla").ToString
                                If Not IsDBNull(TabCitta.Rows(0).Item("cap")) Then Capr.Text = TabCitta.Rows(0).Item("cap").ToString
                                Capr.BackColor = Color.White
                            End If
                        Else
                            alternat = True
                        End If
                    Else
                        messag = "Nessuna corrispondenza in archivio località, provare a digitate le lettere iniziali per visualizzare un elenco."


                        ' No match in either search is the one case that sets conferma False
                        ' before the message, so the field keeps focus.
                        conferma = False


                    End If
                End If

            Catch myerror As Exception
                ' On a database error conferma is still True, so the message is shown and the
                ' field is accepted.
                messag = "Caricamento Località e Province : " & vbLf & myerror.Message
            End Try
            myCmd.Dispose()
        End Using

        If messag <> "" Then

            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            ' A message always ends validation here, before any focus move or picker.
            Return conferma

        End If

        If prima Then
            If sender.name = "Locn" Then Codf.Focus()
            If sender.NAME = "Locr" Then Topr.Focus()
            Return prima ''ho trovato uno solo e valido


        End If
        If alternat Then
            ' In a one-line If the statements after the colon are conditional too, so both the
            ' picker mode and the province reset apply only to the matching field.
            If sender.name = "Locn" Then riccomuni.posizione.Text = "0" : PROVN.SelectedIndex = 0
            If sender.name = "Locr" Then riccomuni.posizione.Text = "1" : PROVR.SelectedIndex = 0
            ' The picker gets the table of all matches and runs modally; the province combo left
            ' at index 0 above tells whether the user picked a row.
            riccomuni.eleComuni.DataSource = TabCitta
            riccomuni.ShowDialog(Me)
            ' A province above index 0 after the dialog means a city was chosen; otherwise the
            ' field fails validation.
            If sender.name = "Locn" Then
                If PROVN.SelectedIndex > 0 Then
                    Codf.Focus()
                Else
                    conferma = False
                End If
            End If
            If sender.NAME = "Locr" Then
                If PROVR.SelectedIndex > 0 Then
                    Topr.Focus()
                Else
                    conferma = False
                End If
            End If
        End If
        Return conferma  'è stato=> false => me lo salvo per essere gestito

    End Function
    ''' <summary>
    ''' Shared by both locality fields. An empty field resets its province, and for residence also
    ''' the postcode, instead of validating.
    ''' </summary>
    Private Sub locn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Locn.Validating, Locr.Validating
        If sender.text = "" Then
            If sender.NAME = "Locn" Then PROVN.SelectedIndex = 0
            If sender.NAME = "Locr" Then PROVR.SelectedIndex = 0 : Capr.Text = ""
            ' The birth code is cleared only when neither a foreign state nor an Italian birth
            ' locality is left to supply it.
            If STAEST.SelectedIndex = 0 And Locn.Text = "" Then
                CODCODF.Text = ""
            End If
        Else
            ''se mi rimane sul cmp locn
            If LOCN_Validaloca(sender) = False Then
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub foto_DoubleClick(sender As Object, e As EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label50.DoubleClick, Label49.DoubleClick

        ' With On Error Resume Next a failing copy is skipped and the next statement runs, so the
        ' dialog still opens.
        On Error Resume Next
        If (Not foto.Image Is Nothing) Then
            ' Each image is copied into new Bitmaps for three preview boxes, so the dialog does
            ' not share the form's Image objects. The "si" flags are set only for images that
            ' exist.
            scansione.fotosi.Text = "si"
            scansione.foto.Image = New Bitmap(foto.Image)
            scansione.foto2.Image = New Bitmap(foto.Image)
            scansione.fotoPrimaGomma.Image = New Bitmap(foto.Image)
        End If
        If (Not firma.Image Is Nothing) Then
            scansione.firmasi.Text = "si"
            scansione.firma.Image = New Bitmap(firma.Image)
            scansione.firma2.Image = New Bitmap(firma.Image)
            scansione.firmaprimagomma.Image = New Bitmap(firma.Image)
        End If
        scansione.ShowDialog(Me)
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' Users with livcooper 1 close without confirmation. Others are asked only when domanda is
        ' True, with different wording for an existing record and for a new one, which has
        ' codicecandidato "0".
        If livcooper <> 1 Then
            If codicecandidato.Text <> "0" Then
                If domanda = True Then
                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If
            Else
                If domanda = True Then
                    If MsgBox("Si conferma di voler annullare la procedura di registrazione 'Nuova Iscrizione' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Disposing closes the form; any answer other than Yes returns earlier and leaves it open.
        Me.Dispose()
    End Sub
    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)

        ' The notes button colour is set from this form's txtNote after the dialog closes: green
        ' when notes are not blank, grey otherwise.
        If txtNote.Text.Trim <> "" Then btmNote.BackColor = Color.Chartreuse Else btmNote.BackColor = Color.Silver
    End Sub


    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click
        If Not foto.Image Is Nothing Then
            If MsgBox("Si conferma di voler cancellare questa foto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                ' Clearing the image shows the placeholder label again, and the Tag "E" marks that
                ' the photo was removed.
                foto.Image = Nothing
                Label49.Visible = True
                delfoto.Tag = "E"
            End If
        End If
    End Sub

    Private Sub delfirma_Click(sender As Object, e As EventArgs) Handles delfirma.Click
        If Not firma.Image Is Nothing Then
            If MsgBox("Si conferma di voler cancellare questa firma ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                ' Same pattern as the photo: the placeholder label comes back and the Tag records
                ' the removal.
                firma.Image = Nothing
                Label50.Visible = True
                delfirma.Tag = "E"
            End If
        End If
    End Sub

    Private Sub Ntel1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Ntel1.KeyPress, Ntel2.KeyPress, Capr.KeyPress
        ' Only digit keys and backspace (code 8) reach phone and postcode boxes; every other key
        ' press is swallowed.
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then e.Handled = True
    End Sub

    Private Sub STAEST_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        ' Index 0 is the "no foreign state" entry. Choosing a real state with Italian birth data
        ' present asks before clearing that data.
        If STAEST.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Or PROVN.SelectedIndex > 0 Then
                'cancello la prov nascita ?
                Dim msgdue As String = ""
                If PROVN.SelectedIndex > 0 Then msgdue = "Attenzione. Risulta selezionata Provincia Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                ' This assignment comes second, so when both locality and province are set the
                ' locality message is the one shown.
                If Trim(Locn.Text) <> "" Then msgdue = "Attenzione. Risulta inserita una Località' Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                If MsgBox(msgdue, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then

                    Locn.Text = "" : Locn.BackColor = Color.White
                    PROVN.BackColor = Color.White
                    PROVN.DrawMode = DrawMode.Normal
                    PROVN.SelectedIndex = 0
                    ' The combo has an extra first entry, so combo index n reads Desteri row n-1:
                    ' index 3 takes the abbreviation and code from row 2.
                    SiglaEst.Text = frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString
                    CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
                    Loce.Focus()


                Else
                    ' Refusing rolls the choice back to no foreign state and moves on to the tax
                    ' code field.
                    STAEST.SelectedIndex = 0 : SiglaEst.Text = "" : Loce.Text = "" : SiglaEst.BackColor = Color.White : Loce.BackColor = Color.White : STAEST.BackColor = Color.White
                    Codf.Focus()
                End If

            Else
                SiglaEst.Text = frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
                SiglaEst.BackColor = Color.White : Loce.BackColor = Color.White : STAEST.BackColor = Color.White
                Loce.Focus()

            End If
        Else
            SiglaEst.Text = "" : Loce.Text = ""
            SiglaEst.BackColor = Color.White : Loce.BackColor = Color.White
        End If
    End Sub
    Private Sub emiss_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles emiss.Validated
        'cacolo della data di scadenza
        If Trim(npatposs.Text) <> "" Then
            ' Whenever the issue date is left, luogo is recalculated from the licence number and
            ' that date, but only when a number is present.
            luogo.Text = calcololuogo2(npatposs.Text, (emiss.MyDate.Text))
        End If
    End Sub


    Private Sub luogo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles luogo.Validated
        'cacolo della data di scadenza
        If Trim(npatposs.Text) <> "" Then
            luogo.Text = calcololuogo2(npatposs.Text, (emiss.MyDate.Text))
        End If
    End Sub


    Private Sub Npatposs_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles npatposs.Validating
        If Npatposs_Validated(sender) = False Then
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' The result goes through the function name. A number shorter than 9 characters after trimming
    ''' fails, yet luogo is still recalculated below.
    ''' </summary>
    Private Function Npatposs_Validated(ByVal sender As Object) As Boolean
        Npatposs_Validated = True

        If npatposs.Text.Trim <> "" Then
            If Len(Trim(npatposs.Text)) < 9 Then
                MsgBox("Attenzione. Il numero Patente digitato non è valido.")
                Npatposs_Validated = False
            End If

            ' cacolo locali
            luogo.Text = calcololuogo2(npatposs.Text, (emiss.MyDate.Text))

        End If

    End Function
    Private Sub Codf_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        ' A non-empty code shorter than 16 characters is refused. This check does not exit, but
        ' the 16-character check below cannot run for it.
        If Len(Trim(Codf.Text)) < 16 And Trim(Codf.Text) <> "" Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            e.Cancel = True
        End If
        If Len(Trim(Codf.Text)) = 16 Then
            If ValidCF(Codf.Text) = False Then

                ' A 16-character code that fails the ValidCF check can still be kept when the user
                ' answers Yes.
                If MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If


            Else
                ' The expected code is computed only when surname, name, a real birth date (not
                ' the empty mask "  /  /    "), SEX and the place code CODCODF are all present.
                If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) And SEX <> "" And CODCODF.Text <> "" Then
                    Dim codca As String = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)

                    'che comunque sia calcolabile
                    If Len(Trim(codca)) = 16 And codca <> Codf.Text Then


                        If MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Codf.Text = codca
                        End If
                    End If
                End If

            End If
        End If
    End Sub

    Private Function quadropatenti() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds tPatPoss as a comma-separated list in matrPatP order, each item being a checked
    ''' control's name without its first three characters. With two checked controls whose names end
    ''' in "B" and "C" the result is "B, C".
    ''' </summary>
    Private Sub RIEMPICAMPI()
        Dim i As Integer
        tPatPoss.Text = ""
        For i = 0 To matrPatP.Count - 1
            If matrPatP.Item(i).Checked Then
                If Trim(tPatPoss.Text) = "" Then
                    tPatPoss.Text = matrPatP.Item(i).Name.Substring(3)
                Else
                    tPatPoss.Text = tPatPoss.Text & ", " & matrPatP.Item(i).Name.Substring(3)
                End If
            End If
        Next
    End Sub

    ''' <summary>The categories held, under the name the documents (Stampe, stampepdf) read late-bound: tPatPoss.</summary>
    Public ReadOnly Property abiposs As MyTextBox
        Get
            Return tPatPoss
        End Get
    End Property


    Private Sub patrich_gotfocus(sender As Object, e As System.EventArgs) Handles STAEST.GotFocus, PROVN.GotFocus, PROVR.GotFocus, codautos.GotFocus, SESSO.GotFocus
        ' Highlights the combo that has focus in yellow; the LostFocus handler below sets it back
        ' to white.
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub patrich_LOSTFocus(sender As Object, e As System.EventArgs) Handles STAEST.LostFocus, PROVN.LostFocus, PROVR.LostFocus, codautos.LostFocus, SESSO.LostFocus
        sender.backcolor = Color.White
    End Sub
    Private Sub ann1AM_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ann1AM.Validating, ann1A1.Validating, ann1A2.Validating, ann1A.Validating, ann2AM.Validating, ann2A1.Validating, ann2A2.Validating, ann2A.Validating, ann3AM.Validating, ann3A1.Validating, ann3A2.Validating, ann3A.Validating, ann4AM.Validating, ann4A1.Validating, ann4A2.Validating, ann4A.Validating, ann5AM.Validating, ann5A1.Validating, ann5A2.Validating, ann5A.Validating, ann1BE.Validating, ann2BE.Validating, ann3BE.Validating, ann4BE.Validating, ann5BE.Validating, ann1B1.Validating, ann2B1.Validating, ann3B1.Validating, ann4B1.Validating, ann5B1.Validating, ann1B.Validating, ann2B.Validating, ann3B.Validating, ann4B.Validating, ann5B.Validating, ann1CE.Validating, ann2CE.Validating, ann3CE.Validating, ann4CE.Validating, ann5CE.Validating, ann1C1E.Validating, ann2C1E.Validating, ann3C1E.Validating, ann4C1E.Validating, ann5C1E.Validating, ann1C1.Validating, ann2C1.Validating, ann3C1.Validating, ann4C1.Validating, ann5C1.Validating, ann1C.Validating, ann2C.Validating, ann3C.Validating, ann4C.Validating, ann5C.Validating, ann1DE.Validating, ann2DE.Validating, ann3DE.Validating, ann4DE.Validating, ann5DE.Validating, ann1D1E.Validating, ann2D1E.Validating, ann3D1E.Validating, ann4D1E.Validating, ann5D1E.Validating, ann1D1.Validating, ann2D1.Validating, ann3D1.Validating, ann4D1.Validating, ann5D1.Validating, ann1D.Validating, ann2D.Validating, ann3D.Validating, ann4D.Validating, ann5D.Validating
        ' The sender's Tag picks its group in matrANN. Choosing, in one combo, an item already
        ' selected in another combo of the same group is refused, and the list is reopened. Combos
        ' left at index 0 are never compared, and the warning appears only while Abilitaz is
        ' visible.
        For i = 0 To matrANN(sender.tag).Count - 1
            If matrANN(sender.tag).Item(i).SelectedIndex > 0 Then
                If matrANN(sender.tag).Item(i).Name <> sender.name And matrANN(sender.tag).Item(i).SelectedItem = sender.selecteditem Then
                    If Abilitaz.Visible Then
                        MsgBox("Attenzione l'annotazione scelta è stata già selezionata.")
                    End If
                    e.Cancel = True
                    sender.DroppedDown = True
                    Exit Sub
                End If
            End If
        Next

    End Sub

End Class
