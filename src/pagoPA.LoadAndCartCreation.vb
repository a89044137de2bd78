Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json

Partial Class pagoPA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Schools of the menu and the pagoPA price list (tariffepagopa) behind the tariff lists of
    ''' "Crea Carrelli": tariff book → category → catalogue → tribute.
    ''' </summary>
    Private Sub pagoPA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is a placeholder, so school i of frmmenu.dAutoscuole ends up at combo index i+1.
        ' Other handlers subtract 1 to get the position back.
        codautos.Items.Clear()
        codautos.Items.Add("*** SELEZIONA L'AUTOSCUOLA ***")
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
        Next
        ' With exactly one school, so two items counting the placeholder, that school is
        ' preselected. Otherwise the placeholder is selected.
        codautos.SelectedIndex = If(codautos.Items.Count = 2, 1, 0)
        For Each cb In {codautos2, codautos3}
            cb.Items.Clear()
            ' The other two combos get identical items, so the same index arithmetic works on all
            ' three.
            cb.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
            cb.SelectedIndex = 0
        Next
        tarifBs = tariffepagopa(cbTariffari)
        ' ptarif is set to -1 so the cbTariffari handler treats index 0 as a new choice and resets
        ' the dependent lists.
        ptarif = -1
        cbTariffari.SelectedIndex = 0
    End Sub

    ''' <summary>Catalogues of the category picked (the tribute lists follow cbCatal0).</summary>
    Private Sub cbCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCategoria.SelectedIndexChanged
        ' The rebuild is skipped when the same category is reselected and its catalogues are
        ' already listed. If only the placeholder is present, the list is rebuilt anyway.
        If pcateg = cbCategoria.SelectedIndex AndAlso cbCatal0.Items.Count > 1 Then Exit Sub
        pcateg = cbCategoria.SelectedIndex
        cbCatal0.Items.Clear()
        cbCatal0.Items.Add("*** SELEZIONA IL CATALOGO ***")
        If cbCategoria.SelectedIndex > 0 Then
            Dim dt As DataTable = tarifBs.DataSource
            ' This collects the distinct catalogues of the rows that match both the selected
            ' tariff book and the selected category, in first-appearance order.
            For Each c In dt.AsEnumerable.Where(Function(r) r.Field(Of String)("desctariffario") = cbTariffari.SelectedItem AndAlso r.Field(Of String)("categoria") = cbCategoria.SelectedItem).Select(Function(r) r.Field(Of String)("catalogo")).Distinct
                cbCatal0.Items.Add(c)
            Next
        End If
        ' Items.Clear leaves no selection, so setting index 0 raises the cbCatal0 handler. pcatag
        ' = -1 makes that handler rebuild the tribute lists.
        pcatag = -1
        cbCatal0.SelectedIndex = 0
    End Sub

    ''' <summary>A tribute picked is added to the cart after its payment reason (GbMission).</summary>
    Private Sub btnAddCarr_Click(sender As Object, e As EventArgs) Handles btnAddCarr.Click
        If codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
        ElseIf cbTrib.SelectedIndex <= 0 Then
            MsgBox("Selezionare la tariffa da aggiungere al carrello.")
        Else
            txtEsamin.Text = ""
            ' Panel1 stays disabled while the reason panel is open. btnConfMiss and btnBackMiss
            ' enable it again.
            Panel1.Enabled = False
            GbMission.BringToFront()
            GbMission.Visible = True
            txtEsamin.Focus()
        End If
    End Sub

    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If dgListaPagamenti.CurrentRow Is Nothing Then Exit Sub
        dgListaPagamenti.Rows.RemoveAt(dgListaPagamenti.CurrentRow.Index)
        ' Once the cart is empty, the school can be changed again.
        If dgListaPagamenti.Rows.Count = 0 Then
            codautos.Enabled = True
            btmdel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sends the cart lines as one spontaneous request (a line per tribute, quantity as number of
    ''' procedures), then stores the cart (salvacarrello) and its requests and notices
    ''' (AggiornaCarrello). An expired token is renewed first.
    ''' </summary>
    Private Async Sub btnConCarr_Click(sender As Object, e As EventArgs) Handles btnConCarr.Click
        If dgListaPagamenti.Rows.Count = 0 Then
            MsgBox("Il carrello non contiene nessun pagamento.")
            Exit Sub
        End If
        If MsgBox("Si conferma la generazione degli IUV per il carrello ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        Dim npos As Integer = codautos.SelectedIndex - 1
        ' The token is regenerated only when it has expired. AndAlso skips generation for a valid
        ' token, and a KO aborts before the request is built.
        If scadtoken(npos) < Now AndAlso Await generatokenpagopa(npos) = "KO" Then Exit Sub
        Dim root As New classIUV.Root With {.listaItem = New List(Of classIUV.ListaItem)}
        For Each r As DataGridViewRow In dgListaPagamenti.Rows
            ' The quantity in dgListTot becomes numeroPratiche. flagAggregato is set to N on every
            ' line.
            root.listaItem.Add(New classIUV.ListaItem With {.causalePagamento = r.Cells("dgListDescr").Value.ToString, .codiceTipoPraticaMctc = r.Cells("dgListCodTrib").Value.ToString.Trim,
                .flagAggregato = "N", .codiceTipoTariffario = r.Cells("dgListTariffario").Value.ToString, .flagCumulativo = r.Cells("dgListCum").Value.ToString,
                .flagEsenzione = r.Cells("dgListEse").Value.ToString, .flagUrgenza = r.Cells("dgListUrg").Value.ToString, .numeroPratiche = r.Cells("dgListTot").Value.ToString,
                .flagAbbinamentoAutomatico = r.Cells("dgListAbb").Value.ToString})
        Next
        Dim messaggio As String = ""
        Try
            Using wc As New Net.WebClient()
                wc.Headers("content-type") = "application/json"
                wc.Headers(Net.HttpRequestHeader.Authorization) = "Bearer " & pagoToken(npos)
                ' The root object is sent as compact UTF-8 JSON and authorised with the bearer
                ' token of the selected school.
                Dim risposta = System.Text.Encoding.UTF8.GetString(wc.UploadData(My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/inserimentospontaneosync", "POST",
                    System.Text.Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(root, Newtonsoft.Json.Formatting.None))))
                ' The JSON reply is turned into XML under a "root" element so fields can be found
                ' by tag name. If the codice tag is missing, Item(0) is Nothing and the exception
                ' lands in the Catch.
                Dim xml = JsonConvert.DeserializeXmlNode(risposta, "root")
                If xml.GetElementsByTagName("codice").Item(0).InnerText <> "OK" Then
                    messaggio = "La richiesta di creazione IUV non è andata a buon fine :" & vbLf & xml.GetElementsByTagName("descrizione").Item(0).InnerText
                Else
                    Dim idCarrello = xml.GetElementsByTagName("idCarrello").Item(0).InnerText
                    ' The cart is saved with the current time and the school code before its
                    ' requests and notices are read.
                    salvacarrello(Now, codautos.SelectedItem.ToString, idCarrello)
                    AggiornaCarrello(idCarrello, npos)
                    ' The lines are cleared only on success, so after a refusal or an error they
                    ' stay in place for another attempt.
                    dgListaPagamenti.Rows.Clear()
                    codautos.Enabled = True
                    messaggio = "Carrello N° " & idCarrello & " creato correttamente."
                End If
            End Using
        Catch ex As Exception
            messaggio = "Errore durante l'invio della richiesta :" & vbLf & ex.Message
        End Try
        ' A single message box reports the new cart, the portal's refusal, or the exception text.
        msgeca.avviso.Text = messaggio
        msgeca.ShowDialog()
    End Sub

End Class
