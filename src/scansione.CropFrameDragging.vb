' Lets the user drag and resize crop frames over the scanned image shown in immagine, and copies
' the region under a frame into several preview PictureBoxes. MouseMove runs in three modes. With
' no button held it hit-tests the frames and picks the current one. With the left button held it
' moves or resizes that frame and re-crops picDest.Image. Otherwise it hit-tests the frame's
' handles to set the cursor and ActiveAdornment. MouseUp ends the drag and shows the edit panels,
' and Paint redraws every visible frame with its handles. Frames 1 and 2 feed the photo previews
' and frame 0 feeds the signature previews, each blocked while its lock is shown.
Partial Public Class scansione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Text is used as a flag. It is set to "si" when a frame-0 crop is taken while dragging,
    ''' and MouseUp reads it to decide whether to show PanModFirma.
    ''' </summary>
    Friend WithEvents firmapresa As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Text is used as a flag in the same way: it becomes "si" when a frame-1 or frame-2 crop
    ''' is taken while dragging, and MouseUp reads it for PanModFoto.
    ''' </summary>
    Friend WithEvents fotopresa As System.Windows.Forms.Label
    ''' <summary>
    ''' Receives the same frame-0 crop Bitmap instance that is also assigned to firma and firma2.
    ''' </summary>
    Friend WithEvents firmaprimagomma As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shown on left-button release once a signature crop exists and lockf is hidden.
    ''' </summary>
    Friend WithEvents PanModFirma As System.Windows.Forms.Panel
    ''' <summary>
    ''' Shown on release once a photo crop exists, lock is hidden and foto.Image is not Nothing.
    ''' </summary>
    Friend WithEvents PanModFoto As System.Windows.Forms.Panel
    ''' <summary>
    ''' Receives the same frame-1 crop Bitmap instance that is also assigned to foto and foto2.
    ''' </summary>
    Friend WithEvents fotoPrimaGomma As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Crop rectangle for frame 0 in picDest.Image pixels: the frame's display rectangle, inset by
    ''' 3 and multiplied by cofw.
    ''' </summary>
    Dim rectopfi As Integer
    Dim recleffi As Integer
    Dim recwidfi As Integer
    Dim recheifi As Integer
    ''' <summary>
    ''' The same four values for photo crops. Frames 1 and 2 both write here, so these hold
    ''' whichever of the two was cropped last.
    ''' </summary>
    Dim rectopfo As Integer
    Dim recleffo As Integer
    Dim recwidfo As Integer
    Dim recheifo As Integer
#Region "Rettangolo"
    ''' <summary>
    ''' Index into DragRect of the frame last found under the cursor. It keeps its value after the
    ''' cursor leaves, so drag, resize and Paint keep using that frame until another one is hovered
    ''' while MousePremuto is False.
    ''' </summary>
    Private indexRect As Integer
#End Region

    Private Sub immagine_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles immagine.MouseMove
        ' Any runtime error in this handler, such as a Bitmap size the constructor rejects, skips
        ' to the next statement instead of throwing.
        On Error Resume Next
        Dim Index As Integer = 0
        ' Hover phase: the first frame in DragRect order whose rectangle contains the cursor
        ' becomes current, so where frames overlap the lower index wins.
        If MousePremuto = False Then
            For Each r As myRect In DragRect
                If r.Rettangolo.Contains(e.X, e.Y) Then
                    ' indexRect is assigned before the lock test. A locked frame therefore still
                    ' becomes current, but the handler returns before the cursor, handles or any
                    ' drag code run.
                    indexRect = Index
                    ' Frames 1 and 2 are both locked by fotosi "si" together with a visible lock,
                    ' and frame 0 by firmasi "si" with a visible lockf.
                    If indexRect = 2 Then
                        If fotosi.Text = "si" And lock.Visible = True Then Exit Sub
                    End If
                    If indexRect = 1 Then
                        If fotosi.Text = "si" And lock.Visible = True Then Exit Sub
                    End If
                    If indexRect = 0 Then
                        If firmasi.Text = "si" And lockf.Visible = True Then Exit Sub
                    End If
                    SetAdornmentCursor()
                    CalcAdornments(DragRect(indexRect).Rettangolo)
                    immagine.Invalidate()
                    Exit For
                End If
                Index += 1
            Next r
        End If
        ' The lock tests are repeated here because the hover phase above is skipped while
        ' MousePremuto is True.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If indexRect = 2 Then
                If fotosi.Text = "si" Then
                    If lock.Visible = True Then Exit Sub
                End If
            End If
            If indexRect = 1 Then
                If fotosi.Text = "si" Then
                    If lock.Visible = True Then Exit Sub
                End If
            End If
            If indexRect = 0 Then
                If firmasi.Text = "si" Then
                    If lockf.Visible = True Then Exit Sub
                End If
            End If
            ' P is clamped to immagine's size and then converted with the form's PointToScreen,
            ' the same conversion used for MousePos, so the deltas below compare points in one
            ' space.
            Dim P As Point = New Point(e.X, e.Y)
            P.X = Math.Max(0, Math.Min(P.X, immagine.Width))
            P.Y = Math.Max(0, Math.Min(P.Y, immagine.Height))
            P = Me.PointToScreen(P)
            If RectDragging Then
                ' MousePos is refreshed only when the 2 px threshold is crossed, so slow movement
                ' adds up instead of being lost. Three 1 px moves right give deltas of 1, 2 and 3,
                ' and the frame jumps 3 px on the third event.
                If (Math.Abs(P.X - MousePos.X) > 2) Or (Math.Abs(P.Y - MousePos.Y) > 2) Then
                    DragRect(indexRect).Rettangolo.Offset(P.X - MousePos.X, P.Y - MousePos.Y)

                    ' Keeps X within 0 to immagine.Width - 6 - frame width. With an image 500 wide
                    ' and a frame 100 wide, X stops at 394. Math.Max is applied last, so a frame
                    ' wider than that limit is pinned at 0.
                    DragRect(indexRect).Rettangolo.X = Math.Max(0, Math.Min(DragRect(indexRect).Rettangolo.X, immagine.Width - 6 - DragRect(indexRect).Rettangolo.Width))
                    DragRect(indexRect).Rettangolo.Y = Math.Max(0, Math.Min(DragRect(indexRect).Rettangolo.Y, immagine.Height - 6 - DragRect(indexRect).Rettangolo.Height))

                    MousePos = New Point(e.X, e.Y)
                    MousePos.X = Math.Max(0, Math.Min(MousePos.X, immagine.Width))
                    MousePos.Y = Math.Max(0, Math.Min(MousePos.Y, immagine.Height))
                    MousePos = Me.PointToScreen(MousePos)
                    CalcAdornments(DragRect(indexRect).Rettangolo)
                    immagine.Invalidate()
                    ' cofw scales display coordinates to picDest.Image pixels. When it is zero the
                    ' frame has already moved and been redrawn, but no crop is taken.
                    If cofw = 0 Then Exit Sub

                    If indexRect = 2 And CInt((DragRect(2).Rettangolo.Width - 3) * cofw) > 0 And CInt((DragRect(2).Rettangolo.Height - 3) * cofw) > 0 Then
                        ' With cofw 2 and a frame at Left 10, Top 20, Width 103, Height 53, the
                        ' source region is left 26, top 46, width 200 and height 100.
                        rectopfo = ((DragRect(2).Rettangolo.Top + 3) * cofw)
                        recleffo = ((DragRect(2).Rettangolo.Left + 3) * cofw)
                        recwidfo = ((DragRect(2).Rettangolo.Width - 3) * cofw)
                        recheifo = ((DragRect(2).Rettangolo.Height - 3) * cofw)
                        ' A frame width or height of 3 px or less gives a size of 0 or below, so
                        ' no crop is taken then and the previews are kept.
                        Dim Immagine2 As New Bitmap(recwidfo, recheifo)
                        Dim g As Graphics = Graphics.FromImage(Immagine2)
                        Using g
                            Dim rectSource As New Rectangle(recleffo, rectopfo, recwidfo, recheifo)
                            Dim rectDestination As New Rectangle(0, 0, recwidfo, recheifo)
                            ' Copies the source region 1:1 into the new bitmap. Any part lying
                            ' outside picDest.Image leaves those pixels at the new Bitmap's
                            ' default transparent value.
                            g.DrawImage(picDest.Image, rectDestination, rectSource, GraphicsUnit.Pixel)
                        End Using
                        fotopresa.Text = "si"
                        g.Dispose()
                        ' Each preview's old image is disposed before it is replaced. The one new
                        ' Bitmap goes to both FOTOcqc and FotoCQC2, so the two controls share that
                        ' instance.
                        If FOTOcqc.Image IsNot Nothing Then FOTOcqc.Image.Dispose()
                        FOTOcqc.Image = Immagine2
                        If FotoCQC2.Image IsNot Nothing Then FotoCQC2.Image.Dispose()
                        FotoCQC2.Image = Immagine2
                        ' Clearing the local only drops this reference; the controls still hold
                        ' the bitmap.
                        Immagine2 = Nothing
                    End If
                    If indexRect = 1 And CInt((DragRect(1).Rettangolo.Width - 3) * cofw) > 0 And CInt((DragRect(1).Rettangolo.Height - 3) * cofw) > 0 Then
                        rectopfo = ((DragRect(1).Rettangolo.Top + 3) * cofw)
                        recleffo = ((DragRect(1).Rettangolo.Left + 3) * cofw)
                        recwidfo = ((DragRect(1).Rettangolo.Width - 3) * cofw)
                        recheifo = ((DragRect(1).Rettangolo.Height - 3) * cofw)
                        Dim foto2 As New Bitmap(recwidfo, recheifo)
                        Dim g As Graphics = Graphics.FromImage(foto2)
                        Using g
                            Dim rectSource As New Rectangle(recleffo, rectopfo, recwidfo, recheifo)
                            Dim rectDestination As New Rectangle(0, 0, recwidfo, recheifo)
                            g.DrawImage(picDest.Image, rectDestination, rectSource, GraphicsUnit.Pixel)
                        End Using
                        fotopresa.Text = "si"
                        g.Dispose()
                        If foto.Image IsNot Nothing Then foto.Image.Dispose()
                        foto.Image = foto2
                        If Me.foto2.Image IsNot Nothing Then Me.foto2.Image.Dispose()
                        Me.foto2.Image = foto2
                        If fotoPrimaGomma.Image IsNot Nothing Then fotoPrimaGomma.Image.Dispose()
                        fotoPrimaGomma.Image = foto2
                        ' Called with 1 after a photo crop and with 2 after a signature crop.
                        mettidefault(1)
                        foto2 = Nothing
                    End If
                    If indexRect = 0 And CInt((DragRect(0).Rettangolo.Width - 3) * cofw) > 0 And CInt((DragRect(0).Rettangolo.Height - 3) * cofw) > 0 Then
                        rectopfi = ((DragRect(0).Rettangolo.Top + 3) * cofw)
                        recleffi = ((DragRect(0).Rettangolo.Left + 3) * cofw)
                        recwidfi = ((DragRect(0).Rettangolo.Width - 3) * cofw)
                        recheifi = ((DragRect(0).Rettangolo.Height - 3) * cofw)
                        Dim firma2 As New Bitmap(recwidfi, recheifi)
                        Dim g As Graphics = Graphics.FromImage(firma2)
                        Using g
                            Dim rectSource As New Rectangle(recleffi, rectopfi, recwidfi, recheifi)
                            Dim rectDestination As New Rectangle(0, 0, recwidfi, recheifi)
                            g.DrawImage(picDest.Image, rectDestination, rectSource, GraphicsUnit.Pixel)
                        End Using
                        firmapresa.Text = "si"
                        g.Dispose()
                        If firma.Image IsNot Nothing Then firma.Image.Dispose()
                        firma.Image = firma2
                        If Me.firma2.Image IsNot Nothing Then Me.firma2.Image.Dispose()
                        Me.firma2.Image = firma2
                        If firmaprimagomma.Image IsNot Nothing Then firmaprimagomma.Image.Dispose()
                        firmaprimagomma.Image = firma2
                        mettidefault(2)
                        firma2 = Nothing

                    End If
                End If
            ElseIf RectResizing Then
                ' ActiveAdornment stays -1 when the press did not start on a handle, and then a
                ' resize drag changes nothing.
                If ActiveAdornment <> -1 Then
                    If (Math.Abs(P.X - MousePos.X) > 2) Or (Math.Abs(P.Y - MousePos.Y) > 2) Then
                        Select Case ActiveAdornment
                            ' Moves the top and left edges while the bottom and right stay put.
                            ' For example, height 25 and dy 10 give 15, which is below 20, so the
                            ' height becomes 20 and Y is unchanged, moving the bottom up 5.
                            Case 0
                                DragRect(indexRect).Rettangolo.Height -= P.Y - MousePos.Y
                                If DragRect(indexRect).Rettangolo.Height >= 20 Then
                                    DragRect(indexRect).Rettangolo.Y -= (-0 - (P.Y - MousePos.Y))
                                Else
                                    DragRect(indexRect).Rettangolo.Height = 20
                                End If
                                DragRect(indexRect).Rettangolo.Width -= P.X - MousePos.X
                                If DragRect(indexRect).Rettangolo.Width >= 20 Then
                                    DragRect(indexRect).Rettangolo.X -= (-0 - (P.X - MousePos.X))
                                Else
                                    DragRect(indexRect).Rettangolo.Width = 20
                                End If
                            ' Moves the top edge only, with the same 20 px minimum.
                            Case 1
                                DragRect(indexRect).Rettangolo.Height -= P.Y - MousePos.Y
                                If DragRect(indexRect).Rettangolo.Height >= 20 Then
                                    DragRect(indexRect).Rettangolo.Y -= (-0 - (P.Y - MousePos.Y))
                                Else
                                    DragRect(indexRect).Rettangolo.Height = 20
                                End If
                            ' Moves the top edge with a 20 px minimum and the right edge with only
                            ' a 1 px minimum.
                            Case 2
                                DragRect(indexRect).Rettangolo.Height -= P.Y - MousePos.Y
                                If DragRect(indexRect).Rettangolo.Height >= 20 Then
                                    DragRect(indexRect).Rettangolo.Y -= (-0 - (P.Y - MousePos.Y))
                                Else
                                    DragRect(indexRect).Rettangolo.Height = 20
                                End If
                                DragRect(indexRect).Rettangolo.Width += P.X - MousePos.X
                                DragRect(indexRect).Rettangolo.Width = Math.Max(1, DragRect(indexRect).Rettangolo.Width)
                            ' Moves the right edge; width never drops below 1.
                            Case 3
                                DragRect(indexRect).Rettangolo.Width += P.X - MousePos.X
                                DragRect(indexRect).Rettangolo.Width = Math.Max(1, DragRect(indexRect).Rettangolo.Width)
                            ' Scales the frame with a fixed shape that depends on which frame is
                            ' current. Width and height are clamped separately, so the ratio
                            ' drifts once either one reaches a limit.
                            Case 4
                                ' Frame 2 stays square: a dx of 10 adds 10 to both sides, each
                                ' kept between 50 and 400.
                                If indexRect = 2 Then
                                    DragRect(indexRect).Rettangolo.Width += P.X - MousePos.X
                                    DragRect(indexRect).Rettangolo.Height += (P.X - MousePos.X) * 1
                                    DragRect(indexRect).Rettangolo.Width = Math.Max(50, DragRect(indexRect).Rettangolo.Width)
                                    DragRect(indexRect).Rettangolo.Height = Math.Max(50, DragRect(indexRect).Rettangolo.Height)
                                    DragRect(indexRect).Rettangolo.Width = Math.Min(400, DragRect(indexRect).Rettangolo.Width)
                                    DragRect(indexRect).Rettangolo.Height = Math.Min(400, DragRect(indexRect).Rettangolo.Height)
                                End If
                                ' Frame 1 keeps 1 to 1.2: a dx of 10 adds 10 to the width and 12
                                ' to the height, with limits of 50x60 and 400x480 at the same
                                ' ratio.
                                If indexRect = 1 Then
                                    DragRect(indexRect).Rettangolo.Width += P.X - MousePos.X
                                    DragRect(indexRect).Rettangolo.Height += (P.X - MousePos.X) * 1.2
                                    DragRect(indexRect).Rettangolo.Width = Math.Max(50, DragRect(indexRect).Rettangolo.Width)
                                    DragRect(indexRect).Rettangolo.Height = Math.Max(60, DragRect(indexRect).Rettangolo.Height)
                                    DragRect(indexRect).Rettangolo.Width = Math.Min(400, DragRect(indexRect).Rettangolo.Width)
                                    DragRect(indexRect).Rettangolo.Height = Math.Min(480, DragRect(indexRect).Rettangolo.Height)
                                End If
                                ' Frame 0 follows vertical movement and keeps 5 to 1: a dy of 4
                                ' adds 4 to the height and 20 to the width, with limits of 90x18
                                ' and 413.4x82.68, which also have that ratio.
                                If indexRect = 0 Then
                                    DragRect(indexRect).Rettangolo.Height += P.Y - MousePos.Y
                                    DragRect(indexRect).Rettangolo.Width += (P.Y - MousePos.Y) * 5
                                    DragRect(indexRect).Rettangolo.Width = Math.Max(90, DragRect(indexRect).Rettangolo.Width)
                                    DragRect(indexRect).Rettangolo.Height = Math.Max(18, DragRect(indexRect).Rettangolo.Height)
                                    DragRect(indexRect).Rettangolo.Width = Math.Min(413.4, DragRect(indexRect).Rettangolo.Width)
                                    DragRect(indexRect).Rettangolo.Height = Math.Min(82.68, DragRect(indexRect).Rettangolo.Height)
                                End If
                            ' Moves the bottom edge; height never drops below 1.
                            Case 5
                                DragRect(indexRect).Rettangolo.Height += P.Y - MousePos.Y
                                DragRect(indexRect).Rettangolo.Height = Math.Max(1, DragRect(indexRect).Rettangolo.Height)
                            ' Moves the bottom edge with a 1 px minimum and the left edge with a
                            ' 20 px minimum, keeping the right edge fixed.
                            Case 6
                                DragRect(indexRect).Rettangolo.Height += P.Y - MousePos.Y
                                DragRect(indexRect).Rettangolo.Height = Math.Max(1, DragRect(indexRect).Rettangolo.Height)
                                DragRect(indexRect).Rettangolo.Width -= P.X - MousePos.X
                                If DragRect(indexRect).Rettangolo.Width >= 20 Then
                                    DragRect(indexRect).Rettangolo.X -= (-0 - (P.X - MousePos.X))
                                Else
                                    DragRect(indexRect).Rettangolo.Width = 20
                                End If
                            ' Moves the left edge, keeping the right edge fixed, with a 20 px
                            ' minimum.
                            Case 7
                                DragRect(indexRect).Rettangolo.Width -= P.X - MousePos.X
                                If DragRect(indexRect).Rettangolo.Width >= 20 Then
                                    DragRect(indexRect).Rettangolo.X -= (-0 - (P.X - MousePos.X))
                                Else
                                    DragRect(indexRect).Rettangolo.Width = 20
                                End If
                        End Select
                        ' Unlike the drag path, cofw is tested inside the condition rather than by
                        ' an early exit, so MousePos and the handles below still refresh when cofw
                        ' is zero.
                        If indexRect = 2 And cofw <> 0 And CInt((DragRect(2).Rettangolo.Width - 3) * cofw) > 0 And CInt((DragRect(2).Rettangolo.Height - 3) * cofw) > 0 Then
                            rectopfo = ((DragRect(2).Rettangolo.Top + 3) * cofw)
                            recleffo = ((DragRect(2).Rettangolo.Left + 3) * cofw)
                            recwidfo = ((DragRect(2).Rettangolo.Width - 3) * cofw)
                            recheifo = ((DragRect(2).Rettangolo.Height - 3) * cofw)
                            Dim Immagine2 As New Bitmap(recwidfo, recheifo)
                            Dim g As Graphics = Graphics.FromImage(Immagine2)
                            Using g
                                Dim rectSource As New Rectangle(recleffo, rectopfo, recwidfo, recheifo)
                                Dim rectDestination As New Rectangle(0, 0, recwidfo, recheifo)
                                g.DrawImage(picDest.Image, rectDestination, rectSource, GraphicsUnit.Pixel)
                            End Using
                            g.Dispose()
                            If FOTOcqc.Image IsNot Nothing Then FOTOcqc.Image.Dispose()
                            FOTOcqc.Image = Immagine2
                            If Me.FotoCQC2.Image IsNot Nothing Then Me.FotoCQC2.Image.Dispose()
                            Me.FotoCQC2.Image = Immagine2
                            Immagine2 = Nothing
                        End If
                        ' Same crop as the drag path for frame 1, again fed into foto, foto2 and
                        ' fotoPrimaGomma as one shared Bitmap.
                        If indexRect = 1 And cofw <> 0 And CInt((DragRect(1).Rettangolo.Width - 3) * cofw) > 0 And CInt((DragRect(1).Rettangolo.Height - 3) * cofw) > 0 Then
                            rectopfo = ((DragRect(1).Rettangolo.Top + 3) * cofw)
                            recleffo = ((DragRect(1).Rettangolo.Left + 3) * cofw)
                            recwidfo = ((DragRect(1).Rettangolo.Width - 3) * cofw)
                            recheifo = ((DragRect(1).Rettangolo.Height - 3) * cofw)
                            Dim foto As New Bitmap(recwidfo, recheifo)
                            Dim g As Graphics = Graphics.FromImage(foto)
                            Using g
                                Dim rectSource As New Rectangle(recleffo, rectopfo, recwidfo, recheifo)
                                Dim rectDestination As New Rectangle(0, 0, recwidfo, recheifo)
                                g.DrawImage(picDest.Image, rectDestination, rectSource, GraphicsUnit.Pixel)
                            End Using
                            g.Dispose()
                            If Not IsNothing(Me.foto.Image) Then Me.foto.Image.Dispose()
                            Me.foto.Image = foto
                            If Not IsNothing(Me.foto2.Image) Then Me.foto2.Image.Dispose()
                            Me.foto2.Image = foto
                            If Not IsNothing(Me.fotoPrimaGomma.Image) Then Me.fotoPrimaGomma.Image.Dispose()
                            Me.fotoPrimaGomma.Image = foto
                            foto = Nothing
                            mettidefault(1)
                        End If
                        ' Signature crop from frame 0 into firma, firma2 and firmaprimagomma,
                        ' taken from the resized rectangle.
                        If indexRect = 0 And cofw <> 0 And CInt((DragRect(0).Rettangolo.Width - 3) * cofw) > 0 And CInt((DragRect(0).Rettangolo.Height - 3) * cofw) > 0 Then
                            rectopfi = ((DragRect(0).Rettangolo.Top + 3) * cofw)
                            recleffi = ((DragRect(0).Rettangolo.Left + 3) * cofw)
                            recwidfi = ((DragRect(0).Rettangolo.Width - 3) * cofw)
                            recheifi = ((DragRect(0).Rettangolo.Height - 3) * cofw)
                            Dim firma2 As New Bitmap(recwidfi, recheifi)
                            Dim g As Graphics = Graphics.FromImage(firma2)
                            Using g
                                Dim rectSource As New Rectangle(recleffi, rectopfi, recwidfi, recheifi)
                                Dim rectDestination As New Rectangle(0, 0, recwidfi, recheifi)
                                g.DrawImage(picDest.Image, rectDestination, rectSource, GraphicsUnit.Pixel)
                            End Using
                            g.Dispose()
                            If Not IsNothing(Me.firma.Image) Then Me.firma.Image.Dispose()
                            Me.firma.Image = firma2
                            If Not IsNothing(Me.firma2.Image) Then Me.firma2.Image.Dispose()
                            Me.firma2.Image = firma2
                            If Not IsNothing(Me.firmaprimagomma.Image) Then Me.firmaprimagomma.Image.Dispose()
                            Me.firmaprimagomma.Image = firma2
                            firma2 = Nothing
                        End If
                        ' This refresh sits inside the threshold check, so resizing also adds up
                        ' movements under 3 px.
                        MousePos = New Point(e.X, e.Y)
                        MousePos.X = Math.Max(0, Math.Min(MousePos.X, immagine.Width))
                        MousePos.Y = Math.Max(0, Math.Min(MousePos.Y, immagine.Height))
                        MousePos = Me.PointToScreen(MousePos)
                        CalcAdornments(DragRect(indexRect).Rettangolo)
                        immagine.Invalidate()
                    End If
                End If
            End If
        Else
            ' Reached when the left button is not held: this sets the cursor and ActiveAdornment
            ' for the current frame, which the resize path reads on the next drag.
            MouseInRect = False
            ActiveAdornment = -1
            Index = 0
            ' Paint calls CalcAdornments for each frame in turn and leaves Adornments holding the
            ' last drawn frame's handles, so they are recalculated here for indexRect before the
            ' hit-test.
            CalcAdornments(DragRect(indexRect).Rettangolo)
            ' Handles are tested before the frame body, so a handle wins over the body; its
            ' position in Adornments becomes ActiveAdornment.
            For Each r As RectangleF In Adornments
                If r.Contains(e.X, e.Y) Then
                    MouseInRect = True
                    ActiveAdornment = Index
                    SetAdornmentCursor()
                    immagine.Invalidate()
                    Exit Sub
                End If
                Index += 1
            Next r

            ' Inside the body but off every handle, the cursor shows SizeAll and ActiveAdornment
            ' stays -1.
            If DragRect(indexRect).Rettangolo.Contains(e.X, e.Y) Then
                MouseInRect = True
                Me.Cursor = Cursors.SizeAll
                immagine.Invalidate()
            Else
                Me.Cursor = Cursors.Default
                immagine.Invalidate()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends any drag or resize and clears MousePremuto, so the next MouseMove hit-tests the frames
    ''' again.
    ''' </summary>
    Private Sub immagine_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles immagine.MouseUp
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
            RectDragging = False
            RectResizing = False
            immagine.Invalidate()
            MousePremuto = False
            ' The edit panels appear only for crops that were taken while the matching lock is
            ' hidden.
            If firmapresa.Text = "si" And lockf.Visible = False Then
                PanModFirma.Visible = True
            End If
            If fotopresa.Text = "si" And lock.Visible = False Then
                If foto.Image IsNot Nothing Then PanModFoto.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws DragRect entries 0 to 3, skipping any whose RectIsVisible is False.
    ''' </summary>
    Private Sub immagine_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles immagine.Paint
        On Error Resume Next
        Dim RedPen As New Pen(Color.Red, 3)
        Dim greenpen As New Pen(Color.Green, 3)
        For i As Integer = 0 To 3
            If DragRect(i).RectIsVisible Then
                ' The current frame is drawn green only while MouseInRect is True. Every other
                ' frame gets an outline in its own Colore and red filled handles.
                If i <> indexRect Or MouseInRect = False Then
                    RedPen.Color = DragRect(i).Colore
                    e.Graphics.DrawRectangle(RedPen, DragRect(i).Rettangolo.X, DragRect(i).Rettangolo.Y, DragRect(i).Rettangolo.Width, DragRect(i).Rettangolo.Height)
                    ' CalcAdornments overwrites the shared Adornments for each frame, and it is
                    ' filled and outlined immediately before the next frame replaces it.
                    CalcAdornments(DragRect(i).Rettangolo)
                    e.Graphics.FillRectangles(Brushes.Red, Adornments)
                    e.Graphics.DrawRectangles(RedPen, Adornments)
                Else
                    e.Graphics.DrawRectangle(greenpen, DragRect(i).Rettangolo.X, DragRect(i).Rettangolo.Y, DragRect(i).Rettangolo.Width, DragRect(i).Rettangolo.Height)
                    CalcAdornments(DragRect(i).Rettangolo)
                    e.Graphics.FillRectangles(Brushes.Green, Adornments)
                    e.Graphics.DrawRectangles(greenpen, Adornments)
                End If
            End If
        Next
        ' Both pens are created on every repaint and released here.
        RedPen.Dispose()
        greenpen.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
