<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VisRegistro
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
    Friend WithEvents tipo As System.Windows.Forms.Label
    Friend WithEvents lTitolo As System.Windows.Forms.Label
    Friend WithEvents anno As System.Windows.Forms.ComboBox
    Friend WithEvents eleRegistro As System.Windows.Forms.DataGridView
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tipo = New System.Windows.Forms.Label()
        Me.lTitolo = New System.Windows.Forms.Label()
        Me.anno = New System.Windows.Forms.ComboBox()
        Me.eleRegistro = New System.Windows.Forms.DataGridView()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.eleRegistro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tipo
        '
        Me.tipo.Location = New System.Drawing.Point(12, 12)
        Me.tipo.Size = New System.Drawing.Size(10, 10)
        Me.tipo.Visible = False
        Me.tipo.Name = "tipo"
        '
        'lTitolo
        '
        Me.lTitolo.Location = New System.Drawing.Point(12, 12)
        Me.lTitolo.Size = New System.Drawing.Size(470, 26)
        Me.lTitolo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lTitolo.Text = "Registro"
        Me.lTitolo.Name = "lTitolo"
        '
        'anno
        '
        Me.anno.Location = New System.Drawing.Point(500, 12)
        Me.anno.Size = New System.Drawing.Size(120, 26)
        Me.anno.TabIndex = 0
        Me.anno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.anno.Name = "anno"
        '
        'eleRegistro
        '
        Me.eleRegistro.Location = New System.Drawing.Point(12, 48)
        Me.eleRegistro.Size = New System.Drawing.Size(608, 350)
        Me.eleRegistro.TabIndex = 1
        Me.eleRegistro.AllowUserToAddRows = False
        Me.eleRegistro.AllowUserToDeleteRows = False
        Me.eleRegistro.MultiSelect = False
        Me.eleRegistro.ReadOnly = True
        Me.eleRegistro.RowHeadersVisible = False
        Me.eleRegistro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleRegistro.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.eleRegistro.Name = "eleRegistro"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(575, 410)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 2
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'VisRegistro
        '
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.tipo)
        Me.Controls.Add(Me.lTitolo)
        Me.Controls.Add(Me.anno)
        Me.Controls.Add(Me.eleRegistro)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VisRegistro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Registro Iscrizioni"
        CType(Me.eleRegistro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
