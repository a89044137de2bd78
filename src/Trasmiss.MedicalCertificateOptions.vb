' Makes the checkboxes in GroupCertMed act as a single-choice selector of medical certificate
' operators, each paired with a PictureBox named "pic" plus the checkbox name. Checking a box
' unchecks the others and shows only its paired photo. Clicking a photo toggles its paired box,
' which then reaches the checkbox handler through CheckedChanged.
Imports Deln
Imports System.Web
Imports FenvevelFEL
Imports CIE.MRTD.SDK
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Text.Json
Imports System.Net.Mail
Imports CieSignerClient
Imports EgtSigner.Classes
Imports System.Net.Http
Imports System.Net.Http.Json
Imports Newtonsoft.Json
Imports System.Data.OleDb

Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form

    Private Sub opmed1_CheckedChanged(sender As Object, e As EventArgs) Handles opmed1.CheckedChanged, opmed2.CheckedChanged, opmed5.CheckedChanged, opmed3.CheckedChanged, opmed10.CheckedChanged, opmed9.CheckedChanged, opmed6.CheckedChanged

        ' sender is used late-bound, so this expects every wired sender to be a CheckBox.
        If sender.checked = True Then
            sender.forecolor = Color.Lime
            'testo bianco tutti gli altri checkbox
            For Each c As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox).OrderBy(Function(b) b.TabIndex)
                ' Unchecking another wired box raises its own CheckedChanged, whose Else branch
                ' hides that box's photo before this loop sets its colour.
                If c.Name <> sender.name Then
                    c.Checked = False
                    c.ForeColor = Color.White
                End If
            Next
            'visualizzo la foto dell'operatore appena selezionato
            For Each f As PictureBox In GroupCertMed.Controls.OfType(Of PictureBox).OrderBy(Function(b) b.TabIndex)
                ' Pairing rule: dropping the first three characters maps "picopmed5" to "opmed5".
                ' A PictureBox named with fewer than three characters would make Substring throw.
                If f.Name.ToString.Substring(3) = sender.name Then
                    f.Visible = True
                Else
                    f.Visible = False
                End If
            Next
        Else
            sender.forecolor = Color.White
            'nascondo la foto associata al checkbox appena deselezionato
            For Each f As PictureBox In GroupCertMed.Controls.OfType(Of PictureBox).OrderBy(Function(b) b.TabIndex)
                If f.Name.ToString.Substring(3) = sender.name Then
                    f.Visible = False
                    ' Stops at the first matching photo and leaves the other photos as they are.
                    Exit Sub
                End If
            Next
        End If
    End Sub

    Private Sub picopmed2_Click(sender As Object, e As EventArgs) Handles picopmed2.Click

    End Sub

    Private Sub picopmed1_Click(sender As Object, e As EventArgs) Handles picopmed1.Click, picopmed10.Click, picopmed9.Click, picopmed6.Click, picopmed5.Click, picopmed3.Click, picopmed2.Click, picopmed7.Click, picopmed11.Click

        For Each c As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox).OrderBy(Function(b) b.TabIndex)
            ' Same pairing rule, read the other way, from photo name to checkbox name.
            If c.Name = sender.name.ToString.Substring(3) Then
                If c.Checked = False Then
                    c.Checked = True
                Else
                    c.Checked = False
                End If
                ' Only the first matching box is toggled.
                Exit For
            End If
        Next

    End Sub

End Class
