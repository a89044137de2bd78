Partial Public Class iscrRinnovo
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
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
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

    Private Sub btnAddPr_Click(sender As Object, e As EventArgs) Handles btnAddPr.Click, btnModPr.Click
        If prezzoiscr(Me, sender Is btnAddPr) Then savevariaz = True
    End Sub

    Private Sub btnDelPr_Click(sender As Object, e As EventArgs) Handles btnDelPr.Click
        If togliprezzoiscr(Me) Then savevariaz = True
    End Sub

    ''' <summary>Candidate's data from the ministry portal by protocol (Portale).</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles BtnRecuperadati.Click
        Portale.ShowDialog(Me)
    End Sub

    Private Sub categoria_CheckedChanged(sender As Object, e As EventArgs) Handles CBpAM.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpA.CheckedChanged, CBpB1.CheckedChanged, CBpB.CheckedChanged, CBpC1.CheckedChanged, CBpC.CheckedChanged, CBpD1.CheckedChanged, CBpD.CheckedChanged, CBpBE.CheckedChanged, CBpC1E.CheckedChanged, CBpCE.CheckedChanged, CBpD1E.CheckedChanged, CBpDE.CheckedChanged
        categoriaiscr(sender, Nothing, matrPatPData)
        RIEMPICAMPI()
    End Sub

    Private Sub btnCF_Click(sender As Object, e As EventArgs) Handles btnCF.Click
        calcolacfiscr(Me, SEX)
    End Sub

    ' Surname and name keep their accents only when the name has diacritics.
    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cog.KeyPress, Nom.KeyPress
        sender.CharacterCasing = If(diacritico.Checked, CharacterCasing.Normal, CharacterCasing.Upper)
    End Sub

    ' Recovery of personal data from a namesake already in the archive.
    Private Sub BTMRECU_Click(sender As Object, e As EventArgs) Handles BTMRECU.Click
        Dim sess As String = omonimipratica(Me)
        If sess IsNot Nothing Then SEX = sess
    End Sub

    ' The places of issue follow the document's and the licence's number and date, as in iscrEsame.
    Private Sub rildoc_Validated(sender As Object, e As EventArgs) Handles rildoc.Validated, tipdoc.Validated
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

    ' Protocol panel: edit, cancel or confirm protocol, date, state and register, as in iscrPATCQC.
    Private Sub btmModProt_Click(sender As Object, e As EventArgs) Handles btmModProt.Click
        protocollopratica(Me, True)
    End Sub

    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        annullaprotpratica(Me)
    End Sub

    Private Sub BtmConfProt_Click(sender As Object, e As EventArgs) Handles BtmConfProt.Click
        confermaprotpratica(Me, "CV")
    End Sub

    ' A changed choice marks the form as modified, as the typed fields do.
    Private Sub scelta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PROVN.SelectedIndexChanged, PROVR.SelectedIndexChanged, ProvSped.SelectedIndexChanged, provv.SelectedIndexChanged, codautos.SelectedIndexChanged
        domanda = True
    End Sub

    ' On an empty protocol box the caret goes to the start, as in iscrPATCQC.
    Private Sub propat_MouseClick(sender As Object, e As MouseEventArgs) Handles propat.MouseClick
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub

    Private Async Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Await saldopuntipratica(Me, ToolTip1)
    End Sub

    ' Nothing to do on these events, as in iscrGUIACC's Abilitaz_Enter and PROVN_Validating.
    Private Sub Groupdocum_Enter(sender As Object, e As EventArgs) Handles Groupdocum.Enter, PROVN.Validating
    End Sub

    ' Leaving the birth date shows the age, as iscrEsame does.
    Private Sub cog_Validating(sender As Object, e As EventArgs) Handles SESSO.Validating, datn.Validating, Nom.Validating, cog.Validating
        If sender Is datn AndAlso IsDate(datn.MyDate.Text) Then txtEta.Text = CalcolaEtascad(CDate(datn.MyDate.Text), Today)
    End Sub

    ' A driving licence given as document is also the licence held (its number is checked on leaving tipdoc).
    Private Sub tipdoc_Validating(sender As Object, e As EventArgs) Handles tipdoc.Validating, scaddoc.Validated
        patentedadocumento(Me, sender Is tipdoc)
    End Sub

    ' The price variation takes digits, Backspace and its decimal comma, as in iscrdup.
    Private Sub cost11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cost11.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Asc(e.KeyChar) <> 8 And e.KeyChar <> ","c Then e.Handled = True
    End Sub

    ''' <summary>Credits left on the pagoPA portal for the type of enrolment, the tribute the button names.</summary>
    Private Async Sub BtnSalCred_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        Await saldocreditipratica(Me, tipoiscr.Text)
    End Sub

    ' The school's price list of a renewal (tipoiscrn "CV", as the save stores it; no reason).
    Private Sub btnImpPrezzi_Click(sender As Object, e As EventArgs) Handles btnImpPrezzi.Click
        If listinopratica(Me, "CV", "", tipoiscr.Text) Then domanda = True : savevariaz = True
    End Sub

    ' On any tab, the retry-payment button follows the request's state, as in iscrPATCQC.
    Private Sub schede_TabIndexChanged(sender As Object, e As EventArgs) Handles schede.TabIndexChanged, schede.SelectedIndexChanged
        RitPag.Visible = statorichiesta.Text = "PAGAMENTO DA RIPETERE"
    End Sub

    Private Sub spedpat1_CheckedChanged(sender As Object, e As EventArgs) Handles spedpat1.CheckedChanged, spedpat2.CheckedChanged, spedpat3.CheckedChanged
        domanda = True
        spedizionepratica(Me)
    End Sub

    Private Sub tipoiscr_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipoiscr.SelectedIndexChanged
        domanda = True
        labTitolo.Text = tipoiscr.Text
    End Sub
End Class
