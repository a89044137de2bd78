Public Class UserMsg
    ''' <summary>
    ''' Nested type, separate from GarbeTo.UsersApp; reference it as UserMsg.UsersApp.
    ''' </summary>
    Public Class UsersApp
        Public Property userUID As String
    End Class
End Class
