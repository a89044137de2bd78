' Creates one pagoPA spontaneous payment request for a single practice and reports the resulting
' request id to the Satispay form and the calling form. It first refreshes the token slot
' `nposAut` in the shared `scadtoken`/`pagoToken` arrays if it has expired. When `abbman` is "S"
' it builds payer data from the calling form, looking up the birth municipality code in the
' `cittaecod` table. It then posts a `Root` with one `ListaItem`, reads the cart id from the
' reply, and queries the request by that cart id. The result is "KO" on token failure, "OK" only
' after a successful creation, and "" otherwise.
Imports System.Data.OleDb
Imports GarbeTo.classIUV
Imports GarbeTo.modulo
Imports GarbeTo.msgeca
Imports GarbeTo.frmmenu
Imports System.Net
Imports Newtonsoft.Json
Imports System.Text.Json
Imports System.Text
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web.UI.WebControls
Imports System.Xml
Partial Module modpagoPA

    ''' <summary>
    ''' `fmChiam` is late-bound, so every control it names (`SESSO`, `PROVN`, `Locn`, `IdRichpa` and
    ''' others) must exist on the calling form, or the call fails at run time.
    ''' </summary>
    Public Async Function genereIUVSingoloAsyncPR(causalePagamento As String, codiceTipoPratica As String, fmChiam As Object, nposAut As Integer, abbman As String, strTariffario As String) As Task(Of String)
        Dim pagatore As Object

        ' A negative comparison means the stored expiry is earlier than now, so a new token is
        ' requested before any call.
        If Date.Compare(scadtoken(nposAut), Now) < 0 Then
            Dim resGeneraToken = Await generatokenpagopa(nposAut)
            If resGeneraToken = "KO" Then
                Return "KO"
            End If

        End If
        Dim esito As String = ""
        Dim JP As New JsonPost
        Dim ListItem As New GarbeTo.classIUV.ListaItem With {
            .causalePagamento = causalePagamento,
            .codiceTipoPraticaMctc = codiceTipoPratica,
            .flagAggregato = "N",
            .codiceTipoTariffario = strTariffario,
            .flagCumulativo = "N",
            .flagEsenzione = "N",
            .flagUrgenza = "N",
            .numeroPratiche = "1",
            .flagAbbinamentoAutomatico = abbman
        }
        Dim sesso As String = ""
        Dim codstato As String = ""
        Dim codcomnasc As String = ""
        Dim codprovnasc As String = ""
        Dim locnascestero As String = ""
        If abbman = "S" Then
            If fmChiam.SESSO.SelectedItem = "UOMO" Then
                sesso = "M"
            End If
            If fmChiam.SESSO.SelectedItem = "DONNA" Then
                sesso = "F"
            End If
            ' The combo's first entry has no row in `Dprovince`, so selecting item 3 reads row 2.
            If fmChiam.PROVN.SelectedIndex > 0 Then
                codprovnasc = frmmenu.Dprovince("codprov", fmChiam.PROVN.SelectedIndex - 1).Value.ToString
            End If
            If fmChiam.Loce.Text.Trim <> "" Then
                locnascestero = fmChiam.Loce.Text.Trim
            End If
            If fmChiam.STAEST.SelectedIndex > 0 Then
                codstato = frmmenu.Desteri("sigla", fmChiam.STAEST.SelectedIndex - 1).Value.ToString
            Else
                ' The code "III" is sent whenever no foreign state beyond the first combo entry is
                ' chosen.
                codstato = "III"
            End If


            Const squeryComuniProvince = "Select codced from cittaecod where codprov = "
            Dim cmd2 As New OleDbCommand
            Using conncitta As New OleDbConnection(strconncitta)
                Try
                    conncitta.Open()
                    cmd2 = New OleDbCommand
                    cmd2.Connection = conncitta
                    If codprovnasc <> "" Then
                        ' OleDb binds `?` placeholders by position, not by name, so the two
                        ' `AddWithValue` calls must stay in this order.
                        cmd2.CommandText = squeryComuniProvince & "? and comune = ?"
                        cmd2.Parameters.AddWithValue("codprov", codprovnasc)
                        cmd2.Parameters.AddWithValue("comune", CStr(fmChiam.Locn.Text.Trim))
                        Using aacom As OleDbDataReader = cmd2.ExecuteReader
                            If aacom.HasRows Then
                                ' If several rows match, the last one read wins.
                                While aacom.Read
                                    codcomnasc = aacom(0).ToString
                                End While
                                aacom.Close()
                            Else
                                esito = "Attenzione il 'Comune Nascita' non è presente in archivio con la provincia selezionata."
                            End If
                        End Using
                    End If

                Catch ex As Exception
                    esito = "Errore Caricamento Province : " & vbLf & ex.Message
                End Try
                cmd2.Dispose()
            End Using
            ' Any lookup error or missing municipality shows the message and returns "" before the
            ' service is contacted.
            If esito <> "" Then
                msgeca.avviso.Text = esito
                msgeca.ShowDialog()
                Return ""
            End If

            ' A resolved province selects the domestic payer shape with municipality and province
            ' codes. Otherwise the foreign birth locality is sent instead.
            If codprovnasc <> "" Then
                pagatore = New classIUV.Pagatore With {
        .cognome = fmChiam.cog.Text.Trim,
        .nome = fmChiam.Nom.Text.Trim,
        .flagSesso = sesso,
        .dataNascita = Format((CDate(fmChiam.datn.MyDate.Text)), "yyyy-MM-dd"),
        .codiceComuneNascita = codcomnasc.Substring(4, 3),
        .codiceProvinciaNascita = codprovnasc,
        .codiceStatoNascita = codstato,
        .codiceFiscale = fmChiam.Codf.Text.Trim,
        .tipoPagatore = "F",
        .flagPagatoreOpEsterno = "S"
    }
            Else

                pagatore = New classIUV.Pagatore With {
        .cognome = fmChiam.cog.Text.Trim,
        .nome = fmChiam.Nom.Text.Trim,
        .flagSesso = sesso,
        .dataNascita = Format((CDate(fmChiam.datn.MyDate.Text)), "yyyy-MM-dd"),
        .localitaEsteraNascita = locnascestero,
        .codiceStatoNascita = codstato,
        .codiceFiscale = fmChiam.Codf.Text.Trim,
        .tipoPagatore = "F",
        .flagPagatoreOpEsterno = "S"
    }
            End If
        End If

        Dim root As New classIUV.Root
        root.listaItem = New List(Of classIUV.ListaItem) From {ListItem}
        If abbman = "S" Then
            root.pagatore = pagatore
        End If
        Dim CliIUV As New WebClient
        Dim jsonResponse As String = ""
        Dim datapago As String = ""
        Dim idCarrello As String = ""

        Try

            CliIUV.Headers("content-type") = "application/json"
            CliIUV.Headers(HttpRequestHeader.Authorization) = "Bearer " & pagoToken(nposAut)

            ' The request body is encoded as UTF-8, and the response is decoded the same way.
            Dim requestData As Byte() = Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(root, Newtonsoft.Json.Formatting.None))
            jsonResponse = Encoding.UTF8.GetString(requestData)


            ' `UploadData` runs synchronously, so the calling thread waits for the reply even
            ' inside this Async function.
            Dim responseData As Byte() = CliIUV.UploadData(My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/inserimentospontaneosync", "post", requestData)
            jsonResponse = Encoding.UTF8.GetString(responseData)

        Catch ex As Exception
            esito = "Errore durante l'invio della richiesta :" & vbLf & ex.Message
        End Try
        CliIUV.Dispose()


        If esito = "" Then
            ' An empty reply returns "" with no message shown.
            If jsonResponse = "" Then

                Return ""
            End If
            ' Only a reply containing "ESITO", in any case, is parsed. Any other reply is shown as
            ' unexpected.
            If InStr(jsonResponse.ToUpper, "ESITO") <> 0 Then
                ' The JSON is wrapped under a "root" element so `GetElementsByTagName` can find
                ' "codice" at any depth. Each lookup uses the first occurrence.
                Dim xmlDoc = JsonConvert.DeserializeXmlNode(jsonResponse, "root")
                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    esito = "La richiesta di creazione IUV non è andata a buon fine :" & vbLf & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText
                Else
                    If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                        idCarrello = xmlDoc.GetElementsByTagName("idCarrello").Item(0).InnerText
                        ' The cart id is shown on the Satispay form and drives the follow-up query
                        ' below.
                        satispay.lidcarrello.Text = idCarrello

                        Try

                            JP = New JsonPost(My.Settings.urlpagopa)
                            ' The second call queries the request-search endpoint for this cart
                            ' id, reusing the same token slot.
                            datapago = JP.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & idCarrello, pagoToken(nposAut))

                        Catch ex As Exception
                            esito = "Errore durante l'invio della richiesta :" & ex.Message
                        End Try
                        JP.Dispose()
                        If esito = "" Then
                            ' If this reply lacks "ESITO", `esito` stays empty and the function
                            ' returns "" silently.
                            If InStr(datapago.ToUpper, "ESITO") <> 0 Then
                                xmlDoc = JsonConvert.DeserializeXmlNode(datapago, "root")
                                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                                    esito = "Si è verificato un errore durante la creazione della richiesta :" & vbLf & "'" & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
                                End If

                                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                                    satispay.lIdRich.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                                    ' Combo entries take the form "idRichiesta- (causale)".
                                    satispay.cbEleTrib.Items.Add(xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText & "- (" & causalePagamento & ")")
                                    esito = "Creazione della Richiesta effettuata correttamente." & vbLf

                                    If abbman = "S" Then
                                        satispay.listPagati.Items.Add(codiceTipoPratica)
                                        ' The field that receives the request id depends on the
                                        ' practice code and on the calling form's name. A form
                                        ' named ISCRNAUT gets none here.
                                        If codiceTipoPratica = "1N" Or codiceTipoPratica = "P1N" Or codiceTipoPratica = "4C" Or codiceTipoPratica = "5C" Then
                                            fmChiam.IdRichpaes.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText

                                        ElseIf fmChiam.name.ToString.ToUpper = "ISCRALTRO" Then
                                            ' The button's Tag "PP" routes the id to `IdRichpaPP`
                                            ' instead of `IdRichpa`.
                                            If satispay.btnGenIUV.Tag = "PP" Then
                                                fmChiam.IdRichpaPP.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                                            Else
                                                fmChiam.IdRichpa.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                                            End If
                                        Else

                                            If fmChiam.name.ToString.ToUpper <> "ISCRNAUT" Then
                                                fmChiam.IdRichpa.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                                            End If

                                        End If

                                        esito = esito & "E' possibile effettuare la 'STAMPA AVVISO PAGAMENTO' da consegnare all'utente, oppure procedere al pagamento tramite il pulsante 'Paga con Satispay'."
                                    Else

                                        esito = esito & "E' possibile procedere al pagamento tramite il pulsante 'Paga con Satispay'."
                                    End If

                                End If
                            End If
                        End If
                    Else
                        ' This branch is reached when "codice" is neither "OK" nor "KO".
                        esito = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & jsonResponse
                    End If
                End If
            Else
                esito = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & jsonResponse
            End If
        End If

        ' Reaching here with an empty message, for example a search reply without "ESITO", ends
        ' quietly with "".
        If esito = "" Then
            Return ""
        End If
        ' `BtmMsg` is hidden before the dialog is shown for this result.
        msgeca.BtmMsg.Visible = False
        msgeca.avviso.Text = esito
        msgeca.ShowDialog()
        ' Both success texts contain "Paga con Satispay", so "OK" is returned exactly when the
        ' request was created, and every error message yields "".
        If InStr(esito, "Paga con Satispay") <> 0 Then
            Return "OK"
        Else
            Return ""
        End If
    End Function
End Module
