' Prints the rows of the results grid dgRic as a paged report. Each page has a heading with the
' search criteria and the totals held in totvendita and totannulli, a bordered table, and a footer
' with the print time and page number. stampaade draws one page per call. It shares the fields
' rigo, elementi and numeropagina across calls, so it can resume at the first row not yet printed
' and tell the caller through HasMorePages whether another page is needed.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one printed page and must be called once per PrintPage event. The field elementi
    ''' carries the first grid row of the page across calls, so it and numeropagina must be 0 when a
    ''' print job starts. Only "ADE" and "GARBETO" draw a table; any other value prints only the
    ''' footer.
    ''' </summary>
    Private Function stampaade(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sTipo As String) As System.Drawing.Printing.PrintPageEventArgs
        ' Any failing statement, such as a cell that cannot be converted, is skipped and drawing
        ' goes on with the next statement, so one bad row does not stop the page.
        On Error Resume Next
        Dim carattere As New Font("Times New Roman", 9)
        Dim caratterepic As New Font("Times New Roman", 8)
        Dim carattereg As New Font("Times New Roman", 11)
        Dim caratterep As New Font("Times New Roman", 7, FontStyle.Bold)
        Dim caratterem As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim caratterebi As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim caratterebig As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim pen As New Pen(Color.Black, 0.5)
        ' This is the y position of the first data row, just below the heading separator drawn at
        ' y 290. The same starting value serves every page, so each page begins its rows at the
        ' same height.
        rigo = 300
        Dim i As Integer

        If sTipo = "ADE" Then
            e.Graphics.DrawString("DOCUMENTI TROVATI NEL CASSETTO FISCALE, AUTOSCUOLA CODICE " & autosR.SelectedItem.ToString, carattereg, Brushes.Black, 25, 100)
            If ricSing.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString("DATA OGGETTO DELLA RICERCA : " & ricSing.MyDate.Text, carattereg, Brushes.Black, 25, 125)
            If ricDal.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString("DATA RICERCA DAL : " & ricDal.MyDate.Text & " AL : " & ricAl.MyDate.Text, carattereg, Brushes.Black, 25, 125)
            If txtnscontrino.Text.Trim <> "" Then e.Graphics.DrawString("RICERCA PER NUMERO DOCUMENTO : " & txtnscontrino.Text & " AL : " & ricAl.MyDate.Text, carattereg, Brushes.Black, 25, 125)

            ' RowCount counts every grid row, not just the rows on this page, so every page
            ' repeats the same totals.
            e.Graphics.DrawString("TOTALE DOCUMENTI EMESSI : " & dgRic.RowCount, carattereg, Brushes.Black, 25, 150)
            e.Graphics.DrawString("IMPORTO TOTALE DOCUMENTI VENDITA : " & totvendita.ToString("C"), carattereg, Brushes.Black, 25, 175)
            e.Graphics.DrawString("IMPORTO TOTALE DOCUMENTI ANNULLI : " & totannulli.ToString("C"), carattereg, Brushes.Black, 25, 200)

            ' The frame spans x 25 to 675 and y 260 to 915. The column dividers below run its full
            ' height, so they appear even when the page has fewer rows.
            Dim Rect As New Rectangle(25, 260, 650, 655)
            e.Graphics.DrawRectangle(pen, Rect)
            e.Graphics.DrawString("DATA EMISSIONE", caratterem, Brushes.Black, 34, 270)
            e.Graphics.DrawLine(pen, 145, 260, 145, 915)
            e.Graphics.DrawString("NUM. DOCUMENTO", caratterem, Brushes.Black, 158, 270)
            e.Graphics.DrawLine(pen, 280, 260, 280, 915)
            e.Graphics.DrawString("TIPOLOGIA", caratterem, Brushes.Black, 290, 270)
            e.Graphics.DrawLine(pen, 365, 260, 365, 915)
            e.Graphics.DrawString("IMPORTO", caratterem, Brushes.Black, 375, 270)
            e.Graphics.DrawLine(pen, 445, 260, 445, 915)
            e.Graphics.DrawString("STATO", caratterem, Brushes.Black, 475, 270)
            e.Graphics.DrawLine(pen, 540, 260, 540, 915)
            e.Graphics.DrawString("DOCUM. ANNULLATO", caratterem, Brushes.Black, 545, 270)
            e.Graphics.DrawLine(pen, 25, 290, 675, 290)

            Dim centro As New StringFormat
            ' The loop resumes at elementi, the first row not printed on an earlier page.
            For i = elementi To dgRic.RowCount - 1
                e.Graphics.DrawString(dgRic("ricScData", i).Value, carattere, Brushes.Black, 29, rigo)
                e.Graphics.DrawString(dgRic("ricsconsco", i).Value.ToString, carattere, Brushes.Black, 154, rigo)
                e.Graphics.DrawString(dgRic("RicScoTipo", i).FormattedValue.ToString, carattere, Brushes.Black, 290, rigo)
                ' The amount is right-aligned in a 60-unit box ending at x 430, so decimals line
                ' up before the divider at 445. The same StringFormat is then switched to centred
                ' for the status column.
                Dim Rect1 As New Rectangle(370, rigo, 60, 20)
                centro.Alignment = StringAlignment.Far
                centro.LineAlignment = StringAlignment.Near
                e.Graphics.DrawString(dgRic("RicScoTotale", i).Value.ToString, carattere, Brushes.Black, Rect1, centro)
                centro.Alignment = StringAlignment.Center
                centro.LineAlignment = StringAlignment.Center
                Rect1 = New Rectangle(450, rigo, 85, 20)
                e.Graphics.DrawString(dgRic("ricscostato", i).FormattedValue.ToString.Trim, carattere, Brushes.Black, Rect1, centro)

                ' A row without a referenced document leaves the last column blank rather than
                ' drawing an empty string.
                If Not IsNothing(dgRic("ricscoRifermento", i).Value) Then
                    e.Graphics.DrawString(dgRic("ricscoRifermento", i).Value.ToString, carattere, Brushes.Black, 547, rigo)
                End If
                rigo = rigo + 20
                ' Rows are 20 units apart starting at 300, so a page ends after the row drawn at y
                ' 900, when rigo reaches 920. That gives 31 rows per page, indexes 0 to 30 on the
                ' first page.
                If rigo > 901 Then
                    ' elementi is set to i + 1 in both branches. When the loop runs out of rows,
                    ' elementi therefore equals RowCount, which the HasMorePages test relies on.
                    elementi = i + 1
                    Exit For
                Else
                    ' The separator is drawn 2 units above the next row, and only when the page
                    ' continues. The last row on a full page has no line under it other than the
                    ' frame.
                    e.Graphics.DrawLine(pen, 25, rigo - 2, 675, rigo - 2)
                    elementi = i + 1
                End If
            Next
            centro.Dispose()

        End If

        If sTipo = "GARBETO" Then
            ' Index 0 is treated as no single code selected, so the heading leaves out the code.
            If cbAutArc.SelectedIndex > 0 Then
                e.Graphics.DrawString("DOCUMENTI TROVATI IN ARCHIVIO GE.C.A., AUTOSCUOLA CODICE " & cbAutArc.SelectedItem.ToString, carattere, Brushes.Black, 25, 100)
            Else
                e.Graphics.DrawString("DOCUMENTI TROVATI IN ARCHIVIO GE.C.A.", carattere, Brushes.Black, 25, 100)
            End If
            If ricSing.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString("DATA OGGETTO DELLA RICERCA : " & ricSing.MyDate.Text, carattere, Brushes.Black, 25, 125)
            If ricDal.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString("DATA RICERCA DAL : " & ricDal.MyDate.Text & " AL : " & ricAl.MyDate.Text, carattere, Brushes.Black, 25, 125)
            If txtnscontrino.Text.Trim <> "" Then e.Graphics.DrawString("RICERCA PER NUMERO DOCUMENTO : " & txtnscontrino.Text & " AL : " & ricAl.MyDate.Text, carattere, Brushes.Black, 25, 125)

            e.Graphics.DrawString("TOTALE DOCUMENTI EMESSI : " & dgRic.RowCount, carattere, Brushes.Black, 25, 150)
            e.Graphics.DrawString("IMPORTO TOTALE DOCUMENTI VENDITA : " & totvendita.ToString("C"), carattere, Brushes.Black, 25, 175)
            e.Graphics.DrawString("IMPORTO TOTALE DOCUMENTI ANNULLI : " & totannulli.ToString("C"), carattere, Brushes.Black, 25, 200)

            ' This layout has eight narrower columns in small fonts to fit the extra code and
            ' payment columns within x 25 to 665.
            Dim Rect As New Rectangle(25, 260, 640, 655)
            e.Graphics.DrawRectangle(pen, Rect)
            e.Graphics.DrawString("AUT.", caratterep, Brushes.Black, 26, 270)
            e.Graphics.DrawLine(pen, 55, 260, 55, 915)
            e.Graphics.DrawString("DATA EMISSIONE", caratterep, Brushes.Black, 62, 270)
            e.Graphics.DrawLine(pen, 157, 260, 157, 915)
            e.Graphics.DrawString("NUM. DOCUMENTO", caratterep, Brushes.Black, 165, 270)
            e.Graphics.DrawLine(pen, 265, 260, 265, 915)
            e.Graphics.DrawString("TIPO", caratterep, Brushes.Black, 280, 270)
            e.Graphics.DrawLine(pen, 325, 260, 325, 915)
            e.Graphics.DrawString("IMPORTO", caratterep, Brushes.Black, 330, 270)
            e.Graphics.DrawLine(pen, 385, 260, 385, 915)
            e.Graphics.DrawString("STATO", caratterep, Brushes.Black, 405, 270)
            e.Graphics.DrawLine(pen, 462, 260, 462, 915)
            e.Graphics.DrawString("PAGAMENTO", caratterep, Brushes.Black, 473, 270)
            e.Graphics.DrawLine(pen, 550, 260, 550, 915)
            e.Graphics.DrawString("DOCUM. ANNULLATO", caratterep, Brushes.Black, 555, 270)
            e.Graphics.DrawLine(pen, 25, 290, 665, 290)

            Dim centro As New StringFormat
            ' The row step is 15 units from y 300, so a page holds rows up to y 900. rigo then
            ' reaches 915, which gives 41 rows per page.
            For i = elementi To dgRic.RowCount - 1
                e.Graphics.DrawString(dgRic("ricScAut", i).Value, caratterepic, Brushes.Black, 26, rigo)
                e.Graphics.DrawString(dgRic("ricScData", i).Value, caratterepic, Brushes.Black, 57, rigo)

                e.Graphics.DrawString(dgRic("ricsconsco", i).Value.ToString, caratterepic, Brushes.Black, 160, rigo)
                e.Graphics.DrawString(dgRic("RicScoTipo", i).FormattedValue.ToString, caratterepic, Brushes.Black, 266, rigo)
                Dim Rect1 As New Rectangle(330, rigo, 50, 15)
                centro.Alignment = StringAlignment.Far
                centro.LineAlignment = StringAlignment.Near
                ' The cell text is converted with CDbl in the current culture and reformatted as
                ' currency. The amount is right-aligned in a box ending at x 380.
                e.Graphics.DrawString(CDbl(dgRic("RicScoTotale", i).Value.ToString).ToString("C"), caratterepic, Brushes.Black, Rect1, centro)
                centro.Alignment = StringAlignment.Center
                centro.LineAlignment = StringAlignment.Near
                Rect1 = New Rectangle(385, rigo, 75, 15)
                ' Status and payment share the centred format, each in its own box between the
                ' dividers at 385, 462 and 550.
                e.Graphics.DrawString(dgRic("ricscostato", i).FormattedValue.ToString.Trim, caratterepic, Brushes.Black, Rect1, centro)
                Rect1 = New Rectangle(463, rigo, 85, 15)
                e.Graphics.DrawString(dgRic("ricscotp", i).FormattedValue.ToString, caratterepic, Brushes.Black, Rect1, centro)

                If Not IsNothing(dgRic("ricscoRifermento", i).Value) Then
                    e.Graphics.DrawString(dgRic("ricscoRifermento", i).Value.ToString, caratterepic, Brushes.Black, 555, rigo)
                End If
                rigo = rigo + 15
                If rigo > 901 Then
                    elementi = i + 1
                    Exit For
                Else
                    e.Graphics.DrawLine(pen, 25, rigo - 2, 665, rigo - 2)
                    elementi = i + 1
                End If
            Next
            centro.Dispose()

        End If
        ' numeropagina grows by one on every call, so it counts pages only if it was reset before
        ' the job started.
        numeropagina = numeropagina + 1
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina, caratterepic, Brushes.Black, 500, 980)
        ' For example, with 50 ADE rows, page one prints rows 0 to 30 and leaves elementi at 31,
        ' which requests another page. Page two prints rows 31 to 49, sets elementi to 50 and
        ' stops because 50 > 49. An empty grid prints one page, since 0 > -1.
        If elementi > dgRic.RowCount - 1 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        ' Fonts and the pen are created on each call and released here, so nothing is held between
        ' pages.
        carattere.Dispose()
        caratterepic.Dispose()
        carattereg.Dispose()
        caratterep.Dispose()
        caratterem.Dispose()
        caratterebi.Dispose()
        caratterebig.Dispose()
        pen.Dispose()

    End Function

    Private Sub txttel_TextChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles txttel.TextChanged

    End Sub

End Class
