''' <summary>
''' Plain data holder of seven string properties, each starting as an empty string rather than
''' Nothing.
''' </summary>
Public Class utenteFB
    Public Property cod_ana As String = ""
    Public Property codaut As String = ""
    Public Property idcell As String = ""
    Public Property pat As String = ""
    Public Property nome As String = ""
    Public Property status As String = ""
    Public Property db As String = ""
End Class
