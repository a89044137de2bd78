' Fills the dettaglio form from an XML booking record held as text in RichTextBox1. leggiPATENTE
' parses the text and looks up pren:-prefixed elements by their qualified name. It copies their
' text into text boxes, labels, check boxes, list boxes and picture boxes, rewriting some codes (S
' as SI or NO, M or F as UOMO or DONNA, tipoCQC as M, P or M+P) and reformatting dates as
' dd/MM/yyyy. Most values come from the first match anywhere in the document, while course,
' abilitazione and recapito data are read from the children of specific parent elements, and
' primoFuoriCorso supplies the address lookups that must skip course data. Controls whose element
' is absent keep their current content, except the SI/NO fields, which fall back to NO.
Imports System.Xml

Partial Public Class dettaglio
    Inherits Form

    ''' <summary>
    ''' Expects RichTextBox1 to hold the record and the form's vmatrPatR, vmatrPatP, vmatrPatE,
    ''' vmatrPatPData and vmatrANN collections to be populated before the call. Statements that
    ''' fail, for example on a missing collection, are skipped rather than reported.
    ''' </summary>
    Private Sub leggiPATENTE()

        ' Any runtime error skips to the next statement, so one bad field cannot stop the rest
        ' from loading. That field just stays unchanged. This covers a date CDate cannot parse
        ' under the current culture.
        On Error Resume Next

        Dim doc As New XmlDocument
        ' If LoadXml throws on malformed text, execution resumes with the still-empty document.
        ' Every lookup below then finds nothing, and only the NO defaults and the visibility
        ' changes take effect.
        doc.LoadXml(RichTextBox1.Text)

        ' Both groups are shown whatever the record contains, before any value is read.
        GroupDup.Visible = True
        gMedico.Visible = True
        ' GetElementsByTagName compares the qualified name, so elements need the literal pren
        ' prefix. Only the first pren:datiCorso is used, and only its direct children are
        ' examined.
        If doc.GetElementsByTagName("pren:datiCorso").Count > 0 Then
            For c As Integer = 0 To doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes.Count - 1
                ' Children with other names are ignored. If a name repeats, the later child's text
                ' overwrites the earlier one, because every child is visited in order.
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:provincia" Then corsprovdup.Text = doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:autoscuola" Then corsautdup.Text = doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText
                ' The text is parsed to a date and written back with a two-digit day and month and
                ' a four-digit year, whatever layout the XML used.
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:dataFineCorso" Then corsfinedup.Text = Format(CDate(doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText), "dd/MM/yyyy")
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:dataComunicazioneCorso" Then corsdcomdup.Text = Format(CDate(doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText), "dd/MM/yyyy")
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:dataInizioCorso" Then corsinidup.Text = Format(CDate(doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText), "dd/MM/yyyy")
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:tipoCorso" Then corstipodup.Text = doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:tipoModulo" Then corsmoddup.Text = doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText
                If doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).Name = "pren:nuovoDecreto" Then corsndecdup.Text = doc.GetElementsByTagName("pren:datiCorso").Item(0).ChildNodes(c).InnerText
            Next
        End If
        If doc.GetElementsByTagName("pren:tipoCQC").Count > 0 Then
            ' Only these three values are mapped; any other tipoCQC text leaves the field as it
            ' was.
            If doc.GetElementsByTagName("pren:tipoCQC").Item(0).InnerText = "MERCI" Then corscqcdup.Text = "M"
            If doc.GetElementsByTagName("pren:tipoCQC").Item(0).InnerText = "PERSONE" Then corscqcdup.Text = "P"
            If doc.GetElementsByTagName("pren:tipoCQC").Item(0).InnerText = "MERCI_E_PERSONE" Then corscqcdup.Text = "M+P"
        End If
        If doc.GetElementsByTagName("pren:protocolloCertificatoMedico").Count > 0 Then
            protmedico.Text = doc.GetElementsByTagName("pren:protocolloCertificatoMedico").Item(0).InnerText
        End If
        If doc.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Count > 0 Then
            TXTVELOCITA.Text = doc.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Item(0).InnerText
        End If
        If doc.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Count > 0 Then
            txtdistanza.Text = doc.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Item(0).InnerText
        End If
        If doc.GetElementsByTagName("pren:notePrescrizioni").Count > 0 Then
            notesani.Text = doc.GetElementsByTagName("pren:notePrescrizioni").Item(0).InnerText
        End If

        ' Only the exact text S yields SI. Any other text, and a missing element, both give NO, so
        ' this field is always overwritten.
        If doc.GetElementsByTagName("pren:riclassificazioneVolontaria").Count > 0 Then
            If doc.GetElementsByTagName("pren:riclassificazioneVolontaria").Item(0).InnerText = "S" Then
                txtricvol.Text = "SI"
            Else
                txtricvol.Text = "NO"
            End If
        Else
            txtricvol.Text = "NO"
        End If

        If doc.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Count > 0 Then
            ' An empty note does not overwrite text already in the box.
            If doc.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Item(0).InnerText <> "" Then
                noteRich.Text = doc.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Item(0).InnerText
            End If
        End If

        If doc.GetElementsByTagName("pren:abilDaEliminareAM").Count > 0 Then
            ' These check boxes are only ever set, never cleared. A box left checked from earlier
            ' content stays checked when the record says otherwise.
            If doc.GetElementsByTagName("pren:abilDaEliminareAM").Item(0).InnerText = "S" Then
                cbElimAM.Checked = True
            End If
        End If

        If doc.GetElementsByTagName("pren:abilDaEliminareA").Count > 0 Then
            If doc.GetElementsByTagName("pren:abilDaEliminareA").Item(0).InnerText = "S" Then
                cbElimA.Checked = True
            End If
        End If

        If doc.GetElementsByTagName("pren:tempoEstesoProvaTeoria").Count > 0 Then
            If doc.GetElementsByTagName("pren:tempoEstesoProvaTeoria").Item(0).InnerText = "S" Then
                txtExtraT.Text = "SI"
            Else
                txtExtraT.Text = "NO"
            End If
        Else
            txtExtraT.Text = "NO"
        End If

        If doc.GetElementsByTagName("pren:svolteProveTempiDiReazione").Count > 0 Then
            If doc.GetElementsByTagName("pren:svolteProveTempiDiReazione").Item(0).InnerText = "S" Then
                txtreaz.Text = "SI"
            Else
                txtreaz.Text = "NO"
            End If
        Else
            txtreaz.Text = "NO"
        End If

        If doc.GetElementsByTagName("pren:obbligoEsperimentoGuida").Count > 0 Then
            If doc.GetElementsByTagName("pren:obbligoEsperimentoGuida").Item(0).InnerText = "S" Then
                txtObbGui.Text = "SI"
            Else
                txtObbGui.Text = "NO"
            End If
        Else
            txtObbGui.Text = "NO"
        End If

        ' This is an exact-name match, so children such as pren:categoriaB, which the abilitazione
        ' loop reads, are not picked up here.
        If doc.GetElementsByTagName("pren:categoria").Count > 0 Then
            txtabcm.Text = doc.GetElementsByTagName("pren:categoria").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:ufficioOperativo").Count > 0 Then
            mctc.Text = doc.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then
            protoco.Text = doc.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:dataInserimento").Count > 0 Then
            emissione.Text = Format(CDate(doc.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy")
        End If

        If doc.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then
            autosc.Text = doc.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
            pagamento.Text = doc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
            idpagamento.Text = doc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:statoPrenotazione").Count > 0 Then
            statorichiesta.Text = doc.GetElementsByTagName("pren:statoPrenotazione").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:motivoRichiesta").Count > 0 Then
            TIPRICH.Text = doc.GetElementsByTagName("pren:motivoRichiesta").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:dataPresentazione").Count > 0 Then
            presentazione.Text = Format(CDate(doc.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy")
        End If

        If doc.GetElementsByTagName("pren:dataVariazioneStato").Count > 0 Then
            variazione.Text = Format(CDate(doc.GetElementsByTagName("pren:dataVariazioneStato").Item(0).InnerText), "dd/MM/yyyy")
        End If

        If doc.GetElementsByTagName("pren:dataApprovazione").Count > 0 Then
            approvazione.Text = Format(CDate(doc.GetElementsByTagName("pren:dataApprovazione").Item(0).InnerText), "dd/MM/yyyy")
        End If

        ' Depends on TIPRICH having been filled from pren:motivoRichiesta just above, so these
        ' rewrites must stay after that lookup.
        If TIPRICH.Text.Trim = "RICLASSIFICAZIONE" Then
            Label79.Text = "ABILITAZIONI DA TENERE"
        End If

        If TIPRICH.Text.Trim = "RINNOVO_PATENTE_CQC" Then
            TIPRICH.Text = "RINNOVO PATENTE E CQC"
        End If

        ' The original reason is kept in vAzione before TIPRICH is replaced by CONVERSIONE,
        ' because the panel choice further down tests vAzione, not TIPRICH. If neither value
        ' matches, vAzione keeps whatever text it held before the call.
        If TIPRICH.Text = "ESTERA" Or TIPRICH.Text = "MILITARE" Then
            vAzione.Text = TIPRICH.Text
            TIPRICH.Text = "CONVERSIONE"
        End If

        If doc.GetElementsByTagName("pren:cognome").Count > 0 Then
            cog.Text = doc.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:nome").Count > 0 Then
            Nom.Text = doc.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If

        ' Only the element's presence matters; its content is not read.
        If doc.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
            diacritico.Checked = True
        End If

        If doc.GetElementsByTagName("pren:dataNascita").Count > 0 Then
            datanasc.Text = Format(CDate(doc.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy")
        End If

        If doc.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
            codfisc.Text = doc.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:sesso").Count > 0 Then
            If doc.GetElementsByTagName("pren:sesso").Item(0).InnerText = "M" Then sesso.Text = "UOMO"
            If doc.GetElementsByTagName("pren:sesso").Item(0).InnerText = "F" Then sesso.Text = "DONNA"
        End If

        If doc.GetElementsByTagName("pren:foto").Count > 0 Then
            ' Decoding is delegated to base64toimg. If it raises, the picture box keeps its
            ' previous image and loading continues.
            foto.Image = base64toimg(doc.GetElementsByTagName("pren:foto").Item(0).InnerText)
        End If

        If doc.GetElementsByTagName("pren:firma").Count > 0 Then
            firma.Image = base64toimg(doc.GetElementsByTagName("pren:firma").Item(0).InnerText)
        End If

        ' The birth province is written first so that pren:statoEsteroNascita, read later,
        ' overrides it when present. pren:localitaEsteraNascita overrides pren:comuneNascita in
        ' the same way.
        If doc.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then
            provostato.Text = doc.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
            Locn.Text = doc.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
        End If
        If doc.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
            Locn.Text = doc.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
            provostato.Text = doc.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:provinciaResidenza").Count > 0 Then
            provr.Text = doc.GetElementsByTagName("pren:provinciaResidenza").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:comuneResidenza").Count > 0 Then
            Locr.Text = doc.GetElementsByTagName("pren:comuneResidenza").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:toponimoResidenza").Count > 0 Then
            Topr.Text = doc.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:indirizzoResidenza").Count > 0 Then
            Indr.Text = doc.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:civicoResidenza").Count > 0 Then
            NCIVR.Text = doc.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:capResidenza").Count > 0 Then
            Capr.Text = doc.GetElementsByTagName("pren:capResidenza").Item(0).InnerText
        End If

        ' This searches the whole document, not one parent, and takes the first pren:provincia in
        ' document order that is not a child of pren:datiCorso. The same applies to
        ' pren:comune, pren:toponimo, pren:indirizzo, pren:civico and pren:cap below.
        If primoFuoriCorso(doc, "pren:provincia") IsNot Nothing Then
            ' primoFuoriCorso is evaluated twice per field, once to test and once to read. Because
            ' only a pren:datiCorso parent is excluded, the first match can come from inside
            ' pren:datiRecapito, which is also read separately into the R fields at the end.
            provspedD.Text = primoFuoriCorso(doc, "pren:provincia").InnerText
        End If

        If primoFuoriCorso(doc, "pren:comune") IsNot Nothing Then
            LocSpedD.Text = primoFuoriCorso(doc, "pren:comune").InnerText
        End If

        If primoFuoriCorso(doc, "pren:toponimo") IsNot Nothing Then
            topospedD.Text = primoFuoriCorso(doc, "pren:toponimo").InnerText
        End If

        If primoFuoriCorso(doc, "pren:indirizzo") IsNot Nothing Then
            indispedD.Text = primoFuoriCorso(doc, "pren:indirizzo").InnerText
        End If

        If primoFuoriCorso(doc, "pren:civico") IsNot Nothing Then
            ncivspedD.Text = primoFuoriCorso(doc, "pren:civico").InnerText
        End If

        If primoFuoriCorso(doc, "pren:cap") IsNot Nothing Then
            capspedD.Text = primoFuoriCorso(doc, "pren:cap").InnerText
        End If

        If doc.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then
            dataVisita.Text = Format(CDate(doc.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")
        End If

        If doc.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Count > 0 Then
            codmed.Text = doc.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:PrescrizioniTecniche").Count > 0 Then
            ' Every pren:PrescrizioniTecniche in the document is added in document order. The list
            ' is not emptied first, so items already in it stay.
            For c As Integer = 0 To doc.GetElementsByTagName("pren:PrescrizioniTecniche").Count - 1
                presctecn.Items.Add(doc.GetElementsByTagName("pren:PrescrizioniTecniche").Item(c).InnerText)
            Next
        End If

        If doc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then
            npatpossD.Text = doc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText
        End If

        If doc.GetElementsByTagName("pren:cqcPosseduta").Count > 0 Then
            ' ncqccardC is filled here whether or not the conversion branch below runs.
            ncqccardC.Text = doc.GetElementsByTagName("pren:cqcPosseduta").Item(0).InnerText
        End If

        ' ESTERA or MILITARE, saved in vAzione above, reveals the conversion panel and fills its
        ' extra fields. Any other value reveals pandup instead. Neither panel is hidden here, so a
        ' panel made visible by an earlier call stays visible.
        If vAzione.Text = "ESTERA" Or vAzione.Text = "MILITARE" Then
            panconv.Visible = True
            If doc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then
                NpatpossC.Text = doc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText
            End If

            If doc.GetElementsByTagName("pren:cqcPosseduta").Count > 0 Then
                ncqccardC.Text = doc.GetElementsByTagName("pren:cqcPosseduta").Item(0).InnerText
            End If

            If doc.GetElementsByTagName("pren:patenteEstera").Count > 0 Then
                NpatEstC.Text = doc.GetElementsByTagName("pren:patenteEstera").Item(0).InnerText
            End If

            If doc.GetElementsByTagName("pren:statoEsteroRilascio").Count > 0 Then
                staest.Text = doc.GetElementsByTagName("pren:statoEsteroRilascio").Item(0).InnerText
            End If

            If doc.GetElementsByTagName("pren:dataScadenzaPatDaConvertire").Count > 0 Then
                scadpatest.Text = Format(CDate(doc.GetElementsByTagName("pren:dataScadenzaPatDaConvertire").Item(0).InnerText), "dd/MM/yyyy")
            End If
        Else
            pandup.Visible = True
        End If

        ' Each pren:datiAbilitazione element is processed in turn, so a category found in a later
        ' element can overwrite dates set by an earlier one.
        If doc.GetElementsByTagName("pren:datiAbilitazione").Count > 0 Then
            For Each node As XmlNode In doc.GetElementsByTagName("pren:datiAbilitazione")
                For k As Integer = 0 To node.ChildNodes.Count - 1
                    ' The ordinal prefix test selects children named pren:categoria followed by a
                    ' category suffix.
                    If node.ChildNodes.Item(k).Name.StartsWith("pren:categoria", StringComparison.Ordinal) Then
                        For j As Integer = 0 To vmatrPatR.Count - 1
                            ' The prefix pren:categoria is 14 characters long, so Substring(14) of
                            ' pren:categoriaAM gives AM. That suffix is compared with each
                            ' vmatrPatR control's Name after its first three characters. The
                            ' matching index j then selects the same category in vmatrPatP,
                            ' vmatrPatE, vmatrPatPData and vmatrANN.
                            If vmatrPatR(j).Name.Substring(3) = node.ChildNodes.Item(k).Name.Substring(14) Then
                                For q As Integer = 0 To node.ChildNodes.Item(k).ChildNodes.Count - 1
                                    If node.ChildNodes.Item(k).ChildNodes.Item(q).Name = "pren:elencoAnnotazioni" Then
                                        If node.ChildNodes.Item(k).ChildNodes.Item(q).ChildNodes.Count > 0 Then
                                            For w As Integer = 0 To node.ChildNodes.Item(k).ChildNodes.Item(q).ChildNodes.Count - 1
                                                ' Each annotation goes into the first empty text box
                                                ' of row j, so annotations fill the boxes left to
                                                ' right. Once every box in the row has text, further
                                                ' annotations are dropped without notice.
                                                For e As Integer = 0 To vmatrANN(j).Count - 1
                                                    If CType(vmatrANN(j)(e), TextBox).Text.Trim = "" Then
                                                        CType(vmatrANN(j)(e), TextBox).Text = node.ChildNodes.Item(k).ChildNodes.Item(q).ChildNodes(w).InnerText
                                                        Exit For
                                                    End If
                                                Next
                                            Next
                                        End If
                                    Else
                                        If node.ChildNodes.Item(k).ChildNodes.Item(q).Name = "pren:indicatoreAbilitazione" Then
                                            ' RICHIESTA checks the requested box and POSSEDUTA the
                                            ' held box. DA ELIMINARE checks both the held box and
                                            ' the elimination box. Other values change nothing.
                                            If node.ChildNodes.Item(k).ChildNodes.Item(q).InnerText = "RICHIESTA" Then vmatrPatR(j).Checked = True
                                            If node.ChildNodes.Item(k).ChildNodes.Item(q).InnerText = "POSSEDUTA" Then vmatrPatP(j).Checked = True
                                            If node.ChildNodes.Item(k).ChildNodes.Item(q).InnerText = "DA ELIMINARE" Then
                                                vmatrPatP(j).Checked = True
                                                vmatrPatE(j).Checked = True
                                            End If
                                        End If
                                        If node.ChildNodes.Item(k).ChildNodes.Item(q).Name = "pren:dataAbilitazione" Then
                                            ' vmatrPatPData(j) is cast to TextBox and receives the
                                            ' date in dd/MM/yyyy form. If the cast or the parse
                                            ' fails, the box is left unchanged.
                                            CType(vmatrPatPData(j), TextBox).Text = Format(CDate(node.ChildNodes.Item(k).ChildNodes.Item(q).InnerText), "dd/MM/yyyy")
                                        End If
                                    End If
                                Next
                            End If
                        Next
                    End If
                Next
            Next
        End If

        ' Runs after the abilitazione loop. The same three source fields are mirrored into both
        ' the D-suffixed and C-suffixed fields, whichever panel was revealed above.
        abipossD.Text = tPatPoss.Text
        abieliD.Text = tPatEli.Text

        AbiPossC.Text = tPatPoss.Text
        AbiElimC.Text = tPatEli.Text
        AbiRichC.Text = tPatrich.Text

        If doc.GetElementsByTagName("pren:datiRecapito").Count > 0 Then
            ' Only the direct children of the first pren:datiRecapito are read. These element
            ' names also exist elsewhere and are resolved above by primoFuoriCorso into the D
            ' fields.
            For i As Integer = 0 To doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Count - 1
                If doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).Name = "pren:provincia" Then provspedR.Text = doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).InnerText
                If doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).Name = "pren:comune" Then LocSpedR.Text = doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).InnerText
                If doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).Name = "pren:toponimo" Then topoSpedR.Text = doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).InnerText
                If doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).Name = "pren:indirizzo" Then indiSpedR.Text = doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).InnerText
                If doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).Name = "pren:civico" Then ncivSpedR.Text = doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).InnerText
                If doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).Name = "pren:cap" Then CapSpedR.Text = doc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes(i).InnerText
            Next
        End If

        If doc.GetElementsByTagName("pren:anomalia").Count > 0 Then
            For i As Integer = 0 To doc.GetElementsByTagName("pren:anomalia").Count - 1
                ' Every pren:anomalia is appended, and the list turns light salmon once at least
                ' one is found. When there are none, the colour is left as it was rather than
                ' reset.
                anomalie.Items.Add(doc.GetElementsByTagName("pren:anomalia").Item(i).InnerText)
                anomalie.BackColor = Color.LightSalmon
            Next
        End If

    End Sub

    ''' <summary>
    ''' Walks every element with the given qualified name in document order and returns the first
    ''' one whose parent is missing or is not pren:datiCorso.
    ''' </summary>
    Private Function primoFuoriCorso(ByVal doc As XmlDocument, ByVal nome As String) As XmlNode
        For Each n As XmlNode In doc.GetElementsByTagName(nome)
            ' The parent is compared by qualified name, so a course element under a different
            ' prefix would not be excluded.
            If n.ParentNode Is Nothing OrElse n.ParentNode.Name <> "pren:datiCorso" Then Return n
        Next
        ' Returning Nothing makes the caller's test fail, so the target field keeps its current
        ' text.
        Return Nothing
    End Function
End Class
