' Stand-in for the fatturapertutti e-invoicing service that newfatturaz.aggiornaFxT reaches
' through JsonPost and My.Settings.urlfatturapertutti: POST listadocumenti/<account>/<partner>
' with {ciclo, esercizio, tipo, numero} answers the matching documents ({documenti: [{stato,
' dataInvio, dataConsegna, nomeFile, note}]}); a key left out of the request matches every document
' (newfatturaz's received invoices ask for cycle "A" and a year only). Documents are known once a
' test sends them with the stub-only POST /fatturapertutti/_stub/documenti (JSON {account, ciclo,
' esercizio, tipo, numero, stato, ...}).
Imports Newtonsoft.Json.Linq

Public Class FatturaPerTuttiStub
    Implements IStubHandler

    Private ReadOnly documenti As New List(Of JObject)

    Public ReadOnly Property Prefix As String Implements IStubHandler.Prefix
        Get
            Return "/fatturapertutti/"
        End Get
    End Property

    Public Sub Handle(ctx As HttpListenerContext) Implements IStubHandler.Handle
        Dim path = ctx.Request.Url.AbsolutePath.Substring(Prefix.Length)
        Dim req = JObject.Parse(Body(ctx))
        SyncLock documenti
            If path = "_stub/documenti" Then
                documenti.Add(req)
                Reply(ctx, "{""ok"":true}")
            ElseIf path.StartsWith("listadocumenti/") Then
                Dim account = path.Split("/"c)(1)
                Dim trovati = documenti.Where(Function(d) d("account").ToString = account AndAlso {"ciclo", "esercizio", "tipo", "numero"}.All(Function(k) req(k) Is Nothing OrElse If(d(k), "").ToString = req(k).ToString))
                Reply(ctx, New JObject(New JProperty("documenti", New JArray(trovati.Select(Function(d) New JObject(d.Properties.Where(Function(p) p.Name <> "account")))))).ToString)
            Else
                Reply(ctx, "{""error"":""not found""}", "application/json", 404)
            End If
        End SyncLock
    End Sub
End Class
