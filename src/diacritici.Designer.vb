<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class diacritici
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents pannello As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pannello = New System.Windows.Forms.FlowLayoutPanel()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.pannello.Location = New System.Drawing.Point(8, 8)
        Me.pannello.Name = "pannello"
        Me.pannello.Size = New System.Drawing.Size(420, 190)
        Me.pannello.TabIndex = 0
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Location = New System.Drawing.Point(383, 204)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 1
        Me.ClientSize = New System.Drawing.Size(436, 256)
        Me.Controls.Add(Me.pannello)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diacritici"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Caratteri Diacritici"
        Me.ResumeLayout(False)
    End Sub
End Class
