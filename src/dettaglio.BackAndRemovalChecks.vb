' Handles the back button, which disposes the form, and the two removal check boxes cbElimAM and
' cbElimA, which share handlers. A click inverts Checked, and the resulting CheckedChanged
' recolors the box's text red when checked and white when cleared.
Imports System.Drawing
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Data.SqlClient
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.IO.File
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    Public WithEvents PRESTEC1 As System.Windows.Forms.ComboBox
    Public WithEvents presteccod1 As System.Windows.Forms.ComboBox
    Public WithEvents noteRich As GarbeTo.MyTextBox

    Private Sub BtmBack_Click(sender As Object, e As EventArgs) Handles BtmBack.Click
        ' Dispose closes the form and releases its controls, so this instance cannot be shown
        ' again.
        Me.Dispose()
    End Sub

    Private Sub cbElimAM_CheckedChanged(sender As Object, e As EventArgs) Handles cbElimAM.CheckedChanged, cbElimA.CheckedChanged
        ' Because sender is typed as Object, Checked and ForeColor are resolved by late binding at
        ' run time.
        If sender.Checked = True Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Color.White
        End If
    End Sub

    Private Sub cbElimAM_Click(sender As Object, e As EventArgs) Handles cbElimAM.Click, cbElimA.Click
        If sender.Checked = True Then
            ' Changing Checked here raises CheckedChanged, which applies the matching text color.
            sender.checked = False
        Else
            sender.checked = True
        End If

    End Sub

End Class
