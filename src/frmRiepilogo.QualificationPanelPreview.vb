' Handles the form's button, activation and show events. Any of the four btnAbilit buttons raises
' GroupAbilitazioni over the disabled base area, and btnAnnulla undoes both steps. The preview
' button opens the print preview on documentodastampare. Activation restores every open form, and
' a pending message closes the form once it has been shown.
Imports GarbeTo.DGIEPilot

Imports System.Web
Imports CustomControl.MyTextBox
Imports SecSign.Function
Imports Newtonsoft.Json

Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class frmRiepilogo
    Inherits System.Windows.Forms.Form


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btnAbilitFin.Click

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnAbilit.Click, btnAbilit2.Click, btnAbilit3.Click, btnAbilitA.Click
        GroupAbilitazioni.BringToFront()
        GroupAbilitazioni.Visible = True
        ' Base stays disabled until btnAnnulla_Click re-enables it, so the panel works like a
        ' modal dialog.
        Me.base.Enabled = False
    End Sub


    Private Sub btnAnnulla_Click(sender As Object, e As EventArgs) Handles btnAnnulla.Click
        Me.base.Enabled = True
        GroupAbilitazioni.Visible = False
    End Sub

    Private Sub base_Paint(sender As Object, e As PaintEventArgs) Handles base.Paint
    End Sub

    Private Sub frmRiepilogo_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Any error on one form is skipped, so the loop still restores the remaining forms.
        On Error Resume Next

        For Each f As Form In Application.OpenForms
            f.Visible = True
            f.WindowState = FormWindowState.Normal
        Next

    End Sub

    Private Sub idpagassd_TextChanged(sender As Object, e As EventArgs) Handles idpagassd.TextChanged
    End Sub

    Private Sub btnAnteprima_Click(sender As Object, e As EventArgs) Handles btnAnteprima.Click
        tipcqcA.ReadOnly = False
        scaperA.ReadOnly = False
        scamerA.ReadOnly = False

        anteprima.Document = documentodastampare
        anteprima.WindowState = FormWindowState.Maximized
        ' ShowDialog blocks until the preview window is closed.
        anteprima.ShowDialog()

    End Sub
    Private Sub frmRiepilogo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A non-empty messa is shown modally, and then the form disposes of itself.
        If messa <> "" Then
            msgeca.avviso.Text = messa
            msgeca.ShowDialog()
            Me.Dispose()
        End If

    End Sub

End Class
