' Replaces the short status codes in the eleStatoPratica column of the eleIscritti grid with
' readable Italian descriptions when the grid displays them. Which code table applies depends on
' ListTipi.SelectedIndex. Index 0 has its own set, indices 1 and 2 share a two-letter set, and
' index 3 uses single-letter codes. Unlisted codes, non-string values and any other index are
' shown unchanged.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs each time the grid formats a cell for display. Only e.Value is replaced, so the
    ''' cell's stored value keeps the raw code.
    ''' </summary>
    Private Sub eleIscritti_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles eleIscritti.CellFormatting
        If eleIscritti.Columns(e.ColumnIndex).Name.Equals("eleStatoPratica") Then
            ' TryCast gives Nothing for non-string values such as DBNull, so empty database fields
            ' skip all translation.
            Dim stato As String = TryCast(e.Value, String)
            If stato IsNot Nothing Then

                ' The three blocks test different indices, so at most one applies. The same code
                ' can read differently: "AN" shows as "ANNULLATO AG - AU CON CREDITO" at index 0
                ' but "ANNULLATO_AG-AU_CON_CREDITO" at index 1.
                If ListTipi.SelectedIndex = 0 Then
                    '        – DI	(Da Inviare (ricevuta come stato appena inserita))
                    'o	– PF	Prima Fase Rinnovo Completata (ricevuta come stato dopo un primo invio 
                    'nel caso di rinnovo)       
                    'AT –Attivo (utile per visualizzare permessi da rinnovare)
                    'AN	Annullato AG-AU con Credito
                    'NR Non rinnovabile
                    'RP    Richiesto Pagamento da Ripetere
                    Select Case stato
                        Case "DI"
                            e.Value = "RICHIESTA DA INVIARE"
                        Case "PF"
                            e.Value = "PRIMA FASE RINNOVO COMPLETATA"
                        Case "AT"
                            e.Value = "ATTIVO"
                        Case "AN"
                            e.Value = "ANNULLATO AG - AU CON CREDITO"
                        Case "NR"
                            e.Value = "NON RINNOVABILE"
                        Case "RP"
                            e.Value = "PAGAMENTO DA RIPETERE"
                    End Select
                End If

                ' Or evaluates both comparisons, which is harmless here because neither has side
                ' effects.
                If ListTipi.SelectedIndex = 1 Or ListTipi.SelectedIndex = 2 Then
                    Select Case stato
                        Case "AP"
                            e.Value = "APPROVATA"
                        Case "IN"
                            e.Value = "INSERITA"
                        Case "RF"
                            e.Value = "RIFIUTATA"
                        Case "RI"
                            e.Value = "RILASCIATA"
                        Case "BR"
                            e.Value = "BLOCCATA DA RICHIESTA"
                        Case "BU"
                            e.Value = "BLOCCATA DA UP"
                        Case "CA"
                            e.Value = "CANCELLATA"
                        Case "PR"
                            e.Value = "PAGATA NON PRENOTABILE"
                        Case "DP"
                            e.Value = "DA PAGARE"
                        Case "AN"
                            e.Value = "ANNULLATO_AG-AU_CON_CREDITO"
                        Case "RP"
                            e.Value = "PAGAMENTO DA RIPETERE"
                        Case "BI"
                            e.Value = "BLOCCATA IRREVERSIBILE"
                        Case "RV"
                            e.Value = "RIVEDERE"
                    End Select
                End If

                ' Select Case compares whole strings, so a two-letter code such as "AP" does not
                ' match "A" and is shown as "AP" under index 3.
                If ListTipi.SelectedIndex = 3 Then
                    Select Case stato
                        Case "A"
                            e.Value = "APPROVATA"
                        Case "I"
                            e.Value = "INSERITA"
                        Case "R"
                            e.Value = "RIFIUTATA"
                        Case "Q"
                            e.Value = "RILASCIATA"
                        Case "B"
                            e.Value = "BLOCCATA DA RICHIESTA"
                        Case "U"
                            e.Value = "BLOCCATA DA UP"
                        Case "C"
                            e.Value = "CANCELLATA"
                        Case "N"
                            ' At index 3, "N" reads "NON PERFEZIONABILE", while at indices 1 and 2
                            ' the similar code "PR" reads "NON PRENOTABILE".
                            e.Value = "PAGATA NON PERFEZIONABILE"
                        Case "P"
                            e.Value = "DA PAGARE"
                        Case "E"
                            e.Value = "ANNULLATO AG-AU CON CREDITO"
                        Case "F"
                            e.Value = "ANNULLATO DA UP CON CREDITO"
                        Case "S"
                            e.Value = "PAGAMENTO DA RIPETERE"
                        Case "L"
                            e.Value = "BLOCCATA IRREVERSIBILE"
                        Case "D"
                            ' At index 3, "D" gives "DA RIVEDERE", while "RV" at indices 1 and 2
                            ' gives "RIVEDERE".
                            e.Value = "DA RIVEDERE"
                    End Select
                End If

            End If
        End If
    End Sub

    Private Sub scarta_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

End Class
