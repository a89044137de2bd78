' Stand-in for the Excel interop (Microsoft.Office.Interop.Excel, early-bound Excel.Application)
' that preTeoria.CandidatesExcelExport.vb uses to fill the exam office's spreadsheet. Excel is not to be had here:
' the workbook is opened, filled and saved as a real .xlsx file through EPPlus.
' Only the members the code calls: Application.Workbooks.Open, Application.Quit, Workbook.Sheets(name),
' Workbook.Close, Worksheet.Cells(row, col) = value and Worksheet.SaveAs(path).
Imports System.IO
Imports OfficeOpenXml

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        ''' <summary>No Excel process runs here, so nothing is left to end.</summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(fileName As String) As Workbook
            Return New Workbook(New ExcelPackage(New FileInfo(fileName)))
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Pacchetto As ExcelPackage
        Friend Sub New(p As ExcelPackage)
            Pacchetto = p
        End Sub
        ''' <summary>Sheets("name"): the sheet of that name, made if the file has none.</summary>
        Public ReadOnly Property Sheets(nome As String) As Worksheet
            Get
                Dim ws = Pacchetto.Workbook.Worksheets(nome)
                If ws Is Nothing Then ws = Pacchetto.Workbook.Worksheets.Add(nome)
                Return New Worksheet(Me, ws)
            End Get
        End Property
        ''' <summary>Closes the workbook without saving it again.</summary>
        Public Sub Close(Optional saveChanges As Object = Nothing)
            Pacchetto.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly libro As Workbook
        Private ReadOnly foglio As ExcelWorksheet
        Friend Sub New(wb As Workbook, ws As ExcelWorksheet)
            libro = wb
            foglio = ws
        End Sub
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(foglio)
            End Get
        End Property
        ''' <summary>Saves the whole workbook to the given path.</summary>
        Public Sub SaveAs(fileName As String)
            libro.Pacchetto.SaveAs(New FileInfo(fileName))
        End Sub
    End Class

    Public Class Range
        Private ReadOnly foglio As ExcelWorksheet
        Friend Sub New(ws As ExcelWorksheet)
            foglio = ws
        End Sub
        Default Public Property Item(riga As Integer, colonna As Integer) As Object
            Get
                Return foglio.Cells(riga, colonna).Value
            End Get
            Set(value As Object)
                foglio.Cells(riga, colonna).Value = value
            End Set
        End Property
    End Class

End Namespace
