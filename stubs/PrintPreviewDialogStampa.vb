' Stand-in for the print button of the PrintPreviewDialog's toolbar: Mono's dialog shows the pages,
' but its print button does nothing (its handler only writes "do print here"), so a form that prints
' only through its preview (PRESENZECORSI, NAVIGATOREnew, satispay) declares its preview with this
' type. The button prints the document shown, as Windows' does: no dialog, straight to the document's
' printer, through a StandardPrintController (Mono's preview leaves its own controller on the document).
Imports System.Drawing.Printing

Public Class PrintPreviewDialogStampa
    Inherits PrintPreviewDialog

    Public Sub New()
        For Each barra In Controls.OfType(Of ToolBar)()
            AddHandler barra.ButtonClick, AddressOf pulsante
        Next
    End Sub

    ' Mono's print button is the one whose Tag is 0.
    Private Sub pulsante(sender As Object, e As ToolBarButtonClickEventArgs)
        If Not Equals(e.Button.Tag, 0) OrElse Document Is Nothing Then Exit Sub
        Document.PrintController = New StandardPrintController
        Document.Print()
    End Sub
End Class
