' The partial form does two jobs: it packs the scanned images listed in eleFile into one PDF and
' opens it, and it sends the photo in foto2 to the ministry portal for an ICAO check. For the
' check, Button11_Click validates the input, clears arresta and awaits verificafoto2.
' verificafoto2 logs in through a connessioneportalenew dialog and re-encodes the photo as a
' 260x315 JPEG under 34900 bytes. It posts the photo as base64 and reads the reply either as JSON,
' mapped onto the esitiIcao texts, or as an HTML page searched for error text. arresta is checked
' between steps, so setting it abandons the check before any result is shown.
Imports System.IO
Imports System.Data.Odbc
Imports System.Text
Imports HtmlAgilityPack
Imports MySql.Data.MySqlClient
Imports System.Drawing.Imaging
Imports Newtonsoft.Json

Imports System.Xml
Partial Public Class scansione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pairs a rectangle with the colour to draw it in and a flag for whether it is shown.
    ''' </summary>
    Structure myRect
        Public Rettangolo As RectangleF
        Public Colore As Color
        Public RectIsVisible As Boolean
        Sub New(ByVal _rettangolo As RectangleF, ByVal _colore As Color, ByVal _rectIsVisible As Boolean)
            Rettangolo = _rettangolo
            Colore = _colore
            RectIsVisible = _rectIsVisible
        End Sub

    End Structure
    ''' <summary>
    ''' Each row's "elenomfile" path becomes one page, with the image drawn at the top-left corner
    ''' at its own size; a failure on one row shows a message and the loop carries on with the next
    ''' row.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles btnStampaCompleto.Click


        Dim nomefile As String
        ' An empty list produces no PDF at all.
        If eleFile.Rows.Count = 0 Then Exit Sub
        Dim doc As PdfSharp.Pdf.PdfDocument = New PdfSharp.Pdf.PdfDocument()

        doc.Options.FlateEncodeMode = PdfSharp.Pdf.PdfFlateEncodeMode.BestCompression
        doc.Options.UseFlateDecoderForJpegImages = PdfSharp.Pdf.PdfUseFlateDecoderForJpegImages.Automatic
        doc.Options.NoCompression = True
        doc.Options.CompressContentStreams = True
        For v As Integer = 0 To Me.eleFile.Rows.Count - 1

            Try

                Dim nomfi As String = eleFile.Item("elenomfile", v).Value.ToString
                Dim PdfPage As PdfSharp.Pdf.PdfPage = New PdfSharp.Pdf.PdfPage()
                ' The page is added before the image is loaded, so an image that fails to load
                ' leaves a blank page in the document.
                doc.Pages.Add(PdfPage)

                Dim GfxPdf = PdfSharp.Drawing.XGraphics.FromPdfPage(PdfPage)

                Dim XImg = PdfSharp.Drawing.XImage.FromFile(nomfi)
                GfxPdf.DrawImage(XImg, 0, 0)
                ' The image and the graphics are released on each pass so they are not held until
                ' the whole list is done.
                XImg.Dispose()
                GfxPdf.Dispose()

            Catch ex As Exception

                MessageBox.Show(ex.Message, "Errore Creazione File Pdf", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        Next

        nomefile = modulo.CreateTemporaryFile("gec")
        ' Drops the last three characters of the temporary name and appends .pdf, so the document
        ' gets its own path next to the temporary file.
        nomefile = nomefile.Substring(0, nomefile.Length - 3) & ".pdf"

        doc.Save(nomefile)

        doc.Close()

        ' Waits up to 10 seconds for the saved file to be released, pumping UI messages meanwhile;
        ' after the deadline the file is opened anyway.
        Dim timex As Date = Now.AddSeconds(10)

        If modulo.FileExist(nomefile) Then
            While modulo.FileInUse(nomefile)
                If Now > timex Then Exit While
                Application.DoEvents()
            End While
        End If

        ' Starting a .pdf path opens it in whatever application the system associates with that
        ' extension.
        Process.Start(nomefile)


    End Sub

    Private Sub btnDownDoc_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Removes the current row only on a Yes answer; No and Cancel leave the list as it was.
    ''' </summary>
    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdelDoc.Click

        If eleFile.Rows.Count = 0 Then Exit Sub
        If (MsgBox("Si conferma il eliminare la scansione selezionata dall'elenco ?", vbYesNoCancel)) = MsgBoxResult.Yes Then
            eleFile.Rows.RemoveAt(eleFile.CurrentRow.Index)
            ' Renumbers "eleord" from 1 so the order column stays contiguous, e.g. removing the
            ' second of three rows leaves orders 1 and 2.
            For v As Integer = 0 To Me.eleFile.Rows.Count - 1
                eleFile.Item("eleord", v).Value = v + 1
            Next v
        End If
    End Sub

    Private Sub originale_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub eleIscritti_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles eleIscritti.ColumnHeaderMouseClick
        ' The clicked column index is only kept in a local; the handler has no other effect.
        Dim pippo As Integer = e.ColumnIndex
    End Sub

    Private Sub QUALITA_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub eleIscritti_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub


    Private Sub eleIscritti_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles eleIscritti.SortCompare

        'se è la colonna data
        If e.Column.Name = "eleData" Then

            ' Values are compared as dates so that the column sorts chronologically rather than as
            ' text; a cell that CDate cannot convert throws here.
            e.SortResult = Date.Compare(CDate(e.CellValue1), CDate(e.CellValue2))


        Else
            'comparazione di testo
            e.SortResult = String.Compare(e.CellValue1, e.CellValue2)

        End If
        ' Marks the comparison as handled so the grid uses SortResult instead of its own ordering.
        e.Handled = True

    End Sub
    ''' <summary>
    ''' A header plus colour table, shaped like the Windows bitmap information block.
    ''' </summary>
    Public Structure BITMAPINFO

        Dim bmHeader As BITMAPINFOHEADER
        Dim bmColors() As RGBQUAD

    End Structure
    Public Structure BITMAPINFOHEADER
        Dim bmSize As Int64
        Dim bmWidth As Int64
        Dim bmHeight As Int64
        Dim bmBitCount As Integer
        Dim bmCompression As Int64
        Dim bmPlanes As Integer
        Dim bmSizeImage As Int64
        Dim bmXPelsPerMeter As Int64
        Dim bmYPelsPerMeter As Int64
        Dim bmClrUsed As Int64
        Dim bmClrImportant As Int64
    End Structure
    Public Structure RGBQUAD
        Dim rgbBlue As Byte
        Dim rgbGreen As Byte
        Dim rgbRed As Byte
        Dim rgbAlpha As Byte
    End Structure

    ''' <summary>
    ''' Needs a photo and a code other than item 0, because the code's position minus one selects
    ''' the credentials row in frmmenu.dAutoscuole. After the await, the form is re-enabled and the
    ''' waiting panel hidden, whatever path the check took.
    ''' </summary>
    Private Async Sub Button11_Click(sender As Object, e As EventArgs) Handles btnVerifFoto.Click

        If foto2.Image Is Nothing Then
            MsgBox("Non risulta nessuna Foto da poter verificare.")
            Exit Sub
        End If
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola' con cui effettuare la connessione per la verifica.")
            codautos.Focus()
            Exit Sub
        End If

        arresta = False

        Await verificafoto2()

        Me.Enabled = True
        Me.attesa2.Visible = False


    End Sub
    Private Async Function verificafoto2() As Task


        Dim rj As String
        stopConnect = False

        Dim a As New connessioneportalenew



        a.userp.Text = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
        a.passp.Text = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        a.pinp.Text = frmmenu.dAutoscuole.Item("pinportdec", codautos.SelectedIndex - 1).Value.ToString
        a.linkdestinazione.Text = My.Settings.urlministero & "web/portale-automobilista/verifica-foto-patente-professionista"
        a.azione.Text = "VERIFICAFOTO"
        ' The dialog blocks until the login form closes.
        a.ShowDialog(Me)
        ' Nothing further happens unless the login went through: the VERIFICAFOTO action then leaves "FATTO".
        If CStr(a.DATO) = "FATTO" Then
            Me.attesa2.BringToFront()
            Me.msgattesa.Text = "Attendere. Connessione Portale In corso ....."
            Me.attesa2.Visible = True
            Me.Enabled = False
            Dim document As New HtmlDocument
            rj = ""
            Dim uriverificafoto = My.Settings.urlministero & "verificafoto/api/v1/verificaFotoIcao"
            messag = ""
            cosa = ""
            ' arresta is checked before each costly step, and leaving here skips the result
            ' dialog.
            If arresta Then Exit Function
            'ora carico il file con l'immagine appena acquisita
            Dim jgpEncoder As Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")
            Dim myEncoder As System.Drawing.Imaging.EncoderParameters = New EncoderParameters(1)

            ' Encoding starts at full quality, and the loop below lowers it only when the file is
            ' too big.
            Dim q As Integer = 100
            Dim myEncoderParameter As New Imaging.EncoderParameter(Imaging.Encoder.Quality, q)

            myEncoder.Param(0) = myEncoderParameter

            Dim fil As String = modulo.CreateTemporaryFile("gec")
            ' The photo is stretched to a fixed 260x315 at 200 dpi, whatever its own aspect ratio.
            Dim bxw As Bitmap = New Bitmap(260, 315)
            bxw.SetResolution(200, 200)
            Dim aGraph As Graphics = Graphics.FromImage(bxw)
            aGraph.DrawImage(foto2.Image, 0, 0, 260, 315)
            aGraph.Dispose()


            ' Replaces the last four characters of the temporary name with .jpg.
            fil = Mid(fil, 1, Len(fil) - 4)
            fil = fil & ".jpg"
            bxw.Save(fil, jgpEncoder, myEncoder)
            Dim aa As New FileInfo(fil)
            ' If the first save reaches 34900 bytes, quality drops by 2 and the image is re-saved
            ' through saveThumbnailJpeg until the file is smaller, e.g. 100, then 98, then 96. A
            ' file already under the limit is still re-saved once at quality 100.
            If aa.Length >= 34900 Then
                Do
                    If arresta Then Exit Function
                    Dim ab As New FileInfo(fil)
                    If ab.Length < 34900 Then
                        Exit Do
                    End If
                    q = q - 2
                    saveThumbnailJpeg(q, bxw, 260, 315, fil)
                Loop
            Else
                saveThumbnailJpeg(q, bxw, 260, 315, fil)
            End If
            bxw.Dispose()

            If arresta Then Exit Function
            'quì è il caso di ricaricarlo su un byteimagearray
            cosa = ""
            messag = ""
            ' Reloads the saved file so the bytes sent are the JPEG exactly as written to disk.
            Dim im As System.Drawing.Image = Image.FromFile(fil)
            Dim imageConverter As ImageConverter = New ImageConverter()
            Dim imageByteArray As Byte() = CType(imageConverter.ConvertTo(im, GetType(Byte())), Byte())
            im.Dispose()

            Me.msgattesa.Text = "Attesa esito convalida foto in corso ....."
            Dim giinvio As New Dictionary(Of String, String)
            ' The request body holds a single "immagine" key with the base64 of those bytes.
            giinvio.Add("immagine", Convert.ToBase64String(imageByteArray))
            rj = ""
            rj = Await InviatJsonPostRequest(uriverificafoto, giinvio)

            ' An empty reply shows no dialog; the caller still re-enables the form.
            If rj <> "" Then
                'rj si presume che restituisca il json
                'pertanto se viene convertito in xml ... vuol dire che è ok il json
                document.LoadHtml(rj)

                Dim checktipo As Boolean = False
                Dim xmlDoc As XmlDocument

                ' Whether the reply parses as JSON decides the branch; DeserializeXmlNode wraps it
                ' in a "root" element, and a parse failure is swallowed so the reply is treated as
                ' HTML.
                Try
                    xmlDoc = JsonConvert.DeserializeXmlNode(rj, "root")
                    checktipo = True
                Catch

                End Try
                If checktipo = False Then
                    'se lo è (checktipo = false ) allora è un html di risposta e si cerca quindi il messaggio di ritorno
                    For Each node As HtmlNode In document.DocumentNode.Descendants()
                        If arresta Then Exit Function
                        If node.HasClass("errore-desc") Or node.HasClass("errori") Then
                            messag = node.InnerText.Trim()
                            cosa = "errore"
                            Exit For
                        ElseIf node.HasClass("messaggio") Then
                            messag = node.InnerText.Trim()
                            cosa = "messaggio"
                            Exit For
                        ElseIf InStr(node.InnerText.ToUpper(), "ACCESSIBILE DA QUESTO CANALE") <> 0 Then
                            cosa = "errore"
                            messag = "Il servizio è accessibile attualmente solo tramite connessione VPN. Attivare la connessione VPN e riavviare Ge.C.A."
                            Exit For
                        ElseIf InStr(node.InnerText, "dalle 08:00 alle 21:00") <> 0 Then
                            cosa = "errore"
                            messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, sono disponibili dalle 08:00 alle 21:00."
                            Exit For
                        ElseIf InStr(node.InnerText, "non è momentaneamente disponibile") <> 0 Then
                            messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere non sono al momento disponibili."
                            cosa = "errore"
                            Exit For
                        End If
                    Next
                Else
                    'invece se è andato a buon fine la conversione dell'xml....
                    messag = "Esito della verifica ICAO :" & vbLf
                    ' For each "messaggi" element, the first esitiIcao item containing its codMsg
                    ' supplies the text. The code is cut out and the "valore" of each "parametri"
                    ' child fills the placeholders. E.g. item "E01 Sfondo {0}" with one value
                    ' "grigio" gives strpar "grigio*" and the line " Sfondo grigio". A code with
                    ' no matching item adds nothing.
                    For p As Integer = 0 To xmlDoc.GetElementsByTagName("messaggi").Count - 1
                        For s As Integer = 0 To esitiIcao.Items.Count - 1
                            If InStr(esitiIcao.Items.Item(s).ToString, xmlDoc.GetElementsByTagName("messaggi").Item(p).Item("codMsg").InnerText) Then
                                'ricerco il messaggio corrispondente e cmq aggiungo i parametri in caso ci siano
                                Dim str As String = esitiIcao.Items.Item(s).ToString.Replace(xmlDoc.GetElementsByTagName("messaggi").Item(p).Item("codMsg").InnerText, "")
                                'ricerco se ci sono parametri....
                                Dim strpar As String = ""
                                For p1 As Integer = 0 To xmlDoc.GetElementsByTagName("messaggi").Item(p).ChildNodes.Count - 1

                                    If xmlDoc.GetElementsByTagName("messaggi").Item(p).ChildNodes.Item(p1).Name = "parametri" Then
                                        strpar = strpar & xmlDoc.GetElementsByTagName("messaggi").Item(p).ChildNodes.Item(p1).Item("valore").InnerText & "*"
                                    End If
                                Next
                                ' Split always returns at least one element, so the Count check
                                ' passes and a line is always added for a matched code.
                                Dim miastr As String() = strpar.Split("*")
                                Dim daagg As String = ""
                                If miastr.Count > 0 Then
                                    daagg = String.Format(str, miastr) & vbLf
                                End If
                                messag = messag & daagg
                                Exit For

                            End If
                        Next
                    Next
                End If
                ' The result dialog is skipped if the check was stopped; an empty message is
                ' replaced by a generic retry text.
                If arresta = False Then
                    msgeca.Text = "Ge.C.A. Future - Verifica Foto"
                    If messag <> "" Then
                        msgeca.avviso.Text = messag
                    Else
                        msgeca.avviso.Text = "Errore durante l'esecuzione del 'Servizio Verifica Foto', riprovare."

                    End If
                    msgeca.ShowDialog()
                End If
            End If
        End If
    End Function
End Class
