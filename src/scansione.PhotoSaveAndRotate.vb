' Loads, rotates and exports the photo and signature images of the scan form. An image arrives
' from a file or from a scanner source picked through EZTwain. The rotate buttons turn the working
' image in picDest, rebuild the scaled preview in immagine, and keep proporw, proporh, cofw and
' inclinazione in step, so any new code that changes picDest must update all of them together.
' Save and confirm both stretch the edited picture onto a fixed-size bitmap and write it as JPEG
' at quality 100. They then rewrite it 2 quality points lower each pass until the file is under a
' byte limit. Confirm writes to temporary files, places the results in the calling form's foto and
' firma boxes, and disposes this form.
Imports System.IO
Imports System.Drawing.Imaging
Partial Public Class scansione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Confirm copies the photo and signature back to the caller only while this label's text is
    ''' empty; with any text it just closes the form.
    ''' </summary>
    Friend WithEvents modAccesso As System.Windows.Forms.Label
    Friend WithEvents unlockf As System.Windows.Forms.Button
    Friend WithEvents unlock As System.Windows.Forms.Button

    Friend WithEvents Acqfotonline As System.Windows.Forms.GroupBox
    Friend WithEvents fotoseek As MyTextBox

    ''' <summary>
    ''' Typed as Object, so members such as cog, foto, firma, delfoto, delfirma, Label49 and Label50
    ''' are resolved by late binding at run time; the form stored here must expose them, or each
    ''' call throws.
    ''' </summary>
    Private formcallante As Object

    ''' <summary>
    ''' Set to 1 by AcqFile_Click once a file has been chosen, before the load is attempted.
    ''' </summary>
    Private imgload As Integer
    ''' <summary>
    ''' Exports either the standard photo or the square CQC photo, chosen by whether the FOTOcqc
    ''' control is visible; only one branch runs per click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFoto.Click
        ' Starting quality for the first write; the shrinking loop lowers it from here.
        Dim qf As Integer = 100
        Try


            If FOTOcqc.Visible = False Then

                If foto2.Image Is Nothing = False Then
                    Dim bmp As Bitmap
                    ' DrawImage stretches the source to exactly 260x315 without keeping its aspect
                    ' ratio: a 520x630 source halves cleanly, while a 400x400 one is squeezed
                    ' horizontally.
                    bmp = New Bitmap(260, 315)
                    bmp.SetResolution(200, 200)
                    Dim g As Graphics
                    g = Graphics.FromImage(bmp)
                    g.DrawImage(foto2.Image, 0, 0, 260, 315)
                    g.Dispose()

                    Dim dlgSave As New SaveFileDialog
                    ' The default file name is the caller's cog text, trimmed; when it is blank
                    ' the dialog opens with no name.
                    If Trim(formcallante.cog.Text) <> "" Then
                        dlgSave.FileName = Trim(formcallante.cog.Text)
                    End If
                    dlgSave.Filter = "JPeg Image|*.jpg"
                    dlgSave.Title = "Salva Foto in formato compatibile con Il Portale dell'Automobilista"
                    dlgSave.FilterIndex = 1
                    If dlgSave.ShowDialog() = DialogResult.OK AndAlso dlgSave.FileName <> "" Then

                        ' The filter list has a single entry, so the chosen index is 1 and Case 1
                        ' is the path that runs.
                        Select Case dlgSave.FilterIndex
                            Case 1

                                Dim myImageCodecInfo As ImageCodecInfo = GetEncoderInfo("image/jpeg")
                                Dim myEncoderParameters As EncoderParameters = New EncoderParameters(1)
                                Dim myEncoderParameter As EncoderParameter = New EncoderParameter(Imaging.Encoder.Quality, qf)

                                myEncoderParameters.Param(0) = myEncoderParameter
                                ' The first write is at quality 100; if it is already under 34900
                                ' bytes, it is kept as is.
                                bmp.Save(Trim(dlgSave.FileName), myImageCodecInfo, myEncoderParameters)
                                Dim fi As New FileInfo(Trim(dlgSave.FileName))
                                ' Each pass creates a new FileInfo because FileInfo caches Length,
                                ' and a reused instance would keep reporting the old size. For
                                ' example, a 40000-byte file at 100 is rewritten at 98, then 96,
                                ' and so on until it drops below 34900.
                                If fi.Length >= 34900 Then
                                    Do
                                        Dim fi2 As New FileInfo(Trim(dlgSave.FileName))
                                        If fi2.Length < 34900 Then Exit Do
                                        ' If quality goes below 0, SaveAsJpeg throws
                                        ' ArgumentOutOfRangeException, which ends the loop through
                                        ' the Catch below.
                                        qf = qf - 2

                                        ' Overwrites the same path each time; saveThumbnailJpeg
                                        ' passes only the path, image and quality on to
                                        ' SaveAsJpeg.
                                        saveThumbnailJpeg(qf, bmp, 260, 315, Trim(dlgSave.FileName))
                                    Loop
                                End If
                        End Select
                    End If
                    bmp.Dispose()
                End If
            Else
                ' CQC branch: the image is stretched onto a 300x300 square at 300 dpi, with a size
                ' limit of 9999 bytes.
                If FotoCQC2.Image Is Nothing = False Then
                    Dim bmp As Bitmap
                    bmp = New Bitmap(300, 300)
                    bmp.SetResolution(300, 300)
                    Dim g As Graphics
                    g = Graphics.FromImage(bmp)
                    g.DrawImage(FotoCQC2.Image, 0, 0, 300, 300)
                    g.Dispose()

                    Dim dlgSave As New SaveFileDialog
                    If Trim(formcallante.cog.Text) <> "" Then
                        ' The CQC default name is the caller's cog text with "CQC" appended, so it
                        ' sits beside the standard photo's name.
                        dlgSave.FileName = Trim(formcallante.cog.Text) & "CQC"
                    End If
                    dlgSave.Filter = "JPeg Image|*.jpg"
                    dlgSave.Title = "Salva Foto in formato compatibile con Il Portale dell'Automobilista"
                    dlgSave.FilterIndex = 1
                    If dlgSave.ShowDialog() = DialogResult.OK AndAlso dlgSave.FileName <> "" Then

                        Select Case dlgSave.FilterIndex
                            Case 1

                                Dim myImageCodecInfo As ImageCodecInfo = GetEncoderInfo("image/jpeg")
                                Dim myEncoderParameters As EncoderParameters = New EncoderParameters(1)
                                Dim myEncoderParameter As EncoderParameter = New EncoderParameter(Imaging.Encoder.Quality, qf)

                                myEncoderParameters.Param(0) = myEncoderParameter
                                bmp.Save(Trim(dlgSave.FileName), myImageCodecInfo, myEncoderParameters)
                                Dim fi As New FileInfo(Trim(dlgSave.FileName))
                                ' Same shrinking loop as the standard photo, but against 9999
                                ' bytes.
                                If fi.Length >= 9999 Then
                                    Do
                                        Dim fi2 As New FileInfo(Trim(dlgSave.FileName))
                                        If fi2.Length < 9999 Then Exit Do
                                        qf = qf - 2

                                        saveThumbnailJpeg(qf, bmp, 300, 300, Trim(dlgSave.FileName))
                                    Loop
                                End If
                        End Select
                    End If
                    bmp.Dispose()
                End If

            End If


        Catch ex As Exception
            ' Errors from drawing, the dialog or encoding are all reported here; the handler
            ' swallows them.
            MsgBox("Errore durante il salvataggio :" & vbLf & ex.Message)
        End Try
    End Sub



    Private Sub BtmAnn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmAnn.Click
        ' Any error while disposing is ignored, so cancel always just closes the form.
        On Error Resume Next
        Dispose()
    End Sub

    ''' <summary>
    ''' Opens the scanner source picker. The base panel is disabled while it is open and re-enabled
    ''' on every exit path.
    ''' </summary>
    Private Sub BtmSelectScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmSelectScan.Click
        On Error GoTo errd
        base.Enabled = False
        Dim b As Integer
        ' A result of 0 means the TWAIN library is not available, so the picker is never shown.
        b = EZTwain.IsAvailable()
        If b = 0 Then
            MsgBox("Impossibile accedere ai dispositivi. Non risulta installata la libreria Twain.dll")
            base.Enabled = True
            Exit Sub
        End If
        EZTwain.SelectImageSource(Handle)
        base.Enabled = True
        Exit Sub
' On error the base panel is re-enabled and the waiting indicator is hidden before the message
' appears.
errd:
        base.Enabled = True
        ATTESA.Visible = False
        MsgBox("Errore durante il caricamento dei dispositivi : " & vbLf & Err.Description.ToString)

    End Sub
    ''' <summary>
    ''' Loads a picture from disk into both originale and picDest, resets the adjustment sliders,
    ''' and rebuilds the preview and scale factors from scratch.
    ''' </summary>
    Private Sub AcqFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcqFile.Click
        Dim openFileDialog1 As New OpenFileDialog()
        With openFileDialog1
            .Title = "Seleziona il file immagine da caricare"
            .Filter = "Immagini|*.jpeg;*.jpg;*.bmp;*.png;*.tif;*.tiff|Tutti i files|*.*"
            If (.ShowDialog() = DialogResult.OK) Then
                Dim image_path As String = .FileName
                imgload = 1
                Try
                    Me.Cursor = Cursors.WaitCursor
                    ' Both boxes load the same file. originale keeps the untouched image for the
                    ' preview source, while picDest holds the working copy that the rotate buttons
                    ' change in place.
                    originale.Load(image_path)
                    picDest.Load(image_path)
                Catch
                    Me.Cursor = Cursors.Arrow
                    ATTESA.Visible = False
                    MsgBox("Il file selezionato non sembra una immagine valida.")
                    Exit Sub
                End Try
                ' Resets gamma to 20, brightness to 0 and contrast to 20 before mettidefault(1)
                ' runs.
                GammaFoto.Value = 20
                lumFoto.Value = 0
                contrFoto.Value = 20
                mettidefault(1)
                Dim proporzione As Double
                Dim proporzionew As Double
                Dim proporzioneh As Double
                Dim srcImage As Bitmap = CType(originale.Image, Bitmap)
                Dim newImage As Bitmap
                Dim newSize As Size
                ' Worked case: a 300x200 preview box and a 1200x1600 source give 0.25 and 0.125.
                ' The smaller ratio, 0.125, yields 150x200, which fits entirely.
                proporzionew = immagine.Size.Width / srcImage.Width
                proporzioneh = immagine.Size.Height / srcImage.Height
                'scelgo il rapporto di proporzione minore che mi permette di inserire tutta l'immagine allo scala maggiore...
                proporzione = Math.Min(proporzionew, proporzioneh)
                'ricavo le dimensione della nuova immagine (newSize) 
                'dall'immagine originale  e dalla scala di proporzione (proporzione)
                newSize = New Size(CType(srcImage.Width * proporzione, Integer), CType(srcImage.Height * proporzione, Integer))
                ' New Bitmap(source, size) makes a resampled copy, so the preview never shares
                ' pixels with originale.
                newImage = New Bitmap(srcImage, newSize)
                immagine.Image = Nothing
                immagine.Image = newImage
                proporw = newImage.Width
                proporh = newImage.Height
                ' cofw maps preview size back to picDest along its longer side. For a 400x300
                ' picDest and a 150-wide preview, cofw = 400/150. In the square case the width
                ' ratio is used.
                If picDest.Height > picDest.Width Then
                    cofw = picDest.Height / proporh
                End If
                If picDest.Height < picDest.Width Then
                    cofw = picDest.Width / proporw
                End If
                If picDest.Height = picDest.Width Then
                    cofw = picDest.Height / proporw

                End If
                ' A freshly loaded image has no rotation applied, so the angle counter starts at
                ' 0.
                inclinazione = 0.0!
                Me.Cursor = Cursors.Arrow
            End If
        End With
    End Sub
    ''' <summary>
    ''' Stretches img to x by y at 300 dpi and returns a new bitmap owned by the caller. It disposes
    ''' img, so the caller must not use the passed image afterwards.
    ''' </summary>
    Public Shared Function resizex(ByVal x As Integer, ByVal y As Integer, ByVal img As Image) As Image
        Dim bmp As Bitmap
        bmp = New Bitmap(x, y)
        bmp.SetResolution(300, 300)
        Dim g As Graphics
        g = Graphics.FromImage(bmp)
        g.DrawImage(img, 0, 0, x, y)
        g.Dispose()
        img.Dispose()

        Return bmp

    End Function


    ''' <summary>
    ''' Rejects quality outside 0 to 100 with ArgumentOutOfRangeException, then writes img as JPEG
    ''' through the encoder returned by GetEncoderInfo.
    ''' </summary>
    Public Shared Sub SaveAsJpeg(ByVal pathFinale As String, ByVal img As Image, ByVal quality As Integer)
        If quality < 0 OrElse quality > 100 Then
            Throw New ArgumentOutOfRangeException("Qualità deve essere compresa tra 0 e 100")
        End If

        ' Jpeg image codec

        Dim qualityParam As New EncoderParameter(Encoder.Quality, quality)
        Dim codec As ImageCodecInfo = GetEncoderInfo("image/jpeg")

        Dim encoderParams As New EncoderParameters(1)
        encoderParams.Param(0) = qualityParam

        img.Save(pathFinale, codec, encoderParams)

    End Sub

    ''' <summary>
    ''' Scans the installed GDI+ encoders for an exact MIME type match and returns the first one
    ''' found, or Nothing when none matches.
    ''' </summary>
    Private Shared Function GetEncoderInfo(ByVal mimeType As String) As ImageCodecInfo
        Dim j As Integer
        Dim encoders As ImageCodecInfo()
        encoders = ImageCodecInfo.GetImageEncoders()
        For j = 0 To encoders.Length - 1
            If encoders(j).MimeType = mimeType Then
                Return encoders(j)
            End If
        Next j
        Return Nothing

    End Function

    ''' <summary>
    ''' Passes path, image and quality on to SaveAsJpeg, so it has the same quality range and the
    ''' same exception.
    ''' </summary>
    Public Shared Sub saveThumbnailJpeg(ByVal quality As Integer, ByVal img As System.Drawing.Image, ByVal x As Integer, ByVal y As Integer, ByVal pathFinale As String)
        SaveAsJpeg(pathFinale, img, quality)
    End Sub

    ''' <summary>
    ''' Opens the file only to read its height. Disposing right away releases the lock that
    ''' Image.FromFile holds on the file.
    ''' </summary>
    Public Shared Function getHeight(ByVal imgPath As String) As Integer
        Dim baseImage As Bitmap
        baseImage = Image.FromFile(imgPath)
        getHeight = baseImage.Height
        baseImage.Dispose()
    End Function

    ''' <summary>
    ''' Same as getHeight, reading the width instead.
    ''' </summary>
    Public Shared Function getWidth(ByVal imgPath As String) As Integer
        Dim baseImage As Bitmap
        baseImage = Image.FromFile(imgPath)
        getWidth = baseImage.Width
        baseImage.Dispose()
    End Function

    ''' <summary>
    ''' Confirm: writes the photo and signature to temporary JPEGs, loads them into the calling
    ''' form, then closes this form.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconf.Click
        Dim myImageCodecInfo As ImageCodecInfo = GetEncoderInfo("image/jpeg")
        Dim myEncoderParameters As EncoderParameters = New EncoderParameters(1)

        ' One quality variable serves the photo and then the signature, so it is set back to 100
        ' before the signature is encoded.
        Dim qualityFoto As Integer = 100

        Dim myEncoderParameter As EncoderParameter = New EncoderParameter(Imaging.Encoder.Quality, qualityFoto)
        myEncoderParameters.Param(0) = myEncoderParameter

        If modAccesso.Text = "" Then
            If FotoCQC2.Visible = False Then
                ' A photo is exported only when an image is present and fotopresa reads "si".
                If foto2.Image Is Nothing = False And fotopresa.Text = "si" Then
                    Dim excp As String = CreateTemporaryFile("gec")
                    Dim bmp As Bitmap
                    bmp = New Bitmap(260, 315)
                    bmp.SetResolution(200, 200)
                    Dim g As Graphics
                    g = Graphics.FromImage(bmp)
                    g.DrawImage(foto2.Image, 0, 0, 260, 315)
                    g.Dispose()
                    ' Drops the last four characters of the temporary path and appends .jpg. A
                    ' path ending in a dot and three letters thus gets a .jpg extension, and the
                    ' JPEG is written under that new name.
                    excp = Mid(excp, 1, Len(excp) - 4)
                    excp = excp & ".jpg"

                    bmp.Save(excp, myImageCodecInfo, myEncoderParameters)

                    Dim fi As New FileInfo(excp)
                    ' The Else branch rewrites the file at quality 100, giving the same result as
                    ' the first save.
                    If fi.Length >= 34900 Then
                        Do
                            Dim fi2 As New FileInfo(excp)
                            If fi2.Length < 34900 Then Exit Do
                            qualityFoto = qualityFoto - 2
                            saveThumbnailJpeg(qualityFoto, bmp, 260, 315, excp)
                        Loop
                    Else
                        saveThumbnailJpeg(qualityFoto, bmp, 260, 315, excp)
                    End If
                    ' The caller's current photo is disposed before being replaced, so its bitmap
                    ' is released rather than left with the control.
                    If formcallante.foto.Image Is Nothing = False Then
                        formcallante.foto.Image.Dispose()
                    End If
                    formcallante.Label49.Visible = False
                    formcallante.foto.Image = CaricaImmagine(excp, False)
                    formcallante.delfoto.Tag = "S"
                    bmp.Dispose()
                End If
            Else
                ' Here the CQC choice depends on FotoCQC2's visibility, and the square is 400x400
                ' at 300 dpi against a 9999-byte limit.
                If FotoCQC2.Image Is Nothing = False And fotopresa.Text = "si" Then
                    Dim excp As String = CreateTemporaryFile("gec")
                    Dim bmp As Bitmap
                    bmp = New Bitmap(400, 400)
                    bmp.SetResolution(300, 300)
                    Dim g As Graphics
                    g = Graphics.FromImage(bmp)
                    g.DrawImage(FotoCQC2.Image, 0, 0, 400, 400)
                    g.Dispose()
                    excp = Mid(excp, 1, Len(excp) - 4)
                    excp = excp & ".jpg"

                    bmp.Save(excp, myImageCodecInfo, myEncoderParameters)

                    Dim fi As New FileInfo(excp)
                    If fi.Length >= 9999 Then
                        Do
                            Dim fi2 As New FileInfo(excp)
                            If fi2.Length < 9999 Then Exit Do
                            qualityFoto = qualityFoto - 2
                            saveThumbnailJpeg(qualityFoto, bmp, 400, 400, excp)
                        Loop
                    Else
                        saveThumbnailJpeg(qualityFoto, bmp, 400, 400, excp)
                    End If
                    If formcallante.foto.Image Is Nothing = False Then
                        formcallante.foto.Image.Dispose()
                    End If
                    formcallante.Label49.Visible = False
                    formcallante.foto.Image = CaricaImmagine(excp, False)
                    formcallante.delfoto.Tag = "S"

                    bmp.Dispose()

                End If

            End If

            ' The signature is handled on its own, whatever happened to the photo. It is stretched
            ' to 360x72 at 300 dpi and shrunk under 19900 bytes, and only if firma2 has an image
            ' and firmapresa reads "si".
            If firma2.Image Is Nothing = False And firmapresa.Text = "si" Then
                Dim excp As String = CreateTemporaryFile("gec")
                Dim bmp As Bitmap
                bmp = New Bitmap(360, 72)
                bmp.SetResolution(300, 300)
                Dim g As Graphics
                g = Graphics.FromImage(bmp)
                g.DrawImage(firma2.Image, 0, 0, 360, 72)
                g.Dispose()
                excp = Mid(excp, 1, Len(excp) - 4)
                excp = excp & ".jpg"

                bmp.Save(excp, myImageCodecInfo, myEncoderParameters)
                qualityFoto = 100
                Dim fi As New FileInfo(excp)
                If fi.Length >= 19900 Then
                    Do
                        Dim fi2 As New FileInfo(excp)
                        If fi2.Length < 19900 Then Exit Do
                        qualityFoto = qualityFoto - 2
                        saveThumbnailJpeg(qualityFoto, bmp, 360, 72, excp)
                    Loop

                Else
                    saveThumbnailJpeg(qualityFoto, bmp, 360, 72, excp)

                End If
                bmp.Dispose()
                qualityFoto = 00
                ' The caller's previous signature image is released before the new file is loaded
                ' in its place.
                If formcallante.firma.Image Is Nothing = False Then
                    formcallante.firma.Image.Dispose()
                End If
                formcallante.Label50.Visible = False
                formcallante.firma.Image = CaricaImmagine(excp, False)

                formcallante.delfirma.Tag = "S"
            End If
        End If
        ' The form is disposed whether or not anything was copied back.
        Dispose()
    End Sub


    ''' <summary>
    ''' Rotates the working image 90 degrees clockwise in place, then rebuilds the preview and scale
    ''' factors from the rotated bitmap.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuotaDX.Click
        On Error GoTo ziozeta
        ' Without a preview there is nothing loaded to rotate, so the click is ignored.
        If immagine.Image Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim bmp As Bitmap = picDest.Image
        If Not bmp Is Nothing Then

            ' RotateFlip changes the bitmap in place. Assigning it back to picDest makes the
            ' control redraw with the new orientation.
            bmp.RotateFlip(RotateFlipType.Rotate90FlipNone)
            picDest.Image = bmp
        End If

        Dim srcImage As Bitmap = CType(picDest.Image, Bitmap)
        Dim proporzione As Double
        Dim proporzionew As Double
        Dim proporzioneh As Double


        Dim newSize As Size

        proporzionew = immagine.Size.Width / srcImage.Width
        proporzioneh = immagine.Size.Height / srcImage.Height
        'scelgo il rapporto di proporzione minore che mi permette di inserire tutta l'immagine allo scala maggiore...
        proporzione = Math.Min(proporzionew, proporzioneh)
        'ricavo le dimensione della nuova immagine (newSize) 
        'dall'immagine originale  e dalla scala di proporzione (proporzione)
        newSize = New Size(CType(srcImage.Width * proporzione, Integer), CType(srcImage.Height * proporzione, Integer))
        ' After turning 1200x1600 into 1600x1200 with a 300x200 preview box, the ratios are 0.1875
        ' and 0.1667. The smaller gives a 266x200 preview.
        bmp = New Bitmap(srcImage, newSize)
        Dim oldPreview As Image = immagine.Image
        immagine.Image = bmp
        ' The old preview is disposed only after the new one is assigned, so the control never
        ' holds a disposed image.
        If oldPreview IsNot Nothing Then oldPreview.Dispose()
        proporw = bmp.Width
        proporh = bmp.Height
        If picDest.Height > picDest.Width Then
            cofw = picDest.Height / proporh
        End If
        If picDest.Height < picDest.Width Then
            cofw = picDest.Width / proporw
        End If
        If picDest.Height = picDest.Width Then
            cofw = picDest.Height / proporw

        End If

        ' Clockwise turns count down, and reaching -360 wraps to 0: -270 minus 90 gives -360,
        ' which becomes 0. The clockwise-only range is -270 to 0.
        inclinazione = inclinazione - 90.0!
        If inclinazione * -1 >= 360 Then
            inclinazione = inclinazione + 360.0!
        End If
        Me.Cursor = Cursors.Arrow

        Exit Sub
ziozeta:
        Me.Cursor = Cursors.Arrow
        MsgBox("Errore durante l'operazione :" & vbLf & Err.Description.ToString)

    End Sub

    ''' <summary>
    ''' Shows the photo edit panel only when foto already holds an image.
    ''' </summary>
    Private Sub lock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lock.Click
        unlock.Visible = True
        lock.Visible = False
        If foto.Image Is Nothing = False Then
            PanModFoto.Visible = True
        End If
    End Sub

    Private Sub unlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlock.Click
        lock.Visible = True
        unlock.Visible = False
        PanModFoto.Visible = False
    End Sub

    ''' <summary>
    ''' The signature edit panel is shown without checking for an image.
    ''' </summary>
    Private Sub lockf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockf.Click
        unlockf.Visible = True
        lockf.Visible = False

        PanModFirma.Visible = True
    End Sub

    Private Sub unlockf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlockf.Click
        lockf.Visible = True
        unlockf.Visible = False
        PanModFirma.Visible = False
    End Sub

    ''' <summary>
    ''' Rotates 90 degrees counterclockwise (Rotate270) with the same preview and scale rebuild as
    ''' the clockwise button.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuotaSx.Click
        On Error GoTo ziorino
        If immagine.Image Is Nothing Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim bmp As Bitmap = picDest.Image
        If Not bmp Is Nothing Then

            bmp.RotateFlip(RotateFlipType.Rotate270FlipNone)
            picDest.Image = bmp
        End If

        Dim srcImage As Bitmap = CType(picDest.Image, Bitmap)
        Dim proporzione As Double
        Dim proporzionew As Double
        Dim proporzioneh As Double


        Dim newSize As Size

        proporzionew = immagine.Size.Width / srcImage.Width
        proporzioneh = immagine.Size.Height / srcImage.Height
        'scelgo il rapporto di proporzione minore che mi permette di inserire tutta l'immagine allo scala maggiore...
        proporzione = Math.Min(proporzionew, proporzioneh)
        'ricavo le dimensione della nuova immagine (newSize) 
        'dall'immagine originale  e dalla scala di proporzione (proporzione)
        newSize = New Size(CType(srcImage.Width * proporzione, Integer), CType(srcImage.Height * proporzione, Integer))
        bmp = New Bitmap(srcImage, newSize)
        Dim oldPreview As Image = immagine.Image
        immagine.Image = bmp
        If oldPreview IsNot Nothing Then oldPreview.Dispose()
        proporw = bmp.Width
        proporh = bmp.Height
        If picDest.Height > picDest.Width Then
            cofw = picDest.Height / proporh
        End If
        If picDest.Height < picDest.Width Then
            cofw = picDest.Width / proporw
        End If
        If picDest.Height = picDest.Width Then
            cofw = picDest.Height / proporw

        End If
        Me.Cursor = Cursors.Arrow
        ' Counterclockwise turns count up and wrap at 360: 270 plus 90 gives 0. Mixing directions
        ' cancels out, so -90 followed by a left turn returns to 0.
        inclinazione = inclinazione + 90.0!
        If inclinazione >= 360.0! Then
            inclinazione = inclinazione - 360.0!
        End If
        Exit Sub
ziorino:
        Me.Cursor = Cursors.Arrow
        MsgBox("Errore durante l'operazione :" & vbLf & Err.Description.ToString)
    End Sub

    ''' <summary>
    ''' Hides the online photo panel and gives control back to the base panel.
    ''' </summary>
    Private Sub AnnFotonline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnFotonline.Click
        Acqfotonline.Visible = False
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the online photo panel on top, puts focus on fotoseek, and disables the base panel
    ''' until AnnFotonline closes it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfotoonline.Click
        Acqfotonline.Enabled = True
        Acqfotonline.BringToFront()
        Acqfotonline.Visible = True
        fotoseek.Focus()
        base.Enabled = False

    End Sub

End Class
