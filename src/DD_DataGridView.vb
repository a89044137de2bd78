''' <summary>Grid of the lesson planner (newguide): a DataGridView.</summary>
Public Class DD_DataGridView
    Inherits DataGridView
End Class
