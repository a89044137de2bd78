Namespace HortLaptopApp
    ''' <summary>
    ''' Combo box of the payment forms (tribute lists): in an owner-draw mode (the designer sets
    ''' OwnerDrawVariable) each item wraps onto as many lines as its text needs.
    ''' </summary>
    Public Class ComboBoxWrap
        Inherits ComboBox

        Protected Overrides Sub OnMeasureItem(e As MeasureItemEventArgs)
            MyBase.OnMeasureItem(e)
            If e.Index >= 0 Then e.ItemHeight = TextRenderer.MeasureText(GetItemText(Items(e.Index)), Font, New Size(DropDownWidth, 0), TextFormatFlags.WordBreak).Height
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            If e.Index < 0 Then Return
            e.DrawBackground()
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.WordBreak)
            e.DrawFocusRectangle()
        End Sub
    End Class
End Namespace
