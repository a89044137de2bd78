''' <summary>Roots of the shipment, batch and flow XML files read by creascadenze (XmlSerializer).</summary>
Public Class ricsped
End Class

''' <summary>One letter of a flow: its shipment number when the postal service accepted it, else the reason.</summary>
Public Class lotto
    Public nlotto As String
    Public import_key As String
    Public nominativo As String
    Public indirizzo As String
    Public stato As String
    Public messaggio As String
End Class

''' <summary>The postal service's answer about a flow of letters (esito OK or KO with messaggio).</summary>
Public Class flusso
    Public esito As String
    Public messaggio As String
    Public nflusso As String
    Public datainvio As Date
    Public stato As String
    <Xml.Serialization.XmlElement("lotto")> Public lotti As New List(Of lotto)
End Class
