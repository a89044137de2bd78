''' <summary>Roots of the shipment, batch and flow XML files read by creascadenze (XmlSerializer).</summary>
Public Class ricsped
End Class

Public Class lotto
End Class

Public Class flusso
End Class
