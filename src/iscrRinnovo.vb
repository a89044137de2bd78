' Runs part of the registration-renewal form. Typed localities for birth, residence and shipping
' are resolved against the municipality database over OleDb. An Italian birthplace and a foreign
' birth state are kept mutually exclusive, and the tax code is checked against the personal data.
' Photo, signature and notes are passed to dialogs, and the form's own buttons are handled.
' Form-level state ties the handlers together: domanda marks unsaved edits and is checked when
' leaving, SEX is derived from the gender combo, and CODCODF holds the place code, both of which
' the tax-code check uses.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class iscrRinnovo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' With no Italian locality typed, choosing a foreign state resets the birth province and fills
    ''' the foreign code and place code from frmmenu.Desteri. Item 0 is the empty entry, so the row
    ''' is SelectedIndex - 1 (for example, item 3 reads row 2). With a locality present only domanda
    ''' is set, and STAEST_Validating reconciles the conflict later.
    ''' </summary>
    Private Sub STAEST_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles STAEST.SelectedIndexChanged
        ' Setting domanda makes the back button ask for confirmation before discarding changes.
        domanda = True
        If Trim(Locn.Text) = "" Then
            PROVN.SelectedIndex = 0
            If STAEST.SelectedIndex = 0 Then
                SiglaEst.Text = ""
                CODCODF.Text = ""
                Exit Sub
            End If
            SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
            CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
        End If
    End Sub


    ''' <summary>
    ''' Resolves the text of Locn, Locr or LocSped in two steps. It first looks for an exact match
    ''' on comesteso or comune, then for a prefix match. A single row fills that group's fields and
    ''' moves focus on, several rows open riccomuni for a choice, and none shows a message. A False
    ''' result tells locn_Validating to cancel, which keeps focus in the field.
    ''' </summary>
    Private Function LOCN_Validaloca(ByVal sender As Object) As Boolean
        Dim loca As String = ""
        Dim ok_leggo As Boolean = True
        ' A birth locality and a foreign birth state cannot coexist. Yes drops the foreign state;
        ' No or Cancel drops the typed locality and returns True so focus can leave.
        If sender.name = "Locn" And STAEST.SelectedIndex > 0 Then
            If MsgBox("Attenzione. Risulta selezionato uno 'Stato Estero' di nascita. Si desidera cancellare lo 'Stato Estero' per selezionare una 'Località Italiana'", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                STAEST.SelectedIndex = 0
                Loce.Text = ""
                Loce.BackColor = Color.White
                SiglaEst.Text = ""
                SiglaEst.BackColor = Color.White
            Else
                Locn.Text = ""
                PROVN.SelectedIndex = 0
                Locn.BackColor = Color.White
                LOCN_Validaloca = True
                Exit Function
            End If
        End If
        ' Clearing the place code first stops a failed lookup from leaving the previous
        ' municipality's code for CalcCF.
        If sender.name = "Locn" Then CODCODF.Text = ""
        loca = sender.text
        ' Blank text is accepted without querying the database.
        If Trim(loca) = "" Then
            LOCN_Validaloca = True
            Exit Function
        End If
        ' OleDb binds the two ? placeholders by position, not by the @ names, so the AddWithValue
        ' calls must stay in placeholder order.
        Dim strsql As String = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al  from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso = ? or comune = ?  order by comesteso"
        Dim dt As New DataTable
        Dim trovato As Boolean = False
        Dim ok_ripidato As Boolean = False
        Dim conta As OleDbCommand = New OleDbCommand
        ' messag is shared state. Any non-empty value after the query block makes the function
        ' show it and return early.
        messag = ""
        Using sqlscrivi = New OleDbConnection(strconncitta)
            Try
                sqlscrivi.Open()
                conta = New OleDbCommand(strsql, sqlscrivi)
                conta.Parameters.AddWithValue("@comesteso", loca)
                conta.Parameters.AddWithValue("@comune", loca)
                Using ris As OleDbDataReader = conta.ExecuteReader
                    dt.Load(ris)
                End Using
                If dt.Rows.Count > 0 Then
                    ' Exactly one exact match: the row's comune replaces the typed text, and
                    ' province, place code or postal code are copied only when not DBNull.
                    If dt.Rows.Count = 1 Then
                        trovato = True
                        If sender.name = "Locn" Then
                            Codf.BackColor = Color.White
                            Locn.Text = dt.Rows(0).Item("comune").ToString
                            If Not IsDBNull(dt.Rows(0).Item("sigla")) Then
                                PROVN.Text = dt.Rows(0).Item("sigla").ToString
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("codf")) Then
                                CODCODF.Text = dt.Rows(0).Item("codf").ToString
                            End If
                        End If
                        If sender.name = "Locr" Then
                            Locr.Text = dt.Rows(0).Item("comune").ToString
                            If Not IsDBNull(dt.Rows(0).Item("sigla")) Then
                                PROVR.Text = dt.Rows(0).Item("sigla").ToString
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("cap")) Then
                                Capr.Text = dt.Rows(0).Item("cap").ToString
                            End If
                            Capr.BackColor = Color.White
                        End If
                        If sender.name = "LocSped" Then
                            LocSped.Text = dt.Rows(0).Item("comune").ToString
                            If Not IsDBNull(dt.Rows(0).Item("sigla")) Then
                                ProvSped.Text = dt.Rows(0).Item("sigla").ToString
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("cap")) Then
                                CapSped.Text = dt.Rows(0).Item("cap").ToString
                            End If
                            CapSped.BackColor = Color.White
                        End If
                    Else
                        ' Several exact matches, such as one name in two provinces, are left in dt
                        ' for the picker.
                        ok_ripidato = True
                    End If
                Else
                    ' Prefix search fallback: typing "ROMA" sends "ROMA%", which also matches
                    ' longer names. The same command is reused, so its parameters are cleared
                    ' before being added again.
                    dt.Dispose()
                    dt = New DataTable
                    strsql = "SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al  from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso Like  ? or comune Like  ?" & " order by comesteso"
                    conta.CommandText = strsql
                    conta.Parameters.Clear()
                    conta.Parameters.AddWithValue("@comesteso", loca & "%")
                    conta.Parameters.AddWithValue("@comune", loca & "%")
                    Using ris As OleDbDataReader = conta.ExecuteReader
                        dt.Load(ris)
                    End Using
                    If dt.Rows.Count > 0 Then
                        If dt.Rows.Count = 1 Then
                            trovato = True
                            If sender.name = "Locn" Then
                                Codf.BackColor = Color.White
                                Locn.Text = dt.Rows(0).Item("comune").ToString
                                If Not IsDBNull(dt.Rows(0).Item("sigla")) Then
                                    PROVN.Text = dt.Rows(0).Item("sigla").ToString
                                End If
                                If Not IsDBNull(dt.Rows(0).Item("codf")) Then
                                    CODCODF.Text = dt.Rows(0).Item("codf").ToString
                                End If
                            End If
                            If sender.name = "Locr" Then
                                Locr.Text = dt.Rows(0).Item("comune").ToString
                                If Not IsDBNull(dt.Rows(0).Item("sigla")) Then
                                    PROVR.Text = dt.Rows(0).Item("sigla").ToString
                                End If
                                If Not IsDBNull(dt.Rows(0).Item("cap")) Then
                                    Capr.Text = dt.Rows(0).Item("cap").ToString
                                End If
                                Capr.BackColor = Color.White
                            End If
                            If sender.name = "LocSped" Then
                                LocSped.Text = dt.Rows(0).Item("comune").ToString
                                If Not IsDBNull(dt.Rows(0).Item("sigla")) Then
                                    ProvSped.Text = dt.Rows(0).Item("sigla").ToString
                                End If
                                If Not IsDBNull(dt.Rows(0).Item("cap")) Then
                                    CapSped.Text = dt.Rows(0).Item("cap").ToString
                                End If
                                CapSped.BackColor = Color.White
                            End If
                        Else
                            ok_ripidato = True
                        End If
                    Else
                        ' ok_leggo False makes the Validating handler cancel, keeping the user in
                        ' the field to retype a prefix.
                        messag = "Nessuna corrispondenza in archivio località, provare a digitate le lettere iniziali per visualizzare un elenco."
                        ok_leggo = False
                    End If
                End If
            Catch ex As Exception
                ' On a database error ok_leggo stays True, so the error is shown but focus may
                ' still leave.
                messag = "Caricamento Località e Province : " + vbLf + ex.Message
            End Try
            conta.Dispose()
        End Using
        ' When a message is pending, the lookup table is no longer needed, so it is disposed
        ' before the dialog.
        If messag <> "" Then
            dt.Dispose()
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            LOCN_Validaloca = ok_leggo
            Exit Function
        End If
        If trovato Then
            If sender.name = "Locn" Then
                Codf.Focus()
            End If
            If sender.NAME = "Locr" Then
                Topr.Focus()
            End If
            If sender.NAME = "LocSped" Then
                CapSped.Focus()
            End If
            LOCN_Validaloca = trovato
            Exit Function
        End If
        ' riccomuni.posizione tells the picker which group to fill: 0 birth, 1 residence, 2
        ' shipping. The province is reset first, and after the dialog a province index above 0 is
        ' taken as a completed choice; otherwise ok_leggo becomes False.
        If ok_ripidato Then
            If sender.name = "Locn" Then
                riccomuni.posizione.Text = "0"
                PROVN.SelectedIndex = 0
            End If
            If sender.name = "Locr" Then
                riccomuni.posizione.Text = "1"
                PROVR.SelectedIndex = 0
            End If
            If sender.name = "LocSped" Then
                riccomuni.posizione.Text = "2"
                ProvSped.SelectedIndex = 0
            End If
            ' The lookup rows become the picker's data source, so the table is not disposed on
            ' this path.
            riccomuni.eleComuni.DataSource = dt
            riccomuni.ShowDialog(Me)
            If sender.name = "Locn" Then
                If PROVN.SelectedIndex > 0 Then
                    Codf.Focus()
                Else
                    ok_leggo = False
                End If
            End If
            If sender.NAME = "Locr" Then
                If PROVR.SelectedIndex > 0 Then
                    Topr.Focus()
                Else
                    ok_leggo = False
                End If
            End If
            If sender.NAME = "LocSped" Then
                If ProvSped.SelectedIndex > 0 Then
                    CapSped.Focus()
                Else
                    ok_leggo = False
                End If
            End If
        End If
        LOCN_Validaloca = ok_leggo
    End Function
    Private Sub locn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Locn.Validating, Locv.Validating, Locr.Validating, LocSped.Validating
        ' Locv, the visit's place, is read-only and filled from the request; riccomuni has no group
        ' for it, so it is not looked up.
        If sender.NAME = "Locv" Then Exit Sub
        ' An emptied field clears its dependent province, and for residence its postal code, and
        ' the lookup is skipped.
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
            ' The place code is kept when a foreign state is selected, because then it comes from
            ' Desteri rather than the locality.
            If STAEST.SelectedIndex = 0 And Locn.Text = "" Then
                CODCODF.Text = ""
            End If
            Exit Sub
        End If
        ' Only a failed lookup blocks leaving the field.
        If Not LOCN_Validaloca(sender) Then e.Cancel = True
    End Sub
    ''' <summary>
    ''' Enter triggers the lookup at once, and SuppressKeyPress keeps the key from reaching the text
    ''' box. The result is ignored, so Enter never locks focus.
    ''' </summary>
    Private Sub Locn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Locn.KeyDown, Locr.KeyDown, LocSped.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            LOCN_Validaloca(sender)
        End If
    End Sub
    ''' <summary>
    ''' Double-clicking the photo, the signature or their placeholder labels copies the images into
    ''' scansione as new Bitmap objects, independent of this form's picture boxes. On Error Resume
    ''' Next skips any failing assignment and carries on to the dialog.
    ''' </summary>
    Private Sub foto_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
        On Error Resume Next
        If firma.Image IsNot Nothing Then
            scansione.firmasi.Text = "si"
            scansione.firma.Image = New Bitmap(firma.Image)
            scansione.firma2.Image = New Bitmap(firma.Image)
            scansione.firmaprimagomma.Image = New Bitmap(firma.Image)
        End If
        If foto.Image IsNot Nothing Then
            scansione.fotosi.Text = "si"
            ' Enrolment types whose selected text contains "CARD" put the photo in the CQC picture
            ' boxes instead of the standard ones.
            If InStr(tipoiscr.SelectedItem, "CARD") <> 0 Then
                scansione.FOTOcqc.Image = New Bitmap(foto.Image)
                scansione.FotoCQC2.Image = New Bitmap(foto.Image)
            Else
                scansione.foto.Image = New Bitmap(foto.Image)
                scansione.foto2.Image = New Bitmap(foto.Image)
                scansione.fotoPrimaGomma.Image = New Bitmap(foto.Image)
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
    ''' Closes the form without saving. When livcooper is 1 no confirmation is asked. Otherwise, if
    ''' domanda shows edits, the user must answer Yes; the wording depends on whether
    ''' codicecandidato is "0", which the message treats as a new enrolment.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btmback.Click
        If livcooper <> 1 Then
            If codicecandidato.Text <> "0" Then
                If domanda Then
                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If
            Else
                If domanda Then
                    If MsgBox("Si conferma di voler annullare la procedura di inserimento 'Nuovo Iscritto' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If
            End If
        End If
        ' Dispose closes the form and releases its controls, so nothing typed survives.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' After the notes dialog the button turns chartreuse when this form's txtNote holds text, and
    ''' silver otherwise.
    ''' </summary>
    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        VisNote.txtNote.Text = txtNote.Text
        VisNote.ShowDialog(Me)
        If txtNote.Text.Trim <> "" Then
            btmNote.BackColor = Color.Chartreuse
        Else
            btmNote.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' After confirmation the photo is removed, its placeholder label is shown again, and "E" is
    ''' left in delfoto.Tag as a marker of the deletion.
    ''' </summary>
    Private Sub delfoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delfoto.Click
        If foto.Image IsNot Nothing Then
            If MsgBox("Si conferma di voler cancellare questa foto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                domanda = True
                foto.Image = Nothing
                Label49.Visible = True
                delfoto.Tag = "E"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the photo deletion for the signature, marking delfirma.Tag with "E".
    ''' </summary>
    Private Sub delfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delfirma.Click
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
    ''' Numeric fields accept only digits and Backspace (character code 8); any other key press is
    ''' swallowed.
    ''' </summary>
    Private Sub Ntel1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nreg.KeyPress, Capr.KeyPress, CapSped.KeyPress, txtdistanza.KeyPress, txtvelocita.KeyPress
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Runs when leaving the foreign-state combo. If a foreign state is chosen while Italian birth
    ''' data exists, the user chooses which to keep. If no Italian data exists, the foreign codes
    ''' are filled. With item 0 the foreign fields are cleared.
    ''' </summary>
    Private Sub STAEST_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        If STAEST.SelectedIndex > 0 Then
            If (Trim(Locn.Text) <> "") Or PROVN.SelectedIndex > 0 Then
                Dim stringaMessaggio As String = ""
                If PROVN.SelectedIndex > 0 Then
                    ' When both a province and a locality are present, the locality message
                    ' assigned next overwrites this one.
                    stringaMessaggio = "Attenzione. Risulta selezionata Provincia Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                If Trim(Locn.Text) <> "" Then
                    stringaMessaggio = "Attenzione. Risulta inserita una Località' Nascita Italiana. Si desidera cancellarla per selezionare uno Stato Estero ?"
                End If
                If MsgBox(stringaMessaggio, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                    Locn.Text = ""
                    Locn.BackColor = Color.White
                    PROVN.BackColor = Color.White
                    PROVN.DrawMode = DrawMode.Normal
                    PROVN.SelectedIndex = 0
                    SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                    CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
                    Loce.Focus()
                    Exit Sub
                End If
                ' Any answer other than Yes keeps the Italian data and drops the foreign state,
                ' moving on to the tax code.
                STAEST.SelectedIndex = 0
                SiglaEst.Text = ""
                Loce.Text = ""
                SiglaEst.BackColor = Color.White
                Loce.BackColor = Color.White
                STAEST.BackColor = Color.White
                Codf.Focus()
                Exit Sub
            End If

            SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
            CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
            SiglaEst.BackColor = Color.White
            Loce.BackColor = Color.White
            STAEST.BackColor = Color.White
            Loce.Focus()
            Exit Sub
        End If

        SiglaEst.Text = ""
        Loce.Text = ""
        SiglaEst.BackColor = Color.White
        Loce.BackColor = Color.White

    End Sub

    Private Sub SESSO_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SESSO.SelectedIndexChanged
        domanda = True
        ' SEX becomes "M", "F" or empty and feeds CalcCF in Codf_Validating.
        If SESSO.SelectedItem = "UOMO" Then SEX = "M"
        If SESSO.SelectedItem = "DONNA" Then SEX = "F"
        If SESSO.SelectedIndex = 0 Then SEX = ""
    End Sub
    ''' <summary>
    ''' A non-blank code shorter than 16 characters is rejected. Exactly 16 characters are checked
    ''' with ValidCF, and an invalid code can still be kept on request. A valid code is compared
    ''' with the one CalcCF derives from surname, name, birth date, sex and place code, and the user
    ''' may replace it.
    ''' </summary>
    Private Sub Codf_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        If Len(Trim(Codf.Text)) < 16 And Trim(Codf.Text) <> "" Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            e.Cancel = True
        End If
        If Len(Trim(Codf.Text)) = 16 Then
            If Not ValidCF(Codf.Text) Then
                If MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                ' "  /  /    " is the empty date mask. CalcCF runs only when every input is filled
                ' and the date parses.
                If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And IsDate(datn.MyDate.Text) And SEX <> "" And CODCODF.Text <> "" Then
                    Dim codiff As String = CalcCF(cog.Text, Nom.Text, CDate(datn.MyDate.Text), SEX, CODCODF.Text)
                    If Len(Trim(codiff)) = 16 And codiff <> Codf.Text Then
                        If MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Codf.Text = codiff
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Payments on account are delegated to accontipratica with this form and its enrolment type
    ''' combo.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAcc.Click
        accontipratica(Me, tipoiscr)
    End Sub
    Private Function quadropatenti() As Boolean
        Dim trov As Boolean = True

        Return trov
    End Function

    ''' <summary>
    ''' Builds a comma list in AbiPoss from the checked controls of matrPatP, taking each name after
    ''' its first three characters. For example, checked controls named xxxB and xxxC give "B,C".
    ''' </summary>
    Private Sub RIEMPICAMPI()
        Dim conta As Integer
        AbiPoss.Text = ""
        For conta = 0 To matrPatP.Count - 1
            If matrPatP(conta).Checked Then
                If AbiPoss.Text.Trim = "" Then
                    AbiPoss.Text = matrPatP(conta).Name.Substring(3)
                Else
                    AbiPoss.Text = AbiPoss.Text & "," & matrPatP(conta).Name.Substring(3)
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Combos show yellow while focused and return to white on losing focus.
    ''' </summary>
    Private Sub patrich_gotfocus(sender As Object, e As EventArgs) Handles tipdoc.GotFocus, tipoiscr.GotFocus, SESSO.GotFocus, PROVR.GotFocus, STAEST.GotFocus, PROVN.GotFocus, TIPPAG.GotFocus, statorichiesta.GotFocus, codautos.GotFocus, propat.GotFocus, cost11.GotFocus
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub patrich_LOSTFocus(sender As Object, e As EventArgs) Handles tipdoc.LostFocus, tipoiscr.LostFocus, SESSO.LostFocus, PROVR.LostFocus, STAEST.LostFocus, PROVN.LostFocus, TIPPAG.LostFocus, statorichiesta.LostFocus, ProvSped.LostFocus, codautos.LostFocus, propat.LostFocus, cost11.LostFocus
        sender.backcolor = Color.White
    End Sub

    ''' <summary>
    ''' Transmission requires an autoscuola code. Otherwise the first tab is shown, and DoEvents
    ''' lets the tab switch complete before the combo gets focus and opens its list.
    ''' </summary>
    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.")
            schede.SelectedTab = TabPage1
            Application.DoEvents()
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If
        Trasmiss.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Form-wide checks are delegated to controllipratica, passing this form and its enrolment type
    ''' combo.
    ''' </summary>
    Function controlli() As Boolean
        Return controllipratica(Me, tipoiscr)
    End Function
End Class
