Imports System.Drawing.Imaging

Partial Public Class scansione
    Inherits System.Windows.Forms.Form

    Friend WithEvents GommaFI As System.Windows.Forms.CheckBox
    Friend WithEvents dimgomfo As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanFirma As System.Windows.Forms.Panel
    Friend WithEvents FirmaGomma As System.Windows.Forms.PictureBox
    Friend WithEvents dimgomfi As System.Windows.Forms.NumericUpDown
    Friend WithEvents attesa2 As System.Windows.Forms.GroupBox
    Private WithEvents saturafoto As System.Windows.Forms.TrackBar
    Private WithEvents HueFoto As System.Windows.Forms.TrackBar
    Private WithEvents LumFirma As System.Windows.Forms.TrackBar
    Private WithEvents ContrFirma As System.Windows.Forms.TrackBar
    Private WithEvents GammaFirma As System.Windows.Forms.TrackBar
    Private WithEvents saturaFirma As System.Windows.Forms.TrackBar
    Private WithEvents HueFirma As System.Windows.Forms.TrackBar
    Friend WithEvents firmagommata As System.Windows.Forms.PictureBox
    Friend WithEvents gbLoaddati As GroupBox
    Friend WithEvents txtcodf As MyTextBox
    Friend WithEvents fraiscr As GroupBox
    Friend WithEvents eleIscritti As DataGridView
    Friend WithEvents lnkfoto As PictureBox
    Friend WithEvents b64str As RichTextBox

    ''' <summary>
    ''' Stroke width for the eraser, copied from dimgomfo or dimgomfi. Both handlers write this one
    ''' field, so whichever ran last decides the width.
    ''' </summary>
    Dim drawWidth As Single

    ''' <summary>
    ''' Commits the eraser result for the signature. firma2 takes FirmaGomma's image, while firma
    ''' and firmaprimagomma both take the same firmagommata Bitmap, so firma becomes the new base
    ''' that regolafirma_Scroll adjusts from. Setting firmapresa to "si" keeps the signature counted
    ''' by immagine_MouseUp and regolafirma_Scroll.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        base.Enabled = True
        GommaFI.Checked = False
        PanFirma.Visible = False
        firmapresa.Text = "si"
        firma2.Image = FirmaGomma.Image
        firmaprimagomma.Image = firmagommata.Image
        firma.Image = firmagommata.Image
        ' Only the eraser boxes drop their references here. The Bitmaps stay in use by the
        ' signature boxes assigned above, so they must not be disposed.
        FirmaGomma.Image = Nothing
        firmagommata.Image = Nothing
    End Sub

    Private Sub dimgomfo_TextChanged(sender As Object, e As EventArgs)
        drawWidth = dimgomfo.Value
    End Sub


    Private Sub dimgomfi_TextChanged(sender As Object, e As EventArgs)
        drawWidth = dimgomfi.Value
    End Sub
    Private Sub immagine_MouseLeave(sender As Object, e As EventArgs) Handles immagine.MouseLeave
        Cursor = Cursors.Arrow
    End Sub
    Private Sub RISDPI_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        arresta = True
        stoppaconnecthttp()
        stopConnect = True
    End Sub
    ''' <summary>
    ''' Builds a colour matrix whose only non-zero row is the fourth, the alpha row in the GDI+
    ''' row-vector layout. A positive Brightness puts 1 in its first three cells, a negative one
    ''' puts -1, and zero returns a plain clone. Example: 50 gives {1, 1, 1, 0.5, 0}.
    ''' </summary>
    Private Function CBrightness(CurrentImage As System.Drawing.Image, Brightness As Integer) As Bitmap
        Dim b As Bitmap
        Dim ColorMatrixElement As Integer = 0
        If Brightness > 0 Then
            ColorMatrixElement = 1
        ElseIf Brightness < 0 Then
            ColorMatrixElement = -1
            ' 100 - (100 + Brightness) is just -Brightness, so the fourth cell stays positive.
            ' Example: -30 gives an element of -1 and a fourth cell of 0.3.
            Brightness = 100 - (100 + Brightness)
        End If
        If ColorMatrixElement = 0 Then
            b = CurrentImage.Clone
        Else
            Dim UnadjustedImage As Bitmap = CurrentImage.Clone
            Dim Rectangle As Rectangle = New Rectangle(0, 0, UnadjustedImage.Width, UnadjustedImage.Height)
            Using gr = Graphics.FromImage(UnadjustedImage)
                Dim imgAttr = New ImageAttributes()
                imgAttr.SetColorMatrix(New ColorMatrix(New Single()() {
                                                               New Single(4) {},
                                                               New Single(4) {},
                                                               New Single(4) {},
                                                               New Single() {ColorMatrixElement, ColorMatrixElement, ColorMatrixElement, Brightness / 100, 0},
                                                               New Single(4) {}
                                                               }))
                ' The clone is drawn through the matrix onto itself, so the returned Bitmap is the
                ' adjusted clone and CurrentImage is left as it was.
                gr.DrawImage(UnadjustedImage, Rectangle, 0, 0, UnadjustedImage.Width, UnadjustedImage.Height, GraphicsUnit.Pixel, imgAttr)
            End Using
            b = UnadjustedImage
        End If
        Return b
    End Function
    ''' <summary>
    ''' Rebuilds the photo adjustment from all five sliders on every scroll. Slider values are
    ''' scaled by 0.05, so contrast or gamma at 20 gives a factor of 1.0 and brightness at 0 gives
    ''' no shift; the hue slider is multiplied by 4.
    ''' </summary>
    Private Sub regolafoto_Scroll(sender As Object, e As EventArgs) Handles lumFoto.Scroll, contrFoto.Scroll, GammaFoto.Scroll, saturafoto.Scroll, HueFoto.Scroll
        ' When fotosi reads "si" and lock is visible, the sliders have no effect.
        If fotosi.Text = "si" AndAlso lock.Visible = True Then Exit Sub
        If fotopresa.Text = "si" Or fotosi.Text = "si" Then
            fotopresa.Text = "si"
            Dim cm As New QColorMatrix()
            cm.ScaleColors(contrFoto.Value * 0.05F, QColorMatrix.MatrixOrder.MatrixOrderPrepend)
            cm.TranslateColors(lumFoto.Value * 0.05F, QColorMatrix.MatrixOrder.MatrixOrderAppend)
            cm.SetSaturation(saturafoto.Value * 0.05F, QColorMatrix.MatrixOrder.MatrixOrderAppend)
            cm.RotateHue(HueFoto.Value * 4.0F)
            ' The source is always foto.Image and the result goes to foto2, so repeated scrolls
            ' never compound; foto keeps the unadjusted crop made in immagine_MouseMove.
            Dim Source As Bitmap = foto.Image
            foto2.Image = cm.Adjust(Source, GammaFoto.Value * 0.05F)
        End If
    End Sub
    ''' <summary>
    ''' nCosa 1 re-applies the current photo sliders to a new crop without moving them. nCosa 2 puts
    ''' the signature contrast and gamma back to 20 and brightness to 0, the neutral values under
    ''' the 0.05 scaling. Saturation and hue are left as they are, and any other value does nothing.
    ''' </summary>
    Private Sub mettidefault(nCosa As Integer)
        If nCosa = 1 Then regolafoto_Scroll(lumFoto, New System.EventArgs())
        If nCosa = 2 Then
            ' Setting Value from code does not raise the TrackBar Scroll event, so
            ' regolafirma_Scroll does not run here and firma2 keeps the crop just assigned.
            GammaFirma.Value = 20
            LumFirma.Value = 0
            ContrFirma.Value = 20
        End If
    End Sub

    ''' <summary>
    ''' Same pipeline as regolafoto_Scroll but for the signature, guarded by firmasi and lockf, with
    ''' firma as the fixed source and firma2 as the output.
    ''' </summary>
    Private Sub regolafirma_Scroll(sender As Object, e As EventArgs) Handles LumFirma.Scroll, ContrFirma.Scroll, GammaFirma.Scroll, saturaFirma.Scroll, HueFirma.Scroll
        If firmasi.Text = "si" AndAlso lockf.Visible = True Then Exit Sub
        If firmapresa.Text = "si" Or firmasi.Text = "si" Then
            firmapresa.Text = "si"
            Dim cm As New QColorMatrix()
            cm.ScaleColors(ContrFirma.Value * 0.05F, QColorMatrix.MatrixOrder.MatrixOrderPrepend)
            cm.TranslateColors(LumFirma.Value * 0.05F, QColorMatrix.MatrixOrder.MatrixOrderAppend)
            cm.SetSaturation(saturaFirma.Value * 0.05F, QColorMatrix.MatrixOrder.MatrixOrderAppend)
            cm.RotateHue(HueFirma.Value * 4.0F)

            Dim Source As Bitmap = firma.Image
            firma2.Image = cm.Adjust(Source, GammaFirma.Value * 0.05F)
        End If
    End Sub
    ''' <summary>
    ''' Each activation of this form makes every open form of the application visible again,
    ''' including ones another form has hidden.
    ''' </summary>
    Private Sub scansione_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        For Each OpenForm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
            OpenForm.Visible = True
        Next
    End Sub
    ''' <summary>
    ''' Opens the search panel and disables base until Button11_Click_1 or btnUsaFile enables it
    ''' again. The code from the calling form is copied only when it is not blank, so otherwise an
    ''' earlier entry in txtcodf is kept.
    ''' </summary>
    Private Sub btnLoadDati_Click(sender As Object, e As EventArgs) Handles btnLoadDati.Click
        gbLoaddati.Enabled = True
        gbLoaddati.BringToFront()
        If formcallante.codf.text.trim <> "" Then txtcodf.Text = formcallante.codf.text.trim
        gbLoaddati.Visible = True
        base.Enabled = False
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Only a non-blank code shorter than 16 characters is rejected. A blank code is allowed,
        ' and a code longer than 16 is sent as typed.
        If (txtcodf.Text.Trim.Length > 0) And (txtcodf.Text.Trim.Length < 16) Then
            MsgBox("Il 'Codice Fiscale' deve essere di 16 caratteri. E' possibile lasciare il campo vuoto per visualizzare tutti i files on line.")

            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        attesa2.BringToFront()
        attesa2.Visible = True
        ' DoEvents lets the wait panel paint before the synchronous request below blocks the UI
        ' thread.
        Application.DoEvents()
        ' From here any runtime error jumps to merror2, which hides the wait panel, aborts the
        ' request and shows Err.Description.
        On Error GoTo merror2
        Dim objXMLHTTP2 As Object
        objXMLHTTP2 = CreateObject("WinHttp.WinHttpRequest.5.1")
        ' The False argument makes the WinHTTP request synchronous, so Send returns only once the
        ' response has arrived.
        objXMLHTTP2.open("POST", My.Settings.urlloaddati & "loadfile/loadfile.asmx", False)

        Dim strParm As String
        strParm = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
        strParm = strParm & vbLf & "<soap12:Envelope xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soap12=""http://www.w3.org/2003/05/soap-envelope"">"
        strParm = strParm & vbLf & "<soap12:Header>"
        strParm = strParm & vbLf & "</soap12:Header>"
        strParm = strParm & vbLf & "<soap12:Body>"
        strParm = strParm & vbLf & "<passafiles xmlns=""http://www.datanova.example/LoadDati/loadfile/"">"
        strParm = strParm & vbLf & "<sCodFis>" & txtcodf.Text.Trim & "</sCodFis>"
        strParm = strParm & vbLf & "<passws>YOUR_SERVICE_PASSWORD</passws>"
        strParm = strParm & vbLf & "<seriale>" & frmmenu.codseri.Text.Trim & "</seriale>"
        ' An empty nomFile asks for the list of files. eleIscritti_SelectionChanged sends the same
        ' envelope with nomFile filled in to fetch one file.
        strParm = strParm & vbLf & "<nomFile></nomFile>"
        strParm = strParm & vbLf & "</passafiles>"
        strParm = strParm & vbLf & "</soap12:Body>"
        strParm = strParm & vbLf & "</soap12:Envelope>"

        objXMLHTTP2.setRequestHeader("Host", New Uri(My.Settings.urlloaddati).Authority)
        objXMLHTTP2.setRequestHeader("Content-Type", "text/xml; charset=UTF-8")
        objXMLHTTP2.setRequestHeader("Content-Length", Len(strParm))
        objXMLHTTP2.setRequestHeader("Pragma", "no-cache")
        objXMLHTTP2.setRequestHeader("Cache-Control", "no-cache")
        objXMLHTTP2.Send(strParm)

        Dim mysta As String
        Dim rispo As String
        rispo = objXMLHTTP2.responseText

        Cursor = Cursors.Arrow
        If rispo <> "" Then
            ' A reply is accepted only when it contains a "<soap:Envelope" tag. Otherwise the code
            ' sets Err.Description itself and reuses the error handler to report it.
            If (InStr(1, rispo, "<soap:Envelope") = 0) Then
                Err.Description = "Impossibile collegarsi ai Web Sevice"
                GoTo merror2
            End If
        Else
            Err.Description = "Impossibile collegarsi ai Web Sevice di Datanova."
            GoTo merror2
        End If
        mysta = leggitrasmwsfot(rispo, "passafilesResponse", "/passafilesResult")

        ' A result not starting with "OK" leaves the grid as it was and only hides the wait panel.
        ' A result shorter than two characters raises an error that lands in merror2.
        If mysta.Substring(0, 2) = "OK" Then
            eleIscritti.RowCount = 0
            ' Records are split on "£" and each has a fixed layout: characters 0 to 15 are the
            ' fiscal code, 16 and 17 the type, 22 onward the date, and 0 to 21 form the key later
            ' sent as nomFile. Example: 16 code characters, "FO", four more characters and a date
            ' give eleTipo "FO" and a 22-character linkimage.
            Dim arrdatalog = Split(mysta.Substring(2), "£", , CompareMethod.Binary)
            For iok As Integer = 0 To arrdatalog.Count - 1
                eleIscritti.Rows.Add()
                eleIscritti.Item("eleCodf", eleIscritti.RowCount - 1).Value = arrdatalog(iok).Substring(0, 16).ToUpper()
                eleIscritti.Item("eleTipo", eleIscritti.RowCount - 1).Value = arrdatalog(iok).Substring(16, 2).ToUpper()
                ' CDate parses the date in the current culture before reformatting it, so a date
                ' that does not parse raises an error that goes to merror2.
                eleIscritti.Item("eleData", eleIscritti.RowCount - 1).Value = Format(CDate(arrdatalog(iok).Substring(22).ToUpper()), "dd/MM/yyyy HH:mm:ss")
                eleIscritti.Item("linkimage", eleIscritti.RowCount - 1).Value = arrdatalog(iok).Substring(0, 22).ToUpper()

            Next
            ' The list is shown first: a grid not yet shown has no current row to preview.
            fraiscr.BringToFront()
            fraiscr.Visible = True
            gbLoaddati.Enabled = False

            eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs())
        End If

        attesa2.Visible = False
        Exit Sub
merror2:
        attesa2.Visible = False
        objXMLHTTP2.abort()
        Cursor = Cursors.Arrow
        MsgBox("Errore durante l'invio della richiesta :" & vbNewLine & Err.Description)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Only the displayed text changes. The cell value stays "FI" or "FO", and any other type code
    ''' is shown as stored.
    ''' </summary>
    Private Sub eleIscritti_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles eleIscritti.CellFormatting
        If eleIscritti.Columns(e.ColumnIndex).Name.Equals("eleTipo") Then
            Dim tmp = TryCast(e.Value, String)
            If tmp IsNot Nothing Then
                Select Case tmp
                    Case "FI".ToUpper()
                        e.Value = "FIRMA"
                    Case "FO".ToUpper()
                        e.Value = "FOTO"
                End Select
            End If
        End If
    End Sub

    Private Sub eleIscritti_SelectionChanged(sender As Object, e As EventArgs) Handles eleIscritti.SelectionChanged
        ' The preview and b64str are cleared first, so btnUsaFile never uses data from a
        ' previously selected row, even when this fetch fails or returns nothing.
        lnkfoto.Image = Nothing
        b64str.Text = ""
        ' Nothing is fetched for an empty grid or for a row with no linkimage key.
        If eleIscritti.Rows.Count = 0 OrElse IsNothing(eleIscritti.Item("linkimage", eleIscritti.CurrentRow.Index).Value) = True Then Exit Sub
        Cursor = Cursors.WaitCursor
        attesa2.BringToFront()
        attesa2.Visible = True
        Application.DoEvents()
        On Error GoTo merror
        Dim objXMLHTTP2 As Object
        objXMLHTTP2 = CreateObject("WinHttp.WinHttpRequest.5.1")
        objXMLHTTP2.open("POST", My.Settings.urlloaddati & "loadfile/loadfile.asmx", False)

        Dim strParm As String
        strParm = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
        strParm = strParm & vbLf & "<soap12:Envelope xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soap12=""http://www.w3.org/2003/05/soap-envelope"">"
        strParm = strParm & vbLf & "<soap12:Header>"
        strParm = strParm & vbLf & "</soap12:Header>"
        strParm = strParm & vbLf & "<soap12:Body>"
        strParm = strParm & vbLf & "<passafiles xmlns=""http://www.datanova.example/LoadDati/loadfile/"">"
        strParm = strParm & vbLf & "<sCodFis>" & txtcodf.Text.Trim & "</sCodFis>"
        strParm = strParm & vbLf & "<passws>YOUR_SERVICE_PASSWORD</passws>"
        strParm = strParm & vbLf & "<seriale>" & frmmenu.codseri.Text.Trim & "</seriale>"
        ' The 22-character linkimage key from the current row names the file to download.
        strParm = strParm & vbLf & "<nomFile>" & eleIscritti.Item("linkimage", eleIscritti.CurrentRow.Index).Value.ToString & "</nomFile>"
        strParm = strParm & vbLf & "</passafiles>"
        strParm = strParm & vbLf & "</soap12:Body>"
        strParm = strParm & vbLf & "</soap12:Envelope>"

        objXMLHTTP2.setRequestHeader("Host", New Uri(My.Settings.urlloaddati).Authority)
        objXMLHTTP2.setRequestHeader("Content-Type", "text/xml; charset=UTF-8")
        objXMLHTTP2.setRequestHeader("Content-Length", Len(strParm))
        objXMLHTTP2.setRequestHeader("Pragma", "no-cache")
        objXMLHTTP2.setRequestHeader("Cache-Control", "no-cache")
        objXMLHTTP2.Send(strParm)

        Dim mysta As String
        Dim rispo As String
        rispo = objXMLHTTP2.responseText

        Cursor = Cursors.Arrow
        If rispo <> "" Then
            If (InStr(1, rispo, "<soap:Envelope") = 0) Then
                Err.Description = "Impossibile collegarsi ai Web Sevice"
                GoTo merror
            End If
        Else
            Err.Description = "Impossibile collegarsi ai Web Sevice di Datanova."
            GoTo merror
        End If
        mysta = leggitrasmwsfot(rispo, "passafilesResponse", "/passafilesResult")
        attesa2.Visible = False
        ' Only an "OK" reply is used, and its Base64 image text follows the first two characters.
        ' Any other reply leaves the preview empty.
        If mysta.Substring(0, 2) = "OK" Then
            b64str.Text = mysta.Substring(2)
            Cursor = Cursors.WaitCursor
            originale.Image = base64toimg(b64str.Text)

            ' An image that cannot be decoded ends here with no message. originale.Image is left
            ' as Nothing, which btnUsaFile checks.
            If originale.Image Is Nothing Then
                attesa2.Visible = False
                Cursor = Cursors.Default

                Return
            End If
            ' picDest and originale hold the same Bitmap object here. btnUsaFile later gives each
            ' one its own decoded copy.
            picDest.Image = originale.Image
            Dim p2 As Bitmap = picDest.Image
            ' The thumbnail is scaled to lnkfoto's width alone, so its height follows the image's
            ' aspect ratio. Example: a 600 by 800 image and a 150 px wide box give a ratio of 0.25
            ' and a 150 by 200 thumbnail.
            Dim ratio As Double = lnkfoto.Size.Width / p2.Width
            Dim ratiow As Double = lnkfoto.Size.Height / p2.Height
            Dim newSize As New Size(p2.Width * ratio, p2.Height * ratio)
            Dim iDest As Image = New Bitmap(p2, newSize)
            lnkfoto.Image = iDest
            attesa2.Visible = False
            Cursor = Cursors.Default
        End If

        Exit Sub
merror:
        attesa2.Visible = False
        objXMLHTTP2.abort()
        Cursor = Cursors.Default
        MsgBox("Errore durante il caricamento dell'immagine :" & vbNewLine & Err.Description)
        Exit Sub

    End Sub

    ''' <summary>
    ''' Closes the search panel and enables base again.
    ''' </summary>
    Private Sub Button11_Click_1(sender As Object, e As EventArgs) Handles Button11.Click
        gbLoaddati.Visible = False
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns from the result list to the search panel and makes its inputs usable again.
    ''' </summary>
    Private Sub btnAnnLoad_Click(sender As Object, e As EventArgs) Handles btnAnnLoad.Click
        fraiscr.Visible = False
        gbLoaddati.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads the previewed file as the working image. originale and picDest each get their own
    ''' decode of b64str, so picDest.Image, the source that immagine_MouseMove crops from, is a
    ''' separate Bitmap.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles btnUsaFile.Click

        ' Nothing happens unless a row has been previewed and its Base64 text is still in b64str.
        If eleIscritti.RowCount = 0 Or b64str.Text.Trim = "" Then Exit Sub
        If originale.Image Is Nothing Then
            MsgBox("Spiacenti l'immagine selezionata risulta non essere valida. Chiedere all'utente di ricaricarla nuovamente.")
            Return
        End If
        originale.Image = base64toimg(b64str.Text)

        picDest.Image = base64toimg(b64str.Text)

        Dim p2 As Bitmap = originale.Image
        Dim ratio As Double = immagine.Size.Width / p2.Width
        Dim ratiow As Double = immagine.Size.Height / p2.Height
        ' The smaller ratio fits the whole image inside immagine. Example: a 2000 by 1000 image in
        ' an 800 by 600 box gives 0.4 and 0.6, so 0.4 is used and the display is 800 by 400.
        ratio = Math.Min(ratio, ratiow)
        Dim newSize As New Size(p2.Width * ratio, p2.Height * ratio)
        Dim iDest As Image = New Bitmap(p2, newSize)
        immagine.Image = iDest
        ' proporw and proporh keep the displayed size that cofw is measured against.
        proporw = iDest.Width
        proporh = iDest.Height

        ' cofw converts frame coordinates on immagine into source pixels for the crops in
        ' immagine_MouseMove. It divides picDest's longer side, taken from the control's Width and
        ' Height, by the matching displayed side, or by the displayed width when the sides are
        ' equal. While cofw is 0 no crop is taken.
        If picDest.Height > picDest.Width Then
            cofw = picDest.Height / proporh
        End If
        If picDest.Height < picDest.Width Then
            cofw = picDest.Width / proporw
        End If
        If picDest.Height = picDest.Width Then
            cofw = picDest.Height / proporw
        End If
        inclinazione = 0
        fraiscr.Visible = False
        gbLoaddati.Visible = False
        base.Enabled = True
    End Sub
    ''' <summary>
    ''' Rotates image by angle degrees into a new Bitmap sized to the rotated bounding box. Negative
    ''' angles are brought up by adding full turns, and the quadrant then decides which sides pair
    ''' with sine and cosine.
    ''' </summary>
    Public Shared Function RotateImage(image As Image, angle As Single) As Bitmap
        If image Is Nothing Then
            Throw New ArgumentNullException("image")
        End If

        Dim rotationAngle As Double
        Dim oldHeight As Double
        Dim oldWidth As Double
        Dim newHeight As Double
        Dim newWidth As Double
        Dim topAdjacent As Double
        Dim topOpposite As Double
        Dim bottomAdjacent As Double
        Dim bottomOpposite As Double

        oldWidth = image.Width
        oldHeight = image.Height

        rotationAngle = angle * Math.PI / 180

        Do While rotationAngle < 0
            rotationAngle += 2 * Math.PI
        Loop

        ' In the first and third quadrants the top terms come from the width. In the second and
        ' fourth the roles swap, so each term stays the projection of the matching edge.
        If ((rotationAngle >= 0 AndAlso rotationAngle < 0.5 * Math.PI) OrElse (rotationAngle >= Math.PI AndAlso rotationAngle < 1.5 * Math.PI)) Then
            topAdjacent = Math.Abs(Math.Cos(rotationAngle)) * oldWidth
            topOpposite = Math.Abs(Math.Sin(rotationAngle)) * oldWidth
            bottomAdjacent = Math.Abs(Math.Cos(rotationAngle)) * oldHeight
            bottomOpposite = Math.Abs(Math.Sin(rotationAngle)) * oldHeight
        Else
            topAdjacent = Math.Abs(Math.Sin(rotationAngle)) * oldHeight
            topOpposite = Math.Abs(Math.Cos(rotationAngle)) * oldHeight
            bottomAdjacent = Math.Abs(Math.Sin(rotationAngle)) * oldWidth
            bottomOpposite = Math.Abs(Math.Cos(rotationAngle)) * oldWidth
        End If

        ' Example: a 100 by 50 image at 30 degrees gives topAdjacent 86.6, topOpposite 50,
        ' bottomAdjacent 43.3 and bottomOpposite 25, so 111.6 by 93.3, rounded up to 112 by 94.
        newWidth = topAdjacent + bottomOpposite
        newHeight = bottomAdjacent + topOpposite

        Dim widthPx As Integer = CInt(Math.Ceiling(newWidth))
        Dim heightPx As Integer = CInt(Math.Ceiling(newHeight))
        ' A Bitmap created by size alone is 32-bit ARGB, so the corners outside the rotated image
        ' stay transparent.
        Dim result As New Bitmap(widthPx, heightPx)

        Using g As Graphics = Graphics.FromImage(result)
            ' This array will be used to pass in the three points that 
            ' make up the rotated image
            Dim points As Point()

            ' DrawImage maps the source's upper-left, upper-right and lower-left corners onto
            ' these three points. For the 30-degree example they are (25, 0), (112, 50) and (0,
            ' 43); Fix truncates here, while the size above was rounded up.
            If rotationAngle >= 0 AndAlso rotationAngle < 0.5 * Math.PI Then
                points = New Point() {
                    New Point(CInt(Fix(bottomOpposite)), 0),
                    New Point(widthPx, CInt(Fix(topOpposite))),
                    New Point(0, CInt(Fix(bottomAdjacent)))
                }
            ElseIf rotationAngle >= 0.5 * Math.PI AndAlso rotationAngle < Math.PI Then
                points = New Point() {
                    New Point(widthPx, CInt(Fix(topOpposite))),
                    New Point(CInt(Fix(topAdjacent)), heightPx),
                    New Point(CInt(Fix(bottomOpposite)), 0)
                }
            ElseIf rotationAngle >= Math.PI AndAlso rotationAngle < 1.5 * Math.PI Then
                points = New Point() {
                    New Point(CInt(Fix(topAdjacent)), heightPx),
                    New Point(0, CInt(Fix(bottomAdjacent))),
                    New Point(widthPx, CInt(Fix(topOpposite)))
                }
            Else

                points = New Point() {
                    New Point(0, CInt(Fix(bottomAdjacent))),
                    New Point(CInt(Fix(bottomOpposite)), 0),
                    New Point(CInt(Fix(topAdjacent)), heightPx)
                }

            End If

            g.DrawImage(image, points)

        End Using

        Return result
    End Function

    ''' <summary>
    ''' Scans one page through the default TWAIN source into a temporary BMP, saves it again as a
    ''' JPEG at quality 25 and adds that JPEG to eleFile.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles btnScanDoc.Click
        On Error GoTo merror
        ScansImage.Enabled = False
        ATTESA.BringToFront()
        Label4.Text = "ATTENDERE LA FINE DELL'ACQUISIZIONE"
        ATTESA.Visible = True
        Application.DoEvents()
        Dim f As String = CreateTemporaryFile("gec")

        ' For a temporary name ending in a dot and a three-letter extension, fi and the later f
        ' are the same .bmp path, so any leftover file there is removed before the scan writes it.
        Dim fi As String = f.Substring(0, f.Length - 3) & "bmp"
        If FileExist(fi) Then
            IO.File.Delete(fi)
        End If
        Application.DoEvents()

        f = f.Substring(0, Len(f) - 4)
        f &= ".bmp"
        Dim sts As Integer
        ' When no default source opens, the controls are restored and the handler ends without a
        ' message.
        If EZTwain.OpenDefaultSource <> 0 Then
            sts = EZTwain.AcquireToFilename(Handle, f)
        Else
            ScansImage.Enabled = True
            ATTESA.Visible = False
            base.Enabled = True
            Exit Sub
        End If
        ScansImage.Enabled = True
        ATTESA.Visible = False
        base.Enabled = True
        ' Only a status of 0 goes on to read the file. -1 is passed over silently, and every other
        ' code gets a message.
        If sts <> 0 Then
            Select Case sts
                Case -1
                Case -2
                    MsgBox("Impossibile accedere al file immagine appena creato.")
                Case -3
                    MsgBox("L'immagine creata non è valida o incompatibile.")
                Case -4
                    MsgBox("Impossibile effettuare la scrittura del file immagine.")
                Case Else
                    MsgBox("Errore di accesso allo scanner, codice  " & sts)
            End Select
        Else
            ScansImage.Enabled = True
            Dim bmpScan As Bitmap = New Bitmap(f)
            Dim myImageCodecInfo As Imaging.ImageCodecInfo
            Dim myEncoder As System.Drawing.Imaging.Encoder
            Dim myEncoderParameters As EncoderParameters
            myImageCodecInfo = GetEncoderInfo("image/jpeg")
            Dim myEncoderParameter As EncoderParameter
            myEncoder = Encoder.Quality
            myEncoderParameters = New EncoderParameters(1)
            myEncoderParameter = New EncoderParameter(myEncoder, 25L)
            myEncoderParameters.Param(0) = myEncoderParameter
            ' The JPEG sits next to the BMP with "25" added before its extension. Example:
            ' scan.bmp becomes scan25.jpg.
            Dim fout = f.Substring(0, f.Length - 4) & "25.jpg"
            bmpScan.Save(fout, myImageCodecInfo, myEncoderParameters)

            eleFile.Rows.Add()
            ' eleord is the 1-based position, read after the row is added.
            eleFile.Item("eleord", eleFile.RowCount - 1).Value = eleFile.RowCount
            eleFile.Item("elenomfile", eleFile.RowCount - 1).Value = fout
        End If
        Exit Sub
merror:
        MsgBox(Err.Description.ToString())
    End Sub
End Class
