<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Portale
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProtocollo = New System.Windows.Forms.TextBox()
        Me.protmed = New System.Windows.Forms.CheckBox()
        Me.btnCerca = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "Protocollo / Marca operativa"
        Me.txtProtocollo.Location = New System.Drawing.Point(170, 17)
        Me.txtProtocollo.Name = "txtProtocollo"
        Me.txtProtocollo.Size = New System.Drawing.Size(230, 20)
        Me.txtProtocollo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protmed.Location = New System.Drawing.Point(170, 47)
        Me.protmed.Name = "protmed"
        Me.protmed.Size = New System.Drawing.Size(230, 20)
        Me.protmed.Text = "Protocollo certificato medico"
        Me.btnCerca.Location = New System.Drawing.Point(170, 85)
        Me.btnCerca.Name = "btnCerca"
        Me.btnCerca.Size = New System.Drawing.Size(110, 30)
        Me.btnCerca.Text = "RECUPERA"
        Me.btnAnnulla.Location = New System.Drawing.Point(290, 85)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(110, 30)
        Me.btnAnnulla.Text = "ANNULLA"
        Me.ClientSize = New System.Drawing.Size(420, 150)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtProtocollo, Me.protmed, Me.btnCerca, Me.btnAnnulla})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Portale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Recupero Dati dal Portale"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtProtocollo As System.Windows.Forms.TextBox
    Friend WithEvents protmed As System.Windows.Forms.CheckBox
    Friend WithEvents btnCerca As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
End Class
