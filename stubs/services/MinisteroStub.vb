' Stand-in for the ministry's services used by the program: the PrenotaPatenteWS web
' services (SOAP, /ministero/PrenotaPatenteWS/services/<operation>), the pages of "Il Portale
' dell'Automobilista" (SSO login with PIN, requests, exam sessions and bookings), the password
' service (eai/sicurezza-ws-pass) and the ICAO photo check (verificafoto). What is sent is kept in
' memory, so later searches, details, bookings and prints answer from it. A pagoPA payment is never
' made here: requests paid that way stay "DA PAGARE", a renewal's first phase excepted. An exam's outcome is known only once a test
' sets it with the stub-only POST /ministero/_stub/esito.
Imports System.Xml
Imports Newtonsoft.Json.Linq

''' <summary>
''' Serves every ministry path under one shared lock, since all records, sessions, bookings and the
''' counter are Shared: Handle dispatches by path to the SOAP services, the password change, the
''' photo check, the stub-only outcome, or the portal pages. Each SOAP request is checked by
''' Accesso, which refuses an empty user or password and otherwise checks the password only for a
''' user whose password was changed here. The request's leaf elements become a field dictionary
''' (first occurrence wins, codicePin dropped), and the operation name's prefix picks the action on
''' the records. Trova finds records by protocol, idRichiesta or codiceStatino. Portal pages other
''' than login, PIN, logout and vehicle checks need a JSESSIONID session whose PIN was validated.
''' </summary>
Public Class MinisteroStub
    Implements IStubHandler

    Private Shared ReadOnly blocco As New Object
    ' Requests: field name (dtt: local name) -> value, plus tipo, protocollo, idRichiesta, codiceStatino, stato, dataInserimento.
    Private Shared ReadOnly richieste As New List(Of Dictionary(Of String, String))
    Private Shared ReadOnly passwords As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly sessioni As New Dictionary(Of String, String())   ' cookie -> {user, "pin" when validated}
    Private Shared ReadOnly lezioni As New Dictionary(Of String, List(Of Dictionary(Of String, String)))
    Private Shared ReadOnly sedute As New List(Of Dictionary(Of String, String))
    Private Shared ReadOnly prenotati As New List(Of Dictionary(Of String, String))  ' seduta, turno, autoscuola, cognome, nome, protocollo, ...
    Private Shared contatore As Integer = 0
    Private Const POSTI_TURNO As Integer = 10

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/ministero/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim percorso As String = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        SyncLock blocco
            If percorso.StartsWith("PrenotaPatenteWS/services/", StringComparison.OrdinalIgnoreCase) Then
                Reply(ctx, Soap(percorso.Substring(26), Body(ctx)), "text/xml")
            ElseIf percorso.StartsWith("eai/sicurezza-ws-pass/services/cambioPassword") Then
                Reply(ctx, CambioPassword(Body(ctx)), "text/xml")
            ElseIf percorso.StartsWith("verificafoto/") Then
                Reply(ctx, VerificaFoto(Body(ctx)))
            ElseIf percorso.StartsWith("_stub/esito") Then
                Reply(ctx, RegistraEsito(Web.HttpUtility.ParseQueryString(Body(ctx))))
            Else
                Portale(ctx, percorso)
            End If
        End SyncLock
    End Sub

    ' ===================== credentials =====================
    Private Shared Function Accesso(utente As String, pwd As String) As String
        If utente = "" Or pwd = "" Then Return "Utente non autorizzato ad accedere al servizio selezionato."
        If passwords.ContainsKey(utente) AndAlso passwords(utente) <> pwd Then Return "Credenziali non valide: nome utente o password errati."
        Return ""
    End Function

    ' ===================== SOAP web services =====================
    Private Shared Function Busta(corpo As String) As String
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><SOAP-ENV:Envelope xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:pren=""http://www.dtt.it/xsd/PrenotaPatenteWS""><SOAP-ENV:Body>" & corpo & "</SOAP-ENV:Body></SOAP-ENV:Envelope>"
    End Function

    Private Shared Function Fault(testo As String) As String
        Return Busta("<SOAP-ENV:Fault><faultcode>SOAP-ENV:Client</faultcode><faultstring xml:lang=""it"">" & SecurityEsc(testo) & "</faultstring></SOAP-ENV:Fault>")
    End Function

    Private Shared Function Errore(op As String, testo As String) As String
        Return Busta("<pren:" & op & "Response><pren:errore><pren:descrizioneErrore><pren:testo>" & SecurityEsc(testo) & "</pren:testo></pren:descrizioneErrore></pren:errore></pren:" & op & "Response>")
    End Function

    Private Shared Function SecurityEsc(s As String) As String
        Return System.Security.SecurityElement.Escape(If(s, ""))
    End Function

    Private Shared Function El(nome As String, valore As String) As String
        Return "<pren:" & nome & ">" & SecurityEsc(valore) & "</pren:" & nome & ">"
    End Function

    ''' <summary>All fields of a record as pren: elements, as the ministry answers: none for a field left empty, and its marca operativa is its protocol (not the empty one a new request sends).</summary>
    Private Shared Function Campi(r As Dictionary(Of String, String)) As String
        Dim s As New StringBuilder
        For Each kv In r
            If kv.Key <> "marcaOperativa" AndAlso kv.Value <> "" Then s.Append(El(kv.Key, kv.Value))
        Next
        s.Append(El("marcaOperativa", r("protocollo")))
        Return s.ToString
    End Function

    Private Shared Function Oggi() As String
        Return Now.ToString("yyyy-MM-dd")
    End Function

    ''' <summary>The record named by one of the key fields of a request (protocol, marca operativa or id).</summary>
    Private Shared Function Trova(f As Dictionary(Of String, String)) As Dictionary(Of String, String)
        For Each k In {"marcaOperativa", "protocollo", "idRichiesta", "marcaOperativaProtocolloRichiesta", "codiceStatino"}
            If f.ContainsKey(k) AndAlso f(k) <> "" Then
                Dim v = f(k)
                Dim r = richieste.FirstOrDefault(Function(x) x("protocollo") = v OrElse x("idRichiesta") = v OrElse x("codiceStatino") = v)
                If r IsNot Nothing Then Return r
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>The practice type of a service name (e.g. inserimentoPrenotazioneDuplicato -> PrenotazioneDuplicato).</summary>
    Private Shared Function TipoDa(op As String) As String
        For Each t In {"RichiestaEsame", "PrenotazioneConversione", "PrenotazioneDuplicato", "PrenotazionePatentiCqc", "PrenotazioneCQC", "RinnovoPatente", "CertificatoMedico"}
            If op.IndexOf(t, StringComparison.OrdinalIgnoreCase) >= 0 Then Return t
        Next
        If op.IndexOf("Prenotazione", StringComparison.OrdinalIgnoreCase) >= 0 Then Return "PrenotazioneDuplicato"
        Return ""
    End Function

    Private Shared Function TipoPratica(tp As String) As String()
        Select Case tp
            Case "ESAME" : Return {"RichiestaEsame"}
            Case "PATENTE" : Return {"PrenotazioneDuplicato", "PrenotazioneConversione"}
            Case "RINNOVO" : Return {"RinnovoPatente"}
            Case "PATENTECQC" : Return {"PrenotazionePatentiCqc"}
            Case "CQCCARD" : Return {"PrenotazioneCQC"}
            Case "CERTIFICATO" : Return {"CertificatoMedico"}
        End Select
        Return {tp}
    End Function

    ''' <summary>A new protocol in the ministry's format: 98 exams, 75 duplicates/conversions, 74 CQC (2 digits, office, 6 digits); renewals office+"U1"+6 digits; certificates CMA+15 digits.</summary>
    Private Shared Function NuovoProtocollo(tipo As String, ufficio As String) As String
        contatore += 1
        Dim uff As String = (New String(If(ufficio, "").ToUpper.Where(AddressOf Char.IsLetter).ToArray) & "TO").Substring(0, 2)
        Select Case tipo
            Case "RinnovoPatente" : Return uff & "U1" & contatore.ToString("000000")
            Case "CertificatoMedico" : Return "CMA" & (contatore).ToString("000000000000000")
            Case "PrenotazioneDuplicato", "PrenotazioneConversione" : Return "75" & uff & contatore.ToString("000000")
            Case "PrenotazionePatentiCqc", "PrenotazioneCQC" : Return "74" & uff & contatore.ToString("000000")
        End Select
        Return "98" & uff & contatore.ToString("000000")
    End Function

    ''' <summary>A new candidate code (statino) in the format letter, alphanumeric, two letters, digit, letter.</summary>
    Private Shared Function CodiceStatino() As String
        contatore += 1
        Dim n = contatore
        Return "P" & ChrW(65 + n Mod 26) & ChrW(65 + (n \ 26) Mod 26) & ChrW(65 + (n \ 676) Mod 26) & (n Mod 10).ToString & "X"
    End Function

    Private Function Soap(op As String, testo As String) As String
        Dim doc As New XmlDocument
        Try
            doc.LoadXml(testo)
        Catch ex As Exception
            Return Fault("Errore di validazione della richiesta: " & ex.Message)
        End Try
        Dim utente = If(doc.SelectSingleNode("//*[local-name()='Username']")?.InnerText, "")
        Dim pwd = If(doc.SelectSingleNode("//*[local-name()='Password']")?.InnerText, "")
        Dim errAcc = Accesso(utente, pwd)
        If errAcc <> "" Then Return Fault(errAcc)
        Dim req = doc.SelectSingleNode("//*[local-name()='Body']/*")
        If req Is Nothing Then Return Fault("Richiesta vuota.")
        Dim f As New Dictionary(Of String, String)
        For Each n As XmlNode In req.SelectNodes(".//*[not(*)]")
            If n.LocalName <> "codicePin" AndAlso Not f.ContainsKey(n.LocalName) Then f(n.LocalName) = n.InnerText.Trim
        Next
        Dim risposta As String = op & "Response"

        If op.Contains("EsercitazioniGuida") OrElse op.Contains("EsercitazioneGuida") Then Return ServizioLezioni(op, req, f)

        If op = "ricercaCrediti" Then
            Dim tipi = TipoPratica(If(f.ContainsKey("tipoPratica"), f("tipoPratica"), ""))
            Dim l = richieste.Where(Function(r) r.ContainsKey("credito") AndAlso tipi.Contains(r("tipo"))).ToList
            Return Busta("<pren:" & risposta & ">" & El("numeroPagine", If(l.Count = 0, "0", "1")) & String.Concat(l.Select(Function(r) "<pren:credito>" & El("protocollo", r("protocollo")) &
                El("cognome", Valore(r, "cognome")) & El("nome", Valore(r, "nome")) & El("dataInserimento", r("dataInserimento")) & El("importo", "16.20") & "</pren:credito>")) & "</pren:" & risposta & ">")
        End If

        If op = "stampaElencoRinnovo" Then
            Dim l = richieste.Where(Function(r) r("tipo") = "RinnovoPatente" AndAlso r("dataInserimento") >= Valore(f, "dataInserimentoDa") AndAlso r("dataInserimento") <= If(Valore(f, "dataInserimentoA") = "", "9999", Valore(f, "dataInserimentoA"))).ToList
            If l.Count = 0 Then Return Errore(op, "Nessuna prima fase di rinnovo presente nel periodo indicato.")
            Return Busta("<pren:" & risposta & ">" & El("documento", Convert.ToBase64String(Pdf({"ELENCO PRIME FASI RINNOVI"}.Concat(l.Select(Function(r) r("protocollo") & "  " & Valore(r, "cognome") & " " & Valore(r, "nome") & "  " & r("dataInserimento") & "  " & r("stato")))))) & "</pren:" & risposta & ">")
        End If

        If op.StartsWith("ricerca") Then Return Ricerca(op, f)

        ' a second phase completes the first phase it names (same idRichiesta), as a change does
        If op.StartsWith("inserimento") AndAlso Not (op.Contains("SecondaFase") AndAlso Trova(f) IsNot Nothing) Then
            Dim tipo = TipoDa(op)
            If Valore(f, "codiceFiscale").Length <> 16 Then Return Errore(op, "Il codice fiscale indicato non è valido.")
            If Valore(f, "cognome") = "" Or Valore(f, "nome") = "" Then Return Errore(op, "Cognome e nome sono obbligatori.")
            Dim r As New Dictionary(Of String, String)(f)
            r("tipo") = tipo
            ' a duplicate or conversion always has its reason on the ministry's side
            If tipo.StartsWith("PrenotazioneDuplicato") Or tipo.StartsWith("PrenotazioneConversione") Then
                If Valore(r, "motivoRichiesta") = "" Then r("motivoRichiesta") = If(tipo = "PrenotazioneConversione", "ESTERA", "DUPLICATO")
            End If
            r("protocollo") = NuovoProtocollo(tipo, Valore(f, "uffOperativo"))
            r("idRichiesta") = (500000 + contatore).ToString
            r("codiceStatino") = If(tipo = "RichiestaEsame", CodiceStatino(), "")
            r("dataInserimento") = Oggi()
            r("codiceOperatore") = Valore(f, "codOperatore")
            r("stato") = If(tipo = "RinnovoPatente", "PRIMA FASE RINNOVO COMPLETATA", If(Valore(f, "tipologiaPagamento") = "PA" OrElse Valore(f, "tipologiaPagamento") = "P", "DA PAGARE", If(tipo = "CertificatoMedico", If(op.Contains("PrimaFase"), "PRIMA FASE", "INSERITA"), "INSERITA")))
            richieste.Add(r)
            Return Busta("<pren:" & risposta & ">" & El("descrizioneMessaggio", "Richiesta inserita correttamente con protocollo " & r("protocollo") & ".") & Campi(r) & "</pren:" & risposta & ">")
        End If

        Dim rec = Trova(f)
        If rec Is Nothing Then Return Errore(op, "La richiesta indicata non è presente in archivio.")

        If op.StartsWith("dettaglio") Then
            ' the state under the name each detail reply gives it (sistArchivi reads these)
            Dim statoTag = If(rec("tipo") = "RinnovoPatente", "StatoRichiestaRinnovo", If(rec("tipo") = "PrenotazionePatentiCqc" Or rec("tipo") = "PrenotazioneCQC", "descrizioneStato", If(rec("tipo").StartsWith("Prenotazione"), "statoPrenotazione", "")))
            Return Busta("<pren:" & risposta & "><pren:dettaglioPrenotazione>" & Campi(rec) & If(statoTag = "", "", El(statoTag, rec("stato"))) & If(statoTag = "descrizioneStato", El("dataDecorrenzaStato", rec("dataInserimento")), "") & "</pren:dettaglioPrenotazione>" & El("descrizioneMessaggio", "Dettaglio della richiesta " & rec("protocollo")) & "</pren:" & risposta & ">")
        End If
        If op.StartsWith("stampa") OrElse op.StartsWith("ristampa") Then
            Dim righe As New List(Of String) From {op.ToUpper, "Protocollo " & rec("protocollo") & "   Stato " & rec("stato")}
            righe.AddRange(rec.Where(Function(kv) kv.Key <> "foto" AndAlso kv.Key <> "firma").Select(Function(kv) kv.Key & ": " & kv.Value))
            Return Busta("<pren:" & risposta & ">" & El("documento", Convert.ToBase64String(Pdf(righe))) & "</pren:" & risposta & ">")
        End If
        If rec("stato") = "CANCELLATA" Then Return Errore(op, "La richiesta " & rec("protocollo") & " risulta cancellata.")
        If op.StartsWith("cancellazione") Then
            If Valore(rec, "tipologiaPagamento") = "NP" Or Valore(rec, "tipologiaPagamento") = "" Then
                rec("stato") = "CANCELLATA"
            Else
                rec("stato") = "ANNULLATO AG-AU CON CREDITO"
                rec("credito") = "SI"
            End If
        ElseIf op = "ritentaPagamento" Then
            rec("stato") = "DA PAGARE"
            Return Busta("<pren:" & risposta & ">" & El("descrizioneMessaggio", "Richiesta di pagamento pagoPA rigenerata: in attesa di pagamento.") & Campi(rec) & "</pren:" & risposta & ">")
        ElseIf op.StartsWith("secondaFase") Then
            rec("stato") = "ATTIVO"
        ElseIf op.StartsWith("modifica") OrElse op.StartsWith("inserimento") Then
            If op.Contains("SecondaFase") Then rec("stato") = "INSERITA"
            For Each kv In f
                If kv.Key <> "marcaOperativa" AndAlso kv.Value <> "" Then rec(kv.Key) = kv.Value
            Next
        Else
            Return Fault("Servizio " & op & " non disponibile.")
        End If
        Return Busta("<pren:" & risposta & ">" & El("descrizioneMessaggio", "Operazione eseguita sulla richiesta " & rec("protocollo") & ".") & Campi(rec) & "</pren:" & risposta & ">")
    End Function

    Private Shared Function Valore(d As Dictionary(Of String, String), k As String) As String
        Dim v As String = Nothing
        If d.TryGetValue(k, v) Then Return v
        Return ""
    End Function

    ''' <summary>Search services: the requests of the type, filtered by the criteria sent, 10 a page.</summary>
    Private Function Ricerca(op As String, f As Dictionary(Of String, String)) As String
        Dim tipo = TipoDa(op)
        Dim elemento As String = "pren:dettaglioPrenotazione", elenco As String = ""
        Select Case op
            Case "ricercaRichiestaEsame" : elemento = "pren:elencoRichiesteEsame"
            Case "ricercaGestioneRinnovo" : elemento = "pren:elencoRichiesteRinnovoPatente" : tipo = "RinnovoPatente" : elenco = "elencoRichiesteRinnovo"
            Case "ricercaPrenotazionePatentiCqc" : elemento = "pren:prenotazionePatentiCqc" : elenco = "elencoPrenotazionePatentiCqc"
            Case "ricercaPrenotazioneCQC" : elemento = "pren:prenotazioneCQC"
            Case "ricercaRichiestaCertificatoMedico" : elemento = "pren:richiestaCertificatoMedico"
        End Select
        Dim l = richieste.Where(Function(r) r("tipo") = tipo OrElse (tipo = "PrenotazioneDuplicato" AndAlso r("tipo") = "PrenotazioneConversione")).ToList
        For Each k In {"marcaOperativaProtocolloRichiesta", "marcaOperativa", "protocollo", "idRichiesta", "numeroPatente", "codiceFiscale", "cognome", "stato"}
            ' a state is sent as its code (DA_PAGARE for "DA PAGARE"), as statoRichiesta gives it
            Dim v = If(k = "stato", Valore(f, k).Replace("_", " "), Valore(f, k))
            If v <> "" Then
                Dim campo = If(k.StartsWith("marcaOperativa"), "protocollo", k)
                l = l.Where(Function(r) Valore(r, campo).StartsWith(v, StringComparison.OrdinalIgnoreCase)).ToList
            End If
        Next
        If Valore(f, "dataInserimentoDa") <> "" Then l = l.Where(Function(r) r("dataInserimento") >= f("dataInserimentoDa")).ToList
        If Valore(f, "dataInserimentoA") <> "" Then l = l.Where(Function(r) r("dataInserimento") <= f("dataInserimentoA")).ToList
        ' search by state and date of the state (sistArchivi's recovery): the state is dated from the insertion
        If Valore(f, "statoPrenotazione") <> "" Then l = l.Where(Function(r) r("stato") = f("statoPrenotazione")).ToList
        If Valore(f, "dataVariazioneStatoDA") <> "" Then l = l.Where(Function(r) r("dataInserimento") >= f("dataVariazioneStatoDA")).ToList
        If Valore(f, "dataVariazioneStatoA") <> "" Then l = l.Where(Function(r) r("dataInserimento") <= f("dataVariazioneStatoA")).ToList
        If Valore(f, "codiceStato") <> "" Then l = l.Where(Function(r) CodiceStato(r("stato")) = f("codiceStato")).ToList
        If Valore(f, "dataDecorrenzaStatoDa") <> "" Then l = l.Where(Function(r) r("dataInserimento") >= f("dataDecorrenzaStatoDa")).ToList
        If Valore(f, "dataDecorrenzaStatoA") <> "" Then l = l.Where(Function(r) r("dataInserimento") <= f("dataDecorrenzaStatoA")).ToList
        Dim pagina As Integer = Math.Max(1, CInt(Val(If(Valore(f, "numeroPagina"), "1"))))
        Dim corpo As New StringBuilder("<pren:" & op & "Response>" & El("numeroRecordTotali", l.Count.ToString) & El("numeroTotaleRecord", l.Count.ToString) & El("numeroRecordPagina", "10") & If(elenco = "", "", "<pren:" & elenco & ">"))
        ' the renewal search has no pages (ricRINN asks for none): it answers the whole list
        For Each r In If(op = "ricercaGestioneRinnovo", l, l.Skip((pagina - 1) * 10).Take(10))
            corpo.Append("<" & elemento & ">" & Campi(r) & Abilitazioni(r) & El("statoRichiesta", r("stato").Replace(" ", "_")) & El("statoPrenotazione", r("stato")) & El("dataVariazioneStato", r("dataInserimento")) & El("statoRichiestaRinnovo", r("stato")) & El("codiceStato", CodiceStato(r("stato"))) & El("dataDecorrenzaStato", r("dataInserimento")) & "</" & elemento & ">")
        Next
        If elenco <> "" Then corpo.Append("</pren:" & elenco & ">")
        If l.Count = 0 Then corpo.Append(El("descrizioneMessaggio", "Nessuna richiesta corrisponde ai criteri di ricerca."))
        Return Busta(corpo.ToString & "</pren:" & op & "Response>")
    End Function

    ''' <summary>The requested category of a request as its detail gives it: datiAbilitazione, with annotation 78 for an automatic gearbox.</summary>
    Private Shared Function Abilitazioni(r As Dictionary(Of String, String)) As String
        Dim cat = Valore(r, "categoriaRichiesta").Trim
        If cat = "" Then Return ""
        Return "<pren:datiAbilitazione><pren:categoria" & cat & ">" & If(Valore(r, "cambioAutomatico") = "AUTOMATICO", "<pren:elencoAnnotazioni>" & El("annotazione", "78") & "</pren:elencoAnnotazioni>", "") &
            El("indicatoreAbilitazione", "RICHIESTA") & "</pren:categoria" & cat & "></pren:datiAbilitazione>"
    End Function

    ''' <summary>The one-letter code of a booking state (the CQC searches by state code): its initial, but for these.</summary>
    Private Shared Function CodiceStato(stato As String) As String
        Select Case stato
            Case "DA PAGARE" : Return "P"
            Case "RILASCIATA" : Return "Q"
            Case "PAGATA NON PERFEZIONABILE" : Return "N"
            Case "ANNULLATO AG-AU CON CREDITO" : Return "E"
            Case "ANNULLATO UP CON CREDITO" : Return "F"
            Case "BLOCCATA DA U.P" : Return "U"
            Case "PAGAMENTO DA RIPETERE" : Return "S"
            Case "BLOCCATO IRREVERSIBILE" : Return "L"
        End Select
        Return Left(stato, 1)
    End Function

    ''' <summary>Driving lessons of a candidate (marcaOperativa): insert, detail, cancel, certificate.</summary>
    Private Function ServizioLezioni(op As String, req As XmlNode, f As Dictionary(Of String, String)) As String
        Dim marca = Valore(f, "marcaOperativa")
        If marca = "" Then marca = If(req.SelectSingleNode(".//*[local-name()='marcaOperativa']")?.InnerText, "")
        If Not lezioni.ContainsKey(marca) Then lezioni(marca) = New List(Of Dictionary(Of String, String))
        Dim l = lezioni(marca)
        Dim risposta = op & "Response"
        If op.StartsWith("inserimento") Then
            For Each n As XmlNode In req.SelectNodes(".//*[local-name()='Esercitazioni']")
                Dim d As New Dictionary(Of String, String)
                For Each c As XmlNode In n.ChildNodes
                    d(c.LocalName) = c.InnerText.Trim
                Next
                l.RemoveAll(Function(x) Valore(x, "progressivoOra") = Valore(d, "progressivoOra") AndAlso Valore(x, "tipoEsercitazione") = Valore(d, "tipoEsercitazione"))
                l.Add(d)
            Next
        ElseIf op.StartsWith("cancellazione") Then
            For Each n As XmlNode In req.SelectNodes(".//*[local-name()='EsercitazioniCancellazione']")
                Dim prog = n.SelectSingleNode("*[local-name()='progressivoOra']")?.InnerText
                Dim tipo = n.SelectSingleNode("*[local-name()='tipoEsercitazione']")?.InnerText
                l.RemoveAll(Function(x) Valore(x, "progressivoOra") = prog AndAlso Valore(x, "tipoEsercitazione") = tipo)
            Next
        ElseIf op.StartsWith("stampa") Then
            If l.Count = 0 Then Return Errore(op, "Nessuna esercitazione registrata per la marca operativa " & marca & ".")
            Return Busta("<pren:" & risposta & ">" & El("documento", Convert.ToBase64String(Pdf({"ATTESTATO ESERCITAZIONI DI GUIDA " & marca}.Concat(l.Select(Function(d) Valore(d, "dataEsercitazione") & " " & Valore(d, "oraInizioEsercitazione") & " " & Valore(d, "tipoEsercitazione") & " " & Valore(d, "durataEsercitazione") & " min"))))) & "</pren:" & risposta & ">")
        End If
        Dim corpo As New StringBuilder("<pren:" & risposta & "><pren:dettaglioEsercitazioniGuida>" & El("marcaOperativa", marca))
        For Each d In l
            corpo.Append("<pren:Esercitazioni>" & String.Concat(d.Select(Function(kv) El(kv.Key, kv.Value))) & "</pren:Esercitazioni>")
        Next
        Return Busta(corpo.ToString & "</pren:dettaglioEsercitazioniGuida>" & El("descrizioneMessaggio", "Operazione eseguita: " & l.Count & " esercitazioni registrate.") & "</pren:" & risposta & ">")
    End Function

    ' ===================== password service and ICAO check =====================
    Private Function CambioPassword(testo As String) As String
        Dim doc As New XmlDocument
        doc.LoadXml(testo)
        Dim v = Function(n As String) If(doc.SelectSingleNode("//*[local-name()='" & n & "']")?.InnerText, "")
        Dim utente = v("idUtente"), vecchia = v("vecchiaPassword"), nuova = v("nuovaPassword")
        Dim esito = Accesso(utente, vecchia)
        If esito = "" AndAlso nuova <> v("confermaNuovaPassword") Then esito = "La nuova password e la conferma non coincidono."
        If esito = "" AndAlso (nuova.Length < 8 OrElse nuova = vecchia) Then esito = "La nuova password deve avere almeno 8 caratteri ed essere diversa dalla precedente."
        If esito <> "" Then Return Busta("<SOAP-ENV:Fault><faultcode>SOAP-ENV:Client</faultcode><faultstring xml:lang=""it"">" & SecurityEsc(esito) & "</faultstring></SOAP-ENV:Fault>")
        passwords(utente) = nuova
        Return Busta("<dtt:rispostaCambioPassword xmlns:dtt=""http://www.dtt.it/xsd/Sicurezza""><dtt:messaggio>Password modificata correttamente.</dtt:messaggio></dtt:rispostaCambioPassword>")
    End Function

    Private Function VerificaFoto(testo As String) As String
        Dim messaggi As New JArray
        Try
            Dim b = Convert.FromBase64String(JObject.Parse(testo)("immagine").ToString)
            Using ms As New MemoryStream(b), img = System.Drawing.Image.FromStream(ms)
                If img.Width <> 260 OrElse img.Height <> 315 Then messaggi.Add(New JObject From {{"codMsg", "ICAO002"}, {"parametri", New JArray(New JObject From {{"valore", img.Width & "x" & img.Height}})}})
                If b.Length >= 35000 Then messaggi.Add(New JObject From {{"codMsg", "ICAO003"}, {"parametri", New JArray(New JObject From {{"valore", b.Length.ToString}})}})
            End Using
            If messaggi.Count = 0 Then messaggi.Add(New JObject From {{"codMsg", "ICAO000"}, {"parametri", New JArray}})
        Catch ex As Exception
            messaggi.Add(New JObject From {{"codMsg", "ICAO001"}, {"parametri", New JArray(New JObject From {{"valore", ex.Message}})}})
        End Try
        Return New JObject From {{"messaggi", messaggi}}.ToString(Newtonsoft.Json.Formatting.None)
    End Function

    ' ===================== portal pages =====================
    Private Shared Function Esc(s As String) As String
        Return If(s, "").Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;").Replace("""", "&quot;")
    End Function

    Private Shared Function Html(corpo As String) As String
        Return "<html><head><meta charset=""utf-8""><title>Il Portale dell'Automobilista</title></head><body>" & corpo & "</body></html>"
    End Function

    Private Shared Function Inp(nome As String, valore As String) As String
        Return "<input type=""text"" name=""" & nome & """ value=""" & Esc(If(valore, "")) & """/>"
    End Function

    Private Shared Function PaginaErrore(testo As String) As String
        Return Html("<div class=""errore-desc"">" & Esc(testo) & "</div>")
    End Function

    Private Shared Function PaginaLogin(errore As String) As String
        Return Html(If(errore = "", "", "<div class=""errore-desc"">" & Esc(errore) & "</div>") &
            "<form id=""LoginFom"" method=""post"" action=""/ministero/SSO/SSOLogin/Login_executeLogin.action"">" &
            "<input id=""LoginFom_loginView_beanUtente_userName"" name=""loginView.beanUtente.userName""/>" &
            "<input id=""LoginFom_loginView_beanUtente_password"" name=""loginView.beanUtente.password"" type=""password""/>" &
            "<input id=""LoginFom_button_value_login"" name=""action:Login_executeLogin"" type=""submit"" value=""Accedi""/></form>")
    End Function

    Private Function PaginaHome(base As String, utente As String) As String
        Return Html("<div id=""login-user"">" & Esc(utente) & " <a href=""" & base & "web/portale-automobilista/homepage-professionista"">Area professionisti</a></div>" &
            "<ul><li id=""label.menu.cqc.pat.ita.pren"">Prenotazioni</li><li id=""Sessioni Approvate - Cons."">Sessioni</li></ul>")
    End Function

    Private Shared Function Campo(ctx As HttpListenerContext, form As Specialized.NameValueCollection, nome As String) As String
        Return If(form(nome), If(ctx.Request.QueryString(nome), "")).Trim
    End Function

    Private Sub Portale(ctx As HttpListenerContext, percorso As String)
        Dim base As String = "http://" & ctx.Request.Url.Authority & Prefix
        Dim form As Specialized.NameValueCollection = If(ctx.Request.HttpMethod = "POST", Web.HttpUtility.ParseQueryString(Body(ctx)), New Specialized.NameValueCollection)
        Dim c = Function(n As String) Campo(ctx, form, n)
        Dim cookie = ctx.Request.Cookies("JSESSIONID")?.Value
        Dim sess As String() = Nothing
        If cookie IsNot Nothing Then sessioni.TryGetValue(cookie, sess)

        If percorso.StartsWith("SSO/SSOLogin/Login_initAction") Then
            Reply(ctx, PaginaLogin(""), "text/html") : Return
        End If
        If percorso.StartsWith("SSO/SSOLogin/Login_executeLogin") Then
            Dim utente = c("loginView.beanUtente.userName")
            Dim err = Accesso(utente, c("loginView.beanUtente.password"))
            If err <> "" Then Reply(ctx, PaginaLogin(err), "text/html") : Return
            cookie = Guid.NewGuid.ToString("N")
            sessioni(cookie) = {utente, ""}
            ctx.Response.SetCookie(New Cookie("JSESSIONID", cookie, "/"))
            Reply(ctx, Html("<a href=""/SSO/SSOLogin/DispatcherEntry_executeDispatch.action?pin"">Inserimento PIN</a><form><input name=""loginView.pin""/><input name=""action:Pin_executePinValidation"" type=""submit""/></form>"), "text/html") : Return
        End If
        If percorso.StartsWith("SSO/SSOLogin/Pin_executePinValidation") Then
            Dim pin = c("loginView.pin")
            If sess Is Nothing Then Reply(ctx, PaginaLogin("Sessione scaduta."), "text/html") : Return
            If pin.Length < 4 OrElse Not pin.All(AddressOf Char.IsDigit) Then Reply(ctx, PaginaErrore("Il PIN inserito non è corretto."), "text/html") : Return
            sess(1) = "pin"
            Reply(ctx, PaginaHome(base, sess(0)), "text/html") : Return
        End If
        If percorso.StartsWith("c/portal/logout") Then
            If cookie IsNot Nothing Then sessioni.Remove(cookie)
            Reply(ctx, Html("<div id=""login-user""></div>"), "text/html") : Return
        End If
        If percorso.StartsWith("web/portale-automobilista/ext/") Then
            Reply(ctx, VerificaVeicolo(percorso, c), "text/html") : Return
        End If
        ' every other page needs a session with the PIN validated
        If sess Is Nothing OrElse sess(1) <> "pin" Then Reply(ctx, PaginaLogin(""), "text/html") : Return

        Dim pagina As String
        If percorso.StartsWith("prenotazione/disponibilitaSessioneEsameEP/") Then
            pagina = Prenotazioni(percorso.Substring("prenotazione/disponibilitaSessioneEsameEP/".Length), c)
        ElseIf percorso.StartsWith("prenotazione/sessioneEsameAbilitazioneEP/") Then
            pagina = Verbali(percorso.Substring("prenotazione/sessioneEsameAbilitazioneEP/".Length), c)
        ElseIf percorso.StartsWith("RichiestaPatenti/") Then
            pagina = PagineRichieste(percorso.Substring("RichiestaPatenti/".Length), c)
        Else
            pagina = PaginaHome(base, sess(0))
        End If
        Reply(ctx, pagina, "text/html")
    End Sub

    Private Shared Function PaginaRecord(r As Dictionary(Of String, String), extra As String) As String
        Return Html("<div class=""conferma"">Richiesta " & r("protocollo") & " - stato " & r("stato") & "</div><form>" & String.Concat(r.Where(Function(kv) kv.Key <> "foto" AndAlso kv.Key <> "firma").Select(Function(kv) Inp(kv.Key, kv.Value))) &
            Inp("marcaOperativa", r("protocollo")) & Inp("statoRichiesta", r("stato")) & extra & "</form>")
    End Function

    Private Shared Function PerPatente(c As Func(Of String, String)) As Dictionary(Of String, String)
        Dim npat = c("numeroPatente"), cf = c("codiceFiscale")
        Return richieste.LastOrDefault(Function(r) (npat <> "" AndAlso Valore(r, "numeroPatente").Equals(npat, StringComparison.OrdinalIgnoreCase)) OrElse (cf <> "" AndAlso Valore(r, "codiceFiscale").Equals(cf, StringComparison.OrdinalIgnoreCase)))
    End Function

    ''' <summary>The requests' pages (RichiestaPatenti/...): detail, category A without exams, prints, checks.</summary>
    Private Function PagineRichieste(p As String, c As Func(Of String, String)) As String
        Dim chiave As String = c("marcaOperativa")
        If chiave = "" Then chiave = c("prenotazionePatenteView.prenotazionePatenteFrom.marcaOperativa")
        If chiave = "" Then chiave = c("protocollo")
        Dim trovata = Trova(New Dictionary(Of String, String) From {{"marcaOperativa", chiave}})
        If p.StartsWith("richiestaEsame/PatenteANoEsami_") Then
            Dim modo = p.Substring("richiestaEsame/PatenteANoEsami_".Length).Replace(".action", "")
            If modo = "new" Then
                If c("codiceFiscale").Length <> 16 Then Return PaginaErrore("Il codice fiscale indicato non è valido.")
                Dim r As New Dictionary(Of String, String) From {{"tipo", "PatenteA"}, {"protocollo", NuovoProtocollo("PatenteA", "")}, {"idRichiesta", ""}, {"codiceStatino", ""}, {"stato", "INSERITA"}, {"dataInserimento", Oggi()}}
                For Each k In {"codiceOperatore", "cognome", "nome", "codiceFiscale", "dataNascita", "categoria", "codiceCandidato"}
                    r(k) = c(k)
                Next
                richieste.Add(r)
                Return PaginaRecord(r, "")
            End If
            If trovata Is Nothing Then Return PaginaErrore("La richiesta " & chiave & " non è presente in archivio.")
            Select Case modo
                Case "del" : trovata("stato") = "CANCELLATA"
                Case "ritentaPagamento" : trovata("stato") = "DA PAGARE"
                Case "upload" : trovata("documenti") = "CARICATI"
                Case "lezione" : trovata("lezioni") = (CInt(Val(Valore(trovata, "lezioni"))) + 1).ToString
                Case "mod"
                    For Each k In {"cognome", "nome", "codiceFiscale", "dataNascita", "categoria", "codiceCandidato"}
                        If c(k) <> "" Then trovata(k) = c(k)
                    Next
            End Select
            Return PaginaRecord(trovata, "")
        End If
        If p.StartsWith("richiestaEsame/Stampa") Then
            If trovata Is Nothing Then Return PaginaErrore("La richiesta " & chiave & " non è presente in archivio.")
            Return Html(Inp("documento", Convert.ToBase64String(Pdf({p.Substring("richiestaEsame/".Length).Replace(".action", "").ToUpper, "Protocollo " & trovata("protocollo"), Valore(trovata, "cognome") & " " & Valore(trovata, "nome"), "Categoria " & Valore(trovata, "categoria")}))))
        End If
        If p.StartsWith("richiestaEsame/AddCia_execute") Or p.StartsWith("richiestaEsame/CambioCodice_execute") Then
            If trovata Is Nothing Then Return PaginaErrore("La richiesta " & chiave & " non è presente in archivio.")
            If p.Contains("AddCia") Then
                For Each k In {"scadenzaCia", "provinciaCIA", "codiceCIA"}
                    trovata(k) = c(k)
                Next
                Return PaginaRecord(trovata, "")
            End If
            If Not Valore(trovata, "codiceFiscale").Equals(c("codiceFiscale"), StringComparison.OrdinalIgnoreCase) Then Return PaginaErrore("Il codice fiscale non corrisponde alla richiesta indicata.")
            contatore += 1
            trovata("codiceStatino") = CodiceStatino()
            Return PaginaRecord(trovata, Inp("codiceCandidato", trovata("codiceStatino")))
        End If
        If p.StartsWith("prenotazionePatente/Read_initAction") Or p.StartsWith("richiestaCertificatoMedico/SelectFunctionDetail_viewDetail") Or p.StartsWith("prenotazionePatente/Read_anomalia") Then
            If trovata Is Nothing Then Return PaginaErrore("Nessuna richiesta trovata con il protocollo " & chiave & ".")
            Return PaginaRecord(trovata, Inp("anomalia", Valore(trovata, "anomalia")))
        End If
        If p.StartsWith("prenotazionePatente/Read_emissione") Then
            If trovata Is Nothing Then Return PaginaErrore("Nessuna richiesta trovata con il protocollo " & chiave & ".")
            Return Html(Inp("stato", trovata("stato")) & Inp("numeroPatente", Valore(trovata, "numeroPatenteEmessa")) & Inp("dataRilascio", Valore(trovata, "dataRilascio")))
        End If
        If p.StartsWith("patente/Read_verifica") Or p.StartsWith("patente/Read_abilitazioni") Then
            Dim r = PerPatente(c)
            If r Is Nothing Then Return Html("<div>Nessuna patente trovata.</div>")
            Dim abil As String = ""
            Dim cat = Valore(r, "categoriaRichiesta") & Valore(r, "categoria")
            If cat <> "" Then abil = "<input name=""elencoAbilitazioni.abil" & cat.Trim & ".presente"" value=""true""/>" & "<input name=""elencoAbilitazioni.abil" & cat.Trim & ".dataAbilitazione"" value=""" & Valore(r, "dataRilascio") & """/>"
            Return Html(String.Concat({"cognome", "nome", "sesso", "dataNascita", "comuneNascita", "provinciaNascita", "codiceFiscale", "comuneResidenza", "provinciaResidenza", "capResidenza", "toponimoResidenza", "indirizzoResidenza", "civicoResidenza", "numeroPatente"}.Select(Function(k) Inp(k, Valore(r, k)))) &
                abil & "<p>DATA RILASCIO " & Valore(r, "dataRilascio").PadRight(15) & "DATA SCADENZA " & Valore(r, "dataScadenza").PadRight(15) & "</p>")
        End If
        If p.StartsWith("rinnovoPatente/Read_rinnovabilita") Then
            Dim npat = c("numeroPatente")
            Dim rin = richieste.FirstOrDefault(Function(r) r("tipo") = "RinnovoPatente" AndAlso Valore(r, "numeroPatente").Equals(npat, StringComparison.OrdinalIgnoreCase) AndAlso r("stato") <> "CANCELLATA")
            Return Html(Inp("esito", If(rin Is Nothing, "La patente " & npat & " risulta rinnovabile.", "Per la patente " & npat & " è già presente la richiesta di rinnovo " & rin("protocollo") & " (" & rin("stato") & ").")))
        End If
        Return PaginaHome("/ministero/", "")
    End Function

    ' ----- exam sessions and bookings -----
    Private Shared Sub CreaSedute()
        If sedute.Count > 0 Then Return
        Dim n As Integer = 0
        For g = 1 To 30
            Dim d = Today.AddDays(g)
            If d.DayOfWeek = DayOfWeek.Sunday Then Continue For
            For Each t In {"Q", "G", "C"}
                n += 1
                sedute.Add(New Dictionary(Of String, String) From {{"id", "S" & n}, {"data", d.ToString("dd/MM/yyyy")}, {"tipo", t}, {"fo", If(n Mod 2 = 0, "P", "M")},
                    {"aula", "1"}, {"turni", "3"}, {"loc", "SEDE01"}, {"desc", "SEDE CENTRALE UFFICIO MOTORIZZAZIONE"}, {"limite", d.AddDays(-2).ToString("dd/MM/yyyy")}})
            Next
        Next
    End Sub

    Private Shared Function Occupati(id As String, turno As String) As Integer
        Return prenotati.Where(Function(b) b("seduta") = id AndAlso (turno = "" OrElse b("turno") = turno)).Count
    End Function

    Private Shared Function Tabella(id As String, titoli As String(), righe As IEnumerable(Of String())) As String
        Return "<table id=""" & id & """><thead><tr>" & String.Concat(titoli.Select(Function(t) "<th>" & t & "</th>")) & "</tr></thead><tbody>" &
            String.Concat(righe.Select(Function(r) "<tr>" & String.Concat(r.Select(Function(x) "<td>" & x & "</td>")) & "</tr>")) & "</tbody></table>"
    End Function

    Private Function Prenotazioni(p As String, c As Func(Of String, String)) As String
        CreaSedute()
        If p.StartsWith("Read_initAction") Then Return PaginaHome("/ministero/", "")
        If p.StartsWith("Read_paging") Then
            Dim tipo = c("tipoEsame")
            Dim da As Date = Date.MinValue, a As Date = Date.MaxValue
            Date.TryParse(c("dataDa"), da)
            If Not Date.TryParse(c("dataA"), a) Then a = Date.MaxValue
            Dim l = sedute.Where(Function(s) s("tipo") = tipo AndAlso Date.ParseExact(s("data"), "dd/MM/yyyy", Nothing) >= da.Date AndAlso Date.ParseExact(s("data"), "dd/MM/yyyy", Nothing) <= a.Date)
            Dim autos = c("codAutoscuola")
            Return Html(Tabella("listTable", {"Sel", "Data Ses.", "Stato", "Limite Pren.", "Esame", "F.O.", "Aula", "Turni", "C. Turno", "Cand. Poss.", "Cand. Poss. Aut.", "Cand. Pren.", "Cand. Pren. Aut.", "Loc.", "Desc. Località", "Anomalia"},
                l.Select(Function(s) New String() {"<input type=""radio"" value=""" & s("id") & "|" & s("data") & "|" & s("tipo") & "|" & s("fo") & "|" & s("aula") & "|" & s("loc") & "|x""/>", s("data"), "APPROVATA", s("limite"), s("tipo"), s("fo"), s("aula"), s("turni"), "1",
                    (3 * POSTI_TURNO).ToString, (2 * POSTI_TURNO).ToString, Occupati(s("id"), "").ToString, prenotati.Where(Function(b) b("seduta") = s("id") AndAlso b("autoscuola") = autos).Count.ToString, s("loc"), s("desc"), ""})))
        End If
        Dim sid = c("sel").Split("|"c)(0)
        Dim sed = sedute.FirstOrDefault(Function(s) s("id") = sid)
        If sed Is Nothing Then Return PaginaErrore("La sessione d'esame indicata non esiste.")
        If p.StartsWith("Select_viewDettaglio") Then Return Dettaglio(sed)
        ' booking pages: NEW, EDIT, SOSTITUISCI
        Dim op = c("operazione"), turno = If(c("turno") = "", "1", c("turno")), codice = c("codiceCandidato").ToUpper, iniz = c("cognome").ToUpper
        Dim prec = c("protocolloPrecedente")
        If op = "DEL" Then
            If prenotati.RemoveAll(Function(x) x("seduta") = sid AndAlso x("protocollo") = prec) = 0 Then Return PaginaErrore("Il candidato da eliminare non risulta prenotato nella sessione.")
            Return Dettaglio(sed)
        End If
        If op = "EDIT" Then
            Dim b = prenotati.FirstOrDefault(Function(x) x("seduta") = sid AndAlso x("protocollo") = prec)
            If b Is Nothing Then Return PaginaErrore("Il candidato da modificare non risulta prenotato nella sessione.")
            If b("turno") <> turno AndAlso Occupati(sid, turno) >= POSTI_TURNO Then Return PaginaErrore("Turno " & turno & " non disponibile: posti esauriti.")
            b("turno") = turno : b("lingua") = c("lingua") : b("audio") = c("audio")
            Return Dettaglio(sed)
        End If
        Dim rich = richieste.FirstOrDefault(Function(r) (r("codiceStatino") = codice OrElse r("protocollo") = codice) AndAlso r("stato") <> "CANCELLATA")
        If rich Is Nothing OrElse Not Valore(rich, "cognome").ToUpper.StartsWith(iniz) Then Return PaginaErrore("Il candidato con codice " & codice & " e iniziali " & iniz & " non risulta presente negli archivi del C.E.D.")
        If prenotati.Any(Function(x) x("seduta") = sid AndAlso x("protocollo") = codice) Then Return PaginaErrore("Il candidato " & codice & " risulta già prenotato nella sessione.")
        If op = "SOSTITUISCI" Then prenotati.RemoveAll(Function(x) x("seduta") = sid AndAlso x("protocollo") = prec)
        If Occupati(sid, turno) >= POSTI_TURNO Then Return PaginaErrore("Turno " & turno & " non disponibile: posti esauriti.")
        prenotati.Add(New Dictionary(Of String, String) From {{"seduta", sid}, {"turno", turno}, {"autoscuola", Valore(rich, "codiceOperatore")}, {"cognome", Valore(rich, "cognome")}, {"nome", Valore(rich, "nome")},
            {"protocollo", codice}, {"patente", Valore(rich, "categoriaRichiesta")}, {"audio", c("audio")}, {"lingua", c("lingua")}, {"data", sed("data")}})
        Return Dettaglio(sed)
    End Function

    Private Shared Function Dettaglio(sed As Dictionary(Of String, String)) As String
        Dim sid = sed("id")
        Dim turni = Enumerable.Range(1, 3).Select(Function(t) New String() {t.ToString, (8 + t).ToString("00") & ":00", "60", "180", (POSTI_TURNO - Occupati(sid, t.ToString)).ToString, Occupati(sid, t.ToString).ToString,
            (POSTI_TURNO - Occupati(sid, t.ToString)).ToString, POSTI_TURNO.ToString, "0", Occupati(sid, t.ToString).ToString})
        Dim l = prenotati.Where(Function(b) b("seduta") = sid).ToList
        Return Html("<h2>Sessione " & sed("data") & "</h2>" & Tabella("listTurni", {"Turno", "Orario", "Durata", "Tot. Tempo", "Liberi", "Prenotati", "Residuo", "Possibili", "Ufficio", "Tot. Pr."}, turni) &
            Tabella("listPrenotazioneCandidatoEP", {"Nr.", "Turno", "Ente", "Autoscuola", "Cognome", "Nome", "Protocollo", "Patente", "Audio", "Lingua"},
                l.Select(Function(b, i) New String() {(i + 1).ToString, b("turno"), "A", b("autoscuola"), b("cognome"), b("nome"), b("protocollo"), b("patente"), b("audio"), b("lingua")})))
    End Function

    ''' <summary>Pages of the sessions held (verbali): the search token, and a statino's exam date and outcome.</summary>
    Private Function Verbali(p As String, c As Func(Of String, String)) As String
        If p.StartsWith("Read_initActionVerbaliSvoltiConseguimento") AndAlso c("pageStatus") = "SEARCH" Then
            Return Html(Inp("tokenSearchDisponibilitaSessioneEsameEP", "TK" & contatore) & Inp("tokenSearchSessioneEsameAbilitazioneEP", "TK" & contatore))
        End If
        Dim marca = c("marcaOperativa")
        If marca <> "" Then
            Dim b = prenotati.FirstOrDefault(Function(x) x("protocollo") = marca)
            If b Is Nothing Then Return Html("<div>Nessun esame trovato.</div>")
            Return Html(Inp("dataEsame", b("data")) & Inp("esito", If(b.ContainsKey("esito"), b("esito"), If(Date.ParseExact(b("data"), "dd/MM/yyyy", Nothing) < Today, "ESITO NON ANCORA REGISTRATO", ""))))
        End If
        ' the sessions held (bookings of a past date, with the outcomes registered) between the dates searched, one verbale per session and day
        Dim pre = "sessioneEsameAbilitazioneEPView.sessioneEsameAbilitazioneEP"
        Dim tenute = prenotati.Where(Function(b) Tenuta(b, c(pre & "From.theTipoProvaSessioneEsameAbilitazioneEP.codiceTipoProvaSedutaEsame"), Giorno(c(pre & "From.dataVerbaleEsameAbilitazione"), Date.MinValue), Giorno(c(pre & "To.dataVerbaleEsameAbilitazione"), Today))).ToList
        Dim idv = c(pre & "From.selectRowId").Split("|"c)
        If idv.Length < 3 Then
            If tenute.Count = 0 Then Return Html("<div class=""messaggio"">La ricerca non ha prodotto risultati.</div>")
            Return Html(Tabella("listTable", {"Sel.", "Data", "Esaminatore", "Fascia", "Aula", "Sede"}, tenute.Select(Function(b) b("seduta") & "|" & b("data") & "|" & c(pre & "From.theTipoProvaSessioneEsameAbilitazioneEP.codiceTipoProvaSedutaEsame")).Distinct.Select(Function(v)
                Dim sed = sedute.FirstOrDefault(Function(x) x("id") = v.Split("|"c)(0))
                Return New String() {"<input type=""radio"" value=""" & v & """/>", v.Split("|"c)(1), "00001 ESAMINATORE MCTC", If(sed Is Nothing, "M", sed("fo")), If(sed Is Nothing, "1", sed("aula")), "SEDE CENTRALE UFFICIO MOTORIZZAZIONE"}
            End Function)))
        End If
        Dim l = tenute.Where(Function(b) b("seduta") = idv(0) AndAlso b("data") = idv(1)).ToList
        If l.Count = 0 Then Return PaginaErrore("Il verbale indicato non esiste.")
        Dim s = sedute.FirstOrDefault(Function(x) x("id") = l(0)("seduta"))
        Dim tipo = If(s Is Nothing, idv(2), s("tipo"))
        Dim d = "DettaglioSessioneEsameAbilitazioneEP_sessioneEsameAbilitazioneEPView_sessioneEsameAbilitazioneEPFrom_"
        Dim w = Function(id As String, val As String) "<input id=""" & d & id & """ value=""" & Esc(val) & """/>"
        Return Html(w("dataVerbaleEsameAbilitazione", l(0)("data")) & w("theTipoProvaSessioneEsameAbilitazioneEP_descrizioneTipoProva", If(tipo = "G", "GUIDA", If(tipo = "Q", "QUIZ", "CQC"))) &
            w("theAbilitazioneEsaminatoreMCTCEP_descrizioneCompletaEsaminatore", "00001 ESAMINATORE MCTC") & w("theTipoProvaSessioneEsameAbilitazioneEP_descrizioneCompletaFasciaOrariaSessioneEsame", If(s Is Nothing OrElse s("fo") = "M", "MATTINA", "POMERIGGIO")) &
            w("progressivoAula", If(s Is Nothing, "1", s("aula"))) & w("theLocalitaEsameAbilitazioneEP_descrizioneCompletaLocalitaEsame", "SEDE CENTRALE UFFICIO MOTORIZZAZIONE") &
            Tabella("listSedutaEsameAbilitazioneEP", {"Nr.", "Marca Operativa", "Cognome", "Abilitazione", "Desc. Stato Pres."}, l.Select(Function(b, i)
                Dim r = richieste.FirstOrDefault(Function(x) x("protocollo") = b("protocollo") OrElse x("codiceStatino") = b("protocollo"))
                Return New String() {(i + 1).ToString, If(r Is Nothing, b("protocollo"), r("protocollo")), Valore(b, "cognome"), If(r Is Nothing, Valore(b, "patente"), Valore(r, "categoriaRichiesta")), If(Valore(b, "esito") = "", "NON REGISTRATO", b("esito"))}
            End Function)))
    End Function

    ''' <summary>A booking whose exam was held (a past day, or an outcome registered) in the period, in a session of the type (or with no session).</summary>
    Private Shared Function Tenuta(b As Dictionary(Of String, String), tipo As String, da As Date, a As Date) As Boolean
        Dim g = Giorno(b("data"), Date.MaxValue)
        Dim sed = sedute.FirstOrDefault(Function(x) x("id") = b("seduta"))
        Return g >= da AndAlso g <= a AndAlso (g < Today OrElse Valore(b, "esito") <> "") AndAlso (sed Is Nothing OrElse tipo = "" OrElse sed("tipo") = tipo)
    End Function

    ''' <summary>A day written dd/MM/yyyy (as the program sends it), or the default.</summary>
    Private Shared Function Giorno(testo As String, predefinito As Date) As Date
        Dim g As Date
        If Date.TryParseExact(If(testo, "").Trim, {"dd/MM/yyyy", "d/M/yyyy", "yyyy-MM-dd"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, g) Then Return g
        Return predefinito
    End Function

    ''' <summary>
    ''' Stub-only POST _stub/esito (marcaOperativa, esito IDONEO/RESPINTO/ASSENTE, dataEsame): the
    ''' examiner's outcome of the statino's exam, on its booking, or on an exam held that day.
    ''' </summary>
    Private Shared Function RegistraEsito(f As Specialized.NameValueCollection) As String
        Dim marca = If(f("marcaOperativa"), "").Trim
        If marca = "" Then Return "{""errore"":""marcaOperativa mancante""}"
        Dim b = prenotati.FirstOrDefault(Function(x) x("protocollo") = marca)
        If b Is Nothing Then
            b = New Dictionary(Of String, String) From {{"seduta", ""}, {"turno", "1"}, {"protocollo", marca}, {"data", Today.ToString("dd/MM/yyyy")}}
            prenotati.Add(b)
        End If
        If If(f("dataEsame"), "") <> "" Then b("data") = f("dataEsame")
        b("esito") = If(f("esito"), "").Trim.ToUpper
        Return "{""marcaOperativa"":""" & marca & """,""esito"":""" & b("esito") & """}"
    End Function

    ''' <summary>The vehicle checks (RCA cover, last revision) with their captcha: the code shown is "1234".</summary>
    Private Function VerificaVeicolo(p As String, c As Func(Of String, String)) As String
        Dim targa = c("targa").ToUpper
        If c("captcha") <> "" Then
            If c("captcha") <> "1234" Then Return Html("<div class=""errore-desc"">Il codice di verifica non è corretto.</div>" & CaptchaForm(targa))
            Return Html(Tabella("listMovimenti", {"TIPO VEICOLO", "TARGA", "COMPAGNIA ASSICURATRICE", "DATA SCADENZA COPERTURA", "COPERTURA RCA", "Prescrizioni per neopatentati"},
                {New String() {If(c("tipoVeicolo"), "A"), targa, "COMPAGNIA DI PROVA", Today.AddMonths(6).ToString("dd/MM/yyyy"), "SI", If(targa.EndsWith("N"), "SI", "NO")}}))
        End If
        Return Html("<input type=""radio"" name=""veicolo""/><input type=""radio"" name=""ciclomotore""/>" & CaptchaForm(targa))
    End Function

    Private Shared Function CaptchaForm(targa As String) As String
        Return "<form method=""get"">" & Inp("targa", targa) & Inp("tipoVeicolo", "") & "<img class=""captcha"" width=""120"" height=""40"" alt=""1234""/>" & Inp("captcha", "") &
            "<input type=""submit"" name=""ricercaCoperturaVeicolo""/><input type=""submit"" name=""ricercaCoperturaCiclomotore""/><input type=""submit"" name=""ricercaUltimaRevisioneEffettuata""/></form>"
    End Function

    ' ===================== documents =====================
    ''' <summary>A one-page PDF with the given lines of text.</summary>
    Private Shared Function Pdf(righe As IEnumerable(Of String)) As Byte()
        Dim testo As New StringBuilder("BT /F1 10 Tf 40 800 Td 14 TL")
        For Each r In righe
            testo.Append(" (" & If(r, "").Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
        Next
        testo.Append(" ET")
        Dim oggetti = {"<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
            "<< /Length " & Encoding.GetEncoding(1252).GetByteCount(testo.ToString) & " >>" & vbLf & "stream" & vbLf & testo.ToString & vbLf & "endstream"}
        Dim enc = Encoding.GetEncoding(1252)
        Using ms As New MemoryStream
            Dim scrivi = Sub(s As String)
                             Dim b = enc.GetBytes(s)
                             ms.Write(b, 0, b.Length)
                         End Sub
            scrivi("%PDF-1.4" & vbLf)
            Dim pos As New List(Of Long)
            For i = 0 To oggetti.Length - 1
                pos.Add(ms.Position)
                scrivi((i + 1) & " 0 obj" & vbLf & oggetti(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = ms.Position
            scrivi("xref" & vbLf & "0 " & (oggetti.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each p In pos
                scrivi(p.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            scrivi("trailer" & vbLf & "<< /Size " & (oggetti.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
            Return ms.ToArray()
        End Using
    End Function
End Class
