''' <summary>
''' Contains a nested data-only class holding three string fields and a whole-number amount.
''' </summary>
Public Class satiPago
    Public Class pagoSati
        Public Property request_type As String
        Public Property payment_notice_number As String
        Public Property domain_id As String
        Public Property amount_unit As Long
    End Class
End Class
