' Validates and fills the birth and residence place fields of a registration form from an OLE DB
' places database, and handles the form's photo, signature, notes, exit, tax-code and focus-colour
' events. The Validating handler for Locn and Locr calls LOCN_Validaloca, which tries an exact
' name match, then a prefix match, and either fills town, province and code or CAP from a single
' row or passes several rows to the riccomuni dialog for a choice. An Italian birth locality and a
' foreign birth state (STAEST) are kept exclusive: each validator offers to clear the other.
' CODCODF, filled by either path, and SEX, set from SESSO, feed the consistency check in
' Codf_Validating, which is skipped while any of its inputs is still empty.
Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cerca e carica dalle tabelle Comuni e Province 
    ''' il comune e la provincia corrispondente
    ''' </summary>
    Private Function LOCN_Validaloca(sender As Object) As Boolean
        ' Returns True when the field may be left and False when locn_Validating must cancel the
        ' focus change; sender is late-bound, so name and text are resolved at run time.
        Dim valorere As String = ""
        Dim tornavalidazione As Boolean = True
        Dim strSQLloca As String
        ' Only the Locn field conflicts with a selected foreign state; index 0 of STAEST is the
        ' empty entry.
        If sender.name = "Locn" And STAEST.SelectedIndex > 0 Then
            ' Only Yes clears the foreign state and goes on to the lookup; No and Cancel both
            ' empty the typed locality and return True, so the field is left blank without a
            ' query.
            If MsgBox("Attenzione. Risulta selezionato uno 'Stato Estero' di nascita. Si desidera cancellare lo 'Stato Estero' per selezionare una 'Località Italiana'", vbYesNoCancel) = vbYes Then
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
        ' The previous town's code is cleared before the lookup, so a failed or abandoned lookup
        ' cannot leave a stale code next to new text; Locr never sets CODCODF.
        If sender.name = "Locn" Then CODCODF.Text = ""
        valorere = sender.text
        ' Blank or whitespace-only input needs no query and is accepted.
        If Trim(valorere) = "" Then
            Return True
        Else
            ' First pass: exact match on either the extended or the short name; the two positional
            ' OLE DB "?" placeholders are bound in the order the parameters are added.
            strSQLloca = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al  " &
                            "from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where " &
                            "comesteso = ? or comune = ? " &
                            " order by comesteso"
            Dim dataTables As New DataTable
            Dim oleDbCommand1 As New OleDb.OleDbCommand
            Dim ok As Boolean = False
            Dim aggiu As Boolean = False
            ' messag is reset so that only an error or no-match message raised by this call
            ' triggers the msgeca dialog below.
            messag = ""
            Using conn As New OleDb.OleDbConnection(strconncitta)
                Try
                    conn.Open()
                    oleDbCommand1 = New OleDb.OleDbCommand(strSQLloca, conn)
                    oleDbCommand1.Parameters.AddWithValue("?", valorere)
                    oleDbCommand1.Parameters.AddWithValue("?", valorere)
                    ' esegue query per localita/comune identico IN CONN COMUNI
                    Using c = oleDbCommand1.ExecuteReader
                        dataTables.Load(c)
                    End Using
                    ' One row is taken as the answer, several rows set aggiu for the picker
                    ' dialog, and zero rows fall through to a prefix search.
                    If dataTables.Rows.Count > 0 Then
                        If dataTables.Rows.Count = 1 Then
                            ok = True
                            If sender.name = "Locn" Then
                                Codf.BackColor = Color.White
                                ' The box is rewritten with the short comune column even when the
                                ' match came from comesteso; a null province or code leaves the
                                ' existing value.
                                Locn.Text = dataTables.Rows(0).Item("comune").ToString
                                If Not IsDBNull(dataTables.Rows(0).Item("sigla")) Then
                                    PROVN.Text = dataTables.Rows(0).Item("sigla").ToString
                                End If
                                If Not IsDBNull(dataTables.Rows(0).Item("codf")) Then
                                    CODCODF.Text = dataTables.Rows(0).Item("codf").ToString
                                End If
                            End If
                            ' For the residence field the CAP is filled instead of the cadastral
                            ' code.
                            If sender.name = "Locr" Then
                                Locr.Text = dataTables.Rows(0).Item("comune").ToString
                                If Not IsDBNull(dataTables.Rows(0).Item("sigla")) Then
                                    PROVR.Text = dataTables.Rows(0).Item("sigla").ToString
                                End If
                                If Not IsDBNull(dataTables.Rows(0).Item("cap")) Then
                                    Capr.Text = dataTables.Rows(0).Item("cap").ToString
                                End If
                                Capr.BackColor = Color.White
                            End If
                        Else
                            aggiu = True
                        End If
                    Else
                        ' A fresh table is used so the second Load does not add to the first
                        ' result set.
                        dataTables.Dispose()
                        dataTables = New DataTable
                        'RICERCO LOCALITA ' IN CITTA.MDB
                        strSQLloca = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al  " &
                                          "from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where " &
                                          "comesteso Like ? or comune Like ? " &
                                          "order by comesteso"
                        ' The same open command is reused with new text; without Parameters.Clear
                        ' four values would be bound to two placeholders.
                        oleDbCommand1.CommandText = strSQLloca
                        oleDbCommand1.Parameters.Clear()
                        ' The "%" wildcard makes Like a prefix match: typing "ROM" matches every
                        ' name starting with ROM, and a single such row is accepted exactly like
                        ' an exact hit.
                        oleDbCommand1.Parameters.AddWithValue("?", valorere & "%")
                        oleDbCommand1.Parameters.AddWithValue("?", valorere & "%")
                        Using c = oleDbCommand1.ExecuteReader
                            dataTables.Load(c)
                        End Using
                        If dataTables.Rows.Count > 0 Then
                            If dataTables.Rows.Count = 1 Then
                                ok = True
                                If sender.name = "Locn" Then
                                    Codf.BackColor = Color.White
                                    Locn.Text = dataTables.Rows(0).Item("comune").ToString
                                    If Not IsDBNull(dataTables.Rows(0).Item("sigla")) Then
                                        PROVN.Text = dataTables.Rows(0).Item("sigla").ToString
                                    End If
                                    If Not IsDBNull(dataTables.Rows(0).Item("codf")) Then
                                        CODCODF.Text = dataTables.Rows(0).Item("codf").ToString
                                    End If
                                End If
                                If sender.name = "Locr" Then
                                    Locr.Text = dataTables.Rows(0).Item("comune").ToString
                                    If Not IsDBNull(dataTables.Rows(0).Item("sigla")) Then
                                        PROVR.Text = dataTables.Rows(0).Item("sigla").ToString
                                    End If
                                    If Not IsDBNull(dataTables.Rows(0).Item("cap")) Then
                                        Capr.Text = dataTables.Rows(0).Item("cap").ToString
                                    End If
                                    Capr.BackColor = Color.White
                                End If
                            Else
                                ' una porzione di località trovata, ma ch e almeno puo servire per circoscrivere una ricerca
                                aggiu = True
                            End If
                        Else
                            ' No prefix match either: the message is shown and False keeps the
                            ' focus in the field.
                            messag = "Nessuna corrispondenza in archivio località, provare a digitate le lettere iniziali per visualizzare un elenco."
                            tornavalidazione = False
                        End If
                    End If
                Catch ex As Exception
                    ' On a database error tornavalidazione stays True, so after the message the
                    ' user can still leave the field.
                    messag = "Caricamento Località e Province : " & vbLf & ex.Message
                End Try
                oleDbCommand1.Dispose()
            End Using
            ' A message takes precedence over everything else; on a unique match focus moves to
            ' the next field of the relevant section.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                Return tornavalidazione
            ElseIf ok Then
                If sender.name = "Locn" Then Codf.Focus()
                If sender.NAME = "Locr" Then Topr.Focus()
                Return ok
            Else
                If aggiu Then
                    ' posizione tells riccomuni which field group it is serving; the province
                    ' combo is reset so its index after the dialog shows whether a choice was
                    ' made.
                    If sender.name = "Locn" Then riccomuni.posizione.Text = "0" : PROVN.SelectedIndex = 0
                    If sender.name = "Locr" Then riccomuni.posizione.Text = "1" : PROVR.SelectedIndex = 0
                    ' The whole result table, from whichever pass produced several rows, becomes
                    ' the dialog's list.
                    riccomuni.eleComuni.DataSource = dataTables
                    riccomuni.ShowDialog(Me)
                    If sender.name = "Locn" Then
                        ' A province index above 0 after the dialog closes counts as a completed
                        ' choice; otherwise validation fails and focus stays.
                        If PROVN.SelectedIndex > 0 Then
                            Codf.Focus()
                        Else
                            tornavalidazione = False
                        End If
                    End If
                    If sender.NAME = "Locr" Then
                        If PROVR.SelectedIndex > 0 Then
                            Topr.Focus()
                        Else
                            tornavalidazione = False
                        End If
                    End If
                End If
                Return tornavalidazione
            End If
        End If
    End Function
    ''' <summary>
    ''' Shared by both place boxes; an empty box clears the dependent province (and CAP for
    ''' residence) without any lookup.
    ''' </summary>
    Private Sub locn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Locr.Validating, Locn.Validating
        ' The test is on the untrimmed text, so whitespace-only input goes to LOCN_Validaloca,
        ' which accepts it after Trim.
        If sender.text = "" Then
            If sender.NAME = "Locn" Then PROVN.SelectedIndex = 0
            If sender.NAME = "Locr" Then
                PROVR.SelectedIndex = 0
                Capr.Text = ""
            End If
            'cancello CODcc o codice catastale per stato estero
            If STAEST.SelectedIndex = 0 And Locn.Text = "" Then CODCODF.Text = ""
        Else
            ' A False result cancels the focus change, keeping the user in the place field.
            If Not LOCN_Validaloca(sender) Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking either picture or either placeholder label opens the scan dialog; each image
    ''' present is copied into three new Bitmaps there and its flag set to "si", while an absent
    ''' image leaves the dialog's fields as they were.
    ''' </summary>
    Private Sub foto_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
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
    End Sub

    ''' <summary>
    ''' Users with livcooper 1 leave without being asked; for others the prompt depends on whether
    ''' codicecandidato is "0" (new registration per the message) and runs only while domanda is
    ''' set.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmback.Click
        If livcooper <> 1 Then
            If codicecandidato.Text <> "0" Then
                If domanda Then
                    ' Anything but Yes, including Cancel, keeps the form open.
                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                End If
            Else
                If domanda Then
                    If MsgBox("Si conferma di voler annullare la procedura di registrazione 'Nuova Iscrizione' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                End If
            End If
        End If
        ' Dispose closes the form without saving.
        Me.Dispose()
    End Sub

    Private Sub btmNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmNote.Click
        ' The notes text is handed to VisNote; after the dialog closes the button turns green if
        ' this form's notes box is non-blank and silver otherwise.
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)
        If txtNote.Text.Trim <> "" Then
            btmNote.BackColor = Color.Chartreuse
        Else
            btmNote.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Deletion needs an existing image and a Yes; the placeholder label reappears and the button's
    ''' Tag is set to "E" after removal.
    ''' </summary>
    Private Sub delfoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delfoto.Click
        If foto.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa foto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                foto.Image = Nothing
                Label49.Visible = True
                delfoto.Tag = "E"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the photo: the signature is removed only on Yes, and delfirma.Tag becomes "E".
    ''' </summary>
    Private Sub delfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delfirma.Click
        If firma.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa firma ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                firma.Image = Nothing
                Label50.Visible = True
                delfirma.Tag = "E"
            End If
        End If
    End Sub

    Private Sub Ntel1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ntel1.KeyPress, Ntel2.KeyPress, Capr.KeyPress
        ' Lets through only keys that IsNumeric accepts plus Backspace (character code 8); every
        ' other key is swallowed.
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then e.Handled = True
    End Sub
    Private Sub STAEST_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        ' Index 0 is the empty entry, so Desteri is read at SelectedIndex - 1: choosing the fourth
        ' list item (index 3) reads row 2.
        If STAEST.SelectedIndex > 0 Then
            ' Se è presente localita comune accetto solo la cancellazione di una non 
            ' dell'altra e viceversa senza creare conflitto di indirizzi possibili
            If Trim(Locn.Text) <> "" Or PROVN.SelectedIndex > 0 Then
                Dim stringaCanc As String = ""
                ' When both a province and a locality are set, the locality message wins because
                ' it is assigned second.
                If PROVN.SelectedIndex > 0 Then
                    stringaCanc = "Attenzione. Risulta selezionata Provincia Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                If Trim(Locn.Text) <> "" Then
                    stringaCanc = "Attenzione. Risulta inserita una Località' Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                ' Yes clears the Italian birth place and loads the chosen state's sigla and code;
                ' any other answer drops the foreign state instead, so the two never stay filled
                ' together.
                If MsgBox(stringaCanc, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                    ' OK cancello quello corrispondene all' estero
                    Locn.Text = ""
                    Locn.BackColor = Color.White
                    PROVN.BackColor = Color.White
                    PROVN.DrawMode = DrawMode.Normal
                    PROVN.SelectedIndex = 0
                    SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                    CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                    Loce.Focus()
                Else
                    ' passo a vuoto scegliendo niente dalla lista delle localita estere
                    STAEST.SelectedIndex = 0
                    SiglaEst.Text = ""
                    Loce.Text = ""
                    SiglaEst.BackColor = Color.White
                    Loce.BackColor = Color.White
                    STAEST.BackColor = Color.White
                    Codf.Focus()
                End If
            Else
                ' No Italian birth place: the state's sigla and code are loaded directly and focus
                ' moves to Loce.
                SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                SiglaEst.BackColor = Color.White
                Loce.BackColor = Color.White
                STAEST.BackColor = Color.White
                Loce.Focus()
            End If
        Else
            ' Clearing the state also clears its sigla and locality text; CODCODF is left for the
            ' place validators to manage.
            SiglaEst.Text = ""
            Loce.Text = ""
            SiglaEst.BackColor = Color.White
            Loce.BackColor = Color.White
        End If
    End Sub

    Private Sub SESSO_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SESSO.SelectedIndexChanged
        ' Any change of sex marks the record as modified, so leaving via btmback asks for
        ' confirmation.
        domanda = True
        If SESSO.SelectedItem = "UOMO" Then SEX = "M"
        If SESSO.SelectedItem = "DONNA" Then SEX = "F"
        ' The first entry clears SEX, which disables the tax-code consistency check.
        If SESSO.SelectedIndex = 0 Then SEX = ""
    End Sub
    Private Sub Codf_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        ' A non-empty code shorter than 16 characters is always rejected.
        If Len(Trim(Codf.Text)) < 16 And Trim(Codf.Text) <> "" Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            e.Cancel = True
        End If
        If Len(Trim(Codf.Text)) = 16 Then
            ' A code failing ValidCF may still be kept on the user's choice; either way the
            ' consistency check is skipped.
            If Not ValidCF(Codf.Text) Then
                If MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    e.Cancel = True
                End If
                Exit Sub
            End If
            'controllo se corrisponde ai dati inseriti
            If Trim(cog.Text) = "" Then Exit Sub
            If Trim(Nom.Text) = "" Then Exit Sub
            ' "  /  /    " is the text of an empty date mask; a partly typed date is skipped too.
            If datn.MyDate.Text = "  /  /    " Or Not IsDate(datn.MyDate.Text) Then Exit Sub
            If SEX = "" Then Exit Sub
            If CODCODF.Text = "" Then Exit Sub
            Dim codfiscres As String
            codfiscres = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)
            ' A mismatch only offers a replacement; answering No keeps the typed code and still
            ' lets the focus leave.
            If Len(Trim(codfiscres)) = 16 And codfiscres <> Codf.Text Then
                If MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Codf.Text = codfiscres
                End If
            End If
        End If
    End Sub
    Private Function quadropatenti() As Boolean
        ' Always returns True.
        Dim ritorno As Boolean = True
        Return ritorno
    End Function
    Private Sub patrich_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles codautos.GotFocus, SESSO.GotFocus, STAEST.GotFocus, PROVN.GotFocus, PROVR.GotFocus
        ' Late-bound BackColor: the combo is yellow while focused and white again on LostFocus;
        ' both handlers cover the same five controls.
        sender.backcolor = System.Drawing.Color.Yellow
    End Sub
    Private Sub patrich_LOSTFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles codautos.LostFocus, SESSO.LostFocus, PROVN.LostFocus, STAEST.LostFocus, PROVR.LostFocus
        sender.backcolor = Color.White
    End Sub

    ''' <summary>The category requested, under the name the documents (Stampe, stampepdf) read late-bound: catr, saved as interno.patrich.</summary>
    Public ReadOnly Property patrich As ComboBox
        Get
            ' Returns the catr combo itself, not a copy of its value.
            Return catr
        End Get
    End Property
End Class
