''' <summary>
''' Satispay payment of pagoPA notices, written from the captions and tooltips: the free
''' payment panel (basefree/gbPagofree) recovers a notice by number and creditor or from the reader's
''' pagoPA code, pays it with Satispay (the QR the customer scans in gbcode, the timer t asking
''' through worker whether it is paid), saves it and prints its receipt; the cart and the
''' third-party notices are paid through the same panel; searches of the payments made. Satispay
''' is reached at My.Settings.urlsatispay with the satiPago.pagoSati model (request_type VERIFY or
''' PAYMENT, amounts in euro cents).
''' </summary>
Partial Public Class satispay

    ''' <summary>The Satispay payment under way (id, code_identifier, amounts).</summary>
    Private pagamento As Newtonsoft.Json.Linq.JObject
    ''' <summary>Fiscal code of the third-party payer whose notice is being paid, empty for the others.</summary>
    Private pagatoreterzi As String = ""
    ''' <summary>Lines of the receipt or list printed by documentodastampare.</summary>
    Private righestampa As New List(Of String)

    ''' <summary>A Satispay call: GET of percorso, or POST of richiesta as JSON.</summary>
    Private Shared Function ChiamaSatispay(percorso As String, Optional richiesta As Object = Nothing) As Newtonsoft.Json.Linq.JObject
        Using wc As New Net.WebClient
            wc.Encoding = System.Text.Encoding.UTF8
            wc.Headers(Net.HttpRequestHeader.ContentType) = "application/json"
            Dim risposta = If(richiesta Is Nothing, wc.DownloadString(My.Settings.urlsatispay & percorso), wc.UploadString(My.Settings.urlsatispay & percorso, Newtonsoft.Json.JsonConvert.SerializeObject(richiesta)))
            Return Newtonsoft.Json.Linq.JObject.Parse(risposta)
        End Using
    End Function

    ''' <summary>"PAGAMENTO LIBERO": the free payment panel, for the school picked.</summary>
    Private Sub btnFree_Click(sender As Object, e As EventArgs) Handles btnFree.Click
        codautos2.SelectedIndex = codautos.SelectedIndex
        base.Visible = False
        basefree.BringToFront()
        basefree.Visible = True
    End Sub

    ''' <summary>Back from the free payment: closes the form opened for it from the menu, else returns to the cart, refreshed.</summary>
    Private Sub btnbackfree_Click(sender As Object, e As EventArgs) Handles btnbackfree.Click
        If t.Enabled Then btnBackQR_Click(sender, e)
        If basefree.Tag IsNot Nothing AndAlso CBool(basefree.Tag) Then
            Close()
        Else
            basefree.Visible = False
            base.Visible = True
            If gbCarrello.Visible Then btnAggRich_Click(sender, e)
        End If
    End Sub

    ''' <summary>"Nuovo Pagamento": an empty panel.</summary>
    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        For Each c In {txtniuv, txtcodEC, txtcausale, txtcreest, txtfee, txtimptot, txtstato, txtIdoperazione, txtdataop, txtesitopagam, txtbarcode}
            c.Clear()
        Next
        txtimpo.Clear()
        pagatoreterzi = ""
        btnPagfree.Enabled = False
        btnSRfree.Visible = False
        btnnew.Visible = False
    End Sub

    ''' <summary>"Acquisisce i dati da lettore": the reader types the notice's pagoPA code (PAGOPA|002|notice|creditor|cents) into txtbarcode, ended by Enter.</summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        txtbarcode.Clear()
        txtbarcode.Focus()
    End Sub

    Private Sub txtbarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtbarcode.KeyDown
        If e.KeyCode = Keys.Enter Then btnRecupera_Click(sender, e)
    End Sub

    ''' <summary>"Recupera": the notice (from the code read, or its number and creditor) as Satispay verifies it.</summary>
    Private Async Sub btnRecupera_Click(sender As Object, e As EventArgs) Handles btnRecupera.Click
        Dim campi = txtbarcode.Text.Trim.Split("|"c)
        If campi.Length = 5 AndAlso campi(0).ToUpper = "PAGOPA" Then
            txtniuv.Text = campi(2)
            txtcodEC.Text = campi(3)
            txtbarcode.Clear()
        End If
        Dim richiesta As New satiPago.pagoSati With {.request_type = "VERIFY", .payment_notice_number = txtniuv.Text.Trim, .domain_id = txtcodEC.Text.Trim}
        If Not (richiesta.payment_notice_number Like New String("#"c, 18) AndAlso richiesta.domain_id Like New String("#"c, 11)) Then
            MsgBox("Indicare il numero avviso (18 cifre) e il codice fiscale dell'ente creditore (11 cifre), oppure leggerli con il lettore.")
            Exit Sub
        End If
        Dim avviso As Newtonsoft.Json.Linq.JObject
        Try
            avviso = Await Task.Run(Function() ChiamaSatispay("pagopa", richiesta))
        Catch ex As Exception
            MsgBox("Errore durante l'invio della richiesta :" & vbLf & ex.Message)
            Exit Sub
        End Try
        If avviso("status").ToString <> "OK" Then
            MsgBox(avviso("message").ToString)
            Exit Sub
        End If
        Dim impo As Double = CLng(avviso("amount_unit")) / 100, fee As Double = CLng(avviso("fee_unit")) / 100
        txtcausale.Text = avviso("description").ToString
        txtcreest.Text = avviso("creditor").ToString
        txtimpo.Text = impo.ToString("N2")
        txtfee.Text = fee.ToString("N2")
        txtimptot.Text = (impo + fee).ToString("N2")
        txtstato.Text = avviso("notice_status").ToString
        txtIdoperazione.Clear()
        txtdataop.Clear()
        txtesitopagam.Clear()
        btnPagfree.Enabled = txtstato.Text = "DA PAGARE"
        btnSRfree.Visible = False
    End Sub

    ''' <summary>"CONFERMA PAGAMENTO" (enabled by Recupera for a notice to pay): the Satispay payment, its QR shown until the customer pays.</summary>
    Private Async Sub btnPagfree_Click(sender As Object, e As EventArgs) Handles btnPagfree.Click
        If codautos2.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola.")
            Exit Sub
        End If
        Dim richiesta As New satiPago.pagoSati With {.request_type = "PAYMENT", .payment_notice_number = txtniuv.Text.Trim, .domain_id = txtcodEC.Text.Trim, .amount_unit = CLng(Math.Round(CDbl(txtimpo.Text) * 100))}
        Try
            pagamento = Await Task.Run(Function() ChiamaSatispay("pagopa", richiesta))
        Catch ex As Exception
            MsgBox("Errore durante l'invio della richiesta :" & vbLf & ex.Message)
            Exit Sub
        End Try
        If pagamento("status").ToString = "KO" Then
            MsgBox(pagamento("message").ToString)
            Exit Sub
        End If
        Dim qr As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.QR_CODE, .Options = New ZXing.Common.EncodingOptions With {.Width = 200, .Height = 200}}
        PictureBox1.Image = qr.Write(pagamento("code_identifier").ToString)
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        txtesitopagam.Text = "IN ATTESA DEL PAGAMENTO SATISPAY"
        btnPagfree.Enabled = False
        gbcode.BringToFront()
        gbcode.Visible = True
        stoppa = False
        t.Interval = 2000
        t.Start()
    End Sub

    ''' <summary>Every tick asks Satispay, off the form's thread, how the payment under way stands.</summary>
    Private Sub t_Tick(sender As Object, e As EventArgs) Handles t.Tick
        If Not worker.IsBusy AndAlso pagamento IsNot Nothing Then worker.RunWorkerAsync(pagamento("id").ToString)
    End Sub

    Private Sub worker_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles worker.DoWork
        e.Result = ChiamaSatispay("pagopa/" & e.Argument.ToString)
    End Sub

    ''' <summary>Paid: the panel shows and saves it; cancelled: the wait ends. No answer this time: the next tick asks again.</summary>
    Private Sub worker_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles worker.RunWorkerCompleted
        If stoppa OrElse e.Error IsNot Nothing Then Exit Sub
        Dim stato = CType(e.Result, Newtonsoft.Json.Linq.JObject), esito = stato("status").ToString
        If esito <> "ACCEPTED" AndAlso esito <> "CANCELED" Then Exit Sub
        t.Stop()
        gbcode.Visible = False
        If esito = "ACCEPTED" Then
            PagamentoEseguito(stato)
        Else
            txtesitopagam.Text = "PAGAMENTO ANNULLATO"
            btnPagfree.Enabled = True
        End If
    End Sub

    ''' <summary>Confirm of the QR panel: asks at once whether the customer has paid.</summary>
    Private Sub btmconfQR_Click(sender As Object, e As EventArgs) Handles btmconfQR.Click
        t_Tick(sender, e)
    End Sub

    ''' <summary>"ANNULLA": stops waiting and cancels the payment at Satispay (one paid meanwhile is saved all the same).</summary>
    Private Async Sub btnBackQR_Click(sender As Object, e As EventArgs) Handles btnBackQR.Click
        stoppa = True
        t.Stop()
        gbcode.Visible = False
        txtesitopagam.Text = "PAGAMENTO ANNULLATO"
        btnPagfree.Enabled = True
        Dim id = pagamento("id").ToString
        Try
            Dim esito = Await Task.Run(Function() ChiamaSatispay("pagopa/" & id & "/cancel", New Object))
            If esito("status").ToString = "ACCEPTED" Then PagamentoEseguito(esito)
        Catch ex As Exception
            MsgBox("Errore durante l'invio della richiesta :" & vbLf & ex.Message)
        End Try
    End Sub

    ''' <summary>The payment accepted: shown, saved in satispay.pagamenti and on the notice's row of iuvpagam.</summary>
    Private Sub PagamentoEseguito(p As Newtonsoft.Json.Linq.JObject)
        Dim impo As Double = CLng(p("amount_unit")) / 100, fee As Double = CLng(p("fee_unit")) / 100, data = CDate(p("accepted_date"))
        txtIdoperazione.Text = p("operation_id").ToString
        txtdataop.Text = data.ToString("dd/MM/yyyy HH:mm")
        txtesitopagam.Text = "PAGAMENTO ESEGUITO"
        txtstato.Text = "PAGATO"
        btnPagfree.Enabled = False
        btnSRfree.Visible = True
        btnnew.Visible = True
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn), cmd As New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO satispay.pagamenti (idpagamento, codautos, niuv, dominio, ente, causale, impo, fee, imptot, datapag, operid, esito, codfis) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12)", conn)
                conn.Open()
                Dim valori As Object() = {p("id").ToString, codautos2.Text, txtniuv.Text.Trim, txtcodEC.Text.Trim, txtcreest.Text, txtcausale.Text, impo, fee, impo + fee, data, txtIdoperazione.Text, txtesitopagam.Text, pagatoreterzi}
                For i = 0 To valori.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, valori(i))
                Next
                cmd.ExecuteNonQuery()
                cmd.CommandText = "UPDATE iuvpagam SET fee = @p7, imptot = @p8, datapag = @p9, staiuvpt = 'P', idpagamento = @p0, operid = @p10 WHERE niuv = @p2"
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il salvataggio del pagamento :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
        pagatoreterzi = ""
    End Sub

    ''' <summary>"RICEVUTA" of the payment shown.</summary>
    Private Sub btnSRfree_Click(sender As Object, e As EventArgs) Handles btnSRfree.Click
        Ricevuta(txtniuv.Text.Trim)
    End Sub

    ''' <summary>Prints the Satispay receipt of the notice niuv, as saved.</summary>
    Private Sub Ricevuta(niuv As String)
        Dim dt = LeggiTabella("SELECT * FROM satispay.pagamenti WHERE niuv = @p0", niuv)
        If dt.Rows.Count = 0 Then
            MsgBox("Nessun pagamento Satispay per l'avviso " & niuv & ".")
            Exit Sub
        End If
        Dim r = dt.Rows(0)
        Stampa({"RICEVUTA DI PAGAMENTO pagoPA CON SATISPAY", "Autoscuola: " & r("codautos").ToString, "Ente creditore: " & r("ente").ToString & " (" & r("dominio").ToString & ")",
                "Numero avviso: " & niuv, "Causale: " & r("causale").ToString, "Importo: " & CDbl(r("impo")).ToString("C"), "Commissioni: " & CDbl(r("fee")).ToString("C"),
                "Totale pagato: " & CDbl(r("imptot")).ToString("C"), "Data pagamento: " & CDate(r("datapag")).ToString("dd/MM/yyyy HH:mm"),
                "Identificativo pagamento: " & r("idpagamento").ToString, "Id operazione: " & r("operid").ToString})
    End Sub

    ''' <summary>Preview of the lines given, printed by documentodastampare.</summary>
    Private Sub Stampa(righe As IEnumerable(Of String))
        righestampa = righe.ToList
        anteprima.Document = documentodastampare
        anteprima.ShowDialog(Me)
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Using f As New Font("Arial", 10)
            For i = 0 To righestampa.Count - 1
                e.Graphics.DrawString(righestampa(i), f, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + i * 20)
            Next
        End Using
    End Sub

    ''' <summary>"CONFERMA PAGAMENTO" of the third-party panel: its notice paid through the free payment panel, in the payer's name.</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim riga = If(dgCT.CurrentRow, dgCT.Rows.Cast(Of DataGridViewRow).LastOrDefault)
        If riga Is Nothing OrElse Convert.ToString(riga.Cells("dgCTniuv").Value) = "" Then
            MsgBox("Generare prima lo IUV conto terzi.")
            Exit Sub
        End If
        Dim scuola = If(base.Visible, codautos, codautos2).SelectedIndex
        btnnew_Click(sender, e)
        txtniuv.Text = riga.Cells("dgCTniuv").Value.ToString
        txtcodEC.Text = riga.Cells("dgCTCE").Value.ToString
        pagatoreterzi = Codf.Text.Trim
        gbTerzi.Visible = False
        btnFree_Click(sender, e)
        codautos2.SelectedIndex = scuola
        btnRecupera_Click(sender, e)
    End Sub

    ''' <summary>"PAGA CON SATISPAY": the cart's requests and totals brought up to date, then its first notice to pay goes to the free payment panel.</summary>
    Private Async Sub btnPaga_Click(sender As Object, e As EventArgs) Handles btnPaga.Click
        If Not Await AggiornaRichieste() Then Exit Sub
        gbCarrello.BringToFront()
        gbCarrello.Visible = True
        Dim dapagare = dgRich.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) Convert.ToString(r.Cells("dgrichstaiuv").Value) = "D")
        If dapagare Is Nothing Then
            MsgBox("Il carrello non ha IUV da pagare.")
            Exit Sub
        End If
        btnnew_Click(sender, e)
        txtniuv.Text = dapagare.Cells("dgRichniuv").Value.ToString
        txtcodEC.Text = dapagare.Cells("dgrichEC").Value.ToString
        btnFree_Click(sender, e)
        btnRecupera_Click(sender, e)
    End Sub

    ''' <summary>Opens a search panel with the schools in its list, the one in use picked.</summary>
    Private Sub ApriRicerca(pannello As GroupBox, scuole As ComboBox)
        scuole.Items.Clear()
        scuole.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        scuole.SelectedIndex = If(base.Visible, codautos, codautos2).SelectedIndex
        pannello.BringToFront()
        pannello.Visible = True
    End Sub

    ''' <summary>Search of Satispay payments.</summary>
    Private Sub btnCercaPag_Click(sender As Object, e As EventArgs) Handles btnCercaPag.Click
        ApriRicerca(gbRicerca, codautos3)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        gbRicerca.Visible = False
    End Sub

    ''' <summary>The search filters exclude each other.</summary>
    Private Sub cbFiltro_CheckedChanged(sender As Object, e As EventArgs) Handles cbCausale.CheckedChanged, cbIdPagam.CheckedChanged, cbDataPag.CheckedChanged, cbNiuv.CheckedChanged
        If Not CType(sender, CheckBox).Checked Then Exit Sub
        For Each c In {cbCausale, cbIdPagam, cbDataPag, cbNiuv}
            If c IsNot sender Then c.Checked = False
        Next
    End Sub

    ''' <summary>"CERCA": the school's Satispay payments by the filter ticked, with their count and totals.</summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If codautos3.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola.")
            Exit Sub
        End If
        Dim filtro As String = "", valori As New List(Of Object) From {codautos3.Text, txtCampoRic.Text.Trim}
        If cbCausale.Checked Then
            filtro = " AND causale LIKE @p1"
            valori(1) = "%" & txtCampoRic.Text.Trim & "%"
        ElseIf cbIdPagam.Checked Then
            filtro = " AND idpagamento = @p1"
        ElseIf cbNiuv.Checked Then
            filtro = " AND niuv = @p1"
        ElseIf cbDataPag.Checked Then
            If Not IsDate(iuvDal.MyDate.Text) OrElse Not IsDate(iuvAl.MyDate.Text) Then
                MsgBox("Indicare le date DAL e AL.")
                Exit Sub
            End If
            filtro = " AND DATE(datapag) BETWEEN @p1 AND @p2"
            valori(1) = CDate(iuvDal.MyDate.Text)
            valori.Add(CDate(iuvAl.MyDate.Text))
        End If
        Dim dt = LeggiTabella("SELECT * FROM satispay.pagamenti WHERE codautos = @p0" & filtro & " ORDER BY datapag", valori.ToArray)
        dgRisul.Rows.Clear()
        For Each r As DataRow In dt.Rows
            dgRisul.Rows.Add(r("ente"), r("niuv"), r("causale"), CDbl(r("impo")).ToString("C"), CDbl(r("fee")).ToString("C"), r("idpagamento"), r("dominio"), CDbl(r("imptot")).ToString("C"), CDate(r("datapag")).ToString("dd/MM/yyyy HH:mm"), "RICEVUTA")
        Next
        risCount.Text = dt.Rows.Count.ToString
        risImpo.Text = dt.AsEnumerable.Sum(Function(r) CDbl(r("impo"))).ToString("C")
        risFee.Text = dt.AsEnumerable.Sum(Function(r) CDbl(r("fee"))).ToString("C")
        risUtile.Text = ""
    End Sub

    ''' <summary>The receipt buttons of the found payments, of a request's notices and of the third-party notices.</summary>
    Private Sub dgRisul_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgRisul.CellContentClick
        If e.RowIndex >= 0 AndAlso dgRisul.Columns(e.ColumnIndex).Name = "dgrisSR" Then Ricevuta(Convert.ToString(dgRisul("dgrisNiuv", e.RowIndex).Value))
    End Sub

    Private Sub dgDettIUV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDettIUV.CellContentClick
        If e.RowIndex >= 0 AndAlso dgDettIUV.Columns(e.ColumnIndex).Name = "dgDiuvStampa" Then Ricevuta(Convert.ToString(dgDettIUV("dgDiuvniuv", e.RowIndex).Value))
    End Sub

    Private Sub dgCT_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCT.CellContentClick
        If e.RowIndex >= 0 AndAlso dgCT.Columns(e.ColumnIndex).Name = "dgCTSR" Then Ricevuta(Convert.ToString(dgCT("dgCTniuv", e.RowIndex).Value))
    End Sub

    ''' <summary>Search of the third-party payments.</summary>
    Private Sub btnCercaTerzi_Click(sender As Object, e As EventArgs) Handles btnCercaTerzi.Click
        ApriRicerca(gbCercaTerzi, codautos5)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        gbCercaTerzi.Visible = False
    End Sub

    ''' <summary>"CERCA": the third-party payments of a fiscal code, within the payment dates when given.</summary>
    Private Sub btnCerca_Click(sender As Object, e As EventArgs) Handles btnCerca.Click
        If codautos5.SelectedIndex <= 0 OrElse codfiscerca.Text.Trim.Length <> 16 Then
            MsgBox("Selezionare l'autoscuola e indicare il codice fiscale del pagatore.")
            Exit Sub
        End If
        Dim valori As New List(Of Object) From {codautos5.Text, codfiscerca.Text.Trim.ToUpper}
        If IsDate(ricDal.MyDate.Text) AndAlso IsDate(ricAl.MyDate.Text) Then valori.AddRange({CDate(ricDal.MyDate.Text), CDate(ricAl.MyDate.Text)})
        Dim dt = LeggiTabella("SELECT * FROM satispay.pagamenti WHERE codautos = @p0 AND codfis = @p1" & If(valori.Count > 2, " AND DATE(datapag) BETWEEN @p2 AND @p3", "") & " ORDER BY datapag", valori.ToArray)
        dgTer.Rows.Clear()
        For Each r As DataRow In dt.Rows
            dgTer.Rows.Add(r("causale"), r("niuv"), r("dominio"), "PAGATO", r("ente"), CDbl(r("impo")).ToString("C"), CDbl(r("fee")).ToString("C"), CDbl(r("imptot")).ToString("C"), CDate(r("datapag")).ToString("dd/MM/yyyy HH:mm"), r("operid"), "RICEVUTA", r("codfis"))
        Next
    End Sub

    Private Sub dgTer_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTer.CellContentClick
        If e.RowIndex >= 0 AndAlso dgTer.Columns(e.ColumnIndex).Name = "dgterSR" Then Ricevuta(dgTer("dgTerIUV", e.RowIndex).Value.ToString)
    End Sub

    ''' <summary>"ELENCO": the list of the third-party payments found.</summary>
    Private Sub printterzi_Click(sender As Object, e As EventArgs) Handles printterzi.Click
        If dgTer.RowCount = 0 Then
            MsgBox("Nessun pagamento da stampare.")
            Exit Sub
        End If
        Stampa({"PAGAMENTI CONTO TERZI - " & codfiscerca.Text.Trim.ToUpper}.Concat(dgTer.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("  ", {"dgterdatap", "dgTerIUV", "dgtercausale", "dgterimpo", "dgterfee", "dgtertotpag"}.Select(Function(c) Convert.ToString(r.Cells(c).Value))))))
    End Sub

End Class
