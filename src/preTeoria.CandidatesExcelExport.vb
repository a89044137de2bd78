' On a timer tick, copies a template workbook to a temporary .xlsx and uses Excel interop to write
' one row per candidate grid row into its Sheet1. It then asks the user where to save and saves
' the sheet there. Every branch, whether saved, cancelled or failed, resets the cursor and stops
' the timer, so one start gives one export. The Finally block closes the workbook and quits Excel,
' and releaseObject then frees the COM references.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO

Partial Public Class preTeoria
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim nomeLocaleTemp As String = modulo.CreateTemporaryFile("gec")
        ' Cuts the last four characters of the temporary name and appends .xlsx, so a name ending
        ' in .tmp ends in .xlsx instead.
        nomeLocaleTemp = Mid(nomeLocaleTemp, 1, nomeLocaleTemp.Length - 4)
        nomeLocaleTemp += ".xlsx"

        ' copy file
        System.IO.File.Copy(modulo.posizione2 + "\base.xlsx", nomeLocaleTemp)
        Dim excelapp As Excel.Application = Nothing
        Dim myWB As Excel.Workbook = Nothing
        Dim myWS As Excel.Worksheet = Nothing
        Try
            excelapp = New Excel.Application
            myWB = excelapp.Workbooks.Open(nomeLocaleTemp)
            myWS = myWB.Sheets("Sheet1")

            Dim aus As String = ""
            ' Grid row i goes to worksheet row i + 1 because Excel rows start at 1.
            For i As Integer = 0 To eleCandidati.Rows.Count - 1
                myWS.Cells(i + 1, 1) = eleCandidati.Item("elecodcand", i).Value.ToString
                ' A surname longer than four characters keeps only its first four, so Rossini
                ' becomes Ross.
                If eleCandidati.Item("elecognome", i).Value.ToString.Length > 4 Then
                    myWS.Cells(i + 1, 2) = eleCandidati.Item("elecognome", i).Value.ToString.Substring(0, 4)
                Else
                    myWS.Cells(i + 1, 2) = eleCandidati.Item("elecognome", i).Value.ToString
                End If
                myWS.Cells(i + 1, 3) = eleCandidati.Item("elelingua", i).Value.ToString.ToLower
                aus = ""
                aus = eleCandidati.Item("eleaudio", i).Value.ToString.ToLower
                ' Only the value "no" is shortened to "n". Any other lowercased audio value is
                ' written unchanged.
                If aus = "no" Then
                    aus = "n"
                End If
                myWS.Cells(i + 1, 4) = aus
            Next
            Dim salva As New SaveFileDialog
            salva.Filter = "XLSX Files (*.xlsx)|*.xlsx"
            salva.FilterIndex = 4
            salva.Title = "Salva File Teorie MCTC CT"
            ' CDate throws if the date text is not a valid date, which leads to the Catch block
            ' and its message.
            salva.FileName = "Salva_File_" + Format(CDate(dEsame.MyDate.Text), "dd_MM_yyyy") + ".xlsx"
            If salva.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim path As String = salva.FileName
                Try
                    File.OpenWrite(path).Close()
                Catch ex As Exception
                End Try

                ' Deleting an existing file first keeps Excel's SaveAs from stopping on an
                ' overwrite prompt.
                If File.Exists(path) Then
                    File.Delete(path)
                End If
                myWS.SaveAs(path)

                Cursor = DefaultCursor
                Timer1.Stop()
            Else
                Cursor = DefaultCursor
                Timer1.Stop()
            End If
        Catch ex As Exception
            Cursor = DefaultCursor
            Timer1.Stop()
            MsgBox("Errore durante l'elaborazione :" + vbLf + ex.Message)
        Finally
            ' Saved, cancelled or failed, the workbook is closed and Excel quits, or its hidden
            ' process stays behind.
            If myWB IsNot Nothing Then myWB.Close(False)
            If excelapp IsNot Nothing Then excelapp.Quit()
            releaseObject(excelapp)
            releaseObject(myWB)
            releaseObject(myWS)
        End Try
    End Sub

    ''' <summary>
    ''' Any release failure is ignored, and GC.Collect runs either way.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
