''' <summary>
''' Date-entry control of the forms: a masked text box (MyDate) that holds a date as dd/MM/yyyy and
''' reads "  /  /    " when empty. A change of its text is raised as the control's TextChanged.
''' </summary>
Public Class MiaData
    Inherits UserControl

    Public WithEvents MyDate As MaskedTextBox

    Public Sub New()
        MyDate = New MaskedTextBox With {.Mask = "00/00/0000", .PromptChar = " "c, .Dock = DockStyle.Fill,
            .TextMaskFormat = MaskFormat.IncludePromptAndLiterals, .CutCopyMaskFormat = MaskFormat.IncludePromptAndLiterals}
        Controls.Add(MyDate)
        Size = New Size(85, 20)
    End Sub

    Public Overrides Property Text As String
        Get
            Return MyDate.Text
        End Get
        Set(value As String)
            MyDate.Text = value
        End Set
    End Property

    Private Sub MyDate_TextChanged(sender As Object, e As EventArgs) Handles MyDate.TextChanged
        OnTextChanged(e)
    End Sub
End Class
