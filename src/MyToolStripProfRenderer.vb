' A ToolStripProfessionalRenderer subclass that repaints menu items, buttons, drop-down buttons,
' split buttons and drop-down menus with gradient fills and hand-drawn rounded borders, taking
' every color from the inherited ColorTable. Each item override follows the same path: GetItemRect
' gives an inset fill rectangle, GetItemBorderRect turns it into an outline rectangle, the item's
' state picks the colors, one of three gradient helpers fills the area, and DrawRoundBorder
' outlines it. Drop-down strips get a rounded clipping Region in the background pass and a rounded
' outline in the border pass. Other strips fall back to the base renderer.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class MyToolStripProfRenderer
    Inherits ToolStripProfessionalRenderer
    ''' <summary>
    ''' The base parameterless constructor runs implicitly, so ColorTable is the base renderer's
    ''' default table.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' All fills and borders below read from ColorTable, so the table passed here restyles the
    ''' whole renderer.
    ''' </summary>
    Public Sub New(pct As ProfessionalColorTable)
        MyBase.New(pct)
    End Sub

    ' Add some padding to the checkbox
    Protected Overrides Sub OnRenderItemCheck(e As ToolStripItemImageRenderEventArgs)

        ' The cast assumes a ToolStripMenuItem; any other item type raises InvalidCastException
        ' here.
        Dim mnuItemCurrent = CType(e.Item, ToolStripMenuItem)

        ' For an item 22 pixels high this is 20, so rectChk becomes 16×16 at (5,3) and rectBorder
        ' 17×17 at (4,2), one pixel out on the top and left and one pixel larger so the outline
        ' surrounds the fill.
        Dim szChkArea = mnuItemCurrent.Bounds.Height - 2

        Dim rectChk As New Rectangle(5, 3, 16, szChkArea - 4)
        Dim rectBorder As New Rectangle(4, 2, 17, szChkArea - 3)

        ' Integer division centres the image inside rectChk's height, then adds 4; a 16-pixel
        ' image in a 16-pixel rectChk gives (16-16)\2+4 = y 4, and X matches rectChk.X.
        Dim ptImage As New Point(5, (rectChk.Height - e.Image.Height) \ 2 + 4)

        Dim sInsideBrush As SolidBrush
        ' A disabled item never gets the hover background, even when selected.
        If mnuItemCurrent.Selected AndAlso mnuItemCurrent.Enabled Then
            sInsideBrush = New SolidBrush(ColorTable.CheckSelectedBackground)
        Else
            sInsideBrush = New SolidBrush(ColorTable.CheckBackground)
        End If

        e.Graphics.FillRectangle(sInsideBrush, rectChk)
        sInsideBrush.Dispose()

        If mnuItemCurrent.Enabled Then
            e.Graphics.DrawImage(e.Image, ptImage)
        Else
            ControlPaint.DrawImageDisabled(e.Graphics, e.Image, ptImage.X, ptImage.Y, Color.Transparent)
        End If

        ' The border is drawn last so it sits on top of both the fill and the image.
        DrawRoundBorder(e.Graphics, rectBorder, ColorTable.CheckPressedBackground)
    End Sub

    ' Draw rounded borders for items
    Protected Overrides Sub OnRenderMenuItemBackground(e As ToolStripItemRenderEventArgs)

        Dim mnuItemCurrent = CType(e.Item, ToolStripMenuItem)
        Dim rectItem = GetItemRect(mnuItemCurrent.Bounds)
        Dim rectBorder = GetItemBorderRect(rectItem)

        If mnuItemCurrent.Enabled Then

            ' Disabled items get no background at all. On the menu bar, an item that is both
            ' Selected and Pressed gets the pressed look.
            If mnuItemCurrent.IsOnDropDown = False Then ' menu bar item
                ' Hover without a press gets the split blend gradient; unselected, unpressed bar
                ' items draw nothing.
                If mnuItemCurrent.Selected AndAlso Not mnuItemCurrent.Pressed Then

                    FillBlendGradientRectangle(e.Graphics, rectItem,
                         ColorTable.ButtonSelectedGradientBegin, ColorTable.ButtonSelectedGradientMiddle,
                         ColorTable.ButtonSelectedGradientEnd)

                    DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)

                ElseIf mnuItemCurrent.Pressed Then
                    ' Both rectangles lose one pixel of height, so the pressed look ends one pixel
                    ' higher than the hover look.
                    rectItem.Height -= 1
                    rectBorder.Height -= 1

                    FillGradientRectangle(e.Graphics, rectItem,
                         ColorTable.MenuItemPressedGradientBegin, ColorTable.MenuItemPressedGradientEnd)

                    DrawRoundBorder(e.Graphics, rectBorder, ColorTable.MenuBorder)
                End If

            Else ' dropdown menu item with padding space
                ' Only selected drop-down items are painted. For a 100-pixel-wide item the fill
                ' moves from (1, width 98) to (3, width 95) and the border from (0, width 99) to
                ' (2, width 96), keeping the border one pixel wider than the fill.
                If mnuItemCurrent.Selected Then
                    rectItem.X += 2
                    rectItem.Width -= 3
                    rectBorder.X += 2
                    rectBorder.Width -= 3

                    FillBlendGradientRectangle(e.Graphics, rectItem,
                         ColorTable.ButtonSelectedGradientBegin, ColorTable.ButtonSelectedGradientMiddle,
                         ColorTable.ButtonSelectedGradientEnd)

                    DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)
                End If
            End If

        End If

    End Sub

    ' Change color and shape for the ToolStrip DropDown menu
    Protected Overrides Sub OnRenderToolStripBackground(e As ToolStripRenderEventArgs)
        If e.ToolStrip.IsDropDown Then

            ' Each corner has its own radius: 4 for the top corners, 6 for bottom-left and 10 for
            ' bottom-right. The values are passed as arc box sizes.
            Const CORNER_RADIUS As Integer = 4
            Const CORNER_RADIUS_BOTTOM As Integer = 6
            Const CORNER_RADIUS_RIGHT As Integer = 10

            ' BackColor is set during every paint of a drop-down, so any value assigned elsewhere
            ' is overwritten here.
            e.ToolStrip.BackColor = ColorTable.ToolStripDropDownBackground

            Dim rect = e.AffectedBounds
            Dim x = rect.X
            Dim y = rect.Y
            Dim right = rect.Right
            Dim bottom = rect.Bottom

            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

            Dim gp As New GraphicsPath
            gp.StartFigure()
            ' The arcs run clockwise from bottom-right to top-right, and CloseFigure joins them
            ' with straight edges into one outline.
            gp.AddArc(right - CORNER_RADIUS_RIGHT, bottom - CORNER_RADIUS_RIGHT, CORNER_RADIUS_RIGHT, CORNER_RADIUS_RIGHT, 0, 90)
            gp.AddArc(x, bottom - CORNER_RADIUS_BOTTOM, CORNER_RADIUS_BOTTOM, CORNER_RADIUS_BOTTOM, 90, 90)
            gp.AddArc(x, y, CORNER_RADIUS, CORNER_RADIUS, 180, 90)
            gp.AddArc(right - CORNER_RADIUS, y, CORNER_RADIUS, CORNER_RADIUS, 270, 90)
            gp.CloseFigure()

            ' Replacing the Region clips the drop-down window itself to the rounded shape; the
            ' fill then comes from BackColor.
            e.ToolStrip.Region = New Region(gp)
            ' This resets to Default rather than to the earlier mode.
            e.Graphics.SmoothingMode = SmoothingMode.Default

            gp.Dispose()
        Else
            MyBase.OnRenderToolStripBackground(e)
        End If
    End Sub

    ' Rounded corners and new color gradients for ToolStripButtons
    Protected Overrides Sub OnRenderButtonBackground(e As ToolStripItemRenderEventArgs)

        Dim button = CType(e.Item, ToolStripButton)
        Dim rectItem = GetItemRect(button.Bounds)
        Dim rectBorder = GetItemBorderRect(rectItem)

        ' Checked wins over Pressed, which wins over Selected; an idle unchecked button gets no
        ' background.
        If button.Checked Then

            Dim c1, c2, cB As Color

            ' A checked button under the mouse swaps to an End-to-Begin bell; an idle checked one
            ' uses Middle-to-End. Both use the Middle color for the border.
            If button.Selected Then
                c1 = ColorTable.ButtonPressedGradientEnd
                c2 = ColorTable.ButtonPressedGradientBegin
                cB = ColorTable.ButtonPressedGradientMiddle
            Else
                c1 = ColorTable.ButtonPressedGradientMiddle
                c2 = ColorTable.ButtonPressedGradientEnd
                cB = ColorTable.ButtonPressedGradientMiddle
            End If

            FillSigmaBellGradientRectangle(e.Graphics, rectItem, c1, c2)
            DrawRoundBorder(e.Graphics, rectBorder, cB)

        ElseIf button.Pressed Then

            FillSigmaBellGradientRectangle(e.Graphics, rectItem,
                 ColorTable.ButtonPressedGradientEnd, ColorTable.ButtonPressedGradientBegin)

            DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)

        ElseIf button.Selected Then

            FillBlendGradientRectangle(e.Graphics, rectItem, ColorTable.ButtonSelectedGradientBegin,
                                       ColorTable.ButtonSelectedGradientMiddle, ColorTable.ButtonSelectedGradientEnd)

            DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)
        End If

    End Sub

    ' New color gradients for DropDownButtons
    Protected Overrides Sub OnRenderDropDownButtonBackground(e As ToolStripItemRenderEventArgs)

        Dim ddButton = CType(e.Item, ToolStripDropDownButton)
        Dim rectItem = GetItemRect(ddButton.Bounds)
        Dim rectBorder = GetItemBorderRect(rectItem)

        ' Pressed is tested before Selected and trims one pixel of height, matching the pressed
        ' menu bar item.
        If ddButton.Pressed Then
            rectItem.Height -= 1
            rectBorder.Height -= 1

            FillGradientRectangle(e.Graphics, rectItem,
                 ColorTable.MenuItemPressedGradientBegin, ColorTable.MenuItemPressedGradientEnd)

            DrawRoundBorder(e.Graphics, rectBorder, ColorTable.MenuBorder)
        ElseIf ddButton.Selected Then

            FillBlendGradientRectangle(e.Graphics, rectItem,
                                       ColorTable.ButtonSelectedGradientBegin,
                                       ColorTable.ButtonSelectedGradientMiddle, ColorTable.ButtonSelectedGradientEnd)

            DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)

        End If

    End Sub

    ' Rounded corners and new color gradients for SplitButtons
    Protected Overrides Sub OnRenderSplitButtonBackground(e As ToolStripItemRenderEventArgs)

        Dim splitBtn = CType(e.Item, ToolStripSplitButton)
        Dim rectItem = GetItemRect(splitBtn.Bounds)
        Dim rectBorder = GetItemBorderRect(rectItem)

        ' ButtonBounds.Right is the x where the main button part ends and the arrow part begins.
        Dim x_dd_button As Integer = splitBtn.ButtonBounds.Right

        ' A pressed split button gets the pressed fill across its whole width. Otherwise hover
        ' adds a divider at the boundary, and ButtonPressed fills only the left part.
        If splitBtn.Pressed Then

            rectItem.Height -= 1
            rectBorder.Height -= 1

            FillGradientRectangle(e.Graphics, rectItem,
                 ColorTable.MenuItemPressedGradientBegin, ColorTable.MenuItemPressedGradientEnd)

            DrawRoundBorder(e.Graphics, rectBorder, ColorTable.MenuBorder)

        Else
            If splitBtn.Selected Then

                FillBlendGradientRectangle(e.Graphics, rectItem,
                                           ColorTable.ButtonSelectedGradientBegin,
                                           ColorTable.ButtonSelectedGradientMiddle, ColorTable.ButtonSelectedGradientEnd)

                DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)

                Using dividerPen As New Pen(ColorTable.ButtonPressedGradientMiddle)
                    e.Graphics.DrawLine(dividerPen,
                       x_dd_button, rectBorder.Y, x_dd_button, rectBorder.Bottom)
                End Using
            End If

            If splitBtn.ButtonPressed Then
                ' The fill runs from the item's left edge to the boundary; with rectItem.Left at 1
                ' and a boundary at 23, it is 22 pixels wide. The outline at the next step still
                ' spans the whole item.
                Dim rectButton = Rectangle.FromLTRB(rectItem.Left, rectItem.Top, x_dd_button, rectItem.Bottom)

                FillSigmaBellGradientRectangle(e.Graphics, rectButton,
                     ColorTable.ButtonPressedGradientEnd, ColorTable.ButtonPressedGradientBegin)

                DrawRoundBorder(e.Graphics, rectBorder, ColorTable.ButtonPressedGradientMiddle)
            End If
        End If

        ' The arrow is drawn in every state, always black, after the background so the fill cannot
        ' cover it.
        Dim eArgs = New ToolStripArrowRenderEventArgs(e.Graphics, splitBtn,
                splitBtn.DropDownButtonBounds, Color.Black, ArrowDirection.Down)

        DrawArrow(eArgs)

    End Sub

    Protected Overrides Sub OnRenderToolStripBorder(e As ToolStripRenderEventArgs)
        If e.ToolStrip.IsDropDown Then
            ' DrawRoundBorder draws its right and bottom lines at Right and Bottom themselves, so
            ' shrinking by one keeps them inside the strip: a 100×50 area gives lines at x 99 and
            ' y 49.
            Dim rectDD = New Rectangle(e.AffectedBounds.X, e.AffectedBounds.Y,
                e.AffectedBounds.Width - 1, e.AffectedBounds.Height - 1)

            DrawRoundBorder(e.Graphics, rectDD, ColorTable.MenuBorder)
        Else
            MyBase.OnRenderToolStripBorder(e)
        End If
    End Sub

#Region " Drawing Helper Functions "

    ' Gives a padding space of one pixel for each toolstrip item
    Private Function GetItemRect(itemBounds As Rectangle) As Rectangle
        ' Only the size of itemBounds is used and the origin is fixed at (1,1), leaving a
        ' one-pixel inset on every side: a 60×22 item gives (1,1,58,20).
        Dim rect As New Rectangle(New Point(1, 1), New Size(itemBounds.Width - 2, itemBounds.Height - 2))
        Return rect
    End Function

    ' Get rectangle for the border of individual items, 
    ' according to our new padding sizes
    Private Function GetItemBorderRect(itemRect As Rectangle) As Rectangle
        ' From a 58×20 fill this gives 59×21 at (0,0). Its edge lines fall at x 0 and 59 and at y
        ' 0 and 21, just outside the fill's pixels.
        Dim rect As New Rectangle(0, 0, itemRect.Width + 1, itemRect.Height + 1)
        Return rect
    End Function

    ' Draw rounded rectangle inside rectangle
    Private Sub DrawRoundBorder(g As Graphics, itemRect As Rectangle, col As Color)
        ' A 6-pixel arc box means a 3-pixel radius. The straight sides therefore start and stop
        ' HALF_RADIUS in from each corner, where the arcs end.
        Const CORNER_RADIUS As Integer = 6
        Const HALF_RADIUS As Integer = CORNER_RADIUS \ 2

        Dim drawPen As Pen = New Pen(col, 1)

        Dim x = itemRect.X, y = itemRect.Y, right = itemRect.Right, bottom = itemRect.Bottom

        g.SmoothingMode = SmoothingMode.AntiAlias

        ' Draw arcs at the corners
        g.DrawArc(drawPen, right - CORNER_RADIUS, bottom - CORNER_RADIUS, CORNER_RADIUS, CORNER_RADIUS, 0, 90)
        g.DrawArc(drawPen, x, bottom - CORNER_RADIUS, CORNER_RADIUS, CORNER_RADIUS, 90, 90)
        g.DrawArc(drawPen, x, y, CORNER_RADIUS, CORNER_RADIUS, 180, 90)
        g.DrawArc(drawPen, right - CORNER_RADIUS, y, CORNER_RADIUS, CORNER_RADIUS, 270, 90)

        ' Draw lines to fill in sides
        g.DrawLine(drawPen, x + HALF_RADIUS, y, right - HALF_RADIUS, y)
        g.DrawLine(drawPen, x + HALF_RADIUS, bottom, right - HALF_RADIUS, bottom)
        g.DrawLine(drawPen, x, y + HALF_RADIUS, x, bottom - HALF_RADIUS)
        g.DrawLine(drawPen, right, y + HALF_RADIUS, right, bottom - HALF_RADIUS)

        drawPen.Dispose()
        g.SmoothingMode = SmoothingMode.Default
    End Sub

    ' Fill inside the rectangle with a gradient
    Private Sub FillGradientRectangle(g As Graphics, rect As Rectangle, rCol1 As Color, rCol2 As Color)
        ' Vertical mode puts rCol1 at the top edge of rect and rCol2 at the bottom.
        Dim gBrush As LinearGradientBrush =
            New LinearGradientBrush(rect, rCol1, rCol2, LinearGradientMode.Vertical)

        g.FillRectangle(gBrush, rect)

        gBrush.Dispose()
    End Sub

    ' Fill inside the rectangle with a gradient
    Private Sub FillSigmaBellGradientRectangle(g As Graphics, rect As Rectangle, rCol1 As Color, rCol2 As Color)
        Dim gBrush As LinearGradientBrush =
            New LinearGradientBrush(rect, rCol1, rCol2, LinearGradientMode.Vertical)

        ' Focus 0.5 puts the bell's peak at the vertical middle, and scale 0.7 blends the middle
        ' 70% of the way to rCol2, with rCol1 at both edges.
        gBrush.SetSigmaBellShape(0.5F, 0.7F)
        g.FillRectangle(gBrush, rect)

        gBrush.Dispose()
    End Sub

    ' Fill inside the rectangle with a double gradient
    Private Sub FillBlendGradientRectangle(g As Graphics, rect As Rectangle, rCol1 As Color, rCol2 As Color, rCol3 As Color)
        Dim gBrush As LinearGradientBrush =
            New LinearGradientBrush(rect, Color.Empty, Color.Empty, LinearGradientMode.Vertical)

        ' The two stops at 0.5 make a hard edge at the midpoint. The top half fades rCol1 to
        ' rCol2, then the bottom half starts at rCol3 and fades back to rCol2. A 20-pixel rect
        ' switches at row 10.
        Dim cBlend As New ColorBlend(4)
        cBlend.Colors = {rCol1, rCol2, rCol3, rCol2}
        cBlend.Positions = {0.0F, 0.5F, 0.5F, 1.0F}

        ' InterpolationColors replaces the Color.Empty end colors given to the constructor, so
        ' those never show.
        gBrush.InterpolationColors = cBlend

        g.FillRectangle(gBrush, rect)

        gBrush.Dispose()
    End Sub

#End Region
End Class
