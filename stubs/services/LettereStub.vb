' Stand-in for the postal service that prints and mails the reminder letters of creascadenze
' (BtnInvia, btnDett), reached through My.Settings.urllettere with the school's account of the
' service (HTTP Basic: its user and the MD5 of its password, 32 hex digits). It answers in the XML of
' the program's flusso and lotto classes:
'   POST /lettere/flusso           JSON {receivers: [creascadenze.receivers], documents: {import_key: PDF in base64}}
'                                  → <flusso>: esito OK, the flow's number, sending time and state, and one
'                                    <lotto> per receiver: accepted with its shipment number, or refused with the reason
'   GET  /lettere/flusso/<nflusso> → that flow, to the account that sent it
' A letter is refused without surname, street, house number, city or province, with a postcode that
' is not 5 digits, or without a readable PDF of at least one page. A flow with no letter accepted is
' refused (esito KO) and not kept, as is any call of an account without a user or an MD5 password.
' Flows are kept in memory.
Imports Newtonsoft.Json.Linq
Imports System.Xml.Linq

Public Class LettereStub
    Implements IStubHandler

    Private Shared ReadOnly flussi As New Dictionary(Of String, Tuple(Of String, XElement))   ' nflusso → (user, flow)
    ' Numbers of flows and shipments, from the seconds since 2020 at start, so they stay new after a restart.
    Private Shared numero As Long = (Date.Now - New Date(2020, 1, 1)).Ticks \ TimeSpan.TicksPerSecond

    Public ReadOnly Property Prefix As String = "/lettere/" Implements IStubHandler.Prefix

    Private Shared Function Ko(messaggio As String) As String
        Return New XElement("flusso", New XElement("esito", "KO"), New XElement("messaggio", messaggio)).ToString
    End Function

    ''' <summary>The user of the Basic authorization, or Nothing when it is missing or its password is not an MD5.</summary>
    Private Shared Function Utente(ctx As HttpListenerContext) As String
        Dim a = If(ctx.Request.Headers("Authorization"), "")
        If Not a.StartsWith("Basic ") Then Return Nothing
        Dim parti = Encoding.UTF8.GetString(Convert.FromBase64String(a.Substring(6))).Split(":"c)
        If parti.Length <> 2 OrElse parti(0).Trim = "" OrElse Not Text.RegularExpressions.Regex.IsMatch(parti(1), "^[0-9A-F]{32}$") Then Return Nothing
        Return parti(0)
    End Function

    ''' <summary>Pages of the PDF in base64, 0 when it is missing or not a readable PDF.</summary>
    Private Shared Function Pagine(base64 As String) As Integer
        Try
            Using s As New MemoryStream(Convert.FromBase64String(base64))
                Return PdfSharp.Pdf.IO.PdfReader.Open(s, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).PageCount
            End Using
        Catch
            Return 0
        End Try
    End Function

    Private Shared Function Lotto(d As JObject, documento As String) As XElement
        Dim v = Function(k As String) If(d(k), "").ToString.Trim
        Dim manca = {"receiver_surname", "receiver_address1", "receiver_housenumber", "receiver_city", "receiver_province"}.FirstOrDefault(Function(k) v(k) = "")
        Dim motivo = If(manca IsNot Nothing, "Manca il campo " & manca & ".", If(Not Text.RegularExpressions.Regex.IsMatch(v("receiver_zipcode"), "^\d{5}$"), "CAP non valido.",
            If(Pagine(documento) = 0, "Documento PDF mancante o illeggibile.", "")))
        Dim l As New XElement("lotto", New XElement("nlotto", ""), New XElement("import_key", v("import_key")),
            New XElement("nominativo", (v("receiver_surname") & " " & v("receiver_name")).Trim),
            New XElement("indirizzo", (v("receiver_dug") & " " & v("receiver_address1") & " " & v("receiver_housenumber")).Trim & " - " & v("receiver_zipcode") & " " & v("receiver_city") & " (" & v("receiver_province") & ")"),
            New XElement("stato", If(motivo = "", "ACCETTATO", "SCARTATO")), New XElement("messaggio", motivo))
        If motivo = "" Then
            numero += 1
            l.Element("nlotto").Value = "L" & numero
        End If
        Return l
    End Function

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        Dim user = Utente(ctx)
        If user Is Nothing Then Reply(ctx, Ko("Credenziali del servizio non valide."), "application/xml") : Return
        SyncLock flussi
            If ctx.Request.HttpMethod = "GET" AndAlso path.StartsWith("flusso/") Then
                Dim n = Uri.UnescapeDataString(path.Substring(7))
                If Not flussi.ContainsKey(n) OrElse flussi(n).Item1 <> user Then Reply(ctx, Ko("Flusso " & n & " non trovato."), "application/xml") : Return
                Reply(ctx, flussi(n).Item2.ToString, "application/xml")
                Return
            End If
            If ctx.Request.HttpMethod <> "POST" OrElse path <> "flusso" Then Reply(ctx, Ko("Servizio sconosciuto."), "application/xml", 404) : Return
            Dim req = JObject.Parse(Body(ctx))
            Dim documenti = If(TryCast(req("documents"), JObject), New JObject)
            Dim lotti = If(TryCast(req("receivers"), JArray), New JArray).Cast(Of JObject).Select(Function(d) Lotto(d, If(documenti(If(d("import_key"), "").ToString), "").ToString)).ToList
            If Not lotti.Any(Function(l) l.Element("nlotto").Value <> "") Then
                Reply(ctx, New XElement("flusso", New XElement("esito", "KO"), New XElement("messaggio", "Nessuna lettera accettata: il flusso è rifiutato."), lotti).ToString, "application/xml")
                Return
            End If
            numero += 1
            Dim nflusso = "F" & numero
            Dim fl As New XElement("flusso", New XElement("esito", "OK"), New XElement("messaggio", ""), New XElement("nflusso", nflusso),
                New XElement("datainvio", Date.Now.ToString("yyyy-MM-ddTHH:mm:ss")), New XElement("stato", "ACCETTATO"), lotti)
            flussi(nflusso) = Tuple.Create(user, fl)
            Reply(ctx, fl.ToString, "application/xml")
        End SyncLock
    End Sub
End Class
