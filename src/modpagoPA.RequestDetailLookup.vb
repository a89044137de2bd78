' Looks up a pagoPA payment request, by request id or by cart id, and shows the result on the
' satispay and msgeca forms. Both functions follow one path: renew the token for slot nposAut once
' its expiry has passed, send a GET through JsonPost, turn the JSON reply into an XmlDocument
' under a "root" element, then read tags out of it. recxpagare fills form labels and grids and
' reports OK or NO, while showdettIUV builds a text summary and shows it in the dialog's rich text
' box. Both read scadtoken and pagoToken by nposAut, and recxpagare also reads lookup lists held
' on the pagoPA form.
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports System.Threading.Tasks

Partial Module modpagoPA

    ''' <summary>
    ''' Returns "KO" when the token can't be renewed, "NO" when the reply is empty or a message had
    ''' to be shown, and "OK" otherwise. A non-empty stridcarr takes precedence: the cart lookup
    ''' adds one dgRich row per risultato, while an empty one looks up stridRich and fills the
    ''' single-request labels and dgDettIUV. Setting abbina to "S" also appends the request's
    ''' tributo code to listPagati.
    ''' </summary>
    Public Async Function recxpagare(ByVal stridRich As String, ByVal stridcarr As String, ByVal nposAut As Integer, ByVal abbina As String) As Task(Of String)
        ' The token is renewed only once its expiry time is past; a "KO" from the renewal stops
        ' before any request, so pagoToken(nposAut) is current for the calls below.
        If scadtoken(nposAut) < Now Then
            Dim resg = Await generatokenpagopa(nposAut)
            If resg = "KO" Then
                Return "KO"
            End If
        End If


        Dim client As New JsonPost
        Dim jsonpsp As String = ""
        Dim esito As String = ""

        ' Transport errors are not thrown to the caller: the message goes into esito, which skips
        ' the parsing below and is shown in the dialog at the end.
        Try
            client = New JsonPost(My.Settings.urlpagopa)
            If stridcarr <> "" Then
                jsonpsp = client.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & stridcarr, pagoToken(nposAut))
            Else
                jsonpsp = client.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idRichiesta=" & stridRich, pagoToken(nposAut))
            End If


        Catch ex As Exception
            esito = "Errore durante l'invio della richiesta :" + ex.Message
        End Try
        ' Dispose sits after the Try, so it is reached even when the request threw.
        client.Dispose()

        If esito = "" Then
            If jsonpsp = "" Then
                ' An empty reply returns "NO" without showing any dialog, unlike the other failure
                ' paths.
                Return "NO"
            Else
                ' InStr gives a position, so any reply containing "esito" in any case counts as
                ' structured; anything else is treated as unexpected and echoed in full.
                If InStr(jsonpsp.ToUpper, "ESITO") Then

                    ' The JSON is wrapped in a "root" element so the reply has one document
                    ' element; from here on tags are found with GetElementsByTagName, which
                    ' searches the whole document in order, whatever the nesting.
                    Dim xmlDoc As Xml.XmlDocument = JsonConvert.DeserializeXmlNode(jsonpsp, "root")
                    If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                        esito = "La richiesta non è andata a buon fine." & vbLf & "'" & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
                    End If
                    If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" AndAlso xmlDoc.GetElementsByTagName("risultato").Count > 0 Then
                        If stridcarr = "" Then
                            ' Any exception while reading the reply or filling the form is caught
                            ' and dropped, so the function still returns OK with the form filled
                            ' up to that point.
                            Try

                                Dim iuvprinc As Integer = 0
                                Dim ncust As String = ""
                                Dim causale As String = ""
                                Dim sigtrib As String = ""
                                Dim estrpag As String = ""
                                Dim flabbin As String = ""
                                Dim ipag As Double = 0
                                ' Each scalar is read from the first matching tag and stays empty
                                ' when the tag is absent, so a missing field blanks its label
                                ' rather than failing.
                                If xmlDoc.GetElementsByTagName("statoRichiesta").Count > 0 Then
                                    ncust = xmlDoc.GetElementsByTagName("statoRichiesta").Item(0).InnerText
                                End If
                                If xmlDoc.GetElementsByTagName("estremoPagamento").Count > 0 Then
                                    estrpag = xmlDoc.GetElementsByTagName("estremoPagamento").Item(0).InnerText
                                End If
                                If xmlDoc.GetElementsByTagName("codiceTipoPraticaMctc").Count > 0 Then
                                    sigtrib = xmlDoc.GetElementsByTagName("codiceTipoPraticaMctc").Item(0).InnerText
                                End If
                                If xmlDoc.GetElementsByTagName("causale").Count > 0 Then
                                    causale = xmlDoc.GetElementsByTagName("causale").Item(0).InnerText
                                End If
                                If xmlDoc.GetElementsByTagName("flagAbbinamentoAutomatico").Count > 0 Then
                                    flabbin = xmlDoc.GetElementsByTagName("flagAbbinamentoAutomatico").Item(0).InnerText
                                End If

                                satispay.txtTrib.Text = causale
                                satispay.lIdRich.Text = stridRich
                                satispay.lStatoRich.Text = ncust
                                ' limpo is cleared first and set to the IUV total only after the
                                ' loop completes.
                                satispay.limpo.Text = ""
                                satispay.lestrpagam.Text = estrpag
                                satispay.siglaTributo.Text = sigtrib

                                ' PAGATA, BRUCIATA and RIVITALIZZATA show RICEVUTA, and DA PAGARE
                                ' shows AVVISO. Any other state hides the button.
                                satispay.btnStaAvv.Visible = False
                                If ncust = "PAGATA" Or ncust = "BRUCIATA" Or ncust = "RIVITALIZZATA" Then
                                    satispay.btnStaAvv.Visible = True
                                    satispay.btnStaAvv.Text = "RICEVUTA"
                                End If
                                If ncust = "DA PAGARE" Then
                                    satispay.btnStaAvv.Visible = True
                                    satispay.btnStaAvv.Text = "AVVISO"
                                End If
                                ' A flag of "S" means the request is already matched, so the
                                ' button offers removal and iuvAbb is shown; any other value,
                                ' absent included, offers setting the match.
                                If flabbin = "S" Then
                                    satispay.ToolTip1.SetToolTip(satispay.btnAbb, "Rimuove l'abbinamento manuale per libero utilizzo")
                                    satispay.btnAbb.BackgroundImage = My.Resources.iconaconnessioneAS
                                    satispay.iuvAbb.Visible = True
                                Else
                                    satispay.ToolTip1.SetToolTip(satispay.btnAbb, "Imposta l'abbinamento manuale per utilizzo a nome dell'utente.")
                                    satispay.btnAbb.BackgroundImage = My.Resources.iconaconnAS
                                    satispay.iuvAbb.Visible = False
                                End If

                                If abbina = "S" Then
                                    satispay.listPagati.Items.Add(sigtrib)
                                End If

                                ' Clearing first keeps the grid to this request's IUVs alone.
                                satispay.dgDettIUV.Rows.Clear()
                                ' The j1-th listaIuv is paired with the j1-th auxDigit,
                                ' codiceEnteCreditore, codiceIUV, importo and statoIuv in the
                                ' whole document, so this relies on each IUV entry carrying
                                ' exactly one of each tag, in the same order.
                                For j1 As Integer = 0 To xmlDoc.GetElementsByTagName("listaIuv").Count - 1
                                    iuvprinc = iuvprinc + 1

                                    Dim auxdigit As String = ""
                                    Dim iuvs As String = ""
                                    Dim impors As String = ""
                                    Dim ente As String = ""
                                    Dim statoiuv As String = ""

                                    auxdigit = xmlDoc.GetElementsByTagName("auxDigit").Item(j1).InnerText
                                    ente = xmlDoc.GetElementsByTagName("codiceEnteCreditore").Item(j1).InnerText
                                    ' The shown IUV number is auxDigit followed directly by
                                    ' codiceIUV.
                                    iuvs = auxdigit & xmlDoc.GetElementsByTagName("codiceIUV").Item(j1).InnerText
                                    ' The "." is swapped for "," before CDbl, which relies on the
                                    ' current culture using a comma decimal separator: "12.50"
                                    ' becomes "12,50" and parses to 12.5. impors is a String, so
                                    ' the Double goes back to text and is converted again when
                                    ' added to ipag and when formatted.
                                    impors = CDbl(xmlDoc.GetElementsByTagName("importo").Item(j1).InnerText.Replace(".", ","))
                                    statoiuv = xmlDoc.GetElementsByTagName("statoIuv").Item(j1).InnerText

                                    ipag = ipag + impors

                                    satispay.dgDettIUV.Rows.Add(iuvs, ente, "", statoiuv, CDbl(impors).ToString("C"), "", "", "", "", "")
                                Next
                                ' Two IUVs of 10.00 and 2.50 give ipag 12.5, shown in currency
                                ' format.
                                satispay.limpo.Text = ipag.ToString("C")
                            Catch ae As Exception

                            End Try
                        End If
                        ' Cart mode: rows are appended to whatever dgRich already holds, since
                        ' nothing here clears it.
                        If stridcarr <> "" Then
                            Dim iuvprinc As Integer = 0
                            For jr As Integer = 0 To xmlDoc.GetElementsByTagName("risultato").Count - 1
                                Dim curisult As Xml.XmlNode = xmlDoc.GetElementsByTagName("risultato").Item(jr)
                                Dim curipag As Xml.XmlNode
                                Dim curiuvs As Xml.XmlNode
                                Dim iz As Integer
                                Dim impstr As String = ""
                                ' First pass over this risultato's direct children: every importo
                                ' inside each listaIuv child is formatted as currency and joined
                                ' with " + ", so two amounts give "A + B + " before the tail is
                                ' cut below.
                                For i As Integer = 0 To curisult.ChildNodes.Count - 1
                                    If curisult.ChildNodes.Item(i).Name = "listaIuv" Then
                                        curipag = curisult.ChildNodes.Item(i)
                                        Dim impor As Double = 0
                                        For im As Integer = 0 To curipag.ChildNodes.Count - 1
                                            If curipag.ChildNodes.Item(im).Name = "importo" Then
                                                impor = CDbl(curipag.ChildNodes.Item(im).InnerText.Replace(".", ","))
                                                impstr = impstr & impor.ToString("C") & " + "
                                            End If

                                        Next
                                    End If
                                Next
                                ' Strips the trailing " + ", e.g. "A + B + " becomes "A + B". A
                                ' risultato with no importo leaves impstr empty, and it stays
                                ' empty.
                                If impstr <> "" Then impstr = impstr.Substring(0, impstr.Length - 3)

                                satispay.dgRich.Rows.Add()
                                ' iz is the index of the row just added; every cell below is set
                                ' by column name on that row.
                                iz = satispay.dgRich.RowCount - 1
                                ' idRichiesta, causale and estremoPagamento are taken by jr across
                                ' the whole document, so they line up with this risultato only
                                ' when each risultato holds one of each.
                                satispay.dgRich.Item("dgRichIdR", iz).Value = xmlDoc.GetElementsByTagName("idRichiesta").Item(jr).InnerText
                                Dim vpag As String = ""
                                ' Each codstatrich item is a one-character code followed by a
                                ' state name; the name is compared with statoRichiesta and the
                                ' code stored, so an item "XPAGATA" stores "X" for PAGATA. With no
                                ' match the cell is left unset.
                                For i As Integer = 0 To pagoPA.codstatrich.Items.Count - 1
                                    If pagoPA.codstatrich.Items.Item(i).ToString.Substring(1) = xmlDoc.GetElementsByTagName("statoRichiesta").Item(jr).InnerText Then
                                        vpag = pagoPA.codstatrich.Items.Item(i).ToString.Substring(0, 1)
                                        Exit For
                                    End If
                                Next i
                                If vpag <> "" Then
                                    satispay.dgRich.Item("dgrichstarich", iz).Value = vpag
                                End If

                                ' When there is no flag for this row, the row defaults to "N".
                                If Not IsNothing(curisult.SelectSingleNode("flagAbbinamentoAutomatico")) Then satispay.dgRich.Item("dgRichAbb", iz).Value = curisult.SelectSingleNode("flagAbbinamentoAutomatico").InnerText Else satispay.dgRich.Item("dgRichAbb", iz).Value = "N"
                                satispay.dgRich.Item("dgRichTrib", iz).Value = xmlDoc.GetElementsByTagName("causale").Item(jr).InnerText
                                ' When estremoPagamento has no jr-th item, the cell is left empty.
                                If Not IsNothing(xmlDoc.GetElementsByTagName("estremoPagamento").Item(jr)) Then satispay.dgRich.Item("dgRichEP", iz).Value = xmlDoc.GetElementsByTagName("estremoPagamento").Item(jr).InnerText
                                satispay.dgRich.Item("dgRichImp", iz).Value = impstr
                                ' curiuvs is the same risultato node as curisult; this second pass
                                ' fills the IUV columns.
                                curiuvs = xmlDoc.GetElementsByTagName("risultato").Item(jr)
                                For i As Integer = 0 To curiuvs.ChildNodes.Count - 1
                                    If curiuvs.ChildNodes.Item(i).Name = "listaIuv" Then
                                        Dim curiv As Xml.XmlNode = curiuvs.ChildNodes.Item(i)
                                        Dim auxdigit As String = ""
                                        Dim iuv As String = ""
                                        Dim impo As Double = 0
                                        ' When a risultato has several listaIuv, each one
                                        ' overwrites the ente, state and IUV cells, so the row
                                        ' ends up showing the last IUV while dgRichImp lists every
                                        ' amount.
                                        For im As Integer = 0 To curiv.ChildNodes.Count - 1
                                            If curiv.ChildNodes.Item(im).Name = "auxDigit" Then
                                                auxdigit = curiv.ChildNodes.Item(im).InnerText
                                            End If
                                            If curiv.ChildNodes.Item(im).Name = "codiceEnteCreditore" Then satispay.dgRich.Item("dgrichEC", iz).Value = curiv.ChildNodes.Item(im).InnerText
                                            If curiv.ChildNodes.Item(im).Name = "codiceIUV" Then
                                                iuv = curiv.ChildNodes.Item(im).InnerText
                                            End If
                                            If curiv.ChildNodes.Item(im).Name = "importo" Then
                                                impo = CDbl(curiv.ChildNodes.Item(im).InnerText.Replace(".", ","))
                                            End If
                                            If curiv.ChildNodes.Item(im).Name = "statoIuv" Then
                                                Dim vstato As String = ""
                                                ' Same one-character code scheme as codstatrich,
                                                ' applied to statoIuv through cbstatoiuv; no match
                                                ' writes an empty string.
                                                For k As Integer = 0 To pagoPA.cbstatoiuv.Items.Count - 1
                                                    If pagoPA.cbstatoiuv.Items.Item(k).ToString.Substring(1) = curiv.ChildNodes.Item(im).InnerText Then
                                                        vstato = pagoPA.cbstatoiuv.Items.Item(k).ToString.Substring(0, 1)
                                                        Exit For
                                                    End If
                                                Next k
                                                satispay.dgRich.Item("dgrichstaiuv", iz).Value = vstato
                                            End If
                                        Next im
                                        satispay.dgRich.Item("dgRichniuv", iz).Value = auxdigit & iuv

                                    End If
                                Next i
                            Next jr
                        End If
                    Else
                        esito = "La richiesta non è stata trovata."
                    End If

                Else
                    esito = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & jsonpsp
                End If
            End If
        End If
        ' Every message path ends here: the text goes into the dialog's avviso label, the dialog
        ' is shown modally, and the caller gets "NO".
        If esito <> "" Then
            msgeca.avviso.Text = esito
            msgeca.ShowDialog()
            Return "NO"
        End If

        Return "OK"

    End Function

    ''' <summary>
    ''' Looks up stridRich alone and shows its state, tariff, causale and IUVs as text in msgeca's
    ''' rich text box. Returns "KO" only when the token renewal fails and "" otherwise, whether or
    ''' not the lookup succeeded.
    ''' </summary>
    Public Async Function showdettIUV(ByVal stridRich As String, ByVal nposAut As Integer) As Task(Of String)
        If scadtoken(nposAut) < Now Then
            Dim resg = Await generatokenpagopa(nposAut)
            If resg = "KO" Then
                Return "KO"
            End If
        End If

        Dim client As New JsonPost
        Dim jsonpsp As String = ""
        Dim esito As String = ""

        Try
            client = New JsonPost(My.Settings.urlpagopa)
            ' Always queries by idRichiesta; there is no cart variant here.
            jsonpsp = client.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idRichiesta=" & stridRich, pagoToken(nposAut))
        Catch ex As Exception
            esito = "Errore durante l'invio della richiesta :" + ex.Message
        End Try
        client.Dispose()

        If esito = "" Then
            If jsonpsp = "" Then
                ' An empty reply returns without showing any dialog.
                Return ""
            Else
                If InStr(jsonpsp.ToUpper, "ESITO") Then

                    Dim xmlDoc As Xml.XmlDocument = JsonConvert.DeserializeXmlNode(jsonpsp, "root")
                    If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                        esito = "La richiesta non è andata a buon fine." & vbLf & "'" & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
                    End If
                    If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" AndAlso xmlDoc.GetElementsByTagName("risultato").Count > 0 Then
                        Try
                            ' esito is seeded with the heading before parsing, so if an exception
                            ' is caught midway the dialog shows the text built up to that point.
                            esito = "Dettaglio Pagamento :" & vbLf
                            Dim iuvprinc As Integer = 0
                            Dim ncust As String = ""
                            Dim causale As String = ""
                            Dim sigtrib As String = ""
                            Dim estrpag As String = ""
                            Dim rigadett As String = ""
                            If xmlDoc.GetElementsByTagName("statoRichiesta").Count > 0 Then
                                ncust = xmlDoc.GetElementsByTagName("statoRichiesta").Item(0).InnerText
                            End If
                            If xmlDoc.GetElementsByTagName("estremoPagamento").Count > 0 Then
                                estrpag = xmlDoc.GetElementsByTagName("estremoPagamento").Item(0).InnerText
                            End If
                            ' Unlike recxpagare, the code here comes from codiceTipoTariffario,
                            ' which selects the tariff line below.
                            If xmlDoc.GetElementsByTagName("codiceTipoTariffario").Count > 0 Then
                                sigtrib = xmlDoc.GetElementsByTagName("codiceTipoTariffario").Item(0).InnerText
                            End If
                            If xmlDoc.GetElementsByTagName("causale").Count > 0 Then
                                causale = xmlDoc.GetElementsByTagName("causale").Item(0).InnerText
                            End If
                            For j1 As Integer = 0 To xmlDoc.GetElementsByTagName("listaIuv").Count - 1
                                iuvprinc = iuvprinc + 1
                                Dim iuvs As String = ""
                                Dim stiuv As String = ""
                                Dim stimp As String = ""

                                ' Here the IUV is shown without the auxDigit prefix.
                                iuvs = xmlDoc.GetElementsByTagName("codiceIUV").Item(j1).InnerText
                                stimp = CDbl(xmlDoc.GetElementsByTagName("importo").Item(j1).InnerText.Replace(".", ",")).ToString("C")
                                stiuv = xmlDoc.GetElementsByTagName("statoIuv").Item(j1).InnerText

                                ' Each IUV adds one numbered line: the second becomes "Dettagli
                                ' IUV 2) ..." with its amount in currency format and its state.
                                rigadett = rigadett & "Dettagli IUV " & iuvprinc & ") " & iuvs & " di " & stimp & ", con stato  " & stiuv & vbLf
                            Next
                            ' The estremo di pagamento is shown only for PAGATA and BRUCIATA;
                            ' other states, RIVITALIZZATA included, show the state alone.
                            If ncust = "PAGATA" Or ncust = "BRUCIATA" Then
                                esito = esito & "Stato della Richiesta :" & ncust & " - Estremo di Pagamento : " & estrpag & vbLf
                            Else
                                esito = esito & "Stato della Richiesta :" & ncust & vbLf
                            End If
                            ' A code of 0 prints NAZIONALE and 1 prints TRENTO; any other number
                            ' prints no tariff line. An empty or non-numeric code makes CDbl
                            ' throw, the Catch swallows it, and the causale and IUV lines are left
                            ' out.
                            If CDbl(sigtrib) = 0 Then
                                esito = esito & "Tariffario : NAZIONALE"
                            End If
                            If CDbl(sigtrib) = 1 Then
                                esito = esito & "Tariffario : TRENTO"
                            End If
                            esito = esito & vbLf & "Causale : " & causale & vbLf
                            esito = esito & rigadett

                        Catch ae As Exception
                        End Try
                    Else
                        esito = "La richiesta non è stata trovata."
                    End If


                Else
                    esito = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & jsonpsp
                End If
            End If
        End If

        ' The dialog is switched to its rich text mode: the button and the avviso label are hidden
        ' and rtbAvviso is shown.
        msgeca.BtmMsg.Visible = False
        msgeca.avviso.Visible = False
        msgeca.rtbAvviso.Visible = True
        If esito <> "" Then
            msgeca.rtbAvviso.Text = esito
        Else
            msgeca.rtbAvviso.Text = "Si è verificato un errore imprevisto. Riprovare." & vbLf & "Se il problema persiste contattare WelteVo."
        End If
        msgeca.ShowDialog()
        Return ""
    End Function

End Module
