' Stand-in for the transport portal's pagoPA payment API ("cassetto") that modpagoPA, pagoPA,
' satispay and the enrolment forms reach through My.Settings.urlpagopa with the Bearer id_token of
' PagoPaSsoStub: spontaneous requests (inserimentospontaneosync and its conto-terzi variant with
' the notice PDF), search by cart or request, cancellation, credit balance and notice PDF.
' A request stays "DA PAGARE" until a test pays it with the stub-only POST /pagopa/_stub/paga/<id>
' (its notices then PAGATO, with their dataPagamento).
Imports Newtonsoft.Json.Linq

Public Class PagoPaStub
    Implements IStubHandler

    ''' <summary>Shared with SatispayStub, which verifies and pays the notices of these requests.</summary>
    Friend Shared ReadOnly richieste As New List(Of JObject)
    ''' <summary>Numbers carts and requests; seeded from the clock so a restarted stand-in does not reuse numbers a database kept.</summary>
    Private prossimo As Integer = CInt((Date.UtcNow - New Date(2020, 1, 1)).TotalSeconds)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/pagopa/"
        End Get
    End Property

    Private Shared Function Esito(codice As String, descrizione As String, ParamArray altro() As JProperty) As String
        Dim o As New JObject(New JProperty("esito", New JObject(New JProperty("codice", codice), New JProperty("descrizione", descrizione))))
        For Each p In altro
            o.Add(p)
        Next
        Return o.ToString
    End Function

    ''' <summary>Price of a procedure code: a fixed list of this stand-in, 16.00 for any other code.</summary>
    Private Shared Function Tariffa(codice As String) As Decimal
        Select Case codice
            Case "7O" : Return 10.2D
            Case "PB" : Return 16D
            Case Else : Return 16D
        End Select
    End Function

    Private Function NuovaRichiesta(carrello As Integer, item As JObject, pagatore As JObject) As JObject
        prossimo += 1
        Dim id = prossimo
        Return New JObject(New JProperty("idCarrello", carrello), New JProperty("idRichiesta", id), New JProperty("statoRichiesta", "DA PAGARE"),
            New JProperty("flagEsenzione", If(item("flagEsenzione"), "N")), New JProperty("flagUrgenza", If(item("flagUrgenza"), "N")),
            New JProperty("flagCumulativo", If(item("flagCumulativo"), "N")), New JProperty("flagAbbinamentoAutomatico", If(item("flagAbbinamentoAutomatico"), "N")),
            New JProperty("codiceTipoPratica", item("codiceTipoPraticaMctc")), New JProperty("descrizioneTipoPratica", "PRATICA " & item("codiceTipoPraticaMctc").ToString),
            New JProperty("causale", item("causalePagamento")), New JProperty("estremoPagamento", ""), New JProperty("codiceTipoTariffario", item("codiceTipoTariffario")),
            New JProperty("codiceTipoPraticaMctc", item("codiceTipoPraticaMctc")),
            New JProperty("pagatore", If(pagatore Is Nothing, "", pagatore("cognome").ToString & " " & pagatore("nome").ToString)),
            New JProperty("listaIuv", New JArray(New JObject(New JProperty("codiceIUV", "01" & id.ToString.PadLeft(15, "0"c)), New JProperty("auxDigit", "3"),
                New JProperty("codiceEnteCreditore", "80008310229"), New JProperty("importo", Tariffa(item("codiceTipoPraticaMctc").ToString).ToString("0.00", Globalization.CultureInfo.InvariantCulture)),
                New JProperty("statoIuv", "DA PAGARE")))))
    End Function

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        Dim q = ctx.Request.QueryString
        SyncLock richieste
            If path.StartsWith("_stub/paga/") Then
                Dim r = Trova(path.Substring(11))
                If r Is Nothing Then Reply(ctx, "{""ok"":false}", "application/json", 404) : Return
                r("statoRichiesta") = "PAGATA"
                r("estremoPagamento") = "PAG-" & r("idRichiesta").ToString
                For Each iuv As JObject In r("listaIuv")
                    iuv("statoIuv") = "PAGATO"
                    iuv("dataPagamento") = Date.Now.ToString("yyyy-MM-ddTHH:mm:ss")
                Next
                Reply(ctx, "{""ok"":true}")
                Return
            End If
            Dim token = If(ctx.Request.Headers("Authorization"), "").Replace("Bearer ", "")
            SyncLock PagoPaSsoStub.TokenValidi
                If Not PagoPaSsoStub.TokenValidi.Contains(token) Then
                    Reply(ctx, "{""message"":""Unauthorized""}", "application/json", 401)
                    Return
                End If
            End SyncLock
            path = path.Replace("pagamenti/sh/v1/cassetto/", "")
            If path = "inserimentospontaneosync" Then
                Dim req = JObject.Parse(Body(ctx))
                If req("listaItem") Is Nothing OrElse Not req("listaItem").Any Then Reply(ctx, Esito("KO", "listaItem obbligatoria")) : Return
                prossimo += 1
                Dim carrello = prossimo
                For Each item As JObject In req("listaItem")
                    If String.IsNullOrEmpty(If(item("codiceTipoPraticaMctc"), "").ToString) Then Reply(ctx, Esito("KO", "codiceTipoPraticaMctc obbligatorio")) : Return
                    richieste.Add(NuovaRichiesta(carrello, item, TryCast(req("pagatore"), JObject)))
                Next
                Reply(ctx, Esito("OK", "Operazione eseguita", New JProperty("idCarrello", carrello)))
            ElseIf path = "inserimentospontaneosync/contoterzi" Then
                Dim req = JObject.Parse(Body(ctx))
                Dim tit = TryCast(req("titolareCassetto"), JObject)
                If req("item") Is Nothing OrElse tit Is Nothing OrElse String.IsNullOrEmpty(If(tit("codiceFiscale"), "").ToString) Then Reply(ctx, Esito("KO", "item e titolareCassetto obbligatori")) : Return
                Dim r = NuovaRichiesta(0, req("item"), tit)
                richieste.Add(r)
                Reply(ctx, Esito("OK", "Operazione eseguita", New JProperty("idRichiesta", r("idRichiesta")), New JProperty("file", Avviso(r))))
            ElseIf path = "ricerca/richiestaPagamento" Then
                Dim trovate = richieste.Where(Function(r) (q("idCarrello") IsNot Nothing AndAlso r("idCarrello").ToString = q("idCarrello")) OrElse
                                                          (q("idRichiesta") IsNot Nothing AndAlso r("idRichiesta").ToString = q("idRichiesta"))).ToList
                If trovate.Count = 0 Then Reply(ctx, Esito("KO", "Nessuna richiesta trovata")) : Return
                Reply(ctx, Esito("OK", "Operazione eseguita", New JProperty("risultato", New JArray(trovate))))
            ElseIf path.StartsWith("cancellarichiesta/") Then
                Dim r = Trova(path.Substring(18))
                If r Is Nothing Then Reply(ctx, Esito("KO", "Richiesta non trovata")) : Return
                If r("statoRichiesta").ToString = "PAGATA" Then Reply(ctx, Esito("KO", "Richiesta pagata, non cancellabile")) : Return
                r("statoRichiesta") = "CANCELLATA"
                For Each iuv As JObject In r("listaIuv")
                    iuv("statoIuv") = "ANNULLATO"
                Next
                Reply(ctx, Esito("OK", "Richiesta cancellata"))
            ElseIf path = "saldo" Then
                Dim n = richieste.Where(Function(r) r("codiceTipoPraticaMctc").ToString = q("codiceTipoPraticaMctc") AndAlso r("codiceTipoTariffario").ToString = q("codiceTipoTariffario") AndAlso
                                                    r("statoRichiesta").ToString = "PAGATA" AndAlso r("flagAbbinamentoAutomatico").ToString = "N").Count
                Reply(ctx, Esito("OK", "Operazione eseguita", New JProperty("risultato", n)))
            Else
                Dim r = Trova(path)
                If r Is Nothing Then Reply(ctx, Esito("KO", "Richiesta non trovata")) : Return
                Reply(ctx, Esito("OK", "Operazione eseguita", New JProperty("file", Avviso(r))))
            End If
        End SyncLock
    End Sub

    Private Function Trova(id As String) As JObject
        Return richieste.FirstOrDefault(Function(r) r("idRichiesta").ToString = id)
    End Function

    ''' <summary>The payment notice of a request as a one-page PDF (base64), plain text lines.</summary>
    Private Shared Function Avviso(r As JObject) As String
        Dim iuv = r("listaIuv")(0)
        Dim importo = Decimal.Parse(iuv("importo").ToString, Globalization.CultureInfo.InvariantCulture)
        Dim righe = {"AVVISO DI PAGAMENTO pagoPA", "Destinatario " & r("pagatore").ToString, "Euro " & importo.ToString("#,##0.00", New Globalization.CultureInfo("it-IT")),
                     "Causale " & r("causale").ToString, "Codici per il pagamento abilitati", "Cod: " & iuv("auxDigit").ToString & iuv("codiceIUV").ToString & " " & iuv("codiceEnteCreditore").ToString}
        Dim testo As New StringBuilder("BT /F1 11 Tf 50 780 Td 14 TL")
        For Each riga In righe
            testo.Append(" (" & riga.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
        Next
        testo.Append(" ET")
        Dim oggetti = {"<< /Type /Catalog /Pages 2 0 R >>", "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                       "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 5 0 R >> >> /Contents 4 0 R >>",
                       "<< /Length " & testo.Length & " >>" & vbLf & "stream" & vbLf & testo.ToString & vbLf & "endstream",
                       "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"}
        Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
        Dim posizioni As New List(Of Integer)
        For i = 0 To oggetti.Length - 1
            posizioni.Add(pdf.Length)
            pdf.Append((i + 1) & " 0 obj" & vbLf & oggetti(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref = pdf.Length
        pdf.Append("xref" & vbLf & "0 " & (oggetti.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each p In posizioni
            pdf.Append(p.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        pdf.Append("trailer" & vbLf & "<< /Size " & (oggetti.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        Return Convert.ToBase64String(Encoding.ASCII.GetBytes(pdf.ToString))
    End Function
End Class
