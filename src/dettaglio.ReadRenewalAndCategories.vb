' Loads a request XML from RichTextBox1 into this detail form, keeps the text summaries of licence
' categories in step with three groups of checkboxes, and hands the acquired data to another entry
' form. leggiRINNOVO copies "pren:" elements into controls and ticks category boxes. Each change
' of a ticked state raises one of the CheckedChanged handlers, which recolours the box and calls
' RIEMPICAMPI to rebuild the requested, held and to-remove lists. The category collections
' vmatrPatR, vmatrPatP, vmatrPatE, vmatrANN and vmatrPatPData are read with one shared index.
' btnProt_Click picks the target form from vAzione.Text, copies the values there and then disposes
' this form.
Imports System.Data.OleDb
Imports System.Xml
Imports System.Security.Cryptography.X509Certificates
Imports CIE.MRTD.SDK.CIE

Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    Private Sub leggiRINNOVO()
        ' Ripopola la Form delle Patrei con i dati relativi all'RR

        'dichiara e carica l'xml
        On Error Resume Next
        ' Error handling resumes at the next statement. If LoadXml fails, Xmla stays empty, every
        ' Count check below is zero and no field changes. A value that CDate cannot parse skips
        ' only that assignment.
        Dim Xmla As New Xml.XmlDocument()
        ' Tags are matched by their full qualified name, so the XML must use the prefix "pren"
        ' exactly. Each lookup searches the whole document at any depth and reads only the first
        ' match through Item(0).
        Xmla.LoadXml(RichTextBox1.Text)
        'groupbox principale
        groupRIN.Visible = True
        ' Both groups are made visible before any field is filled, so they appear even when the
        ' XML yields nothing.
        gMedico.Visible = True
        'protocollo
        If Xmla.GetElementsByTagName("pren:protocollo").Count > 0 Then protoco.Text = Xmla.GetElementsByTagName("pren:protocollo").Item(0).InnerText

        'Data Emissione 
        If Xmla.GetElementsByTagName("pren:dataInserimento").Count > 0 Then emissione.Text = Format(CDate(Xmla.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy")
        'Codice Operatore - Autoscuola
        If Xmla.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then autosc.Text = Xmla.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText

        'velocita'
        If Xmla.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Count > 0 Then TXTVELOCITA.Text = Xmla.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Item(0).InnerText

        'distanza
        If Xmla.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Count > 0 Then txtdistanza.Text = Xmla.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Item(0).InnerText

        'note prescrizioni 
        If Xmla.GetElementsByTagName("pren:notePrescrizioni").Count > 0 Then
            ' Like the other simple fields, notesani is written only when the tag exists.
            ' Otherwise it keeps whatever text it had before this call.
            notesani.Text = Xmla.GetElementsByTagName("pren:notePrescrizioni").Item(0).InnerText
        End If

        'i pagamenti
        If Xmla.GetElementsByTagName("pren:estremoDiPagamento").Count > 0 Then
            idpagamento.Text = Xmla.GetElementsByTagName("pren:estremoDiPagamento").Item(0).InnerText
        End If

        If Xmla.GetElementsByTagName("pren:StatoRichiestaRinnovo").Count > 0 Then
            ' The raw text is copied as is. btnProt_Click later uses it to select an item in the
            ' target form's status list, so it must match one of those items exactly.
            statorichiesta.Text = Xmla.GetElementsByTagName("pren:StatoRichiestaRinnovo").Item(0).InnerText
        End If

        'tipo richiesta
        TIPRICH.Text = "CONFERMA VALIDITA'"

        'Cognome
        If Xmla.GetElementsByTagName("pren:cognome").Count > 0 Then
            cog.Text = Xmla.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If

        'Nome
        If Xmla.GetElementsByTagName("pren:nome").Count > 0 Then
            Nom.Text = Xmla.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If

        'Cittadino Straniero (checkbox)
        If Xmla.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
            ' Only the presence of the element matters and its content is ignored. The box is
            ' never unchecked here, so a previous tick survives a document that lacks the tag.
            diacritico.Checked = True
        End If
        'Data di Nascita
        If Xmla.GetElementsByTagName("pren:dataNascita").Count > 0 Then
            datanasc.Text = Format(CDate(Xmla.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy")
        End If

        'Codice Fiscale
        If Xmla.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
            codfisc.Text = Xmla.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
        End If

        'Sesso
        If Xmla.GetElementsByTagName("pren:sesso").Count > 0 Then
            ' Only "M" and "F" are translated. Any other value leaves sesso unchanged.
            If Xmla.GetElementsByTagName("pren:sesso").Item(0).InnerText = "M" Then sesso.Text = "UOMO"
            If Xmla.GetElementsByTagName("pren:sesso").Item(0).InnerText = "F" Then sesso.Text = "DONNA"
        End If

        'Foto
        If Xmla.GetElementsByTagName("pren:foto").Count > 0 Then
            ' The element text is decoded from base64 into the picture by the module's
            ' base64toimg. A failure there is skipped like any other error in this method.
            foto.Image = Global.GarbeTo.modulo.base64toimg(Xmla.GetElementsByTagName("pren:foto").Item(0).InnerText)
        End If

        'Firma
        If Xmla.GetElementsByTagName("pren:firma").Count > 0 Then
            firma.Image = Global.GarbeTo.modulo.base64toimg(Xmla.GetElementsByTagName("pren:firma").Item(0).InnerText)
        End If
        'provncia Stato di Nascita
        If Xmla.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then
            provostato.Text = Xmla.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
        End If

        'comune di Nascita
        If Xmla.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
            ' The birth place is written twice on purpose. If localitaEsteraNascita also exists,
            ' the assignment below overwrites comuneNascita.
            Locn.Text = Xmla.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
        End If
        'comune di Nascita (1)   l'altro era devuto a un tentativo poi fallito su iscrizione
        If Xmla.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
            Locn.Text = Xmla.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
        End If

        'stato Estero di Nascita
        If Xmla.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
            ' Runs after provinciaNascita, so a foreign birth state replaces the province in
            ' provostato whenever both are present.
            provostato.Text = Xmla.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
        End If
        'Provincia Residenza
        If Xmla.GetElementsByTagName("pren:provinciaResidenza").Count > 0 Then
            provr.Text = Xmla.GetElementsByTagName("pren:provinciaResidenza").Item(0).InnerText
        End If

        'luogo Residenza
        If Xmla.GetElementsByTagName("pren:comuneResidenza").Count > 0 Then
            Locr.Text = Xmla.GetElementsByTagName("pren:comuneResidenza").Item(0).InnerText
        End If
        'toponimo
        If Xmla.GetElementsByTagName("pren:toponimoResidenza").Count > 0 Then
            Topr.Text = Xmla.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
        End If
        'indirizzo
        If Xmla.GetElementsByTagName("pren:indirizzoResidenza").Count > 0 Then
            Indr.Text = Xmla.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText
        End If
        'civico 
        If Xmla.GetElementsByTagName("pren:civicoResidenza").Count > 0 Then
            NCIVR.Text = Xmla.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
        End If
        'cap residenza
        If Xmla.GetElementsByTagName("pren:capResidenza").Count > 0 Then
            Capr.Text = Xmla.GetElementsByTagName("pren:capResidenza").Item(0).InnerText
        End If

        'spedizione
        'provincia
        If Xmla.GetElementsByTagName("pren:provincia").Count > 0 Then
            ' pren:provincia, pren:comune, pren:toponimo and the other address tags here are
            ' looked up across the whole document. Each takes the first element with that name in
            ' document order, whatever its parent, unlike the luogoVisita and datiRecapito loops,
            ' which read only their own children.
            provspedD.Text = Xmla.GetElementsByTagName("pren:provincia").Item(0).InnerText
        End If
        'COMUNE
        If Xmla.GetElementsByTagName("pren:comune").Count > 0 Then
            LocSpedD.Text = Xmla.GetElementsByTagName("pren:comune").Item(0).InnerText
        End If
        'TOPONIMO
        If Xmla.GetElementsByTagName("pren:toponimo").Count > 0 Then
            topospedD.Text = Xmla.GetElementsByTagName("pren:toponimo").Item(0).InnerText
        End If
        'indirizzo 
        If Xmla.GetElementsByTagName("pren:indirizzo").Count > 0 Then
            indispedD.Text = Xmla.GetElementsByTagName("pren:indirizzo").Item(0).InnerText
        End If
        'ncivico
        If Xmla.GetElementsByTagName("pren:civico").Count > 0 Then
            ncivspedD.Text = Xmla.GetElementsByTagName("pren:civico").Item(0).InnerText
        End If
        'cap
        If Xmla.GetElementsByTagName("pren:cap").Count > 0 Then
            capspedD.Text = Xmla.GetElementsByTagName("pren:cap").Item(0).InnerText
        End If

        'data Visita
        If Xmla.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then
            ' The date is parsed by CDate with the current culture and shown as dd/MM/yyyy.
            dataVisita.Text = Format(CDate(Xmla.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")
        End If
        'codice Iscrizione Albo Medici
        If Xmla.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Count > 0 Then
            codmed.Text = Xmla.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Item(0).InnerText
        End If
        'NUOVASCADENZA
        If Xmla.GetElementsByTagName("pren:nuovaDataScadenza").Count > 0 Then
            'se c'è la data discadenza è un rinnovo
            newscad.Text = Format(CDate(Xmla.GetElementsByTagName("pren:nuovaDataScadenza").Item(0).InnerText), "dd/MM/yyyy")
        End If
        'luogo Visita
        If Xmla.GetElementsByTagName("pren:luogoVisita").Count > 0 Then
            ' Walks only the direct children of the first luogoVisita. A later child with the same
            ' name overwrites the earlier value.
            For i = 0 To Xmla.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Count - 1
                If Xmla.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(i).Name = "pren:provincia" Then
                    provv.Text = Xmla.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(i).InnerText
                End If
                If Xmla.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(i).Name = "pren:comune" Then
                    locv.Text = Xmla.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(i).InnerText
                End If
            Next

        End If
        'prescrizioni Tecniche
        If Xmla.GetElementsByTagName("pren:PrescrizioniTecniche").Count > 0 Then
            ' Adds one list item per PrescrizioniTecniche element. The list is not cleared first,
            ' so calling this method again appends duplicates.
            For k = 0 To Xmla.GetElementsByTagName("pren:PrescrizioniTecniche").Count - 1
                presctecn.Items.Add(Xmla.GetElementsByTagName("pren:PrescrizioniTecniche").Item(k).InnerText)
            Next
        End If

        'attuale patente del soggetto
        If Xmla.GetElementsByTagName("pren:patente").Count > 0 Then

            NpatpossR.Text = Xmla.GetElementsByTagName("pren:patente").Item(0).InnerText

        End If

        'riporto la data di rilascio della patente 
        If Xmla.GetElementsByTagName("pren:dataRilascio").Count > 0 Then

            ' The empty check guards CDate. An empty dataRilascio leaves emissR untouched instead
            ' of reaching the error handler.
            If Xmla.GetElementsByTagName("pren:dataRilascio").Item(0).InnerText <> "" Then emissR.Text = Format(CDate(Xmla.GetElementsByTagName("pren:dataRilascio").Item(0).InnerText), "dd/MM/yyyy")
        End If
        'elenco categorie possedute
        If Xmla.GetElementsByTagName("pren:abilitazioniPossedute").Count > 0 Then
            Dim lista As String
            ' abilitazioniPossedute is a space-separated list. For "AM B", the split gives "AM"
            ' and "B", and each is compared with the part of every vmatrPatP name after its first
            ' three characters. Double spaces produce empty entries that match only a name of
            ' exactly three characters.
            lista = Xmla.GetElementsByTagName("pren:abilitazioniPossedute").Item(0).InnerText
            Dim elenco As String()
            elenco = Split(lista, " ")
            For i As Integer = 0 To (elenco.Count - 1)
                For x = 0 To vmatrPatP.Count - 1
                    If vmatrPatP(x).Name.Substring(3) = elenco(i).ToString Then
                        ' Setting Checked raises CheckedChanged when the value changes, so
                        ' RIEMPICAMPI reruns for every box ticked here.
                        vmatrPatP(x).Checked = True
                    End If

                Next
            Next
        End If

        'ora elenco categorie rischieste e cioè un pacchetto di dati
        If Xmla.GetElementsByTagName("pren:datiAbilitazione").Count > 0 Then
            Dim entry As XmlNode
            ' Every datiAbilitazione block is processed, not only the first, and blocks for the
            ' same category apply on top of one another.
            For Each entry In Xmla.GetElementsByTagName("pren:datiAbilitazione")
                For utile As Integer = 0 To entry.ChildNodes.Count - 1
                    If entry.ChildNodes.Item(utile).Name.StartsWith("pren:categoria") Then 'di pren:categoria ne prendo altri 2 caratteri
                        'DATI CATEGORIE
                        For i As Integer = 0 To vmatrPatR.Count - 1
                            ' Substring(14) removes "pren:categoria", which is 14 characters long.
                            ' Substring(3) removes the first three characters of the control name,
                            ' so "pren:categoriaD1E" matches a control named like "CBrD1E". The
                            ' index i found here is then reused for vmatrANN, vmatrPatP, vmatrPatE
                            ' and vmatrPatPData, so all of these collections must list categories
                            ' in the same order as vmatrPatR.
                            If vmatrPatR(i).Name.Substring(3) = entry.ChildNodes.Item(utile).Name.Substring(14) Then
                                For y As Integer = 0 To entry.ChildNodes.Item(utile).ChildNodes.Count - 1
                                    If entry.ChildNodes.Item(utile).ChildNodes.Item(y).Name = "pren:elencoAnnotazioni" Then
                                        'annotazioni
                                        If entry.ChildNodes.Item(utile).ChildNodes.Item(y).ChildNodes.Count > 0 Then
                                            'qui dentro le annotazioni
                                            For u As Integer = 0 To entry.ChildNodes.Item(utile).ChildNodes.Item(y).ChildNodes.Count - 1
                                                ' Each annotation goes into the first TextBox of
                                                ' that category whose trimmed text is empty. When
                                                ' all of them are filled, the annotation is dropped.
                                                For isel As Integer = 0 To vmatrANN(i).Count - 1
                                                    If CType(vmatrANN(i).Item(isel), TextBox).Text.Trim = "" Then
                                                        CType(vmatrANN(i).Item(isel), TextBox).Text = entry.ChildNodes.Item(utile).ChildNodes.Item(y).ChildNodes(u).InnerText
                                                        Exit For
                                                    End If
                                                Next

                                            Next
                                        End If


                                    ElseIf entry.ChildNodes.Item(utile).ChildNodes.Item(y).Name = "pren:indicatoreAbilitazione" Then

                                        'vedo se la categoria è richiesta o possedute
                                        If entry.ChildNodes.Item(utile).ChildNodes.Item(y).InnerText = "RICHIESTA" Then
                                            ' RICHIESTA ticks only the requested box, while
                                            ' POSSEDUTA ticks only the held box. Each other value
                                            ' leaves the boxes as they were.
                                            vmatrPatR(i).Checked = True
                                        End If
                                        If entry.ChildNodes.Item(utile).ChildNodes.Item(y).InnerText = "POSSEDUTA" Then
                                            vmatrPatP(i).Checked = True
                                        End If
                                        '####^^^^parte dove carico quella d eliminare
                                        If entry.ChildNodes.Item(utile).ChildNodes.Item(y).InnerText = "DA ELIMINARE" Then
                                            ' DA ELIMINARE ticks both the held and the to-remove
                                            ' boxes. RIEMPICAMPI then lists the category among the
                                            ' removals and leaves it out of the held list, because
                                            ' that list requires the to-remove box to be clear.
                                            vmatrPatP(i).Checked = True
                                            vmatrPatE(i).Checked = True
                                        End If

                                    ElseIf entry.ChildNodes.Item(utile).ChildNodes.Item(y).Name = "pren:dataAbilitazione" Then

                                        'data abilitazione
                                        CType(vmatrPatPData(i), TextBox).Text = Format(CDate(entry.ChildNodes.Item(utile).ChildNodes.Item(y).InnerText), "dd/MM/yyyy")

                                    End If
                                Next

                            End If
                            '####^^^^fine parte dove carico quella da eliminare   
                        Next


                    End If
                Next
            Next
        End If
        'vedo le anomalie 
        If Xmla.GetElementsByTagName("pren:anomalia").Count > 0 Then
            For i As Integer = 0 To Xmla.GetElementsByTagName("pren:anomalia").Count - 1
                anomalie.Items.Add(Xmla.GetElementsByTagName("pren:anomalia").Item(i).InnerText)
                ' The colour is set on every pass, so it turns LightSalmon as soon as one anomaly
                ' exists. It is never reset here.
                anomalie.BackColor = Color.LightSalmon
            Next

        End If

        'spedizione recapito della patente
        'dati recapito categoria rinnovo
        If Xmla.GetElementsByTagName("pren:datiRecapito").Count > 0 Then

            ' The delivery address for the renewal is read only from the children of the first
            ' datiRecapito, filling the *R fields. The *D fields above come from the document-wide
            ' lookups instead.
            For d = 0 To Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Count - 1
                If Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).Name = "pren:provincia" Then
                    provspedR.Text = Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).InnerText
                End If
                If Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).Name = "pren:comune" Then
                    LocspedR.Text = Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).InnerText
                End If
                If Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).Name = "pren:toponimo" Then
                    topospedR.Text = Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).InnerText
                End If
                If Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).Name = "pren:indirizzo" Then
                    indispedR.Text = Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).InnerText
                End If
                If Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).Name = "pren:civico" Then
                    ncivspedR.Text = Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).InnerText
                End If
                If Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).Name = "pren:cap" Then
                    capspedR.Text = Xmla.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(d).InnerText
                End If

            Next

        End If

    End Sub
    ''' <summary>
    ''' sender is an Object, so Checked and BackColor are resolved by late binding at run time. Only
    ''' the boxes named in the Handles clause trigger this handler.
    ''' </summary>
    Private Sub CBrAM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBrDE.CheckedChanged, CBrD1E.CheckedChanged, CBrBE.CheckedChanged, CBrCE.CheckedChanged, CBrC1E.CheckedChanged, CBrC1.CheckedChanged, CBrD.CheckedChanged, CBrD1.CheckedChanged, CBrC.CheckedChanged
        ' Lime marks a requested category, while an unticked box goes back to transparent.
        If sender.checked = True Then sender.backcolor = Color.Lime Else sender.backcolor = Color.Transparent
        RIEMPICAMPI()
    End Sub
    Private Sub CBpAM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBpDE.CheckedChanged, CBpD1E.CheckedChanged, CBpCE.CheckedChanged, CBpC.CheckedChanged, CBpC1E.CheckedChanged, CBpD1.CheckedChanged, CBpD.CheckedChanged, CBpC1.CheckedChanged
        ' DarkOliveGreen marks a held category.
        If sender.checked = True Then sender.backcolor = Color.DarkOliveGreen Else sender.backcolor = Color.Transparent
        RIEMPICAMPI()
    End Sub
    Private Sub CBeAM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBeDE.CheckedChanged, CBeD1E.CheckedChanged, CBeCE.CheckedChanged, CBeC1E.CheckedChanged, CBeBE.CheckedChanged, CBeC.CheckedChanged, CBeC1.CheckedChanged, CBeB.CheckedChanged, CBeB1.CheckedChanged, CBeD.CheckedChanged, CBeD1.CheckedChanged
        ' Red marks a category to remove. Each of the three handlers rebuilds all the summaries,
        ' not just its own.
        If sender.checked = True Then sender.backcolor = Color.Red Else sender.backcolor = Color.Transparent
        RIEMPICAMPI()
    End Sub

    ''' <summary>
    ''' Rebuilds three comma-separated category lists from the checkboxes on every call, copies them
    ''' to the summary fields on several tabs, and in exam mode picks one category for patrich. The
    ''' result depends only on the current ticked states, so the order of calls does not matter.
    ''' </summary>
    Private Sub RIEMPICAMPI()
        Dim Stringa As String
        ' The lists are cleared first because they are rebuilt from scratch. Without this, each
        ' checkbox change would append to the previous text.
        tPatrich.Text = ""
        tPatPoss.Text = ""
        tPatEli.Text = ""
        Stringa = ""
        ' A single index walks vmatrPatR, vmatrPatP and vmatrPatE together, so the three
        ' collections must have the same length and order.
        For LKDA = 0 To vmatrPatR.Count - 1
            If vmatrPatR(LKDA).Checked = True Then
                If Trim(tPatrich.Text) = "" Then
                    ' Requested codes are padded to three characters, for example "C" becomes "C
                    ' ", so that the exam search below can tell "C  " apart from "C1 " or "CE ".
                    tPatrich.Text = vmatrPatR(LKDA).Name.Substring(3).PadRight(3, " ")
                Else
                    tPatrich.Text = tPatrich.Text & "," & vmatrPatR(LKDA).Name.Substring(3).PadRight(3, " ")

                End If
            End If
            ' A category ticked both held and to-remove appears only in tPatEli.
            If vmatrPatP(LKDA).Checked = True And vmatrPatE(LKDA).Checked = False Then
                If Trim(tPatPoss.Text) = "" Then
                    tPatPoss.Text = vmatrPatP(LKDA).Name.Substring(3)
                Else
                    tPatPoss.Text = tPatPoss.Text & "," & vmatrPatP(LKDA).Name.Substring(3)
                End If
            End If
            If vmatrPatE(LKDA).Checked = True Then
                If Trim(tPatEli.Text) = "" Then
                    tPatEli.Text = vmatrPatE(LKDA).Name.Substring(3)
                Else
                    tPatEli.Text = tPatEli.Text & "," & vmatrPatE(LKDA).Name.Substring(3)
                End If
            End If
        Next
        ' In exam mode, patrich takes one code by a fixed order of checks, starting with D, C, D1
        ' and C1. With C and D1 requested, Stringa is "C  D1 ". "D  " is not found in it, but "C
        ' " is, so patrich becomes "C ". When nothing matches, patrich keeps its previous text.
        If vAzione.Text = "ESAME" Then

            ' Removing the commas leaves the three-character padded codes side by side, so every
            ' InStr pattern still lines up with one code.
            Stringa = tPatrich.Text.Replace(",", "")
            If InStr(Stringa, "D  ") <> 0 Then
                patrich.Text = "D "
            ElseIf InStr(Stringa, "C  ") <> 0 Then
                patrich.Text = "C "
            ElseIf InStr(Stringa, "D1 ") <> 0 Then
                patrich.Text = "D1"
            ElseIf InStr(Stringa, "C1 ") <> 0 Then
                patrich.Text = "C1"
            ElseIf InStr(Stringa, "B  ") <> 0 Then
                patrich.Text = "B "
            ElseIf InStr(Stringa, "A  ") <> 0 Then
                patrich.Text = "A "
            ElseIf InStr(Stringa, "A2 ") <> 0 Then
                patrich.Text = "A2"
            ElseIf InStr(Stringa, "A1 ") <> 0 Then
                patrich.Text = "A1"
            ElseIf InStr(Stringa, "AM ") <> 0 Then
                patrich.Text = "AM"
            ElseIf InStr(Stringa, "DE ") <> 0 Then
                patrich.Text = "DE"
            ElseIf InStr(Stringa, "CE ") <> 0 Then
                patrich.Text = "CE"
            ElseIf InStr(Stringa, "D1E") <> 0 Then
                patrich.Text = "D1E"
            ElseIf InStr(Stringa, "C1E") <> 0 Then
                patrich.Text = "C1E"
            ElseIf InStr(Stringa, "BE ") <> 0 Then
                patrich.Text = "BE"
            End If

        End If

        ' The same lists are copied to the summary fields on each tab, so every tab shows the same
        ' selection after any checkbox change.
        AbiRich.Text = tPatrich.Text
        AbiRichC.Text = tPatrich.Text
        AbiPoss.Text = tPatPoss.Text
        AbiPossC.Text = tPatPoss.Text
        AbiPossD.Text = tPatPoss.Text
        AbiPossR.Text = tPatPoss.Text
        AbiEliD.Text = tPatEli.Text
        AbiElimC.Text = tPatEli.Text
    End Sub

    Private Sub BtmAbiliI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmAbiliI.Click, BtmAbiliC.Click, BtmAbiliD.Click, BtmAbiliR.Click
        ' Base is disabled while the categories panel is in front, which keeps the main form from
        ' being edited at the same time. Button5 restores it.
        Base.Enabled = False
        GAbilitazioni.BringToFront()
        GAbilitazioni.Visible = True
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Hides the categories panel and gives input back to Base, reversing BtmAbiliI_Click.
        GAbilitazioni.Visible = False
        Base.Enabled = True
    End Sub
    'quando aprendla maschera è compilato solo il protocollo
    Private Sub btnProt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProt.Click
        ' A livcooper value of 1 blocks the transfer before any other form is touched.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per acquisire i dati della richiesta.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Each mode copies into a different form, chosen by vAzione.Text. A value other than
        ' RINNOVO, ESAME or CERTIFICATO copies nothing, but this form is still disposed.
        If vAzione.Text = "RINNOVO" Then
            iscrRinnovo.propat.Text = Me.protoco.Text
            iscrRinnovo.datpatins.MyDate.Text = emissione.Text
            iscrRinnovo.statorichiesta.SelectedItem = statorichiesta.Text
            iscrRinnovo.idpagass.Text = idpagamento.Text
            etichette("CV")

        End If
        'se richiesta di esame
        If vAzione.Text = "ESAME" Then
            ' The exam expiry is computed from the issue date field of iscrEsame. If emissione is
            ' empty, the date already in that field is used, and it must be one that CDate can
            ' parse.
            iscrEsame.PROTOCO.Text = Me.protoco.Text
            If emissione.Text <> "" Then iscrEsame.datemi.MyDate.Text = emissione.Text
            Dim scade As Date = calcscadprot(iscrEsame.datemi.MyDate.Text)
            ' Assigning a Date to Text converts it with the current culture's date format, unlike
            ' dateefogliorosa, which formats as dd/MM/yyyy.
            iscrEsame.scadins.MyDate.Text = scade
            iscrEsame.statorichiestacod.SelectedItem = statorichiesta.Text
            If idpagamento.Text.Trim <> "" Then
                iscrEsame.idpagass.Text = idpagamento.Text
            End If
            etichette("RE")

        End If
        If vAzione.Text = "CERTIFICATO" Then
            iscrCerMed.propat.Text = Me.protoco.Text
        End If

        ' The form is disposed only after the copy, so its controls are still valid while their
        ' values are read above.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Expiry of an exam request: the theory exam must be taken within six months of the date the
    ''' request was protocolled.
    ''' </summary>
    Private Function calcscadprot(dataprot As String) As Date
        ' AddMonths clamps to the end of the target month. For example, a request protocolled on
        ' 31 August expires on the last day of February.
        Return CDate(dataprot).AddMonths(6)
    End Function

    ''' <summary>
    ''' Dates of the exam request in iscrEsame. "NUOVO" (request just acquired): issue date and
    ''' request expiry set, no learner's permit (foglio rosa) yet. Any other stage: the permit is
    ''' issued on that date and lasts twelve months.
    ''' </summary>
    Private Sub dateefogliorosa(fase As String, data As String)
        ' The mode string is compared exactly, so only "NUOVO" in upper case takes the first
        ' branch.
        If fase = "NUOVO" Then
            iscrEsame.datemi.MyDate.Text = Format(CDate(data), "dd/MM/yyyy")
            iscrEsame.scadins.MyDate.Text = Format(calcscadprot(data), "dd/MM/yyyy")
            ' Writes spaces in place of the digits of the dd/MM/yyyy layout, leaving the permit
            ' issue and expiry fields blank.
            iscrEsame.emifr.MyDate.Text = "  /  /    "
            iscrEsame.scadfr.MyDate.Text = "  /  /    "
        Else
            iscrEsame.emifr.MyDate.Text = Format(CDate(data), "dd/MM/yyyy")
            ' Twelve months are added to the issue date, so a permit issued on 29 February expires
            ' on 28 February of the next year.
            iscrEsame.scadfr.MyDate.Text = Format(CDate(data).AddMonths(12), "dd/MM/yyyy")
        End If
    End Sub
End Class
