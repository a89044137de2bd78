Imports System.IO
Imports iTextSharp.text.pdf

''' <summary>
''' Fills the PDF forms kept under posizione2\pdf. Each routine copies its template to a temporary
''' .pdf, writes on page 1 the document's title, the caller's identity and the document's own rows
''' and paragraphs, and opens the copy with the default viewer. With modo "VUOTO" the rows keep
''' their labels and get blank lines instead of the caller's data. formcall is the enrolment or
''' practice form, read late-bound like the Mostampe painters do; the same texts (testodoc) feed
''' the printed pages of Mostampe.
''' </summary>
Public Module stampepdf

    ''' <summary>
    ''' Thirty underscores. compilapdf writes it in place of every row value when modo is "VUOTO".
    ''' testodoc joins three of them into writing lines. A joined line has no spaces, so a_capo
    ''' never splits it and it prints as a single line.
    ''' </summary>
    Private Const LINEAVUOTA As String = "______________________________"

#Region "dati del chiamante"

    ''' <summary>Text of the caller's control by name: a MiaData gives its date ("" while blank), any
    ''' other control its Text; "" when the caller has no such control.</summary>
    Friend Function campo(formcall As Object, nome As String) As String
        Try
            ' CallByName reads the member named nome late-bound, so any form exposing these names
            ' can be the caller. A missing member throws, and the Catch turns that into "".
            Dim c As Object = CallByName(formcall, nome, CallType.Get)
            ' The date control's empty mask text is removed and the rest trimmed, so an unfilled
            ' date reads as "" like any other blank field rather than as slashes and spaces.
            If TypeOf c Is MiaData Then Return Replace(CStr(c.MyDate.Text), "  /  /    ", "").Trim
            ' Any other control, including a combo, contributes its visible Text. A Nothing
            ' control throws here and also ends in "".
            Return CStr(c.Text).Trim
        Catch
            ' Every failure gives "", so the rows built from campo never hold Nothing and string
            ' concatenation on them is always safe to do.
            Return ""
        End Try
    End Function

    ''' <summary>Name of the school chosen in the caller's codautos (item N is row N-1 of
    ''' frmmenu.dAutoscuole), or the combo's text.</summary>
    Friend Function nomescuola(formcall As Object) As String
        Try
            ' Index 0 of codautos is not a school; item N maps to row N-1 of dAutoscuole. For
            ' example, SelectedIndex 3 reads row 2 and gives its "denom" and "citta" values joined
            ' by a space, then trimmed.
            If formcall.codautos.SelectedIndex > 0 Then Return (frmmenu.dAutoscuole("denom", formcall.codautos.SelectedIndex - 1).Value.ToString & " " & frmmenu.dAutoscuole("citta", formcall.codautos.SelectedIndex - 1).Value.ToString).Trim
        Catch
        End Try
        ' Reached when nothing past item 0 is chosen, or when the lookup throws (no codautos, no
        ' such row). The combo's own text is then used through campo, which returns "" if even
        ' that fails.
        Return campo(formcall, "codautos")
    End Function

    ''' <summary>
    ''' Appends the province in parentheses only when one is given. For example, ("Torino", "TO")
    ''' gives "Torino (TO)", and ("Torino", "") gives "Torino".
    ''' </summary>
    Private Function conprov(luogo As String, provincia As String) As String
        Return If(provincia = "", luogo, luogo & " (" & provincia & ")")
    End Function

    ''' <summary>The identity rows (label, value) every document carries.</summary>
    Friend Function datianagrafici(formcall As Object) As List(Of String())
        ' Stays False when the caller has no STAEST combo, so such callers always get the domestic
        ' birthplace fields.
        Dim estero As Boolean = False
        Try
            ' Foreign birth means any entry past the first in the birth-state combo.
            estero = formcall.STAEST.SelectedIndex > 0
        Catch
        End Try
        ' For a foreign birth the birthplace is Loce followed by the state text in parentheses.
        ' Otherwise it is Locn followed by the birth province.
        Dim nascita As String = If(estero, conprov(campo(formcall, "Loce"), campo(formcall, "STAEST")), conprov(campo(formcall, "Locn"), campo(formcall, "PROVN")))
        ' These six rows always come first on every page, before the document's own rows.
        ' compilapdf prepends them, so testodoc must not repeat them. The address is type, street
        ' and number joined by single spaces; the name is surname and first name separated by two
        ' spaces.
        Return New List(Of String()) From {
            New String() {"Cognome e nome", campo(formcall, "cog") & "  " & campo(formcall, "Nom")},
            New String() {"Luogo di nascita", nascita},
            New String() {"Data di nascita", campo(formcall, "datn")},
            New String() {"Residenza", conprov(campo(formcall, "Locr"), campo(formcall, "PROVR"))},
            New String() {"Indirizzo", campo(formcall, "Topr") & " " & campo(formcall, "Indr") & " " & campo(formcall, "NCIVR")},
            New String() {"Codice fiscale", campo(formcall, "Codf")}}
    End Function

    ''' <summary>
    ''' Title (first item, one element), rows (label, value) and paragraphs (one element) of each
    ''' document, by key. Paragraphs carry no data of the caller, so a blank form keeps them.
    ''' </summary>
    Friend Function testodoc(chiave As String, formcall As Object, Optional opzione As String = "") As List(Of String())
        ' Feminine ending "a" only when the SESSO text is exactly "DONNA". Any other value,
        ' including "", gives the masculine "o" used in the paragraphs below.
        Dim desinenza As String = If(campo(formcall, "SESSO") = "DONNA", "a", "o")
        ' Shared opening of the sworn declarations. Paragraphs append their own clause to it, so
        ' it is not a complete sentence by itself.
        Dim dichiara As String = "consapevole delle sanzioni penali previste dall'art. 76 del D.P.R. 445/2000 per le ipotesi di falsità in atti e dichiarazioni mendaci, DICHIARA"
        ' Result layout is: item 0 is the title, and later items are either rows (two elements,
        ' label and value) or paragraphs (one element). Items print in the order they are added.
        Dim d As New List(Of String())
        ' titolo and testo build the same one-element item. compilapdf treats only item 0 as the
        ' title, so each Case must call titolo before anything else or a paragraph would be
        ' printed as the heading.
        Dim titolo = Sub(t As String) d.Add(New String() {t})
        Dim riga = Sub(l As String, v As String) d.Add(New String() {l, v})
        Dim testo = Sub(t As String) d.Add(New String() {t})
        Select Case chiave
            Case "LIBERATORIA"
                titolo("LIBERATORIA ESAME DI GUIDA")
                riga("Autoscuola", nomescuola(formcall))
                riga("Patente richiesta", campo(formcall, "patrich"))
                testo("DICHIARA di sostenere la prova pratica di guida con il veicolo messo a disposizione dall'autoscuola, di conoscere le norme di comportamento da tenere durante la prova e di sollevare l'autoscuola da ogni responsabilità per danni a persone o cose dovuti alla propria imperizia o all'inosservanza delle istruzioni ricevute.")
            Case "PROVVCQC"
                titolo("PERMESSO PROVVISORIO DI GUIDA - QUALIFICAZIONE C.Q.C.")
                riga("Patente n.", campo(formcall, "npatposs"))
                riga("Protocollo", campo(formcall, "propat"))
                testo("Il titolare, in attesa del rilascio della Carta di Qualificazione del Conducente, è autorizzato alla guida ai sensi dell'art. 126 comma 8 del Codice della Strada, esibendo il presente permesso con la patente di guida.")
            Case "COVID"
                titolo(If(opzione = "SANITA", "AUTODICHIARAZIONE SANITARIA COVID-19", "AUTODICHIARAZIONE COVID-19"))
                ' The ending is inserted three times so the whole sentence agrees with the
                ' caller's sex, for example "sottoposta ... risultata positiva".
                testo(dichiara & " di non essere sottopost" & desinenza & " alla misura della quarantena e di non essere risultat" & desinenza & " positiv" & desinenza & " al COVID-19.")
                ' The sanitary variant only adds a second paragraph after the same declaration;
                ' the title was already chosen above from the same opzione.
                If opzione = "SANITA" Then testo("DICHIARA inoltre di non presentare sintomi riconducibili al COVID-19 (febbre oltre 37,5 °C, tosse, difficoltà respiratorie, perdita del gusto o dell'olfatto) e di non aver avuto contatti con persone positive negli ultimi 14 giorni.")
            Case "PROVVRINNOVO"
                titolo("PERMESSO PROVVISORIO DI GUIDA - RINNOVO PATENTE")
                riga("Patente n.", campo(formcall, "npatposs"))
                riga("Visita medica del", campo(formcall, "datvis"))
                riga("Medico", campo(formcall, "codmed"))
                riga("Protocollo", campo(formcall, "propat"))
                testo("Visto l'esito favorevole della visita medica, il titolare della patente sopra indicata è autorizzato alla guida, in attesa del duplicato di conferma di validità, ai sensi dell'art. 126 comma 8 del Codice della Strada.")
            Case "DICH"
                titolo("DICHIARAZIONE SOSTITUTIVA DI CERTIFICAZIONE (art. 46 D.P.R. 445/2000)")
                ' StartsWith lets "residenzaecittadinanzaminori" add the guardian's paragraph.
                ' This paragraph comes before the Cittadinanza row, so on the page it prints above
                ' that row.
                If opzione.StartsWith("residenzaecittadinanzamin") Then testo("Il sottoscritto genitore / tutore __________________________________ del minore di cui sopra, " & dichiara & " che il minore è residente all'indirizzo sopra indicato ed è cittadino della nazione sotto indicata.")
                ' Also matched by the minors' option through StartsWith.
                ' "residenzaecittadinanzaminori" therefore gets the Cittadinanza row too, but not
                ' the adult paragraph on the exact-match line below. Only "nascita", "residenza"
                ' and "codfisc" add no row.
                If opzione.StartsWith("residenzaecittadinanza") Or opzione = "cittadinanza" Then riga("Cittadinanza", campo(formcall, "Cittadi"))
                ' At most one of the exact-match lines below fires. An unknown opzione leaves the
                ' document with only its title, and compilapdf still prints the identity rows.
                If opzione = "nascita" Then testo(dichiara & " di essere nat" & desinenza & " nel luogo e nella data sopra indicati.")
                If opzione = "residenza" Then testo(dichiara & " di essere residente all'indirizzo sopra indicato.")
                If opzione = "cittadinanza" Then testo(dichiara & " di essere cittadin" & desinenza & " della nazione sopra indicata.")
                If opzione = "residenzaecittadinanza" Then testo(dichiara & " di essere residente all'indirizzo e cittadin" & desinenza & " della nazione sopra indicati.")
                If opzione = "codfisc" Then testo(dichiara & " di essere in possesso del codice fiscale sopra indicato.")
            Case "FUORIPROV"
                titolo("DICHIARAZIONE SOSTITUTIVA DELL'ATTO DI NOTORIETA' (art. 47 D.P.R. 445/2000)")
                riga("Autoscuola", nomescuola(formcall))
                testo(dichiara & " di essere residente fuori della provincia sede dell'Ufficio Motorizzazione Civile competente e di eleggere domicilio, ai fini della pratica di patente, presso l'autoscuola sopra indicata.")
            Case "FOTOCQC"
                titolo("AUTENTICA DI FOTOGRAFIA - PATENTE C.Q.C. (art. 34 D.P.R. 445/2000)")
                ' " n. " stays even when both values are blank, so a missing document prints as
                ' "n." alone after the label.
                riga("Documento", campo(formcall, "tipdoc") & " n. " & campo(formcall, "Ndoc"))
                riga("Rilasciato il", campo(formcall, "rildoc") & "  da  " & campo(formcall, "luogodoc"))
                testo("Si attesta che la fotografia qui applicata ritrae la persona sopra indicata, identificata mediante il documento sopra riportato.")
            Case "CORRDATIRINNOVO"
                titolo("CORREZIONE DATI PATENTE (ALLINEAMENTO DATI RINNOVO)")
                riga("Patente n.", campo(formcall, "npatposs"))
                ' Issue date and issuing place are combined into one row value separated by "  da
                ' ".
                riga("Rilasciata il", campo(formcall, "emiss") & "  da  " & campo(formcall, "luogo"))
                testo(dichiara & " che i dati anagrafici riportati sulla patente sopra indicata non corrispondono a quelli sopra riportati e CHIEDE che siano allineati in occasione del rinnovo.")
            Case "SOGGIORNO"
                titolo("DICHIARAZIONE DI POSSESSO DEL PERMESSO DI SOGGIORNO")
                testo(dichiara & " di essere in possesso di permesso / carta di soggiorno in corso di validità n. ______________ rilasciato da ______________________ il __________ con scadenza __________.")
            Case "LIBERA"
                titolo("DICHIARAZIONE SOSTITUTIVA DELL'ATTO DI NOTORIETA' (art. 47 D.P.R. 445/2000)")
                testo(dichiara & ":")
                ' Six blank writing lines added as paragraphs, not rows. Paragraphs carry no
                ' caller data, so they print unchanged in both "DATI" and "VUOTO" mode.
                For i = 1 To 6
                    testo(LINEAVUOTA & LINEAVUOTA & LINEAVUOTA)
                Next
            Case "CONVESTERA"
                titolo("DICHIARAZIONE DI ASSENZA DI PROVVEDIMENTI SU PATENTE ESTERA")
                riga("Patente n.", campo(formcall, "npatposs"))
                riga("Rilasciata il", campo(formcall, "emiss") & "  da  " & campo(formcall, "luogo"))
                testo(dichiara & " che la patente sopra indicata, di cui chiede la conversione, non è sospesa, revocata né soggetta ad altri provvedimenti restrittivi e di non essere titolare di altra patente rilasciata da uno Stato dell'Unione Europea.")
            Case "SCELTAPATA"
                titolo("SCELTA TIPO PATENTE A - CAMBIO AUTOMATICO / MECCANICO")
                riga("Patente richiesta", campo(formcall, "patrich"))
                ' The bracketed boxes are left empty for the candidate to tick by hand; no field
                ' of the caller is read for the choice.
                testo("CHIEDE di sostenere la prova pratica di guida con motociclo a cambio:      [   ] AUTOMATICO      [   ] MECCANICO")
                testo("ed è consapevole che con il cambio automatico la patente riporterà il codice unionale 78 (limitata ai veicoli con cambio automatico).")
            Case "AUDIOLINGUA"
                titolo("RICHIESTA LINGUA E SUPPORTO AUDIO - ESAME DI TEORIA INFORMATIZZATO")
                riga("Patente richiesta", campo(formcall, "patrich"))
                testo("CHIEDE di sostenere la prova di controllo delle conoscenze (quiz informatizzato) nella lingua:   [   ] ITALIANO   [   ] FRANCESE   [   ] TEDESCO   [   ] ________________")
                testo("con l'ausilio del supporto audio:   [   ] SI   [   ] NO")
            Case "ISTALINGUA"
                titolo("ISTANZA ALL'UFFICIO MOTORIZZAZIONE CIVILE - LINGUA E SUPPORTO AUDIO")
                riga("Autoscuola", nomescuola(formcall))
                riga("Patente richiesta", campo(formcall, "patrich"))
                testo("iscritto per il conseguimento della patente sopra indicata, CHIEDE di sostenere l'esame di teoria nella lingua e con il supporto audio indicati nella richiesta allegata.")
            Case "PERMGUICOMM"
                titolo("PERMESSO PROVVISORIO DI GUIDA IN ATTESA DI VISITA DELLA COMMISSIONE MEDICA LOCALE")
                riga("Patente n.", campo(formcall, "npatposs"))
                riga("Protocollo", campo(formcall, "propat"))
                testo("CHIEDE il rilascio del permesso provvisorio di guida, valido fino all'esito della visita presso la Commissione Medica Locale, ai sensi dell'art. 126 comma 8-bis del Codice della Strada.")
            Case "REVISIONE"
                titolo("RICHIESTA PER SOTTOPORSI A REVISIONE DELLA PATENTE")
                riga("Patente n.", campo(formcall, "npatposs"))
                testo("CHIEDE di essere sottopost" & desinenza & " all'esame di revisione della patente sopra indicata, disposto ai sensi dell'art. 128 del Codice della Strada con provvedimento n. ____________ del __________.")
            Case "VARIAZIONI"
                titolo("DOMANDA PER INFORMAZIONI / VARIAZIONI PRATICHE")
                riga("Tipo pratica", campo(formcall, "tipoiscr"))
                riga("Protocollo", campo(formcall, "propat"))
                testo("CHIEDE   [   ] informazioni sullo stato della pratica   [   ] la variazione dei seguenti dati:")
                ' Four blank writing lines for the changes requested, printed as paragraphs below
                ' the CHIEDE line.
                For i = 1 To 4
                    testo(LINEAVUOTA & LINEAVUOTA & LINEAVUOTA)
                Next
            Case "PERMINT"
                titolo("RICHIESTA PERMESSO INTERNAZIONALE DI GUIDA")
                riga("Patente n.", campo(formcall, "npatposs"))
                riga("Abilitazioni", campo(formcall, "abiposs"))
                riga("Rilasciata il", campo(formcall, "emiss") & "  da  " & campo(formcall, "luogo"))
                testo("CHIEDE il rilascio del permesso internazionale di guida (Convenzioni di Ginevra 1949 e di Vienna 1968) per le abilitazioni della patente sopra indicata.")
            Case "ATTGUIDE", "ATTACC", "ATTRECPUNTI", "ATTCQC", "ATTPRIMOSOCC"
                ' The two lists are parallel and must stay in the same order. For example,
                ' ATTRECPUNTI is at index 2 of the keys, which selects "CORSO RECUPERO PUNTI". The
                ' title starts with "ATTESTATO", which makes compilapdf label the signature line
                ' "Il Responsabile del corso".
                titolo("ATTESTATO DI FREQUENZA - " & Split("CORSO GUIDE CERTIFICATE|CORSO GUIDA ACCOMPAGNATA|CORSO RECUPERO PUNTI|CORSO C.Q.C.|CORSO PRIMO SOCCORSO", "|")(Array.IndexOf({"ATTGUIDE", "ATTACC", "ATTRECPUNTI", "ATTCQC", "ATTPRIMOSOCC"}, chiave)))
                riga("Autoscuola", nomescuola(formcall))
                ' Every attendance certificate shares the title and the school row; each key below
                ' adds only its own rows and paragraph.
                If chiave = "ATTGUIDE" Then
                    riga("Patente richiesta", campo(formcall, "patrich"))
                    testo("Si attesta che la persona sopra indicata ha svolto presso questa autoscuola le esercitazioni di guida obbligatorie (autostrada o strade extraurbane e guida in condizioni di visione notturna) previste dall'art. 122 comma 5-bis del Codice della Strada.")
                End If
                If chiave = "ATTACC" Then testo("Si attesta che la persona sopra indicata ha frequentato presso questa autoscuola il corso di guida pratica previsto per l'autorizzazione alla guida accompagnata (art. 115 del Codice della Strada).")
                If chiave = "ATTRECPUNTI" Then
                    riga("Corso", campo(formcall, "TIPCORSO"))
                    testo("Si attesta che la persona sopra indicata ha frequentato con profitto il corso di aggiornamento per il recupero dei punti della patente di guida (art. 126-bis del Codice della Strada).")
                End If
                If chiave = "ATTCQC" Then
                    riga("Corso", campo(formcall, "cmbcorsi"))
                    riga("C.Q.C. richiesta", campo(formcall, "cmbCQCrich"))
                    ' "NOREG" drops the register row entirely. Otherwise the row is printed with
                    ' its own blank line, which compilapdf replaces with LINEAVUOTA anyway in
                    ' "VUOTO" mode.
                    If opzione <> "NOREG" Then riga("Registro N.", "____________   del __________")
                    testo("Si attesta che la persona sopra indicata ha frequentato il corso di qualificazione del conducente sopra indicato (D.Lgs. 286/2005) per il conseguimento o il rinnovo della Carta di Qualificazione del Conducente.")
                End If
                If chiave = "ATTPRIMOSOCC" Then testo("Si attesta che la persona sopra indicata ha frequentato il corso di primo soccorso organizzato da questa autoscuola.")
            Case "ADESIONE"
                titolo("ACCETTAZIONE TARIFFARIO")
                riga("Autoscuola", nomescuola(formcall))
                riga("Servizio richiesto", campo(formcall, "tipoiscr"))
                testo("DICHIARA di aver preso visione del tariffario esposto dall'autoscuola sopra indicata e di accettarne prezzi e condizioni per il servizio richiesto.")
            Case "CONTRATTO"
                titolo("CONTRATTO DI PRESTAZIONE DI SERVIZI E CONSENSO PRIVACY")
                riga("Autoscuola", nomescuola(formcall))
                ' "ES" (the exam contract) labels the row as the licence requested and reads
                ' patrich. Any other opzione reads the practice type from tipoiscr.
                riga(If(opzione = "ES", "Patente richiesta", "Servizio richiesto"), campo(formcall, If(opzione = "ES", "patrich", "tipoiscr")))
                ' The first half of the sentence depends on the contract type; the closing about
                ' tariff and non-refundable fees is shared by both.
                testo(If(opzione = "ES", "Il cliente affida all'autoscuola la preparazione agli esami di teoria e di guida e la gestione della pratica per il conseguimento della patente sopra indicata, ", "Il cliente affida all'autoscuola/agenzia la gestione della pratica sopra indicata, ") & "ai prezzi del tariffario accettato; gli importi versati per diritti e imposte non sono rimborsabili.")
                testo("Il cliente dichiara di aver ricevuto e letto l'informativa privacy (Regolamento EU 2016/679) e di prestare il consenso al trattamento dei dati per le finalità contrattuali.")
            Case "PRIVACY"
                titolo("INFORMATIVA PRIVACY - REGOLAMENTO EU 2016/679 'GDPR'")
                riga("Titolare del trattamento", nomescuola(formcall))
                testo("I dati personali raccolti sono trattati dal Titolare per le finalità contrattuali, contabili e amministrative connesse ai servizi richiesti e, quando previsto, trasmessi al CED della DGMOT. L'interessato può esercitare i diritti previsti dagli artt. 15-22 del Regolamento.")
            Case "NOTADSA"
                titolo("NOTA INFORMATIVA DSA")
                testo("Il candidato con disturbi specifici dell'apprendimento (DSA) certificati può chiedere di sostenere l'esame di teoria con l'ausilio del supporto audio e con tempo aggiuntivo, presentando la certificazione all'Ufficio Motorizzazione Civile.")
            ' Any unlisted chiave, including "", lands here, and opzione becomes the title. Most
            ' wrappers below pass "" with a title for this reason.
            Case Else
                ' Forms whose template carries its own text: title and the practice's data.
                titolo(opzione)
                riga("Tipo pratica", campo(formcall, "tipoiscr"))
                ' Trim removes the joining space when one part is blank. For example, patrich "B"
                ' with no number gives "B", and both blank give "".
                riga("Patente", Trim(campo(formcall, "patrich") & " " & campo(formcall, "npatposs")))
                riga("Protocollo", campo(formcall, "propat"))
        End Select
        ' The list is built fresh on each call, so callers may edit its items (title, values,
        ' removals) without affecting other documents.
        Return d
    End Function

#End Region

#Region "compilazione"

    ''' <summary>
    ''' Copies the template, writes on page 1 the title, the identity rows, the document's rows and
    ''' paragraphs (blank values when modo is "VUOTO"), the date and the signature image if given,
    ''' then opens the copy. Returns the copy's path, or "NO" when the template is missing.
    ''' </summary>
    Friend Function compilapdf(modello As String, modo As String, doc As List(Of String()), formcall As Object, Optional firma As Image = Nothing) As String
        ' Returns before creating any temporary file, after the message box is closed. "NO" is the
        ' only failure value callers can test.
        If Not FileExist(modello) Then
            msgeca.avviso.Text = "Modello di stampa non trovato: " & modello
            msgeca.ShowDialog()
            Return "NO"
        End If
        ' The temporary name gets its last four characters replaced by ".pdf". The copy then
        ' carries a .pdf extension, and the viewer association works from that extension.
        Dim fil As String = CreateTemporaryFile("gec")
        fil = Mid(fil, 1, Len(fil) - 4) & ".pdf"
        Dim lettore As New PdfReader(modello)
        ' The stamper copies the template to the new file and keeps its existing content;
        ' everything below is drawn over page 1 only.
        Dim timbro As New PdfStamper(lettore, New FileStream(fil, FileMode.Create))
        Dim pagina = lettore.GetPageSize(1)
        Dim cb As PdfContentByte = timbro.GetOverContent(1)
        ' Standard Helvetica, not embedded, with CP1252 encoding, so accented Italian letters
        ' print without any font file.
        Dim bf = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
        Dim bfb = BaseFont.CreateFont(BaseFont.HELVETICA_BOLD, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
        ' Text starts 60 points below the top edge. On an A4 page (842 high) the title is at 782
        ' and the first row at 742. Each row then takes 18 points, and each paragraph 8 points
        ' plus 14 per wrapped line.
        Dim y As Single = pagina.Height - 60
        ' Identity rows first, then the document's rows and paragraphs, skipping item 0 (the
        ' title). The title is drawn separately, centred and bold at 12 points.
        Dim righe = datianagrafici(formcall)
        righe.AddRange(doc.Skip(1))
        cb.BeginText()
        cb.SetFontAndSize(bfb, 12)
        cb.ShowTextAligned(PdfContentByte.ALIGN_CENTER, doc(0)(0), pagina.Width / 2, y, 0)
        y -= 40
        For Each r In righe
            ' Two elements means a label/value row. The label goes at x 50 in regular type and the
            ' value at x 170 in bold. Labels wider than about 120 points run into the value.
            If r.Length = 2 Then
                cb.SetFontAndSize(bf, 10)
                cb.ShowTextAligned(PdfContentByte.ALIGN_LEFT, r(0) & ":", 50, y, 0)
                cb.SetFontAndSize(bfb, 10)
                ' In "VUOTO" mode only row values become blank lines. Labels, paragraphs and the
                ' title are kept, so a blank form still reads correctly.
                cb.ShowTextAligned(PdfContentByte.ALIGN_LEFT, If(modo = "VUOTO", LINEAVUOTA, r(1)), 170, y, 0)
                y -= 18
            Else
                y -= 8
                cb.SetFontAndSize(bf, 10)
                ' Paragraphs wrap to the page width minus 50-point margins on both sides. For
                ' example, 495 points on an A4 page 595 wide.
                For Each l In a_capo(r(0), bf, 10, pagina.Width - 100)
                    cb.ShowTextAligned(PdfContentByte.ALIGN_LEFT, l, 50, y, 0)
                    y -= 14
                Next
            End If
        Next
        cb.SetFontAndSize(bf, 10)
        ' Date and signature sit at a fixed height of 90 points from the bottom whatever the text
        ' above reached. The date uses the current culture's short format, or a blank line in
        ' "VUOTO" mode.
        cb.ShowTextAligned(PdfContentByte.ALIGN_LEFT, "Data  " & If(modo = "VUOTO", "__________", Now.ToShortDateString), 50, 90, 0)
        ' The signature line starts 300 points from the right edge. The attendance certificates
        ' produced by testodoc get the course manager's wording instead of "Firma".
        cb.ShowTextAligned(PdfContentByte.ALIGN_LEFT, If(doc(0)(0).StartsWith("ATTESTATO"), "Il Responsabile del corso", "Firma") & "  ______________________________", pagina.Width - 300, 90, 0)
        cb.EndText()
        ' The image is drawn after EndText so it stays outside the text block. It is skipped in
        ' "VUOTO" mode even when a signature is supplied.
        If firma IsNot Nothing AndAlso modo <> "VUOTO" Then
            Using ms As New MemoryStream
                ' The picture is passed to iText as PNG bytes through memory, so no file is
                ' written for it.
                firma.Save(ms, Imaging.ImageFormat.Png)
                Dim img = iTextSharp.text.Image.GetInstance(ms.ToArray())
                ' The image is scaled to fit a 160×50 box, keeping its proportions. It is placed
                ' 230 points from the right edge and 95 points up, just above the signature line
                ' at height 90.
                img.ScaleToFit(160, 50)
                img.SetAbsolutePosition(pagina.Width - 230, 95)
                cb.AddImage(img)
            End Using
        End If
        ' Closing the stamper writes out the finished file. It must happen before apripdf, or the
        ' viewer would open an incomplete PDF.
        timbro.Close()
        lettore.Close()
        apripdf(fil)
        Return fil
    End Function

    ''' <summary>Opens the PDF with the default viewer; where the system has none (Mono hands no
    ''' document to a viewer), tells where the file was saved.</summary>
    Friend Sub apripdf(fil As String)
        Try
            ' Process.Start with a file path asks the shell to open it with the program registered
            ' for .pdf.
            Process.Start(fil)
        Catch ex As ComponentModel.Win32Exception
            ' Only a Win32Exception (no program to open the file) is caught. The file stays where
            ' compilapdf wrote it, and its path is shown instead.
            msgeca.avviso.Text = "Documento creato: " & fil
            msgeca.ShowDialog()
        End Try
    End Sub

    ''' <summary>Splits a paragraph into lines no wider than larghezza points.</summary>
    Private Function a_capo(testo As String, bf As BaseFont, corpo As Single, larghezza As Single) As List(Of String)
        ' Greedy word wrap: words are added to the current line until the next one would pass
        ' larghezza at the given size.
        Dim righe As New List(Of String)
        Dim l As String = ""
        ' Line feeds become spaces, so the caller's breaks are ignored and only width decides
        ' where lines end.
        For Each parola In testo.Replace(vbLf, " ").Split(" "c)
            ' The width is measured on the candidate line including the new word. A single word
            ' wider than larghezza still goes alone on a line, unbroken, because an empty line
            ' always accepts it.
            If l <> "" AndAlso bf.GetWidthPoint(l & " " & parola, corpo) > larghezza Then
                righe.Add(l)
                l = parola
            Else
                l = If(l = "", parola, l & " " & parola)
            End If
        Next
        ' The last partial line is always added. Empty text therefore yields one empty line, and a
        ' paragraph always moves y down at least once.
        righe.Add(l)
        Return righe
    End Function

    ''' <summary>The caller's signature picture when the "print signature" box is ticked.</summary>
    Private Function immaginefirma(firma As Object, stafirma As Object) As Image
        ' Both arguments are read late-bound. Any failure (Nothing, or no Checked or Image member)
        ' gives Nothing, and the document prints without a signature.
        Try
            If stafirma.Checked Then Return firma.Image
        Catch
        End Try
        Return Nothing
    End Function

    ''' <summary>Rows of the ministry application forms (TT2112, TT746, TT746C).</summary>
    Private Function righemodello(titolo As String, programma As String, formcall As Object) As List(Of String())
        ' The empty key takes testodoc's default branch. The title, then the Tipo pratica, Patente
        ' and Protocollo rows, are the base the lines below modify.
        Dim d = testodoc("", formcall, titolo)
        ' When the free-text box is shown and filled, its text replaces the value of item 1, the
        ' "Tipo pratica" row.
        If Stampe.testolibero.Visible AndAlso Stampe.testolibero.Text.Trim <> "" Then d(1)(1) = Stampe.testolibero.Text.Trim
        d.Add(New String() {"Abilitazioni richieste", campo(formcall, "abirich")})
        d.Add(New String() {"Abilitazioni possedute", campo(formcall, "abiposs")})
        d.Add(New String() {"Documento", campo(formcall, "tipdoc") & " " & campo(formcall, "Ndoc") & " " & campo(formcall, "rildoc")})
        ' The Protocollo row is removed only for TT2112 titles, and only when cbProtocollo is
        ' unchecked. The untitled preprinted variant does not contain "TT2112", so it always keeps
        ' the row.
        If titolo.Contains("TT2112") And Not Stampe.cbProtocollo.Checked Then d.RemoveAll(Function(r) r(0) = "Protocollo")
        ' A one-element item, so compilapdf prints the program name as a paragraph after all the
        ' rows.
        If programma <> "" Then d.Add(New String() {"Compilato con " & programma})
        Return d
    End Function

#End Region

#Region "modelli ministeriali e frontespizi"

    Public Function frontett2112(percorso As String, variante As String, modo As String, formcall As Object) As String
        ' The front page's title includes the chosen school. The rows are those of testodoc's
        ' default branch: practice type, licence and protocol.
        Return compilapdf(percorso, modo, testodoc("", formcall, "FRONTESPIZIO PRATICA " & nomescuola(formcall)), formcall)
    End Function

    Public Function frontett2112inf(percorso As String, tipopratica As Object, modo As String, formcall As Object) As String
        ' tipopratica is joined as text. Trim drops the trailing space when it is empty, leaving
        ' "FRONTESPIZIO PRATICA".
        Return compilapdf(percorso, modo, testodoc("", formcall, Trim("FRONTESPIZIO PRATICA " & tipopratica)), formcall)
    End Function

    Public Function tt2112pdf(firma As Object, programma As String, percorso As String, stafirma As Object, modo As String, formcall As Object) As String
        ' The signature picture is passed only when the caller's box is ticked; compilapdf still
        ' leaves it out in "VUOTO" mode.
        Return compilapdf(percorso, modo, righemodello("MODELLO TT2112", programma, formcall), formcall, immaginefirma(firma, stafirma))
    End Function

    Public Function tt2112pdfsingola(firma As Object, programma As String, percorso As String, stafirma As Object, modo As String, formcall As Object) As String
        Return compilapdf(percorso, modo, righemodello("MODELLO TT2112 - COPIA UFFICIO", programma, formcall), formcall, immaginefirma(firma, stafirma))
    End Function

    ''' <summary>Data only, for the preprinted form: no title is written.</summary>
    Public Function tt2112pdfOLD(firma As Object, programma As String, percorso As String, stafirma As Object, modo As String, formcall As Object) As String
        ' Empty title and program name. compilapdf centres an empty string, and no "Compilato con"
        ' paragraph is added.
        Return compilapdf(percorso, modo, righemodello("", "", formcall), formcall, immaginefirma(firma, stafirma))
    End Function

    Public Function tt2112pdfA3FR(percorso As String, fg As Boolean, modo As String, formcall As Object) As String
        ' No signature argument, so this sheet always prints the blank signature line only.
        Return compilapdf(percorso, modo, righemodello("MODELLO TT2112 - FOGLIO A3", "", formcall), formcall)
    End Function

    Public Function tt746pdf(firma As Object, percorso As String, modo As String, formcall As Object) As String
        ' The signature box is read from the Stampe form, not from an argument.
        Return compilapdf(percorso, modo, righemodello("MODELLO TT746", "", formcall), formcall, immaginefirma(firma, Stampe.stafirma2))
    End Function

    Public Function tt746Cpdf(firma As Object, percorso As String, modo As String, formcall As Object) As String
        ' Same as TT746, but the CAP/C.Q.C. signature box on Stampe decides whether the picture is
        ' used.
        Return compilapdf(percorso, modo, righemodello("MODELLO TT746C (CAP E C.Q.C.)", "", formcall), formcall, immaginefirma(firma, Stampe.stafirmacap))
    End Function

    ''' <summary>The inner pages of the A3 TT746C, or the data alone on VUOTO.pdf for the preprinted form.</summary>
    Public Function tt746Cpdfsingola(firma As Object, percorso As String, modo As String, formcall As Object) As String
        Return compilapdf(percorso, modo, righemodello("MODELLO TT746C (CAP E C.Q.C.) - PAGINE INTERNE", "", formcall), formcall, immaginefirma(firma, Stampe.stafirmacap))
    End Function

    ''' <summary>filefirma is the path of the signature image file.</summary>
    Public Function tt746cpdfA3(filefirma As String, programma As String, percorso As String, stafirma As Object, modo As String, formcall As Object) As String
        Dim img As Image = Nothing
        ' The image is loaded from disk only when the box is ticked and the file exists. Otherwise
        ' img stays Nothing and no signature is drawn.
        If stafirma.Checked AndAlso FileExist(filefirma) Then img = CaricaImmagine(filefirma, True)
        Return compilapdf(percorso, modo, righemodello("MODELLO TT746C (CAP E C.Q.C.) - FOGLIO A3", programma, formcall), formcall, img)
    End Function

    Public Function PERMESPE(percorso As String, modo As String, formcall As Object) As String
        ' Booking receipt: title plus testodoc's default rows.
        Return compilapdf(percorso, modo, testodoc("", formcall, "RICEVUTA PRENOTAZIONE ESPERIMENTO DI GUIDA"), formcall)
    End Function

    Public Function creafogliorosa(percorso As String, formcall As Object) As String
        ' Always filled with data; there is no blank variant for this sheet.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "FAC-SIMILE FOGLIO ROSA"), formcall)
    End Function

    Public Function stampaCF(percorso As String, formcall As Object) As String
        ' Always filled with data; the title is the only part specific to this document.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "TESSERA CODICE FISCALE"), formcall)
    End Function

    ''' <summary>Allegato 1 of the renewal (iscrRinnovo), printed from Trasmiss; "NO" when it cannot be made.</summary>
    Public Function staMPAallegato1rinnovo() As String
        ' Uses the renewal form iscrRinnovo instead of a caller argument, so it prints that form's
        ' current data.
        Dim d = testodoc("PROVVRINNOVO", iscrRinnovo)
        ' Item 0 is the title, so replacing it renames the page and keeps the renewal rows and
        ' paragraph.
        d(0)(0) = "ALLEGATO 1 - RINNOVO PATENTE (CONFERMA DI VALIDITA')"
        ' Maps compilapdf's result to "SI"/"NO": any path counts as success.
        Return If(compilapdf(posizione2 & "\pdf\allegato1rinnovo.pdf", "DATI", d, iscrRinnovo) = "NO", "NO", "SI")
    End Function

#End Region

#Region "documenti sanitari"

    ''' <summary>Medical certificate: richiesta (il CONSEGUIMENTO, il DUPLICATO...), the doctor's
    ''' declaration, and the licence wording (categoria/abilitazioni) with its value. vuoto gives the
    ''' blank form.</summary>
    Public Function certmedicopdf(percorso As String, richiesta As String, dichmedico As String, patrich As String, abilitazioni As String, patdup As String, formcall As Object, vuoto As Boolean) As String
        ' testodoc is used only for the title. Everything after item 0 is removed below, and the
        ' certificate builds its own rows.
        Dim d = testodoc("", formcall, "CERTIFICATO MEDICO")
        d.RemoveRange(1, d.Count - 1)
        d.Add(New String() {"Per", richiesta})
        ' The label comes from the licence wording and any duplicate wording, with a trailing
        ' colon removed. For example, "categoria:" with an empty patdup becomes "categoria".
        d.Add(New String() {Trim(patrich & " " & patdup).TrimEnd(":"c).Trim, abilitazioni})
        ' The doctor's declaration is added as a paragraph only when it is not blank.
        If dichmedico.Trim <> "" Then d.Add(New String() {dichmedico})
        d.Add(New String() {"Il medico certificatore, visti gli accertamenti eseguiti, dichiara la persona sopra indicata IDONEA alla guida dei veicoli per i quali la patente è richiesta."})
        ' vuoto=True gives "VUOTO" mode: the labels and both paragraphs stay, and the values
        ' become blank lines.
        Return compilapdf(percorso, If(vuoto, "VUOTO", "DATI"), d, formcall)
    End Function

    Public Function anamnesticonuovopdf(percorso As String, formcall As Object) As String
        ' Default-branch document: title plus practice type, licence and protocol rows.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "CERTIFICATO ANAMNESTICO - NUOVO CONSEGUIMENTO"), formcall)
    End Function

    Public Function anamnesticoduplicatopdf(percorso As String, formcall As Object) As String
        ' As the new-licence version; only the title differs.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "CERTIFICATO ANAMNESTICO - DUPLICATO PATENTE"), formcall)
    End Function

    Public Function anamnesticorinnovopdf(percorso As String, formcall As Object) As String
        ' As the new-licence version; only the title differs.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "CERTIFICATO ANAMNESTICO - CONFERMA DI VALIDITA'"), formcall)
    End Function

    Public Function SONNOLENZAPDF(percorso As String, formcall As Object) As String
        ' Default-branch document with the questionnaire title.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "QUESTIONARIO SU SONNOLENZA DIURNA"), formcall)
    End Function

    ''' <summary>The caller's PDF forms have no sanitary/generic variant argument: the template chosen by the caller carries it.</summary>
    Public Function covidpdf(percorso As String, formcall As Object) As String
        ' The variant follows the template's file name: a path containing "covsan" gives the
        ' sanitary title and the extra paragraph.
        Return compilapdf(percorso, "DATI", testodoc("COVID", formcall, If(percorso.Contains("covsan"), "SANITA", "")), formcall)
    End Function

    Public Function provvrinnovopdf(percorso As String, formcall As Object) As String
        ' Always filled with data; the template path is the only thing the caller chooses.
        Return compilapdf(percorso, "DATI", testodoc("PROVVRINNOVO", formcall), formcall)
    End Function

#End Region

#Region "dichiarazioni e istanze"

    ''' <summary>tipo: nascita, residenza, cittadinanza, residenzaecittadinanza, residenzaecittadinanzaminori, codfisc.</summary>
    Public Function dichiarazionepdf(percorso As String, tipo As String, modo As String, formcall As Object) As String
        ' tipo goes to testodoc as opzione and chooses which rows and paragraph the declaration
        ' gets. modo can ask for the blank form.
        Return compilapdf(percorso, modo, testodoc("DICH", formcall, tipo), formcall)
    End Function

    Public Function fuoriprovpdf(percorso As String, formcall As Object) As String
        ' School row plus the domicile declaration.
        Return compilapdf(percorso, "DATI", testodoc("FUORIPROV", formcall), formcall)
    End Function

    Public Function dichfotocqcpdf(percorso As String, formcall As Object) As String
        ' The identity document row drives this attestation.
        Return compilapdf(percorso, "DATI", testodoc("FOTOCQC", formcall), formcall)
    End Function

    Public Function corrdatirinnovopdf(percorso As String, formcall As Object) As String
        ' Licence number and issue rows plus the request to align the data.
        Return compilapdf(percorso, "DATI", testodoc("CORRDATIRINNOVO", formcall), formcall)
    End Function

    Public Function soggiornopdf(percorso As String, formcall As Object) As String
        ' Only the title and the declaration with blanks; no row beyond the identity block.
        Return compilapdf(percorso, "DATI", testodoc("SOGGIORNO", formcall), formcall)
    End Function

    Public Function liberapdf(percorso As String, formcall As Object) As String
        ' Declaration opening followed by six blank writing lines.
        Return compilapdf(percorso, "DATI", testodoc("LIBERA", formcall), formcall)
    End Function

    Public Function dichconvesterapdf(percorso As String, formcall As Object) As String
        ' Licence rows plus the declaration of no restrictions.
        Return compilapdf(percorso, "DATI", testodoc("CONVESTERA", formcall), formcall)
    End Function

    Public Function sceltapatapdf(percorso As String, formcall As Object) As String
        ' Licence-requested row plus the gearbox choice boxes.
        Return compilapdf(percorso, "DATI", testodoc("SCELTAPATA", formcall), formcall)
    End Function

    Public Function audiolinguapdf(percorso As String, formcall As Object) As String
        ' Licence-requested row plus the language and audio choice boxes.
        Return compilapdf(percorso, "DATI", testodoc("AUDIOLINGUA", formcall), formcall)
    End Function

    Public Function permcmpdf(percorso As String, formcall As Object) As String
        ' Licence and protocol rows plus the provisional permit request.
        Return compilapdf(percorso, "DATI", testodoc("PERMGUICOMM", formcall), formcall)
    End Function

    Public Function domrevispdf(percorso As String, formcall As Object) As String
        ' Licence row plus the revision request, with its feminine/masculine ending.
        Return compilapdf(percorso, "DATI", testodoc("REVISIONE", formcall), formcall)
    End Function

    Public Function richvariazionepdf(percorso As String, formcall As Object) As String
        ' Practice type and protocol rows plus four blank lines for the changes.
        Return compilapdf(percorso, "DATI", testodoc("VARIAZIONI", formcall), formcall)
    End Function

    Public Function istguiaccpdf(percorso As String, formcall As Object) As String
        ' No key of its own, so testodoc's default rows follow this title.
        Return compilapdf(percorso, "DATI", testodoc("", formcall, "ISTANZA PER AUTORIZZAZIONE ALLA GUIDA ACCOMPAGNATA"), formcall)
    End Function

    Public Function istpermint(percorso As String, formcall As Object) As String
        ' Licence number, categories and issue rows plus the request.
        Return compilapdf(percorso, "DATI", testodoc("PERMINT", formcall), formcall)
    End Function

    Public Function attguicertpdf(percorso As String, formcall As Object) As String
        ' Includes the licence-requested row, unlike the other attendance certificates.
        Return compilapdf(percorso, "DATI", testodoc("ATTGUIDE", formcall), formcall)
    End Function

    Public Function attguiaccpdf(percorso As String, formcall As Object) As String
        ' School row and the accompanied-driving attendance paragraph.
        Return compilapdf(percorso, "DATI", testodoc("ATTACC", formcall), formcall)
    End Function

    Public Function attrecpunpdf(percorso As String, formcall As Object) As String
        ' School and course rows with the points-recovery paragraph.
        Return compilapdf(percorso, "DATI", testodoc("ATTRECPUNTI", formcall), formcall)
    End Function

    Public Function tariffepdf(percorso As String, modo As String, formcall As Object) As String
        ' School and requested-service rows with the tariff acceptance.
        Return compilapdf(percorso, modo, testodoc("ADESIONE", formcall), formcall)
    End Function

    Public Function notadsapdf(percorso As String, modo As String, formcall As Object) As String
        ' Only the title and one fixed paragraph, so "VUOTO" mode changes only the identity
        ' values.
        Return compilapdf(percorso, modo, testodoc("NOTADSA", formcall), formcall)
    End Function

    ''' <summary>The exam/course contract template ends in "ES.pdf".</summary>
    Public Function contrattopdf(percorso As String, modo As String, formcall As Object) As String
        ' EndsWith is case-sensitive here, so only a path ending exactly in "ES.pdf" gives the
        ' exam wording.
        Return compilapdf(percorso, modo, testodoc("CONTRATTO", formcall, If(percorso.EndsWith("ES.pdf"), "ES", "")), formcall)
    End Function

    Public Function privacypdf(percorso As String, modo As String, formcall As Object) As String
        ' The data controller row holds the school name.
        Return compilapdf(percorso, modo, testodoc("PRIVACY", formcall), formcall)
    End Function

#End Region

#Region "nautica e porto d'armi"
    ' The callers assign these to their EventArgs e; the document goes to the viewer.

    Public Function domicnaut(percorso As String, modo As String, formcall As Object) As EventArgs
        ' compilapdf's result is discarded. EventArgs.Empty is returned even when the template is
        ' missing and the message has been shown.
        compilapdf(percorso, modo, testodoc("", formcall, "DICHIARAZIONE DI DOMICILIO (SE DIVERSO DALLA RESIDENZA)"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function dispesami(percorso As String, modo As String, formcall As Object) As EventArgs
        ' As above: the document opens in the viewer and the return value carries no outcome.
        compilapdf(percorso, modo, testodoc("", formcall, "DICHIARAZIONE DI DISPONIBILITA' AGLI ESAMI - PATENTE NAUTICA"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function domanautmctc(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the MCTC application title.
        compilapdf(percorso, modo, testodoc("", formcall, "DOMANDA PATENTE NAUTICA - MOTORIZZAZIONE CIVILE"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function domanautica(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the harbour-office application title.
        compilapdf(percorso, modo, testodoc("", formcall, "DOMANDA PATENTE NAUTICA - CAPITANERIA DI PORTO (MODULO UNICO)"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function anamnautica(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the nautical anamnesis title.
        compilapdf(percorso, modo, testodoc("", formcall, "PATENTE NAUTICA - CERTIFICATO ANAMNESTICO"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function cardionautica(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the cardiologist certificate title.
        compilapdf(percorso, modo, testodoc("", formcall, "PATENTE NAUTICA - CERTIFICATO DEL CARDIOLOGO"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function defrinautica(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the defibrillator certificate title.
        compilapdf(percorso, modo, testodoc("", formcall, "PATENTE NAUTICA - CERTIFICATO DEFIBRILLATORE"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function sonnonautica(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the sleepiness questionnaire title.
        compilapdf(percorso, modo, testodoc("", formcall, "PATENTE NAUTICA - QUESTIONARIO SONNOLENZA"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function cmnautica(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the nautical medical certificate title.
        compilapdf(percorso, modo, testodoc("", formcall, "PATENTE NAUTICA - CERTIFICATO MEDICO"), formcall)
        Return EventArgs.Empty
    End Function

    Public Function anamnARMI(percorso As String, modo As String, formcall As Object) As EventArgs
        ' Default-branch rows under the firearms-licence anamnesis title.
        compilapdf(percorso, modo, testodoc("", formcall, "PORTO D'ARMI - CERTIFICATO ANAMNESTICO"), formcall)
        Return EventArgs.Empty
    End Function

#End Region

#Region "configST.ini"

    ''' <summary>Value of chiave in [sezione] of the ini file (names compared ignoring case), or
    ''' predefinito. The callers' last argument (always False) is accepted and not used.</summary>
    Public Function IniRead(file As String, sezione As String, chiave As String, predefinito As String, opzione As Boolean) As String
        ' A missing file gives the default without creating anything; only IniWrite creates files.
        If Not FileExist(file) Then Return predefinito
        Dim righe = IO.File.ReadAllLines(file)
        Dim i = rigaini(righe, sezione, chiave).Item1
        ' The value is everything after the first "=", trimmed. For example, "porta = 80=1" gives
        ' "80=1", and a key with nothing after "=" gives "".
        Return If(i >= 0, righe(i).Substring(righe(i).IndexOf("=") + 1).Trim, predefinito)
    End Function

    ''' <summary>Writes chiave=valore in [sezione] of the ini file, creating the file, section or key
    ''' as needed. The last argument is accepted and not used, as in IniRead.</summary>
    Public Sub IniWrite(file As String, sezione As String, chiave As String, valore As String, opzione As Boolean)
        ' The whole file is read into memory and rewritten in full, so the order of other lines
        ' and their comments is kept.
        Dim righe As New List(Of String)
        If FileExist(file) Then righe.AddRange(IO.File.ReadAllLines(file))
        Dim pos = rigaini(righe.ToArray, sezione, chiave)
        If pos.Item1 >= 0 Then
            ' An existing key is replaced in place with no spaces around "=", whatever its
            ' original spacing or the case of its name.
            righe(pos.Item1) = chiave & "=" & valore
        ElseIf pos.Item2 >= 0 Then
            ' The section exists but not the key. The new line goes right after the section's last
            ' line. For example, with the header at index 2 and its last key at index 5, it is
            ' inserted at index 6.
            righe.Insert(pos.Item2 + 1, chiave & "=" & valore)
        Else
            ' Neither exists: the section and the key are appended at the end of the file.
            righe.Add("[" & sezione & "]")
            righe.Add(chiave & "=" & valore)
        End If
        IO.File.WriteAllLines(file, righe)
    End Sub

    ''' <summary>Index of the chiave line in [sezione] (-1 if absent) and of the section's last line
    ''' (-1 if the section is absent).</summary>
    Private Function rigaini(righe As String(), sezione As String, chiave As String) As Tuple(Of Integer, Integer)
        ' Nothing until the first header, so lines before any section never match a named section.
        Dim corrente As String = Nothing
        Dim fine As Integer = -1
        For i = 0 To righe.Length - 1
            Dim l = righe(i).Trim
            ' A trimmed line in square brackets switches the current section. Its name is trimmed,
            ' so "[ Stampa ]" matches "Stampa".
            If l.StartsWith("[") AndAlso l.EndsWith("]") Then
                corrente = l.Substring(1, l.Length - 2).Trim
            ElseIf String.Equals(corrente, sezione, StringComparison.OrdinalIgnoreCase) Then
                ' Only a line with "=" whose trimmed left part equals chiave (ignoring case)
                ' matches. With duplicate keys, the first one in the section wins.
                If l.Contains("=") AndAlso String.Equals(l.Substring(0, l.IndexOf("=")).Trim, chiave, StringComparison.OrdinalIgnoreCase) Then Return Tuple.Create(i, fine)
            End If
            ' Runs for the header line too, so an empty section reports its header as its last
            ' line and IniWrite inserts right below it. With repeated sections of the same name,
            ' the last one's end is kept.
            If String.Equals(corrente, sezione, StringComparison.OrdinalIgnoreCase) Then fine = i
        Next
        ' Key not found. fine still tells IniWrite whether the section exists (-1 means it does
        ' not).
        Return Tuple.Create(-1, fine)
    End Function

#End Region

End Module
