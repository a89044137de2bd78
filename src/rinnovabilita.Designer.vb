<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rinnovabilita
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
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtpatente = New System.Windows.Forms.TextBox()
        Me.esito = New System.Windows.Forms.TextBox()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 22)
        Me.Label1.Text = "AUTOSCUOLA :"
        Me.Controls.Add(Me.Label1)
        '
        'codautos
        '
        Me.codautos.Location = New System.Drawing.Point(180, 20)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(320, 22)
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Controls.Add(Me.codautos)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 22)
        Me.Label2.Text = "NUMERO PATENTE :"
        Me.Controls.Add(Me.Label2)
        '
        'txtpatente
        '
        Me.txtpatente.Location = New System.Drawing.Point(180, 55)
        Me.txtpatente.Name = "txtpatente"
        Me.txtpatente.Size = New System.Drawing.Size(320, 22)
        Me.txtpatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Controls.Add(Me.txtpatente)
        '
        'esito
        '
        Me.esito.Location = New System.Drawing.Point(20, 95)
        Me.esito.Name = "esito"
        Me.esito.Size = New System.Drawing.Size(480, 130)
        Me.esito.Multiline = True
        Me.esito.ReadOnly = True
        Me.Controls.Add(Me.esito)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 245)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 36)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(380, 245)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(120, 36)
        Me.btmconf.Text = "VERIFICA"
        Me.Controls.Add(Me.btmconf)
        '
        'rinnovabilita
        '
        Me.AcceptButton = Me.btmconf
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(520, 300)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rinnovabilita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verifica Rinnovabilita' Patente"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtpatente As System.Windows.Forms.TextBox
    Friend WithEvents esito As System.Windows.Forms.TextBox
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
End Class
