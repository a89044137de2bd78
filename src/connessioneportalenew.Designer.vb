<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class connessioneportalenew
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.userp = New System.Windows.Forms.TextBox()
        Me.passp = New System.Windows.Forms.TextBox()
        Me.pinp = New System.Windows.Forms.TextBox()
        Me.linkdestinazione = New System.Windows.Forms.TextBox()
        Me.azione = New System.Windows.Forms.TextBox()
        Me.VALORE = New System.Windows.Forms.TextBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.userp.Location = New System.Drawing.Point(10, 10)
        Me.userp.Name = "userp"
        Me.userp.Size = New System.Drawing.Size(130, 20)
        Me.userp.Visible = False
        Me.passp.Location = New System.Drawing.Point(150, 10)
        Me.passp.Name = "passp"
        Me.passp.Size = New System.Drawing.Size(130, 20)
        Me.passp.Visible = False
        Me.passp.UseSystemPasswordChar = True
        Me.pinp.Location = New System.Drawing.Point(290, 10)
        Me.pinp.Name = "pinp"
        Me.pinp.Size = New System.Drawing.Size(80, 20)
        Me.pinp.Visible = False
        Me.pinp.UseSystemPasswordChar = True
        Me.linkdestinazione.Location = New System.Drawing.Point(10, 35)
        Me.linkdestinazione.Name = "linkdestinazione"
        Me.linkdestinazione.Size = New System.Drawing.Size(360, 20)
        Me.linkdestinazione.Visible = False
        Me.azione.Location = New System.Drawing.Point(10, 60)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(130, 20)
        Me.azione.Visible = False
        Me.VALORE.Location = New System.Drawing.Point(150, 60)
        Me.VALORE.Name = "VALORE"
        Me.VALORE.Size = New System.Drawing.Size(130, 20)
        Me.VALORE.Visible = False
        Me.attesa.Location = New System.Drawing.Point(10, 10)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(440, 150)
        Me.attesa.Text = " Attendere "
        Me.msgattesa.Location = New System.Drawing.Point(15, 30)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(410, 60)
        Me.msgattesa.Text = "Connessione al Portale in corso ...."
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnStop.Location = New System.Drawing.Point(150, 100)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(140, 34)
        Me.btnStop.Text = "INTERROMPI"
        Me.ClientSize = New System.Drawing.Size(460, 170)
        Me.attesa.Controls.AddRange(New System.Windows.Forms.Control() {Me.msgattesa, Me.btnStop})
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.attesa, Me.userp, Me.passp, Me.pinp, Me.linkdestinazione, Me.azione, Me.VALORE})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "connessioneportalenew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Connessione al Portale dell'Automobilista"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents userp As System.Windows.Forms.TextBox
    Friend WithEvents passp As System.Windows.Forms.TextBox
    Friend WithEvents pinp As System.Windows.Forms.TextBox
    Friend WithEvents linkdestinazione As System.Windows.Forms.TextBox
    Friend WithEvents azione As System.Windows.Forms.TextBox
    Friend WithEvents VALORE As System.Windows.Forms.TextBox
    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
End Class
