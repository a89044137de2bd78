<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class configini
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
        Me.txtserver = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtutente = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtseriale = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtcitta = New System.Windows.Forms.TextBox()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 22)
        Me.Label1.Text = "SERVER :"
        Me.Controls.Add(Me.Label1)
        '
        'txtserver
        '
        Me.txtserver.Location = New System.Drawing.Point(170, 20)
        Me.txtserver.Name = "txtserver"
        Me.txtserver.Size = New System.Drawing.Size(270, 22)
        Me.Controls.Add(Me.txtserver)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 22)
        Me.Label2.Text = "UTENTE :"
        Me.Controls.Add(Me.Label2)
        '
        'txtutente
        '
        Me.txtutente.Location = New System.Drawing.Point(170, 50)
        Me.txtutente.Name = "txtutente"
        Me.txtutente.Size = New System.Drawing.Size(270, 22)
        Me.Controls.Add(Me.txtutente)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 22)
        Me.Label3.Text = "PASSWORD :"
        Me.Controls.Add(Me.Label3)
        '
        'txtpassword
        '
        Me.txtpassword.Location = New System.Drawing.Point(170, 80)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.Size = New System.Drawing.Size(270, 22)
        Me.txtpassword.PasswordChar = "*"c
        Me.Controls.Add(Me.txtpassword)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 22)
        Me.Label4.Text = "SERIALE :"
        Me.Controls.Add(Me.Label4)
        '
        'txtseriale
        '
        Me.txtseriale.Location = New System.Drawing.Point(170, 110)
        Me.txtseriale.Name = "txtseriale"
        Me.txtseriale.Size = New System.Drawing.Size(270, 22)
        Me.Controls.Add(Me.txtseriale)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 22)
        Me.Label5.Text = "ARCHIVIO COMUNI :"
        Me.Controls.Add(Me.Label5)
        '
        'txtcitta
        '
        Me.txtcitta.Location = New System.Drawing.Point(170, 140)
        Me.txtcitta.Name = "txtcitta"
        Me.txtcitta.Size = New System.Drawing.Size(270, 22)
        Me.Controls.Add(Me.txtcitta)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 205)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 36)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(320, 205)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(120, 36)
        Me.btmconf.Text = "SALVA"
        Me.Controls.Add(Me.btmconf)
        '
        'configini
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(460, 260)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "configini"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostazioni di collegamento"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtserver As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtutente As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtseriale As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtcitta As System.Windows.Forms.TextBox
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
End Class
