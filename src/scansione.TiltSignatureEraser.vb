Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text
Imports System.Drawing.Drawing2D
Imports CIE.MRTD.SDK
Imports CIE.MRTD.SDK.Content.ContentFiles

Partial Public Class scansione
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fetches the photo stored online under the name typed in fotoseek, using a synchronous SOAP
    ''' 1.2 POST. On an OK reply it loads the image into originale and picDest, builds a fitted
    ''' thumbnail in immagine, recomputes cofw, resets the tilt and enables base. Any other reply
    ''' hands focus back to the name box without a message. Transport and envelope errors jump to
    ''' the Errore label.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If Trim(fotoseek.Text) = "" Then
            MsgBox("Digitare il nome utilizzato dal fotografo per la foto.")
            Exit Sub
        End If

        ' The cleaned name is written back into the box, so the request and the screen show the
        ' same value. For example " Mario Rossi " becomes "Mario_Rossi".
        fotoseek.Text = Replace(Trim(fotoseek.Text), " ", "_")


        Acqfotonline.Enabled = False
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' DoEvents lets the overlay and wait cursor paint before the send below blocks the UI
        ' thread.
        attesa2.BringToFront()
        attesa2.Visible = True
        Application.DoEvents()

        Dim xMLHttpfoto As Object
        Dim strReq, strRespos, risultatows As String
        ' The COM object is late-bound, so open, setRequestHeader, send and responseText are
        ' resolved only at run time.
        xMLHttpfoto = CreateObject("WinHttp.WinHttpRequest.5.1")

        ' The third argument False makes send synchronous: it returns only after the whole
        ' response has arrived or failed.
        xMLHttpfoto.open("POST", My.Settings.urlfotonline & "ws-foto/downfoto.asmx", False)

        ' Chr(34) inserts the double quotes around every XML attribute value in the envelope.
        strReq = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "utf-8" & Chr(34) & " ?>"
        strReq = strReq & vbLf & "<soap12:Envelope xmlns:xsi=" & Chr(34) & "http://www.w3.org/2001/XMLSchema-instance" & Chr(34) & " xmlns:xsd=" & Chr(34) & "http://www.w3.org/2001/XMLSchema" & Chr(34) & " xmlns:soap12=" & Chr(34) & "http://www.w3.org/2003/05/soap-envelope" & Chr(34) & ">"
        strReq = strReq & vbLf & "<soap12:Header>"
        strReq = strReq & vbLf & "</soap12:Header>"
        strReq = strReq & vbLf & "<soap12:Body>"
        strReq = strReq & vbLf & "<passafoto xmlns=" & Chr(34) & "http://www.weltevo.example/fotonline/ws-foto/" & Chr(34) & ">"
        strReq = strReq & vbLf & "<appliname>" & Application.ProductName.ToString() & "</appliname>"
        strReq = strReq & vbLf & "<passws>PASSWORD_PLACEHOLDER</passws>"
        ' SecurityElement.Escape turns &, <, > and quotes in the name into entities, so they
        ' cannot break the XML body.
        strReq = strReq & vbLf & "<nomcand>" & System.Security.SecurityElement.Escape(Trim(fotoseek.Text)) & "</nomcand>"
        strReq = strReq & vbLf & "</passafoto>"
        strReq = strReq & vbLf & "</soap12:Body>"
        strReq = strReq & vbLf & "</soap12:Envelope>"

        ' Authority is the host, plus the port when it is not the default one for the scheme.
        xMLHttpfoto.setRequestHeader("Host", New Uri(My.Settings.urlfotonline).Authority)
        xMLHttpfoto.setRequestHeader("Content-Type", "text/xml; charset=UTF-8")
        xMLHttpfoto.setRequestHeader("Content-Length", Len(strReq))
        xMLHttpfoto.setRequestHeader("Pragma", "no-cache")
        xMLHttpfoto.setRequestHeader("Cache-Control", "no-cache")

        Try
            Call xMLHttpfoto.send(strReq)
            strRespos = xMLHttpfoto.responseText
        Catch ex As Exception
            Cursor = System.Windows.Forms.Cursors.Arrow
            Err.Description = ex.Message
            GoTo Errore
        End Try
        Cursor = System.Windows.Forms.Cursors.Arrow

        ' The reply is accepted only if it is non-empty and contains the literal text
        ' "<soap:Envelope". Either failure goes to Errore with its own message.
        If strRespos <> "" Then
            If InStr(1, strRespos, "<soap:Envelope") = 0 Then
                Err.Description = "Impossibile collegarsi ai Web Sevice"
                GoTo Errore
            End If
        Else
            Err.Description = "Impossibile collegarsi ai Web Sevice di WelteVo."
            GoTo Errore
        End If

        risultatows = leggitrasmwsfot(strRespos, "passafotoResponse", "/passafotoResult")
        ' On success the result is "OK" followed by the Base64 image data, so the first two
        ' characters are the status and the rest is decoded.
        If risultatows.Substring(0, 2) = "OK" Then
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' base64toimg is called twice, so originale and picDest hold separate images. The tilt
            ' handlers later dispose picDest's image and redraw from originale.
            originale.Image = base64toimg(risultatows.Substring(2))
            picDest.Image = base64toimg(risultatows.Substring(2))
            Cursor = System.Windows.Forms.Cursors.Arrow

            Dim tempo As Bitmap = picDest.Image
            Dim Leva, Alta As Double
            Dim Proporzione As Double
            Dim DimensioneLE As Size

            ' The thumbnail scale is the smaller of the width and height ratios, so the whole
            ' photo fits inside immagine with its aspect ratio kept. For example, with immagine at
            ' 200x240 and a photo at 800x600, Leva is 0.25, Alta is 0.4, and the thumbnail is
            ' 200x150.
            Leva = immagine.Size.Width / tempo.Width
            Alta = immagine.Size.Height / tempo.Height
            Proporzione = Math.Min(Leva, Alta)
            DimensioneLE = New Size(tempo.Width * Proporzione, tempo.Height * Proporzione)
            Dim thumb = New Bitmap(tempo, DimensioneLE)
            immagine.Image = thumb

            ' cofw is the picture box's longer side divided by the matching thumbnail side. For a
            ' 400x480 picDest and a 200x150 thumbnail it is 480/150 = 3.2. A square box divides
            ' its height by the thumbnail width.
            proporw = thumb.Width
            proporh = thumb.Height
            If picDest.Height > picDest.Width Then
                cofw = picDest.Height / proporh
            End If
            If picDest.Height < picDest.Width Then
                cofw = picDest.Width / proporw
            End If

            If picDest.Height = picDest.Width Then
                cofw = picDest.Height / proporw
            End If

            ' The tilt starts again at 0 because a newly downloaded photo is unrotated.
            inclinazione = 0
            attesa2.Visible = False
            Acqfotonline.Visible = False
            base.Enabled = True
        Else
            attesa2.Visible = False
            Acqfotonline.Enabled = True
            fotoseek.Focus()
        End If
        Exit Sub

' Every GoTo Errore arrives here with the message already in Err.Description. The overlay is
' hidden and the button re-enabled so the user can try again.
Errore:

        attesa2.Visible = False
        xMLHttpfoto.abort()
        MsgBox("Errore durante l'invio della richiesta :" & vbNewLine & Err.Description, MsgBoxStyle.OkOnly)
        Acqfotonline.Enabled = True
        fotoseek.Focus()
    End Sub

    ''' <summary>
    ''' Rotates by one more degree each click. It always redraws from originale using the total
    ''' angle in inclinazione, so rotations do not pile up quality loss. The result keeps the source
    ''' size, so corners that rotate outside are cut off.
    ''' </summary>
    Private Sub btnRotate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRotate.Click
        Dim bmp As Bitmap = originale.Image
        inclinazione -= 1

        Dim finalBM As New Bitmap(bmp.Width, bmp.Height)
        Using g As Graphics = Graphics.FromImage(finalBM)
            ' Moving the origin to the image centre, rotating, then moving it back makes the
            ' rotation turn about the centre instead of the top-left corner.
            g.TranslateTransform(bmp.Width / 2, bmp.Height / 2)
            g.RotateTransform(inclinazione)
            g.TranslateTransform(-(bmp.Width / 2), -(bmp.Height / 2))

            g.DrawImage(bmp, New Point(0, 0))
        End Using
        picDest.Image = finalBM
    End Sub

    ''' <summary>
    ''' Tilts the photo one more degree the other way from the right-tilt handler. It rotates the
    ''' corners of originale, sizes a new bitmap to their bounding box and draws originale into it.
    ''' It then replaces picDest and rebuilds the thumbnail and cofw. On error the angle change is
    ''' undone.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInclsx.Click

        If immagine.Image Is Nothing Then Exit Sub
        On Error GoTo Errore

        Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' The corners come from the size of the originale control, not from the pixel size of its
        ' image.
        Dim w As Single = originale.Width
        Dim h As Single = originale.Height

        ' Make an array of the corners of the unrotated image.
        Dim corners() As Point = { _
            New Point(0, 0), _
            New Point(w, 0), _
            New Point(0, h), _
            New Point(w, h) _
        }

        Dim cx As Single = w / 2
        Dim cy As Single = h / 2
        Dim i As Long

        ' Translate to center the bounding box at the origin.
        For i = 0 To 3
            ' Point holds Integers, so subtracting the Single centre rounds each corner to a whole
            ' pixel.
            corners(i).X -= cx
            corners(i).Y -= cy
        Next i

        ' Rotate.

        inclinazione -= 1

        ' The angle wraps to 0 when it reaches -360. For example, -359 becomes -360 and then 0.
        If (inclinazione * -1) >= 360 Then inclinazione += 360

        ' The angle is turned from degrees into radians. For example, -1° becomes about -0.01745.
        Dim theta As Single = Single.Parse(inclinazione) * Math.PI / 180.0
        Dim sin_theta As Single = Math.Sin(theta)
        Dim cos_theta As Single = Math.Cos(theta)
        Dim X, Y As Single

        For i = 0 To 3
            X = corners(i).X
            Y = corners(i).Y
            ' Each centred corner is rotated with the sine and cosine of theta. For example, at
            ' 90° the point (1, 0) becomes (0, -1).
            corners(i).X = X * cos_theta + Y * sin_theta
            corners(i).Y = -X * sin_theta + Y * cos_theta
        Next i

        ' Translate so X >= 0 and Y >= 0 for all corners.
        Dim xmin As Single = corners(0).X
        Dim ymin As Single = corners(0).Y

        ' The smallest X and Y over all four corners are found. Subtracting them next moves every
        ' corner to X >= 0 and Y >= 0.
        For i = 1 To 3
            If xmin > corners(i).X Then xmin = corners(i).X
            If ymin > corners(i).Y Then ymin = corners(i).Y
        Next i

        For i = 0 To 3
            corners(i).X -= xmin
            corners(i).Y -= ymin
        Next i

        'create the new bmp and get a new Graphics object
        Dim dest_bm As New Bitmap(CInt(-2 * xmin), CInt(-2 * ymin))
        ' Because the corners were centred at the origin before rotating, the bounding box is
        ' symmetric. That is why dest_bm measures 2·|xmin| by 2·|ymin|: an unrotated 400x480 box
        ' gives xmin = -200 and a width of 400. Only the first three corners are kept, because
        ' DrawImage reads three points as the upper-left, upper-right and lower-left corners of
        ' the target parallelogram.
        Dim gr As Graphics = Graphics.FromImage(dest_bm)

        'resize the corners
        ReDim Preserve corners(2)

        'drwa the result onto the new bmp
        gr.DrawImage(originale.Image, corners)

        ' The image being replaced is disposed before the new one is assigned. It is never
        ' originale's image, since that one was decoded separately.
        If picDest.Image IsNot Nothing Then picDest.Image.Dispose()
        picDest.Image = dest_bm
        gr.Dispose()

        ' The thumbnail and cofw are rebuilt exactly as after the download, so they follow the
        ' rotated image's new size.
        Dim tempo As Bitmap = picDest.Image
        Dim Leva, Alta As Double
        Dim Proporzione As Double
        Dim DimensioneLE As Size

        Leva = immagine.Size.Width / tempo.Width
        Alta = immagine.Size.Height / tempo.Height
        Proporzione = Math.Min(Leva, Alta)
        DimensioneLE = New Size(tempo.Width * Proporzione, tempo.Height * Proporzione)
        Dim thumb = New Bitmap(tempo, DimensioneLE)
        immagine.Image = thumb

        proporw = thumb.Width
        proporh = thumb.Height
        If picDest.Height > picDest.Width Then
            cofw = picDest.Height / proporh
        End If
        If picDest.Height < picDest.Width Then
            cofw = picDest.Width / proporw
        End If

        If picDest.Height = picDest.Width Then
            cofw = picDest.Height / proporw
        End If


        Cursor = System.Windows.Forms.Cursors.Arrow
        Exit Sub
Errore:
        Cursor = System.Windows.Forms.Cursors.Arrow
        ' The angle change is undone so inclinazione still matches the image on screen.
        inclinazione += 1
        MsgBox("Errore durante l'operazione :" & vbLf & Err.Description.ToString, MsgBoxStyle.OkOnly)
    End Sub

    ''' <summary>
    ''' Mirror of the left-tilt handler: the angle goes up by one degree and the same bounding-box
    ''' redraw and thumbnail rebuild follow.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncldx.Click
        On Error GoTo Errore
        If immagine.Image Is Nothing Then Exit Sub

        Cursor = System.Windows.Forms.Cursors.WaitCursor

        Dim w As Single = originale.Width
        Dim h As Single = originale.Height

        ' Make an array of the corners of the unrotated image.
        Dim corners() As Point = { _
            New Point(0, 0), _
            New Point(w, 0), _
            New Point(0, h), _
            New Point(w, h) _
        }

        Dim cx As Single = w / 2
        Dim cy As Single = h / 2
        Dim i As Long

        ' Translate to center the bounding box at the origin.
        For i = 0 To 3
            corners(i).X -= cx
            corners(i).Y -= cy
        Next i

        ' Rotate.

        inclinazione += 1

        ' The angle wraps to 0 when it reaches 360. For example, 359 becomes 360 and then 0.
        If inclinazione >= 360 Then inclinazione -= 360


        Dim theta As Single = Single.Parse(inclinazione) * Math.PI / 180.0
        Dim sin_theta As Single = Math.Sin(theta)
        Dim cos_theta As Single = Math.Cos(theta)
        Dim X, Y As Single

        For i = 0 To 3
            X = corners(i).X
            Y = corners(i).Y
            corners(i).X = X * cos_theta + Y * sin_theta
            corners(i).Y = -X * sin_theta + Y * cos_theta
        Next i

        ' Translate so X >= 0 and Y >= 0 for all corners.
        Dim xmin As Single = corners(0).X
        Dim ymin As Single = corners(0).Y
        For i = 1 To 3
            If xmin > corners(i).X Then xmin = corners(i).X
            If ymin > corners(i).Y Then ymin = corners(i).Y
        Next i
        For i = 0 To 3
            corners(i).X -= xmin
            corners(i).Y -= ymin
        Next i

        'create the new bmp and get a new Graphics object
        Dim dest_bm As New Bitmap(CInt(-2 * xmin), CInt(-2 * ymin))
        Dim gr As Graphics = Graphics.FromImage(dest_bm)
        'resize the corners
        ReDim Preserve corners(2)

        'drwa the result onto the new bmp
        gr.DrawImage(originale.Image, corners)
        If picDest.Image IsNot Nothing Then picDest.Image.Dispose()
        picDest.Image = dest_bm
        gr.Dispose()

        Dim tempo As Bitmap = picDest.Image
        Dim Leva, Alta As Double
        Dim Proporzione As Double
        Dim DimensioneLE As Size

        Leva = immagine.Size.Width / tempo.Width
        Alta = immagine.Size.Height / tempo.Height
        Proporzione = Math.Min(Leva, Alta)
        DimensioneLE = New Size(tempo.Width * Proporzione, tempo.Height * Proporzione)
        Dim thumb = New Bitmap(tempo, DimensioneLE)
        immagine.Image = thumb

        proporw = thumb.Width
        proporh = thumb.Height
        If picDest.Height > picDest.Width Then
            cofw = picDest.Height / proporh
        End If
        If picDest.Height < picDest.Width Then
            cofw = picDest.Width / proporw
        End If

        If picDest.Height = picDest.Width Then
            cofw = picDest.Height / proporw
        End If

        Cursor = System.Windows.Forms.Cursors.Arrow
        Exit Sub
Errore:
        Cursor = System.Windows.Forms.Cursors.Arrow
        ' The angle change is undone so inclinazione still matches the image on screen.
        inclinazione -= 1
        MsgBox("Errore durante l'operazione :" & vbLf & Err.Description.ToString, MsgBoxStyle.OkOnly)

    End Sub

    Private Sub base_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub SbFirmaLum_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)

    End Sub

    ''' <summary>
    ''' Renders the signature at 360x72 and saves it as a JPEG at quality 100. While the file is
    ''' 19900 bytes or more, the quality drops by 2 and the file is saved again. For example, 100
    ''' becomes 98, then 96, until the size falls under the limit.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFirma.Click
        Dim qualita As Integer = 100
        If firma2.Image Is Nothing = False Then
            Dim destImage As Bitmap = New Bitmap(360, 72)
            ' SetResolution changes only the DPI stored in the image; the pixel size stays 360x72.
            destImage.SetResolution(300, 300)
            Dim g2 As Graphics = Graphics.FromImage(destImage)

            g2.DrawImage(firma2.Image, 0, 0, 360, 72)
            g2.Dispose()

            Dim myFD As New SaveFileDialog

            ' The suggested file name is the surname from the calling form followed by "- FIRMA".
            If Trim(formcallante.cog.Text) <> "" Then
                myFD.FileName = Trim(formcallante.cog.Text) & "- FIRMA"
            End If

            myFD.Filter = "JPeg Image|*.jpg"
            myFD.Title = "Salva FIRMA in formato compatibile con Il Portale dell'Automobilista"
            myFD.FilterIndex = 1
            If myFD.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso myFD.FileName <> "" Then

                ' Only one filter is offered, so FilterIndex is always 1 here.
                Select Case myFD.FilterIndex
                    Case 1
                        Dim jgpEncoder As System.Drawing.Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")
                        Dim myEncoder As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality
                        Dim myEncoderParameters As New System.Drawing.Imaging.EncoderParameters(1)
                        Dim myEncoderParameter As New System.Drawing.Imaging.EncoderParameter(myEncoder, qualita)
                        myEncoderParameters.Param(0) = myEncoderParameter
                        destImage.Save(Trim(myFD.FileName), jgpEncoder, myEncoderParameters)
                        Dim dimensione As New IO.FileInfo(Trim(myFD.FileName))
                        If dimensione.Length >= 19900 Then
                            Do While True
                                ' A new FileInfo is built on each pass, so the length read is the
                                ' size of the file just written.
                                Dim dimensione2 As New IO.FileInfo(Trim(myFD.FileName))
                                If dimensione2.Length < 19900 Then
                                    Exit Do
                                End If
                                qualita -= 2
                                saveThumbnailJpeg(qualita, destImage, 360, 72, Trim(myFD.FileName))

                            Loop
                        End If
                End Select
            End If
            destImage.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' A left press starts an erase stroke. A white square drawWidth wide is painted at the same
    ''' spot on both bmpCorrente and bmpCorrente2. Both bitmaps are 400x480, so the two copies stay
    ''' aligned.
    ''' </summary>
    Private Sub PictGomma_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictGomma.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            drawOn = True

            ' The square is centred on the pointer, moved left by half the cursor width and moved
            ' down by half the cursor height. With drawWidth 10, a 32x32 cursor and a press at
            ' (100,100), it lands at (79,111).
            X = e.X - drawWidth / 2
            Y = e.Y - drawWidth / 2
            X = X - PictGomma.Cursor.Size.Width / 2
            Y = Y + PictGomma.Cursor.Size.Height / 2

            prevX = e.X
            prevY = e.Y

            Using g As Graphics = Graphics.FromImage(bmpCorrente)
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.FillRectangle(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using
            PictGomma.Refresh()

            Using g2 As Graphics = Graphics.FromImage(bmpCorrente2)
                g2.SmoothingMode = SmoothingMode.AntiAlias
                g2.FillRectangle(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using
            fotogommata.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Same as the photo eraser, but on the two 360x72 signature bitmaps.
    ''' </summary>
    Private Sub firmagomma_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FirmaGomma.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            drawOn = True

            X = e.X - drawWidth / 2
            Y = e.Y - drawWidth / 2
            X = X - FirmaGomma.Cursor.Size.Width / 2
            Y = Y + FirmaGomma.Cursor.Size.Height / 2
            prevX = e.X
            prevY = e.Y

            Using g As Graphics = Graphics.FromImage(bmpCorrentef)
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.FillRectangle(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using
            FirmaGomma.Refresh()

            Using g2 As Graphics = Graphics.FromImage(bmpCorrentef2)
                g2.SmoothingMode = SmoothingMode.AntiAlias
                g2.FillRectangle(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using
            firmagommata.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Each move event with drawOn set paints one more white square on both photo bitmaps, then
    ''' refreshes both boxes so the stroke appears at once.
    ''' </summary>
    Private Sub PictGomma_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictGomma.MouseMove
        If drawOn Then
            X = e.X - drawWidth / 2
            Y = e.Y - drawWidth / 2
            X = X - PictGomma.Cursor.Size.Width / 2
            Y = Y + PictGomma.Cursor.Size.Height / 2
            Using g As Graphics = Graphics.FromImage(bmpCorrente)
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.FillRectangle(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using
            Using g2 As Graphics = Graphics.FromImage(bmpCorrente2)
                g2.SmoothingMode = SmoothingMode.AntiAlias
                g2.FillRectangle(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using

            prevX = e.X
            prevY = e.Y

            PictGomma.Refresh()
            fotogommata.Refresh()


        End If
    End Sub

    ''' <summary>
    ''' While dragging, the signature eraser paints circles, while the first press paints a square.
    ''' </summary>
    Private Sub firmagomma_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FirmaGomma.MouseMove
        If drawOn Then


            X = e.X - drawWidth / 2
            Y = e.Y - drawWidth / 2

            X = X - FirmaGomma.Cursor.Size.Width / 2
            Y = Y + FirmaGomma.Cursor.Size.Height / 2

            Using g As Graphics = Graphics.FromImage(bmpCorrentef)
                g.SmoothingMode = SmoothingMode.AntiAlias

                g.FillEllipse(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using
            Using g2 As Graphics = Graphics.FromImage(bmpCorrentef2)
                g2.SmoothingMode = SmoothingMode.AntiAlias


                g2.FillEllipse(Brushes.White, X, Y, drawWidth, drawWidth)
            End Using

            prevX = e.X
            prevY = e.Y

            FirmaGomma.Refresh()
            firmagommata.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Opens the photo eraser only when the box becomes checked. foto2 is copied into bmpCorrente
    ''' and fotoPrimaGomma into bmpCorrente2, both scaled to 400x480. Later edits touch only these
    ''' copies until the user confirms.
    ''' </summary>
    Private Sub GommaFo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GommaFo.CheckedChanged

        If GommaFo.Checked = True Then
            PictGomma.Cursor = New Cursor(My.Resources.gomma.Handle)
            bmpCorrente = New Bitmap(400, 480)
            Dim g As Graphics = Graphics.FromImage(bmpCorrente)
            Using g
                g.DrawImage(foto2.Image, 0, 0, 400, 480)
            End Using
            g.Dispose()

            PictGomma.Image = bmpCorrente
            ' Setting the value also fires dimgomfo_ValueChanged, which sets drawWidth too. The
            ' eraser size always starts at 10.
            dimgomfo.Value = 10
            drawWidth = dimgomfo.Value
            drawColor = Color.White
            PanGomma.BringToFront()
            PanGomma.Visible = True

            ' base stays disabled while the eraser panel is open, so the photo cannot be changed
            ' under it.
            base.Enabled = False

            ' The previous edited bitmap is freed before being replaced. After a confirm, the
            ' image was set to Nothing, so a bitmap now shown by foto is never disposed here.
            If fotogommata.Image Is Nothing = False Then
                fotogommata.Image.Dispose()
            End If
            bmpCorrente2 = New Bitmap(400, 480)

            g = Graphics.FromImage(bmpCorrente2)

            Using g
                g.DrawImage(fotoPrimaGomma.Image, 0, 0, 400, 480)
            End Using
            g.Dispose()
            fotogommata.Image = bmpCorrente2

        End If

    End Sub

    ''' <summary>
    ''' Signature version of the photo eraser, at 360x72. It keeps the current dimgomfi value
    ''' instead of resetting it. drawWidth is shared with the photo eraser, so it takes this panel's
    ''' spinner value.
    ''' </summary>
    Private Sub GommaFI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GommaFI.CheckedChanged
        If GommaFI.Checked = True Then

            FirmaGomma.Cursor = New Cursor(My.Resources.gomma.Handle)

            bmpCorrentef = New Bitmap(360, 72)

            Dim g As Graphics = Graphics.FromImage(bmpCorrentef)
            Using g
                g.DrawImage(firma2.Image, 0, 0, 360, 72)
            End Using
            g.Dispose()

            FirmaGomma.Image = bmpCorrentef
            drawWidth = dimgomfi.Value
            drawColor = Color.White
            PanFirma.BringToFront()
            PanFirma.Visible = True

            base.Enabled = False

            If firmagommata.Image Is Nothing = False Then
                firmagommata.Image.Dispose()
            End If
            bmpCorrentef2 = New Bitmap(360, 72)

            g = Graphics.FromImage(bmpCorrentef2)
            Using g

                g.DrawImage(firmaprimagomma.Image, 0, 0, 360, 72)
            End Using
            g.Dispose()
            firmagommata.Image = bmpCorrentef2


        End If
    End Sub

    ''' <summary>
    ''' Cancels photo erasing. Setting Checked to False fires CheckedChanged, but that handler acts
    ''' only on checking, so foto2 and fotoPrimaGomma keep their earlier images.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        base.Enabled = True
        GommaFo.Checked = False
        PanGomma.Visible = False
        PictGomma.Image = Nothing
        base.BringToFront()
        fotogommata.Image = Nothing
    End Sub

    ''' <summary>
    ''' drawOn is shared by both eraser boxes, so releasing the left button ends a stroke in either
    ''' one.
    ''' </summary>
    Private Sub PictGomma_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictGomma.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            drawOn = False
        End If
    End Sub
    Private Sub FirmaGomma_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FirmaGomma.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            drawOn = False
        End If
    End Sub


    ''' <summary>
    ''' Confirms the photo edits. foto2 takes the edited PictGomma bitmap, and fotoPrimaGomma and
    ''' foto take the edited fotogommata bitmap. fotopresa is marked "si". The two editor boxes are
    ''' cleared afterwards, so the bitmaps now belong only to the photo boxes.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        base.Enabled = True
        GommaFo.Checked = False
        PanGomma.Visible = False
        fotopresa.Text = "si"
        foto2.Image = PictGomma.Image
        fotoPrimaGomma.Image = fotogommata.Image


        foto.Image = fotogommata.Image


        PictGomma.Image = Nothing
        fotogommata.Image = Nothing
    End Sub


    ''' <summary>
    ''' drawWidth is shared by both erasers, so each spinner overwrites it when changed.
    ''' </summary>
    Private Sub dimgomfo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dimgomfo.ValueChanged
        drawWidth = dimgomfo.Value
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dimgomfi.ValueChanged
        drawWidth = dimgomfi.Value
    End Sub


    ''' <summary>
    ''' Cancels signature erasing. Only the editing copies are dropped, and the signature images are
    ''' left unchanged.
    ''' </summary>
    Private Sub Button2_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnFirma.Click
        base.Enabled = True
        GommaFI.Checked = False
        PanFirma.Visible = False
        FirmaGomma.Image = Nothing
        base.BringToFront()
        firmagommata.Image = Nothing
    End Sub
End Class
