Partial Public Class conteggi
    Inherits System.Windows.Forms.Form

    ''' <summary>Numbers the rows the detail grid of duplicates, CQC, courses and points shows (column ordine).</summary>
    Private Sub contaebasta()
        For i As Integer = 0 To eleiscrittiDup.Rows.Count - 1
            If Not eleiscrittiDup.Rows(i).IsNewRow Then eleiscrittiDup.Rows(i).Cells("ncoldup").Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Numbers the rows of the enrolment detail grid and marks in yellow the enrolments counted
    ''' with additional exam statini (protoaggiuntivi not empty).
    ''' </summary>
    Private Sub contaconta()
        For i As Integer = 0 To eleIscritti.Rows.Count - 1
            Dim riga As DataGridViewRow = eleIscritti.Rows(i)
            If riga.IsNewRow Then Continue For
            riga.Cells("ncol").Value = i + 1
            If Convert.ToString(riga.Cells("protoaggiuntivi").Value).Trim <> "" Then riga.DefaultCellStyle.BackColor = Color.Yellow
        Next
    End Sub

End Class
