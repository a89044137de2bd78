Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the lists, then, when codicecandidato holds a code, shows that candidate's enrolment:
    ''' personal data, course (type, course, registry), licence categories, C.Q.C. data, points,
    ''' payments and price list. An error is kept in messag, which iscrizione_Shown shows.
    ''' </summary>
    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniziata = Now
        ' The three lists start empty on every load and matriciiscr fills them. btmconf_Click
        ' reads them at the same index, so they must stay the same length.
        matrPatP = New List(Of CheckBox) : matrPatPData = New List(Of MiaData) : matrANN = New List(Of List(Of ComboBox))
        matriciiscr(Me, matrPatP, matrPatPData, matrANN)
        ' tuttelepat gets one slot per licence check box. If matrPatP is empty, ReDim with -1
        ' leaves it as an empty array.
        ReDim tuttelepat(matrPatP.Count - 1)
        listeiscr(Me)
        ' cmbCorsi shows the C.Q.C. courses of cbmTipicorsosigle without their two-letter code;
        ' corsCQCposs mirrors tipcqc.
        cmbCorsi.Items.Clear()
        For Each c In cbmTipicorsosigle.Items
            ' The first entry is kept whole as the placeholder. Every later entry loses its first
            ' two characters, so each must be at least two long. Index i of cmbCorsi still matches
            ' index i of cbmTipicorsosigle, and both the load and the save rely on that.
            cmbCorsi.Items.Add(If(cmbCorsi.Items.Count = 0, c.ToString, c.ToString.Substring(2)))
        Next
        corsCQCposs.Items.Clear()
        For Each c In tipcqc.Items : corsCQCposs.Items.Add(c) : Next
        ' Items are added only when the list is empty, so the fixed entries are never duplicated.
        ' Index 0 is the "none" entry, and the save maps index 1 to "M" and index 2 to "P".
        If cmbCQCrich.Items.Count = 0 Then cmbCQCrich.Items.AddRange({"** NESSUNA **", "MERCI", "PERSONE"})
        If cbAdrcorso.Items.Count = 0 Then cbAdrcorso.Items.AddRange({"** SELEZIONARE **", "IN - CORSO DI FORMAZIONE INIZIALE", "AG - CORSO DI AGGIORNAMENTO"})
        ' Each non-empty list starts at its first entry. Where the index actually changes, the
        ' SelectedIndexChanged handlers (for example TIPCORSO's) run and set domanda.
        For Each cb In {TIPCORSO, cmbCorsi, cbAdrcorso, cmbCQCrich, tipcqc, tipcap, cmbCausaliCod}
            If cb.Items.Count > 0 Then cb.SelectedIndex = 0
        Next
        ' Index 0 makes TIPOISCR_SelectedIndexChanged show the points-recovery panel by default.
        If TIPOISCR.SelectedIndex < 0 Then TIPOISCR.SelectedIndex = 0
        ' This is the default date that btmconf_Click stores with a deposit.
        dataaccold.MyDate.Text = Today.ToShortDateString
        SEX = ""
        ' Val turns both "0" and an empty box into 0, so a new enrolment stops here with only the
        ' lists filled. Text that Val accepts but CLng does not, such as "12abc", fails below and
        ' ends up in messag.
        If Val(codicecandidato.Text) = 0 Then Exit Sub
        Try
            Dim d = caricaiscr(Me, CLng(codicecandidato.Text), iscrarchiviato)
            Dim cods = abilitaiscr(Me, CLng(codicecandidato.Text))
            ' Each stored licence code goes to the tuttelepat slot with the same index. The save
            ' deletes the abilitazioni row of any box that is unticked but has codab > 0. An array
            ' longer than tuttelepat throws here.
            For i = 0 To cods.Length - 1 : tuttelepat(i).codab = cods(i) : Next
            SEX = d("sess").ToString
            ' These ids stay at their defaults when no note or licence row exists. The save checks
            ' them for > 0 before deleting a row whose fields were emptied.
            If Not IsDBNull(d("idnota")) Then nIdnota = CInt(d("idnota"))
            If Not IsDBNull(d("idpatposs")) Then nIdPatenti = CInt(d("idpatposs"))
            ' The stored two-letter type is looked up in TIPOISCRSIGLE, and the same index is
            ' selected in TIPOISCR. An unknown code leaves the default selection.
            Dim tipo = TIPOISCRSIGLE.Items.IndexOf(d("tipoiscrn").ToString)
            If tipo >= 0 Then TIPOISCR.SelectedIndex = tipo
            Dim rich = d("rich").ToString
            If rich <> "" Then
                Select Case d("tipoiscrn").ToString
                    ' Math.Max turns a course code that is not found (-1) into the placeholder at
                    ' index 0.
                    Case "RP" : TIPCORSO.SelectedIndex = Math.Max(0, tipocorsosigle.Items.IndexOf(rich))
                    Case "CQ"
                        ' The loop starts at 1 to skip the placeholder. Because a later match
                        ' overwrites an earlier one, the last entry that starts with rich wins.
                        For i = 1 To cbmTipicorsosigle.Items.Count - 1
                            If cbmTipicorsosigle.Items(i).ToString.StartsWith(rich) Then cmbCorsi.SelectedIndex = i
                        Next
                    Case "CA"
                        ' The entries begin with their two-letter code, so rich "AG" selects "AG -
                        ' CORSO DI AGGIORNAMENTO" at index 1. The save stores those same two
                        ' characters.
                        For i = 1 To cbAdrcorso.Items.Count - 1
                            If cbAdrcorso.Items(i).ToString.StartsWith(rich) Then cbAdrcorso.SelectedIndex = i
                        Next
                End Select
            End If
            If d("tipoiscrn").ToString = "CQ" Then
                ' For CQ the registry number and date go into the C.Q.C. fields and the RP fields
                ' are cleared, because the save reads them by type. A stored 0 means no number and
                ' is not shown. IsDBNullOrEmpty is checked before CInt, and AndAlso keeps CInt
                ' from running on an empty value.
                If Not IsDBNullOrEmpty(d("nreg")) AndAlso CInt(d("nreg")) > 0 Then nregCQC.Text = d("nreg").ToString : nreg.Text = ""
                mostrais(Me, "dataregCQC", d("datareg"))
                datreg.MyDate.Text = ""
            End If
            ' This is the reverse of the save. The padded codes "M " and "P ", plus "MP", select
            ' tipcqc entries 1 to 3, while the C.A.P. codes "A" and "B" select tipcap entries 0
            ' and 1.
            Select Case d("tipocqc").ToString
                Case "M " : tipcqc.SelectedIndex = 1
                Case "P " : tipcqc.SelectedIndex = 2
                Case "MP" : tipcqc.SelectedIndex = 3
                Case "A" : tipcap.SelectedIndex = 0
                Case "B" : tipcap.SelectedIndex = 1
            End Select
            If Not IsDBNullOrEmpty(d("tipocqc")) Then nIdcqc = 1
            mostrais(Me, "ncqcposs", d("ncqccard"))
            mostrais(Me, "PUNTI", d("punti"))
            ' Any value other than M or P leaves "** NESSUNA **" selected.
            If d("cqcrich").ToString = "M" Then cmbCQCrich.SelectedIndex = 1
            If d("cqcrich").ToString = "P" Then cmbCQCrich.SelectedIndex = 2
            If d("tipoiscrn").ToString = "CA" Then
                ' CA keeps the ticked A.D.R. specialisations in these two columns as letters.
                For Each l In d("protrichpat").ToString : CType(ctlis(Me, "abiR" & If(l = "B"c, "b", l)), CheckBox).Checked = True : Next
                ' statoestero holds the letters built by the save from the abip boxes. For
                ' example, "BC" ticks abipB and abipC.
                For Each l In d("statoestero").ToString : CType(ctlis(Me, "abip" & l), CheckBox).Checked = True : Next
            Else
                mostrais(Me, "protRichPat", d("protrichpat"))
            End If
            ' Setting nidpagesa to 1 makes the save rewrite the pagamesami row even if the exam id
            ' is later cleared.
            If Not IsDBNullOrEmpty(d("allpagopa")) Then
                nidpagesa = 1
                ' The value is stored as "id|code". "123|" gives id "123" and an empty code. Text
                ' with no "|" fills only the id.
                IdRichpaes.Text = d("allpagopa").ToString.Split("|"c)(0)
                If d("allpagopa").ToString.Contains("|") Then pagopaes.Text = d("allpagopa").ToString.Split("|"c)(1)
            End If
            RIEMPICAMPI()
        Catch ex As Exception
            ' The form still opens, showing whatever was filled before the exception.
            messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
        End Try
    End Sub

    Private Function LOCN_Validaloca(sender As Object) As Boolean
        Return validaloca(Me, sender)
    End Function

    ''' <summary>The licence categories held (ticked CBp boxes), as interno.categpat stores them: "B" or "B,CE".</summary>
    Private Function calcolacategoria() As String
        ' Substring(3) drops the first three characters of each ticked box name. Ticked CBpB and
        ' CBpCE give "B,CE", in matrPatP order, and no ticked box gives "", which the save stores
        ' as NULL.
        Return String.Join(",", matrPatP.Where(Function(c) c.Checked).Select(Function(c) c.Name.Substring(3)))
    End Function

    Private Sub locn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Locn.Validating, Locr.Validating
        ' An empty locality is accepted. It resets the matching province, and for the residence it
        ' also clears the postal code. A non-empty locality must pass validaloca, otherwise focus
        ' stays on the field.
        If sender.Text.Trim = "" Then
            If sender.Name = "Locn" Then PROVN.SelectedIndex = 0
            If sender.Name = "Locr" Then PROVR.SelectedIndex = 0 : Capr.Text = ""
        ElseIf Not LOCN_Validaloca(sender) Then
            e.Cancel = True
        End If
    End Sub

    Private Sub SESSO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SESSO.SelectedIndexChanged
        ' domanda marks unsaved changes and is passed to chiudiiscr when Back is pressed.
        domanda = True
        ' Index 0 (no choice) gives "". SEX is what the save stores and what validacf checks the
        ' tax code against.
        SEX = If(SESSO.SelectedIndex = 1, "M", If(SESSO.SelectedIndex = 2, "F", ""))
    End Sub

    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True
        statoesteroiscr(Me)
    End Sub

    ''' <summary>Shows the panel of the enrolment type: points recovery, C.Q.C. course or A.D.R. course.</summary>
    Private Sub TIPOISCR_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPOISCR.SelectedIndexChanged
        domanda = True
        ' Only one panel is visible at a time. The index order 0, 1, 2 matches the RP, CQ and CA
        ' codes that the save reads from TIPOISCRSIGLE.
        PanRecupero.Visible = TIPOISCR.SelectedIndex = 0
        panCQC.Visible = TIPOISCR.SelectedIndex = 1
        PanADR.Visible = TIPOISCR.SelectedIndex = 2
        labTitolo.Text = TIPOISCR.SelectedItem
    End Sub

    ''' <summary>The licence type of a points-recovery course: C.A.P. courses (K) ask the C.A.P. type, C.Q.C. ones (M, P) the C.Q.C. held.</summary>
    Private Sub TIPCORSO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPCORSO.SelectedIndexChanged
        domanda = True
        ' The course code is read at TIPCORSO's index in the parallel tipocorsosigle list.
        tipcap.Enabled = tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "K"
        tipcqc.Enabled = tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "M" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "P"
        ' The course name is added to the title only when it is not the placeholder, giving "type
        ' - course".
        labTitolo.Text = TIPOISCR.SelectedItem & If(TIPCORSO.SelectedIndex > 0, " - " & TIPCORSO.SelectedItem, "")
    End Sub

    ''' <summary>A picture next to an A.D.R. box ticks or unticks it (picB → abipB, picRb → abiRb).</summary>
    Private Sub picB_Click(sender As Object, e As EventArgs) Handles picB.Click, picC.Click, picE.Click, picR.Click, picRb.Click, picRC.Click, picRE.Click, picRR.Click
        ' Substring(3) drops "pic". Five-character names (picRb, picRC, ...) map straight to abiRb
        ' and so on, while four-character names get "p" added, so picC maps to abipC.
        Dim cb As CheckBox = ctlis(Me, "abi" & If(sender.Name.Length = 5, "", "p") & sender.Name.Substring(3))
        cb.Checked = Not cb.Checked
    End Sub

    Private Sub abipB_CheckedChanged(sender As Object, e As EventArgs) Handles abipB.CheckedChanged, abipC.CheckedChanged, abipE.CheckedChanged, abipR.CheckedChanged, abiRb.CheckedChanged, abiRC.CheckedChanged, abiRE.CheckedChanged, abiRR.CheckedChanged
        domanda = True
    End Sub

    Private Sub foto_DoubleClick(sender As Object, e As EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
        scansioneiscr(Me)
    End Sub

    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click, delfirma.Click
        cancellaimg(Me, sender.Name.Substring(3))
    End Sub

    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        noteiscr(Me)
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' The form closes only when chiudiiscr, given domanda, returns True. Otherwise it stays
        ' open with its data.
        If chiudiiscr(Me, domanda) Then Me.Dispose()
    End Sub

    Private Sub btnAddPr_Click(sender As Object, e As EventArgs) Handles btnAddPr.Click, btnModPr.Click
        ' sender Is btnAddPr tells prezzoiscr whether this is an add or a modify. A True result
        ' sets savevariaz, which makes btmconf_Click write the price rows.
        If prezzoiscr(Me, sender Is btnAddPr) Then savevariaz = True
    End Sub

    Private Sub btnDelPr_Click(sender As Object, e As EventArgs) Handles btnDelPr.Click
        If togliprezzoiscr(Me) Then savevariaz = True
    End Sub

    Private Sub dgPrezzi_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgPrezzi.CellFormatting
        formattaprezzi(dgPrezzi, e)
    End Sub

    Private Sub cost11_LostFocus(sender As Object, e As EventArgs) Handles cost11.LostFocus
        sender.BackColor = Color.White
        ' Reformatting as currency changes the text, so cost11_TextChanged runs again.
        If IsNumeric(cost11.Text) Then cost11.Text = CDbl(cost11.Text).ToString("C")
    End Sub

    Private Sub cost11_TextChanged(sender As Object, e As EventArgs) Handles cost11.TextChanged
        ' Any edit, including the currency reformat, sets savevariaz, so the save rewrites the
        ' price rows.
        domanda = True : savevariaz = True
    End Sub

    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cog.KeyPress, Nom.KeyPress
        ' Casing is set before the key is handled. Text is uppercased unless special characters
        ' are allowed.
        sender.CharacterCasing = If(diacritico.Checked, CharacterCasing.Normal, CharacterCasing.Upper)
    End Sub

    Private Sub Ntel1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ntel1.KeyPress, Ntel2.KeyPress, Capr.KeyPress, PUNTI.KeyPress, nreg.KeyPress, cost11.KeyPress
        ' Digits and Backspace only; the price also takes its decimal comma.
        If Not Char.IsDigit(e.KeyChar) And Asc(e.KeyChar) <> 8 And Not (sender Is cost11 And e.KeyChar = ","c) Then e.Handled = True
    End Sub

    Private Sub btnTS_Click(sender As Object, e As EventArgs) Handles btnTS.Click
        ScanReadervb.ShowDialog(Me)
    End Sub

    Private Sub diacritico_CheckedChanged(sender As Object, e As EventArgs) Handles diacritico.CheckedChanged
        picDiacri.Visible = diacritico.Checked
    End Sub

    Private Sub cDia_Click(sender As Object, e As EventArgs) Handles cDia.Click, nDia.Click
        ' The special-character dialog opens only after diacritico is ticked.
        If Not diacritico.Checked Then
            MsgBox("Per inserire caratteri speciali selezionare l'apposita casella.")
            Exit Sub
        End If
        ' BASE stays disabled while the modal dialog is open. The Tag tells diacritici which
        ' button (cDia or nDia) opened it.
        BASE.Enabled = False
        diacritici.Tag = sender.Name
        diacritici.ShowDialog(Me)
        BASE.Enabled = True
    End Sub

    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        ' Print raises documentodastampare_PrintPage, where informativa draws the page.
        If finestrastampa.ShowDialog = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            documentodastampare.Print()
        End If
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        informativa(e, Me)
    End Sub

    ''' <summary>The candidate's user of the mobile quiz app, for a saved enrolment with e-mail and school.</summary>
    Private Sub btnApp_Click(sender As Object, e As EventArgs) Handles btnApp.Click
        ' "0" is the code of an enrolment not yet saved, the same marker btmconf_Click uses. Index
        ' 0 of codautos is the "nothing chosen" entry.
        If codicecandidato.Text = "0" Then
            MsgBox("E' possibile gestire l'utente per l'App Ge.C.A. Candidati solo dopo aver prima confermato i dati iscrizione effettuandone il salvataggio.")
        ElseIf INDIEMAIL.Text.Trim = "" Or codautos.SelectedIndex = 0 Then
            MsgBox("Per accedere al servizio è indispensabile valorizzare 'Indirizzo Email' e selezionare il 'Codice Autoscuola'.")
        Else
            ' The candidate's data is copied into userMobile before it opens as a modal dialog.
            userMobile.cmbNautica.Visible = False
            userMobile.txtTipoiscr.Text = TIPOISCR.SelectedItem.ToString
            userMobile.txtcodana.Text = codicecandidato.Text
            userMobile.txtcodautos.Text = codautos.SelectedItem
            userMobile.txtcog.Text = cog.Text.Trim & " " & Nom.Text.Trim
            userMobile.txtemail.Text = INDIEMAIL.Text.Trim
            userMobile.ShowDialog(Me)
        End If
    End Sub

    Private Sub Codf_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        ' While validacf fails, Cancel keeps focus on the tax code.
        If Not validacf(Me, SEX) Then e.Cancel = True
    End Sub

    ''' <summary>The place of issue of the licence held follows its number and issue date.</summary>
    Private Sub emiss_Validated(sender As Object, e As EventArgs) Handles emiss.Validated, luogo.Validated
        ' The place is recalculated each time the number or the issue date is validated. With no
        ' number, the place is left unchanged.
        If npatposs.Text.Trim <> "" Then luogo.Text = calcololuogo2(npatposs.Text, emiss.MyDate.Text)
    End Sub

    Private Sub npatposs_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles npatposs.Validating
        ' An empty number is accepted, but a non-empty one must be at least 9 characters, so
        ' "12345678" is rejected.
        If npatposs.Text.Trim <> "" AndAlso npatposs.Text.Trim.Length < 9 Then
            MsgBox("Attenzione. Il numero Patente digitato non è valido.")
            e.Cancel = True
        End If
    End Sub

    Private Sub PROVN_GotFocus(sender As Object, e As EventArgs) Handles PROVN.GotFocus, PROVR.GotFocus, SESSO.GotFocus, STAEST.GotFocus, codautos.GotFocus
        ' Focus highlight; the LostFocus handler below restores white.
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub PROVN_LostFocus(sender As Object, e As EventArgs) Handles PROVN.LostFocus, PROVR.LostFocus, SESSO.LostFocus, STAEST.LostFocus, codautos.LostFocus
        sender.BackColor = Color.White
    End Sub

    ''' <summary>Details of the course's pagoPA request (dettPA) or of the exam's one (dettPAes).</summary>
    Private Sub dettPA_Click(sender As Object, e As EventArgs) Handles dettPA.Click, dettPAes.Click
        ' The sender picks which request id box to read: the course's or the exam's.
        dettagliopagopapratica(Me, If(sender Is dettPA, idRichPA, IdRichpaes).Text)
    End Sub

    ''' <summary>Deletes, after confirmation, the course's (elipag) or the exam's (elipages) pagoPA request.</summary>
    Private Sub elipag_Click(sender As Object, e As EventArgs) Handles elipag.Click, elipages.Click
        ' The course request passes "0" as the third argument and the exam request passes "21".
        eliminapagopapratica(Me, If(sender Is elipag, idRichPA, IdRichpaes).Text, If(sender Is elipag, "0", "21"))
    End Sub
End Class
