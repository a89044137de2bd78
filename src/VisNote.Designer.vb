<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VisNote
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents btmConf As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.btmConf = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.txtNote.Location = New System.Drawing.Point(12, 12)
        Me.txtNote.Multiline = True
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.MaxLength = 2000
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(460, 250)
        Me.txtNote.TabIndex = 0
        Me.btmConf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btmConf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmConf.Location = New System.Drawing.Point(372, 270)
        Me.btmConf.Name = "btmConf"
        Me.btmConf.Size = New System.Drawing.Size(45, 45)
        Me.btmConf.TabIndex = 1
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Location = New System.Drawing.Point(427, 270)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 2
        Me.ClientSize = New System.Drawing.Size(484, 325)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.btmConf)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VisNote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Note"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
