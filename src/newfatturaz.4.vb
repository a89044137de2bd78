Partial Public Class newfatturaz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Search of the panel groupFattRicev. With Tag "CONTEGGIO" it sums the lines of the documents
    ''' issued in the period (credit notes TD04 subtract) per VAT code into dgProspetto and opens
    ''' PanDett; "RICEVUTE" and "INVIATE" have no result view on this form.
    ''' </summary>
    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        If Not IsDate(DATAINIZIO.MyDate.Text) OrElse Not IsDate(DATAFINE.MyDate.Text) OrElse CDate(DATAINIZIO.MyDate.Text) > CDate(DATAFINE.MyDate.Text) Then
            msgeca.avviso.Text = "Attenzione, l'intervallo temporale indicato non è valido."
            msgeca.ShowDialog()
            Exit Sub
        End If
        If btmTrasm.Tag <> "CONTEGGIO" Then Exit Sub
        messag = ""
        Dim dt = leggi("select efatture.tipodoc, edettaglifatt.iva, edettaglifatt.ivaperc, edettaglifatt.unitario, edettaglifatt.qta, edettaglifatt.sconto, aliquoteiva.descriz " &
            "from efatture join edettaglifatt on edettaglifatt.efatt_idfatt = efatture.idfatt left join aliquoteiva on aliquoteiva.siglaiva = edettaglifatt.iva " &
            "where efatture.data between @p0 and @p1 and (@p2 = 'TUTTE' or efatture.codautos = @p2)",
            CDate(DATAINIZIO.MyDate.Text).Date, CDate(DATAFINE.MyDate.Text).Date, If(codautosRic.SelectedItem, "TUTTE").ToString)
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        Dim n = Function(v As Object) If(IsDBNull(v), 0, CDbl(v))
        Dim righe = From r In dt.AsEnumerable
                    Let segno = If(r("tipodoc").ToString = "TD04", -1, 1)
                    Let imp = segno * Math.Round(If(n(r("qta")) > 0, n(r("qta")), 1) * n(r("unitario")) * (1 - n(r("sconto")) / 100), 2, MidpointRounding.AwayFromZero)
                    Group By cod = r("iva").ToString, descr = r("descriz").ToString, perc = n(r("ivaperc")) Into g = Group, totimp = Sum(imp)
        dgProspetto.Rows.Clear()
        Dim timp As Double = 0, tiva As Double = 0
        For Each g In righe
            Dim iva = Math.Round(g.totimp * g.perc / 100, 2, MidpointRounding.AwayFromZero)
            dgProspetto.Rows.Add(g.cod, g.descr, g.totimp.ToString("C"), iva.ToString("C"), (g.totimp + iva).ToString("C"))
            timp += g.totimp
            tiva += iva
        Next
        labtitolo.Text = "SINTESI FATTURE EMESSE DAL " & DATAINIZIO.MyDate.Text & " AL " & DATAFINE.MyDate.Text
        labImponibile.Text = timp.ToString("C")
        labIva.Text = tiva.ToString("C")
        labTotale.Text = (timp + tiva).ToString("C")
        groupFattRicev.Enabled = False
        PanDett.BringToFront()
        PanDett.Visible = True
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
