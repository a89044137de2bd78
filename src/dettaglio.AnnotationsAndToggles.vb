' Responds to form events by opening an annotation dialog, inverting the checked state of a large
' set of clicked controls, and showing or hiding a picture to match a check box.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports MySqlX.XDevAPI.Relational
Imports GarbeTo.ApriRicambio

Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    Private Sub btnVediAnnot_Click(sender As Object, e As EventArgs) Handles btnVediAnnot.Click
        ' ShowDialog is modal, so this handler does not return until the annotation form closes.
        Annoteadatt.ShowDialog()
    End Sub

    Private Sub CBpAM_click(sender As Object, e As EventArgs) Handles CBtBE.Click, CBtDE.Click, CBtD1E.Click, CBtCE.Click, CBtC1E.Click, CBeDE.Click, CBeD1E.Click, CBeCE.Click, CBeC1E.Click, CBrDE.Click, CBpDE.Click, CBrD1E.Click, CBpD1E.Click, CBrBE.Click, CBrCE.Click, CBeBE.Click, CBpCE.Click, CBrC1E.Click, CBeC.Click, CBpC.Click, CBeC1.Click, CBeB.Click, CBrC1.Click, CBeB1.Click, CBpC1E.Click, CBrD.Click, CBeD.Click, CBrD1.Click, CBeD1.Click, CBpD1.Click, CBrC.Click, CBpD.Click, CBpC1.Click
        ' Sender is typed Object, so checked is resolved late-bound at run time and every control
        ' wired to this handler must expose it.
        If sender.checked = True Then
            sender.checked = False
        ElseIf sender.checked = False Then
            sender.checked = True
        End If
    End Sub

    Private Sub dettaglio_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    Private Sub diacritico_CheckedChanged(sender As Object, e As EventArgs) Handles diacritico.CheckedChanged
        ' Visibility follows the box in both directions on every change.
        If diacritico.Checked Then
            picDiacri.Visible = True
        Else
            picDiacri.Visible = False
        End If
    End Sub


End Class
