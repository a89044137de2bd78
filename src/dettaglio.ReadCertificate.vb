' Fills the detail form from a medical-certificate request held as XML text in RichTextBox1. The
' single routine parses that text, shows the certificate and doctor groups, then looks up each
' "pren:"-prefixed element by its qualified name and copies the first match's text into a matching
' control, often reformatted. Yes/no flags become "SI"/"NO", dates are rewritten as
' day/month/year, and the photo and signature become images. Licence categories are matched
' against the parallel control arrays vmatrPatR, vmatrPatP, vmatrPatE, vmatrPatPData and vmatrANN,
' which must line up index by index.
Imports System.Timers
Imports System.Xml
Imports System.Xml.Serialization
Imports MySql.Data.MySqlClient
Imports System.Xml.Schema
Imports System.Data.OleDb
Imports System.Reflection.Emit
Imports System
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Windows.Forms
Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to checked only when pren:abilDaEliminareA is "S"; this code never unchecks it, so an
    ''' earlier checked state survives a later call.
    ''' </summary>
    Public WithEvents cbElimA As CheckBox
    ''' <summary>
    ''' Same rule as cbElimA, driven by pren:abilDaEliminareAM.
    ''' </summary>
    Public WithEvents cbElimAM As CheckBox

    ''' <summary>
    ''' Reads RichTextBox1 once and writes to dozens of controls; because existing values are only
    ''' overwritten when an element is present, controls keep whatever they held before for any
    ''' element the XML lacks.
    ''' </summary>
    Private Sub leggicertificato()

        ' Any failing statement, such as CDate on a non-date string, an image conversion or an
        ' index past the end of a control array, is skipped and execution moves on to the next
        ' statement, so one bad field does not stop the rest of the form from filling.
        On Error Resume Next
        Dim xdoc As New XmlDocument
        ' GetElementsByTagName below matches the qualified name, so these lookups only find
        ' elements whose prefix in the document is literally "pren".
        xdoc.loadXML(RichTextBox1.Text)

        GroupCert.Visible = True
        gMedico.Visible = True


        Label2.Text = "ID RICHIESTA"

        TIPRICH.Text = "CERTIFICATO MEDICO"


        ' The first read keeps the phone only when it is non-blank after trimming; the same
        ' element is read again further down without that check.
        If xdoc.GetElementsByTagName("pren:telefono").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:telefono").Item(0).InnerText.Trim <> "" Then
                cmtelefono.Text = xdoc.GetElementsByTagName("pren:telefono").Item(0).InnerText
            End If

        End If



        If xdoc.GetElementsByTagName("pren:indirizzoMail").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:indirizzoMail").Item(0).InnerText.Trim <> "" Then
                cmEmail.Text = xdoc.GetElementsByTagName("pren:indirizzoMail").Item(0).InnerText
            End If

        End If

        If xdoc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
            pagamento.Text = xdoc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText

        End If

        If xdoc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
            idpagamento.Text = xdoc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText

        End If
        If xdoc.GetElementsByTagName("pren:codiceIdentificativo").Count > 0 Then
            codmed.Text = xdoc.GetElementsByTagName("pren:codiceIdentificativo").Item(0).InnerText
        End If
        If xdoc.GetElementsByTagName("pren:idRichiesta").Count > 0 Then
            protoco.Text = xdoc.GetElementsByTagName("pren:idRichiesta").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:protocollo").Count > 0 Then
            protmedico.Text = xdoc.GetElementsByTagName("pren:protocollo").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:dataInserimento").Count > 0 Then
            ' CDate parses the text with the current culture, then Format rewrites it as two-digit
            ' day, two-digit month and four-digit year; a value CDate cannot parse leaves
            ' emissione untouched.
            emissione.Text = Format(CDate(xdoc.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy")

        End If

        If xdoc.GetElementsByTagName("pren:StatoRichiesta").Count > 0 Then
            statorichiesta.Text = xdoc.GetElementsByTagName("pren:StatoRichiesta").Item(0).InnerText
        End If
        If xdoc.GetElementsByTagName("pren:cognome").Count > 0 Then
            cog.Text = xdoc.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If
        If xdoc.GetElementsByTagName("pren:nome").Count > 0 Then
            Nom.Text = xdoc.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If
        ' Only the element's presence matters here; its content is never read.
        If xdoc.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
            diacritico.Checked = True

        End If
        If xdoc.GetElementsByTagName("pren:dataNascita").Count > 0 Then
            datanasc.Text = Format(CDate(xdoc.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If xdoc.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
            codfisc.Text = xdoc.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
        End If
        If xdoc.GetElementsByTagName("pren:sesso").Count > 0 Then
            ' Only the exact codes "M" and "F" are mapped; any other value leaves sesso as it was.
            If xdoc.GetElementsByTagName("pren:sesso").Item(0).InnerText = "M" Then
                sesso.Text = "UOMO"
            End If
            If xdoc.GetElementsByTagName("pren:sesso").Item(0).InnerText = "F" Then
                sesso.Text = "DONNA"
            End If
        End If
        If xdoc.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then

            provostato.Text = xdoc.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText

        End If

        ' comuneNascita fills Locn first; localitaEsteraNascita, read next, overwrites it when
        ' present, so a foreign birthplace wins if both are sent.
        If xdoc.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
            Locn.Text = xdoc.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText


        End If

        If xdoc.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
            Locn.Text = xdoc.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText


        End If

        ' Likewise the foreign birth country overwrites the birth province in provostato when both
        ' elements exist.
        If xdoc.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
            provostato.Text = xdoc.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText


        End If


        ' This second read assigns the phone with no blank check, so when the element exists its
        ' text replaces whatever the guarded read above wrote, even if it is only whitespace.
        If xdoc.GetElementsByTagName("pren:telefono").Count > 0 Then

            cmtelefono.Text = xdoc.GetElementsByTagName("pren:telefono").Item(0).InnerText

        End If

        ' Same repeated, unguarded read for the e-mail address.
        If xdoc.GetElementsByTagName("pren:indirizzoMail").Count > 0 Then

            cmEmail.Text = xdoc.GetElementsByTagName("pren:indirizzoMail").Item(0).InnerText

        End If

        If xdoc.GetElementsByTagName("pren:provinciaResidenza").Count > 0 Then

            provr.Text = xdoc.GetElementsByTagName("pren:provinciaResidenza").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:comuneResidenza").Count > 0 Then

            Locr.Text = xdoc.GetElementsByTagName("pren:comuneResidenza").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:toponimoResidenza").Count > 0 Then
            Topr.Text = xdoc.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:indirizzoResidenza").Count > 0 Then

            Indr.Text = xdoc.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText

        End If
        If xdoc.GetElementsByTagName("pren:civicoResidenza").Count > 0 Then
            NCIVR.Text = xdoc.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:capResidenza").Count > 0 Then

            Capr.Text = xdoc.GetElementsByTagName("pren:capResidenza").Item(0).InnerText


        End If

        If xdoc.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then

            dataVisita.Text = Format(CDate(xdoc.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")


        End If



        If xdoc.GetElementsByTagName("pren:nuovaDataScadenza").Count > 0 Then

            newscad.Text = Format(CDate(xdoc.GetElementsByTagName("pren:nuovaDataScadenza").Item(0).InnerText), "dd/MM/yyyy")

        End If


        If xdoc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then

            cmPatposs.Text = xdoc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText

        End If

        ' Every matching element adds one row; the list is not cleared here, so calling the
        ' routine twice on the same form appends the prescriptions again.
        If xdoc.GetElementsByTagName("pren:PrescrizioniTecniche").Count > 0 Then

            For h = 0 To xdoc.GetElementsByTagName("pren:PrescrizioniTecniche").Count - 1

                presctecn.Items.Add(xdoc.GetElementsByTagName("pren:PrescrizioniTecniche").Item(h).InnerText)

            Next

        End If
        If xdoc.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Count > 0 Then

            TXTVELOCITA.Text = xdoc.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Item(0).InnerText
        End If
        If xdoc.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Count > 0 Then

            txtdistanza.Text = xdoc.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Item(0).InnerText

        End If
        If xdoc.GetElementsByTagName("pren:notePrescrizioni").Count > 0 Then

            notesani.Text = xdoc.GetElementsByTagName("pren:notePrescrizioni").Item(0).InnerText

        End If


        ' Yes/no pattern used for several flags: exactly "S" gives "SI", any other text or a
        ' missing element gives "NO".
        If xdoc.GetElementsByTagName("pren:riclassificazioneVolontaria").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:riclassificazioneVolontaria").Item(0).InnerText = "S" Then

                txtricvol.Text = "SI"
            Else
                txtricvol.Text = "NO"

            End If

        Else
            txtricvol.Text = "NO"
        End If

        If xdoc.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Count > 0 Then

            ' Unlike the other fields, an empty note is ignored so earlier text in noteRich is
            ' kept.
            If xdoc.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Item(0).InnerText <> "" Then
                noteRich.Text = xdoc.GetElementsByTagName("pren:noteAggiuntiveRichiesta").Item(0).InnerText
            End If

        End If

        If xdoc.GetElementsByTagName("pren:abilDaEliminareAM").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:abilDaEliminareAM").Item(0).InnerText = "S" Then
                cbElimAM.Checked = True
            End If

        End If

        If xdoc.GetElementsByTagName("pren:abilDaEliminareA").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:abilDaEliminareA").Item(0).InnerText = "S" Then
                cbElimA.Checked = True
            End If

        End If

        If xdoc.GetElementsByTagName("pren:tempoEstesoProvaTeoria").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:tempoEstesoProvaTeoria").Item(0).InnerText = "S" Then

                txtExtraT.Text = "SI"
            Else
                txtExtraT.Text = "NO"

            End If

        Else
            txtExtraT.Text = "NO"

        End If
        If xdoc.GetElementsByTagName("pren:svolteProveTempiDiReazione").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:svolteProveTempiDiReazione").Item(0).InnerText = "S" Then

                txtreaz.Text = "SI"
            Else
                txtreaz.Text = "NO"

            End If

        Else
            txtreaz.Text = "NO"

        End If

        If xdoc.GetElementsByTagName("pren:obbligoEsperimentoGuida").Count > 0 Then

            If xdoc.GetElementsByTagName("pren:obbligoEsperimentoGuida").Item(0).InnerText = "S" Then

                txtObbGui.Text = "SI"
            Else
                txtObbGui.Text = "NO"

            End If

        Else
            txtObbGui.Text = "NO"

        End If

        If xdoc.GetElementsByTagName("pren:tipoDocumentoRiconoscimento").Count > 0 Then

            ' Underscores in the document-type code are shown as spaces, for example
            ' "CARTA_IDENTITA" becomes "CARTA IDENTITA".
            cmTipdoc.Text = xdoc.GetElementsByTagName("pren:tipoDocumentoRiconoscimento").Item(0).InnerText.Replace("_", " ")

        End If

        If xdoc.GetElementsByTagName("pren:numeroDocumentoRiconoscimento").Count > 0 Then
            cmNdoc.Text = xdoc.GetElementsByTagName("pren:numeroDocumentoRiconoscimento").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:dataRilascioDocumentoRiconoscimento").Count > 0 Then
            cmemidoc.Text = Format(CDate(xdoc.GetElementsByTagName("pren:dataRilascioDocumentoRiconoscimento").Item(0).InnerText), "dd/MM/yyyy")

        End If
        If xdoc.GetElementsByTagName("pren:descrizioneEnteRilascioDocumentoRiconoscimento").Count > 0 Then
            cmLuogodoc.Text = xdoc.GetElementsByTagName("pren:descrizioneEnteRilascioDocumentoRiconoscimento").Item(0).InnerText
        End If

        If xdoc.GetElementsByTagName("pren:dataScadenzaDocumentoRiconoscimento").Count > 0 Then
            cmScaddoc.Text = Format(CDate(xdoc.GetElementsByTagName("pren:dataScadenzaDocumentoRiconoscimento").Item(0).InnerText), "dd/MM/yyyy")

        End If
        If xdoc.GetElementsByTagName("pren:foto").Count > 0 Then
            ' The base64 text of the element is handed to base64toimg and whatever it returns
            ' becomes the picture.
            foto.Image = base64toimg(xdoc.GetElementsByTagName("pren:foto").Item(0).InnerText)

        End If
        If xdoc.GetElementsByTagName("pren:firma").Count > 0 Then
            firma.Image = base64toimg(xdoc.GetElementsByTagName("pren:firma").Item(0).InnerText)

        End If

        ' Structured path: each datiAbilitazione block holds one child per licence category, named
        ' pren:categoria followed by the category code.
        If xdoc.GetElementsByTagName("pren:datiAbilitazione").Count > 0 Then

            For Each s As XmlNode In xdoc.GetElementsByTagName("pren:datiAbilitazione")
                For p = 0 To s.ChildNodes.Count - 1

                    ' Ordinal comparison matches the prefix exactly, with no culture-dependent
                    ' casing.
                    If s.ChildNodes.Item(p).Name.StartsWith("pren:categoria", StringComparison.Ordinal) Then

                        For u = 0 To vmatrPatR.Count - 1

                            ' Substring(14) drops the 14 characters of "pren:categoria", leaving
                            ' the code; the control name from its fourth character on must equal
                            ' it. For pren:categoriaAM the code is "AM", so it pairs with the
                            ' vmatrPatR entry whose name from position four reads "AM", and u then
                            ' indexes every parallel array.
                            If vmatrPatR(u).Name.Substring(3) = s.ChildNodes.Item(p).Name.Substring(14) Then

                                For pos = 0 To s.ChildNodes.Item(p).ChildNodes.Count - 1

                                    If s.ChildNodes.Item(p).ChildNodes.Item(pos).Name = "pren:elencoAnnotazioni" Then

                                        If s.ChildNodes.Item(p).ChildNodes.Item(pos).ChildNodes.Count > 0 Then
                                            For pos1 = 0 To s.ChildNodes.Item(p).ChildNodes.Item(pos).ChildNodes.Count - 1
                                                ' Each annotation goes into the first blank textbox
                                                ' of that category's vmatrANN collection and stops
                                                ' there; once all boxes are filled, further
                                                ' annotations are dropped.
                                                For j = 0 To vmatrANN(u).Count - 1

                                                    If CType(vmatrANN(u).Item(j), TextBox).Text.Trim = "" Then
                                                        CType(vmatrANN(u).Item(j), TextBox).Text = s.ChildNodes.Item(p).ChildNodes.Item(pos).ChildNodes(pos1).InnerText
                                                        Exit For

                                                    End If

                                                Next

                                            Next


                                        End If

                                    Else

                                        ' The indicator drives the checkboxes: RICHIESTA marks the
                                        ' requested box, POSSEDUTA the held box, and DA ELIMINARE
                                        ' marks held plus the removal box, because a licence to
                                        ' remove must already be held.
                                        If s.ChildNodes.Item(p).ChildNodes.Item(pos).Name = "pren:indicatoreAbilitazione" Then

                                            If s.ChildNodes.Item(p).ChildNodes.Item(pos).InnerText = "RICHIESTA" Then
                                                vmatrPatR(u).Checked = True


                                            End If
                                            If s.ChildNodes.Item(p).ChildNodes.Item(pos).InnerText = "POSSEDUTA" Then

                                                vmatrPatP(u).Checked = True


                                            End If
                                            If s.ChildNodes.Item(p).ChildNodes.Item(pos).InnerText = "DA ELIMINARE" Then
                                                vmatrPatP(u).Checked = True
                                                vmatrPatE(u).Checked = True

                                            End If

                                        End If

                                        ' Checked independently of the indicator test above, so a
                                        ' category can carry both an indicator and a date.
                                        If s.ChildNodes.Item(p).ChildNodes.Item(pos).Name = "pren:dataAbilitazione" Then
                                            CType(vmatrPatPData(u), TextBox).Text = Format(CDate(s.ChildNodes.Item(p).ChildNodes.Item(pos).InnerText), "dd/MM/yyyy")


                                        End If


                                    End If


                                Next


                            End If

                        Next

                    End If

                Next

            Next

        ElseIf xdoc.GetElementsByTagName("pren:categoria").Count > 0 Then

            ' Flat path, used only when no datiAbilitazione block exists: the first pren:categoria
            ' element (exact name) feeds both category boxes.
            txtabcm.Text = xdoc.GetElementsByTagName("pren:categoria").Item(0).InnerText
            cmPatrich.Text = xdoc.GetElementsByTagName("pren:categoria").Item(0).InnerText
            If xdoc.GetElementsByTagName("pren:annotazione").Count > 0 Then
                For g As Integer = 0 To xdoc.GetElementsByTagName("pren:annotazione").Count - 1
                    ' Annotations go into vmatrANNCcert by position; the g-th annotation fills the
                    ' g-th textbox, and any beyond the array's size fail and are skipped.
                    CType(vmatrANNCcert(g), TextBox).Text = xdoc.GetElementsByTagName("pren:annotazione").Item(g).InnerText
                Next
            End If
        End If
        ' Copies the held-licence text already present in tPatPoss, which this routine never sets,
        ' into the certificate's held-licence box.
        cmAbiposs.Text = tPatPoss.Text

        If xdoc.GetElementsByTagName("pren:anomalia").Count > 0 Then

            For g As Integer = 0 To xdoc.GetElementsByTagName("pren:anomalia").Count - 1
                ' Every anomaly is appended to the list, which is not cleared here; the salmon
                ' background is set on each pass, so the list is highlighted whenever at least one
                ' anomaly exists and keeps its previous colour otherwise.
                anomalie.Items.Add(xdoc.GetElementsByTagName("pren:anomalia").Item(g).InnerText)
                anomalie.BackColor = Color.LightSalmon


            Next
        End If

    End Sub



End Class
