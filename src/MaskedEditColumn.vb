''' <summary>
''' Grid column whose cells (MaskedEditCell) are edited through a MaskedEditingControl with the
''' column's Mask, PromptChar and ValidatingType.
''' </summary>
Public Class MaskedEditColumn
    Inherits DataGridViewColumn

    Public Property Mask As String = ""
    Public Property PromptChar As Char = "_"c
    Public Property ValidatingType As Type

    Public Sub New()
        ' The cell passed to the base constructor becomes the column's cell template, the kind of
        ' cell the column creates.
        MyBase.New(New MaskedEditCell())
    End Sub

    ''' <summary>
    ''' The base Clone does not copy these three properties, so each is set on the copy. A property
    ''' added to this class needs its own line here, or copies of the column lose it.
    ''' </summary>
    Public Overrides Function Clone() As Object
        Dim col = CType(MyBase.Clone(), MaskedEditColumn)
        col.Mask = Mask
        col.PromptChar = PromptChar
        col.ValidatingType = ValidatingType
        Return col
    End Function
End Class

''' <summary>The masked text box that edits a MaskedEditCell inside the grid.</summary>
Public Class MaskedEditingControl
    Inherits MaskedTextBox
    Implements IDataGridViewEditingControl

    Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
    Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
    Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

    Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Return Text
        End Get
        Set(value As Object)
            ' Nothing becomes an empty string, so the box is cleared instead of ToString failing
            ' on a null value.
            Text = If(value Is Nothing, "", value.ToString())
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property

    Public Function GetEditingControlFormattedValue(context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Text
    End Function

    Public Sub ApplyCellStyleToEditingControl(style As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Font = style.Font
        ForeColor = style.ForeColor
        BackColor = style.BackColor
    End Sub

    Public Function EditingControlWantsInputKey(key As Keys, dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        ' Masking with Keys.KeyCode drops Shift, Ctrl and Alt, so Shift+Left still matches. These
        ' five keys stay in the box to move the caret or delete. Any other key goes to the box
        ' only when the grid does not want it.
        Select Case key And Keys.KeyCode
            Case Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.Delete
                Return True
        End Select
        Return Not dataGridViewWantsInputKey
    End Function

    Public Sub PrepareEditingControlForEdit(selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        If selectAll Then Me.SelectAll()
    End Sub

    ''' <summary>
    ''' Any text change, typed or set through EditingControlFormattedValue, flags the value as
    ''' changed and marks the grid's current cell dirty, so the grid knows it holds an uncommitted
    ''' edit. The null check covers changes made while no grid is set.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        EditingControlValueChanged = True
        If EditingControlDataGridView IsNot Nothing Then EditingControlDataGridView.NotifyCurrentCellDirty(True)
    End Sub
End Class
