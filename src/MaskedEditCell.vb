' Gives a DataGridView column a masked text editor while keeping cell values as plain strings.
' When editing starts, the grid creates a MaskedEditingControl and this cell copies the owning
' MaskedEditColumn's mask, prompt character and validating type onto it. It then loads the cell's
' current value as the editor text.
Imports System.Windows.Forms
Imports System.Drawing
''' <summary>
''' Cell template used by <c>MaskedEditColumn</c> class.
''' </summary>
''' 

Public Class MaskedEditCell
    Inherits DataGridViewTextBoxCell

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Applies the owning column's mask, prompt character and validating type to the editor, then
    ''' loads the cell value through that mask.
    ''' </summary>
    Public Overrides Sub InitializeEditingControl(rowIndex As Integer,
                                                  initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
        ' The base call runs first so the editor gets its style and default text before the mask
        ' settings below replace that text.
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue,
                                        dataGridViewCellStyle)

        ' The owning column must be a MaskedEditColumn, or this cast throws InvalidCastException.
        Dim column = CType(OwningColumn, MaskedEditColumn)

        Dim control = CType(DataGridView.EditingControl,
                            MaskedEditingControl)
        control.Mask = column.Mask
        control.PromptChar = column.PromptChar
        control.ValidatingType = column.ValidatingType
        ' A cell whose Value is Nothing makes ToString throw, so the catch opens the editor empty
        ' instead of failing the edit.
        Try
            control.Text = Value.ToString
        Catch ex As Exception
            control.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' The grid creates or reuses an editor of this type whenever a cell of this class enters edit
    ''' mode.
    ''' </summary>
    Public Overrides ReadOnly Property EditType() As Type
        Get
            Return GetType(MaskedEditingControl)
        End Get
    End Property

    ''' <summary>
    ''' Values are stored as String, so ValidatingType acts only inside the editor and does not
    ''' change the stored type.
    ''' </summary>
    Public Overrides ReadOnly Property ValueType() As Type
        Get
            Return GetType(String)
        End Get
    End Property

    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            ' A new row starts with an empty string, so the ToString in InitializeEditingControl
            ' does not hit Nothing for new rows.
            Return ""
        End Get
    End Property

    Protected Overrides Sub Paint(ByVal graphics As System.Drawing.Graphics, ByVal clipBounds As System.Drawing.Rectangle,
                                  ByVal cellBounds As System.Drawing.Rectangle, ByVal rowIndex As Integer,
                                  ByVal cellState As System.Windows.Forms.DataGridViewElementStates, ByVal value As Object,
                                  ByVal formattedValue As Object, ByVal errorText As String,
                                  ByVal cellStyle As System.Windows.Forms.DataGridViewCellStyle,
                                  ByVal advancedBorderStyle As System.Windows.Forms.DataGridViewAdvancedBorderStyle,
                                  ByVal paintParts As System.Windows.Forms.DataGridViewPaintParts)

        ' Painting is left entirely to the text box cell, so outside editing the value is drawn as
        ' plain text without the mask.
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)


    End Sub

End Class
