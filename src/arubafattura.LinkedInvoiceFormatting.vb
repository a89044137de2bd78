' Formats the linked-invoices grid for display only, changing the shown text while the cell values
' keep their raw data. Status letters and document-type codes are turned into Italian labels.
' Hyphens are stripped from the elenfb column when that row's elebis cell is empty.
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json

Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

#Region "Methods"
    ''' <summary>
    ''' Runs for each cell as it is painted, so every check reads the current column name and row
    ''' index.
    ''' </summary>
    Private Sub fattCollegate_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles fattCollegate.CellFormatting

        If fattCollegate.Columns(e.ColumnIndex).Name.Equals("eleStato") Then
            ' TryCast gives Nothing for values that are not strings, such as DBNull, so those
            ' cells keep their default text.
            Dim str As String = TryCast(e.Value, String)
            If str IsNot Nothing Then
                ' Only exact matches are relabelled, so "y" or "Y " shows unchanged.
                Select Case str
                    Case "Y"
                        e.Value = "RIFIUTATA"
                    Case "T"
                        e.Value = "DECORRENZA TERMINI"
                    Case "X"
                        e.Value = "ACCETTATA"
                    Case "D"
                        e.Value = "IN DISPONIBILITA'"
                    Case "E"
                        e.Value = "PRESA IN CARICO"
                    Case "C"
                        e.Value = "CONSEGNATA"
                    Case "N"
                        e.Value = "NON INVIATA"
                    Case "S"
                        e.Value = "SCARTATA"
                    Case "I"
                        e.Value = "INVIATA"
                    Case "Z"
                        e.Value = "ERRORE ELABORAZIONE"
                    Case "R"
                        e.Value = "RECAPITO IMPOSSIBILE"
                End Select
            End If
        End If

        If fattCollegate.Columns(e.ColumnIndex).Name.Equals("eletipodoc") Then
            Dim str2 As String = TryCast(e.Value, String)
            If str2 IsNot Nothing Then
                ' Any code other than these five shows as stored.
                Select Case str2
                    Case "TD01"
                        e.Value = "FATTURA"
                    Case "TD02"
                        e.Value = "FATT. ACCONTO"
                    Case "FS01"
                        e.Value = "FATT. SALDO"
                    Case "TD04"
                        e.Value = "NOTA CREDITO"
                    Case "TD05"
                        e.Value = "NOTA DEBITO"
                End Select
            End If
        End If

        If fattCollegate.Columns(e.ColumnIndex).Name.Equals("elenfb") Then
            Dim str3 As String = TryCast(e.Value, String)
            If str3 IsNot Nothing Then
                ' Hyphens go only when elebis is Nothing or blank after trimming; DBNull also
                ' counts because its text is empty. For example, "12-A" shows as "12A" unless
                ' elebis holds text.
                If IsNothing(fattCollegate.Item("elebis", e.RowIndex).Value) Then
                    e.Value = str3.Replace("-", "")
                Else
                    If fattCollegate.Item("elebis", e.RowIndex).Value.ToString().Trim() = "" Then e.Value = str3.Replace("-", "")
                End If
            End If
        End If


    End Sub

#End Region

End Class
