' Draws each printed page of the selected document for the PrintPage event. The text selected in
' EleDocumenti is compared against a set of fixed document titles, and each match calls a renderer
' with the page arguments and the calling form formCallante. The renderer's returned value is
' assigned back to e. For the medical certificate, the wording is first assembled from the calling
' form's fields. Two documents need more than one page, and they use the NUMEROPAGINA counter,
' which keeps its value between PrintPage events, to pick the renderer for the current page.
Partial Public Class Stampe
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Page index for multi-page documents. It starts at 0 and is only ever incremented in this
	''' handler, so its value carries over from one PrintPage call to the next.
	''' </summary>
	Private NUMEROPAGINA As Integer

	''' <summary>
	''' e is passed ByVal, so assigning a renderer's result to e changes only the local variable.
	''' Settings such as HasMorePages reach the printing system only if they are made on the object
	''' that was passed in.
	''' </summary>
	Private Sub DocumentoDaStampare_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
		' If a statement fails, execution continues with the following statement, so the remaining
		' title comparisons still run.
		On Error Resume Next
		' The tests are independent Ifs, not ElseIf, so every comparison runs on every page. Each
		' one is an exact, case-sensitive match with the list text, including its punctuation and
		' double spaces.
		If EleDocumenti.SelectedItem.ToString = "CERTIFICATO ANAMNESTICO NUOVO CONSEGUIMENTO" Then
			e = anamnesticonuovo(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "LIBERATORIA ESAME DI GUIDA" Then
			e = responsabilitaesame(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "PERMESSO PROVVISORIO QUALIFICAZIONE CQC" Then
			e = provvcqc(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "AUTODICHIARAZIONE SANITARIA COVID-19" Then
			e = covid(e, formCallante, "SANITA")
		End If
		If EleDocumenti.SelectedItem.ToString = "AUTODICHIARAZIONE COVID-19 (GENERICA)" Then
			e = covid(e, formCallante, "")

		End If
		If EleDocumenti.SelectedItem.ToString = "CERTIFICATO ANAMNESTICO PER DUPLICATI PATENTE" Then
			e = anamnesticoduplicato(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "CERTIFICATO ANAMNESTICO PER CONFERMA VALIDITA'" Then
			e = anamnesticorinnovonew(e, formCallante)
			' Returns straight after this renderer, so none of the later comparisons run.
			Exit Sub
		End If
		If EleDocumenti.SelectedItem.ToString = "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE" Then
			' The registration type text is searched for keywords below, and that search decides
			' which variant of the certificate wording is used.
			Dim formCall As String = formCallante.tipoiscr.text
			' Each piece defaults to a single space, so any piece that no branch sets prints as
			' blank.
			Dim va1 As String = " "
			Dim va2 As String = " "
			Dim va3 As String = " "
			Dim va4 As String = " "
			Dim va5 As String = " "
			' The form name is upper-cased first, so the match ignores case. Only a form named
			' ISCRESAME gets the first-issue wording.
			If formCallante.name.ToString.ToUpper = "ISCRESAME" Then
				va1 = "il CONSEGUIMENTO"
				' The reference to the anamnestic certificate, with its blanks for the doctor and
				' the date, is included only when nostamcurante is unchecked.
				If nostamcurante.Checked = False Then
					va2 = "Visto il certificato anamnestico redatto dal Dott. ________________________________________________ in data ____________ ai sensi del" & vbLf & "comma 3 art. 119 D.L.gs n. 285 del 20/04/1992 così come modificato dal D.L. 27/06/2003, n. 151 e da ultimo dalla " & _
							   "Legge 29/07/2010, n. 120."
				Else
					va2 = ""
				End If
				' InStr returns 0 when "K" is missing. For example, a selection "B" gives the
				' licence-category wording, while "KB" (position 1) gives the
				' professional-certificate wording.
				If InStr(formCallante.patrich.selecteditem, "K") = 0 Then
					va3 = "della patente di guida di categoria :"
				Else
					va3 = "del Certificato di  Abilitazione Professionale : "

				End If
				' The typed abirich text is used first. Only when it is empty does a "K" selection
				' supply va4; otherwise va4 keeps its single space.
				If formCallante.abirich.TEXT.trim <> "" Then

					va4 = formCallante.abirich.Text
				Else
					If InStr(formCallante.patrich.selecteditem, "K") <> 0 Then
						va4 = formCallante.patrich.selecteditem
					End If

				End If
			End If
			' Or works on the InStr integers. For example, 0 Or 5 Or 0 = 5, which is nonzero, so
			' the condition holds when any one keyword appears. These blocks run in order, so they
			' overwrite the ISCRESAME values of va1, va2 and va4 but leave va3 unchanged.
			If InStr(formCall, "DUPLICATO") Or InStr(formCall, "DETERIORAMENTO") Or InStr(formCall, "SMARRIMENTO") Then
				va1 = "il DUPLICATO"
				va2 = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & _
					"certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
				va4 = formCallante.abiposs.Text
				va5 = "della patente di guida con abilitazioni :"
			End If
			' When several keywords appear, the last matching block wins. For example, "DUPLICATO
			' MILITARE" ends up with the military-conversion values.
			If InStr(formCall, "RICLASSIFICAZIONE") Then
				va1 = "la RICLASSIFICAZIONE"
				va2 = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & _
					"certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
				va4 = formCallante.abiPoss.Text
				va5 = "della patente di guida alle abilitazioni :"


			End If
			If InStr(formCall, "MILITARE") Then
				va1 = "la CONVERS. MILITARE"
				va2 = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & _
					"certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
				va4 = formCallante.ABIRICH.Text
				va5 = "della patente di guida con abilitazioni :"
			End If
			If InStr(formCall, "ESTERA") Then
				va1 = "la CONVERS. ESTERA"
				va2 = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & _
					"certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
				va4 = formCallante.ABIRICH.Text
				va5 = "della patente di guida con abilitazioni :"
			End If
			' All five pieces are passed whether or not they were set. In the ISCRESAME-only path,
			' va5 is still a single space.
			e = certmedico(e, va1, va2, va3, va4, va5, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "PERMESSO PROVVISORIO DI GUIDA RINNOVO PATENTE" Then
			e = provvrinnovo(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "QUESTIONARIO SU SONNOLENZA DIURNA" Then
			e = sonnolenza(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "DATA E LUOGO DI NASCITA" Then
			e = DICHIARAZIONE(e, "dich", "nascita", formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "RESIDENZA" Then
			e = DICHIARAZIONE(e, "dich", "residenza", formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "CITTADINANZA" Then
			e = DICHIARAZIONE(e, "dich", "cittadinanza", formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "RESIDENZA E CITTADINANZA" Then
			e = DICHIARAZIONE(e, "dich", "residenzaecittadinanza", formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "RESIDENZA E CITTADINANZA PER MINORI" Then
			e = DICHIARAZIONE(e, "dich", "residenzaecittadinanzaminore", formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "POSSESSO E NUMERO DI CODICE FISCALE" Then
			e = DICHIARAZIONE(e, "dich", "codfisc", formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "ISCRITTI RESIDENTI FUORI PROVINCIA" Then
			e = DICHFUORIPROV(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "AUTENTICA FOTO  (PATENTE CQC)" Then
			e = DICHFOTOCQC(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "CORREZIONE DATI PATENTE (ALLINEAMENTO DATI RINNOVO)" Then
			e = DICHCORRDATIRINNOVO(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "POSSESSO PERMESSO DI SOGGIORNO" Then
			e = DICHsoggiorno(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "DICHIARAZIONE LIBERA" Then
			e = DICHlibera(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "ASSENZA DI PROVVEDIMENTI SU PATENTE (CONVERSIONE ESTERA)" Then
			e = DICHCONVESTERA(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "SCELTA TIPO PATENTE A - CAMBIO AUTOMATICO/MECCANICO" Then
			e = SCELTAPATA(e, formCallante)

		End If
		If EleDocumenti.SelectedItem.ToString = "RICHIESTA LINGUA E SUPPORTO AUDIO ESAMI QUIZ INFORMATIZZATO" Then
			' The first call draws the audio/language request and advances the counter. Each later
			' call draws the application form and returns.
			If NUMEROPAGINA = 0 Then
				e = audiolingua(e, formCallante)
				NUMEROPAGINA += 1
			Else
				e = istalingua(e, formCallante)
				Exit Sub
			End If
		End If
		If EleDocumenti.SelectedItem.ToString = "PERMESSO PROVVISORIO DI GUIDA ATTESA VISITA COMM. MEDICA" Then
			e = permguicomm(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "RICHIESTA PER SOTTOPORSI A REVISIONE PATENTE" Then
			e = istarevisione(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "DOMANDA PER INFORMAZIONI/VARIAZIONI PRATICHE" Then
			e = richvariazioni(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "MODULI E ISTANZA PER GUIDA ACCOMPAGNATA" Then
			' Page 0 draws the request and page 1 the designation. Every call after that draws the
			' sworn statement, because the counter is no longer advanced once it passes 1.
			If NUMEROPAGINA = 0 Then
				e = richguiacc(e)
				NUMEROPAGINA += 1
			Else
				If NUMEROPAGINA = 1 Then
					e = designaguiacc(e)
					NUMEROPAGINA += 1
				Else
					e = notorioguiacc(e)
					Exit Sub
				End If
			End If
		End If
		If EleDocumenti.SelectedItem.ToString = "RICHIESTA PERMESSO INTERNAZIONE DI GUIDA" Then
			e = permessointernazionale(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)" Then
			' The current values of the mSup and mSin controls are passed in together with the
			' form.
			e = stampa90014028(e, formCallante, mSup.Value, mSin.Value)
		End If
		If EleDocumenti.SelectedItem.ToString = "BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)" Then
		End If
		If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO GUIDE CERTIFICATE" Then
			e = attestaguide(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO GUIDA ACCOMPAGNATA" Then
			e = attestaaccompagnata(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "ATTESTATO RECUPERO PUNTI" Then
			e = attestarecpunti(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO C.Q.C." Then
			' Besides the calling form, the CQC certificate receives staregcqc.
			e = attestaCQCNEW(e, formCallante, staregcqc)
		End If
		If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO PRIMO SOCCORSO" Then
			e = attestaprimosoccorso(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "TESSERA CODICE FISCALE" Then
			e = stampCFnorm(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "ACCETTAZIONE TARIFFARIO" Then
			e = stampadesione(e, formCallante)
		End If
		If EleDocumenti.SelectedItem.ToString = "CONTRATTO" Then
			' For forms named ISCRESAME or ISCRCORSO (compared upper-cased), the exam contract is
			' printed. Every other calling form gets the general contract.
			If formCallante.name.ToString.ToUpper = "ISCRESAME" Or formCallante.name.ToString.ToUpper = "ISCRCORSO" Then
				e = contrattoeprivacyesame(e, formCallante)
			Else
				e = contrattoeprivacyaltro(e, formCallante)
			End If

		End If
		If EleDocumenti.SelectedItem.ToString = "INFORMATIVA PRIVACY" Then
			e = informativa(e, formCallante)
		End If
	End Sub
End Class
