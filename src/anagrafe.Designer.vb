Partial Class anagrafe
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.fraiscr = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnWA = New System.Windows.Forms.Button()
        Me.BTMRECU = New System.Windows.Forms.Button()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleAnoes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ncol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleDataNascita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleTipoIscrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotrich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleDataRegis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecqcposs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecqcrich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecatpat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elePat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenpatposs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elefoto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elefirma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idiscritnew = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.brnArchiviaRipristina = New System.Windows.Forms.Button()
        Me.btnFoglirosa = New System.Windows.Forms.Button()
        Me.btnPatenti = New System.Windows.Forms.Button()
        Me.btmedit = New System.Windows.Forms.Button()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.fraric = New System.Windows.Forms.GroupBox()
        Me.cbAutosc = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbtipisigle = New System.Windows.Forms.ComboBox()
        Me.cmbTipi = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nome = New System.Windows.Forms.TextBox()
        Me.cogno = New System.Windows.Forms.TextBox()
        Me.ordine = New System.Windows.Forms.Label()
        Me.PanIscriz = New System.Windows.Forms.Panel()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.btnRiepilogo = New System.Windows.Forms.Button()
        Me.CheckCaptcha = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnSeleziona = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.panFRPAT = New System.Windows.Forms.Panel()
        Me.tipArch = New System.Windows.Forms.ComboBox()
        Me.Labcaptcha = New System.Windows.Forms.Label()
        Me.panscad = New System.Windows.Forms.Panel()
        Me.picCheckCaptcha = New System.Windows.Forms.PictureBox()
        Me.mesiScad = New System.Windows.Forms.ComboBox()
        Me.labscad2 = New System.Windows.Forms.Label()
        Me.picunCheckCaptcha = New System.Windows.Forms.PictureBox()
        Me.labscad = New System.Windows.Forms.Label()
        Me.cmbpat = New System.Windows.Forms.ComboBox()
        Me.cmbpatsigle = New System.Windows.Forms.ComboBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fraiscr.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraric.SuspendLayout()
        Me.PanIscriz.SuspendLayout()
        Me.panFRPAT.SuspendLayout()
        Me.panscad.SuspendLayout()
        CType(Me.picCheckCaptcha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picunCheckCaptcha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraiscr
        '
        Me.fraiscr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraiscr.BackColor = System.Drawing.Color.Navy
        Me.fraiscr.Controls.Add(Me.Panel1)
        Me.fraiscr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fraiscr.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraiscr.ForeColor = System.Drawing.Color.Yellow
        Me.fraiscr.Location = New System.Drawing.Point(13, 112)
        Me.fraiscr.Name = "fraiscr"
        Me.fraiscr.Size = New System.Drawing.Size(1031, 387)
        Me.fraiscr.TabIndex = 1
        Me.fraiscr.TabStop = False
        Me.fraiscr.Text = " Iscrizioni Presenti in Archivio "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnWA)
        Me.Panel1.Controls.Add(Me.BTMRECU)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtTel)
        Me.Panel1.Controls.Add(Me.firma)
        Me.Panel1.Controls.Add(Me.eleIscritti)
        Me.Panel1.Controls.Add(Me.foto)
        Me.Panel1.Controls.Add(Me.brnArchiviaRipristina)
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(6, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1018, 356)
        Me.Panel1.TabIndex = 2
        '
        'btnWA
        '
        Me.btnWA.BackColor = System.Drawing.SystemColors.Control
        Me.btnWA.BackgroundImage = Global.GarbeTo.My.Resources.Resources.whap
        Me.btnWA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnWA.FlatAppearance.BorderSize = 3
        Me.btnWA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnWA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnWA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWA.ForeColor = System.Drawing.Color.Black
        Me.btnWA.Location = New System.Drawing.Point(393, 317)
        Me.btnWA.Name = "btnWA"
        Me.btnWA.Size = New System.Drawing.Size(36, 36)
        Me.btnWA.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnWA, "Avvia la Chat su WhatsApp se installato su pc")
        Me.btnWA.UseVisualStyleBackColor = False
        '
        'BTMRECU
        '
        Me.BTMRECU.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BTMRECU.BackgroundImage = Global.GarbeTo.My.Resources.Resources.cercaomo
        Me.BTMRECU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTMRECU.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BTMRECU.FlatAppearance.BorderSize = 3
        Me.BTMRECU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTMRECU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTMRECU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTMRECU.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTMRECU.ForeColor = System.Drawing.Color.Black
        Me.BTMRECU.Location = New System.Drawing.Point(331, 321)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(55, 28)
        Me.BTMRECU.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.BTMRECU, "Ricerca tra i recapiti telefonici quelli che contengono i numeri digitati")
        Me.BTMRECU.UseVisualStyleBackColor = False
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(533, 323)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(297, 25)
        Me.txtEmail.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(456, 326)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 22)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "EMAIL"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(6, 326)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 22)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "REC. TELEFONICO"
        '
        'txtTel
        '
        Me.txtTel.BackColor = System.Drawing.Color.White
        Me.txtTel.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTel.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTel.Location = New System.Drawing.Point(197, 323)
        Me.txtTel.MaxLength = 40
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(128, 25)
        Me.txtTel.TabIndex = 1
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(846, 210)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 18
        Me.firma.TabStop = False
        '
        'eleIscritti
        '
        Me.eleIscritti.AllowUserToAddRows = False
        Me.eleIscritti.AllowUserToDeleteRows = False
        Me.eleIscritti.AllowUserToResizeColumns = False
        Me.eleIscritti.AllowUserToResizeRows = False
        Me.eleIscritti.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleIscritti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleIscritti.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleIscritti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.eleIscritti.ColumnHeadersHeight = 50
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.eleAnoes, Me.ncol, Me.eleCodaut, Me.eleCognome, Me.eleNome, Me.eleDataNascita, Me.eleTipoIscrizione, Me.elemotrich, Me.eleDataRegis, Me.elecqcposs, Me.elecqcrich, Me.elecatpat, Me.elePat, Me.elenpatposs, Me.elescad, Me.elecodf, Me.elefoto, Me.elefirma, Me.idiscritnew, Me.elenote})
        Me.eleIscritti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.eleIscritti.EnableHeadersVisualStyles = False
        Me.eleIscritti.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleIscritti.Location = New System.Drawing.Point(8, 9)
        Me.eleIscritti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleIscritti.MultiSelect = False
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.ReadOnly = True
        Me.eleIscritti.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIscritti.RowHeadersVisible = False
        Me.eleIscritti.RowTemplate.Height = 20
        Me.eleIscritti.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.ShowCellErrors = False
        Me.eleIscritti.Size = New System.Drawing.Size(822, 305)
        Me.eleIscritti.StandardTab = True
        Me.eleIscritti.TabIndex = 0
        '
        'codcand
        '
        Me.codcand.DataPropertyName = "cod_ana"
        Me.codcand.HeaderText = "codice"
        Me.codcand.Name = "codcand"
        Me.codcand.ReadOnly = True
        Me.codcand.Visible = False
        '
        'eleAnoes
        '
        Me.eleAnoes.DataPropertyName = "anoes"
        Me.eleAnoes.HeaderText = "Anoesami"
        Me.eleAnoes.Name = "eleAnoes"
        Me.eleAnoes.ReadOnly = True
        Me.eleAnoes.Visible = False
        '
        'ncol
        '
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ncol.DefaultCellStyle = DataGridViewCellStyle102
        Me.ncol.HeaderText = "N°"
        Me.ncol.Name = "ncol"
        Me.ncol.ReadOnly = True
        Me.ncol.Visible = False
        Me.ncol.Width = 50
        '
        'eleCodaut
        '
        Me.eleCodaut.DataPropertyName = "codautos"
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle103.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle103.NullValue = Nothing
        Me.eleCodaut.DefaultCellStyle = DataGridViewCellStyle103
        Me.eleCodaut.HeaderText = "COD. AUTOS."
        Me.eleCodaut.Name = "eleCodaut"
        Me.eleCodaut.ReadOnly = True
        Me.eleCodaut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleCodaut.Width = 50
        '
        'eleCognome
        '
        Me.eleCognome.DataPropertyName = "cogn"
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleCognome.DefaultCellStyle = DataGridViewCellStyle104
        Me.eleCognome.HeaderText = "COGNOME"
        Me.eleCognome.Name = "eleCognome"
        Me.eleCognome.ReadOnly = True
        Me.eleCognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleCognome.Width = 195
        '
        'eleNome
        '
        Me.eleNome.DataPropertyName = "nom"
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleNome.DefaultCellStyle = DataGridViewCellStyle105
        Me.eleNome.HeaderText = "NOME"
        Me.eleNome.Name = "eleNome"
        Me.eleNome.ReadOnly = True
        Me.eleNome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleNome.Width = 195
        '
        'eleDataNascita
        '
        Me.eleDataNascita.DataPropertyName = "datan"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleDataNascita.DefaultCellStyle = DataGridViewCellStyle106
        Me.eleDataNascita.HeaderText = "DATA NASCITA"
        Me.eleDataNascita.Name = "eleDataNascita"
        Me.eleDataNascita.ReadOnly = True
        Me.eleDataNascita.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleDataNascita.Width = 70
        '
        'eleTipoIscrizione
        '
        Me.eleTipoIscrizione.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleTipoIscrizione.DefaultCellStyle = DataGridViewCellStyle107
        Me.eleTipoIscrizione.HeaderText = "TIPO ISCRIZIONE"
        Me.eleTipoIscrizione.Name = "eleTipoIscrizione"
        Me.eleTipoIscrizione.ReadOnly = True
        Me.eleTipoIscrizione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleTipoIscrizione.Width = 150
        '
        'elemotrich
        '
        Me.elemotrich.DataPropertyName = "rich"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elemotrich.DefaultCellStyle = DataGridViewCellStyle1
        Me.elemotrich.HeaderText = "TIPO CORSO RICHIESTO"
        Me.elemotrich.Name = "elemotrich"
        Me.elemotrich.ReadOnly = True
        Me.elemotrich.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.elemotrich.Visible = False
        Me.elemotrich.Width = 190
        '
        'eleDataRegis
        '
        Me.eleDataRegis.DataPropertyName = "datiscr"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleDataRegis.DefaultCellStyle = DataGridViewCellStyle2
        Me.eleDataRegis.HeaderText = "DATA INSERIM."
        Me.eleDataRegis.Name = "eleDataRegis"
        Me.eleDataRegis.ReadOnly = True
        Me.eleDataRegis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleDataRegis.Width = 70
        '
        'elecqcposs
        '
        Me.elecqcposs.DataPropertyName = "tipocqc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elecqcposs.DefaultCellStyle = DataGridViewCellStyle3
        Me.elecqcposs.HeaderText = "CQC POSS."
        Me.elecqcposs.Name = "elecqcposs"
        Me.elecqcposs.ReadOnly = True
        Me.elecqcposs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.elecqcposs.Visible = False
        '
        'elecqcrich
        '
        Me.elecqcrich.DataPropertyName = "cqcrich"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elecqcrich.DefaultCellStyle = DataGridViewCellStyle4
        Me.elecqcrich.HeaderText = "CQC RICH."
        Me.elecqcrich.Name = "elecqcrich"
        Me.elecqcrich.ReadOnly = True
        Me.elecqcrich.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecqcrich.Visible = False
        '
        'elecatpat
        '
        Me.elecatpat.DataPropertyName = "categpat"
        Me.elecatpat.HeaderText = "CATEG. PAT."
        Me.elecatpat.Name = "elecatpat"
        Me.elecatpat.ReadOnly = True
        Me.elecatpat.Visible = False
        '
        'elePat
        '
        Me.elePat.DataPropertyName = "patrich"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elePat.DefaultCellStyle = DataGridViewCellStyle5
        Me.elePat.HeaderText = "PAT. RICH."
        Me.elePat.Name = "elePat"
        Me.elePat.ReadOnly = True
        Me.elePat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.elePat.Width = 70
        '
        'elenpatposs
        '
        Me.elenpatposs.DataPropertyName = "npatposs"
        Me.elenpatposs.HeaderText = "N° PAT. POSS."
        Me.elenpatposs.Name = "elenpatposs"
        Me.elenpatposs.ReadOnly = True
        Me.elenpatposs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenpatposs.Visible = False
        '
        'elescad
        '
        Me.elescad.DataPropertyName = "SCADFR"
        Me.elescad.HeaderText = "SCADENZA"
        Me.elescad.Name = "elescad"
        Me.elescad.ReadOnly = True
        Me.elescad.Visible = False
        Me.elescad.Width = 70
        '
        'elecodf
        '
        Me.elecodf.DataPropertyName = "codfis"
        Me.elecodf.HeaderText = "codice fiscale"
        Me.elecodf.Name = "elecodf"
        Me.elecodf.ReadOnly = True
        Me.elecodf.Visible = False
        '
        'elefoto
        '
        Me.elefoto.DataPropertyName = "foto"
        Me.elefoto.HeaderText = "foto"
        Me.elefoto.Name = "elefoto"
        Me.elefoto.ReadOnly = True
        Me.elefoto.Visible = False
        Me.elefoto.Width = 70
        '
        'elefirma
        '
        Me.elefirma.DataPropertyName = "firma"
        Me.elefirma.HeaderText = "firma"
        Me.elefirma.Name = "elefirma"
        Me.elefirma.ReadOnly = True
        Me.elefirma.Visible = False
        '
        'idiscritnew
        '
        Me.idiscritnew.DataPropertyName = "idiscritnew"
        Me.idiscritnew.HeaderText = "Column1"
        Me.idiscritnew.Name = "idiscritnew"
        Me.idiscritnew.ReadOnly = True
        Me.idiscritnew.Visible = False
        '
        'elenote
        '
        Me.elenote.DataPropertyName = "txtnote"
        Me.elenote.HeaderText = "note"
        Me.elenote.Name = "elenote"
        Me.elenote.ReadOnly = True
        Me.elenote.Visible = False
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(849, 9)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 17
        Me.foto.TabStop = False
        '
        'brnArchiviaRipristina
        '
        Me.brnArchiviaRipristina.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.brnArchiviaRipristina.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.brnArchiviaRipristina.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.brnArchiviaRipristina.FlatAppearance.BorderSize = 3
        Me.brnArchiviaRipristina.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.brnArchiviaRipristina.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.brnArchiviaRipristina.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.brnArchiviaRipristina.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brnArchiviaRipristina.Location = New System.Drawing.Point(841, 257)
        Me.brnArchiviaRipristina.Name = "brnArchiviaRipristina"
        Me.brnArchiviaRipristina.Size = New System.Drawing.Size(174, 70)
        Me.brnArchiviaRipristina.TabIndex = 5
        Me.brnArchiviaRipristina.TabStop = False
        Me.brnArchiviaRipristina.Text = "Sposta in 'Archivio Storico'"
        Me.ToolTip1.SetToolTip(Me.brnArchiviaRipristina, "Sposta/Ripristina iscrizione")
        Me.brnArchiviaRipristina.UseVisualStyleBackColor = False
        '
        'btnFoglirosa
        '
        Me.btnFoglirosa.BackColor = System.Drawing.SystemColors.Control
        Me.btnFoglirosa.BackgroundImage = Global.GarbeTo.My.Resources.Resources.statino
        Me.btnFoglirosa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFoglirosa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnFoglirosa.FlatAppearance.BorderSize = 3
        Me.btnFoglirosa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFoglirosa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFoglirosa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFoglirosa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFoglirosa.Location = New System.Drawing.Point(18, 7)
        Me.btnFoglirosa.Name = "btnFoglirosa"
        Me.btnFoglirosa.Size = New System.Drawing.Size(246, 80)
        Me.btnFoglirosa.TabIndex = 16
        Me.btnFoglirosa.Text = "FOGLI  ROSA"
        Me.btnFoglirosa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFoglirosa.UseVisualStyleBackColor = False
        '
        'btnPatenti
        '
        Me.btnPatenti.BackColor = System.Drawing.Color.Yellow
        Me.btnPatenti.BackgroundImage = Global.GarbeTo.My.Resources.Resources.patente
        Me.btnPatenti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPatenti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPatenti.FlatAppearance.BorderSize = 3
        Me.btnPatenti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPatenti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPatenti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPatenti.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPatenti.Location = New System.Drawing.Point(76, 7)
        Me.btnPatenti.Name = "btnPatenti"
        Me.btnPatenti.Size = New System.Drawing.Size(131, 80)
        Me.btnPatenti.TabIndex = 17
        Me.btnPatenti.Text = "PATENTI"
        Me.btnPatenti.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPatenti.UseVisualStyleBackColor = False
        '
        'btmedit
        '
        Me.btmedit.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmedit.BackgroundImage = Global.GarbeTo.My.Resources.Resources.modifica
        Me.btmedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmedit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmedit.FlatAppearance.BorderSize = 3
        Me.btmedit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmedit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmedit.Location = New System.Drawing.Point(304, 10)
        Me.btmedit.Name = "btmedit"
        Me.btmedit.Size = New System.Drawing.Size(81, 81)
        Me.btmedit.TabIndex = 1
        Me.btmedit.TabStop = False
        Me.btmedit.Text = " "
        Me.ToolTip1.SetToolTip(Me.btmedit, "Avvia la modifica dei dati dell'iscritto selezionato")
        Me.btmedit.UseVisualStyleBackColor = False
        '
        'btmadd
        '
        Me.btmadd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmadd.BackgroundImage = Global.GarbeTo.My.Resources.Resources.add
        Me.btmadd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmadd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmadd.FlatAppearance.BorderSize = 3
        Me.btmadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmadd.Location = New System.Drawing.Point(179, 10)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(81, 81)
        Me.btmadd.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.btmadd, "Avvia la registrazione di una nuova iscrizione")
        Me.btmadd.UseVisualStyleBackColor = False
        '
        'btmdel
        '
        Me.btmdel.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmdel.BackgroundImage = Global.GarbeTo.My.Resources.Resources.divieto
        Me.btmdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmdel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmdel.FlatAppearance.BorderSize = 3
        Me.btmdel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmdel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmdel.Location = New System.Drawing.Point(605, 10)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(81, 81)
        Me.btmdel.TabIndex = 2
        Me.btmdel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btmdel, "Cancella l'iscritto selezionato")
        Me.btmdel.UseVisualStyleBackColor = False
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmback.FlatAppearance.BorderSize = 3
        Me.btmback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(13, 512)
        Me.btmback.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(81, 81)
        Me.btmback.TabIndex = 0
        Me.btmback.UseVisualStyleBackColor = False
        '
        'fraric
        '
        Me.fraric.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraric.BackColor = System.Drawing.Color.Navy
        Me.fraric.Controls.Add(Me.cbAutosc)
        Me.fraric.Controls.Add(Me.Label7)
        Me.fraric.Controls.Add(Me.Label3)
        Me.fraric.Controls.Add(Me.cmbtipisigle)
        Me.fraric.Controls.Add(Me.cmbTipi)
        Me.fraric.Controls.Add(Me.Label2)
        Me.fraric.Controls.Add(Me.Label1)
        Me.fraric.Controls.Add(Me.Label4)
        Me.fraric.Controls.Add(Me.nome)
        Me.fraric.Controls.Add(Me.cogno)
        Me.fraric.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fraric.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraric.ForeColor = System.Drawing.Color.Yellow
        Me.fraric.Location = New System.Drawing.Point(13, 7)
        Me.fraric.Name = "fraric"
        Me.fraric.Size = New System.Drawing.Size(768, 94)
        Me.fraric.TabIndex = 0
        Me.fraric.TabStop = False
        Me.fraric.Text = " Filtro Ricerca Archivio "
        '
        'cbAutosc
        '
        Me.cbAutosc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAutosc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAutosc.FormattingEnabled = True
        Me.cbAutosc.ItemHeight = 17
        Me.cbAutosc.Items.AddRange(New Object() {"TUTTE"})
        Me.cbAutosc.Location = New System.Drawing.Point(14, 63)
        Me.cbAutosc.Name = "cbAutosc"
        Me.cbAutosc.Size = New System.Drawing.Size(75, 25)
        Me.cbAutosc.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(10, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 19)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "AUTOSC."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(680, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 19)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "PATENTE"
        '
        'cmbtipisigle
        '
        Me.cmbtipisigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtipisigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtipisigle.FormattingEnabled = True
        Me.cmbtipisigle.ItemHeight = 17
        Me.cmbtipisigle.Items.AddRange(New Object() {"", "(tipoiscrn='IN' or tipoiscrn='PR' or tipoiscrn = 'RE')", "tipoiscrn='CV'", "tipoiscrn='CM'", "(tipoiscrn='S|' or tipoiscrn='Y|' or tipoiscrn='D|' or tipoiscrn = 'L|' or tipoiscrn ='R|')", "(tipoiscrn='E|' or tipoiscrn='M|')", "tipoiscrn='PC'", "tipoiscrn='CC'", "tipoiscrn='AD'", "tipoiscrn='EG'", "tipoiscrn='RP'", "tipoiscrn='PI'", "tipoiscrn='GA'", "tipoiscrn='CQ'", "tipoiscrn='PP'", "tipoiscrn='PN'", "tipoiscrn='CA'"})
        Me.cmbtipisigle.Location = New System.Drawing.Point(444, 18)
        Me.cmbtipisigle.Name = "cmbtipisigle"
        Me.cmbtipisigle.Size = New System.Drawing.Size(216, 25)
        Me.cmbtipisigle.TabIndex = 60
        Me.cmbtipisigle.Visible = False
        '
        'cmbTipi
        '
        Me.cmbTipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipi.FormattingEnabled = True
        Me.cmbTipi.ItemHeight = 17
        Me.cmbTipi.Items.AddRange(New Object() {"TUTTI", "RILASCI PER ESAME", "CONFERME VALIDITA'", "CERTIFICATI MEDICI", "DUPLICATI PATENTE", "CONVERSIONI PATENTE", "PATENTE C.Q.C.", "C.Q.C. CARD", "ARCHIVO DATI", "ESERCITAZIONI GUIDE", "RECUPERI PUNTI", "PERMESSI INTERNAZ.", "GUIDE ACCOMPAGNATE", "CORSI C.Q.C.", "PERMESSI PROVVISORI", "PATENTE NAUTICA", "CORSI A.D.R."})
        Me.cmbTipi.Location = New System.Drawing.Point(444, 63)
        Me.cmbTipi.Name = "cmbTipi"
        Me.cmbTipi.Size = New System.Drawing.Size(216, 25)
        Me.cmbTipi.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(440, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 19)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "TIPO ISCRIZIONE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(278, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 19)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "NOME"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(110, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 19)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "COGNOME"
        '
        'nome
        '
        Me.nome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nome.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome.Location = New System.Drawing.Point(277, 63)
        Me.nome.MaxLength = 40
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(150, 25)
        Me.nome.TabIndex = 2
        '
        'cogno
        '
        Me.cogno.BackColor = System.Drawing.Color.White
        Me.cogno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cogno.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cogno.Location = New System.Drawing.Point(110, 63)
        Me.cogno.MaxLength = 40
        Me.cogno.Name = "cogno"
        Me.cogno.Size = New System.Drawing.Size(150, 25)
        Me.cogno.TabIndex = 1
        '
        'ordine
        '
        Me.ordine.AutoSize = True
        Me.ordine.Location = New System.Drawing.Point(441, 154)
        Me.ordine.Name = "ordine"
        Me.ordine.Size = New System.Drawing.Size(0, 13)
        Me.ordine.TabIndex = 12
        '
        'PanIscriz
        '
        Me.PanIscriz.Controls.Add(Me.btmNote)
        Me.PanIscriz.Controls.Add(Me.btmedit)
        Me.PanIscriz.Controls.Add(Me.btnRiepilogo)
        Me.PanIscriz.Controls.Add(Me.btmadd)
        Me.PanIscriz.Controls.Add(Me.btmdel)
        Me.PanIscriz.Controls.Add(Me.CheckCaptcha)
        Me.PanIscriz.Location = New System.Drawing.Point(350, 506)
        Me.PanIscriz.Name = "PanIscriz"
        Me.PanIscriz.Size = New System.Drawing.Size(694, 91)
        Me.PanIscriz.TabIndex = 14
        '
        'btmNote
        '
        Me.btmNote.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmNote.BackgroundImage = Global.GarbeTo.My.Resources.Resources.noteana
        Me.btmNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmNote.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmNote.FlatAppearance.BorderSize = 3
        Me.btmNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmNote.Location = New System.Drawing.Point(44, 10)
        Me.btmNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmNote.Name = "btmNote"
        Me.btmNote.Size = New System.Drawing.Size(81, 81)
        Me.btmNote.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.btmNote, "Mostra taccuino note per questo iscritto")
        Me.btmNote.UseVisualStyleBackColor = False
        '
        'btnRiepilogo
        '
        Me.btnRiepilogo.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnRiepilogo.BackgroundImage = Global.GarbeTo.My.Resources.Resources.riepilogo
        Me.btnRiepilogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRiepilogo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRiepilogo.FlatAppearance.BorderSize = 3
        Me.btnRiepilogo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRiepilogo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRiepilogo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRiepilogo.Location = New System.Drawing.Point(429, 10)
        Me.btnRiepilogo.Name = "btnRiepilogo"
        Me.btnRiepilogo.Size = New System.Drawing.Size(81, 81)
        Me.btnRiepilogo.TabIndex = 3
        Me.btnRiepilogo.TabStop = False
        Me.btnRiepilogo.Text = " "
        Me.ToolTip1.SetToolTip(Me.btnRiepilogo, "Visualizza scheda riepilogativa")
        Me.btnRiepilogo.UseVisualStyleBackColor = False
        '
        'CheckCaptcha
        '
        Me.CheckCaptcha.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckCaptcha.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCaptcha.ForeColor = System.Drawing.Color.LawnGreen
        Me.CheckCaptcha.Location = New System.Drawing.Point(391, -1)
        Me.CheckCaptcha.Name = "CheckCaptcha"
        Me.CheckCaptcha.Size = New System.Drawing.Size(220, 74)
        Me.CheckCaptcha.TabIndex = 62
        Me.CheckCaptcha.Text = "Captcha Automatico"
        Me.CheckCaptcha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckCaptcha.UseVisualStyleBackColor = True
        Me.CheckCaptcha.Visible = False
        '
        'BtnSeleziona
        '
        Me.BtnSeleziona.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnSeleziona.BackgroundImage = Global.GarbeTo.My.Resources.Resources.seleziona
        Me.BtnSeleziona.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnSeleziona.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnSeleziona.FlatAppearance.BorderSize = 3
        Me.BtnSeleziona.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnSeleziona.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSeleziona.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSeleziona.Location = New System.Drawing.Point(511, 505)
        Me.BtnSeleziona.Name = "BtnSeleziona"
        Me.BtnSeleziona.Size = New System.Drawing.Size(103, 92)
        Me.BtnSeleziona.TabIndex = 1
        Me.BtnSeleziona.Tag = " "
        Me.ToolTip1.SetToolTip(Me.BtnSeleziona, "Seleziona l'iscritto")
        Me.BtnSeleziona.UseVisualStyleBackColor = False
        Me.BtnSeleziona.Visible = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImage = Global.GarbeTo.My.Resources.Resources.riepilogo
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(298, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 81)
        Me.Button1.TabIndex = 18
        Me.Button1.TabStop = False
        Me.Button1.Text = " "
        Me.ToolTip1.SetToolTip(Me.Button1, "Visualizza scheda riepilogativa")
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'panFRPAT
        '
        Me.panFRPAT.Controls.Add(Me.Button1)
        Me.panFRPAT.Controls.Add(Me.btnFoglirosa)
        Me.panFRPAT.Controls.Add(Me.btnPatenti)
        Me.panFRPAT.Location = New System.Drawing.Point(552, 506)
        Me.panFRPAT.Name = "panFRPAT"
        Me.panFRPAT.Size = New System.Drawing.Size(392, 91)
        Me.panFRPAT.TabIndex = 16
        Me.panFRPAT.Visible = False
        '
        'tipArch
        '
        Me.tipArch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipArch.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipArch.FormattingEnabled = True
        Me.tipArch.ItemHeight = 32
        Me.tipArch.Items.AddRange(New Object() {"ATTUALE", "STORICO", "ENTRAMBI"})
        Me.tipArch.Location = New System.Drawing.Point(803, 58)
        Me.tipArch.Name = "tipArch"
        Me.tipArch.Size = New System.Drawing.Size(239, 40)
        Me.tipArch.TabIndex = 58
        '
        'Labcaptcha
        '
        Me.Labcaptcha.AutoSize = True
        Me.Labcaptcha.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labcaptcha.ForeColor = System.Drawing.Color.Yellow
        Me.Labcaptcha.Location = New System.Drawing.Point(795, 25)
        Me.Labcaptcha.Name = "Labcaptcha"
        Me.Labcaptcha.Size = New System.Drawing.Size(254, 31)
        Me.Labcaptcha.TabIndex = 55
        Me.Labcaptcha.Text = "ARCHIVIO IN USO"
        Me.Labcaptcha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panscad
        '
        Me.panscad.Controls.Add(Me.picCheckCaptcha)
        Me.panscad.Controls.Add(Me.mesiScad)
        Me.panscad.Controls.Add(Me.labscad2)
        Me.panscad.Controls.Add(Me.picunCheckCaptcha)
        Me.panscad.Controls.Add(Me.labscad)
        Me.panscad.Location = New System.Drawing.Point(122, 509)
        Me.panscad.Name = "panscad"
        Me.panscad.Size = New System.Drawing.Size(374, 88)
        Me.panscad.TabIndex = 59
        Me.panscad.Visible = False
        '
        'picCheckCaptcha
        '
        Me.picCheckCaptcha.BackgroundImage = Global.GarbeTo.My.Resources.Resources.checked
        Me.picCheckCaptcha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCheckCaptcha.Location = New System.Drawing.Point(89, 33)
        Me.picCheckCaptcha.Name = "picCheckCaptcha"
        Me.picCheckCaptcha.Size = New System.Drawing.Size(63, 49)
        Me.picCheckCaptcha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCheckCaptcha.TabIndex = 58
        Me.picCheckCaptcha.TabStop = False
        Me.picCheckCaptcha.Visible = False
        '
        'mesiScad
        '
        Me.mesiScad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mesiScad.Enabled = False
        Me.mesiScad.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mesiScad.FormattingEnabled = True
        Me.mesiScad.Items.AddRange(New Object() {"1", "2", "3"})
        Me.mesiScad.Location = New System.Drawing.Point(291, 42)
        Me.mesiScad.Name = "mesiScad"
        Me.mesiScad.Size = New System.Drawing.Size(49, 39)
        Me.mesiScad.TabIndex = 61
        '
        'labscad2
        '
        Me.labscad2.AutoSize = True
        Me.labscad2.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labscad2.ForeColor = System.Drawing.Color.Yellow
        Me.labscad2.Location = New System.Drawing.Point(158, 56)
        Me.labscad2.Name = "labscad2"
        Me.labscad2.Size = New System.Drawing.Size(127, 26)
        Me.labscad2.TabIndex = 60
        Me.labscad2.Text = "TRA MESI"
        Me.labscad2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picunCheckCaptcha
        '
        Me.picunCheckCaptcha.BackColor = System.Drawing.Color.Transparent
        Me.picunCheckCaptcha.BackgroundImage = Global.GarbeTo.My.Resources.Resources.uncheked
        Me.picunCheckCaptcha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picunCheckCaptcha.Location = New System.Drawing.Point(89, 33)
        Me.picunCheckCaptcha.Name = "picunCheckCaptcha"
        Me.picunCheckCaptcha.Size = New System.Drawing.Size(63, 49)
        Me.picunCheckCaptcha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picunCheckCaptcha.TabIndex = 59
        Me.picunCheckCaptcha.TabStop = False
        '
        'labscad
        '
        Me.labscad.AutoSize = True
        Me.labscad.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labscad.ForeColor = System.Drawing.Color.Yellow
        Me.labscad.Location = New System.Drawing.Point(1, 1)
        Me.labscad.Name = "labscad"
        Me.labscad.Size = New System.Drawing.Size(380, 26)
        Me.labscad.TabIndex = 56
        Me.labscad.Text = "MOSTRA PROSSIME SCADENZE"
        Me.labscad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbpat
        '
        Me.cmbpat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpat.FormattingEnabled = True
        Me.cmbpat.ItemHeight = 17
        Me.cmbpat.Items.AddRange(New Object() {"TUTTE", "AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "E", "KA/KB"})
        Me.cmbpat.Location = New System.Drawing.Point(689, 70)
        Me.cmbpat.Name = "cmbpat"
        Me.cmbpat.Size = New System.Drawing.Size(86, 25)
        Me.cmbpat.TabIndex = 4
        '
        'cmbpatsigle
        '
        Me.cmbpatsigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpatsigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatsigle.FormattingEnabled = True
        Me.cmbpatsigle.ItemHeight = 17
        Me.cmbpatsigle.Items.AddRange(New Object() {"", "and patrich='AM'", "and patrich='A1'", "and patrich='A2'", "and patrich='A'", "and patrich='B1'", "and patrich='B'", "and patrich='C1'", "and patrich='C'", "and patrich='D1'", "and patrich='D'", "and patrich like '%E'", "and (patrich='KA' or patrich='KB')"})
        Me.cmbpatsigle.Location = New System.Drawing.Point(679, 20)
        Me.cmbpatsigle.Name = "cmbpatsigle"
        Me.cmbpatsigle.Size = New System.Drawing.Size(85, 25)
        Me.cmbpatsigle.TabIndex = 62
        Me.cmbpatsigle.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cod_all"
        Me.DataGridViewTextBoxColumn1.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "anoes"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "codaut"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn3.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 65
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cogn"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn4.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "nom"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn5.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "datan"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn6.HeaderText = "DATA NASCITA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "tipoiscr"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn7.HeaderText = "TIPO ISCRIZIONE"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "datiscr"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn8.HeaderText = "DATA INSERIM."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "patrich"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn9.HeaderText = "PAT. RICH."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "statoprat"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn10.HeaderText = "STATO PRATICA"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 260
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "npatposs"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn11.HeaderText = "npatposs"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 260
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "categpat"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn12.HeaderText = "catpat"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "categpat"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn13.HeaderText = "catpat"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "statoprat"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn14.HeaderText = "STATO PRATICA"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 260
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "npatposs"
        Me.DataGridViewTextBoxColumn15.HeaderText = "N° PAT. POSS."
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "firma"
        Me.DataGridViewTextBoxColumn16.HeaderText = "firma"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "idiscritnew"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 70
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "idiscritnew"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 70
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "idiscritnew"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "idiscritnew"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "txtnote"
        Me.DataGridViewTextBoxColumn21.HeaderText = "note"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'anagrafe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1057, 603)
        Me.Controls.Add(Me.BtnSeleziona)
        Me.Controls.Add(Me.cmbpatsigle)
        Me.Controls.Add(Me.cmbpat)
        Me.Controls.Add(Me.tipArch)
        Me.Controls.Add(Me.ordine)
        Me.Controls.Add(Me.Labcaptcha)
        Me.Controls.Add(Me.fraric)
        Me.Controls.Add(Me.btmback)
        Me.Controls.Add(Me.fraiscr)
        Me.Controls.Add(Me.panscad)
        Me.Controls.Add(Me.PanIscriz)
        Me.Controls.Add(Me.panFRPAT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "anagrafe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Anagrafica"
        Me.fraiscr.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraric.ResumeLayout(False)
        Me.fraric.PerformLayout()
        Me.PanIscriz.ResumeLayout(False)
        Me.panFRPAT.ResumeLayout(False)
        Me.panFRPAT.PerformLayout()
        Me.panscad.ResumeLayout(False)
        Me.panscad.PerformLayout()
        CType(Me.picCheckCaptcha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picunCheckCaptcha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
