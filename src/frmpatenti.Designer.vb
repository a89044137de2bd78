<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmpatenti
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
    Friend WithEvents lcandidato As System.Windows.Forms.Label
    Friend WithEvents elePatenti As System.Windows.Forms.DataGridView
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lcandidato = New System.Windows.Forms.Label()
        Me.elePatenti = New System.Windows.Forms.DataGridView()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.elePatenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lcandidato
        '
        Me.lcandidato.Location = New System.Drawing.Point(12, 12)
        Me.lcandidato.Size = New System.Drawing.Size(690, 26)
        Me.lcandidato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lcandidato.Name = "lcandidato"
        '
        'elePatenti
        '
        Me.elePatenti.Location = New System.Drawing.Point(12, 48)
        Me.elePatenti.Size = New System.Drawing.Size(690, 280)
        Me.elePatenti.TabIndex = 1
        Me.elePatenti.AllowUserToAddRows = False
        Me.elePatenti.AllowUserToDeleteRows = False
        Me.elePatenti.MultiSelect = False
        Me.elePatenti.ReadOnly = True
        Me.elePatenti.RowHeadersVisible = False
        Me.elePatenti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.elePatenti.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.elePatenti.Name = "elePatenti"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(657, 340)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 2
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'frmpatenti
        '
        Me.ClientSize = New System.Drawing.Size(720, 400)
        Me.Controls.Add(Me.lcandidato)
        Me.Controls.Add(Me.elePatenti)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmpatenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Patenti"
        CType(Me.elePatenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
