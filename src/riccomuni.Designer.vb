<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class riccomuni
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents eleComuni As System.Windows.Forms.DataGridView
    Friend WithEvents posizione As System.Windows.Forms.Label
    Friend WithEvents btmconf As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.eleComuni = New System.Windows.Forms.DataGridView()
        Me.posizione = New System.Windows.Forms.Label()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.eleComuni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.eleComuni.AllowUserToAddRows = False
        Me.eleComuni.AllowUserToDeleteRows = False
        Me.eleComuni.Location = New System.Drawing.Point(12, 12)
        Me.eleComuni.MultiSelect = False
        Me.eleComuni.Name = "eleComuni"
        Me.eleComuni.ReadOnly = True
        Me.eleComuni.RowHeadersVisible = False
        Me.eleComuni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleComuni.Size = New System.Drawing.Size(660, 330)
        Me.eleComuni.TabIndex = 0
        Me.posizione.Location = New System.Drawing.Point(12, 352)
        Me.posizione.Name = "posizione"
        Me.posizione.Size = New System.Drawing.Size(20, 20)
        Me.posizione.Visible = False
        Me.btmconf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmconf.Location = New System.Drawing.Point(572, 350)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(45, 45)
        Me.btmconf.TabIndex = 1
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Location = New System.Drawing.Point(627, 350)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 2
        Me.ClientSize = New System.Drawing.Size(684, 405)
        Me.Controls.Add(Me.eleComuni)
        Me.Controls.Add(Me.posizione)
        Me.Controls.Add(Me.btmconf)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "riccomuni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ricerca Località"
        CType(Me.eleComuni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
