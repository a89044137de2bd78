''' <summary>
''' Keyboard of diacritic letters. Tag names the caller's button: "cDia" adds the letter to the
''' caller's surname (cog), "nDia" to its name (Nom).
''' </summary>
Public Class diacritici

    Private Const LETTERE As String = "ÀÁÂÃÄÅĀĂĄÆÇĆČĎĐÈÉÊËĒĖĘĚÌÍÎÏĪĮŁĹĽŃÑŇÒÓÔÕÖØŌŐŒŔŘŚŠŞŤŢÙÚÛÜŪŮŰÝŸŹŻŽß"

    Private Sub diacritici_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pannello.Controls.Clear()
        For Each c As Char In LETTERE
            Dim b As New Button With {.Text = c, .Size = New Size(36, 30), .Font = New Font("Times New Roman", 12, FontStyle.Bold)}
            AddHandler b.Click, AddressOf lettera_Click
            pannello.Controls.Add(b)
        Next
    End Sub

    Private Sub lettera_Click(sender As Object, e As EventArgs)
        If Owner Is Nothing Then Exit Sub
        Dim campo As Control = ctlis(Owner, If(CStr(Tag) = "nDia", "Nom", "cog"))
        campo.Text = campo.Text & CType(sender, Button).Text
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub
End Class
