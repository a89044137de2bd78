<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class login
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtpin = New System.Windows.Forms.TextBox()
        Me.labmsg = New System.Windows.Forms.Label()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 22)
        Me.Label1.Text = "DIGITARE IL P.I.N. DELL'OPERATORE :"
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.Label1)
        '
        'txtpin
        '
        Me.txtpin.Location = New System.Drawing.Point(20, 50)
        Me.txtpin.Name = "txtpin"
        Me.txtpin.Size = New System.Drawing.Size(320, 24)
        Me.txtpin.PasswordChar = "*"c
        Me.txtpin.MaxLength = 20
        Me.Controls.Add(Me.txtpin)
        '
        'labmsg
        '
        Me.labmsg.Location = New System.Drawing.Point(20, 82)
        Me.labmsg.Name = "labmsg"
        Me.labmsg.Size = New System.Drawing.Size(320, 22)
        Me.labmsg.Text = ""
        Me.labmsg.ForeColor = System.Drawing.Color.Red
        Me.Controls.Add(Me.labmsg)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 115)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 36)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(220, 115)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(120, 36)
        Me.btmconf.Text = "CONFERMA"
        Me.Controls.Add(Me.btmconf)
        '
        'login
        '
        Me.AcceptButton = Me.btmconf
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accesso Operatore"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtpin As System.Windows.Forms.TextBox
    Friend WithEvents labmsg As System.Windows.Forms.Label
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
End Class
