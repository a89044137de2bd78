' Copies the data gathered on this form into the target enrolment form, formdaaprire, and into the
' sub-form that matches the request type (iscrRinnovo, iscrPATCQC, iscrdup or iscrEsame). associa
' first re-encodes the photo and the signature as JPEG files under fixed byte limits, loading them
' back with CaricaImmagine. It then fills the branch chosen by vAzione and TIPRICH, then the
' medical, payment, personal and licence-category fields, and ends with the exam-specific checks.
' GetEncoderInfo supplies the JPEG encoder for the first save of each image; later saves go
' through scansione.saveThumbnailJpeg.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.DateTime
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one pass from top to bottom with no return value. Source controls are read on this
    ''' form and written to formdaaprire and the sub-forms, so those forms must already exist and
    ''' hold the same lists the selections refer to. A SelectedItem whose text is not in the target
    ''' list leaves that list's selection unchanged.
    ''' </summary>
    Sub associa()
        ' Under On Error Resume Next, any statement that raises an error is skipped and the next
        ' one runs. A missing encoder, an index out of range or an unmatched lookup therefore does
        ' not stop the rest of the transfer.
        On Error Resume Next
        formdaaprire.Text = "Acquisizione Dati"
        ' Built once and reused for the first save of both the photo and the signature, always at
        ' quality 100, because the parameter object is never rebuilt when the local quality
        ' variable changes.
        Dim jgpgEncoder As System.Drawing.Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")
        Dim myEncoderParameters As New System.Drawing.Imaging.EncoderParameters(1)
        Dim quality As Int32 = 100
        Dim myEncoderParameter As New System.Drawing.Imaging.EncoderParameter(System.Drawing.Imaging.Encoder.Quality, CType((quality), Int64))
        myEncoderParameters.Param(0) = myEncoderParameter
        If foto.Image IsNot Nothing Then
            Dim imageFilename As String = CreateTemporaryFile("gec")
            ' The photo is stretched to exactly 400x480 pixels whatever its original aspect ratio,
            ' and tagged at 300 dpi. This fixed size is what saveThumbnailJpeg is asked for again
            ' in every later re-save.
            Dim outBmp As New Bitmap(400, 480)
            outBmp.SetResolution(300, 300)
            Dim g As Graphics = Graphics.FromImage(outBmp)
            g.DrawImage(foto.Image, 0, 0, 400, 480)
            g.Dispose()
            ' Drops the last four characters of the temporary name and appends .jpg, so a name
            ' ending in a dot and a three-letter extension keeps its stem and only changes
            ' extension. The shorter file is what is actually written and later loaded.
            imageFilename = Mid(imageFilename, 1, Len(imageFilename) - 4)
            imageFilename &= ".jpg"
            outBmp.Save(imageFilename, jgpgEncoder, myEncoderParameters)
            Dim img2 As New FileInfo(imageFilename)
            ' The photo file must stay under 34900 bytes. Each pass lowers the JPEG quality by 2
            ' and re-saves over the same file until it fits or quality reaches 0: a file at 100
            ' that is still too large is re-saved at 98, then 96, and so on.
            If img2.Length >= 34900 Then
                Do While quality > 0
                    Dim img3 As New FileInfo(imageFilename)
                    If img3.Length >= 34900 Then
                        quality = quality - 2
                        scansione.saveThumbnailJpeg(quality, outBmp, 400, 480, imageFilename)
                    Else
                        img3 = Nothing
                        Exit Do
                    End If
                Loop
            Else
                ' When the first save is already under the limit, the file is still rewritten once
                ' through saveThumbnailJpeg at quality 100. The last writer of the file is then
                ' always the same routine, in both branches.
                scansione.saveThumbnailJpeg(quality, outBmp, 400, 480, imageFilename)
            End If
            outBmp.Dispose()
            img2 = Nothing
            ' The target form gets the path of the file on disk, not the in-memory image. The
            ' image shown there is reloaded from that file, so it reflects the final compressed
            ' quality.
            formdaaprire.filefoto.Text = imageFilename
            formdaaprire.Label49.Visible = False
            formdaaprire.foto.Image = CaricaImmagine(imageFilename, False)
            formdaaprire.delfoto.Tag = "S"
        End If
        If firma.Image IsNot Nothing Then
            Dim imageFilename As String = CreateTemporaryFile("gec")
            ' The signature goes through the same compress-until-it-fits procedure as the photo,
            ' but at 360x72 pixels and with a smaller limit of 19900 bytes.
            Dim outBmp As New Bitmap(360, 72)
            outBmp.SetResolution(300, 300)
            Dim g As Graphics = Graphics.FromImage(outBmp)
            g.DrawImage(firma.Image, 0, 0, 360, 72)
            g.Dispose()
            imageFilename = Mid(imageFilename, 1, Len(imageFilename) - 4)
            imageFilename &= ".jpg"
            outBmp.Save(imageFilename, jgpgEncoder, myEncoderParameters)
            ' Reset to 100 because the photo loop may have left quality lowered. Without this the
            ' signature search would start from wherever the photo stopped, or skip the loop
            ' entirely if the photo reached 0.
            quality = 100
            Dim img2 As New FileInfo(imageFilename)
            ' Same stepping as the photo: a signature still at or over 19900 bytes is re-saved at
            ' 98, 96 and so on. The loop stops at the first size under the limit, or when quality
            ' reaches 0, whatever the size then.
            If img2.Length >= 19900 Then
                Do While quality > 0
                    Dim img3 As New FileInfo(imageFilename)
                    If img3.Length >= 19900 Then
                        quality = quality - 2
                        scansione.saveThumbnailJpeg(quality, outBmp, 360, 72, imageFilename)
                    Else
                        img3 = Nothing
                        Exit Do
                    End If
                Loop
            Else
                scansione.saveThumbnailJpeg(quality, outBmp, 360, 72, imageFilename)
            End If
            outBmp.Dispose()
            img2 = Nothing
            quality = 0
            formdaaprire.filefirma.Text = imageFilename
            formdaaprire.Label50.Visible = False
            formdaaprire.firma.Image = CaricaImmagine(imageFilename, False)
            formdaaprire.delfirma.Tag = "S"
        End If
        ' Copied on every path, before any request-type branch, so they are set even when vAzione
        ' matches none of the branches below.
        formdaaprire.codautos.SelectedItem = autosc.Text
        formdaaprire.prefprot.text = mctc.Text
        ' Only an exact match on RINNOVO takes this branch. The sub-form's registration type is
        ' forced to a fixed entry rather than read from this form.
        If vAzione.Text = "RINNOVO" Then
            iscrRinnovo.tipoiscr.SelectedItem = "CONFERMA VALIDITA'"
            iscrRinnovo.propat.Text = protoco.Text
            If emissione.Text <> "" Then iscrRinnovo.datpatins.MyDate.Text = emissione.Text
            iscrRinnovo.statorichiesta.SelectedItem = statorichiesta.Text
            iscrRinnovo.npatposs.Text = NpatpossR.Text
            If emissR.Text <> "" Then iscrRinnovo.emiss.MyDate.Text = emissR.Text
            ' Delivery-address fields are copied only when a delivery locality is present, and the
            ' sub-form's delivery checkbox is ticked to match.
            If LocSpedR.Text <> "" Then
                iscrRinnovo.spedpat3.Checked = True
                iscrRinnovo.LocSped.Text = LocSpedR.Text
                ' Dprovince maps a full province name (column provincia) to its code (column
                ' sigla). The first row whose name equals the source text selects that code; if no
                ' row matches, ProvSped keeps its previous selection.
                For i = 0 To frmmenu.Dprovince.RowCount - 1
                    If frmmenu.Dprovince.Item("provincia", i).Value.ToString = provspedR.Text Then
                        iscrRinnovo.ProvSped.SelectedItem = frmmenu.Dprovince.Item("sigla", i).Value.ToString
                        Exit For
                    End If
                Next
                iscrRinnovo.topoSped.Text = topoSpedR.Text
                iscrRinnovo.indiSped.Text = indiSpedR.Text
                iscrRinnovo.ncivSped.Text = ncivSpedR.Text
                iscrRinnovo.CapSped.Text = CapSpedR.Text
            End If
            If newscad.Text <> "" Then iscrRinnovo.newscad.MyDate.Text = newscad.Text
            If TXTVELOCITA.Text <> "" Then iscrRinnovo.txtvelocita.Text = TXTVELOCITA.Text
            If txtdistanza.Text <> "" Then iscrRinnovo.txtdistanza.Text = txtdistanza.Text
            If notesani.Text <> "" Then iscrRinnovo.noteSani.Text = notesani.Text
            If Locv.Text <> "" Then iscrRinnovo.Locv.Text = Locv.Text
            etichette("CV")
        End If
        '
        ' Modificato 30-08-2009
        ' Cambiamento della sezione relativa alla composizione del CQC
        ' - Tipo Iscrizione
        ' - Tipo CQC
        ' - Prot. Precedente
        ' - Prot. Rich. CQC
        ' - Num. Patente Possesso Non Definitivo
        ' - Num. Patente possesso
        ' - Num. CQC Card
        Dim ln As Integer
        ' InStr returns the 1-based position of the match, or 0 when absent. Any vAzione
        ' containing CQC anywhere enters this block, and the two checks below choose the
        ' registration type by the longer markers.
        ln = InStr(vAzione.Text, "CQC")
        If ln <> 0 Then
            If InStr(vAzione.Text, "CQCCARD") <> 0 Then iscrPATCQC.tipoiscr.SelectedItem = "CQC CARD - STRANIERI"
            If InStr(vAzione.Text, "PATENTECQC") <> 0 Then iscrPATCQC.tipoiscr.SelectedItem = "PATENTE CQC - ITALIANI"
            ' Lets queued window messages be processed after the registration type is chosen and
            ' before the dependent fields below are filled.
            Application.DoEvents()
            iscrPATCQC.statorichiesta.SelectedItem = statorichiesta.Text
            iscrPATCQC.motirich.SelectedItem = motirichcqc.Text
            iscrPATCQC.tipcqcrich.SelectedItem = tipocqc.Text
            iscrPATCQC.protprec.Text = protprecCQC.Text
            iscrPATCQC.protrichpat.Text = protrichpat.Text
            iscrPATCQC.npatposs.Text = npatpossCQC.Text
            iscrPATCQC.ncqccard.Text = cqccardposscqc.Text
            ' CORSO
            iscrPATCQC.propat.Text = protoco.Text
            If tipocorso.Text <> "" Then iscrPATCQC.tipcorso.SelectedItem = tipocorso.Text
            If finecorso.Text <> "" Then iscrPATCQC.datfincorso.MyDate.Text = finecorso.Text
            If DCOMUN.Text <> "" Then iscrPATCQC.dComun.MyDate.Text = DCOMUN.Text
            If DINIZ.Text <> "" Then iscrPATCQC.dInizio.MyDate.Text = DINIZ.Text
            If MODULO.Text <> "" Then iscrPATCQC.cbModulo.SelectedItem = MODULO.Text
            If DECRETO.Text <> "" Then iscrPATCQC.cbdecreto.SelectedItem = DECRETO.Text

            iscrPATCQC.autcorso.Text = autcorso.Text
            iscrPATCQC.provcorso.SelectedItem = provcorso.Text
            ' CQC ESTERA
            iscrPATCQC.cqcEstera.Text = cqcEstera.Text
            iscrPATCQC.tipCQCestera.SelectedItem = tipocqcestera.Text
            iscrPATCQC.staestCQC.SelectedItem = statoestcqc.Text
            If scadmercicqc.Text <> "" Then iscrPATCQC.scadEstCQCM.MyDate.Text = scadmercicqc.Text
            If scadpersonecqc.Text <> "" Then iscrPATCQC.scadEstCQCP.MyDate.Text = scadpersonecqc.Text
            ' DATE
            If emissione.Text <> "" Then iscrPATCQC.datpatins.MyDate.Text = emissione.Text
            If presentazione.Text <> "" Then iscrPATCQC.DatPatpre.MyDate.Text = presentazione.Text
            If variazione.Text <> "" Then iscrPATCQC.datpatvar.MyDate.Text = variazione.Text
            If approvazione.Text <> "" Then iscrPATCQC.datpatApp.MyDate.Text = approvazione.Text
            If txtciaprovcqc.Text <> "" Then iscrPATCQC.provCia.SelectedItem = txtciaprovcqc.Text
            If txtsiglaciacqc.Text <> "" Then iscrPATCQC.siglaCia.Text = txtsiglaciacqc.Text
            ' Same delivery-address rule as the renewal branch, using the CQC-specific source
            ' fields.
            If locspedcqc.Text <> "" Then
                iscrPATCQC.spedpat3.Checked = True
                iscrPATCQC.LocSped.Text = locspedcqc.Text
                For i = 0 To frmmenu.Dprovince.RowCount - 1
                    If frmmenu.Dprovince.Item("provincia", i).Value.ToString = provspedcqc.Text Then
                        iscrPATCQC.ProvSped.SelectedItem = frmmenu.Dprovince.Item("sigla", i).Value.ToString
                        Exit For
                    End If
                Next
                iscrPATCQC.topoSped.Text = topospedcqc.Text
                iscrPATCQC.indiSped.Text = indispedcqc.Text
                iscrPATCQC.ncivSped.Text = ncivspedcqc.Text
                iscrPATCQC.CapSped.Text = capspedcqc.Text
            End If
            ' Each branch finishes by calling etichette with its own two-letter code: CV for
            ' renewal, PC for CQC, DP for the iscrdup branch, RE for exam.
            etichette("PC")
        End If
        ' Fine d modifica del 30-08-2009
        '
        If (vAzione.Text = "PATENTE") Or (InStr(TIPRICH.Text, "CONVERSIONE")) Then
            ' Modificato il 23/02/2013 per gestire l'aggiunta/togliere del tipo di iscrizione e del campo della scadenza per la conversione
            If vAzione.Text = "PATENTE" Then
                ' Index 7 is removed before index 6 so that 6 still refers to the original sixth
                ' entry; the other order would delete original entries 6 and 8. Both lists are
                ' trimmed identically so their indexes stay aligned.
                iscrdup.tipoiscr.Items.RemoveAt(7)
                iscrdup.tipoiscr.Items.RemoveAt(6)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(7)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(6)
            End If
            If InStr(TIPRICH.Text, "CONVERSIONE") <> 0 Then
                ' Removing index 1 five times deletes original entries 1 to 5, because each
                ' removal shifts the later items down. Entry 0 survives. For example, A0..A8
                ' becomes A0, A6, A7, A8, or A0, A8 if the PATENTE removals ran first.
                iscrdup.tipoiscr.Items.RemoveAt(1)
                iscrdup.tipoiscr.Items.RemoveAt(1)
                iscrdup.tipoiscr.Items.RemoveAt(1)
                iscrdup.tipoiscr.Items.RemoveAt(1)
                iscrdup.tipoiscr.Items.RemoveAt(1)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(1)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(1)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(1)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(1)
                iscrdup.TIPOISCRSIGLE.Items.RemoveAt(1)
                ' For a conversion, the conversion panel is shown in place of the duplicate panel.
                iscrdup.pandupl.Visible = False
                iscrdup.panConv.Visible = True
            End If
            iscrdup.noteRich.Text = noteRich.Text
            Dim tipoConv As String = ""
            ' Removes the word CONVERSIONE so what remains can be found inside a registration-type
            ' entry. When TIPRICH has no CONVERSIONE, the whole text is searched for.
            tipoConv = TIPRICH.Text.Replace("CONVERSIONE", "")
            ' The search starts at index 1, so entry 0 is never chosen here. The first entry
            ' containing tipoConv is selected, and no match leaves the selection as it was.
            For ynw = 1 To iscrdup.tipoiscr.Items.Count - 1
                If InStr(iscrdup.tipoiscr.Items.Item(ynw).ToString, tipoConv) <> 0 Then
                    iscrdup.tipoiscr.SelectedIndex = ynw
                    Exit For
                End If
            Next
            ' The CQC course type is stored as a short code and expanded to the list text: M, P or
            ' M+P. Any other value leaves the selection untouched.
            If corscqcdup.Text = "M" Then iscrdup.tipcqcrich.SelectedItem = "MERCI"
            If corscqcdup.Text = "M+P" Then iscrdup.tipcqcrich.SelectedItem = "MERCI E PERSONE"
            If corscqcdup.Text = "P" Then iscrdup.tipcqcrich.SelectedItem = "PERSONE"
            If corstipodup.Text <> "" Then iscrdup.tipcorso.SelectedItem = corstipodup.Text
            If corsfinedup.Text <> "" Then iscrdup.datfincorso.MyDate.Text = corsfinedup.Text
            If corsautdup.Text <> "" Then iscrdup.autcorso.Text = corsautdup.Text
            If corsprovdup.Text <> "" Then iscrdup.provcorso.SelectedItem = corsprovdup.Text
            If corsdcomdup.Text <> "" Then iscrdup.dComun.MyDate.Text = corsdcomdup.Text
            If corsinidup.Text <> "" Then iscrdup.dInizio.MyDate.Text = corsinidup.Text
            If corsmoddup.Text <> "" Then iscrdup.cbModulo.SelectedItem = corsmoddup.Text
            ' The decree flag arrives as S or N and is shown as SI or NO. Other non-empty values
            ' select nothing.
            If corsndecdup.Text <> "" Then
                If corsndecdup.Text = "S" Then iscrdup.cbdecreto.SelectedItem = "SI"
                If corsndecdup.Text = "N" Then iscrdup.cbdecreto.SelectedItem = "NO"
            End If
            iscrdup.propat.Text = protoco.Text
            If emissione.Text <> "" Then iscrdup.datpatins.MyDate.Text = emissione.Text
            If presentazione.Text <> "" Then iscrdup.DatPatpre.MyDate.Text = presentazione.Text
            If variazione.Text <> "" Then iscrdup.datpatvar.MyDate.Text = variazione.Text
            If approvazione.Text <> "" Then iscrdup.datpatApp.MyDate.Text = approvazione.Text
            If newscad.Text <> "" Then iscrdup.newscad.MyDate.Text = newscad.Text
            If TXTVELOCITA.Text <> "" Then iscrdup.txtvelocita.Text = TXTVELOCITA.Text
            If txtdistanza.Text <> "" Then iscrdup.txtdistanza.Text = txtdistanza.Text
            If notesani.Text <> "" Then iscrdup.noteSani.Text = notesani.Text


            ' 2020
            If txtExtraT.Text <> "" Then iscrdup.cbExtraTime.SelectedItem = txtExtraT.Text
            If txtricvol.Text <> "" Then iscrdup.cmbRiclass.SelectedItem = txtricvol.Text
            If txtreaz.Text <> "" Then iscrdup.cbReazione.SelectedItem = txtreaz.Text
            If txtObbGui.Text <> "" Then
                If txtObbGui.Text = "SI" Then iscrdup.cbObbEG.Checked = True
            End If
            ' Assigning a CheckState to Checked converts the enum to Boolean. Unchecked gives
            ' False, and both Checked and Indeterminate give True, so an indeterminate source box
            ' ticks the target.
            iscrdup.cbElimA.Checked = cbElimA.CheckState
            iscrdup.cbElimAM.Checked = cbElimAM.CheckState
            iscrdup.noteRich.Text = noteRich.Text
            ' fine 2020
            etichette("DP")
            '
            ' Modificato 30-08-2009
            ' Cambiamento della sezione relativa alla composizione del CQC
            ' - Tipo Iscrizione
            ' - Tipo CQC
            ' - Prot. Precedente
            ' - Prot. Rich. CQC
            ' - Num. Patente Possesso Non Definitivo
            ' - Num. Patente possesso
            ' - Num. CQC Card
            If TIPRICH.Text = "RICLASSIFICAZIONE" Or TIPRICH.Text = "SMARRIMENTO" Or TIPRICH.Text = "RINNOVO" Or TIPRICH.Text = "DETERIORAMENTO" Or TIPRICH.Text = "RINNOVO_PATENTE_CQC" Then
                iscrdup.npatposs.Text = npatpossD.Text
                iscrdup.ncqccard.Text = ncqccardD.Text
                If LocSpedD.Text <> "" Then
                    iscrdup.spedpat3.Checked = True
                    iscrdup.LocSped.Text = LocSpedD.Text
                    For i = 0 To frmmenu.Dprovince.RowCount - 1
                        If frmmenu.Dprovince.Item("provincia", i).Value.ToString = provspedD.Text Then
                            iscrdup.ProvSped.SelectedItem = frmmenu.Dprovince.Item("sigla", i).Value.ToString
                            Exit For
                        End If
                    Next
                    iscrdup.toposped.Text = topospedD.Text
                    iscrdup.indisped.Text = indispedD.Text
                    iscrdup.ncivsped.Text = ncivspedD.Text
                    iscrdup.capsped.Text = capspedD.Text
                End If
                iscrdup.statorichiesta.SelectedItem = statorichiesta.Text
                ' The request status is written both as the combo selection and as plain label
                ' text, so the label shows the value even if it is missing from the combo list.
                iscrdup.lStatorichiesta.Text = statorichiesta.Text
            End If
            ' Fine d modifica del 30-08-2009
            '
        End If
        ' modifiche per conversioni 2020
        If InStr(TIPRICH.Text, "CONVERSIONE") <> 0 Then
            iscrdup.npatposs.Text = NpatpossC.Text
            iscrdup.ncqccard.Text = ncqccardC.Text '28052019 
            iscrdup.NpatEst.Text = NpatEstC.Text
            If scadpatest.Text <> "" Then iscrdup.scadPatEst.MyDate.Text = scadpatest.Text
            ' The foreign state is selected only when its name exists in the Desteri grid.
            ' Otherwise StaestC keeps its previous selection.
            For i = 0 To frmmenu.Desteri.RowCount - 1
                If frmmenu.Desteri.Item("statoestero", i).Value.ToString = staest.Text Then
                    iscrdup.StaestC.SelectedItem = staest.Text
                    Exit For
                End If
            Next
            iscrdup.statorichiesta.SelectedItem = statorichiesta.Text
            iscrdup.lStatorichiesta.Text = statorichiesta.Text
        End If
        If vAzione.Text = "ESAME" Then
            iscrEsame.TIPOISCR.Text = "INTERNO"
            iscrEsame.PROTOCO.Text = protoco.Text
            iscrEsame.CodCan.Text = codcan.Text
            iscrEsame.statorichiestacod.SelectedItem = statorichiesta.Text
            ' The visible status combo takes the same index as the code combo, so both lists must
            ' be in the same order. An unmatched status gives index -1, which clears both.
            iscrEsame.statorichiesta.SelectedIndex = iscrEsame.statorichiestacod.SelectedIndex
            iscrEsame.npatposs.Text = npatposs.Text
            iscrEsame.ncqccard.Text = ncqccard.Text
            If TXTPROVCIA.Text <> "" Then iscrEsame.provCia.SelectedItem = TXTPROVCIA.Text
            If TXTSIGLACIA.Text <> "" Then iscrEsame.siglaCia.Text = TXTSIGLACIA.Text
            If newscad.Text <> "" Then iscrEsame.newscad.MyDate.Text = newscad.Text

            If TXTVELOCITA.Text <> "" Then iscrEsame.txtvelocita.Text = TXTVELOCITA.Text
            If txtdistanza.Text <> "" Then iscrEsame.txtdistanza.Text = txtdistanza.Text
            If notesani.Text <> "" Then iscrEsame.noteSani.Text = notesani.Text
            If txtExtraT.Text <> "" Then iscrEsame.cbExtraTime.SelectedItem = txtExtraT.Text
            If txtricvol.Text <> "" Then iscrEsame.cmbRiclass.SelectedItem = txtricvol.Text
            If txtreaz.Text <> "" Then
                iscrEsame.cbReazione.SelectedItem = txtreaz.Text
            End If
            If txtObbGui.Text <> "" Then
                If txtObbGui.Text = "SI" Then iscrEsame.cbObbEG.Checked = True
            End If
            iscrEsame.cbElimA.Checked = cbElimA.CheckState
            iscrEsame.cbElimAM.Checked = cbElimAM.CheckState
            iscrEsame.noteRich.Text = noteRich.Text
            If DATCORCQC.Text <> "" Then iscrEsame.datcorcqc.MyDate.Text = DATCORCQC.Text
            If protPrec.Text <> "" Then iscrEsame.Protprec.Text = protPrec.Text
            etichette("RE")
            ' inserito 06/04/2015
            iscrEsame.cambio.SelectedItem = cambio.Text
        End If
        ' The medical data fields are copied only when they hold a value. For protmedico the test
        ' uses trimmed text, so a value of only spaces is not copied, but a copied value keeps its
        ' spaces.
        If codmed.Text <> "" Then formdaaprire.codmed.text = codmed.Text
        If protmedico.Text.Trim <> "" Then formdaaprire.protmedico.text = protmedico.Text
        If dataVisita.Text <> "" Then formdaaprire.datvis.MyDate.Text = dataVisita.Text
        ' inserito controllo sulle prestazioni per riportare il nuovo certificato medico
        For ynw = 0 To presctecn.Items.Count - 1
            For i = 0 To formdaaprire.matrprestecn(ynw).Items.Count - 1
                If formdaaprire.matrprestecn(ynw).Items.Item(i).ToString = presctecn.Items.Item(ynw) Then
                    formdaaprire.matrprestecn(ynw).SelectedIndex = i
                    Exit For
                End If
            Next
        Next
        If pagamento.Text <> "" Then
            ' Any payment text containing BOLLETTINO is normalised to the single list entry
            ' BOLLETTINI POSTALI. It is written back into this form's own field as well as the
            ' target.
            If InStr(pagamento.Text, "BOLLETTINO") <> 0 Then
                pagamento.Text = "BOLLETTINI POSTALI"
            End If
            formdaaprire.TIPPAG.SelectedItem = pagamento.Text
        End If
        formdaaprire.idpagass.Text = idpagamento.Text
        formdaaprire.cog.Text = cog.Text
        formdaaprire.Nom.Text = Nom.Text
        formdaaprire.diacritico.CheckState = diacritico.CheckState
        ' The birth locality is copied only if provostato names an Italian province (setting
        ' PROVN) or a foreign state (setting Loce and STAEST). If it matches neither grid, no
        ' birthplace is transferred.
        For i = 0 To frmmenu.Dprovince.RowCount - 1
            If frmmenu.Dprovince.Item("provincia", i).Value.ToString = provostato.Text Then
                formdaaprire.Locn.Text = Locn.Text
                formdaaprire.PROVN.SelectedItem = frmmenu.Dprovince.Item("sigla", i).Value.ToString
                Exit For
            End If
        Next
        For i = 0 To frmmenu.Desteri.RowCount - 1
            If frmmenu.Desteri.Item("statoestero", i).Value.ToString = provostato.Text Then
                formdaaprire.Loce.Text = Locn.Text
                formdaaprire.STAEST.SelectedItem = provostato.Text
                Exit For
            End If
        Next
        ' The residence locality and province are copied only when provr matches a province name.
        ' Otherwise both target fields keep their previous contents.
        For i = 0 To frmmenu.Dprovince.RowCount - 1
            If frmmenu.Dprovince.Item("provincia", i).Value.ToString = provr.Text Then
                formdaaprire.Locr.Text = Locr.Text
                formdaaprire.PROVR.SelectedItem = frmmenu.Dprovince.Item("sigla", i).Value.ToString
                Exit For
            End If
        Next
        formdaaprire.SESSO.SelectedItem = sesso.Text
        formdaaprire.datn.MyDate.Text = datanasc.Text
        formdaaprire.Codf.Text = codfisc.Text
        ' Citizenship is always cleared on the target, never copied from this form.
        formdaaprire.Cittadi.Text = ""
        formdaaprire.Capr.Text = Capr.Text
        formdaaprire.Topr.Text = Topr.Text
        formdaaprire.Indr.Text = Indr.Text
        formdaaprire.NCIVR.Text = NCIVR.Text
        ' vmatrPatR sets the count for all the parallel licence-category arrays used in this loop,
        ' so each of them needs at least that many entries. The R matrix is copied only for an
        ' exam or a conversion; the P and E matrices are copied on every path.
        For i = 0 To vmatrPatR.Count - 1
            If (vAzione.Text = "ESAME" Or InStr(TIPRICH.Text, "CONVERSIONE")) Then formdaaprire.matrPatR(i).CheckState = vmatrPatR(i).CheckState
            formdaaprire.matrPatP(i).CheckState = vmatrPatP(i).CheckState
            formdaaprire.matrPatE(i).CheckState = vmatrPatE(i).CheckState
            ' qui viene caricato TUTTO quello dell'esame se patente


            If vAzione.Text = "PATENTE" Then
                formdaaprire.matrPatE(i).CheckState = vmatrPatE(i).CheckState
            End If

            If vmatrPatPData(i).Text <> "" Then formdaaprire.matrPatPData(i).MyDate.Text = vmatrPatPData(i).Text
            If vAzione.Text = "ESAME" Then ' Aggiunta 01/03/2013 per il reinserimento della data delle prestazioni
                ' matrIndT covers only categories from index 10 upward and is offset by 10.
                ' Category 10 maps to matrIndT(0), 11 to matrIndT(1), and lower indexes are
                ' skipped.
                If i > 9 Then
                    formdaaprire.matrIndT(i - 10).CheckState = vmatrIndT(i - 10).CheckState
                End If
            End If
            ' Each category carries its own list of annotation combos. Only non-empty source
            ' entries are applied, so blank ones leave the target selection as it was.
            For j = 0 To vmatrANN(i).Count - 1
                If vmatrANN(i).Item(j).Text <> "" Then formdaaprire.matrANN(i)(j).SelectedItem = vmatrANN(i).Item(j).Text
            Next
        Next
        ' The requested licence is set after all category checkboxes are copied, and checkpatente
        ' runs only after that, so it sees the complete state.
        If vAzione.Text = "ESAME" Then formdaaprire.patrich.selecteditem = patrich.Text
        If vAzione.Text = "ESAME" Then
            iscrEsame.checkpatente()
            ' The date is the request's, which leggiESAME put in emissione (from the reply or from
            ' the row chosen in visced), so it holds also when visced has no current row.
            dateefogliorosa("NUOVO", emissione.Text)
            etichette("RE")
        End If
        ' The CQC qualification checkboxes are copied last, after the common and category fields,
        ' using the same CheckState for each source-target pair.
        If InStr(vAzione.Text, "CQC") <> 0 Then
            iscrPATCQC.AbiC1.CheckState = AbiC1.CheckState
            iscrPATCQC.AbiC1E.CheckState = AbiC1E.CheckState
            iscrPATCQC.AbiD1.CheckState = AbiD1.CheckState
            iscrPATCQC.AbiD1E.CheckState = AbiD1E.CheckState

            iscrPATCQC.AbiC.CheckState = AbiC.CheckState
            iscrPATCQC.AbiCE.CheckState = AbiCE.CheckState
            iscrPATCQC.AbiD.CheckState = AbiD.CheckState
            iscrPATCQC.AbiDE.CheckState = AbiDE.CheckState
        End If
    End Sub

    ' The JPEG encoder used by associa (scansione keeps its own GetEncoderInfo private).
    Private Shared Function GetEncoderInfo(mimeType As String) As ImageCodecInfo
        ' Linear search over the encoders installed on the system. It returns the first whose MIME
        ' type equals the argument, or Nothing when none does.
        For Each codec As ImageCodecInfo In ImageCodecInfo.GetImageEncoders()
            If codec.MimeType = mimeType Then Return codec
        Next
        Return Nothing
    End Function
End Class
