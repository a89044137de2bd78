<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class newcontguiall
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
    Friend WithEvents eleGuide As System.Windows.Forms.DataGridView
    Friend WithEvents ettotale As System.Windows.Forms.Label
    Friend WithEvents ltotale As System.Windows.Forms.Label
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lcandidato = New System.Windows.Forms.Label()
        Me.eleGuide = New System.Windows.Forms.DataGridView()
        Me.ettotale = New System.Windows.Forms.Label()
        Me.ltotale = New System.Windows.Forms.Label()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.eleGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lcandidato
        '
        Me.lcandidato.Location = New System.Drawing.Point(12, 12)
        Me.lcandidato.Size = New System.Drawing.Size(690, 26)
        Me.lcandidato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lcandidato.Name = "lcandidato"
        '
        'eleGuide
        '
        Me.eleGuide.Location = New System.Drawing.Point(12, 48)
        Me.eleGuide.Size = New System.Drawing.Size(690, 300)
        Me.eleGuide.TabIndex = 1
        Me.eleGuide.AllowUserToAddRows = False
        Me.eleGuide.AllowUserToDeleteRows = False
        Me.eleGuide.MultiSelect = False
        Me.eleGuide.ReadOnly = True
        Me.eleGuide.RowHeadersVisible = False
        Me.eleGuide.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleGuide.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.eleGuide.Name = "eleGuide"
        '
        'ettotale
        '
        Me.ettotale.Location = New System.Drawing.Point(12, 360)
        Me.ettotale.Size = New System.Drawing.Size(150, 22)
        Me.ettotale.AutoSize = False
        Me.ettotale.Text = "TOTALE ORE GUIDA"
        Me.ettotale.Name = "ettotale"
        '
        'ltotale
        '
        Me.ltotale.Location = New System.Drawing.Point(164, 360)
        Me.ltotale.Size = New System.Drawing.Size(100, 22)
        Me.ltotale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ltotale.Name = "ltotale"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(657, 370)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 2
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'newcontguiall
        '
        Me.ClientSize = New System.Drawing.Size(720, 430)
        Me.Controls.Add(Me.lcandidato)
        Me.Controls.Add(Me.eleGuide)
        Me.Controls.Add(Me.ettotale)
        Me.Controls.Add(Me.ltotale)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "newcontguiall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conteggio Guide Allievo"
        CType(Me.eleGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
