Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing.Imaging
Imports HtmlAgilityPack
Imports Newtonsoft.Json


Partial Public Class iscrdup
    Inherits Form

    ''' <summary>
    ''' Async Sub lets the click return to the message loop while the points lookup is awaited.
    ''' </summary>
    Private Async Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Await modulo.saldopuntipratica(Me, ToolTip1)
    End Sub

    ''' <summary>
    ''' sender is Object, so BackColor is set by late binding on whichever listed control gained
    ''' focus.
    ''' </summary>
    Private Sub patrich_gotfocus(sender As Object, e As EventArgs) Handles tipdoc.GotFocus, tipoiscr.GotFocus, SESSO.GotFocus, PROVR.GotFocus, STAEST.GotFocus, PROVN.GotFocus, TIPPAG.GotFocus, statorichiesta.GotFocus, codautos.GotFocus, prefprot.GotFocus, PRESTEC1.GotFocus, PRESTEC2.GotFocus, PRESTEC3.GotFocus, PRESTEC4.GotFocus, PRESTEC5.GotFocus, PRESTEC6.GotFocus, PRESTEC7.GotFocus, PRESTEC8.GotFocus, propat.GotFocus, cost11.GotFocus
        sender.backcolor = Color.Yellow
    End Sub
    ''' <summary>
    ''' This list is longer than the GotFocus one: ProvSped, StaestC, cmbRiclass and cmCodautos are
    ''' reset to white but never turned yellow. The load also calls it directly with tipoiscr.
    ''' </summary>
    Private Sub patrich_LOSTFocus(sender As Object, e As EventArgs) Handles tipdoc.LostFocus, tipoiscr.LostFocus, SESSO.LostFocus, PROVR.LostFocus, STAEST.LostFocus, PROVN.LostFocus, TIPPAG.LostFocus, statorichiesta.LostFocus, codautos.LostFocus, prefprot.LostFocus, ProvSped.LostFocus, StaestC.LostFocus, cmbRiclass.LostFocus, cmCodautos.LostFocus, PRESTEC1.LostFocus, PRESTEC2.LostFocus, PRESTEC3.LostFocus, PRESTEC4.LostFocus, PRESTEC5.LostFocus, PRESTEC6.LostFocus, PRESTEC7.LostFocus, PRESTEC8.LostFocus, propat.LostFocus, cost11.LostFocus
        sender.backcolor = Color.White
    End Sub

End Class
