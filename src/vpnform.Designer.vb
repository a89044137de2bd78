<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vpnform
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 60)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Connessione di assistenza remota non configurata su questa postazione."
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(290, 110)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(110, 32)
        Me.btmback.TabIndex = 1
        Me.btmback.Text = "Chiudi"
        Me.btmback.UseVisualStyleBackColor = True
        '
        'vpnform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 160)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btmback)
        Me.Name = "vpnform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connessione VPN Assistenza"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
