' Parses the XML text held in RichTextBox1 and copies values from elements with the "pren:" prefix
' into the detail form's controls. Each element is looked up by its tag name and only its first
' match is read, except the repeated AbilitazioniPatente and anomalia elements. Some short codes
' are turned into display words, and dates pass through CDate and are shown as dd/MM/yyyy. When
' two tags feed the same control, the block that runs later wins, so the order of the blocks sets
' which value is shown.
Imports System.Xml

Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so Handles clauses elsewhere in the partial class can bind to it. The
    ''' reader below only ever sets it to checked, and only when a tipoAnagraficaSpeciale element
    ''' exists.
    ''' </summary>
    Public WithEvents diacritico As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Writes straight into controls and never resets them up front, apart from DECRETO. A control
    ''' whose tag is missing keeps whatever text it already had, for example from an earlier record
    ''' shown on the same form.
    ''' </summary>
    Private Sub leggiCQC()
        Dim xml As XmlDocument
        xml = New XmlDocument()
        ' LoadXml throws XmlException on malformed or empty text. Nothing here catches it, so the
        ' exception reaches the caller before any control has been changed.
        xml.LoadXml(RichTextBox1.Text)
        GroupPatCQC.Visible = True
        ' Only the two exact action values "CQCCARD" and "PATENTECQC" set the request-type label.
        ' Any other value leaves TIPRICH as it was.
        If vAzione.Text = "CQCCARD" Then
            TIPRICH.Text = "CQC CARD"
        End If
        If vAzione.Text = "PATENTECQC" Then
            TIPRICH.Text = "PATENTE CQC"
        End If
        ' GetElementsByTagName matches the qualified name literally, prefix included. A document
        ' that binds the same namespace to a prefix other than "pren" would match none of these
        ' lookups.
        If (xml.GetElementsByTagName("pren:ufficioOperativo").Count > 0) Then
            mctc.Text = xml.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:provinciaCIA").Count > 0) Then
            txtciaprovcqc.Text = xml.GetElementsByTagName("pren:provinciaCIA").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:codiceCIA").Count > 0) Then
            txtsiglaciacqc.Text = xml.GetElementsByTagName("pren:codiceCIA").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:tipologiaPagamento").Count > 0) Then
            pagamento.Text = xml.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:codicePagamento").Count > 0) Then
            idpagamento.Text = xml.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:marcaOperativa").Count > 0) Then
            protoco.Text = xml.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText
        End If
        ' The presentation date fills both emissione and presentazione. emissione may be
        ' overwritten again in the dataDecorrenzaStato block below. CDate parses with the current
        ' culture and throws InvalidCastException on text it cannot read; a year-month-day value
        ' is shown as day/month/year.
        If (xml.GetElementsByTagName("pren:dataPresentazione").Count > 0) Then
            emissione.Text = Format(CDate(xml.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy")
            presentazione.Text = Format(CDate(xml.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy")
        End If
        ' This block must run before the dataDecorrenzaStato block, because that block reads
        ' statorichiesta.Text to choose its target field.
        If (xml.GetElementsByTagName("pren:descrizioneStato").Count > 0) Then
            statorichiesta.Text = xml.GetElementsByTagName("pren:descrizioneStato").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:dataDecorrenzaStato").Count > 0) Then
            variazione.Text = Format(CDate(xml.GetElementsByTagName("pren:dataDecorrenzaStato").Item(0).InnerText), "dd/MM/yyyy")
            ' When the state text is exactly "INSERITA", the effective date replaces the emission
            ' date. Any other state puts it in approvazione instead. If descrizioneStato was
            ' absent, the comparison uses whatever text statorichiesta already had.
            If statorichiesta.Text = "INSERITA" Then
                emissione.Text = Format(CDate(xml.GetElementsByTagName("pren:dataDecorrenzaStato").Item(0).InnerText), "dd/MM/yyyy")
            Else
                approvazione.Text = Format(CDate(xml.GetElementsByTagName("pren:dataDecorrenzaStato").Item(0).InnerText), "dd/MM/yyyy")
            End If
        End If
        If (xml.GetElementsByTagName("pren:codiceOperatore").Count > 0) Then
            autosc.Text = xml.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:descrizioneMotivo").Count > 0) Then
            motirichcqc.Text = xml.GetElementsByTagName("pren:descrizioneMotivo").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:marcaOperativaPrecedente").Count > 0) Then
            protprecCQC.Text = xml.GetElementsByTagName("pren:marcaOperativaPrecedente").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:marcaOperativaRichiestaPatente").Count > 0) Then
            protrichpat.Text = xml.GetElementsByTagName("pren:marcaOperativaRichiestaPatente").Item(0).InnerText
        End If
        ' "M" and "P" are compared after Trim, while "MP" is compared against the raw text. A code
        ' that matches none of the three leaves tipocqc unchanged.
        If (xml.GetElementsByTagName("pren:codiceTipoCqc").Count > 0) Then
            If xml.GetElementsByTagName("pren:codiceTipoCqc").Item(0).InnerText.Trim = "M" Then
                tipocqc.Text = "MERCI"
            End If
            If xml.GetElementsByTagName("pren:codiceTipoCqc").Item(0).InnerText.Trim = "P" Then
                tipocqc.Text = "PERSONE"
            End If
            If xml.GetElementsByTagName("pren:codiceTipoCqc").Item(0).InnerText = "MP" Then
                tipocqc.Text = "MERCI E PERSONE"
            End If
        End If
        ' Because this runs after the code mapping above, a literal tipocqc element overrides the
        ' word derived from codiceTipoCqc.
        If (xml.GetElementsByTagName("pren:tipocqc").Count > 0) Then
            tipocqc.Text = xml.GetElementsByTagName("pren:tipocqc").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:cognome").Count > 0) Then
            cog.Text = xml.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:nome").Count > 0) Then
            Nom.Text = xml.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If
        ' Only the element's presence is tested and its content is ignored. The checkbox is never
        ' unchecked here.
        If (xml.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0) Then
            diacritico.Checked = True
        End If
        If (xml.GetElementsByTagName("pren:dataNascita").Count > 0) Then
            datanasc.Text = Format(CDate(xml.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If (xml.GetElementsByTagName("pren:codiceFiscale").Count > 0) Then
            codfisc.Text = xml.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
        End If
        ' Only the exact values "M" and "F" are mapped, with no trimming. Any other value leaves
        ' sesso unchanged.
        If (xml.GetElementsByTagName("pren:sesso").Count > 0) Then
            If xml.GetElementsByTagName("pren:sesso").Item(0).InnerText = "M" Then
                sesso.Text = "UOMO"
            End If
            If xml.GetElementsByTagName("pren:sesso").Item(0).InnerText = "F" Then
                sesso.Text = "DONNA"
            End If
        End If
        ' The element text is passed to base64toimg, and whatever it returns becomes the picture
        ' box image. The signature element is handled the same way just below.
        If (xml.GetElementsByTagName("pren:foto").Count > 0) Then
            foto.Image = base64toimg(xml.GetElementsByTagName("pren:foto").Item(0).InnerText)
        End If
        If (xml.GetElementsByTagName("pren:firma").Count > 0) Then
            firma.Image = base64toimg(xml.GetElementsByTagName("pren:firma").Item(0).InnerText)
        End If
        ' The Italian birth province and town are read first, and the foreign birth locality and
        ' state afterwards. If both kinds are present, the foreign values end up in Locn and
        ' provostato.
        If (xml.GetElementsByTagName("pren:provinciaNascita").Count > 0) Then
            provostato.Text = xml.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:comuneNascita").Count > 0) Then
            Locn.Text = xml.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0) Then
            Locn.Text = xml.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:statoEsteroNascita").Count > 0) Then
            provostato.Text = xml.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:statoEsteroResidenza").Count > 0) Then
            provr.Text = xml.GetElementsByTagName("pren:statoEsteroResidenza").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:localitaEsteraResidenza").Count > 0) Then
            Locr.Text = xml.GetElementsByTagName("pren:localitaEsteraResidenza").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:toponimoResidenza").Count > 0) Then
            Topr.Text = xml.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:indirizzoResidenza").Count > 0) Then
            Indr.Text = xml.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:civicoResidenza").Count > 0) Then
            NCIVR.Text = xml.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
        End If
        ' patenteEstera and numeroPatente both write npatpossCQC. numeroPatente runs later, so it
        ' wins when both are present.
        If (xml.GetElementsByTagName("pren:patenteEstera").Count > 0) Then
            npatpossCQC.Text = xml.GetElementsByTagName("pren:patenteEstera").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:cqcItalianaPosseduta").Count > 0) Then
            cqccardposscqc.Text = xml.GetElementsByTagName("pren:cqcItalianaPosseduta").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:numeroPatente").Count > 0) Then
            npatpossCQC.Text = xml.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText
        End If
        ' Every AbilitazioniPatente element is checked against each category code, so several
        ' boxes can be ticked. For example, elements "C" and "CE" tick AbiC and AbiCE. Only "C"
        ' and "D" are trimmed before comparison. Boxes are only ever set to checked, never
        ' cleared.
        If (xml.GetElementsByTagName("pren:AbilitazioniPatente").Count > 0) Then
            For c = 0 To xml.GetElementsByTagName("pren:AbilitazioniPatente").Count - 1
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText = "C1" Then
                    AbiC1.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText = "C1E" Then
                    AbiC1E.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText.Trim = "C" Then
                    AbiC.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText = "CE" Then
                    AbiCE.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText = "D1" Then
                    AbiD1.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText = "D1E" Then
                    AbiD1E.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText.Trim = "D" Then
                    AbiD.Checked = True
                End If
                If xml.GetElementsByTagName("pren:AbilitazioniPatente").Item(c).InnerText = "DE" Then
                    AbiDE.Checked = True
                End If
            Next
        End If
        ' Only an exact "S" shows "SI". Any other content, including empty text, shows "NO".
        If (xml.GetElementsByTagName("pren:tempoEstesoEsame").Count > 0) Then
            If xml.GetElementsByTagName("pren:tempoEstesoEsame").Item(0).InnerText = "S" Then
                tmpExtraxcqc.Text = "SI"
            Else
                tmpExtraxcqc.Text = "NO"
            End If
        End If
        If (xml.GetElementsByTagName("pren:provinciaCorso").Count > 0) Then
            provcorso.Text = xml.GetElementsByTagName("pren:provinciaCorso").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:dataFineCorso").Count > 0) Then
            finecorso.Text = Format(CDate(xml.GetElementsByTagName("pren:dataFineCorso").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If (xml.GetElementsByTagName("pren:autoscuolaCorso").Count > 0) Then
            autcorso.Text = xml.GetElementsByTagName("pren:autoscuolaCorso").Item(0).InnerText
        End If
        ' The trimmed codes B, L and P are mapped to course-type words. An unknown code leaves
        ' tipocorso unchanged.
        If (xml.GetElementsByTagName("pren:tipoCorso").Count > 0) Then

            If xml.GetElementsByTagName("pren:tipoCorso").Item(0).InnerText.Trim = "B" Then
                tipocorso.Text = "BREVE"
            End If
            If xml.GetElementsByTagName("pren:tipoCorso").Item(0).InnerText.Trim = "L" Then
                tipocorso.Text = "LUNGO"
            End If
            If xml.GetElementsByTagName("pren:tipoCorso").Item(0).InnerText.Trim = "P" Then
                tipocorso.Text = "PERIODICO"
            End If
        End If
        If (xml.GetElementsByTagName("pren:dataComunicazioneCorso").Count > 0) Then
            DCOMUN.Text = Format(CDate(xml.GetElementsByTagName("pren:dataComunicazioneCorso").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If (xml.GetElementsByTagName("pren:dataInizioCorso").Count > 0) Then
            DINIZ.Text = Format(CDate(xml.GetElementsByTagName("pren:dataInizioCorso").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If (xml.GetElementsByTagName("pren:tipoModulo").Count > 0) Then
            MODULO.Text = xml.GetElementsByTagName("pren:tipoModulo").Item(0).InnerText
        End If
        ' "S" and "N" map to SI and NO, and other values leave DECRETO as it was. This is the one
        ' field that is explicitly blanked when its element is missing.
        If (xml.GetElementsByTagName("pren:nuovoDecreto").Count > 0) Then
            If xml.GetElementsByTagName("pren:nuovoDecreto").Item(0).InnerText = "S" Then
                DECRETO.Text = "SI"
            End If
            If xml.GetElementsByTagName("pren:nuovoDecreto").Item(0).InnerText = "N" Then
                DECRETO.Text = "NO"
            End If
        Else : DECRETO.Text = ""
        End If
        If (xml.GetElementsByTagName("pren:statoEsteroRilascioCqc").Count > 0) Then
            statoestcqc.Text = xml.GetElementsByTagName("pren:statoEsteroRilascioCqc").Item(0).InnerText
        End If
        If (xml.GetElementsByTagName("pren:cqcEstera").Count > 0) Then
            cqcEstera.Text = xml.GetElementsByTagName("pren:cqcEstera").Item(0).InnerText
        End If
        ' Uses the same mapping as codiceTipoCqc: "M" and "P" are trimmed, and "MP" is compared
        ' exactly.
        If (xml.GetElementsByTagName("pren:tipocqcestera").Count > 0) Then
            If xml.GetElementsByTagName("pren:tipocqcestera").Item(0).InnerText.Trim = "M" Then
                tipocqcestera.Text = "MERCI"
            End If
            If xml.GetElementsByTagName("pren:tipocqcestera").Item(0).InnerText.Trim = "P" Then
                tipocqcestera.Text = "PERSONE"
            End If
            If xml.GetElementsByTagName("pren:tipocqcestera").Item(0).InnerText = "MP" Then
                tipocqcestera.Text = "MERCI E PERSONE"
            End If
        End If
        ' The goods and passenger expiry dates are parsed and formatted independently, and either
        ' one may be absent.
        If (xml.GetElementsByTagName("pren:dataScadenzaMerci").Count > 0) Then
            scadmercicqc.Text = Format(CDate(xml.GetElementsByTagName("pren:dataScadenzaMerci").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If (xml.GetElementsByTagName("pren:dataScadenzaPersone").Count > 0) Then
            scadpersonecqc.Text = Format(CDate(xml.GetElementsByTagName("pren:dataScadenzaPersone").Item(0).InnerText), "dd/MM/yyyy")
        End If

        ' Each anomaly text is appended as a new list item after whatever the list already holds.
        ' The background turns LightSalmon once at least one anomaly exists, and this method never
        ' sets it back.
        If (xml.GetElementsByTagName("pren:anomalia").Count > 0) Then
            For C = 0 To xml.GetElementsByTagName("pren:anomalia").Count - 1
                anomalie.Items.Add(xml.GetElementsByTagName("pren:anomalia").Item(C).InnerText)
                anomalie.BackColor = Color.LightSalmon

            Next

        End If

    End Sub

End Class
