' Defines the JSON data shapes exchanged with the tax agency, as classes nested inside Esiti and
' serialized through Newtonsoft.Json. Each outer shape holds a list of inner ones: Esito holds
' Errore, Documento holds ElementoContabile, Documresult holds DocumDett, and DocumDettaglio holds
' DettagliDocum. Decimal properties tagged with StringDecimalConverter are written as quoted
' invariant-culture strings with eight decimals. On reading they fall back to Newtonsoft's default
' decimal handling, because the converter declares that it cannot read.
Imports System
Imports System.Collections.Generic
Imports Newtonsoft.Json


''' <summary>
''' Esiti has no members of its own, so callers refer to the nested types as Esiti.Documento,
''' Esiti.Esito and so on.
''' </summary>
Public Class Esiti

    Public Class Esito
        Public Property esito As Boolean
        Public Property idtrx As String
        Public Property progressivo As String
        ''' <summary>
        ''' There is no initializer, so errori stays Nothing whenever the JSON omits it.
        ''' </summary>
        Public Property errori As List(Of Errore)
    End Class

    Public Class Errore
        Public Property codice As String
        Public Property descrizione As String
    End Class

    ''' <summary>
    ''' The sale document sent to the tax agency (tipoOperazione "V"), or the void ("A") of the one
    ''' whose progressive number is progressivoCollegato; pagamento is "PC" cash or "PE" electronic.
    ''' The agency answers with an Esito.
    ''' </summary>
    Public Class Documento
        Public Property tipoOperazione As String
        Public Property progressivoCollegato As String
        Public Property pagamento As String
        ''' <summary>
        ''' The converter writes this amount as a string, so 12.2 goes out as "12.20000000".
        ''' </summary>
        <JsonConverter(GetType(StringDecimalConverter))> Public Property ammontareComplessivo As Decimal
        ''' <summary>
        ''' The list is created with New, so callers can Add lines at once, and a document with no
        ''' lines serializes as an empty array rather than null.
        ''' </summary>
        Public Property elementiContabili As New List(Of ElementoContabile)
    End Class

    ''' <summary>One line of a Documento: aliquotaIVA is the rate ("22") or the nature ("N4").</summary>
    Public Class ElementoContabile
        <JsonConverter(GetType(StringDecimalConverter))> Public Property quantita As Decimal
        Public Property descrizioneProdotto As String
        <JsonConverter(GetType(StringDecimalConverter))> Public Property prezzoUnitario As Decimal
        Public Property aliquotaIVA As String
        <JsonConverter(GetType(StringDecimalConverter))> Public Property totale As Decimal
    End Class

    Public Class DocumDett
        Public Property idtrx As String
        Public Property numeroProgressivo As String
        Public Property data As String
        Public Property tipoOperazione As String
        ''' <summary>
        ''' There is no converter on this amount, so it follows the default number handling, unlike
        ''' ammontareComplessivo on Documento.
        ''' </summary>
        Public Property ammontareComplessivo As Decimal
        Public Property annulli As String
    End Class

    Public Class Documresult
        ''' <summary>
        ''' totalCount is taken as received and is not checked against the length of
        ''' elencoRisultati.
        ''' </summary>
        Public Property totalCount As Integer
        Public Property elencoRisultati As List(Of DocumDett)
    End Class

    Public Class DocumDettaglio
        Public Property piva As String
        Public Property il As String
        Public Property listaAliquota As List(Of DettagliDocum)
        <JsonConverter(GetType(StringDecimalConverter))> Public Property nonRiscossoCessione As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property nonRiscossoPrestazione As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property nonRiscossoFattura As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property nonRiscossoOmaggio As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property sconto As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property pagatoContanti As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property pagatoElettronico As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property scontoAPagare As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property ammontareTicket As Decimal
        ''' <summary>
        ''' This value and numeroDocCommerciali are counts held as Decimal, so they get the same
        ''' eight-decimal string form, with 3 written as "3.00000000".
        ''' </summary>
        <JsonConverter(GetType(StringDecimalConverter))> Public Property numeroTicket As Decimal
        <JsonConverter(GetType(StringDecimalConverter))> Public Property numeroDocCommerciali As Decimal
        Public Property disclaimer As Boolean
        Public Property disabilitato As Boolean
        Public Property profiloDownload As Boolean
    End Class

    Public Class DettagliDocum
        <JsonConverter(GetType(StringDecimalConverter))>
        Public Property aliquotaIva As Decimal
        <JsonConverter(GetType(StringDecimalConverter))>
        Public Property imponibile As Decimal
        <JsonConverter(GetType(StringDecimalConverter))>
        Public Property imposta As Decimal
        <JsonConverter(GetType(StringDecimalConverter))>
        Public Property resi As Decimal
        <JsonConverter(GetType(StringDecimalConverter))>
        Public Property annulli As Decimal
        Public Property natura As String
    End Class

    Public Class StringDecimalConverter : Inherits JsonConverter
        ''' <summary>
        ''' Returning False makes Newtonsoft skip this converter when deserializing, so ReadJson is
        ''' never reached through the serializer.
        ''' </summary>
        Public Overrides ReadOnly Property CanRead As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Function CanConvert(objectType As Type) As Boolean
            ' Decimal? also matches, so nullable decimal properties are written the same way.
            Return objectType Is GetType(Decimal) OrElse objectType Is GetType(Decimal?)
        End Function

        Public Overrides Function ReadJson(reader As JsonReader, objectType As Type, existingValue As Object, serializer As JsonSerializer) As Object
            Throw New NotImplementedException()
        End Function

        Public Overrides Sub WriteJson(writer As JsonWriter, value As Object, serializer As JsonSerializer)
            ' For 1234.5, "N8" gives "1,234.50000000" in the invariant culture, and removing the
            ' group separator leaves "1234.50000000". WriteValue of a String emits it quoted, and
            ' digits past the eighth decimal are rounded away.
            writer.WriteValue(String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:N8}", value).Replace(",", ""))
        End Sub
    End Class
End Class
