''' <summary>
''' Wraps one listaUserApp object, which holds three string auto-properties, in a property.
''' </summary>
Public Class Listawrapper
    Public Property listaUser As listaUserApp
End Class

Public Class listaUserApp
    Public Property usEmail As String
    Public Property usCodana As String
    Public Property usIdcell As String
End Class
