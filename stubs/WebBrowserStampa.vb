' Stand-in for the print of the WebBrowser control: Mono's WebBrowser does not implement
' ShowPrintDialog, so a form that prints an HTML page it built (the deposit receipt of acconti)
' declares its browser with this type. The page is kept as it was given and printed as text lines
' (tags dropped, <br>, rows and paragraphs as line breaks) on the printer chosen in a PrintDialog.
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

Public Class WebBrowserStampa
    Inherits WebBrowser

    Private testo As String = ""
    Private righe As New Queue(Of String)

    Public Shadows Property DocumentText As String
        Get
            Return testo
        End Get
        Set(value As String)
            testo = value
            Try
                MyBase.DocumentText = value
            Catch
            End Try
        End Set
    End Property

    ''' <summary>The page as the lines that are printed.</summary>
    Public Function RigheTesto() As List(Of String)
        Dim t As String = Regex.Replace(testo, "<\s*(br|/tr|/p|/center|/table)[^>]*>", vbLf, RegexOptions.IgnoreCase)
        t = Regex.Replace(t, "<\s*/td[^>]*>", "  ", RegexOptions.IgnoreCase)
        t = Net.WebUtility.HtmlDecode(Regex.Replace(t, "<[^>]*>", "")).Replace(ChrW(160), " ")
        Return t.Split(ControlChars.Lf).Select(Function(r) r.Trim).Where(Function(r) r <> "").ToList
    End Function

    Public Shadows Sub ShowPrintDialog()
        Using doc As New PrintDocument, dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
            AddHandler doc.PrintPage, AddressOf pagina
            righe = New Queue(Of String)(RigheTesto())
            If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
        End Using
    End Sub

    Private Sub pagina(sender As Object, e As PrintPageEventArgs)
        Using f As New Font("Courier New", 10)
            Dim y As Single = e.MarginBounds.Top
            While righe.Count > 0 AndAlso y + f.Height <= e.MarginBounds.Bottom
                e.Graphics.DrawString(righe.Dequeue, f, Brushes.Black, e.MarginBounds.Left, y)
                y += f.Height
            End While
        End Using
        e.HasMorePages = righe.Count > 0
    End Sub
End Class
