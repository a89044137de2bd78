' Pairs each print-option checkbox with a picture box, so the picture is visible exactly while its
' box is checked. Clicking a visible picture unchecks its box. That raises the box's
' CheckedChanged handler, which hides the picture again, so both directions run through one
' visibility rule per pair.
Partial Public Class Stampe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visibility always follows the new Checked value, whether the user or a picture click changed
    ''' it.
    ''' </summary>
    Private Sub staregcqc_CheckedChanged(sender As Object, e As EventArgs) Handles staregcqc.CheckedChanged
        If staregcqc.Checked = True Then
            pictCQC.Visible = True
        Else
            pictCQC.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Setting Checked to False raises CheckedChanged only if the box was checked, and that handler
    ''' hides pictCQC; clicking an already hidden picture cannot happen.
    ''' </summary>
    Private Sub pictCQC_Click(sender As Object, e As EventArgs) Handles pictCQC.Click
        staregcqc.Checked = False
    End Sub

    Private Sub singolo746c_CheckedChanged(sender As Object, e As EventArgs) Handles singolo746c.CheckedChanged
        If singolo746c.Checked = True Then
            pictsingolocqc.Visible = True
        Else
            pictsingolocqc.Visible = False
        End If
    End Sub

    Private Sub pictsingolocqc_Click(sender As Object, e As EventArgs) Handles pictsingolocqc.Click
        singolo746c.Checked = False
    End Sub

    ''' <summary>
    ''' Only the uncheck half of this pair is here; pictcurante's visibility is set by none of the
    ''' CheckedChanged handlers in this class.
    ''' </summary>
    Private Sub pictcurante_Click(sender As Object, e As EventArgs) Handles pictcurante.Click
        nostamcurante.Checked = False
    End Sub

    ''' <summary>
    ''' Like pictcurante, pict1 is only wired to uncheck stafirma here; no handler in this class
    ''' shows or hides it.
    ''' </summary>
    Private Sub pict1_Click(sender As Object, e As EventArgs) Handles pict1.Click
        stafirma.Checked = False
    End Sub

    Private Sub stanumero_CheckedChanged(sender As Object, e As EventArgs) Handles stanumero.CheckedChanged
        If stanumero.Checked = True Then
            pict2.Visible = True
        Else
            pict2.Visible = False
        End If
    End Sub

    Private Sub pict2_Click(sender As Object, e As EventArgs) Handles pict2.Click
        stanumero.Checked = False
    End Sub

    ''' <summary>
    ''' Unchecking cbProtocollo triggers its CheckedChanged handler below, which hides pict4.
    ''' </summary>
    Private Sub pict4_Click(sender As Object, e As EventArgs) Handles pict4.Click
        cbProtocollo.Checked = False
    End Sub

    Private Sub cbProtocollo_CheckedChanged(sender As Object, e As EventArgs) Handles cbProtocollo.CheckedChanged
        If cbProtocollo.Checked = True Then
            pict4.Visible = True
        Else
            pict4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the other pairs: pict3 shows only while singolo2112 is checked.
    ''' </summary>
    Private Sub singolo2112_CheckedChanged(sender As Object, e As EventArgs) Handles singolo2112.CheckedChanged
        If singolo2112.Checked = True Then
            pict3.Visible = True
        Else
            pict3.Visible = False
        End If
    End Sub

    Private Sub pict3_Click(sender As Object, e As EventArgs) Handles pict3.Click
        singolo2112.Checked = False
    End Sub


    Private Sub stafirma2_CheckedChanged(sender As Object, e As EventArgs) Handles stafirma2.CheckedChanged
        If stafirma2.Checked = True Then
            pictfirma2.Visible = True
        Else
            pictfirma2.Visible = False
        End If
    End Sub

    Private Sub pictfirma2_Click(sender As Object, e As EventArgs) Handles pictfirma2.Click
        stafirma2.Checked = False
    End Sub

    ''' <summary>
    ''' The stafirmacap pair uses the same two-way rule as stafirma2 above.
    ''' </summary>
    Private Sub stafirmacap_CheckedChanged(sender As Object, e As EventArgs) Handles stafirmacap.CheckedChanged
        If stafirmacap.Checked = True Then
            pictfirmacap.Visible = True
        Else
            pictfirmacap.Visible = False
        End If
    End Sub

    Private Sub pictfirmacap_Click(sender As Object, e As EventArgs) Handles pictfirmacap.Click
        stafirmacap.Checked = False
    End Sub

    Private Sub eledocAnteprime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eledocAnteprime.SelectedIndexChanged

    End Sub
End Class
