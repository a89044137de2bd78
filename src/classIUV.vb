''' <summary>
''' JSON request models of the pagoPA payment API (inserimentospontaneosync and its conto-terzi
''' variant). Property names are the JSON field names.
''' </summary>
Public Class classIUV

    ''' <summary>
    ''' One entry of Root.listaItem. Every field is a String, counts and flags included, so callers
    ''' must format numbers and dates themselves before serialization.
    ''' </summary>
    Public Class ListaItem
        Public Property causalePagamento As String
        Public Property codiceTipoPraticaMctc As String
        Public Property flagAggregato As String
        Public Property codiceTipoTariffario As String
        Public Property flagCumulativo As String
        Public Property flagEsenzione As String
        Public Property flagUrgenza As String
        Public Property numeroPratiche As String
        Public Property flagAbbinamentoAutomatico As String
    End Class

    ''' <summary>
    ''' Payer of Root. It has the same fields as PagatoreTerzi plus flagPagatoreOpEsterno.
    ''' </summary>
    Public Class Pagatore
        Public Property cognome As String
        Public Property nome As String
        Public Property flagSesso As String
        Public Property dataNascita As String
        Public Property codiceComuneNascita As String
        Public Property codiceProvinciaNascita As String
        Public Property codiceStatoNascita As String
        Public Property localitaEsteraNascita As String
        Public Property codiceFiscale As String
        Public Property tipoPagatore As String
        Public Property flagPagatoreOpEsterno As String
    End Class

    ''' <summary>
    ''' Top-level object of the standard request, where several items share one payer.
    ''' </summary>
    Public Class Root
        Public Property listaItem As List(Of ListaItem)
        Public Property pagatore As Pagatore
    End Class

    ''' <summary>
    ''' Item of the conto-terzi request. It is ListaItem without flagAggregato and
    ''' flagAbbinamentoAutomatico, and as a separate type it can't be used where a ListaItem is
    ''' expected.
    ''' </summary>
    Public Class ListaItemTerzi
        Public Property causalePagamento As String
        Public Property codiceTipoPraticaMctc As String
        Public Property codiceTipoTariffario As String
        Public Property flagCumulativo As String
        Public Property flagEsenzione As String
        Public Property flagUrgenza As String
        Public Property numeroPratiche As String
    End Class

    Public Class PagatoreTerzi
        Public Property cognome As String
        Public Property nome As String
        Public Property flagSesso As String
        Public Property dataNascita As String
        Public Property codiceComuneNascita As String
        Public Property codiceProvinciaNascita As String
        Public Property codiceStatoNascita As String
        Public Property localitaEsteraNascita As String
        Public Property codiceFiscale As String
        Public Property tipoPagatore As String
    End Class

    ''' <summary>
    ''' Top-level conto-terzi object. It holds a single item instead of a list, and the payer sits
    ''' under titolareCassetto rather than pagatore.
    ''' </summary>
    Public Class RootTerzi
        Public Property item As ListaItemTerzi
        Public Property titolareCassetto As PagatoreTerzi
    End Class

End Class
