' Lets the user edit one invoice detail line and print the invoice. The edit handler copies the
' selected visible row of the elefatture grid into the detail form fields and switches which
' panels are shown. Printing runs through the print dialog and then raises documentodastampare's
' page events. stampatestata draws the fixed page header and the column band. stampadettagli draws
' the rows below it, starting at row index elempartenza and at vertical position rigoY. Both of
' those are form-level values that stampadettagli advances, so they carry over from one page to
' the next.
Imports System.Drawing.Printing
Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    Private Sub gtnModdett_Click(sender As Object, e As EventArgs) Handles btnModdett.Click

        ' Does nothing when the grid has no rows or every row is hidden, so CurrentRow is never
        ' read on an empty or fully filtered grid.
        If (elefatture.RowCount = 0 Or elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0) Then
        Else

            ' Brings the detail group to the front and hides the header, electronic-invoice and
            ' button panels, so only the edit form can be used.
            GroupDettFattura.BringToFront()
            GroupDettaglio.Text = " Modifica Dettaglio Fattura"
            panFE.Visible = False
            groupIntesta.Visible = False
            panButton.Visible = False
            GroupDettaglio.Visible = True

            ' Stops Timer3, starts Timer1 and Timer2 with both moveToRight flags cleared, and
            ' disables Panel2 while the detail is being edited.
            Timer3.Enabled = False
            moveToRight = False
            moveToRight2 = False
            Timer1.Enabled = True
            Timer2.Enabled = True
            Panel2.Enabled = False
            GroupDatiDoc.Visible = False

            ' Resets every field to its default before loading, so a field left empty in this row
            ' does not keep a value from an earlier edit; quantity defaults to 1.
            descr.Text = ""
            qta.Text = "1"
            txtTipo.Text = ""
            txtValore.Text = ""
            AliIva.SelectedIndex = 0
            modIva.SelectedIndex = 0
            costo1.Text = ""
            SCONTO.Text = ""

            codricdettaglio.Text = elefatture.Item("eleiddett", elefatture.CurrentRow.Index).Value

            If elefatture.Item("eledescrizione", elefatture.CurrentRow.Index).Value.ToString <> "" Then
                descr.Text = elefatture.Item("eledescrizione", elefatture.CurrentRow.Index).Value.ToString
            End If

            ' These cells are copied only when they are not Nothing; otherwise the blank values
            ' set above stay.
            If Not IsNothing(elefatture.Item("eleCodTipo", elefatture.CurrentRow.Index).Value) Then
                txtTipo.Text = elefatture.Item("eleCodTipo", elefatture.CurrentRow.Index).Value.ToString
            End If

            If Not IsNothing(elefatture.Item("eleCodVal", elefatture.CurrentRow.Index).Value) Then
                txtValore.Text = elefatture.Item("eleCodVal", elefatture.CurrentRow.Index).Value.ToString
            End If

            ' The withholding combo is first reset to its first entry and then set by matching the
            ' cell's text against its items.
            cmbRitenuta.SelectedIndex = 0
            If Not IsNothing(elefatture.Item("eleritenuta", elefatture.CurrentRow.Index).Value) Then
                cmbRitenuta.SelectedItem = elefatture.Item("eleritenuta", elefatture.CurrentRow.Index).Value.ToString
            End If

            If Not IsNothing(elefatture.Item("eleqta", elefatture.CurrentRow.Index).Value) Then
                If elefatture.Item("eleqta", elefatture.CurrentRow.Index).Value.ToString <> "" Then

                    ' Quantity is parsed with CDbl in the current culture and rounded to two
                    ' decimals away from zero. For example, 2.125 becomes 2.13 (banker's rounding
                    ' would give 2.12) and 3 becomes 3.00.
                    qta.Text = Math.Round(CDbl(elefatture.Item("eleqta", elefatture.CurrentRow.Index).Value.ToString), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                End If

            End If

            If Not IsNothing(elefatture.Item("elesconto", elefatture.CurrentRow.Index).Value) Then
                SCONTO.Text = Math.Round(CDbl(elefatture.Item("elesconto", elefatture.CurrentRow.Index).Value.ToString), 2, MidpointRounding.AwayFromZero).ToString("0.00")
            End If

            If elefatture.Item("eleprezzo", elefatture.CurrentRow.Index).Value.ToString <> "" Then
                costo1.Text = Math.Round(CDbl(elefatture.Item("eleprezzo", elefatture.CurrentRow.Index).Value.ToString), 2, MidpointRounding.AwayFromZero).ToString("0.00")

            End If

            ' Searches gridIVA for the rate whose trimmed ivaSigla equals the row's trimmed
            ' ELEIVACOD. The combo index is the grid index plus one, so a match on grid row 2
            ' selects item 3. If nothing matches, AliIva keeps index 0 from the reset.
            For i As Integer = 0 To gridIVA.RowCount - 1
                If elefatture.Item("ELEIVACOD", elefatture.CurrentRow.Index).Value.ToString.Trim = gridIVA.Item("ivaSigla", i).Value.ToString.Trim Then
                    AliIva.SelectedIndex = i + 1
                    Exit For
                End If
            Next

            modIva.SelectedIndex = 0
        End If

    End Sub
    Private Sub BtnStampanti_Click(sender As Object, e As EventArgs) Handles BtnStampanti.Click

        ' The print dialog opens only when controllafattura returns True.
        If controllafattura() = True Then
            finestrastampa.Document = documentodastampare

            ' Printer settings are copied to the document only when the dialog returns OK;
            ' cancelling prints nothing.
            If finestrastampa.ShowDialog = Windows.Forms.DialogResult.OK Then
                documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
                ' These flags are set after the dialog has closed, so they apply only the next
                ' time the dialog is shown.
                finestrastampa.AllowSelection = True
                finestrastampa.AllowSomePages = True
                ' StandardPrintController prints without the progress dialog that the default
                ' controller shows.
                documentodastampare.PrintController = New StandardPrintController
                finestrastampa.Document.Print()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws the page header at fixed coordinates in the printer's default units of hundredths of
    ''' an inch. Nothing is assigned as a return value, so it returns Nothing and all its output
    ''' goes through e.Graphics.
    ''' </summary>
    Private Function stampatestata(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As System.Drawing.Printing.PrintPageEventArgs

        Dim fontArial8 As New Font("Times New Roman", 9)
        Dim fontArial10 As New Font("Times New Roman", 10)
        Dim fontArial14 As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontarial11b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontarial20b As New Font("Times New Roman", 14, FontStyle.Bold)
        Dim fonttitiolo As New Font("Times New Roman", 9, FontStyle.Bold)

        Dim blackpen As New Pen(Color.Black, 0.5)

        Dim format As New StringFormat()
        format.Alignment = StringAlignment.Near
        format.LineAlignment = StringAlignment.Near

        ' Issuer details are read from the gridAutos row whose index equals
        ' codautos.SelectedIndex, so the combo and the grid must list issuers in the same order.
        e.Graphics.DrawString(gridAutos.Item("autDenom", codautos.SelectedIndex).Value.ToString, fontArial8, Brushes.Black, 25, 40)
        e.Graphics.DrawString(gridAutos.Item("autIndir", codautos.SelectedIndex).Value.ToString, fontArial8, Brushes.Black, 25, 55)
        e.Graphics.DrawString(gridAutos.Item("autLoc", codautos.SelectedIndex).Value.ToString + " - " + gridAutos.Item("autCap", codautos.SelectedIndex).Value.ToString + " (" + gridAutos.Item("autProv", codautos.SelectedIndex).Value.ToString + ")", fontArial8, Brushes.Black, 25, 70)
        e.Graphics.DrawString("TEL. " + gridAutos.Item("autRecap", codautos.SelectedIndex).Value.ToString, fontArial8, Brushes.Black, 25, 85)
        e.Graphics.DrawString("PARTITA I.V.A.  : " + gridAutos.Item("autIva", codautos.SelectedIndex).Value.ToString, fonttitiolo, Brushes.Black, 25, 100)

        e.Graphics.DrawLine(blackpen, 30, 135, 770, 135)

        e.Graphics.DrawString("FATTURA", fontarial20b, Brushes.Black, 630, 190)


        e.Graphics.DrawString("Numero Fattura", fontArial10, Brushes.Black, 600, 230)
        e.Graphics.DrawString("Data Emissione", fontArial10, Brushes.Black, 600, 250)

        ' The number is printed as number-suffix/year when bis has text, for example 12-B/<year>,
        ' and as number/year otherwise. The year comes from parsing the date text with CDate in
        ' the current culture.
        If bis.Text.Trim() <> "" Then
            e.Graphics.DrawString(nfattura.Text & "-" & bis.Text & "/" & Year(CDate(datafattura.MyDate.Text)), fontarial11b, Brushes.Black, 700, 230)
        Else
            e.Graphics.DrawString(nfattura.Text & "/" & Year(CDate(datafattura.MyDate.Text)), fontarial11b, Brushes.Black, 700, 230)
        End If


        e.Graphics.DrawString(datafattura.MyDate.Text, fontarial11b, Brushes.Black, 700, 250)

        ' Val reads only the leading numeric part of the text. The stamp line appears only when
        ' that value is positive, and the amount is formatted as currency in the current culture.
        If Val(impoBolloT.Text) > 0 Then
            e.Graphics.DrawString("Importo Bollo", fontArial10, Brushes.Black, 600, 270)
            e.Graphics.DrawString(CDbl(impoBolloT.Text).ToString("C"), fontarial11b, Brushes.Black, 700, 270)
        End If
        e.Graphics.DrawString("DESTINATARIO", fontArial14, Brushes.Black, 30, 190)
        ' Recipient type 1 prints the surname, name and tax code. Types 4 and 5 print the company
        ' name and VAT number. Any other type leaves the recipient block empty under its heading.
        If tipoCliente.SelectedIndex = 1 Then
            e.Graphics.DrawString(cognome.Text.Trim + "  " + nome.Text.Trim, fontArial8, Brushes.Black, 30, 220)
            e.Graphics.DrawString(indicompleto.Text, fontArial8, Brushes.Black, 30, 235)
            e.Graphics.DrawString(cap.Text + "  " + citta.Text + " (" + prov.Text + ")", fontArial8, Brushes.Black, 30, 250)
            e.Graphics.DrawString("C.F. " + codfisc.Text, fonttitiolo, Brushes.Black, 30, 265)
        End If

        If tipoCliente.SelectedIndex = 4 Or tipoCliente.SelectedIndex = 5 Then
            e.Graphics.DrawString(denom.Text.Trim, fontArial8, Brushes.Black, 30, 220)
            e.Graphics.DrawString(indicompleto.Text.Trim, fontArial8, Brushes.Black, 30, 235)
            e.Graphics.DrawString(cap.Text + "  " + citta.Text + " (" + prov.Text + ")", fontArial8, Brushes.Black, 30, 250)
            e.Graphics.DrawString("Part.I.V.A. " + piva.Text, fonttitiolo, Brushes.Black, 30, 265)
        End If

        ' The reason text is wrapped inside a 780 by 40 box, so text that runs past 40 units in
        ' height is clipped.
        Dim rect As New Rectangle(30, 330, 780, 40)

        If txtCausale.Text.Trim <> "" Then
            e.Graphics.DrawString("Causale", fontArial14, Brushes.Black, 30, 310)
            e.Graphics.DrawString(txtCausale.Text, fontArial8, Brushes.Black, rect, format)
        End If

        ' Grey band with white column headings. Their x positions match the right-aligned values
        ' that stampadettagli draws at 524, 618 and 775, and the centred VAT code at 663.
        Dim rect2 As Rectangle
        rect2 = New Rectangle(30, 375, 770, 20)

        Dim blackpen2 As New Pen(Color.Gray, 0)
        e.Graphics.DrawRectangle(blackpen2, rect2)
        e.Graphics.FillRectangle(Brushes.Gray, rect2)

        e.Graphics.DrawString("DESCRIZIONE", fonttitiolo, Brushes.White, 35, 380)
        e.Graphics.DrawString("U.M.", fonttitiolo, Brushes.White, 454, 380)
        e.Graphics.DrawString("Q.TA'", fonttitiolo, Brushes.White, 489, 380)
        e.Graphics.DrawString("PREZZO", fonttitiolo, Brushes.White, 562, 380)
        e.Graphics.DrawString("I.V.A.", fonttitiolo, Brushes.White, 645, 380)
        e.Graphics.DrawString("IMPORTO", fonttitiolo, Brushes.White, 710, 380)

    End Function

    ''' <summary>
    ''' Prints visible rows from index elempartenza onward and stops before any row that would pass
    ''' y 1050. In that case it stores the row index to resume from and asks for another page.
    ''' </summary>
    Public Function stampadettagli(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As System.Drawing.Printing.PrintPageEventArgs
        ' Creazione dello stile tipo di carattere
        Dim fontArial7 As New Font("Times New Roman", 8)
        Dim fontArial8 As New Font("Times New Roman", 9)
        Dim fontArial10 As New Font("Times New Roman", 10)
        Dim fontArial14 As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontarial11b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontarial20b As New Font("Times New Roman", 14, FontStyle.Bold)
        Dim fonttitiolo As New Font("Times New Roman", 9, FontStyle.Bold)

        Dim blackpen As New Pen(Color.Black, 0.5)

        Dim format As New StringFormat()
        Dim format2 As New StringFormat()

        format.Alignment = StringAlignment.Near
        format.LineAlignment = StringAlignment.Near

        format2.Alignment = StringAlignment.Far

        Dim rect2 As Rectangle
        rect2 = New Rectangle(30, 375, 770, 20)

        Dim blackpen2 As New Pen(Color.Gray, 0)

        Dim rect7 As Rectangle
        rect7 = New Rectangle(30, 330, 780, 40)

        Dim misure As SizeF
        misure = New SizeF
        misure = e.Graphics.MeasureString("CERTIFICATO MEDICO", fontArial7)

        Dim ripassata As Boolean = False
        Dim altezzatesto, rigapartenza As Integer
        altezzatesto = 0
        rigapartenza = elempartenza

        For i As Integer = rigapartenza To elefatture.RowCount - 1

            altezzatesto = 0
            ' Hidden rows are skipped, so a filtered grid prints only its visible lines.
            If elefatture.Rows(i).Visible = True Then
                'calcolo l'altezza del testo

                altezzatesto = e.Graphics.MeasureString(elefatture.Item("eledescrizione", i).Value.ToString, fontArial7, 430).ToSize.Height

                ' Example: with rigoY at 1040 and a row 14 high, 1054 is greater than 1050. That
                ' row becomes elempartenza and the loop ends, so the row is drawn on the next
                ' page.
                If rigoY + altezzatesto > 1050 Then
                    ripassata = True
                    elempartenza = i
                    Exit For
                End If
                ' Each printed row reduces elementidastampare by one.
                elementidastampare = elementidastampare - 1 'ESEGUE CALCOLO PER IL PAGINA...        

                ' Shades the row across the full table width, with the height of the wrapped
                ' description.
                rect2 = New Rectangle(30, rigoY, 770, e.Graphics.MeasureString(elefatture.Item("eledescrizione", i).Value.ToString, fontArial7, 430).ToSize.Height)

                e.Graphics.DrawRectangle(blackpen2, rect2)
                e.Graphics.FillRectangle(Brushes.Gainsboro, rect2)
                ' The description box is 430 wide and 100 tall, so a description taller than 100
                ' is clipped.
                rect7 = New Rectangle(30, rigoY, 430, 100)
                'END RETTANGOLO 1
                'SET IN MANNIERA PIU DINAMICA I CAMPI 
                e.Graphics.DrawString(elefatture.Item("eleqta", i).Value.ToString, fontArial7, Brushes.Black, 524, rigoY, format2)
                e.Graphics.DrawString(CDbl(elefatture.Item("eleprezzo", i).Value.ToString()).ToString("C"), fontArial7, Brushes.Black, 618, rigoY, format2)
                ' format2 is shared by every column. It is switched to Center only for the VAT
                ' code and then set back to Far, because the total on the next line and the next
                ' row's quantity rely on right alignment.
                format2.Alignment = StringAlignment.Center
                e.Graphics.DrawString(elefatture.Item("ELEIVACOD", i).Value.ToString, fontArial7, Brushes.Black, 663, rigoY, format2)
                format2.Alignment = StringAlignment.Far 'RIPRISTINO ALLINEAMENTO NECESSARIO PER PROSEGUIRE
                e.Graphics.DrawString(CDbl(elefatture.Item("eleimpotot", i).Value.ToString()).ToString("C"), fontArial7, Brushes.Black, 775, rigoY, format2)
                e.Graphics.DrawString(elefatture.Item("eledescrizione", i).Value.ToString, fontArial7, Brushes.Black, rect7, format)
                ' Moves rigoY down by the description height measured at width 415 plus 5 units of
                ' spacing; for example, a 14-high description advances it by 19.
                rigoY = rigoY + 5 + e.Graphics.MeasureString(elefatture.Item("eledescrizione", i).Value.ToString, fontArial7, 415).ToSize().Height 'aggiungo un pó di distacco tra le righe e aiuto per il calciolo del rigo
            End If
        Next

        ' Setting HasMorePages to True makes the document raise the page event again, and
        ' elempartenza tells the next call where to resume. False ends the print job.
        If ripassata = True Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If


        Return Nothing

    End Function
End Class
