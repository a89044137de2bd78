' Defines chat message shapes for Newtonsoft.Json serialization; outbound messages write timemsg
' as a nested object instead of a number.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports Newtonsoft.Json
Public Class MessageBase

    Public Property isseen As Boolean

    Public Property message As String

    Public Property sender As String

    Public Property timemsg As Long
End Class

Public Class OutboundMessage
    Inherits MessageBase

    <JsonProperty("timemsg")>
    Public ReadOnly Property TimestampPlaceholder As ServerTimeStamp = New ServerTimeStamp()
End Class

Public Class ServerTimeStamp

    ''' <summary>
    ''' Serializes as {".sv":"timestamp"}, the object OutboundMessage emits under timemsg.
    ''' </summary>
    <JsonProperty(".sv")>
    Public ReadOnly Property TimestampPlaceholder As String = "timestamp"
End Class
