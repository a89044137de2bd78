<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class firstAcco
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
    Friend WithEvents etdata As System.Windows.Forms.Label
    Friend WithEvents dataacc As GarbeTo.MiaData
    Friend WithEvents etimpo As System.Windows.Forms.Label
    Friend WithEvents timpo As System.Windows.Forms.TextBox
    Friend WithEvents etcausale As System.Windows.Forms.Label
    Friend WithEvents cmbCausali As System.Windows.Forms.ComboBox
    Friend WithEvents etnota As System.Windows.Forms.Label
    Friend WithEvents txtCausale As GarbeTo.MyTextBox
    Friend WithEvents btnConf As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.etdata = New System.Windows.Forms.Label()
        Me.dataacc = New GarbeTo.MiaData()
        Me.etimpo = New System.Windows.Forms.Label()
        Me.timpo = New System.Windows.Forms.TextBox()
        Me.etcausale = New System.Windows.Forms.Label()
        Me.cmbCausali = New System.Windows.Forms.ComboBox()
        Me.etnota = New System.Windows.Forms.Label()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.btnConf = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()

        Me.SuspendLayout()
        '
        'etdata
        '
        Me.etdata.Location = New System.Drawing.Point(12, 12)
        Me.etdata.Size = New System.Drawing.Size(110, 22)
        Me.etdata.AutoSize = False
        Me.etdata.Text = "DATA"
        Me.etdata.Name = "etdata"
        '
        'dataacc
        '
        Me.dataacc.Location = New System.Drawing.Point(124, 12)
        Me.dataacc.Size = New System.Drawing.Size(100, 22)
        Me.dataacc.TabIndex = 0
        Me.dataacc.Name = "dataacc"
        '
        'etimpo
        '
        Me.etimpo.Location = New System.Drawing.Point(12, 44)
        Me.etimpo.Size = New System.Drawing.Size(110, 22)
        Me.etimpo.AutoSize = False
        Me.etimpo.Text = "IMPORTO"
        Me.etimpo.Name = "etimpo"
        '
        'timpo
        '
        Me.timpo.Location = New System.Drawing.Point(124, 44)
        Me.timpo.Size = New System.Drawing.Size(120, 22)
        Me.timpo.TabIndex = 1
        Me.timpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.timpo.MaxLength = 12
        Me.timpo.Name = "timpo"
        '
        'etcausale
        '
        Me.etcausale.Location = New System.Drawing.Point(12, 76)
        Me.etcausale.Size = New System.Drawing.Size(110, 22)
        Me.etcausale.AutoSize = False
        Me.etcausale.Text = "CAUSALE"
        Me.etcausale.Name = "etcausale"
        '
        'cmbCausali
        '
        Me.cmbCausali.Location = New System.Drawing.Point(124, 76)
        Me.cmbCausali.Size = New System.Drawing.Size(360, 22)
        Me.cmbCausali.TabIndex = 2
        Me.cmbCausali.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausali.Name = "cmbCausali"
        '
        'etnota
        '
        Me.etnota.Location = New System.Drawing.Point(12, 108)
        Me.etnota.Size = New System.Drawing.Size(110, 22)
        Me.etnota.AutoSize = False
        Me.etnota.Text = "NOTA"
        Me.etnota.Name = "etnota"
        '
        'txtCausale
        '
        Me.txtCausale.Location = New System.Drawing.Point(124, 108)
        Me.txtCausale.Size = New System.Drawing.Size(360, 22)
        Me.txtCausale.TabIndex = 3
        Me.txtCausale.MaxLength = 100
        Me.txtCausale.Name = "txtCausale"
        '
        'btnConf
        '
        Me.btnConf.Location = New System.Drawing.Point(384, 170)
        Me.btnConf.Size = New System.Drawing.Size(45, 45)
        Me.btnConf.TabIndex = 4
        Me.btnConf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btnConf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConf.Name = "btnConf"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(439, 170)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 5
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'firstAcco
        '
        Me.ClientSize = New System.Drawing.Size(500, 230)
        Me.Controls.Add(Me.etdata)
        Me.Controls.Add(Me.dataacc)
        Me.Controls.Add(Me.etimpo)
        Me.Controls.Add(Me.timpo)
        Me.Controls.Add(Me.etcausale)
        Me.Controls.Add(Me.cmbCausali)
        Me.Controls.Add(Me.etnota)
        Me.Controls.Add(Me.txtCausale)
        Me.Controls.Add(Me.btnConf)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "firstAcco"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Primo Acconto"

        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
