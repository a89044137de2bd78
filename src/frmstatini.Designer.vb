<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmstatini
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
    Friend WithEvents etlcognome As System.Windows.Forms.Label
    Friend WithEvents lcognome As System.Windows.Forms.Label
    Friend WithEvents etlnome As System.Windows.Forms.Label
    Friend WithEvents lnome As System.Windows.Forms.Label
    Friend WithEvents etlcodaut As System.Windows.Forms.Label
    Friend WithEvents lcodaut As System.Windows.Forms.Label
    Friend WithEvents etldatareg As System.Windows.Forms.Label
    Friend WithEvents ldatareg As System.Windows.Forms.Label
    Friend WithEvents etltipoiscr As System.Windows.Forms.Label
    Friend WithEvents ltipoiscr As System.Windows.Forms.Label
    Friend WithEvents etlpatente As System.Windows.Forms.Label
    Friend WithEvents lpatente As System.Windows.Forms.Label
    Friend WithEvents foto As System.Windows.Forms.PictureBox
    Friend WithEvents eleStatini As System.Windows.Forms.DataGridView
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.etlcognome = New System.Windows.Forms.Label()
        Me.lcognome = New System.Windows.Forms.Label()
        Me.etlnome = New System.Windows.Forms.Label()
        Me.lnome = New System.Windows.Forms.Label()
        Me.etlcodaut = New System.Windows.Forms.Label()
        Me.lcodaut = New System.Windows.Forms.Label()
        Me.etldatareg = New System.Windows.Forms.Label()
        Me.ldatareg = New System.Windows.Forms.Label()
        Me.etltipoiscr = New System.Windows.Forms.Label()
        Me.ltipoiscr = New System.Windows.Forms.Label()
        Me.etlpatente = New System.Windows.Forms.Label()
        Me.lpatente = New System.Windows.Forms.Label()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.eleStatini = New System.Windows.Forms.DataGridView()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.eleStatini, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'etlcognome
        '
        Me.etlcognome.Location = New System.Drawing.Point(12, 12)
        Me.etlcognome.Size = New System.Drawing.Size(80, 22)
        Me.etlcognome.AutoSize = False
        Me.etlcognome.Text = "COGNOME"
        Me.etlcognome.Name = "etlcognome"
        '
        'lcognome
        '
        Me.lcognome.Location = New System.Drawing.Point(94, 12)
        Me.lcognome.Size = New System.Drawing.Size(140, 22)
        Me.lcognome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcognome.Name = "lcognome"
        '
        'etlnome
        '
        Me.etlnome.Location = New System.Drawing.Point(242, 12)
        Me.etlnome.Size = New System.Drawing.Size(80, 22)
        Me.etlnome.AutoSize = False
        Me.etlnome.Text = "NOME"
        Me.etlnome.Name = "etlnome"
        '
        'lnome
        '
        Me.lnome.Location = New System.Drawing.Point(324, 12)
        Me.lnome.Size = New System.Drawing.Size(140, 22)
        Me.lnome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lnome.Name = "lnome"
        '
        'etlcodaut
        '
        Me.etlcodaut.Location = New System.Drawing.Point(472, 12)
        Me.etlcodaut.Size = New System.Drawing.Size(80, 22)
        Me.etlcodaut.AutoSize = False
        Me.etlcodaut.Text = "AUTOSC."
        Me.etlcodaut.Name = "etlcodaut"
        '
        'lcodaut
        '
        Me.lcodaut.Location = New System.Drawing.Point(554, 12)
        Me.lcodaut.Size = New System.Drawing.Size(140, 22)
        Me.lcodaut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcodaut.Name = "lcodaut"
        '
        'etldatareg
        '
        Me.etldatareg.Location = New System.Drawing.Point(12, 62)
        Me.etldatareg.Size = New System.Drawing.Size(80, 22)
        Me.etldatareg.AutoSize = False
        Me.etldatareg.Text = "DATA ISCR."
        Me.etldatareg.Name = "etldatareg"
        '
        'ldatareg
        '
        Me.ldatareg.Location = New System.Drawing.Point(94, 62)
        Me.ldatareg.Size = New System.Drawing.Size(140, 22)
        Me.ldatareg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ldatareg.Name = "ldatareg"
        '
        'etltipoiscr
        '
        Me.etltipoiscr.Location = New System.Drawing.Point(242, 62)
        Me.etltipoiscr.Size = New System.Drawing.Size(80, 22)
        Me.etltipoiscr.AutoSize = False
        Me.etltipoiscr.Text = "TIPO ISCR."
        Me.etltipoiscr.Name = "etltipoiscr"
        '
        'ltipoiscr
        '
        Me.ltipoiscr.Location = New System.Drawing.Point(324, 62)
        Me.ltipoiscr.Size = New System.Drawing.Size(140, 22)
        Me.ltipoiscr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ltipoiscr.Name = "ltipoiscr"
        '
        'etlpatente
        '
        Me.etlpatente.Location = New System.Drawing.Point(472, 62)
        Me.etlpatente.Size = New System.Drawing.Size(80, 22)
        Me.etlpatente.AutoSize = False
        Me.etlpatente.Text = "PATENTE"
        Me.etlpatente.Name = "etlpatente"
        '
        'lpatente
        '
        Me.lpatente.Location = New System.Drawing.Point(554, 62)
        Me.lpatente.Size = New System.Drawing.Size(140, 22)
        Me.lpatente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lpatente.Name = "lpatente"
        '
        'foto
        '
        Me.foto.Location = New System.Drawing.Point(712, 12)
        Me.foto.Size = New System.Drawing.Size(90, 100)
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabStop = False
        Me.foto.Name = "foto"
        '
        'eleStatini
        '
        Me.eleStatini.Location = New System.Drawing.Point(12, 120)
        Me.eleStatini.Size = New System.Drawing.Size(790, 280)
        Me.eleStatini.TabIndex = 1
        Me.eleStatini.AllowUserToAddRows = False
        Me.eleStatini.AllowUserToDeleteRows = False
        Me.eleStatini.MultiSelect = False
        Me.eleStatini.ReadOnly = True
        Me.eleStatini.RowHeadersVisible = False
        Me.eleStatini.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleStatini.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.eleStatini.Name = "eleStatini"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(757, 410)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 2
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'frmstatini
        '
        Me.ClientSize = New System.Drawing.Size(820, 470)
        Me.Controls.Add(Me.etlcognome)
        Me.Controls.Add(Me.lcognome)
        Me.Controls.Add(Me.etlnome)
        Me.Controls.Add(Me.lnome)
        Me.Controls.Add(Me.etlcodaut)
        Me.Controls.Add(Me.lcodaut)
        Me.Controls.Add(Me.etldatareg)
        Me.Controls.Add(Me.ldatareg)
        Me.Controls.Add(Me.etltipoiscr)
        Me.Controls.Add(Me.ltipoiscr)
        Me.Controls.Add(Me.etlpatente)
        Me.Controls.Add(Me.lpatente)
        Me.Controls.Add(Me.foto)
        Me.Controls.Add(Me.eleStatini)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmstatini"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fogli Rosa"
        CType(Me.eleStatini, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
