Partial Public Class iscrEsame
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

    ''' <summary>Details of the enrolment's pagoPA request (dettPA) or of the exam's one (dettPAes).</summary>
    Private Sub dettPA_Click(sender As Object, e As EventArgs) Handles dettPA.Click, dettPAes.Click
        dettagliopagopapratica(Me, If(sender Is dettPA, idRichPA, IdRichpaes).Text)
    End Sub

    ''' <summary>Deletes, after confirmation, the enrolment's (Button11) or the exam's (Button9) pagoPA request.</summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click, Button9.Click
        If eliminapagopapratica(Me, If(sender Is Button11, idRichPA, IdRichpaes).Text, If(sender Is Button9, "21", "0")) Then domanda = True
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
        VisRegistro.tipo.Text = "Conseguimenti Patente"
        VisRegistro.ShowDialog(Me)
    End Sub

    Private Async Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Await saldopuntipratica(Me, ToolTip1)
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

    Private Sub dgPrezzi_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgPrezzi.CellFormatting
        formattaprezzi(dgPrezzi, e)
    End Sub

    ''' <summary>Candidate's data from the ministry portal by protocol (Portale).</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Portale.ShowDialog(Me)
    End Sub

    Private Sub categoria_CheckedChanged(sender As Object, e As EventArgs) Handles CBpAM.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpA.CheckedChanged, CBpB1.CheckedChanged, CBpB.CheckedChanged, CBpC1.CheckedChanged, CBpC.CheckedChanged, CBpD1.CheckedChanged, CBpD.CheckedChanged, CBpBE.CheckedChanged, CBpC1E.CheckedChanged, CBpCE.CheckedChanged, CBpD1E.CheckedChanged, CBpDE.CheckedChanged, CBrAM.CheckedChanged, CBrA1.CheckedChanged, CBrA2.CheckedChanged, CBrA.CheckedChanged, CBrB1.CheckedChanged, CBrB.CheckedChanged, CBrC1.CheckedChanged, CBrC.CheckedChanged, CBrD1.CheckedChanged, CBrD.CheckedChanged, CBrBE.CheckedChanged, CBrC1E.CheckedChanged, CBrCE.CheckedChanged, CBrD1E.CheckedChanged, CBrDE.CheckedChanged
        categoriaiscr(sender, matrANN, matrPatPData)
        RIEMPICAMPI()
    End Sub

    Private Sub btnCF_Click(sender As Object, e As EventArgs) Handles btnCF.Click
        calcolacfiscr(Me, SEX)
    End Sub

    ' Surname and name keep their accents only when the name has diacritics.
    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cog.KeyPress, Nom.KeyPress
        sender.CharacterCasing = If(diacritico.Checked, CharacterCasing.Normal, CharacterCasing.Upper)
    End Sub

    ' Enter confirms the place typed.
    Private Sub Locn_KeyDown(sender As Object, e As KeyEventArgs) Handles Locn.KeyDown, Locr.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            LOCN_Validaloca(sender)
        End If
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

    ' Recovery of personal data from a namesake already in the archive.
    Private Sub BTMRECU_Click(sender As Object, e As EventArgs) Handles BTMRECU.Click
        Dim sess As String = omonimipratica(Me)
        If sess IsNot Nothing Then SEX = sess
    End Sub

    ' Protocol panel: edit, cancel or confirm protocol, dates, candidate code and register, as in iscrPATCQC.
    Private Sub btmModProt_Click(sender As Object, e As EventArgs) Handles btmModProt.Click
        protocollopratica(Me, True)
    End Sub

    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        annullaprotpratica(Me)
    End Sub

    Private Sub BtmConfProt_Click(sender As Object, e As EventArgs) Handles BtmConfProt.Click
        confermaprotpratica(Me, "RE", "ESAME")
    End Sub

    ' A changed choice marks the form as modified, as the typed fields do.
    Private Sub scelta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PROVN.SelectedIndexChanged, PROVR.SelectedIndexChanged, codautos.SelectedIndexChanged, cmCodautos.SelectedIndexChanged, PRESTEC1.SelectedIndexChanged, PRESTEC2.SelectedIndexChanged, PRESTEC3.SelectedIndexChanged, PRESTEC4.SelectedIndexChanged, PRESTEC5.SelectedIndexChanged, PRESTEC6.SelectedIndexChanged, PRESTEC7.SelectedIndexChanged, PRESTEC8.SelectedIndexChanged
        domanda = True
    End Sub

    ' On an empty protocol box the caret goes to the start, as in iscrPATCQC.
    Private Sub propat_MouseClick(sender As Object, e As MouseEventArgs) Handles PROTOCO.MouseClick, CodCan.MouseClick
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub

    Private Sub btnVediAnnot_Click(sender As Object, e As EventArgs) Handles btnVediAnnot.Click
        Annoteadatt.ShowDialog()
    End Sub

    ' The annotations' choice is checked on Validating; a change does nothing more, as in iscrCorso.
    Private Sub ann1AM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ann1A.SelectedIndexChanged, ann1A1.SelectedIndexChanged, ann1A2.SelectedIndexChanged, ann1AM.SelectedIndexChanged, ann1B.SelectedIndexChanged, ann1B1.SelectedIndexChanged, ann1BE.SelectedIndexChanged, ann1C.SelectedIndexChanged, ann1C1.SelectedIndexChanged, ann1D.SelectedIndexChanged, ann1D1.SelectedIndexChanged, ann2A.SelectedIndexChanged, ann2A1.SelectedIndexChanged, ann2A2.SelectedIndexChanged, ann2AM.SelectedIndexChanged, ann2B.SelectedIndexChanged, ann2B1.SelectedIndexChanged, ann2BE.SelectedIndexChanged, ann2C.SelectedIndexChanged, ann2C1.SelectedIndexChanged, ann2D.SelectedIndexChanged, ann2D1.SelectedIndexChanged, ann3A.SelectedIndexChanged, ann3A1.SelectedIndexChanged, ann3A2.SelectedIndexChanged, ann3AM.SelectedIndexChanged, ann3B.SelectedIndexChanged, ann3B1.SelectedIndexChanged, ann3BE.SelectedIndexChanged, ann3C.SelectedIndexChanged, ann3C1.SelectedIndexChanged, ann3D.SelectedIndexChanged, ann3D1.SelectedIndexChanged, ann4A.SelectedIndexChanged, ann4A1.SelectedIndexChanged, ann4A2.SelectedIndexChanged, ann4AM.SelectedIndexChanged, ann4B.SelectedIndexChanged, ann4B1.SelectedIndexChanged, ann4BE.SelectedIndexChanged, ann4C.SelectedIndexChanged, ann4C1.SelectedIndexChanged, ann4D.SelectedIndexChanged, ann4D1.SelectedIndexChanged, ann5A.SelectedIndexChanged, ann5A1.SelectedIndexChanged, ann5A2.SelectedIndexChanged, ann5AM.SelectedIndexChanged, ann5B.SelectedIndexChanged, ann5B1.SelectedIndexChanged, ann5BE.SelectedIndexChanged, ann5C.SelectedIndexChanged, ann5C1.SelectedIndexChanged, ann5D.SelectedIndexChanged, ann5D1.SelectedIndexChanged
    End Sub

    ' These boxes check themselves (AutoCheck): the toggle that creascadenze's and frmRiepilogo's CBpAM_click
    ' do on a click would undo the user's choice here. Abilitaz.Enter does nothing either, as in iscrGUIACC.
    Private Sub CBpAM_click(sender As Object, e As EventArgs) Handles Abilitaz.Enter, CBpA.Click, CBpA1.Click, CBpA2.Click, CBpAM.Click, CBpB.Click, CBpB1.Click, CBpBE.Click, CBpC.Click, CBpC1.Click, CBpC1E.Click, CBpCE.Click, CBpD.Click, CBpD1.Click, CBpD1E.Click, CBpDE.Click
    End Sub

    ' No part of the program holds these jobs: the documents of a licence A without exams (btnLezione), the
    ' approval date of an exam request's documents (btnAggRich: the C.E.D.'s exam search gives none).
    Private Sub btnLezione_Click(sender As Object, e As EventArgs) Handles btnLezione.Click, btnAggRich.Click
    End Sub

    ' Leaving the birth date shows the age, as the Load does.
    Private Sub cog_Validating(sender As Object, e As EventArgs) Handles SESSO.Validating, datn.Validating, Nom.Validating, cog.Validating
        If sender Is datn AndAlso IsDate(datn.MyDate.Text) Then
            eta = CalcolaEtascad(CDate(datn.MyDate.Text), Today)
            txtEta.Text = eta
        End If
    End Sub

    ''' <summary>
    ''' Leaving the request's date gives its expiry (six months, as dettaglio's calcscadprot), leaving the
    ''' learner's permit's issue date gives the permit's (twelve months, as dettaglio's dateefogliorosa). The
    ''' other fields have nothing to check on leaving (their change is marked by campo_TextChanged).
    ''' </summary>
    Private Sub datemi_Validated(sender As Object, e As EventArgs) Handles datemi.Validated, emifr.Validated, datreg.Validated, scadfr.Validated, scadins.Validated, INDIEMAIL.Validated, Ntel1.Validated, Ntel2.Validated, idRichiesta.Validated, protmedico.Validated, newscad.Validating
        If sender Is datemi AndAlso IsDate(datemi.MyDate.Text) Then scadins.MyDate.Text = Format(CDate(datemi.MyDate.Text).AddMonths(6), "dd/MM/yyyy")
        If sender Is emifr AndAlso IsDate(emifr.MyDate.Text) Then scadfr.MyDate.Text = Format(CDate(emifr.MyDate.Text).AddMonths(12), "dd/MM/yyyy")
    End Sub

    ''' <summary>Credits left on the pagoPA portal for 'ESAME TEORIA CONSEGUIMENTO PATENTE', the tribute the button names.</summary>
    Private Async Sub BtnSalCred_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        Await saldocreditipratica(Me, "ESAME TEORIA CONSEGUIMENTO PATENTE")
    End Sub

    ' On any tab, the retry-payment button follows the request's state, as in iscrPATCQC.
    Private Sub schede_SelectedIndexChanged(sender As Object, e As EventArgs) Handles schede.SelectedIndexChanged
        RitPag.Visible = statorichiesta.Text = "PAGAMENTO DA RIPETERE"
    End Sub
End Class
