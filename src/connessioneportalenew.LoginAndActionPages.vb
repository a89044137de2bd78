Imports HtmlAgilityPack

' The session and the portal actions of connessioneportalenew: logging in with the
' school's user, password and PIN, and the pages each action (azione.Text) reads or sends.
Partial Public Class connessioneportalenew
    Inherits System.Windows.Forms.Form

    ' Result of the action, read by the caller after ShowDialog.
    Friend DATO As String = ""
    Private cosa As String = ""
    Private token As String = ""
    Private messag As String = ""
    Private arresta As Boolean
    Private bsloc As New BindingSource

    ' The portal fields of a person's page and the controls of the enrolment/archive forms they fill.
    Private Shared ReadOnly campiPersona As String(,) = {
        {"cognome", "cog"}, {"nome", "Nom"}, {"sesso", "SESSO"}, {"dataNascita", "datn"}, {"comuneNascita", "Locn"},
        {"provinciaNascita", "PROVN"}, {"codiceFiscale", "Codf"}, {"comuneResidenza", "Locr"}, {"provinciaResidenza", "PROVR"},
        {"capResidenza", "Capr"}, {"toponimoResidenza", "Topr"}, {"indirizzoResidenza", "Indr"}, {"civicoResidenza", "NCIVR"},
        {"numeroPatente", "npatposs"}, {"dataRilascio", "emiss"}, {"dataScadenza", "scad"}}

    Private Async Sub connessioneportalenew_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The form to fill is the one that opened this dialog (for Portale, the enrolment form behind it).
        If formdariempirePORT Is Nothing Then formdariempirePORT = If(TypeOf Owner Is Portale, Owner.Owner, Owner)
        documHttp = New HtmlDocument
        DATO = ""
        Try
            Await Button1_Click(Me, EventArgs.Empty)
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante la comunicazione con il Portale :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
        Close()
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        arresta = True
        stoppaconnecthttp()
    End Sub

    Private Function url(percorso As String) As String
        Return My.Settings.urlministero & percorso
    End Function

    ''' <summary>GET of a portal page in the shared session. "" when it fails (the error is shown, naming the page).</summary>
    Private Async Function InviaGetRequest(indirizzo As String, pagina As String) As Task(Of String)
        Try
            Return Await portaleGet(indirizzo)
        Catch ex As Exception
            If Not arresta Then
                msgeca.avviso.Text = "Impossibile aprire la pagina '" & pagina & "' del Portale :" & vbLf & ex.Message
                msgeca.ShowDialog()
            End If
            Return ""
        End Try
    End Function

    ''' <summary>POST of form fields to a portal page; "" when it fails.</summary>
    Private Async Function InviaPostRequest(indirizzo As String, campi As IEnumerable(Of String), pagina As String) As Task(Of String)
        Try
            Return Await portalePost(indirizzo, String.Join("&", campi))
        Catch ex As Exception
            If Not arresta Then
                msgeca.avviso.Text = "Impossibile inviare i dati alla pagina '" & pagina & "' del Portale :" & vbLf & ex.Message
                msgeca.ShowDialog()
            End If
            Return ""
        End Try
    End Function

    Private Shared Function campo(nome As String, valore As Object) As String
        Return nome & "=" & Uri.EscapeDataString(If(valore, "").ToString.Trim)
    End Function

    ''' <summary>The state of a portal page: "errore"/"messaggio" (text in messag), "pin", "login", "ok".</summary>
    Private Function statopagina(html As String) As String
        messag = ""
        documHttp.LoadHtml(html)
        For Each n As HtmlNode In documHttp.DocumentNode.Descendants
            If n.HasClass("errore-desc") Or n.HasClass("errori") Then
                messag = n.InnerText.Trim
                Return "errore"
            ElseIf n.HasClass("messaggio") Then
                messag = n.InnerText.Trim
                Return "messaggio"
            ElseIf n.Name = "a" AndAlso InStr(n.GetAttributeValue("href", ""), "/SSO/SSOLogin/DispatcherEntry_executeDispatch.action?") > 0 Then
                Return "pin"
            ElseIf n.Id = "LoginFom_button_value_login" Then
                Return "login"
            End If
        Next
        Return "ok"
    End Function

    ''' <summary>The value of the input named nome of the last page read, "" if absent.</summary>
    Private Function valcampo(nome As String) As String
        Dim n = documHttp.DocumentNode.SelectSingleNode("//input[@name='" & nome & "']")
        If n Is Nothing Then Return ""
        Return HtmlEntity.DeEntitize(n.GetAttributeValue("value", "")).Trim
    End Function

    ''' <summary>Shows the page's message; True when the page is an answer without errors.</summary>
    Private Function paginaok(html As String) As Boolean
        If html = "" Then Return False
        Dim st = statopagina(html)
        If st = "ok" Then Return True
        If st = "login" Then messag = "La sessione sul Portale è scaduta, effettuare nuovamente la connessione."
        msgeca.avviso.Text = messag
        msgeca.ShowDialog()
        Return False
    End Function

    ''' <summary>Logs in with userp/passp and, when asked, the PIN. "ok" on success.</summary>
    Private Async Function connettitiAsync() As Task(Of String)
        msgattesa.Text = "Apertura Pagina di Accesso al Portale"
        Dim pag As String = Await InviaGetRequest(url("SSO/SSOLogin/Login_initAction.action"), "Accesso")
        If pag = "" Or arresta Then Return "no login"
        msgattesa.Text = "Inserimento Nome Utente e Password in corso ......"
        pag = Await InviaPostRequest(url("SSO/SSOLogin/Login_executeLogin.action"),
            {campo("loginView.beanUtente.userName", userp.Text), campo("loginView.beanUtente.password", passp.Text), "action:Login_executeLogin=Accedi"}, "Accesso")
        If pag = "" Or arresta Then Return "no login"
        Dim st As String = statopagina(pag)
        If st = "pin" Then
            msgattesa.Text = "Inserimento PIN in corso ......"
            pag = Await InviaPostRequest(url("SSO/SSOLogin/Pin_executePinValidation.action"), {campo("loginView.pin", pinp.Text), "action:Pin_executePinValidation=Conferma"}, "PIN")
            If pag = "" Or arresta Then Return "no login"
            st = statopagina(pag)
        End If
        If st = "ok" Then
            ' Actions that read nothing after the login (CONNETTI) report the session itself.
            cosa = "loggato"
            Return "ok"
        End If
        msgeca.avviso.Text = If(messag <> "", messag, "Non è stato possibile effettuare l'accesso al Portale dell'Automobilista. Riprovare.")
        msgeca.ShowDialog()
        Return "no login"
    End Function


    ''' <summary>Fills the person's fields of formdariempirePORT from the last page read.</summary>
    Private Sub riempiPersona()
        For k = 0 To campiPersona.GetLength(0) - 1
            Dim v As String = valcampo(campiPersona(k, 0))
            ' the ministry's sex is its letter (M/F), the forms' SESSO lists UOMO/DONNA
            If campiPersona(k, 1) = "SESSO" Then v = If(v = "M", "UOMO", If(v = "F", "DONNA", v))
            impostacampo(formdariempirePORT, campiPersona(k, 1), v)
        Next
    End Sub

    ''' <summary>Reads a request by protocol (marca operativa) and fills the enrolment form with its person.</summary>
    Private Async Function recuperadamarca(protocollo As String) As Task
        msgattesa.Text = "Recupero Dati della Richiesta " & protocollo
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/prenotazionePatente/Read_initAction.action?action:Read_paging=Ricerca&prenotazionePatenteView.prenotazionePatenteFrom.marcaOperativa=" & Uri.EscapeDataString(protocollo.Trim)), "Dettaglio Richiesta")
        If Not paginaok(pag) Then Exit Function
        riempiPersona()
        cosa = "FATTO"
    End Function

    ''' <summary>As recuperadamarca, for the protocol of a medical certificate request.</summary>
    Private Async Function recupera() As Task
        msgattesa.Text = "Recupero Dati del Certificato Medico " & Portale.txtProtocollo.Text
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/richiestaCertificatoMedico/SelectFunctionDetail_viewDetail.action?protocollo=" & Uri.EscapeDataString(Portale.txtProtocollo.Text.Trim)), "Dettaglio Certificato")
        If Not paginaok(pag) Then Exit Function
        riempiPersona()
        cosa = "FATTO"
    End Function

    ''' <summary>The fields of the category A request without exams, from iscrEsame.</summary>
    Private Function campiPatenteA() As List(Of String)
        Return New List(Of String) From {
            campo("codiceOperatore", iscrEsame.codautos.SelectedItem), campo("marcaOperativa", iscrEsame.PROTOCO.Text),
            campo("cognome", iscrEsame.cog.Text), campo("nome", iscrEsame.Nom.Text), campo("codiceFiscale", iscrEsame.Codf.Text),
            campo("dataNascita", iscrEsame.datn.MyDate.Text), campo("categoria", iscrEsame.patrich.SelectedItem),
            campo("codiceCandidato", iscrEsame.CodCan.Text)}
    End Function

    ''' <summary>New ("new"), change ("mod") or cancel ("del") of a category A licence request without exams.</summary>
    Private Async Function PATENTEANOESAMI(modo As String) As Task
        msgattesa.Text = "Invio Richiesta Patente 'A' senza esami in corso ...."
        Dim pag = Await InviaPostRequest(url("RichiestaPatenti/richiestaEsame/PatenteANoEsami_" & modo & ".action"), campiPatenteA(), "Richiesta Patente A")
        If Not paginaok(pag) Then Exit Function
        Dim prot As String = If(modo = "del", "", valcampo("marcaOperativa"))
        iscrEsame.PROTOCO.Text = prot
        If modo = "new" Then iscrEsame.datemi.MyDate.Text = Now.ToShortDateString
        Dim testo As String = If(modo = "new", "GENERATO PROTOCOLLO RICHIESTA PATENTE A SENZA ESAMI N° ", If(modo = "mod", "MODIFICATA RICHIESTA PATENTE A SENZA ESAMI N° ", "CANCELLATA RICHIESTA PATENTE A SENZA ESAMI N° "))
        SALVALOG(CoOper, testo & If(prot = "", campiPatenteA()(1).Substring(15), prot) & " PER L'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text, iscrEsame.codicecandidato.Text, "WE")
        msgeca.avviso.Text = documHttp.DocumentNode.SelectSingleNode("//div[@class='conferma']")?.InnerText.Trim
        msgeca.ShowDialog()
        cosa = "FATTO"
    End Function

    ''' <summary>Sends the C.I.A. data (certificate of fitness) of the exam request of iscrEsame.</summary>
    Private Async Function addcia() As Task
        msgattesa.Text = "Invio Dati C.I.A. in corso ...."
        Dim campi = campiPatenteA()
        campi.Add(campo("scadenzaCia", iscrEsame.scad.MyDate.Text))
        campi.Add(campo("provinciaCIA", iscrEsame.provCia.SelectedItem))
        campi.Add(campo("codiceCIA", iscrEsame.siglaCia.Text))
        Dim pag = Await InviaPostRequest(url("RichiestaPatenti/richiestaEsame/AddCia_execute.action"), campi, "Dati C.I.A.")
        If Not paginaok(pag) Then Exit Function
        SALVALOG(CoOper, "INVIATI DATI C.I.A. RICHIESTA N° " & iscrEsame.PROTOCO.Text & " PER L'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text, iscrEsame.codicecandidato.Text, "WE")
        cosa = "FATTO"
    End Function

    ''' <summary>Opens a document (PDF) the portal returns for a request: the pink sheet, the attestation.</summary>
    Private Async Function scaricadocumento(percorso As String, pagina As String) As Task(Of Boolean)
        Dim pag = Await InviaGetRequest(url(percorso), pagina)
        If Not paginaok(pag) Then Return False
        Dim b64 As String = valcampo("documento")
        If b64 = "" Then
            msgeca.avviso.Text = "Il Portale non ha restituito il documento '" & pagina & "'."
            msgeca.ShowDialog()
            Return False
        End If
        Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "GarbeTo_" & Format(Now, "yyyyMMddHHmmssfff") & ".pdf")
        IO.File.WriteAllBytes(f, Convert.FromBase64String(b64))
        Try
            Process.Start(f)
        Catch
        End Try
        Return True
    End Function

    ''' <summary>Prints the pink sheet of a category A request without exams.</summary>
    Private Async Function STAMPAFRPATA() As Task
        msgattesa.Text = "Stampa Foglio Rosa in corso ...."
        If Await scaricadocumento("RichiestaPatenti/richiestaEsame/StampaFoglioRosa.action?marcaOperativa=" & Uri.EscapeDataString(iscrEsame.PROTOCO.Text.Trim), "Foglio Rosa") Then cosa = "FATTO"
    End Function

    ''' <summary>Prints the attestation of the category A request.</summary>
    Private Async Function ATTESTATOPATA() As Task
        msgattesa.Text = "Stampa Attestato in corso ...."
        If Await scaricadocumento("RichiestaPatenti/richiestaEsame/StampaAttestato.action?marcaOperativa=" & Uri.EscapeDataString(iscrEsame.PROTOCO.Text.Trim), "Attestato") Then cosa = "FATTO"
    End Function

    ''' <summary>One operation on the category A request of iscrEsame (upload, retry payment, update, lesson).</summary>
    Private Async Function operazionePATA(operazione As String, descrizione As String) As Task
        msgattesa.Text = descrizione & " in corso ...."
        Dim pag = Await InviaPostRequest(url("RichiestaPatenti/richiestaEsame/PatenteANoEsami_" & operazione & ".action"), campiPatenteA(), descrizione)
        If Not paginaok(pag) Then Exit Function
        Dim stato As String = valcampo("statoRichiesta")
        If stato <> "" Then impostacampo(iscrEsame, "statorichiesta", stato)
        cosa = "FATTO"
    End Function

    Private Function PATENTEAUPLOAD() As Task
        Return operazionePATA("upload", "Invio Documenti Patente A")
    End Function

    Private Function RITENTAPATA() As Task
        Return operazionePATA("ritentaPagamento", "Nuovo Tentativo di Pagamento")
    End Function

    Private Function AGGIORNAPATA(conMessaggio As Boolean) As Task
        Return operazionePATA(If(conMessaggio, "aggiorna", "aggiornaStato"), "Aggiornamento Stato Richiesta")
    End Function

    Private Function LEZIONEPATA() As Task
        Return operazionePATA("lezione", "Registrazione Lezione")
    End Function

    ''' <summary>First step of the candidate-code change (menuonline): protocol and fiscal code of the request.</summary>
    Private Async Function CAMBIOCODICE1() As Task
        msgattesa.Text = "Cambio Codice Candidato in corso ...."
        Dim pag = Await InviaPostRequest(url("RichiestaPatenti/richiestaEsame/CambioCodice_execute.action"),
            {campo("marcaOperativa", menuonline.txtmarca.Text), campo("codiceFiscale", menuonline.txtcodf.Text)}, "Cambio Codice")
        If Not paginaok(pag) Then Exit Function
        cosa = valcampo("codiceCandidato")
        msgeca.avviso.Text = "Nuovo codice candidato: " & cosa
        msgeca.ShowDialog()
    End Function

    ''' <summary>The candidate-code change of the category A request of iscrEsame.</summary>
    Private Async Function cambiocodice2() As Task
        msgattesa.Text = "Cambio Codice Candidato in corso ...."
        Dim pag = Await InviaPostRequest(url("RichiestaPatenti/richiestaEsame/CambioCodice_execute.action"),
            {campo("marcaOperativa", iscrEsame.PROTOCO.Text), campo("codiceFiscale", iscrEsame.Codf.Text)}, "Cambio Codice")
        If Not paginaok(pag) Then Exit Function
        iscrEsame.CodCan.Text = valcampo("codiceCandidato")
        cosa = "FATTO"
    End Function

    ''' <summary>The anomalies the portal reports for the request in VALORE.</summary>
    Private Async Function cercaanomalia() As Task
        msgattesa.Text = "Ricerca Anomalie in corso ...."
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/prenotazionePatente/Read_anomalia.action?marcaOperativa=" & Uri.EscapeDataString(VALORE.Text.Trim)), "Anomalie")
        If Not paginaok(pag) Then Exit Function
        cosa = valcampo("anomalia")
        msgeca.avviso.Text = If(cosa = "", "Nessuna anomalia presente per la richiesta.", cosa)
        msgeca.ShowDialog()
    End Function

    ''' <summary>The state of a licence request: issued or not, with the licence number (DATO).</summary>
    Private Async Function verificaemissione(tipo As String, protocollo As String) As Task
        msgattesa.Text = "Verifica Emissione Patente " & protocollo
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/prenotazionePatente/Read_emissione.action?tipo=" & tipo & "&marcaOperativa=" & Uri.EscapeDataString(protocollo.Trim)), "Verifica Emissione")
        If Not paginaok(pag) Then Exit Function
        cosa = valcampo("stato") & "|" & valcampo("numeroPatente") & "|" & valcampo("dataRilascio")
    End Function

    Private Function verificarinnovoemissionerinnovo() As Task
        Return verificaemissione("CV", VALORE.Text)
    End Function

    Private Function verificaemissionenuova(protocollo As String) As Task
        Return verificaemissione("NR", protocollo)
    End Function

    Private Function verificaemissionedupl() As Task
        Return verificaemissione("DP", VALORE.Text)
    End Function

    Private Function verificaemissionecqc() As Task
        Return verificaemissione("PC", VALORE.Text)
    End Function

    ''' <summary>Whether a licence (number in VALORE, or its holder's fiscal code: 16 characters) is in the CED's archive.</summary>
    Private Async Function verificaesistenzapatente() As Task
        msgattesa.Text = "Verifica Patente " & VALORE.Text
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/patente/Read_verifica.action?" & If(VALORE.Text.Trim.Length = 16, "codiceFiscale=", "numeroPatente=") & Uri.EscapeDataString(VALORE.Text.Trim)), "Verifica Patente")
        If Not paginaok(pag) Then Exit Function
        cosa = If(valcampo("numeroPatente") = "", "NONESISTE", "ESISTE")
    End Function

    ''' <summary>Whether the licence in VALORE can be renewed: DATO is the portal's answer, shown by rinnovabilita.</summary>
    Private Async Function verrinnovab() As Task
        msgattesa.Text = "Verifica Rinnovabilità Patente " & VALORE.Text
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/rinnovoPatente/Read_rinnovabilita.action?numeroPatente=" & Uri.EscapeDataString(VALORE.Text.Trim)), "Verifica Rinnovabilità")
        If Not paginaok(pag) Then Exit Function
        cosa = valcampo("esito")
    End Function

    ''' <summary>The session pages of the exams: the portal's verbale page answers with the session token kept here.</summary>
    Private Async Function visualizzadaprotocollo() As Task
        msgattesa.Text = "Apertura Pagina Sessioni Esami ...."
        Dim pag = Await InviaGetRequest(url("prenotazione/sessioneEsameAbilitazioneEP/Read_initActionVerbaliSvoltiConseguimento.action?pageStatus=SEARCH"), "Sessioni Esami")
        If Not paginaok(pag) Then Exit Function
        token = valcampo("tokenSearchSessioneEsameAbilitazioneEP")
        cosa = "FATTO"
    End Function

    ''' <summary>
    ''' The exam of a statino (marca operativa): its date and outcome. Row i of the calling grid
    ''' gets them (sistArchivi: eledata/eleesito; preTeoria: eleesito). "fine" stops the run.
    ''' </summary>
    Private Async Function prelevaesame(statino As String, i As Integer) As Task(Of String)
        Dim pag = Await InviaGetRequest(url("prenotazione/sessioneEsameAbilitazioneEP/ReadConseguimento_pagingConseguimento.action?marcaOperativa=" & Uri.EscapeDataString(statino.Trim) & "&token=" & Uri.EscapeDataString(token)), "Esito Esame")
        If arresta Or pag = "" Then Return "fine"
        Dim st = statopagina(pag)
        If st = "login" Then Return "fine"
        Dim data As String = valcampo("dataEsame"), esito As String = valcampo("esito")
        If st <> "ok" Then esito = messag
        If azione.Text = "DATEEDESAMI" Then
            If data <> "" Then sistArchivi.eleIscritti("eledata", i).Value = data
            sistArchivi.eleIscritti("eleesito", i).Value = If(esito = "", "ESAME NON ANCORA SVOLTO", esito)
        Else
            If esito <> "" Then preTeoria.eleCandidati("eleesitoori", i).Value = esito
        End If
        Return If(data = "", "cancella", "ok")
    End Function

    ''' <summary>The exam sheet of the candidate in row i of esamican's grid; "cancella" when the session has no such candidate.</summary>
    Private Async Function scaricaschedaesame(protocollo As String, i As Integer) As Task(Of String)
        msgattesa.Text = "Recupero Scheda d'Esame ...."
        Dim pag = Await InviaGetRequest(url("prenotazione/sessioneEsameAbilitazioneEP/Read_schedaEsame.action?marcaOperativa=" & Uri.EscapeDataString(protocollo.Trim)), "Scheda Esame")
        If arresta Or pag = "" Then Return "fine"
        If statopagina(pag) <> "ok" Then Return "cancella"
        If valcampo("documento") = "" Then Return "cancella"
        Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "Scheda_" & protocollo.Trim & ".pdf")
        IO.File.WriteAllBytes(f, Convert.FromBase64String(valcampo("documento")))
        Try
            Process.Start(f)
        Catch
        End Try
        cosa = "FATTO"
        Return "ok"
    End Function

    ''' <summary>Outcome and licence of the candidate in row i of preGuida's grid; "continua" to go on with the next row.</summary>
    Private Async Function verificaemissionenuovaperguida(i As Integer) As Task(Of String)
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/prenotazionePatente/Read_emissione.action?tipo=NR&marcaOperativa=" & Uri.EscapeDataString(preGuida.eleCandidati("elestatino", i).Value.ToString.Trim)), "Verifica Emissione")
        If arresta Or pag = "" Then Return "fine"
        If statopagina(pag) = "login" Then Return "fine"
        If valcampo("numeroPatente") <> "" Then preGuida.eleCandidati("elestatino", i).ToolTipText = "Patente " & valcampo("numeroPatente") & " del " & valcampo("dataRilascio")
        Return "continua"
    End Function

    ''' <summary>
    ''' Finds a licence in the CED's archive by fiscal code (primacf) or licence number (npat) and
    ''' fills formdariempirePORT with its holder. Returns "FATTO", "MANCACF" (licence without
    ''' fiscal code), "CERCAPATENTE" (fiscal code unknown: try the number), "FINE" or "ERRORE"+text.
    ''' </summary>
    Private Async Function recuperanpatente(npat As String, primacf As String) As Task(Of String)
        Dim chiave As String = If(primacf <> "", "codiceFiscale=" & Uri.EscapeDataString(primacf), "numeroPatente=" & Uri.EscapeDataString(npat))
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/patente/Read_verifica.action?" & chiave), "Ricerca Patente")
        If arresta Or pag = "" Then Return "FINE"
        Dim st = statopagina(pag)
        If st = "login" Then Return "FINE"
        If st <> "ok" Then Return "ERRORE" & messag
        If valcampo("numeroPatente") = "" Then Return If(primacf <> "", "CERCAPATENTE", "ERRORENessuna patente con il numero " & npat)
        riempiPersona()
        If valcampo("codiceFiscale") = "" Then Return "MANCACF"
        Return "FATTO"
    End Function

    ''' <summary>The licence's categories and dates for the record being filled (after recuperanpatente). "COMPLETO" when read.</summary>
    Private Async Function recuperaarchivioAsync() As Task(Of String)
        Dim npat As String = formdariempirePORT.npatposs.Text.Trim
        Dim pag = Await InviaGetRequest(url("RichiestaPatenti/patente/Read_abilitazioni.action?numeroPatente=" & Uri.EscapeDataString(npat)), "Abilitazioni Patente")
        If arresta Or pag = "" Then Return "FINE"
        Dim st = statopagina(pag)
        If st = "login" Then Return "FINE"
        If st <> "ok" Then Return "ERRORE" & messag
        leggiabilitazioni(pag)
        leggidatipatente(documHttp.DocumentNode.InnerText)
        Return "COMPLETO"
    End Function
End Class
