Partial Public Class newfatturaz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Search of the panel groupFattRicev, shown in PanDett. "CONTEGGIO" sums the lines of the
    ''' documents issued in the period (credit notes TD04 subtract) per VAT code; "INVIATE" lists
    ''' the same documents one by one (number, date and customer); "RICEVUTE" lists the documents
    ''' received in the period from the e-invoicing service (ricevute).
    ''' </summary>
    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        If Not IsDate(DATAINIZIO.MyDate.Text) OrElse Not IsDate(DATAFINE.MyDate.Text) OrElse CDate(DATAINIZIO.MyDate.Text) > CDate(DATAFINE.MyDate.Text) Then
            msgeca.avviso.Text = "Attenzione, l'intervallo temporale indicato non è valido."
            msgeca.ShowDialog()
            Exit Sub
        End If
        Dim elenco As Boolean = btmTrasm.Tag <> "CONTEGGIO"
        messag = ""
        dgProspetto.Rows.Clear()
        Dim timp As Double = 0, tiva As Double = 0
        If btmTrasm.Tag = "RICEVUTE" Then
            ricevute()
        Else
            Dim dt = leggi("select efatture.idfatt, efatture.tipodoc, efatture.numero, efatture.bis, efatture.data, destinatari.intestatario, edettaglifatt.iva, edettaglifatt.ivaperc, " &
                "edettaglifatt.unitario, edettaglifatt.qta, edettaglifatt.sconto, aliquoteiva.descriz from efatture join edettaglifatt on edettaglifatt.efatt_idfatt = efatture.idfatt " &
                "left join aliquoteiva on aliquoteiva.siglaiva = edettaglifatt.iva left join destinatari on destinatari.efatt_idfatt = efatture.idfatt " &
                "where efatture.data between @p0 and @p1 and (@p2 = 'TUTTE' or efatture.codautos = @p2) order by efatture.data, efatture.numero, efatture.idfatt",
                CDate(DATAINIZIO.MyDate.Text).Date, CDate(DATAFINE.MyDate.Text).Date, If(codautosRic.SelectedItem, "TUTTE").ToString)
            Dim n = Function(v As Object) If(IsDBNull(v), 0, CDbl(v))
            ' The VAT is reckoned per rate within each row of the result (a VAT code, or a document).
            Dim righe = From r In dt.AsEnumerable
                        Let segno = If(r("tipodoc").ToString = "TD04", -1, 1)
                        Let imp = segno * Math.Round(If(n(r("qta")) > 0, n(r("qta")), 1) * n(r("unitario")) * (1 - n(r("sconto")) / 100), 2, MidpointRounding.AwayFromZero)
                        Let chiave = If(elenco, r("idfatt").ToString, r("iva").ToString)
                        Let cod = If(elenco, r("numero").ToString & If(r("bis").ToString = "", "", " / " & r("bis").ToString), r("iva").ToString)
                        Let descr = If(elenco, Format(r("data"), "dd/MM/yyyy") & "  " & r("intestatario").ToString, r("descriz").ToString)
                        Group By chiave, cod, descr, perc = n(r("ivaperc")) Into totimp = Sum(imp)
                        Let ivarate = Math.Round(totimp * perc / 100, 2, MidpointRounding.AwayFromZero)
                        Group By chiave, cod, descr Into imponibile = Sum(totimp), iva = Sum(ivarate)
            For Each g In righe
                dgProspetto.Rows.Add(g.cod, g.descr, g.imponibile.ToString("C"), g.iva.ToString("C"), (g.imponibile + g.iva).ToString("C"))
                timp += g.imponibile
                tiva += g.iva
            Next
        End If
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        dgProspetto.Columns(0).HeaderText = If(elenco, "NUMERO", "COD. I.V.A.")
        labtitolo.Text = If(elenco, groupFattRicev.Text.Trim.ToUpper, "SINTESI FATTURE EMESSE") & " DAL " & DATAINIZIO.MyDate.Text & " AL " & DATAFINE.MyDate.Text
        ' The service gives no amounts of a received document.
        Dim importi As Boolean = btmTrasm.Tag <> "RICEVUTE"
        labImponibile.Text = If(importi, timp.ToString("C"), "")
        labIva.Text = If(importi, tiva.ToString("C"), "")
        labTotale.Text = If(importi, (timp + tiva).ToString("C"), "")
        groupFattRicev.Enabled = False
        PanDett.BringToFront()
        PanDett.Visible = True
    End Sub

    ''' <summary>
    ''' The documents received by the school chosen (each school with "TUTTE") and delivered in the
    ''' period: the same document list of the e-invoicing service that aggiornaFxT reads for an
    ''' issued document (cycle "V"), asked for the received ones (cycle "A") of each year of the
    ''' period with the school's account. Number, delivery date, type and SdI file name of each.
    ''' </summary>
    Private Sub ricevute()
        Dim inizio = CDate(DATAINIZIO.MyDate.Text).Date, fine = CDate(DATAFINE.MyDate.Text).Date
        Try
            For i As Integer = 0 To gridAutos.Rows.Count - 1
                If codautosRic.SelectedItem.ToString <> "TUTTE" AndAlso codautosRic.SelectedIndex <> i Then Continue For
                If IsDBNullOrEmpty(gridAutos("autFaptu", i).Value) Then Continue For
                For anno As Integer = inizio.Year To fine.Year
                    Dim jp As New JsonPost(My.Settings.urlfatturapertutti & "listadocumenti/" & gridAutos("autFaptu", i).Value.ToString & "/WelteVo1")
                    Dim risposta As String = jp.postDatanew(New Dictionary(Of String, String) From {{"ciclo", "A"}, {"esercizio", anno.ToString}}, "post", "")
                    jp.Dispose()
                    If risposta = "" Then Continue For
                    For Each d As Xml.XmlNode In Newtonsoft.Json.JsonConvert.DeserializeXmlNode(risposta, "root").GetElementsByTagName("documenti")
                        Dim campo = Function(nome As String) If(d(nome) Is Nothing, "", d(nome).InnerText)
                        If Not IsDate(campo("dataConsegna")) OrElse CDate(campo("dataConsegna")).Date < inizio OrElse CDate(campo("dataConsegna")).Date > fine Then Continue For
                        dgProspetto.Rows.Add(campo("numero"), Format(CDate(campo("dataConsegna")), "dd/MM/yyyy") & "  " & campo("tipo") & "  " & campo("nomeFile"))
                    Next
                Next
            Next
        Catch ex As Exception
            messag = "Errore durante la ricerca delle fatture ricevute :" & vbLf & ex.Message
        End Try
    End Sub

    ''' <summary>One page: the title, the rows of dgProspetto and the totals.</summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Dim f As New Font("Times New Roman", 9)
        Dim fb As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim dx As New StringFormat With {.Alignment = StringAlignment.Far}
        Dim x() As Integer = {30, 120, 560, 660, 770}
        e.Graphics.DrawString(labtitolo.Text, fb, Brushes.Black, 30, 40)
        Dim y As Integer = 80
        For c As Integer = 0 To 4
            e.Graphics.DrawString(dgProspetto.Columns(c).HeaderText, fb, Brushes.Black, x(c), y, If(c >= 2, dx, StringFormat.GenericDefault))
        Next
        e.Graphics.DrawLine(Pens.Black, 30, y + 20, 770, y + 20)
        For Each r As DataGridViewRow In dgProspetto.Rows
            y += 25
            For c As Integer = 0 To 4
                e.Graphics.DrawString(Convert.ToString(r.Cells(c).Value), f, Brushes.Black, x(c), y, If(c >= 2, dx, StringFormat.GenericDefault))
            Next
        Next
        y += 35
        e.Graphics.DrawLine(Pens.Black, 30, y - 5, 770, y - 5)
        e.Graphics.DrawString(Label15.Text, fb, Brushes.Black, x(1), y)
        e.Graphics.DrawString(labImponibile.Text, fb, Brushes.Black, x(2), y, dx)
        e.Graphics.DrawString(labIva.Text, fb, Brushes.Black, x(3), y, dx)
        e.Graphics.DrawString(labTotale.Text, fb, Brushes.Black, x(4), y, dx)
        e.HasMorePages = False
    End Sub

End Class
