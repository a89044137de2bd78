''' <summary>
''' Plain data holder pairing a cod_ana string with a status string.
''' </summary>
Public Class UsersApp
    Public Property cod_ana As String
    Public Property status As String
End Class
