Imports MySql.Data.MySqlClient

' The web-service operations of Trasmiss: each sends the practice of the calling form
' to the ministry's PrenotaPatenteWS (modulo.inviows), shows the request/answer and returns "NO"
' on failure, "SI" on success after writing the returned protocol/state back to the form.
Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form

    Private commgecax As MySqlCommand
    Private OleDbTranx As MySqlTransaction

    ''' <summary>
    ''' Runs each time the window opens. Every later operation reads the practice form through
    ''' formchiamante, so Owner must already be set when Load fires. The azione text of that form
    ''' decides both which groups are visible and what sistemaattivita receives.
    ''' </summary>
    Private Sub Trasmiss_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The practice form that opened this window (ShowDialog(Me)): its azione picks the operations.
        formchiamante = Owner
        ' Reset on every load so a value left over from an earlier opening of this window does not
        ' carry into the new one.
        arresta = False
        ' Only the text is cleared here. The colour of rispostaced stays as the last call left it
        ' until the next wsinvia sets it to green or coral.
        rispostaced.Text = ""
        ' Only the caller's groups are shown: renewal, certificate, or the exam/licence ones.
        Dim rinnovo As Boolean = formchiamante.azione.Text = "RINNOVO", certificato As Boolean = formchiamante.azione.Text = "CERTIFICATO"
        ' azione cannot equal both texts at once, so at most one of the renewal and certificate
        ' group pairs is shown. The interno group and stampe are shown only when neither of them
        ' is.
        GroupRinnovo.Visible = rinnovo : StampRinnovi.Visible = rinnovo
        GroupCertMed.Visible = certificato : GroupStampCerMed.Visible = certificato
        GroupInterno.Visible = Not (rinnovo Or certificato) : stampe.Visible = Not (rinnovo Or certificato)
        ' sistemaattivita receives the action text only for RINNOVO and CERTIFICATO. Any other
        ' action text, including an empty one, is passed as "".
        If formchiamante.azione.Text = "RINNOVO" Or formchiamante.azione.Text = "CERTIFICATO" Then
            sistemaattivita(formchiamante.azione.Text)
        Else
            sistemaattivita("")
        End If
    End Sub

    ''' <summary>
    ''' Closes the window without sending anything to the service.
    ''' </summary>
    Private Sub annulla_Click(sender As Object, e As EventArgs) Handles annulla.Click
        Me.Close()
    End Sub

    ''' <summary>Sends one request (element sNome with children sCorpo) to service sPath; the reply, or "NO" after showing its error.</summary>
    Private Function wsinvia(sPath As String, sNome As String, sCorpo As String, sUser As String, sPass As String) As String
        request.Text = wsRichiesta(sNome, sCorpo)
        ' Lets the form repaint, so the filled request box is visible before inviows is called.
        Application.DoEvents()
        Dim risp As String = inviows(sPath, request.Text, sUser, sPass)
        response.Text = risp
        ' wsErrore alone decides failure: any non-empty text it returns is treated as an error,
        ' and the reply is then not returned.
        Dim errore As String = wsErrore(risp)
        If errore <> "" Then
            rispostaced.BackColor = Color.LightCoral
            rispostaced.Text = errore
            ' msgeca is shown modally, so the calling operation does not continue until the user
            ' closes the message.
            msgeca.avviso.Text = errore
            msgeca.ShowDialog()
            Return "NO"
        End If
        rispostaced.BackColor = Color.LightGreen
        ' On success the answer box shows the reply's descrizioneMessaggio, while the caller still
        ' receives the whole reply.
        rispostaced.Text = wsValore(risp, "pren:descrizioneMessaggio")
        Return risp
    End Function

    ''' <summary>
    ''' Builds one dtt: element followed by a line feed. Nothing becomes "" and the value is trimmed
    ''' and then escaped, so " Rossi &amp; C " gives "&lt;dtt:cognome&gt;Rossi &amp;amp;
    ''' C&lt;/dtt:cognome&gt;". The element is written even when the value is empty, and a number
    ''' such as 1 becomes "1".
    ''' </summary>
    Private Shared Function el(nome As String, valore As Object) As String
        Return "<dtt:" & nome & ">" & System.Security.SecurityElement.Escape(If(valore, "").ToString.Trim) & "</dtt:" & nome & ">" & vbLf
    End Function

    ''' <summary>The school, office and person of a practice form as dtt: elements; the sex as the ministry's letter (UOMO M, DONNA F).</summary>
    Private Function datiPersona(frm As Object) As String
        Dim s As String = el("codOperatore", frm.codautos.SelectedItem) & el("uffOperativo", leggicampo(frm, "prefprot"))
        ' Each entry is "element name|field name": part 0 names the dtt: element and part 1 is the
        ' field read with leggicampo.
        For Each c In {"cognome|cog", "nome|Nom", "sesso|SESSO", "dataNascita|datn", "comuneNascita|Locn", "provinciaNascita|PROVN", "localitaEsteraNascita|Loce",
                       "statoEsteroNascita|SiglaEst", "codiceFiscale|Codf", "cittadinanza|Cittadi", "comuneResidenza|Locr", "provinciaResidenza|PROVR",
                       "capResidenza|Capr", "toponimoResidenza|Topr", "indirizzoResidenza|Indr", "civicoResidenza|NCIVR", "numeroPatente|npatposs"}
            Dim v As String = leggicampo(frm, c.Split("|"c)(1))
            ' Any sex text other than UOMO or DONNA, including an empty field, is sent as an empty
            ' sesso element rather than being left out.
            If c = "sesso|SESSO" Then v = If(v = "UOMO", "M", If(v = "DONNA", "F", ""))
            s &= el(c.Split("|"c)(0), v)
        Next
        Return s
    End Function

    ''' <summary>Photo and signature of a practice form as base64 JPEG elements.</summary>
    Private Shared Function datiFoto(frm As Object) As String
        Dim s As String = ""
        For Each c In {"foto", "firma"}
            Dim img As Image = frm.Controls.Find(c, True)(0).Image
            If img IsNot Nothing Then
                Using ms As New IO.MemoryStream
                    ' Whatever format the picture was loaded in, it is re-encoded as JPEG before
                    ' being turned into base64.
                    img.Save(ms, Imaging.ImageFormat.Jpeg)
                    s &= el(c, Convert.ToBase64String(ms.ToArray()))
                End Using
            End If
        Next
        Return s
    End Function

    ''' <summary>Medical visit of a practice form.</summary>
    Private Shared Function datiVisita(frm As Object) As String
        ' Always writes all three visit elements, empty ones included, in this order.
        Return el("dataVisitaMedica", leggicampo(frm, "datvis")) & el("codiceIscrizioneAlboMedici", leggicampo(frm, "codmed")) & el("protocolloCertificatoMedico", leggicampo(frm, "protmedico"))
    End Function

    ''' <summary>
    ''' With an empty causale only tipologiaPagamento is written. Cancellations and CQC requests
    ''' always pass "".
    ''' </summary>
    Private Shared Function datiPagamento(vpagam As String, causale As String) As String
        Return el("tipologiaPagamento", vpagam) & If(causale = "", "", el("causaleRecuperoCredito", causale))
    End Function

    ''' <summary>Writes the answer's protocol (tag) to the form's field and today as its date.</summary>
    Private Function salvaprotocollo(risp As String, frm As Object, campoProt As String, campoData As String, tag As String) As String
        If risp = "NO" Then Return "NO"
        Dim prot As String = wsValore(risp, tag)
        If prot <> "" Then impostacampo(frm, campoProt, prot)
        ' Callers pass "" for modifications, so the date of the first insertion is kept. When a
        ' field name is given, the date is written even if no protocol came back.
        If campoData <> "" Then impostacampo(frm, campoData, Now.ToShortDateString)
        Dim stato As String = wsValore(risp, "pren:stato")
        If stato <> "" Then impostacampo(frm, "statorichiesta", stato)
        Dim statino As String = wsValore(risp, "pren:codiceStatino")
        If statino <> "" Then impostacampo(frm, "CodCan", statino)
        Return "SI"
    End Function

    ' ---- exam requests (iscrEsame) ----
    Private Function invioesamepromed(vpagam As String, u As String, p As String, causale As String) As String
        Dim risp = wsinvia("/services/inserimentoRichiestaEsame", "inserimentoRichiestaEsameRequest",
            datiPersona(iscrEsame) & el("categoriaRichiesta", iscrEsame.patrich.SelectedItem) & el("cambioAutomatico", leggicampo(iscrEsame, "cambio")) & datiVisita(iscrEsame) & datiPagamento(vpagam, causale) & datiFoto(iscrEsame), u, p)
        Return salvaprotocollo(risp, iscrEsame, "PROTOCO", "datemi", "pren:marcaOperativa")
    End Function

    ''' <summary>
    ''' Identifies the request by the marcaOperativa already in PROTOCO. Province index 0 counts as
    ''' no choice, so provinciaCIA is sent only for later entries, and codiceCIA only when siglaCia
    ''' is not blank. No payment or photo is sent.
    ''' </summary>
    Private Function modesamepromed(u As String, p As String) As String
        Dim risp = wsinvia("/services/modificaRichiestaEsame", "modificaRichiestaEsameRequest",
            el("marcaOperativa", iscrEsame.PROTOCO.Text) & datiPersona(iscrEsame) & el("categoriaRichiesta", iscrEsame.patrich.SelectedItem) & datiVisita(iscrEsame) &
            If(iscrEsame.provCia.SelectedIndex > 0, el("provinciaCIA", iscrEsame.provCia.SelectedItem), "") & If(iscrEsame.siglaCia.Text.Trim <> "", el("codiceCIA", iscrEsame.siglaCia.Text), ""), u, p)
        Return salvaprotocollo(risp, iscrEsame, "PROTOCO", "", "pren:marcaOperativa")
    End Function

    ''' <summary>
    ''' Only the protocol and the payment type are sent. The reply is reduced to SI or NO, and
    ''' PROTOCO is not cleared here.
    ''' </summary>
    Private Function cancrilesame(vpagam As String, u As String, p As String) As String
        Dim risp = wsinvia("/services/cancellazioneRichiestaEsame", "cancellazioneRichiestaEsameRequest", el("marcaOperativa", iscrEsame.PROTOCO.Text) & datiPagamento(vpagam, ""), u, p)
        Return If(risp = "NO", "NO", "SI")
    End Function

    Private Function modfotoefirma(u As String, p As String) As String
        Return fotofirma("/services/modificaFotoFirmaRichiestaEsame", iscrEsame, iscrEsame.PROTOCO.Text, u, p)
    End Function

    ''' <summary>
    ''' The element name is derived from the path by cutting the first 10 characters, "/services/":
    ''' "/services/modificaFotoFirmaDuplicato" gives "modificaFotoFirmaDuplicatoRequest". Every
    ''' sPath passed here must start with exactly that prefix.
    ''' </summary>
    Private Function fotofirma(sPath As String, frm As Object, prot As String, u As String, p As String) As String
        Dim risp = wsinvia(sPath, sPath.Substring(10) & "Request", el("marcaOperativa", prot) & datiFoto(frm), u, p)
        Return If(risp = "NO", "NO", "SI")
    End Function

    ' ---- duplicates and conversions (iscrdup): the reason as the ministry's code, after the "D|" of TIPOISCRSIGLE (parallel to tipoiscr) ----
    Private Function richiestadup(servizio As String, vpagam As String, u As String, p As String, causale As String) As String
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request",
            el("marcaOperativa", iscrdup.propat.Text) & datiPersona(iscrdup) & el("motivoRichiesta", Mid(iscrdup.TIPOISCRSIGLE.Items(iscrdup.tipoiscr.SelectedIndex).ToString, 3)) & datiVisita(iscrdup) & datiPagamento(vpagam, causale) & datiFoto(iscrdup), u, p)
        Return salvaprotocollo(risp, iscrdup, "propat", If(servizio.StartsWith("inserimento"), "datpatins", ""), "pren:marcaOperativa")
    End Function

    ''' <summary>
    ''' Sends exactly the same request as inviopatentepromed: both go to the duplicate insertion
    ''' with the caller's payment and causale.
    ''' </summary>
    Private Function inviopatente(vpagam As String, u As String, p As String, causale As String) As String
        Return richiestadup("inserimentoPrenotazioneDuplicato", vpagam, u, p, causale)
    End Function

    Private Function inviopatentepromed(vpagam As String, u As String, p As String, causale As String) As String
        Return richiestadup("inserimentoPrenotazioneDuplicato", vpagam, u, p, causale)
    End Function

    ''' <summary>
    ''' Sends exactly the same request as invioconversionepromed, the conversion insertion.
    ''' </summary>
    Private Function invioconversione(vpagam As String, u As String, p As String, causale As String) As String
        Return richiestadup("inserimentoPrenotazioneConversione", vpagam, u, p, causale)
    End Function

    Private Function invioconversionepromed(vpagam As String, u As String, p As String, causale As String) As String
        Return richiestadup("inserimentoPrenotazioneConversione", vpagam, u, p, causale)
    End Function

    ''' <summary>
    ''' Modifications send no causale. The payment type is whatever the caller passes as tippag.
    ''' </summary>
    Private Function modpatente(u As String, p As String, tippag As String) As String
        Return richiestadup("modificaPrenotazioneDuplicato", tippag, u, p, "")
    End Function

    Private Function modpatentepromed(u As String, p As String, tippag As String) As String
        Return richiestadup("modificaPrenotazioneDuplicato", tippag, u, p, "")
    End Function

    Private Function modconversione(u As String, p As String, tippag As String) As String
        Return richiestadup("modificaPrenotazioneConversione", tippag, u, p, "")
    End Function

    Private Function modconversionepromed(u As String, p As String, tippag As String) As String
        Return richiestadup("modificaPrenotazioneConversione", tippag, u, p, "")
    End Function

    ''' <summary>
    ''' Picks the conversion cancellation when the text of tipoiscr contains CONV, and the duplicate
    ''' cancellation otherwise. The request is identified by propat.
    ''' </summary>
    Private Function cancPATENTE(u As String, p As String, vpagam As String) As String
        Dim servizio = If(InStr(leggicampo(iscrdup, "tipoiscr"), "CONV") > 0, "cancellazionePrenotazioneConversione", "cancellazionePrenotazioneDuplicato")
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request", el("marcaOperativa", iscrdup.propat.Text) & datiPagamento(vpagam, ""), u, p)
        Return If(risp = "NO", "NO", "SI")
    End Function

    Private Function modfotoefirmadup(u As String, p As String) As String
        Return fotofirma("/services/modificaFotoFirmaDuplicato", iscrdup, iscrdup.propat.Text, u, p)
    End Function

    Private Function modfotoefirmacon(u As String, p As String) As String
        Return fotofirma("/services/modificaFotoFirmaConversione", iscrdup, iscrdup.propat.Text, u, p)
    End Function

    ''' <summary>Prints the substitute receipt of a duplicate request (tipo = registration type).</summary>
    Private Sub ricevutasost(tipo As Object)
        Dim u = frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString
        Dim p = frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString
        Dim risp = wsinvia("/services/stampaRicevutaSostitutiva", "stampaRicevutaSostitutivaRequest", el("marcaOperativa", iscrdup.propat.Text) & el("tipoPratica", tipo), u, p)
        If risp <> "NO" Then wsApriDocumento(risp, "pren:documento")
    End Sub

    ' ---- CQC licence and CQC card (iscrPATCQC) ----
    Private Function richiestacqc(servizio As String, vpagam As String, u As String, p As String) As String
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request",
            el("marcaOperativa", iscrPATCQC.propat.Text) & datiPersona(iscrPATCQC) & el("tipoCqc", leggicampo(iscrPATCQC, "tipocqc")) & datiPagamento(vpagam, "") & datiFoto(iscrPATCQC), u, p)
        Return salvaprotocollo(risp, iscrPATCQC, "propat", If(servizio.StartsWith("inserimento"), "datpatins", ""), "pren:marcaOperativa")
    End Function

    Private Function inviopatenteCQC(vpagam As String, u As String, p As String) As String
        Return richiestacqc("inserimentoPrenotazionePatentiCqc", vpagam, u, p)
    End Function

    Private Function inviopatenteCQCCARD(vpagam As String, u As String, p As String) As String
        Return richiestacqc("inserimentoPrenotazioneCQC", vpagam, u, p)
    End Function

    ''' <summary>
    ''' Unlike the duplicate modifications, the payment type comes from the form's TIPPAG field
    ''' instead of a parameter.
    ''' </summary>
    Private Function modpatenteCQC(u As String, p As String) As String
        Return richiestacqc("modificaPrenotazionePatentiCqc", leggicampo(iscrPATCQC, "TIPPAG"), u, p)
    End Function

    Private Function MODPATENTECQCCARD(u As String, p As String) As String
        Return richiestacqc("modificaPrenotazioneCQC", leggicampo(iscrPATCQC, "TIPPAG"), u, p)
    End Function

    ''' <summary>
    ''' The azione text CQCCARD selects the card cancellation. Any other text cancels a CQC licence
    ''' request.
    ''' </summary>
    Private Function cancPATENTEcqc(vpagam As String, u As String, p As String) As String
        Dim servizio = If(iscrPATCQC.azione.Text = "CQCCARD", "cancellazionePrenotazioneCQC", "cancellazionePrenotazionePatentiCqc")
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request", el("marcaOperativa", iscrPATCQC.propat.Text) & datiPagamento(vpagam, ""), u, p)
        Return If(risp = "NO", "NO", "SI")
    End Function

    Private Function modfotoefirmaCQC(u As String, p As String) As String
        Return fotofirma("/services/modificaFotoFirmaPatentiCqc", iscrPATCQC, iscrPATCQC.propat.Text, u, p)
    End Function

    ' ---- renewals (iscrRinnovo) ----
    Private Function inviorinnovo(vpagam As String, u As String, p As String) As String
        Dim risp = wsinvia("/services/inserimentoRinnovoPatente", "inserimentoRinnovoPatenteRequest", datiPersona(iscrRinnovo) & datiPagamento(vpagam, ""), u, p)
        Return salvaprotocollo(risp, iscrRinnovo, "propat", "datpatins", "pren:protocollo")
    End Function

    ''' <summary>Renewal data: 2 = address (school), 6 = medical data (doctor).</summary>
    Private Function modRinnovo(fase As Integer, u As String, p As String) As String
        Dim corpo As String = el("protocollo", iscrRinnovo.propat.Text) & If(fase = 6, datiVisita(iscrRinnovo), datiPersona(iscrRinnovo))
        Dim risp = wsinvia(If(fase = 6, "/services/modificaRinnovoPatenteMedico", "/services/modificaRinnovoPatente"), If(fase = 6, "modificaRinnovoPatenteMedicoRequest", "modificaRinnovoPatenteRequest"), corpo, u, p)
        Return salvaprotocollo(risp, iscrRinnovo, "propat", "", "pren:protocollo")
    End Function

    ''' <summary>
    ''' fase 7 uses the doctor's photo service, and any other value uses the school's.
    ''' </summary>
    Private Function modfotofirmaRinn(fase As Integer, u As String, p As String) As String
        Return fotofirma(If(fase = 7, "/services/modificaFotoFirmaRinnovoMedico", "/services/modificaFotoFirmaRinnovo"), iscrRinnovo, iscrRinnovo.propat.Text, u, p)
    End Function

    ''' <summary>Second phase of the renewal (the doctor closes the request).</summary>
    Private Function secfase(fase As Integer, u As String, p As String) As String
        Dim risp = wsinvia("/services/secondaFaseRinnovoPatente", "secondaFaseRinnovoPatenteRequest", el("protocollo", iscrRinnovo.propat.Text) & datiVisita(iscrRinnovo), u, p)
        Return salvaprotocollo(risp, iscrRinnovo, "propat", "", "pren:protocollo")
    End Function

    ''' <summary>
    ''' opzione goes through el's ToString, so 2 is sent as
    ''' "&lt;dtt:tipoCancellazione&gt;2&lt;/dtt:tipoCancellazione&gt;".
    ''' </summary>
    Private Function cancrinnovo(opzione As Integer, u As String, p As String) As String
        Dim risp = wsinvia("/services/cancellazioneRinnovoPatente", "cancellazioneRinnovoPatenteRequest", el("protocollo", iscrRinnovo.propat.Text) & el("tipoCancellazione", opzione), u, p)
        Return If(risp = "NO", "NO", "SI")
    End Function

    ''' <summary>
    ''' Works like stampa but without the message: a reply with no document that can be opened also
    ''' yields "NO".
    ''' </summary>
    Private Function staMPARICEVUTA(u As String, p As String) As String
        Dim risp = wsinvia("/services/stampaRicevutaRinnovo", "stampaRicevutaRinnovoRequest", el("protocollo", iscrRinnovo.propat.Text), u, p)
        If risp = "NO" OrElse wsApriDocumento(risp, "pren:documento") = "" Then Return "NO"
        Return "SI"
    End Function

    ' ---- medical certificates (iscrCerMed) ----
    ''' <summary>First/second phase of a medical certificate: NPF/MPF new/modify first phase (school), NSF/MSF second phase (doctor).</summary>
    Private Function primafaseCM(vpagam As String, fase As String, u As String, p As String) As String
        Dim servizio As String = If(fase.StartsWith("N"), "inserimento", "modifica") & If(fase.EndsWith("PF"), "PrimaFase", "SecondaFase") & "CertificatoMedico"
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request",
            el("idRichiesta", iscrCerMed.idRichiesta.Text) & datiPersona(iscrCerMed) & el("categoria", iscrCerMed.patrich.SelectedItem) & datiVisita(iscrCerMed) & datiPagamento(vpagam, "") & datiFoto(iscrCerMed), u, p)
        ' the second phase gives the certificate its protocol
        If fase.EndsWith("SF") AndAlso risp <> "NO" Then iscrCerMed.propat.Text = wsValore(risp, "pren:protocollo")
        ' The returned pren:idRichiesta is written to idRichiesta, and today's date is written to
        ' datpatins only for NPF.
        Return salvaprotocollo(risp, iscrCerMed, "idRichiesta", If(fase = "NPF", "datpatins", ""), "pren:idRichiesta")
    End Function

    ''' <summary>Reads the state of the certificate request into iscrCerMed.statorichiesta; "SI" when read.</summary>
    Private Function ricercaxstatoCM(idrich As String, u As String, p As String) As String
        Dim risp = wsinvia("/services/dettaglioRichiestaCertificatoMedico", "dettaglioRichiestaCertificatoMedicoRequest", el("idRichiesta", idrich), u, p)
        If risp = "NO" Then Return "NO"
        iscrCerMed.statorichiesta.Text = wsValore(risp, "pren:stato")
        Return "SI"
    End Function

    ''' <summary>
    ''' The request is identified by the idRichiesta of iscrCerMed. tipo does not change the
    ''' service.
    ''' </summary>
    Private Function modfotofirmaCM(tipo As String, u As String, p As String) As String
        Return fotofirma("/services/modificaFotoFirmaCertificatoMedico", iscrCerMed, iscrCerMed.idRichiesta.Text, u, p)
    End Function

    ''' <summary>
    ''' opzione must already be a complete body element, either idRichiesta or protocollo, built by
    ''' the caller. Success is "OK" here, not "SI".
    ''' </summary>
    Private Function cancCM(u As String, p As String, opzione As Object) As String
        Dim risp = wsinvia("/services/cancellazioneRichiestaCertificatoMedico", "cancellazioneRichiestaCertificatoMedicoRequest", CStr(opzione), u, p)
        Return If(risp = "NO", "NO", "OK")
    End Function

    ''' <summary>
    ''' Prints the first-phase receipt, identified by idRichiesta alone.
    ''' </summary>
    Private Function stampapfcm(u As String, p As String) As String
        Return stampa("stampaRicevutaPrimaFaseCertificatoMedico", el("idRichiesta", iscrCerMed.idRichiesta.Text), u, p)
    End Function

    ''' <summary>
    ''' The final certificate receipt needs the id, the protocol and the surname together.
    ''' </summary>
    Private Function stampaRICCM(u As String, p As String, prot As String, cognome As String) As String
        Return stampa("stampaRicevutaCertificatoMedico", el("idRichiesta", iscrCerMed.idRichiesta.Text) & el("protocollo", prot) & el("cognome", cognome), u, p)
    End Function

    ' ---- the medical-certificate section of the practice forms (iscrdup) ----
    ''' <summary>
    ''' One operation of the section (school cmCodautos, request idRichiesta, protocol protmedico, state
    ''' cmStatorich, date cmdatid), as the CERTIFICATO operations of invio do for iscrCerMed: PF/MPF send or
    ''' change the first phase (school's credentials), SF/MSF the second (doctor's), MFF the photo and signature
    ''' (school while 'PRIMA FASE', doctor once 'INSERITA'), VCM shows the request, CCM cancels it (by id before
    ''' the second phase, by protocol after), RCM prints the receipt of its state. "SI" when the section changed,
    ''' "" when only shown or printed, "NO" when not done.
    ''' </summary>
    Friend Function certificatosezione(frm As Form, op As String) As String
        ' Both combos and both fields are read once here. cmStatorich is updated by
        ' statocertificato during the call, and the later tests read its text after that update.
        Dim scuola As ComboBox = ctlis(frm, "cmCodautos"), stato As ComboBox = ctlis(frm, "cmStatorich")
        Dim idrich As String = leggicampo(frm, "idRichiesta"), prot As String = leggicampo(frm, "protmedico")
        ' Index 0 is the placeholder entry. manca always returns False, so esito turns it into
        ' "NO".
        If scuola.SelectedIndex <= 0 Then Return esito(manca("Selezionare il 'CODICE AUTOSCUOLA'."))
        ' Same row offset as ricevutasost: combo index minus one selects the school's row in
        ' dAutoscuole.
        Dim u As String = frmmenu.dAutoscuole("usport", scuola.SelectedIndex - 1).Value.ToString, p As String = frmmenu.dAutoscuole("pasportdec", scuola.SelectedIndex - 1).Value.ToString
        Dim chi As String = "CERTIFICATO MEDICO PER L'ISCRITTO " & leggicampo(frm, "cog") & " " & leggicampo(frm, "Nom"), risp As String
        ' Covers the four send codes PF, MPF, SF and MSF. Everything else goes to the state-driven
        ' branch below.
        If op.EndsWith("PF") Or op.EndsWith("SF") Then
            ' Only the first send, PF, may start without an id. SF and both modifications need the
            ' id of an earlier PF.
            If op <> "PF" AndAlso idrich = "" Then Return esito(manca("Impossibile procedere, 'Identificativo Richiesta' mancante."))
            If op = "MPF" AndAlso stato.Text <> "PRIMA FASE" Then Return esito(manca("E' possibile effettuare la modifica solo con stato richiesta 'PRIMA FASE'"))
            If op = "MSF" AndAlso prot = "" Then Return esito(manca("Impossibile modificare la 'SECONDA FASE', 'Protocollo Certificato' mancante."))
            ' The checks on the payment data run only for the first send.
            If Not controllabase(frm) OrElse (op = "PF" AndAlso Not controllapagamRP(frm)) Then Return "NO"
            If op.EndsWith("SF") AndAlso leggicampo(frm, "datvis") = "" Then Return esito(manca("Indicare la data della visita medica."))
            ' credenzialimedico replaces u and p by reference, so both second-phase codes are sent
            ' with the doctor's login instead of the school's.
            If op.EndsWith("SF") AndAlso Not credenzialimedico(u, p) Then Return "NO"
            Dim servizio As String = If(op.StartsWith("M"), "modifica", "inserimento") & If(op.EndsWith("PF"), "PrimaFase", "SecondaFase") & "CertificatoMedico"
            ' Only PF sends a real payment type, the first character of the cmPagam text. Every
            ' other send code sends "N".
            risp = wsinvia("/services/" & servizio, servizio & "Request", el("idRichiesta", idrich) & datiPersona(frm) & el("categoria", leggicampo(frm, "patCerMed")) & datiVisita(frm) &
                datiPagamento(If(op = "PF", leggicampo(frm, "cmPagam").Substring(0, 1), "N"), "") & datiFoto(frm), u, p)
            If risp = "NO" Then Return "NO"
            ' The id is overwritten from every reply, so a first send stores the new one and later
            ' sends rewrite the same value.
            impostacampo(frm, "idRichiesta", wsValore(risp, "pren:idRichiesta"))
            If op = "PF" Then impostacampo(frm, "cmdatid", Now.ToShortDateString)
            If op.EndsWith("SF") Then impostacampo(frm, "protmedico", wsValore(risp, "pren:protocollo"))
            statocertificato(frm, risp)
            ' The log text follows the code: MSF, for example, logs "MODIFICATA SECONDA FASE
            ' CERTIFICATO MEDICO PER L'ISCRITTO" followed by surname and name.
            SALVALOG(CoOper, If(op.StartsWith("M"), "MODIFICATA ", "INVIATA ") & If(op.EndsWith("PF"), "PRIMA", "SECONDA") & " FASE " & chi, leggicampo(frm, "codicecandidato"), "WE")
            Return "SI"
        End If
        ' VCM needs the id. Every other code needs either the id or the protocol: with an empty id
        ' and protocol "123", CCM continues and looks the request up by protocol.
        If idrich = "" And (prot = "" Or op = "VCM") Then Return esito(manca("Impossibile procedere, 'Identificativo Richiesta'" & If(op = "VCM", "", " e 'Protocollo'") & " mancanti."))
        ' Success returns "" rather than "SI", because viewing changes nothing. frm is passed so
        ' the detail window opens over the practice form.
        If op = "VCM" Then Return If(visualizzaCED("CERTIFICATO", idrich, u, p, "", 0, scuola.SelectedItem, "", frm) = "NO", "NO", "")
        ' The state on the C.E.D. decides who changes or cancels the request, and which receipt it has.
        risp = wsinvia("/services/dettaglioRichiestaCertificatoMedico", "dettaglioRichiestaCertificatoMedicoRequest", If(idrich <> "", el("idRichiesta", idrich), el("protocollo", prot)), u, p)
        If risp = "NO" Then Return "NO"
        ' The state is refreshed from the C.E.D. before it is used for any decision below.
        statocertificato(frm, risp)
        ' INSERITA means the second phase has been sent, so from here on the doctor acts and the
        ' request is identified by its protocol.
        Dim medico As Boolean = stato.Text = "INSERITA"
        If op = "RCM" Then
            ' Before INSERITA only the first-phase receipt exists, and it is requested by id.
            If Not medico Then Return If(stampa("stampaRicevutaPrimaFaseCertificatoMedico", el("idRichiesta", idrich), u, p) = "NO", "NO", "")
            If prot = "" Or leggicampo(frm, "cog") = "" Then Return esito(manca("Per stampare la ricevuta è necessario sia il 'Protocollo Certificato' che il cognome del soggetto."))
            Return If(stampa("stampaRicevutaCertificatoMedico", el("idRichiesta", idrich) & el("protocollo", prot) & el("cognome", leggicampo(frm, "cog")), u, p) = "NO", "NO", "")
        End If
        ' RCM has already returned, so this check covers MFF, CCM and any other code. Allowed
        ' states are INSERITA and PRIMA FASE, and PAGAMENTO DA RIPETERE too, but only for
        ' cancelling.
        If Not medico AndAlso stato.Text <> "PRIMA FASE" AndAlso Not (op = "CCM" AndAlso stato.Text = "PAGAMENTO DA RIPETERE") Then Return esito(manca("Lo stato della richiesta ('" & stato.Text & "') non permette l'operazione."))
        If medico AndAlso Not credenzialimedico(u, p) Then Return "NO"
        If op = "MFF" Then
            ' The photo request uses the id when there is one and falls back to the protocol.
            If fotofirma("/services/modificaFotoFirmaCertificatoMedico", frm, If(idrich <> "", idrich, prot), u, p) = "NO" Then Return "NO"
            SALVALOG(CoOper, "MODIFICATI FOTO E FIRMA " & chi, leggicampo(frm, "codicecandidato"), "WE")
            Return "SI"
        End If
        ' Every code other than MFF that reaches this point cancels the request, by protocol when
        ' it is the doctor's and by id otherwise.
        If cancCM(u, p, If(medico, el("protocollo", prot), el("idRichiesta", idrich))) = "NO" Then Return "NO"
        ' After a cancellation, id, protocol, date and state are emptied and the school combo is
        ' enabled again, so a new first phase can start from scratch.
        For Each c In {"idRichiesta", "protmedico"}
            ctlis(frm, c).Text = ""
        Next
        ' Sets the date control back to its empty mask text.
        CType(ctlis(frm, "cmdatid"), MiaData).MyDate.Text = "  /  /    "
        stato.SelectedIndex = 0
        scuola.Enabled = True
        SALVALOG(CoOper, "CANCELLATO " & chi & If(medico, " PROTOCOLLO MEDICO " & prot, " ID RICH. " & idrich), leggicampo(frm, "codicecandidato"), "WE")
        Return "SI"
    End Function

    ''' <summary>The state the C.E.D. answered, into the section's cmStatorich (by description or by code).</summary>
    Private Shared Sub statocertificato(frm As Form, risp As String)
        Dim stato As ComboBox = ctlis(frm, "cmStatorich"), nuovo As String = wsValore(risp, "pren:stato")
        Dim i As Integer = stato.Items.IndexOf(nuovo)
        If i < 0 Then i = CType(ctlis(frm, "cmStatorichCod"), ComboBox).Items.IndexOf(nuovo)
        If i >= 0 Then stato.SelectedIndex = i
    End Sub

    ''' <summary>The doctor's credentials (asked once a session in LoginMedico) in place of the school's; False when none was given.</summary>
    Private Function credenzialimedico(ByRef u As String, ByRef p As String) As Boolean
        If Trim(userMedico) = "" Then LoginMedico.ShowDialog()
        If Trim(userMedico) = "" Then Return manca("Le credenziali del medico nono state inserite, impossibile procedere.")
        u = userMedico : p = passMedico
        Return True
    End Function

    ''' <summary>
    ''' Turns the Boolean of the checks into the SI/NO strings the operations return.
    ''' </summary>
    Private Shared Function esito(ok As Boolean) As String
        Return If(ok, "SI", "NO")
    End Function

    ' ---- prints ----
    ''' <summary>Asks a print service for the document and opens it; "SI" when opened.</summary>
    Private Function stampa(servizio As String, corpo As String, u As String, p As String) As String
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request", corpo, u, p)
        If risp = "NO" Then Return "NO"
        If wsApriDocumento(risp, "pren:documento") = "" Then
            msgeca.avviso.Text = "Il C.E.D. non ha restituito il documento richiesto."
            msgeca.ShowDialog()
            Return "NO"
        End If
        Return "SI"
    End Function

    ''' <summary>The TT2112 form of a request (vmod: the model, e.g. signed).</summary>
    Private Function stampatt2112(codaut As Object, uff As String, tipo As String, prot As String, u As String, p As String, vmod As Object) As String
        Return stampa("stampaTT2112", el("codOperatore", codaut) & el("uffOperativo", uff) & el("tipoPratica", tipo) & If(prot.StartsWith("<"), prot, el("marcaOperativa", prot)) & el("modello", vmod), u, p)
    End Function

    ''' <summary>The facsimile (sModo "pdf", "facsimile" or "documento") of the request of the given type.</summary>
    Private Function facsimile(u As String, p As String, tipo As String, sModo As String) As String
        Dim frm As Object = formchiamante
        Dim prot As String = If(tipo = "ESAME", leggicampo(frm, "PROTOCO"), leggicampo(frm, "propat"))
        Return stampa("stampaFacsimile", el("tipoPratica", tipo) & el("marcaOperativa", prot) & el("formato", sModo), u, p)
    End Function

    ''' <summary>The pink sheet ("STAMPAFR") or its reprint ("RISTAMPA") of an exam request; "OK" when opened, "NO" when not, as invio reads it.</summary>
    Private Function stampafr(sModo As String, codcan As String, u As String, p As String, prot As String, codaut As Object, uff As String) As String
        Return If(stampa(If(sModo = "RISTAMPA", "ristampaFoglioRosa", "stampaFoglioRosa"), el("codOperatore", codaut) & el("uffOperativo", uff) & el("marcaOperativa", prot) & el("codiceStatino", codcan), u, p) = "SI", "OK", "NO")
    End Function

    ''' <summary>
    ''' Shows a request as the CED holds it (dettaglio form). sSub is the request kind or id the
    ''' caller read; "NO" when the CED answers with an error. Over proprietario when given (this window unseen).
    ''' </summary>
    Private Function visualizzaCED(tipo As String, prot As String, u As String, p As String, sSub As String, idx As Integer, codaut As Object, uff As String, Optional proprietario As Form = Nothing) As String
        Dim servizio As String = "dettaglioPrenotazioneDuplicato", corpo As String = el("marcaOperativa", prot)
        Select Case tipo
            Case "ESAME" : servizio = "ricercaRichiestaEsame" : corpo = el("codOperatore", codaut) & el("uffOperativo", uff) & el("marcaOperativaProtocolloRichiesta", prot) & el("numeroPagina", 1)
            Case "PATENTE" : If InStr(sSub.ToUpper, "CONV") > 0 Then servizio = "dettaglioPrenotazioneConversione"
            Case "PATENTECQC" : servizio = "dettaglioPrenotazionePatentiCqc"
            Case "CQCCARD" : servizio = "dettaglioPrenotazioneCQC"
            Case "RINNOVO" : servizio = If(sSub = "8", "dettaglioRinnovoPatenteMedico", "dettaglioRinnovoPatente") : corpo = el("protocollo", prot)
            Case "CERTIFICATO" : servizio = "dettaglioRichiestaCertificatoMedico" : corpo = el("idRichiesta", prot)
        End Select
        Dim risp = wsinvia("/services/" & servizio, servizio & "Request", corpo, u, p)
        If risp = "NO" Then Return "NO"
        ' The detail window receives the type, the raw reply, the school and the office. A codaut
        ' of Nothing is shown as an empty string.
        dettaglio.vAzione.Text = tipo
        dettaglio.RichTextBox1.Text = risp
        ' an exam's detail takes its date from the field, as from visced's row
        If tipo = "ESAME" Then dettaglio.emissione.Text = wsValore(risp, "pren:dataInserimento")
        dettaglio.autosc.Text = If(codaut, "").ToString
        dettaglio.mctc.Text = uff
        ' Falls back to this window as owner when no proprietario is given.
        dettaglio.ShowDialog(If(proprietario, Me))
        Return "SI"
    End Function

    ' ---- checks before a send: False after telling what is missing ----
    Private Function manca(testo As String) As Boolean
        MsgBox(testo)
        Return False
    End Function

    ''' <summary>School, person and fiscal code of the practice form.</summary>
    Private Function controllabase(frm As Object) As Boolean
        ' Index 0 of codautos is the placeholder, so any index below 1 means no school is chosen.
        If frm.codautos.SelectedIndex < 1 Then Return manca("Selezionare il 'Codice Autoscuola'.")
        If leggicampo(frm, "cog") = "" Or leggicampo(frm, "Nom") = "" Then Return manca("Cognome e nome dell'iscritto sono obbligatori.")
        If leggicampo(frm, "datn") = "" Then Return manca("La 'Data di Nascita' dell'iscritto non è valida.")
        ' Only the length is tested: the fiscal code must be exactly 16 characters.
        If leggicampo(frm, "Codf").Length <> 16 Then Return manca("Il 'Codice Fiscale' dell'iscritto non è valido.")
        Return True
    End Function

    ''' <summary>The medical data needed by an exam request (protocol of the medical certificate or visit).</summary>
    Private Function controllainterno(protmedico As String) As Boolean
        ' Either the certificate protocol or a visit date is enough. Only when both are empty does
        ' the check fail.
        If protmedico = "" AndAlso leggicampo(iscrEsame, "datvis") = "" Then Return manca("Indicare il protocollo del certificato medico o la data della visita.")
        Return True
    End Function

    Private Function controlladupl(protmedico As String) As Boolean
        ' Only the reason is checked. An empty tipoiscr would leave richiestadup without a
        ' matching entry in TIPOISCRSIGLE.
        If leggicampo(iscrdup, "tipoiscr") = "" Then Return manca("Selezionare il 'Motivo' del duplicato.")
        Return True
    End Function

    Private Function controllaconv(protmedico As String) As Boolean
        ' A conversion needs the licence number and, as for exams, either a certificate protocol
        ' or a visit date.
        If leggicampo(iscrdup, "npatposs") = "" Then Return manca("Indicare il numero della patente da convertire.")
        If protmedico = "" AndAlso leggicampo(iscrdup, "datvis") = "" Then Return manca("Indicare il protocollo del certificato medico o la data della visita.")
        Return True
    End Function

    Private Function controllapatCQC(modo As String) As Boolean
        If leggicampo(iscrPATCQC, "npatposs") = "" Then Return manca("Indicare il numero della patente posseduta.")
        ' Only MODIFICA needs an existing protocol. An insertion is checked for the licence number
        ' alone.
        If modo = "MODIFICA" AndAlso iscrPATCQC.propat.Text.Trim = "" Then Return manca("La richiesta non ha protocollo, impossibile modificarla.")
        Return True
    End Function

    Private Function controllaCQCCARD(modo As String) As Boolean
        ' The CQC card uses the same checks as the CQC licence.
        Return controllapatCQC(modo)
    End Function

    ''' <summary>The renewal checks of operation n (1 = first phase, others need the protocol).</summary>
    Private Function controllarinnovo(n As Integer) As Boolean
        If leggicampo(iscrRinnovo, "npatposs") = "" Then Return manca("Indicare il numero della patente da rinnovare.")
        If n <> 1 AndAlso iscrRinnovo.propat.Text.Trim = "" Then Return manca("Il rinnovo non ha protocollo: inviare prima la 'Prima Fase'.")
        ' Only operations 5 and 6 need the visit date. Every operation other than 1 needs the
        ' protocol of the first phase.
        If (n = 6 Or n = 5) AndAlso leggicampo(iscrRinnovo, "datvis") = "" Then Return manca("Indicare la data della visita medica.")
        Return True
    End Function

    ''' <summary>First phase (PF) needs the school's data, second phase (SF) the visit and an id.</summary>
    Private Function controllacertmedico(fase As String) As Boolean
        ' Both phases need the base data. SF additionally needs the id of the first phase and the
        ' visit date.
        If Not controllabase(iscrCerMed) Then Return False
        If fase = "SF" AndAlso iscrCerMed.idRichiesta.Text.Trim = "" Then Return manca("La richiesta non ha numero: inviare prima la 'Prima Fase'.")
        If fase = "SF" AndAlso leggicampo(iscrCerMed, "datvis") = "" Then Return manca("Indicare la data della visita medica.")
        Return True
    End Function

    Private Sub WEBVIS_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WEBVIS.DocumentCompleted
        ' The wait loops of the portal pages spin on blnbusy until the page has loaded.
        blnbusy = False
    End Sub

End Class
