<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfPrezzi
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
    Friend WithEvents etsigla As System.Windows.Forms.Label
    Friend WithEvents cmbSigla As System.Windows.Forms.ComboBox
    Friend WithEvents lsigla As System.Windows.Forms.Label
    Friend WithEvents etfree As System.Windows.Forms.Label
    Friend WithEvents txtFree As GarbeTo.MyTextBox
    Friend WithEvents etimpo As System.Windows.Forms.Label
    Friend WithEvents impo As System.Windows.Forms.TextBox
    Friend WithEvents etescl As System.Windows.Forms.Label
    Friend WithEvents txtnEscl As System.Windows.Forms.TextBox
    Friend WithEvents btnConf As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.etsigla = New System.Windows.Forms.Label()
        Me.cmbSigla = New System.Windows.Forms.ComboBox()
        Me.lsigla = New System.Windows.Forms.Label()
        Me.etfree = New System.Windows.Forms.Label()
        Me.txtFree = New GarbeTo.MyTextBox()
        Me.etimpo = New System.Windows.Forms.Label()
        Me.impo = New System.Windows.Forms.TextBox()
        Me.etescl = New System.Windows.Forms.Label()
        Me.txtnEscl = New System.Windows.Forms.TextBox()
        Me.btnConf = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()

        Me.SuspendLayout()
        '
        'etsigla
        '
        Me.etsigla.Location = New System.Drawing.Point(12, 12)
        Me.etsigla.Size = New System.Drawing.Size(130, 22)
        Me.etsigla.AutoSize = False
        Me.etsigla.Text = "ADDEBITO"
        Me.etsigla.Name = "etsigla"
        '
        'cmbSigla
        '
        Me.cmbSigla.Location = New System.Drawing.Point(144, 12)
        Me.cmbSigla.Size = New System.Drawing.Size(60, 22)
        Me.cmbSigla.TabIndex = 0
        Me.cmbSigla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSigla.Name = "cmbSigla"
        '
        'lsigla
        '
        Me.lsigla.Location = New System.Drawing.Point(210, 12)
        Me.lsigla.Size = New System.Drawing.Size(340, 22)
        Me.lsigla.Name = "lsigla"
        '
        'etfree
        '
        Me.etfree.Location = New System.Drawing.Point(12, 44)
        Me.etfree.Size = New System.Drawing.Size(130, 22)
        Me.etfree.AutoSize = False
        Me.etfree.Text = "DESCRIZIONE"
        Me.etfree.Name = "etfree"
        '
        'txtFree
        '
        Me.txtFree.Location = New System.Drawing.Point(144, 44)
        Me.txtFree.Size = New System.Drawing.Size(400, 22)
        Me.txtFree.TabIndex = 1
        Me.txtFree.MaxLength = 100
        Me.txtFree.Name = "txtFree"
        '
        'etimpo
        '
        Me.etimpo.Location = New System.Drawing.Point(12, 76)
        Me.etimpo.Size = New System.Drawing.Size(130, 22)
        Me.etimpo.AutoSize = False
        Me.etimpo.Text = "IMPORTO"
        Me.etimpo.Name = "etimpo"
        '
        'impo
        '
        Me.impo.Location = New System.Drawing.Point(144, 76)
        Me.impo.Size = New System.Drawing.Size(120, 22)
        Me.impo.TabIndex = 2
        Me.impo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.impo.MaxLength = 12
        Me.impo.Name = "impo"
        '
        'etescl
        '
        Me.etescl.Location = New System.Drawing.Point(12, 108)
        Me.etescl.Size = New System.Drawing.Size(130, 22)
        Me.etescl.AutoSize = False
        Me.etescl.Text = "N° COMPRESI"
        Me.etescl.Name = "etescl"
        '
        'txtnEscl
        '
        Me.txtnEscl.Location = New System.Drawing.Point(144, 108)
        Me.txtnEscl.Size = New System.Drawing.Size(60, 22)
        Me.txtnEscl.TabIndex = 3
        Me.txtnEscl.MaxLength = 3
        Me.txtnEscl.Name = "txtnEscl"
        '
        'btnConf
        '
        Me.btnConf.Location = New System.Drawing.Point(444, 170)
        Me.btnConf.Size = New System.Drawing.Size(45, 45)
        Me.btnConf.TabIndex = 4
        Me.btnConf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btnConf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConf.Name = "btnConf"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(499, 170)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 5
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'ConfPrezzi
        '
        Me.ClientSize = New System.Drawing.Size(560, 230)
        Me.Controls.Add(Me.etsigla)
        Me.Controls.Add(Me.cmbSigla)
        Me.Controls.Add(Me.lsigla)
        Me.Controls.Add(Me.etfree)
        Me.Controls.Add(Me.txtFree)
        Me.Controls.Add(Me.etimpo)
        Me.Controls.Add(Me.impo)
        Me.Controls.Add(Me.etescl)
        Me.Controls.Add(Me.txtnEscl)
        Me.Controls.Add(Me.btnConf)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfPrezzi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Voce di Listino"

        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
