Partial Public Class iscrdup
    Inherits System.Windows.Forms.Form

    Private Sub RitPag_Click(sender As Object, e As EventArgs) Handles RitPag.Click
        ritentapagpratica(Me)
    End Sub

    Private Sub BtnRicCre_Click(sender As Object, e As EventArgs) Handles BtnRicCre.Click
        ricercacreditipratica(Me)
    End Sub

    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        Await generaiuvpratica(Me, idRichPA.Text, codicecandidato.Text)
    End Sub

    ''' <summary>Details of the candidate's pagoPA request.</summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        dettagliopagopapratica(Me, idRichPA.Text)
    End Sub

    ''' <summary>Deletes, after confirmation, the candidate's pagoPA request.</summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If eliminapagopapratica(Me, idRichPA.Text, "0") Then domanda = True
    End Sub

    Private Sub TIPPAG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPPAG.SelectedIndexChanged
        pannellipagamento(Me)
    End Sub

    Private Sub statorichiesta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles statorichiesta.SelectedIndexChanged, statorichiestacod.SelectedIndexChanged
        statopratica(Me, sender)
    End Sub

    ''' <summary>Prints the candidate's GDPR privacy notice (Mostampe.informativa) on the printer chosen.</summary>
    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        If finestrastampa.ShowDialog = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            documentodastampare.Print()
        End If
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        informativa(e, Me)
    End Sub

    Private Sub MostraRegistri_Click(sender As Object, e As EventArgs) Handles MostraRegistri.Click
        VisRegistro.tipo.Text = "Incarichi"
        VisRegistro.ShowDialog(Me)
    End Sub

    ''' <summary>State (cmAggStato) and payment retry (cmRitPag) of the medical certificate.</summary>
    Private Sub cmAggStato_Click(sender As Object, e As EventArgs) Handles cmAggStato.Click, cmRitPag.Click
        If certificatopratica(Me, If(sender Is cmRitPag, "ritentaPagamento", "dettaglioRichiestaCertificatoMedico")) <> "NO" Then domanda = True
    End Sub

    Private Sub cmStatorich_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmStatorich.SelectedIndexChanged, cmStatorichCod.SelectedIndexChanged
        statopratica(Me, sender, True)
    End Sub

    Private Sub btnAddPr_Click(sender As Object, e As EventArgs) Handles btnAddPr.Click, btnModPr.Click
        If prezzoiscr(Me, sender Is btnAddPr) Then savevariaz = True
    End Sub

    Private Sub btnDelPr_Click(sender As Object, e As EventArgs) Handles btnDelPr.Click
        If togliprezzoiscr(Me) Then savevariaz = True
    End Sub

    ''' <summary>Candidate's data from the ministry portal by protocol (Portale).</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Portale.ShowDialog(Me)
    End Sub

    Private Sub categoria_CheckedChanged(sender As Object, e As EventArgs) Handles CBpAM.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpA.CheckedChanged, CBpB1.CheckedChanged, CBpB.CheckedChanged, CBpC1.CheckedChanged, CBpC.CheckedChanged, CBpD1.CheckedChanged, CBpD.CheckedChanged, CBpBE.CheckedChanged, CBpC1E.CheckedChanged, CBpCE.CheckedChanged, CBpD1E.CheckedChanged, CBpDE.CheckedChanged, CBrAM.CheckedChanged, CBrA1.CheckedChanged, CBrA2.CheckedChanged, CBrA.CheckedChanged, CBrB1.CheckedChanged, CBrB.CheckedChanged, CBrC1.CheckedChanged, CBrC.CheckedChanged, CBrD1.CheckedChanged, CBrD.CheckedChanged, CBrBE.CheckedChanged, CBrC1E.CheckedChanged, CBrCE.CheckedChanged, CBrD1E.CheckedChanged, CBrDE.CheckedChanged, CBeAM.CheckedChanged, CBeA1.CheckedChanged, CBeA2.CheckedChanged, CBeA.CheckedChanged, CBeB1.CheckedChanged, CBeB.CheckedChanged, CBeC1.CheckedChanged, CBeC.CheckedChanged, CBeD1.CheckedChanged, CBeD.CheckedChanged, CBeBE.CheckedChanged, CBeC1E.CheckedChanged, CBeCE.CheckedChanged, CBeD1E.CheckedChanged, CBeDE.CheckedChanged
        categoriaiscr(sender, matrANN, matrPatPData)
    End Sub

    Private Sub btnCF_Click(sender As Object, e As EventArgs) Handles btnCF.Click
        calcolacfiscr(Me, SEX)
    End Sub

    ' Surname and name keep their accents only when the name has diacritics.
    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cog.KeyPress, Nom.KeyPress
        sender.CharacterCasing = If(diacritico.Checked, CharacterCasing.Normal, CharacterCasing.Upper)
    End Sub

    ' Enter confirms the place typed.
    Private Sub Locn_KeyDown(sender As Object, e As KeyEventArgs) Handles Locn.KeyDown, Locr.KeyDown, LocSped.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            validaloca(Me, sender)
        End If
    End Sub

    Private Sub Locn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Locn.Validating, Locr.Validating, LocSped.Validating
        If sender.Text.Trim = "" Then
            If sender Is Locn Then PROVN.SelectedIndex = 0
            If sender Is Locr Then PROVR.SelectedIndex = 0 : Capr.Text = ""
            If sender Is LocSped Then ProvSped.SelectedIndex = 0
        ElseIf Not validaloca(Me, sender) Then
            e.Cancel = True
        End If
    End Sub

    ' SEX is what the save stores and the fiscal code is computed from.
    Private Sub SESSO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SESSO.SelectedIndexChanged
        domanda = True
        SEX = If(SESSO.SelectedItem = "UOMO", "M", If(SESSO.SelectedItem = "DONNA", "F", ""))
    End Sub

    Private Sub Codf_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        If Not validacf(Me, SEX) Then e.Cancel = True
    End Sub

    ' Digits and Backspace only; the price also takes its decimal comma.
    Private Sub Ntel1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ntel1.KeyPress, Ntel2.KeyPress, Capr.KeyPress, capsped.KeyPress, nreg.KeyPress, txtdistanza.KeyPress, txtvelocita.KeyPress, cost11.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Asc(e.KeyChar) <> 8 And Not (sender Is cost11 And e.KeyChar = ","c) Then e.Handled = True
    End Sub

    ''' <summary>Payment of the medical certificate: its pagoPA panel, IUV generation and detail (cmIdRich), for the school in cmCodautos.</summary>
    Private Sub cmPagam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmPagam.SelectedIndexChanged
        domanda = True
        panCertpagoPA.Visible = cmPagam.Text = "PAGOPA"
    End Sub

    Private Async Sub btnGenIUVmedico_Click(sender As Object, e As EventArgs) Handles btnGenIUVmedico.Click
        Await generaiuvpratica(Me, cmIdRich.Text, codicecandidato.Text, "cmCodautos")
    End Sub

    Private Sub btnDettIUV_Click(sender As Object, e As EventArgs) Handles btnDettIUV.Click
        dettagliopagopapratica(Me, cmIdRich.Text, "cmCodautos")
    End Sub

    ' Protocol panel: edit, cancel or confirm the protocol, state, dates and register, as in iscrPATCQC.
    Private Sub btmModProt_Click(sender As Object, e As EventArgs) Handles btmModProt.Click
        protocollopratica(Me, True)
    End Sub

    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        annullaprotpratica(Me)
    End Sub

    Private Sub BtmConfProt_Click(sender As Object, e As EventArgs) Handles BtmConfProt.Click
        confermaprotpratica(Me, "DP")
    End Sub

    ' Recovery of personal data from a namesake already in the archive.
    Private Sub BTMRECU_Click(sender As Object, e As EventArgs) Handles BTMRECU.Click
        Dim sess As String = omonimipratica(Me)
        If sess IsNot Nothing Then SEX = sess
    End Sub

    ' The places of issue follow the document's and the licence's number and date, as in iscrEsame.
    Private Sub rildoc_Validated(sender As Object, e As EventArgs) Handles rildoc.Validated, tipdoc.Validated
        ' Itipdoc holds the previous type, so a type left unchanged recalculates nothing.
        If sender Is tipdoc AndAlso Itipdoc = tipdoc.SelectedIndex Then Exit Sub
        Itipdoc = tipdoc.SelectedIndex
        domanda = True
        If Trim(Ndoc.Text) <> "" Then luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
    End Sub

    Private Sub emiss_Validated(sender As Object, e As EventArgs) Handles emiss.Validated, luogo.Validated
        domanda = True
        If npatposs.Text.Trim <> "" Then luogo.Text = calcololuogo2(npatposs.Text, emiss.MyDate.Text)
    End Sub

    Private Sub npatposs_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles npatposs.Validating, Ndoc.Validating
        ' The document's number is a licence number only for a driving licence, as in iscrCerMed.
        If sender Is Ndoc AndAlso tipdoc.Text <> "PATENTE DI GUIDA" Then Exit Sub
        If sender.Text.Trim <> "" AndAlso sender.Text.Trim.Length < 9 Then
            MsgBox("Attenzione. Il numero Patente digitato non è valido.")
            e.Cancel = True
        End If
    End Sub

    ' A changed choice marks the form as modified, as the typed fields do.
    Private Sub scelta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PROVN.SelectedIndexChanged, PROVR.SelectedIndexChanged, ProvSped.SelectedIndexChanged, cmbRiclass.SelectedIndexChanged, tipdoc.SelectedIndexChanged, codautos.SelectedIndexChanged, cmCodautos.SelectedIndexChanged, PRESTEC1.SelectedIndexChanged, PRESTEC2.SelectedIndexChanged, PRESTEC3.SelectedIndexChanged, PRESTEC4.SelectedIndexChanged, PRESTEC5.SelectedIndexChanged, PRESTEC6.SelectedIndexChanged, PRESTEC7.SelectedIndexChanged, PRESTEC8.SelectedIndexChanged
        domanda = True
    End Sub

    ' On an empty protocol box the caret goes to the start, as in iscrPATCQC.
    Private Sub propat_MouseClick(sender As Object, e As MouseEventArgs) Handles propat.MouseClick
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub

    Private Sub btnVediAnnot_Click(sender As Object, e As EventArgs) Handles btnVediAnnot.Click
        Annoteadatt.ShowDialog()
    End Sub

    ' Nothing to check on leaving these: PROVN_Validating does nothing in iscrGUIACC either, the
    ' age that cog_Validating works out elsewhere has no field here, the others have no check anywhere.
    Private Sub cog_Validating(sender As Object, e As EventArgs) Handles cog.Validating, Nom.Validating, SESSO.Validating, datn.Validating, PROVN.Validating, INDIEMAIL.Validated, Ntel1.Validated, Ntel2.Validated, idRichiesta.Validated, protmedico.Validated, newscad.Validating, datvis.Validating, cmdatid.Validating, scad.Validating, scaddoc.Validating
    End Sub

    Private Sub tipoiscr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipoiscr.SelectedIndexChanged
        domanda = True
        labTitolo.Text = tipoiscr.Text
    End Sub

    ' A driving licence given as document is also the licence held (its number is checked on leaving tipdoc).
    Private Sub tipdoc_Validating(sender As Object, e As EventArgs) Handles tipdoc.Validating, scaddoc.Validated
        patentedadocumento(Me, sender Is tipdoc)
    End Sub

    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True
        statoesteroiscr(Me)
    End Sub

    Private Sub STAEST_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        validastaest(Me)
    End Sub

    Private Sub spedpat1_CheckedChanged(sender As Object, e As EventArgs) Handles spedpat1.CheckedChanged, spedpat2.CheckedChanged, spedpat3.CheckedChanged
        domanda = True
        spedizionepratica(Me)
    End Sub

    ' Searches the request on the C.E.D. to take its protocol and dates into this form, as in iscrEsame.
    Private Sub BtnRicProt_Click(sender As Object, e As EventArgs) Handles BtnRicProt.Click
        visced.ShowDialog(Me)
    End Sub

    ''' <summary>Credits left on the pagoPA portal for the type of enrolment chosen, the tribute the button names.</summary>
    Private Async Sub BtnSalCred_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        Await saldocreditipratica(Me, tipoiscr.Text)
    End Sub

    ' The school's price list of a duplicate (rich "DP", as the save stores it) for its reason (the code of TIPOISCRSIGLE).
    Private Sub btnImpPrezzi_Click(sender As Object, e As EventArgs) Handles btnImpPrezzi.Click
        If tipoiscr.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'TIPO ISCRIZIONE'.")
        ElseIf listinopratica(Me, "DP", TIPOISCRSIGLE.Items(tipoiscr.SelectedIndex).ToString.Split("|"c)(0), tipoiscr.Text) Then
            domanda = True : savevariaz = True
        End If
    End Sub

    ''' <summary>
    ''' The medical certificate's operations on the C.E.D. (first and second phase, their changes, photo,
    ''' view, cancellation, receipt), through Trasmiss as iscrCerMed's are: the button's name after "btn".
    ''' </summary>
    Private Sub btnPF_Click(sender As Object, e As EventArgs) Handles btnPF.Click, btnSF.Click, btnMPF.Click, btnMSF.Click, btnMFF.Click, btnVCM.Click, btnCCM.Click, btnRCM.Click
        If Trasmiss.certificatosezione(Me, CType(sender, Button).Name.Substring(3)) = "SI" Then domanda = True
    End Sub

    ' Each phase's button and its change's share one place: the request's state shows the one that applies.
    Private Sub cmStatorich_Fasi(sender As Object, e As EventArgs) Handles cmStatorich.SelectedIndexChanged
        Dim inviata As Boolean = cmStatorich.SelectedIndex > 0 AndAlso cmStatorich.Text <> "ANNULLATA"
        Dim inserita As Boolean = cmStatorich.Text = "INSERITA" OrElse cmStatorich.Text = "SOSTITUITO"
        btnPF.Visible = Not inviata : btnMPF.Visible = inviata
        btnSF.Visible = Not inserita : btnMSF.Visible = inserita
    End Sub

    ' On any tab, the retry-payment button follows the request's state, as in iscrPATCQC.
    Private Sub schede_SelectedIndexChanged(sender As Object, e As EventArgs) Handles schede.SelectedIndexChanged
        RitPag.Visible = statorichiesta.Text = "PAGAMENTO DA RIPETERE"
    End Sub
End Class
