' Calls the pagoPA portal through JsonPost, using a token per position from pagoToken. Before each
' call, the token is regenerated with generatokenpagopa if scadtoken shows it has expired. Each
' JSON reply is turned into an XmlDocument under a "root" element and read by tag name: codice
' tells OK from KO, descrizione carries the error text, and file or risultato carries the payload.
' stampaavvisopag fetches a payment notice and opens it as a PDF. tariffepagopa loads the price
' list into a combo box and a BindingSource, and saldocreditipratica checks a form, finds its
' tribute in that list and shows the credits that saldotributo returns. Failures are reported in
' the msgeca dialog and not thrown to the caller.
Imports System.IO
Imports System.Xml
Imports Newtonsoft.Json

Partial Module modpagoPA

    ''' <summary>
    ''' Regenerates the token only when it has expired, and returns "KO" only when that fails, so
    ''' callers test for that exact value.
    ''' </summary>
    Async Function verificatoken(nposaut As Object) As Task(Of String)
        'se il token della posizione è scaduto lo rigenero
        If modulo.scadtoken(nposaut) < Now() Then
            'generazione token pagopa
            If Await generatokenpagopa(nposaut) = "KO" Then
                Return "KO"
            End If
        End If
    End Function

    ''' <summary>
    ''' visualizza avviso di pagamento pagopa (per la stampa)
    ''' </summary>
    ''' <param name="nposaut">N. posizione del token</param>
    ''' <param name="strIdRich">Id richiesta pagamento (ottenuta da pagamentoonline)</param>
    Async Function stampaavvisopag(nposaut As Integer, strIdRich As String) As Task(Of String)
        'se il token della posizione è scaduto lo rigenero
        If modulo.scadtoken(nposaut) < Now() Then
            'generazione token pagopa
            If Await generatokenpagopa(nposaut) = "KO" Then
                ' Leaves without a result, and this function shows no message of its own when the
                ' token cannot be regenerated.
                Exit Function
            End If
        End If

        Dim jp As New JsonPost
        Dim strTmp As String = "", out As String = ""
        Try
            jp = New JsonPost(My.Settings.urlpagopa)
            strTmp = jp.getDatapago("pagamenti/sh/v1/cassetto/" & strIdRich, pagoToken(nposaut))

            strTmp = jp.getDatapago("pagamenti/sh/v1/cassetto/" & strIdRich, pagoToken(nposaut))
        Catch ex As Exception
            out = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        ' Called after the Try, so the JsonPost object is released whether or not the request
        ' threw.
        jp.Dispose()

        If out = "" Then
            ' A reply that has no ESITO anywhere, in any letter case, counts as unexpected and is
            ' shown raw to the user.
            If InStr(strTmp.ToUpper, "ESITO") Then
                Dim xRespAvv As XmlDocument = JsonConvert.DeserializeXmlNode(strTmp, "root")
                If xRespAvv.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    out = "La richiesta non è andata a buon fine." & Chr(10) &
                        "'" & xRespAvv.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
                End If

                ' A codice that is neither OK nor KO leaves out empty, so nothing is opened and no
                ' message is shown.
                If xRespAvv.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    If xRespAvv.GetElementsByTagName("file").Item(0).InnerText = "" Then
                        out = "Attenzione il sitema non ha restituito l'Avviso di Pagamento." & Chr(10) &
                            "Probabilmente lo stato della richiesta non è più 'DA PAGARE'."
                    Else
                        Dim percorsoPDF As String = modulo.CreateTemporaryFile("gec")
                        ' Drops the last four characters of the temporary path and adds .pdf, so a
                        ' name ending in ".tmp" would end in ".pdf".
                        percorsoPDF = Mid(percorsoPDF, 1, Len(percorsoPDF) - 4)
                        percorsoPDF &= ".pdf"

                        ' The file element holds Base64 text. It is written to disk, read back
                        ' whole and decoded. FileMode.Create then truncates the same path and
                        ' writes the decoded bytes, which leaves a real PDF there.
                        File.WriteAllText(percorsoPDF, xRespAvv.GetElementsByTagName("file").Item(0).InnerText)
                        Dim oReader As New StreamReader(percorsoPDF)
                        Dim bBinary As Byte()
                        Dim sBase64 As String = oReader.ReadToEnd()
                        oReader.Close()
                        oReader.Dispose()

                        bBinary = Convert.FromBase64String(sBase64)
                        Dim bBinaryWriter As New BinaryWriter(File.Open(percorsoPDF, FileMode.Create))
                        bBinaryWriter.Write(bBinary)
                        bBinaryWriter.Close()

                        ' Lets pending window messages run before the PDF is handed to
                        ' Process.Start to be opened.
                        System.Windows.Forms.Application.DoEvents()
                        Process.Start(percorsoPDF)
                    End If
                End If
            Else
                out = "Il sistema di pagamento ha restituito un messaggio inaspettato." & Chr(10) & strTmp

            End If
        End If

        ' Any error or warning collected above is shown here, once.
        If out <> "" Then
            msgeca.avviso.Text = out
            msgeca.ShowDialog()
        End If

    End Function

    ''' <summary>
    ''' The pagoPA price list (tariffepagopa) behind the tariff lists of pagoPA and satispay: its
    ''' tariff books go into cbTariffari after the prompt; the rows come back for the lists that follow.
    ''' </summary>
    Public Function tariffepagopa(cbTariffari As ComboBox) As BindingSource
        Dim dt As New DataTable
        Try
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                cn.Open()
                Using cmd As New MySql.Data.MySqlClient.MySqlCommand("select desctariffario, categoria, catalogo, codtarif, desctipprat, importi, codtipprat, tariffe from tariffepagopa order by desctariffario, categoria, catalogo, codtipprat", cn)
                    Using rdr = cmd.ExecuteReader
                        dt.Load(rdr)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' After a load error, dt stays empty, so the combo gets only the prompt and the
            ' BindingSource has no rows.
            msgeca.avviso.Text = "Errore durante il caricamento delle tariffe pagoPA :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
        cbTariffari.Items.Clear()
        ' The prompt takes index 0, ahead of every tariff book.
        cbTariffari.Items.Add("*** SELEZIONA IL TARIFFARIO ***")
        ' Distinct keeps the order in which values first appear, so the books come out sorted, as
        ' the query orders by desctariffario.
        For Each t In dt.AsEnumerable.Select(Function(r) r.Field(Of String)("desctariffario")).Distinct
            cbTariffari.Items.Add(t)
        Next
        Return New BindingSource With {.DataSource = dt}
    End Function

    ''' <summary>Free credits (paid, not matched requests) of a tribute on the portal; "" after a message when the call fails.</summary>
    Public Async Function saldotributo(npos As Integer, codice As String, tariffario As String) As Task(Of String)
        ' If the token cannot be refreshed, this returns "" without showing a message of its own.
        If Await verificatoken(npos) = "KO" Then Return ""
        Dim messaggio As String
        Try
            Using jp As New JsonPost(My.Settings.urlpagopa)
                Dim risposta = jp.getDatapago("pagamenti/sh/v1/cassetto/saldo?codiceTipoPraticaMctc=" & codice & "&codiceTipoTariffario=" & tariffario, pagoToken(npos))
                Dim xml As XmlDocument = JsonConvert.DeserializeXmlNode(risposta, "root")
                ' On success, returns the risultato text, which is the credit figure shown by the
                ' caller.
                If xml.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then Return xml.GetElementsByTagName("risultato").Item(0).InnerText
                messaggio = "La richiesta non è andata a buon fine." & vbLf & "'" & xml.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
            End Using
        Catch ex As Exception
            messaggio = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        msgeca.avviso.Text = messaggio
        msgeca.ShowDialog()
        Return ""
    End Function

    ''' <summary>
    ''' "Crediti residui" (BtnSalCred) of the practice forms, asked of the portal as iscrCerMed (CX22/DX18)
    ''' and iscrGUIACC (7O) do: the tribute the form names (its description, looked up in the pagoPA price
    ''' list tariffepagopa of the school's tariff book tipTap) and the free credits held for it.
    ''' </summary>
    Public Async Function saldocreditipratica(f As Form, tributo As String) As Task
        Dim codautos As ComboBox = ctlis(f, "codautos")
        ' Index 0 is the combo's prompt, so only a real school code gets past this check.
        If codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.", MsgBoxStyle.OkOnly)
            Return
        End If
        ' A blank value, or a prompt entry starting with "*", counts as no choice.
        If tributo.Trim = "" OrElse tributo.StartsWith("*") Then
            MsgBox("Selezionare il 'Tipo Iscrizione'.", MsgBoxStyle.OkOnly)
            Return
        End If
        ' Matches the tribute as a substring of desctipprat within the tipTap book. When several
        ' rows match, row 0 (the lowest codtarif by the order by) is used.
        Dim voce = LeggiTabella("select codtarif, desctipprat, codtipprat from tariffepagopa where desctariffario = @p0 and desctipprat like concat('%', @p1, '%') order by codtarif", tipTap, tributo.Trim)
        If voce.Rows.Count = 0 Then
            msgeca.avviso.Text = "Il tributo '" & tributo.Trim & "' non è presente nel listino pagoPA del tariffario " & tipTap & "."
            msgeca.ShowDialog()
            Return
        End If
        ' During the call, the BASE control is disabled and the attesa overlay is shown. DoEvents
        ' lets both repaint before the await.
        Dim attesa As Control = ctlis(f, "attesa"), base As Control = ctlis(f, "BASE")
        base.Enabled = False
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        ' SelectedIndex - 1 skips the prompt row, so school index 1 maps to token position 0.
        Dim n As String = Await saldotributo(codautos.SelectedIndex - 1, voce.Rows(0)("codtipprat").ToString, codTap)
        attesa.Visible = False
        base.Enabled = True
        ' "" means no figure came back, and saldotributo has already shown any error from the
        ' portal.
        If n = "" Then Return
        msgeca.avviso.Text = "I crediti pagoPA disponibili per :" & vbLf & voce.Rows(0)("codtarif").ToString & " - " & voce.Rows(0)("desctipprat").ToString & vbLf & "ammontano a " & n & " ."
        msgeca.ShowDialog()
    End Function

End Module
