' Stand-in for Satispay's payment of pagoPA notices, which satispay reaches through
' My.Settings.urlsatispay with the satiPago.pagoSati model {request_type, payment_notice_number,
' domain_id, amount_unit (euro cents)}:
'   POST /satispay/pagopa  request_type VERIFY  → the notice (from PagoPaStub's requests): description,
'                                                 creditor, amount_unit, fee_unit, notice_status
'                          request_type PAYMENT → a payment PENDING with the code_identifier its QR shows
'   GET  /satispay/pagopa/<id>         → the payment (status PENDING, ACCEPTED or CANCELED)
'   POST /satispay/pagopa/<id>/cancel  → a pending payment CANCELED
' A payment stays PENDING (the customer has not paid in the app) until a test pays it with the
' stub-only POST /satispay/_stub/paga/<id or notice number>, which also pays the notice on the pagoPA side.
' The commission (fee_unit) is this stand-in's own rule: 1 % of the notice, at least 0.50 euro.
Imports Newtonsoft.Json.Linq

Public Class SatispayStub
    Implements IStubHandler

    Private Shared ReadOnly pagamenti As New List(Of JObject)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/satispay/"
        End Get
    End Property

    Private Shared Function Errore(messaggio As String) As String
        Return New JObject(New JProperty("status", "KO"), New JProperty("message", messaggio)).ToString
    End Function

    ''' <summary>The request and IUV of PagoPaStub whose auxDigit + codiceIUV and creditor are the notice's.</summary>
    Private Shared Function Avviso(numero As String, dominio As String) As Tuple(Of JObject, JObject)
        For Each r In PagoPaStub.richieste
            For Each iuv As JObject In r("listaIuv")
                If iuv("auxDigit").ToString & iuv("codiceIUV").ToString = numero AndAlso iuv("codiceEnteCreditore").ToString = dominio Then Return Tuple.Create(r, iuv)
            Next
        Next
        Return Nothing
    End Function

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        SyncLock PagoPaStub.richieste
            If path = "pagopa" Then
                Dim req = JObject.Parse(Body(ctx))
                Dim trovato = Avviso(If(req("payment_notice_number"), "").ToString, If(req("domain_id"), "").ToString)
                If trovato Is Nothing Then Reply(ctx, Errore("Avviso di pagamento non trovato")) : Return
                Dim importo = CLng(Decimal.Parse(trovato.Item2("importo").ToString, Globalization.CultureInfo.InvariantCulture) * 100)
                Dim fee = Math.Max(50L, CLng(Math.Round(importo / 100.0)))
                Select Case If(req("request_type"), "").ToString
                    Case "VERIFY"
                        Reply(ctx, New JObject(New JProperty("status", "OK"), New JProperty("description", trovato.Item1("causale")),
                            New JProperty("creditor", "MINISTERO DELLE INFRASTRUTTURE E DEI TRASPORTI"), New JProperty("amount_unit", importo),
                            New JProperty("fee_unit", fee), New JProperty("notice_status", trovato.Item2("statoIuv"))).ToString)
                    Case "PAYMENT"
                        If trovato.Item2("statoIuv").ToString <> "DA PAGARE" Then Reply(ctx, Errore("Avviso non pagabile: " & trovato.Item2("statoIuv").ToString)) : Return
                        If CLng(req("amount_unit")) <> importo Then Reply(ctx, Errore("Importo diverso da quello dell'avviso")) : Return
                        Dim id = Guid.NewGuid.ToString
                        Dim p As New JObject(New JProperty("status", "PENDING"), New JProperty("id", id), New JProperty("code_identifier", "S6Y-PAY-" & id.ToUpper),
                            New JProperty("payment_notice_number", req("payment_notice_number")), New JProperty("domain_id", req("domain_id")),
                            New JProperty("description", trovato.Item1("causale")), New JProperty("amount_unit", importo), New JProperty("fee_unit", fee),
                            New JProperty("insert_date", Date.Now.ToString("s")), New JProperty("operation_id", ""), New JProperty("accepted_date", ""))
                        pagamenti.Add(p)
                        Reply(ctx, p.ToString)
                    Case Else
                        Reply(ctx, Errore("request_type sconosciuto"))
                End Select
                Return
            End If
            Dim parti = path.Split("/"c)
            Dim chiave = If(parti(0) = "pagopa", parti(1), parti.Last)
            Dim pag = pagamenti.LastOrDefault(Function(x) x("id").ToString = chiave OrElse (parti(0) = "_stub" AndAlso x("payment_notice_number").ToString = chiave AndAlso x("status").ToString = "PENDING"))
            If pag Is Nothing Then Reply(ctx, Errore("Pagamento non trovato"), "application/json", 404) : Return
            If path.StartsWith("_stub/paga/") Then
                If pag("status").ToString <> "PENDING" Then Reply(ctx, Errore("Pagamento non in attesa")) : Return
                Dim trovato = Avviso(pag("payment_notice_number").ToString, pag("domain_id").ToString)
                trovato.Item2("statoIuv") = "PAGATO"
                If trovato.Item1("listaIuv").All(Function(i) i("statoIuv").ToString = "PAGATO") Then trovato.Item1("statoRichiesta") = "PAGATA"
                trovato.Item1("estremoPagamento") = "SATISPAY-" & pag("id").ToString.Substring(0, 8).ToUpper
                pag("status") = "ACCEPTED"
                pag("operation_id") = "OP" & Date.Now.ToString("yyyyMMddHHmmssfff")
                pag("accepted_date") = Date.Now.ToString("s")
            ElseIf path.EndsWith("/cancel") AndAlso pag("status").ToString = "PENDING" Then
                pag("status") = "CANCELED"
            End If
            Reply(ctx, pag.ToString)
        End SyncLock
    End Sub
End Class
