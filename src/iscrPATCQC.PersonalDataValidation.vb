' Handlers for the registration form's personal-data fields: they check birth, residence and
' shipping places against the city/province database, keep Italian and foreign birthplaces from
' both being set, check the tax code, and fill the shipping address. The Validating handlers call
' LOCN_Validaloca, which queries by exact name, then by prefix, and either fills the place fields
' or opens the riccomuni picker. Change and delete handlers set the shared flag domanda, which the
' back button reads to decide whether to ask before discarding edits. In each combo box, index 0
' is a blank entry, so a grid row is read at SelectedIndex - 1.
Imports System.Data.OleDb
Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    Private Sub STAEST_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles STAEST.SelectedIndexChanged
        ' Marks the form as modified. The foreign code is copied only while no Italian locality is
        ' typed, so the Italian data is left alone.
        domanda = True
        If Trim(Locn.Text) = "" Then
            PROVN.SelectedIndex = 0
            If STAEST.SelectedIndex = 0 Then
                SiglaEst.Text = ""
                CODCODF.Text = ""
            Else
                ' Combo index 0 is the blank entry, so combo index 3 reads grid row 2 of
                ' frmmenu.Desteri.
                SiglaEst.Text = frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False to make the caller cancel focus change: when nothing matches, or when a list
    ''' is shown and no province was picked. Returns True when the field is blank, when one row
    ''' matched, or when the user kept the foreign state. The sender's Name chooses which block of
    ''' fields (birth, residence or shipping) is filled.
    ''' </summary>
    Private Function LOCN_Validaloca(ByVal sender As Object) As Boolean
        Dim listsql As String = ""
        Dim fuoripro As Boolean
        Dim totrighe As Boolean
        Dim valido As Boolean = True
        Dim locate As String = ""
        If sender.name = "Locn" And STAEST.SelectedIndex > 0 Then

            ' MsgBoxStyle.OkOnly is zero, so this is a Yes/No/Cancel box. Only Yes clears the
            ' foreign state and goes on to the lookup. Any other answer empties the Italian
            ' locality and accepts the field at once.
            If MsgBox("Attenzione. Risulta selezionato uno 'Stato Estero' di nascita. Si desidera cancellare lo 'Stato Estero' per selezionare una 'Localit" & Chr(224) & " Italiana'", MsgBoxStyle.YesNoCancel + MsgBoxStyle.OkOnly) = MsgBoxResult.Yes Then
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
        ' Clears the birthplace code before the lookup, so a failed or ambiguous search leaves no
        ' code from an earlier place.
        If sender.name = "Locn" Then CODCODF.Text = ""

        locate = sender.text
        If Trim(locate) = "" Then Return True

        ' The first pass matches the full or short town name exactly. The prefix search below runs
        ' only when this pass finds no rows.
        listsql = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al " _
                             & " from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso = ?" _
                             & " or comune = ? " _
                             & " order by comesteso"

        Dim tcitta As New DataTable
        Dim comando As New OleDbCommand


        fuoripro = False
        totrighe = False
        messag = ""


        Using con As New OleDbConnection(strconncitta)
            Try
                con.Open()
                comando = New OleDbCommand(listsql, con)
                ' OleDb binds ? placeholders by position, not by name, so these two Add calls must
                ' stay in the same order as the placeholders.
                comando.Parameters.AddWithValue("comesteso", locate)
                comando.Parameters.AddWithValue("comune", locate)
                Using dr As OleDbDataReader = comando.ExecuteReader()
                    tcitta.Load(dr)
                End Using

                If tcitta.Rows.Count > 0 Then
                    ' fuoripro means a single match was applied. Focus then moves to the next
                    ' field of the same block, further down.
                    If tcitta.Rows.Count = 1 Then ' Only one match, so we can fill in the fields
                        fuoripro = True
                        If sender.name = "Locn" Then
                            Codf.BackColor = Color.White
                            Locn.Text = tcitta.Rows(0)("comune").ToString
                            If Not IsDBNull(tcitta.Rows(0)("sigla")) Then
                                PROVN.Text = tcitta.Rows(0)("sigla").ToString
                            End If
                            If Not IsDBNull(tcitta.Rows(0)("codf")) Then CODCODF.Text = tcitta.Rows(0)("codf").ToString
                        End If
                        If sender.name = "Locr" Then
                            Locr.Text = tcitta.Rows(0)("comune").ToString
                            If Not IsDBNull(tcitta.Rows(0)("sigla")) Then PROVR.Text = tcitta.Rows(0)("sigla").ToString
                            If Not IsDBNull(tcitta.Rows(0)("cap")) Then Capr.Text = tcitta.Rows(0)("cap").ToString
                            Capr.BackColor = Color.White
                        End If
                        If sender.name = "LocSped" Then
                            LocSped.Text = tcitta.Rows(0)("comune").ToString
                            If Not IsDBNull(tcitta.Rows(0)("sigla")) Then ProvSped.Text = tcitta.Rows(0)("sigla").ToString
                            If Not IsDBNull(tcitta.Rows(0)("cap")) Then CapSped.Text = tcitta.Rows(0)("cap").ToString
                            CapSped.BackColor = Color.White
                        End If
                    Else

                        ' More than one exact match: the rows are kept in tcitta and shown in the
                        ' picker dialog later.
                        totrighe = True
                    End If
                Else


                    ' A fresh table is used so the prefix results are not loaded on top of the
                    ' empty first result.
                    tcitta.Dispose()
                    tcitta = New DataTable

                    listsql = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al " _
                                     & " from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso Like ?" _
                                     & " or comune Like ? order by comesteso"


                    comando.CommandText = listsql
                    ' The old parameters must be removed, or the positional placeholders would
                    ' bind to four values instead of two.
                    comando.Parameters.Clear()
                    ' Appending % turns the typed text into a prefix, so "ROM" matches every name
                    ' that begins with ROM.
                    comando.Parameters.AddWithValue("comesteso", locate & "%")
                    comando.Parameters.AddWithValue("comune", locate & "%")
                    Using dr As OleDbDataReader = comando.ExecuteReader()
                        tcitta.Load(dr)
                    End Using


                    If tcitta.Rows.Count > 0 Then


                        If tcitta.Rows.Count = 1 Then ' Only one match, so we can fill in the fields
                            fuoripro = True
                            If sender.name = "Locn" Then
                                Codf.BackColor = Color.White
                                Locn.Text = tcitta.Rows(0)("comune").ToString
                                If Not IsDBNull(tcitta.Rows(0)("sigla")) Then PROVN.Text = tcitta.Rows(0)("sigla").ToString
                                If Not IsDBNull(tcitta.Rows(0)("codf")) Then CODCODF.Text = tcitta.Rows(0)("codf").ToString
                            End If
                            If sender.name = "Locr" Then
                                Locr.Text = tcitta.Rows(0)("comune").ToString
                                If Not IsDBNull(tcitta.Rows(0)("sigla")) Then PROVR.Text = tcitta.Rows(0)("sigla").ToString
                                If Not IsDBNull(tcitta.Rows(0)("cap")) Then Capr.Text = tcitta.Rows(0)("cap").ToString
                                Capr.BackColor = Color.White
                            End If

                            If sender.name = "LocSped" Then
                                LocSped.Text = tcitta.Rows(0)("comune").ToString
                                If Not IsDBNull(tcitta.Rows(0)("sigla")) Then ProvSped.Text = tcitta.Rows(0)("sigla").ToString
                                If Not IsDBNull(tcitta.Rows(0)("cap")) Then CapSped.Text = tcitta.Rows(0)("cap").ToString
                                CapSped.BackColor = Color.White
                            End If

                        Else
                            totrighe = True
                        End If
                    Else
                        ' Errore, e nompresente in archivio
                        messag = "Nessuna corrispondenza in archivio localit" & Chr(224) & ", provare a digitate le lettere iniziali per visualizzare un elenco."
                        valido = False
                    End If
                End If

            Catch ex As Exception
                ' A database error only sets the message. valido keeps its value, so the dialog is
                ' shown and the function returns True.
                messag = "Caricamento Localit" & Chr(224) & " e Province : " & vbLf & ex.Message
            End Try
            comando.Dispose()
        End Using
        ' A non-empty message means either no match or an error. Both end here after the msgeca
        ' notice.
        If messag <> "" Then
            tcitta.Dispose()
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Return valido
        Else
            If fuoripro Then
                If sender.name = "Locn" Then Codf.Focus()
                If sender.NAME = "Locr" Then Topr.Focus()
                If sender.NAME = "LocSped" Then topoSped.Focus()
                Return fuoripro ' per uscire
            Else
                If totrighe Then
                    ' posizione tells riccomuni which block of fields to fill (0 birth, 1
                    ' residence, 2 shipping). The province is reset so that, after the dialog, a
                    ' non-zero index shows that a row was chosen.
                    If sender.name = "Locn" Then riccomuni.posizione.Text = "0" : PROVN.SelectedIndex = 0
                    If sender.name = "Locr" Then riccomuni.posizione.Text = "1" : PROVR.SelectedIndex = 0
                    If sender.name = "LocSped" Then riccomuni.posizione.Text = "2" : ProvSped.SelectedIndex = 0
                    ' The picker is bound directly to the rows found, exact or prefix, whichever
                    ' pass produced several matches.
                    riccomuni.eleComuni.DataSource = tcitta
                    riccomuni.ShowDialog(Me)
                    If sender.name = "Locn" Then
                        ' The province is used as the sign that a row was chosen: if the dialog
                        ' closes with it still blank, the field fails validation.
                        If PROVN.SelectedIndex > 0 Then
                            Codf.Focus()
                        Else
                            valido = False
                        End If
                    End If


                    If sender.NAME = "Locr" Then
                        If PROVR.SelectedIndex > 0 Then
                            Topr.Focus()
                        Else
                            valido = False
                        End If
                    End If
                    If sender.NAME = "LocSped" Then
                        If ProvSped.SelectedIndex > 0 Then
                            topoSped.Focus()
                        Else
                            valido = False
                        End If

                    End If

                End If
                Return valido
            End If
        End If

    End Function

    ''' <summary>
    ''' An empty field resets its province (and its postcode for residence) without a lookup. Any
    ''' other text goes through LOCN_Validaloca, and a False result keeps focus in the field.
    ''' </summary>
    Private Sub locn_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Locr.Validating, Locn.Validating
        'Controlla se il testo appena inserito è una citta valida
        If sender.text = "" Then
            If sender.NAME = "Locn" Then
                PROVN.SelectedIndex = 0
            End If
            If sender.NAME = "Locr" Then
                PROVR.SelectedIndex = 0
                Capr.Text = ""
            End If
            If sender.name = "LocSped" Then
                ProvSped.SelectedIndex = 0
            End If
            ' The birthplace code is cleared only when neither a foreign state nor an Italian
            ' locality is left.
            If STAEST.SelectedIndex = 0 And Locn.Text = "" Then
                CODCODF.Text = ""
            End If
        Else


            If Not LOCN_Validaloca(sender) Then e.Cancel = True

        End If
    End Sub


    ''' <summary>
    ''' On Error Resume Next skips any failing copy and still opens the scanner form. Each picture
    ''' box gets its own new Bitmap, so scansione does not share image objects with this form.
    ''' </summary>
    Private Sub foto_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label50.DoubleClick, Label49.DoubleClick, firma.DoubleClick, foto.DoubleClick
        On Error Resume Next
        ' visualizza l'immagine nello scanner
        If foto.Image IsNot Nothing Then
            scansione.fotosi.Text = "si"
            ' A registration type containing "CARD" fills the CQC background boxes; every other
            ' type fills the licence boxes.
            If InStr(tipoiscr.SelectedItem, "CARD") Then
                scansione.FOTOcqc.Image = New Bitmap(foto.Image) ' sfondo solo x tipo cqc
                scansione.FotoCQC2.Image = New Bitmap(foto.Image)
            Else
                scansione.foto.Image = New Bitmap(foto.Image)
                scansione.foto2.Image = New Bitmap(foto.Image) ' sfondo  x tipo pat
                scansione.fotoPrimaGomma.Image = New Bitmap(foto.Image) ' sfondo  x tipo pat
            End If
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
    ''' Users with livcooper 1 close without confirmation. For the others, a codicecandidato of "0"
    ''' means a new registration, and the prompt appears only when domanda shows unsaved changes.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmback.Click
        Dim rispo As Byte
        If Not livcooper = 1 Then
            If codicecandidato.Text <> "0" Then
                If domanda Then
                    rispo = MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.OkOnly)
                    ' 6 is the value of MsgBoxResult.Yes; any other answer keeps the form open.
                    If rispo <> 6 Then Exit Sub
                End If
            Else
                If domanda Then
                    rispo = MsgBox("Si conferma di voler annullare la procedura di inserimento 'Nuovo Iscritto' ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.OkOnly)
                    If rispo <> 6 Then Exit Sub
                End If
            End If
        End If
        ' Disposing the form closes it and throws away any unsaved edits.
        Me.Dispose()
    End Sub


    Private Sub btmNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btmNote.Click
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)
        ' After the notes dialog closes, the button colour shows whether this form's note text is
        ' empty.
        If txtNote.Text.Trim <> "" Then
            btmNote.BackColor = Color.Chartreuse
        Else
            btmNote.BackColor = Color.Silver
        End If
    End Sub

    Private Sub delfoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delfoto.Click
        Dim rispo As Byte
        If foto.Image Is Nothing Then Exit Sub
        rispo = MsgBox("Si conferma di voler cancellare questa foto ?", MsgBoxStyle.YesNoCancel)
        If rispo <> 6 Then Exit Sub
        domanda = True
        foto.Image = Nothing
        Label49.Visible = True
        ' Tag "E" records that the photo was deleted on purpose, as opposed to never having been
        ' loaded. Label49 shows the empty placeholder again.
        delfoto.Tag = "E"
    End Sub

    Private Sub delfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delfirma.Click
        Dim rispo As Byte
        If firma.Image Is Nothing Then Exit Sub
        rispo = MsgBox("Si conferma di voler cancellare questa firma ?", MsgBoxStyle.YesNoCancel)
        If rispo <> 6 Then Exit Sub
        domanda = True
        firma.Image = Nothing
        Label50.Visible = True
        ' Same marker as for the photo: Tag "E" flags a deleted signature.
        delfirma.Tag = "E"
    End Sub

    ''' <summary>
    ''' Allows only characters that IsNumeric accepts, plus Backspace (code 8); any other key is
    ''' swallowed.
    ''' </summary>
    Private Sub Ntel1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ntel2.KeyPress, Ntel1.KeyPress, Capr.KeyPress, nreg.KeyPress, idpagrecu.KeyPress
        'If is key pressed is carater then handled true else false
        If Not IsNumeric(e.KeyChar) And (Not Asc(e.KeyChar) = 8) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both the button being cleared and the one being set, so this can run
    ''' twice per switch. Each branch looks only at the currently checked button, so the result is
    ''' the same.
    ''' </summary>
    Private Sub spedpatD3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spedpat1.CheckedChanged, spedpat2.CheckedChanged, spedpat3.CheckedChanged
        domanda = True


        If spedpat3.Checked Then
            LocSped.Text = ""
            ProvSped.SelectedIndex = 0
            topoSped.Text = ""
            indiSped.Text = ""
            ncivSped.Text = ""
            CapSped.Text = ""
        End If
        If spedpat2.Checked Then
            ' With no driving school selected, the shipping fields keep their current values.
            If codautos.SelectedIndex = 0 Then Exit Sub
            ' The province is reset before the school's province is assigned, so no earlier value
            ' is left behind.
            ProvSped.SelectedIndex = 0
            LocSped.Text = frmmenu.dAutoscuole.Item("localitar", codautos.SelectedIndex - 1).Value.ToString
            ProvSped.SelectedItem = frmmenu.dAutoscuole.Item("provr", codautos.SelectedIndex - 1).Value.ToString
            topoSped.Text = frmmenu.dAutoscuole.Item("topor", codautos.SelectedIndex - 1).Value.ToString
            indiSped.Text = frmmenu.dAutoscuole.Item("indir", codautos.SelectedIndex - 1).Value.ToString
            ncivSped.Text = frmmenu.dAutoscuole.Item("ncivr", codautos.SelectedIndex - 1).Value.ToString
            CapSped.Text = frmmenu.dAutoscuole.Item("capr", codautos.SelectedIndex - 1).Value.ToString
        End If
        If spedpat1.Checked Then
            ' Option 1 copies the residence address, including the province's list position.
            LocSped.Text = Locr.Text
            ProvSped.SelectedIndex = PROVR.SelectedIndex
            topoSped.Text = Topr.Text
            indiSped.Text = Indr.Text
            ncivSped.Text = NCIVR.Text
            CapSped.Text = Capr.Text
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the foreign-state combo. A chosen state conflicts with an Italian
    ''' locality or province, and the user must pick one. Yes keeps the state and clears the Italian
    ''' fields; otherwise the state is dropped and focus moves to the tax code.
    ''' </summary>
    Private Sub STAEST_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        If STAEST.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Or PROVN.SelectedIndex > 0 Then
                Dim risp As Byte
                Dim messagg As String = ""
                If PROVN.SelectedIndex > 0 Then
                    messagg = "Attenzione. Risulta selezionata Provincia Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                ' When both Italian fields are filled, this message replaces the province message,
                ' so only one prompt is shown.
                If Trim(Locn.Text) <> "" Then
                    messagg = "Attenzione. Risulta inserita una Localit" & Chr(224) & "' Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                risp = MsgBox(messagg, MsgBoxStyle.YesNoCancel)
                If risp = 6 Then ' yes
                    Locn.Text = ""
                    Locn.BackColor = Color.White
                    PROVN.BackColor = Color.White
                    PROVN.DrawMode = DrawMode.Normal
                    PROVN.SelectedIndex = 0
                    ' The foreign code fills CODCODF, which Codf_Validating later uses to rebuild
                    ' the tax code.
                    SiglaEst.Text = frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString
                    CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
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
                ' No conflict: the state's code is taken straight from the Desteri grid.
                SiglaEst.Text = frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
                SiglaEst.BackColor = Color.White
                Loce.BackColor = Color.White
                STAEST.BackColor = Color.White
                Loce.Focus()
            End If
        Else
            SiglaEst.Text = ""
            Loce.Text = ""
            SiglaEst.BackColor = Color.White
            Loce.BackColor = Color.White
        End If

    End Sub

    Private Sub SESSO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SESSO.SelectedIndexChanged
        domanda = True
        ' SEX holds the single letter that CalcCF needs; the blank entry at index 0 clears it.
        If SESSO.SelectedItem = "UOMO" Then SEX = "M"
        If SESSO.SelectedItem = "DONNA" Then SEX = "F"
        If SESSO.SelectedIndex = 0 Then SEX = ""
    End Sub

    Private Sub Codf_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        Dim codicef As String
        ' A non-empty code shorter than 16 characters is always refused. A blank code is allowed.
        If Len(Trim(Codf.Text)) < 16 And Trim(Codf.Text) <> "" Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            e.Cancel = True
        End If
        If Len(Trim(Codf.Text)) = 16 Then
            ' A 16-character code that ValidCF rejects can still be kept if the user answers Yes.
            If Not ValidCF(Codf.Text) Then
                If MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                ' controlla la congruenza
                If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) And SEX <> "" And CODCODF.Text <> "" Then
                    codicef = CalcCF(cog.Text, Nom.Text, CDate(datn.MyDate.Text), SEX, CODCODF.Text)
                    'Controlla se nome congruente con dati inseriti
                    If Len(Trim(codicef)) = 16 And codicef <> Codf.Text Then
                        If MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Codf.Text = codicef
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the candidate's name, driving school, registration date and type into the payments
    ''' dialog labels; the school is copied only when one is selected.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmacconti.Click
        acconti.lnome.Text = Nom.Text
        acconti.lcognome.Text = cog.Text
        If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
        acconti.ldatareg.Text = datiscr.MyDate.Text
        acconti.ltipoiscr.Text = tipoiscr.SelectedItem
        acconti.ShowDialog()
    End Sub

    Private Function quadropatenti() As Boolean
        Return True
    End Function
End Class
