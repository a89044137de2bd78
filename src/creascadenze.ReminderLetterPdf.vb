Partial Public Class creascadenze

    ''' <summary>
    ''' Builds the reminder letter as it will be printed (logo, greeting corpo1, the body of the
    ''' chosen kind and the closing corpo3) into a one-page PDF in the temporary folder; with
    ''' anteprima the PDF is opened; a greeting given (saluto) stands for corpo1's. Returns the PDF path.
    ''' </summary>
    Private Function creamodello(anteprima As Boolean, Optional saluto As String = Nothing) As String
        Dim corpo As RichTextBox = corpoLettera()
        Dim nomefile As String = modulo.CreateTemporaryFile("gec")
        nomefile = nomefile.Substring(0, nomefile.Length - 4)
        ' A4 at 100 dpi, drawn as an image so the PDF needs no fonts of its own.
        Using pagina As New Bitmap(827, 1169), g As Graphics = Graphics.FromImage(pagina)
            g.Clear(Color.White)
            Dim y As Single = 60
            If pict1.Image IsNot Nothing Then
                g.DrawImage(pict1.Image, 60, y, 200, 100)
                y += 120
            End If
            Using f As New Font("Times New Roman", 11, FontStyle.Italic)
                For Each testo As String In {If(saluto, corpo1.Text), corpo.Text, corpo3.Text}
                    g.DrawString(testo, f, Brushes.Black, New RectangleF(60, y, 707, 1169 - y - 40))
                    y += g.MeasureString(testo, f, 707).Height + 20
                Next
            End Using
            pagina.Save(nomefile & ".png", Imaging.ImageFormat.Png)
        End Using
        Dim doc As New PdfSharp.Pdf.PdfDocument()
        Dim pag As PdfSharp.Pdf.PdfPage = doc.AddPage()
        Using gfx = PdfSharp.Drawing.XGraphics.FromPdfPage(pag), img = PdfSharp.Drawing.XImage.FromFile(nomefile & ".png")
            gfx.DrawImage(img, 0, 0, pag.Width.Point, pag.Height.Point)
        End Using
        doc.Save(nomefile & ".pdf")
        doc.Close()
        If anteprima Then Process.Start(nomefile & ".pdf")
        Return nomefile & ".pdf"
    End Function

End Class
