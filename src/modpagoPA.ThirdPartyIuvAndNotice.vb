' Requests a single payment position for a third party from the payment portal and fills the
' form's grid with the amount and notice codes read from the returned PDF. The token slot
' `nposAut` is refreshed first if it has expired. The request item and payer are then built from
' the `satispay` form controls, and the birth town code is looked up through OleDb. The request is
' posted as JSON, and the JSON reply is converted to XML to read its outcome. On success the
' base64 PDF is decoded to a temporary file and its text is scanned. Errors are shown through the
' `msgeca` dialog.
Imports System.Data.OleDb
Imports System.Math
Imports System.Net

Partial Module modpagoPA

    ''' <summary>
    ''' Returns "KO" when the token cannot be regenerated and "OK" only when a notice code was read
    ''' from the PDF. Every other outcome returns "", whether or not a dialog was shown.
    ''' </summary>
    Public Async Function genereIUVSingoloTerzi(causalePagamento As String, codiceTipoPratica As String, nposAut As Integer, tariffario As String) As Task(Of String)

        ' The slot at `nposAut` is used again for the bearer header, so a "KO" from regeneration
        ' stops the call before any request is built.
        If scadtoken(nposAut) < Now Then
            Dim r1 As String = Await generatokenpagopa(nposAut)
            If r1 = "KO" Then
                Return "KO"
            End If
        End If

        Dim SerStringa As String = ""
        Dim myjs As New JsonPost

        ' The request always describes one practice, with the cumulative, exemption and urgency
        ' flags all set to "N".
        Dim item As New classIUV.ListaItemTerzi With
            {
                .causalePagamento = causalePagamento,
                .codiceTipoPraticaMctc = codiceTipoPratica,
                .codiceTipoTariffario = tariffario,
                .flagCumulativo = "N",
                .flagEsenzione = "N",
                .flagUrgenza = "N",
                .numeroPratiche = "1"
            }


        Dim sesso = ""
        Dim st = ""
        Dim comn = ""
        Dim prov = ""
        Dim locEst = ""

        ' `sesso` stays "" when neither choice is selected.
        If satispay.SESSO.SelectedItem = "UOMO" Then sesso = "M"
        If satispay.SESSO.SelectedItem = "DONNA" Then sesso = "F"

        ' The combo's first entry is a blank, so its index is one ahead of the table row: index 3
        ' reads row 2 of `Dprovince`.
        If satispay.PROVN.SelectedIndex > 0 Then
            prov = frmmenu.Dprovince.Item("codprov", satispay.PROVN.SelectedIndex - 1).Value.ToString
        End If

        If satispay.Loce.Text.Trim <> "" Then
            locEst = satispay.Loce.Text.Trim
        End If

        ' When no foreign state is chosen, the fixed code "III" is sent.
        If satispay.STAEST.SelectedIndex > 0 Then
            st = frmmenu.Desteri.Item("sigla", satispay.STAEST.SelectedIndex - 1).Value.ToString
        Else
            st = "III"
        End If

        Dim sqlcom As String
        ' OleDb parameters are positional, so the province must be added before the town name.
        sqlcom = "Select codced from cittaecod where codprov = "
        Dim dbc As New OleDbCommand
        Using dbp As New OleDbConnection(strconncitta)
            Try
                dbp.Open()
                dbc = New OleDbCommand
                dbc.Connection = dbp
                ' The lookup runs only for a domestic birth; with no province, `comn` stays "" and
                ' the foreign locality is used instead.
                If prov <> "" Then
                    dbc.CommandText = sqlcom & "? and comune = ?"
                    dbc.Parameters.AddWithValue("?", prov)
                    dbc.Parameters.AddWithValue("?", satispay.Locn.Text.Trim)
                    Using dbrp As OleDbDataReader = dbc.ExecuteReader
                        If dbrp.HasRows Then
                            ' If several rows match, the last one read wins.
                            While dbrp.Read
                                comn = dbrp(0).ToString
                            End While
                            dbrp.Close()
                        Else
                            SerStringa = "Attenzione il 'Comune Nascita' non è presente in archivio con la provincia selezionata."
                        End If
                    End Using
                End If
            Catch exc As Exception
                ' A failed open or query becomes the message shown below, and the request is not
                ' sent.
                SerStringa = "Errore Caricamento Province : " & vbLf & exc.Message
            End Try
            dbc.Dispose()
        End Using
        ' A database error, or a birth town missing from the chosen province, is shown to the user
        ' and the call returns "" without contacting the portal.
        If SerStringa <> "" Then
            msgeca.avviso.Text = SerStringa
            msgeca.ShowDialog()
            Return ""
        End If

        Dim Pagatore As Object
        ' `comn.Substring(4, 3)` needs a code at least seven characters long, and `CDate` throws
        ' if the birth date text is not a valid date.
        If prov <> "" Then
            Pagatore = New classIUV.PagatoreTerzi With {
                .cognome = satispay.cog.Text.Trim,
                .nome = satispay.Nom.Text.Trim,
                .flagSesso = sesso,
                .dataNascita = Format(CDate(satispay.datn.MyDate.Text), "yyyy-MM-dd"),
                .codiceComuneNascita = comn.Substring(4, 3),
                .codiceProvinciaNascita = prov,
                .codiceStatoNascita = st,
                .codiceFiscale = satispay.Codf.Text.Trim,
                .tipoPagatore = "F"
            }
        Else
            ' For a foreign birth, the locality text replaces the town and province codes.
            Pagatore = New classIUV.PagatoreTerzi With {
                .cognome = satispay.cog.Text.Trim,
                .nome = satispay.Nom.Text.Trim,
                .flagSesso = sesso,
                .dataNascita = Format(CDate(satispay.datn.MyDate.Text), "yyyy-MM-dd"),
                .localitaEsteraNascita = locEst,
                .codiceStatoNascita = st,
                .codiceFiscale = satispay.Codf.Text.Trim,
                .tipoPagatore = "F"
            }
        End If


        Dim cont As New classIUV.RootTerzi
        cont.item = item
        ' `Pagatore` is declared as `Object`, so it is cast back before being assigned.
        cont.titolareCassetto = CType(Pagatore, classIUV.PagatoreTerzi)

        Dim requestJson As String

        Dim webClient As New WebClient

        Dim response As Byte()
        Dim textreply As String = ""
        Try
            webClient.Headers("content-type") = "application/json"
            ' The token is taken from the same slot that was checked at the start.
            webClient.Headers(HttpRequestHeader.Authorization) = "Bearer " & pagoToken(nposAut)
            'Serialize the object to a Json string
            Dim requestBytes As Byte() = Text.Encoding.UTF8.GetBytes(Newtonsoft.Json.JsonConvert.SerializeObject(cont, Newtonsoft.Json.Formatting.None))

            requestJson = Text.Encoding.UTF8.GetString(requestBytes)

            'Upload the JSON string with UploadData() method
            response = webClient.UploadData(My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/inserimentospontaneosync/contoterzi", "post", requestBytes)

            ' The reply bytes are decoded as UTF-8 before being checked for content.
            textreply = System.Text.Encoding.UTF8.GetString(response)

        Catch ex As Exception
            ' Network failures and error statuses raised by `UploadData` both end here, and their
            ' message is shown later.
            SerStringa = "Errore durante l'invio della richiesta :" & vbLf & ex.Message
        End Try

        webClient.Dispose()

        Dim pagare = False

        ' An empty reply with no error returns "" without any dialog.
        If SerStringa = "" Then
            If textreply = "" Then
                Return ""
            Else
                ' `InStr` gives a position, and any nonzero value counts as True, so "esito" in
                ' any case anywhere in the reply is accepted.
                If InStr(textreply.ToUpper, "ESITO") Then
                    ' Wrapping the JSON under a "root" element lets tags be found by name at any
                    ' depth, and the first "codice" found decides the outcome.
                    Dim Xmlreply As System.Xml.XmlDocument = Newtonsoft.Json.JsonConvert.DeserializeXmlNode(textreply, "root")

                    If Xmlreply.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                        SerStringa = "La richiesta di creazione IUV non è andata a buon fine :" & vbLf & Xmlreply.GetElementsByTagName("descrizione").Item(0).InnerText
                    End If
                    If Xmlreply.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                        If Xmlreply.GetElementsByTagName("file").Count > 0 _
                                AndAlso Xmlreply.GetElementsByTagName("file").Item(0).InnerText <> "" Then
                            ' The last four characters of the temporary name are dropped and
                            ' ".pdf" appended, so a name ending in ".tmp" keeps its stem and ends
                            ' in ".pdf".
                            Dim nomefileout = CreateTemporaryFile("gec")
                            nomefileout = Mid(nomefileout, 1, Len(nomefileout) - 4)
                            nomefileout = nomefileout & ".pdf"
                            Dim Contentpdf = Xmlreply.GetElementsByTagName("file").Item(0).InnerText
                            ' The base64 text is written first, then read back, decoded and
                            ' written over the same file as binary, so the path stored in the
                            ' button's `Tag` ends up pointing at the real PDF.
                            IO.File.WriteAllText(nomefileout, Contentpdf)
                            satispay.btnAvviso.Tag = nomefileout
                            satispay.btnAvviso.Visible = True

                            Dim myreader As New IO.StreamReader(nomefileout)
                            Dim base64Data As String = myreader.ReadToEnd()
                            myreader.Close()
                            myreader.Dispose()
                            ' Convert the base64 data to a byte array.
                            Dim arrData() As Byte = Convert.FromBase64String(base64Data)

                            ' Create a new BinaryWriter object and create a new file.
                            Dim binWriter As New IO.BinaryWriter(IO.File.Open(nomefileout, IO.FileMode.Create))

                            ' Write the data to the file.  
                            binWriter.Write(arrData)

                            ' Always close the binary writer to release the file.
                            binWriter.Close()

                            Dim PDFSrc As String = String.Empty
                            Using reader As New iTextSharp.text.pdf.PdfReader(nomefileout)
                                ' Each page adds one grid row, and `PDFSrc` keeps growing, so the
                                ' scan for page n covers the text of pages 1 to n and writes into
                                ' the newest row.
                                For page As Integer = 1 To reader.NumberOfPages
                                    satispay.dgCT.Rows.Add()
                                    PDFSrc &= UglyToad.PdfPig.DocumentLayoutAnalysis.TextExtractor.ContentOrderTextExtractor.GetText(UglyToad.PdfPig.PdfDocument.Open(arrData).GetPage(page))

                                    ' split the text by linebreak to an array of strings
                                    Dim pdflines() = PDFSrc.Split(New String() {vbCrLf, vbCr, vbLf}, StringSplitOptions.None)

                                    For i = 0 To pdflines.Count - 1
                                        ' The amount is the text after "Euro" with spaces, commas
                                        ' and dots removed, then divided by 100: "Euro 1.234,56"
                                        ' becomes "123456", which is 1234.56 shown as currency.
                                        If pdflines(i).Contains("Destinatario") AndAlso pdflines(i + 1).Contains("Euro") Then
                                            Dim impo = Mid(pdflines(i + 1), InStr(pdflines(i + 1), "Euro")).Replace("Euro", "").Replace(" ", "").Replace(",", "").Replace(".", "")
                                            satispay.dgCT.Item("dgCTImpIUV", satispay.dgCT.RowCount - 1).Value = (CDbl(impo) / 100).ToString("C")
                                        End If

                                        ' After the first five characters of the next line are
                                        ' skipped and its spaces removed, the first 18 characters
                                        ' go to `dgCTniuv` and the rest to `dgCTCE`, but only when
                                        ' those 18 are numeric.
                                        If pdflines(i).Contains("pagamento abilitati") _
                                                AndAlso Not IsNothing(pdflines(i + 1)) Then
                                            Dim avviso = pdflines(i + 1).Substring(5).Replace(" ", "")
                                            If avviso.Length > 18 AndAlso IsNumeric(avviso.Substring(0, 18)) Then
                                                satispay.dgCT.Item("dgCTCE", satispay.dgCT.RowCount - 1).Value = avviso.Substring(18)
                                                satispay.dgCT.Item("dgCTniuv", satispay.dgCT.RowCount - 1).Value = avviso.Substring(0, 18)

                                                ' Setting `pagare` here is what makes the function
                                                ' return "OK".
                                                pagare = True
                                            End If
                                        End If
                                    Next
                                Next
                                reader.Close()
                            End Using

                        End If
                    End If
                Else
                    ' A reply without an outcome field is shown with its raw text.
                    SerStringa = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & textreply
                End If
            End If
        End If

        ' With no error and no notice read, such as an "OK" reply without a file, the call returns
        ' "" silently.
        If SerStringa = "" And pagare = False Then
            Return ""
        Else
            If SerStringa <> "" Then

                ' The button is hidden before an error message is shown.
                msgeca.BtmMsg.Visible = False
                msgeca.avviso.Text = SerStringa
                msgeca.ShowDialog()
            End If
            If pagare Then
                Return ("OK")
            End If

        End If


        ' This line is reached only when an error was shown and no notice was read.
        Return ""

    End Function

End Module
