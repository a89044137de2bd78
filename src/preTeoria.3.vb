Partial Public Class preTeoria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expiry of the foglio rosa issued on the given exam date: it lasts twelve months.
    ''' </summary>
    Private Function calcscadFR(ByVal dataFR As Date) As Date
        Return DateAdd(DateInterval.Month, 12, dataFR)
    End Function

    ''' <summary>
    ''' Writes the weekday of the exam date beside it; an empty or wrong date clears it.
    ''' </summary>
    Private Sub dEsame_LostFocus(sender As Object, e As EventArgs) Handles dEsame.Validated
        If IsDate(dEsame.MyDate.Text) Then
            lDay.Text = "(" & UCase(CDate(dEsame.MyDate.Text).ToString("dddd")) & ")"
        Else
            lDay.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' "File Teorie MCTC CT": the export runs in Timer1_Tick, started here.
    ''' </summary>
    Private Sub BtnSiracusa_Click(sender As Object, e As EventArgs) Handles BtnSiracusa.Click
        Cursor = Cursors.WaitCursor
        Timer1.Start()
    End Sub

End Class
