' Fills the detail form from an XML request held as text in RichTextBox1. leggiESAME parses that
' text, finds each element by its prefixed name "pren:..." and copies its inner text into a
' matching control. Along the way it turns S flags into SI/NO, dates into dd/MM/yyyy, and base64
' image data into pictures through helpers in GarbeTo.modulo. The datiAbilitazione section drives
' several parallel control arrays that share one index per category, so those arrays must stay in
' the same order. The form's controls are shared state: they are overwritten only where the XML
' supplies a value or where an explicit default is written.
Imports Firebase.Database
Imports Firebase.Database.Query
Imports Newtonsoft.Json.Linq
Imports System.IO.Compression
Imports System.Xml
Imports System.Data.OleDb
Imports iTextSharp.text.pdf

Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once from top to bottom. Controls with no matching element keep whatever they held
    ''' before, except the SI/NO and note fields that get explicit defaults. Calling it on a form
    ''' that is already filled therefore mixes old and new values, and list boxes such as presctecn
    ''' and anomalie gain entries on every call.
    ''' </summary>
    Private Sub leggiESAME()
        ' Any failing statement is skipped and the next one runs. A missing pren:marcaOperativa
        ' makes Item(0) Nothing, so that assignment is skipped. An unparsable date leaves its
        ' field as it was. If LoadXml fails, the document stays empty and every Count check below
        ' is 0.
        On Error Resume Next
        Dim vxml As New XmlDocument
        ' GetElementsByTagName matches the qualified name with its prefix, so these lookups only
        ' find elements written with the "pren" prefix.
        vxml.LoadXml(RichTextBox1.Text)
        GroupInt.Visible = True
        gMedico.Visible = True
        TIPRICH.Text = "CONSEGUIMENTO"
        protoco.Text = vxml.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText
        If vxml.GetElementsByTagName("pren:codiceStatino").Count > 0 Then
            codcan.Text = vxml.GetElementsByTagName("pren:codiceStatino").Item(0).InnerText
        End If
        ' Uses emissione when it already holds text, otherwise the eledata cell of the current row
        ' in visced.eleRicerca. Either string is implicitly converted to Date and passed through
        ' calcemissprot, and the result is written back to emissione, so the box holds the
        ' computed value after the call.
        Dim dfn As Date
        If emissione.Text <> "" Then
            dfn = emissione.Text
        Else
            dfn = visced.eleRicerca.Item("eledata", visced.eleRicerca.CurrentRow.Index).Value.ToString
        End If
        dfn = Global.GarbeTo.modulo.calcemissprot(dfn)
        emissione.Text = dfn
        ' Optional elements are copied only when present; an absent one leaves the control's
        ' previous text.
        If vxml.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Count > 0 Then
            TXTVELOCITA.Text = vxml.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Count > 0 Then
            txtdistanza.Text = vxml.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:notePrescrizioni").Count > 0 Then
            notesani.Text = vxml.GetElementsByTagName("pren:notePrescrizioni").Item(0).InnerText
        End If
        ' Only the exact value "S" gives "SI"; any other value, or a missing element, gives "NO".
        ' The same pattern is used for tempoEstesoProvaTeoria, svolteProveTempiDiReazione and
        ' obbligoEsperimentoGuida.
        If vxml.GetElementsByTagName("pren:riclassificazioneVolontaria").Count > 0 Then
            If vxml.GetElementsByTagName("pren:riclassificazioneVolontaria").Item(0).InnerText = "S" Then
                txtricvol.Text = "SI"
            Else
                txtricvol.Text = "NO"
            End If
        Else
            txtricvol.Text = "NO"
        End If
        ' noteRich is always reset, and becomes empty when the element is missing or its text is
        ' empty.
        If vxml.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Count > 0 Then
            If vxml.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Item(0).InnerText <> "" Then
                noteRich.Text = vxml.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Item(0).InnerText
            Else
                noteRich.Text = ""
            End If
        Else
            noteRich.Text = ""
        End If
        ' These two checkboxes are only ever set to True here, never cleared, so an earlier True
        ' survives when the flag is absent or not "S".
        If vxml.GetElementsByTagName("pren:abilDaEliminareAM").Count > 0 Then
            If vxml.GetElementsByTagName("pren:abilDaEliminareAM").Item(0).InnerText = "S" Then
                cbElimAM.Checked = True
            End If
        End If
        If vxml.GetElementsByTagName("pren:abilDaEliminareA").Count > 0 Then
            If vxml.GetElementsByTagName("pren:abilDaEliminareA").Item(0).InnerText = "S" Then
                cbElimA.Checked = True
            End If
        End If
        If vxml.GetElementsByTagName("pren:tempoEstesoProvaTeoria").Count > 0 Then
            If vxml.GetElementsByTagName("pren:tempoEstesoProvaTeoria").Item(0).InnerText = "S" Then
                txtExtraT.Text = "SI"
            Else
                txtExtraT.Text = "NO"
            End If
        Else
            txtExtraT.Text = "NO"
        End If
        If vxml.GetElementsByTagName("pren:svolteProveTempiDiReazione").Count > 0 Then
            If vxml.GetElementsByTagName("pren:svolteProveTempiDiReazione").Item(0).InnerText = "S" Then
                txtreaz.Text = "SI"
            Else
                txtreaz.Text = "NO"
            End If
        Else
            txtreaz.Text = "NO"
        End If
        If vxml.GetElementsByTagName("pren:obbligoEsperimentoGuida").Count > 0 Then
            If vxml.GetElementsByTagName("pren:obbligoEsperimentoGuida").Item(0).InnerText = "S" Then
                txtObbGui.Text = "SI"
            Else
                txtObbGui.Text = "NO"
            End If
        Else
            txtObbGui.Text = "NO"
        End If
        If vxml.GetElementsByTagName("pren:categoria").Count > 0 Then
            txtabcm.Text = vxml.GetElementsByTagName("pren:categoria").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:ufficioOperativo").Count > 0 Then
            mctc.Text = vxml.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then
            autosc.Text = vxml.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
            pagamento.Text = vxml.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
            idpagamento.Text = vxml.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:statoRichiesta").Count > 0 Then
            statorichiesta.Text = vxml.GetElementsByTagName("pren:statoRichiesta").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:marcaOperativaPrecedente").Count > 0 Then
            protPrec.Text = vxml.GetElementsByTagName("pren:marcaOperativaPrecedente").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:cognome").Count > 0 Then
            cog.Text = vxml.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If
        ' Only the presence of the element matters; its content is never read.
        If vxml.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
            diacritico.Checked = True
        End If
        If vxml.GetElementsByTagName("pren:provinciaCIA").Count > 0 Then
            TXTPROVCIA.Text = vxml.GetElementsByTagName("pren:provinciaCIA").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:codiceCIA").Count > 0 Then
            TXTSIGLACIA.Text = vxml.GetElementsByTagName("pren:codiceCIA").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:nome").Count > 0 Then
            Nom.Text = vxml.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If
        ' CDate parses with the current culture settings before the value is reformatted as
        ' dd/MM/yyyy; the other date elements below work the same way.
        If vxml.GetElementsByTagName("pren:dataNascita").Count > 0 Then
            datanasc.Text = Format(CDate(vxml.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If vxml.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
            codfisc.Text = vxml.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
        End If
        ' "M" gives UOMO and "F" gives DONNA; any other value leaves sesso unchanged.
        If vxml.GetElementsByTagName("pren:sesso").Count > 0 Then
            If vxml.GetElementsByTagName("pren:sesso").Item(0).InnerText = "M" Then
                sesso.Text = "UOMO"
            End If
            If vxml.GetElementsByTagName("pren:sesso").Item(0).InnerText = "F" Then
                sesso.Text = "DONNA"
            End If
        End If
        If vxml.GetElementsByTagName("pren:foto").Count > 0 Then
            ' base64toimg in GarbeTo.modulo turns the element text into the displayed image, here
            ' and for firma below.
            foto.Image = Global.GarbeTo.modulo.base64toimg(vxml.GetElementsByTagName("pren:foto").Item(0).InnerText)
        End If
        If vxml.GetElementsByTagName("pren:firma").Count > 0 Then
            firma.Image = Global.GarbeTo.modulo.base64toimg(vxml.GetElementsByTagName("pren:firma").Item(0).InnerText)
        End If

        If vxml.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then
            provostato.Text = vxml.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
        End If
        ' Order matters here. localitaEsteraNascita is read after comuneNascita, and
        ' statoEsteroNascita after provinciaNascita. When both members of a pair are present, the
        ' later one wins in Locn and provostato.
        If vxml.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
            Locn.Text = vxml.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
            Locn.Text = vxml.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
            provostato.Text = vxml.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:provinciaResidenza").Count > 0 Then
            provr.Text = vxml.GetElementsByTagName("pren:provinciaResidenza").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:comuneResidenza").Count > 0 Then
            Locr.Text = vxml.GetElementsByTagName("pren:comuneResidenza").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:toponimoResidenza").Count > 0 Then
            Topr.Text = vxml.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:indirizzoResidenza").Count > 0 Then
            Indr.Text = vxml.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:civicoResidenza").Count > 0 Then
            NCIVR.Text = vxml.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:capResidenza").Count > 0 Then
            Capr.Text = vxml.GetElementsByTagName("pren:capResidenza").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:nuovaDataScadenza").Count > 0 Then
            newscad.Text = Format(CDate(vxml.GetElementsByTagName("pren:nuovaDataScadenza").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If vxml.GetElementsByTagName("pren:protocolloCertificatoMedico").Count > 0 Then
            protmedico.Text = vxml.GetElementsByTagName("pren:protocolloCertificatoMedico").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then
            dataVisita.Text = Format(CDate(vxml.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If vxml.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Count > 0 Then
            codmed.Text = vxml.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Item(0).InnerText
        End If


        ' Every PrescrizioniTecniche element is appended in document order, and the list is not
        ' cleared first.
        If vxml.GetElementsByTagName("pren:PrescrizioniTecniche").Count > 0 Then
            For i As Integer = 0 To vxml.GetElementsByTagName("pren:PrescrizioniTecniche").Count - 1
                presctecn.Items.Add(vxml.GetElementsByTagName("pren:PrescrizioniTecniche").Item(i).InnerText)
            Next
        End If
        If vxml.GetElementsByTagName("pren:patenteItalianaPrecedente").Count > 0 Then
            npatposs.Text = vxml.GetElementsByTagName("pren:patenteItalianaPrecedente").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:cqcPosseduta").Count > 0 Then
            ncqccard.Text = vxml.GetElementsByTagName("pren:cqcPosseduta").Item(0).InnerText
        End If
        If vxml.GetElementsByTagName("pren:dataInizioCorsoCqc").Count > 0 Then
            DATCORCQC.Text = Format(CDate(vxml.GetElementsByTagName("pren:dataInizioCorsoCqc").Item(0).InnerText), "dd/MM/yyyy")
        End If
        ' For each datiAbilitazione element, every child whose name starts with pren:categoria is
        ' matched to a category index t. That same t indexes vmatrPatR, vmatrANN, vmatrPatP,
        ' vmatrPatE and vmatrPatPData, so all of them must list categories in the same order.
        If vxml.GetElementsByTagName("pren:datiAbilitazione").Count > 0 Then
            For Each xN As Xml.XmlNode In vxml.GetElementsByTagName("pren:datiAbilitazione")
                For i As Integer = 0 To xN.ChildNodes.Count - 1
                    ' "pren:categoria" is 14 characters. A child named "pren:categoriaB" is
                    ' matched against checkboxes by the suffix "B", compared with the checkbox
                    ' name minus its first three characters. A child name that does not start
                    ' with "pren:categoria" is skipped.
                    If xN.ChildNodes.Item(i).Name.StartsWith("pren:categoria", StringComparison.Ordinal) Then
                        ' Every entry of vmatrPatR is compared, so if two checkboxes share the
                        ' same name suffix, both indexes receive the child's values.
                        For t As Integer = 0 To vmatrPatR.Count - 1
                            If vmatrPatR(t).Name.Substring(3) = xN.ChildNodes.Item(i).Name.Substring(14) Then
                                For z As Integer = 0 To xN.ChildNodes.Item(i).ChildNodes.Count - 1
                                    ' Each annotation fills the first vmatrANN(t) box that is
                                    ' blank after Trim. Boxes that already hold text are kept, and
                                    ' once all are filled, further annotations are dropped.
                                    ' Example: boxes "", "", "" with annotations 01 and 78 end up
                                    ' as 01, 78, "".
                                    If xN.ChildNodes.Item(i).ChildNodes.Item(z).Name = "pren:elencoAnnotazioni" Then
                                        If xN.ChildNodes.Item(i).ChildNodes.Item(z).ChildNodes.Count > 0 Then
                                            For x As Integer = 0 To xN.ChildNodes.Item(i).ChildNodes.Item(z).ChildNodes.Count - 1

                                                For j As Integer = 0 To vmatrANN(t).Count - 1
                                                    If vmatrANN(t).Item(j).Text.Trim = "" Then
                                                        vmatrANN(t).Item(j).Text = xN.ChildNodes.Item(i).ChildNodes.Item(z).ChildNodes(x).InnerText
                                                        Exit For
                                                    End If
                                                Next
                                            Next
                                        End If
                                    Else
                                        ' Within this Else the child name is tested against each
                                        ' remaining tag, and names that match none are ignored.
                                        If xN.ChildNodes.Item(i).ChildNodes.Item(z).Name = "pren:indicatoreAbilitazione" Then
                                            ' RICHIESTA checks vmatrPatR(t) and sets cambio from
                                            ' the annotations already in vmatrANN(t): any box
                                            ' equal to "78" after Trim gives AUTOMATICO, otherwise
                                            ' MECCANICO. Annotations are filled only when their
                                            ' element is reached, so elencoAnnotazioni must come
                                            ' before indicatoreAbilitazione within the category to
                                            ' count. With several requested categories, the last
                                            ' one processed decides cambio.
                                            If xN.ChildNodes.Item(i).ChildNodes.Item(z).InnerText = "RICHIESTA" Then
                                                vmatrPatR.Item(t).Checked = True
                                                Dim vnew As Boolean = False
                                                For j As Integer = 0 To vmatrANN(t).Count - 1
                                                    If vmatrANN(t).Item(j).Text.Trim = "78" Then
                                                        vnew = True
                                                        Exit For
                                                    End If
                                                Next
                                                If vnew = True Then
                                                    cambio.Text = "AUTOMATICO"
                                                Else
                                                    cambio.Text = "MECCANICO"
                                                End If
                                            End If
                                            If xN.ChildNodes.Item(i).ChildNodes.Item(z).InnerText = "POSSEDUTA" Then
                                                vmatrPatP.Item(t).Checked = True
                                            End If
                                            ' DA ELIMINARE checks both the P and E boxes at index
                                            ' t, while POSSEDUTA checks only P.
                                            If xN.ChildNodes.Item(i).ChildNodes.Item(z).InnerText = "DA ELIMINARE" Then
                                                vmatrPatP.Item(t).Checked = True
                                                vmatrPatE.Item(t).Checked = True
                                            End If
                                        End If
                                        ' The date is parsed with CDate and stored as dd/MM/yyyy
                                        ' in the date box at the same category index.
                                        If xN.ChildNodes.Item(i).ChildNodes.Item(z).Name = "pren:dataAbilitazione" Then
                                            vmatrPatPData.Item(t).Text = Format(CDate(xN.ChildNodes.Item(i).ChildNodes.Item(z).InnerText), "dd/MM/yyyy")
                                        End If
                                        ' vmatrIndT is offset by 10: t 10 maps to item 0 and t 11
                                        ' to item 1, and for t of 9 or less the element is
                                        ' ignored. "S" checks the box and any other value clears
                                        ' it.
                                        If xN.ChildNodes.Item(i).ChildNodes.Item(z).Name = "pren:indicatoreEsameTeoria" Then
                                            If t > 9 Then
                                                If xN.ChildNodes.Item(i).ChildNodes.Item(z).InnerText = "S" Then
                                                    vmatrIndT.Item(t - 10).Checked = True
                                                Else
                                                    vmatrIndT.Item(t - 10).Checked = False
                                                End If
                                            End If
                                        End If
                                    End If
                                Next
                            End If

                        Next
                    End If
                Next
            Next
        End If

        ' These copies run after the loop, so they read tPatPoss, tPatrich and tPatEli only once
        ' every category checkbox has been set.
        abiPoss.Text = tPatPoss.Text
        AbiRich.Text = tPatrich.Text
        abieli.Text = tPatEli.Text

        If vxml.GetElementsByTagName("pren:descrizioneMessaggio").Count > 0 Then
            ' InStr returns the 1-based position of "anomalia", or 0 when absent; any nonzero
            ' result counts as True and adds a fixed entry.
            If InStr(vxml.GetElementsByTagName("pren:descrizioneMessaggio").Item(0).InnerText, "anomalia") Then
                anomalie.Items.Add("RICHIESTA IN ANOMALIA")
                anomalie.BackColor = Color.LightSalmon
            End If
        End If
        If vxml.GetElementsByTagName("pren:anomalia").Count > 0 Then
            ' Each anomalia element becomes its own entry, and BackColor is set on every pass, so
            ' a single entry turns the list LightSalmon. Nothing in this method restores the color
            ' when there are no anomalies.
            For i As Integer = 0 To vxml.GetElementsByTagName("pren:anomalia").Count - 1
                anomalie.Items.Add(vxml.GetElementsByTagName("pren:anomalia").Item(i).InnerText)
                anomalie.BackColor = Color.LightSalmon
            Next
        End If

    End Sub

End Class
