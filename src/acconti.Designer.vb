<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class acconti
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
    Friend WithEvents etlnome As System.Windows.Forms.Label
    Friend WithEvents etlcodaut As System.Windows.Forms.Label
    Friend WithEvents etldatareg As System.Windows.Forms.Label
    Friend WithEvents etltipoiscr As System.Windows.Forms.Label
    Friend WithEvents etlpatente As System.Windows.Forms.Label
    Friend WithEvents ettel As System.Windows.Forms.Label
    Friend WithEvents txttel As System.Windows.Forms.TextBox
    Friend WithEvents etemail As System.Windows.Forms.Label
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents eleAcconti As System.Windows.Forms.DataGridView
    Friend WithEvents etimpo As System.Windows.Forms.Label
    Friend WithEvents etcausale As System.Windows.Forms.Label
    Friend WithEvents etautos As System.Windows.Forms.Label
    Friend WithEvents etiva As System.Windows.Forms.Label
    Friend WithEvents etpagam As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnPdf As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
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
        Me.ettel = New System.Windows.Forms.Label()
        Me.txttel = New System.Windows.Forms.TextBox()
        Me.etemail = New System.Windows.Forms.Label()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.eleAcconti = New System.Windows.Forms.DataGridView()
        Me.etimpo = New System.Windows.Forms.Label()
        Me.timpo = New System.Windows.Forms.TextBox()
        Me.etcausale = New System.Windows.Forms.Label()
        Me.cmbCausali = New System.Windows.Forms.ComboBox()
        Me.txtFree = New GarbeTo.MyTextBox()
        Me.etautos = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.etiva = New System.Windows.Forms.Label()
        Me.cmbIva = New System.Windows.Forms.ComboBox()
        Me.cmbIvacod = New System.Windows.Forms.ComboBox()
        Me.etpagam = New System.Windows.Forms.Label()
        Me.cmbPagam = New System.Windows.Forms.ComboBox()
        Me.txtIdade = New System.Windows.Forms.TextBox()
        Me.txtDataade = New System.Windows.Forms.TextBox()
        Me.txtdatarif = New System.Windows.Forms.TextBox()
        Me.txtriferim = New System.Windows.Forms.TextBox()
        Me.txttiposco = New System.Windows.Forms.TextBox()
        Me.rtTesta = New System.Windows.Forms.RichTextBox()
        Me.rtBody = New System.Windows.Forms.RichTextBox()
        Me.rtEsenzione = New System.Windows.Forms.RichTextBox()
        Me.rtFinale = New System.Windows.Forms.RichTextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.BtnPdf = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.eleAcconti, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ettel
        '
        Me.ettel.Location = New System.Drawing.Point(12, 100)
        Me.ettel.Size = New System.Drawing.Size(80, 22)
        Me.ettel.AutoSize = False
        Me.ettel.Text = "TEL."
        Me.ettel.Name = "ettel"
        '
        'txttel
        '
        Me.txttel.Location = New System.Drawing.Point(94, 100)
        Me.txttel.Size = New System.Drawing.Size(140, 22)
        Me.txttel.ReadOnly = True
        Me.txttel.Name = "txttel"
        '
        'etemail
        '
        Me.etemail.Location = New System.Drawing.Point(242, 100)
        Me.etemail.Size = New System.Drawing.Size(80, 22)
        Me.etemail.AutoSize = False
        Me.etemail.Text = "EMAIL"
        Me.etemail.Name = "etemail"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(324, 100)
        Me.txtemail.Size = New System.Drawing.Size(300, 22)
        Me.txtemail.ReadOnly = True
        Me.txtemail.Name = "txtemail"
        '
        'eleAcconti
        '
        Me.eleAcconti.Location = New System.Drawing.Point(12, 130)
        Me.eleAcconti.Size = New System.Drawing.Size(790, 250)
        Me.eleAcconti.TabIndex = 1
        Me.eleAcconti.AllowUserToAddRows = False
        Me.eleAcconti.AllowUserToDeleteRows = False
        Me.eleAcconti.MultiSelect = False
        Me.eleAcconti.ReadOnly = True
        Me.eleAcconti.RowHeadersVisible = False
        Me.eleAcconti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleAcconti.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.eleAcconti.Name = "eleAcconti"
        '
        'etimpo
        '
        Me.etimpo.Location = New System.Drawing.Point(12, 392)
        Me.etimpo.Size = New System.Drawing.Size(110, 22)
        Me.etimpo.AutoSize = False
        Me.etimpo.Text = "IMPORTO"
        Me.etimpo.Name = "etimpo"
        '
        'timpo
        '
        Me.timpo.Location = New System.Drawing.Point(124, 392)
        Me.timpo.Size = New System.Drawing.Size(120, 22)
        Me.timpo.TabIndex = 2
        Me.timpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.timpo.Name = "timpo"
        '
        'etcausale
        '
        Me.etcausale.Location = New System.Drawing.Point(252, 392)
        Me.etcausale.Size = New System.Drawing.Size(80, 22)
        Me.etcausale.AutoSize = False
        Me.etcausale.Text = "CAUSALE"
        Me.etcausale.Name = "etcausale"
        '
        'cmbCausali
        '
        Me.cmbCausali.Location = New System.Drawing.Point(334, 392)
        Me.cmbCausali.Size = New System.Drawing.Size(300, 22)
        Me.cmbCausali.TabIndex = 3
        Me.cmbCausali.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausali.Name = "cmbCausali"
        '
        'txtFree
        '
        Me.txtFree.Location = New System.Drawing.Point(334, 420)
        Me.txtFree.Size = New System.Drawing.Size(300, 22)
        Me.txtFree.TabIndex = 4
        Me.txtFree.Name = "txtFree"
        '
        'etautos
        '
        Me.etautos.Location = New System.Drawing.Point(12, 424)
        Me.etautos.Size = New System.Drawing.Size(110, 22)
        Me.etautos.AutoSize = False
        Me.etautos.Text = "AUTOSCUOLA"
        Me.etautos.Name = "etautos"
        '
        'codautos
        '
        Me.codautos.Location = New System.Drawing.Point(124, 424)
        Me.codautos.Size = New System.Drawing.Size(120, 22)
        Me.codautos.TabIndex = 5
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Name = "codautos"
        '
        'etiva
        '
        Me.etiva.Location = New System.Drawing.Point(12, 456)
        Me.etiva.Size = New System.Drawing.Size(110, 22)
        Me.etiva.AutoSize = False
        Me.etiva.Text = "IVA"
        Me.etiva.Name = "etiva"
        '
        'cmbIva
        '
        Me.cmbIva.Location = New System.Drawing.Point(124, 456)
        Me.cmbIva.Size = New System.Drawing.Size(300, 22)
        Me.cmbIva.TabIndex = 6
        Me.cmbIva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIva.Name = "cmbIva"
        '
        'cmbIvacod
        '
        Me.cmbIvacod.Location = New System.Drawing.Point(430, 456)
        Me.cmbIvacod.Size = New System.Drawing.Size(60, 22)
        Me.cmbIvacod.Visible = False
        Me.cmbIvacod.Name = "cmbIvacod"
        '
        'etpagam
        '
        Me.etpagam.Location = New System.Drawing.Point(12, 488)
        Me.etpagam.Size = New System.Drawing.Size(110, 22)
        Me.etpagam.AutoSize = False
        Me.etpagam.Text = "PAGAMENTO"
        Me.etpagam.Name = "etpagam"
        '
        'cmbPagam
        '
        Me.cmbPagam.Location = New System.Drawing.Point(124, 488)
        Me.cmbPagam.Size = New System.Drawing.Size(160, 22)
        Me.cmbPagam.TabIndex = 7
        Me.cmbPagam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPagam.Name = "cmbPagam"
        '
        'txtIdade
        '
        Me.txtIdade.Location = New System.Drawing.Point(300, 488)
        Me.txtIdade.Size = New System.Drawing.Size(60, 22)
        Me.txtIdade.Visible = False
        Me.txtIdade.Name = "txtIdade"
        '
        'txtDataade
        '
        Me.txtDataade.Location = New System.Drawing.Point(300, 488)
        Me.txtDataade.Size = New System.Drawing.Size(60, 22)
        Me.txtDataade.Visible = False
        Me.txtDataade.Name = "txtDataade"
        '
        'txtdatarif
        '
        Me.txtdatarif.Location = New System.Drawing.Point(300, 488)
        Me.txtdatarif.Size = New System.Drawing.Size(60, 22)
        Me.txtdatarif.Visible = False
        Me.txtdatarif.Name = "txtdatarif"
        '
        'txtriferim
        '
        Me.txtriferim.Location = New System.Drawing.Point(300, 488)
        Me.txtriferim.Size = New System.Drawing.Size(60, 22)
        Me.txtriferim.Visible = False
        Me.txtriferim.Name = "txtriferim"
        '
        'txttiposco
        '
        Me.txttiposco.Location = New System.Drawing.Point(300, 488)
        Me.txttiposco.Size = New System.Drawing.Size(60, 22)
        Me.txttiposco.Visible = False
        Me.txttiposco.Name = "txttiposco"
        '
        'rtTesta
        '
        Me.rtTesta.Location = New System.Drawing.Point(0, 0)
        Me.rtTesta.Size = New System.Drawing.Size(10, 10)
        Me.rtTesta.Visible = False
        Me.rtTesta.Name = "rtTesta"
        '
        'rtBody
        '
        Me.rtBody.Location = New System.Drawing.Point(0, 0)
        Me.rtBody.Size = New System.Drawing.Size(10, 10)
        Me.rtBody.Visible = False
        Me.rtBody.Name = "rtBody"
        '
        'rtEsenzione
        '
        Me.rtEsenzione.Location = New System.Drawing.Point(0, 0)
        Me.rtEsenzione.Size = New System.Drawing.Size(10, 10)
        Me.rtEsenzione.Visible = False
        Me.rtEsenzione.Name = "rtEsenzione"
        '
        'rtFinale
        '
        Me.rtFinale.Location = New System.Drawing.Point(0, 0)
        Me.rtFinale.Size = New System.Drawing.Size(10, 10)
        Me.rtFinale.Visible = False
        Me.rtFinale.Name = "rtFinale"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(592, 540)
        Me.btnAdd.Size = New System.Drawing.Size(45, 45)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.BackgroundImage = Global.GarbeTo.My.Resources.Resources.add
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAdd.Name = "btnAdd"
        '
        'BtnPdf
        '
        Me.BtnPdf.Location = New System.Drawing.Point(647, 540)
        Me.BtnPdf.Size = New System.Drawing.Size(45, 45)
        Me.BtnPdf.TabIndex = 9
        Me.BtnPdf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.stampante
        Me.BtnPdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPdf.Name = "BtnPdf"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(702, 540)
        Me.Button2.Size = New System.Drawing.Size(45, 45)
        Me.Button2.TabIndex = 10
        Me.Button2.BackgroundImage = Global.GarbeTo.My.Resources.Resources.saldoana
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Name = "Button2"
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(757, 540)
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 11
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Name = "btmback"
        '
        'acconti
        '
        Me.ClientSize = New System.Drawing.Size(820, 600)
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
        Me.Controls.Add(Me.ettel)
        Me.Controls.Add(Me.txttel)
        Me.Controls.Add(Me.etemail)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.eleAcconti)
        Me.Controls.Add(Me.etimpo)
        Me.Controls.Add(Me.timpo)
        Me.Controls.Add(Me.etcausale)
        Me.Controls.Add(Me.cmbCausali)
        Me.Controls.Add(Me.txtFree)
        Me.Controls.Add(Me.etautos)
        Me.Controls.Add(Me.codautos)
        Me.Controls.Add(Me.etiva)
        Me.Controls.Add(Me.cmbIva)
        Me.Controls.Add(Me.cmbIvacod)
        Me.Controls.Add(Me.etpagam)
        Me.Controls.Add(Me.cmbPagam)
        Me.Controls.Add(Me.txtIdade)
        Me.Controls.Add(Me.txtDataade)
        Me.Controls.Add(Me.txtdatarif)
        Me.Controls.Add(Me.txtriferim)
        Me.Controls.Add(Me.txttiposco)
        Me.Controls.Add(Me.rtTesta)
        Me.Controls.Add(Me.rtBody)
        Me.Controls.Add(Me.rtEsenzione)
        Me.Controls.Add(Me.rtFinale)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.BtnPdf)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "acconti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acconti Iscritto"
        CType(Me.eleAcconti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
