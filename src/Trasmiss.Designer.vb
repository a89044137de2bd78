Partial Class Trasmiss
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Trasmiss))
		Me.StampRinnovi = New System.Windows.Forms.GroupBox()
		Me.picstamrinn3 = New System.Windows.Forms.PictureBox()
		Me.picstamrinn2 = New System.Windows.Forms.PictureBox()
		Me.picstamrinn1 = New System.Windows.Forms.PictureBox()
		Me.stamrinn2 = New System.Windows.Forms.CheckBox()
		Me.stamrinn3 = New System.Windows.Forms.CheckBox()
		Me.stamrinn1 = New System.Windows.Forms.CheckBox()
		Me.stampe = New System.Windows.Forms.GroupBox()
		Me.picstam3 = New System.Windows.Forms.PictureBox()
		Me.picstam2 = New System.Windows.Forms.PictureBox()
		Me.picstam4 = New System.Windows.Forms.PictureBox()
		Me.picstam1 = New System.Windows.Forms.PictureBox()
		Me.stam4 = New System.Windows.Forms.CheckBox()
		Me.stam2 = New System.Windows.Forms.CheckBox()
		Me.stam1 = New System.Windows.Forms.CheckBox()
		Me.stam3 = New System.Windows.Forms.CheckBox()
		Me.GroupRinnovo = New System.Windows.Forms.GroupBox()
		Me.picOprinn12 = New System.Windows.Forms.PictureBox()
		Me.picOprinn10 = New System.Windows.Forms.PictureBox()
		Me.picOprinn9 = New System.Windows.Forms.PictureBox()
		Me.picOprinn8 = New System.Windows.Forms.PictureBox()
		Me.picOprinn7 = New System.Windows.Forms.PictureBox()
		Me.picOprinn6 = New System.Windows.Forms.PictureBox()
		Me.picOprinn5 = New System.Windows.Forms.PictureBox()
		Me.picOprinn4 = New System.Windows.Forms.PictureBox()
		Me.picOprinn3 = New System.Windows.Forms.PictureBox()
		Me.picOprinn2 = New System.Windows.Forms.PictureBox()
		Me.Oprinn12 = New System.Windows.Forms.CheckBox()
		Me.Oprinn10 = New System.Windows.Forms.CheckBox()
		Me.Oprinn8 = New System.Windows.Forms.CheckBox()
		Me.Oprinn3 = New System.Windows.Forms.CheckBox()
		Me.Oprinn6 = New System.Windows.Forms.CheckBox()
		Me.Oprinn2 = New System.Windows.Forms.CheckBox()
		Me.Oprinn7 = New System.Windows.Forms.CheckBox()
		Me.Oprinn4 = New System.Windows.Forms.CheckBox()
		Me.Oprinn9 = New System.Windows.Forms.CheckBox()
		Me.Oprinn5 = New System.Windows.Forms.CheckBox()
		Me.picOprinn1 = New System.Windows.Forms.PictureBox()
		Me.Oprinn1 = New System.Windows.Forms.CheckBox()
		Me.picOprinn11 = New System.Windows.Forms.PictureBox()
		Me.Oprinn11 = New System.Windows.Forms.CheckBox()
		Me.GroupInterno = New System.Windows.Forms.GroupBox()
		Me.Picoperaz9 = New System.Windows.Forms.PictureBox()
		Me.operaz9 = New System.Windows.Forms.CheckBox()
		Me.Picoperaz8 = New System.Windows.Forms.PictureBox()
		Me.operaz8 = New System.Windows.Forms.CheckBox()
		Me.Picoperaz7 = New System.Windows.Forms.PictureBox()
		Me.operaz7 = New System.Windows.Forms.CheckBox()
		Me.Picoperaz6 = New System.Windows.Forms.PictureBox()
		Me.Picoperaz3 = New System.Windows.Forms.PictureBox()
		Me.Picoperaz2 = New System.Windows.Forms.PictureBox()
		Me.Picoperaz4 = New System.Windows.Forms.PictureBox()
		Me.picoperaz1 = New System.Windows.Forms.PictureBox()
		Me.operaz6 = New System.Windows.Forms.CheckBox()
		Me.operaz4 = New System.Windows.Forms.CheckBox()
		Me.operaz3 = New System.Windows.Forms.CheckBox()
		Me.operaz2 = New System.Windows.Forms.CheckBox()
		Me.operaz1 = New System.Windows.Forms.CheckBox()
		Me.Picoperaz5 = New System.Windows.Forms.PictureBox()
		Me.operaz5 = New System.Windows.Forms.CheckBox()
		Me.attesa = New System.Windows.Forms.GroupBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.request = New System.Windows.Forms.RichTextBox()
		Me.response = New System.Windows.Forms.RichTextBox()
		Me.annulla = New System.Windows.Forms.Button()
		Me.invio = New System.Windows.Forms.Button()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.btnStampa = New System.Windows.Forms.Button()
		Me.PanCredMedico = New System.Windows.Forms.Panel()
		Me.CancCredMedico = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.rispostaced = New System.Windows.Forms.RichTextBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.WEBVIS = New System.Windows.Forms.WebBrowser()
		Me.attesa2 = New System.Windows.Forms.GroupBox()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.prgProgress = New System.Windows.Forms.ProgressBar()
		Me.msgattesa = New System.Windows.Forms.Label()
		Me.base = New System.Windows.Forms.Panel()
		Me.GroupStampCerMed = New System.Windows.Forms.GroupBox()
		Me.picstamcermed2 = New System.Windows.Forms.PictureBox()
		Me.picstamcermed4 = New System.Windows.Forms.PictureBox()
		Me.picstamcermed3 = New System.Windows.Forms.PictureBox()
		Me.stamcermed4 = New System.Windows.Forms.CheckBox()
		Me.picstamcermed1 = New System.Windows.Forms.PictureBox()
		Me.stamcermed3 = New System.Windows.Forms.CheckBox()
		Me.stamcermed1 = New System.Windows.Forms.CheckBox()
		Me.stamcermed2 = New System.Windows.Forms.CheckBox()
		Me.GroupCertMed = New System.Windows.Forms.GroupBox()
		Me.picopmed2 = New System.Windows.Forms.PictureBox()
		Me.picopmed11 = New System.Windows.Forms.PictureBox()
		Me.picopmed7 = New System.Windows.Forms.PictureBox()
		Me.CheckBox1 = New System.Windows.Forms.CheckBox()
		Me.CheckBox2 = New System.Windows.Forms.CheckBox()
		Me.picopmed10 = New System.Windows.Forms.PictureBox()
		Me.picopmed9 = New System.Windows.Forms.PictureBox()
		Me.picopmed3 = New System.Windows.Forms.PictureBox()
		Me.opmed3 = New System.Windows.Forms.CheckBox()
		Me.opmed10 = New System.Windows.Forms.CheckBox()
		Me.opmed9 = New System.Windows.Forms.CheckBox()
		Me.opmed2 = New System.Windows.Forms.CheckBox()
		Me.picopmed1 = New System.Windows.Forms.PictureBox()
		Me.opmed1 = New System.Windows.Forms.CheckBox()
		Me.picopmed5 = New System.Windows.Forms.PictureBox()
		Me.picopmed6 = New System.Windows.Forms.PictureBox()
		Me.opmed6 = New System.Windows.Forms.CheckBox()
		Me.opmed5 = New System.Windows.Forms.CheckBox()
		Me.groupWebbrowser = New System.Windows.Forms.GroupBox()
		Me.Panbase = New System.Windows.Forms.Panel()
		Me.Panwebvis = New System.Windows.Forms.Panel()
		Me.btnBackWebbrowser = New System.Windows.Forms.Button()
		Me.response2 = New System.Windows.Forms.RichTextBox()
		Me.request2 = New System.Windows.Forms.RichTextBox()
		Me.StampRinnovi.SuspendLayout()
		CType(Me.picstamrinn3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstamrinn2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstamrinn1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.stampe.SuspendLayout()
		CType(Me.picstam3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstam2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstam4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstam1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupRinnovo.SuspendLayout()
		CType(Me.picOprinn12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picOprinn11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupInterno.SuspendLayout()
		CType(Me.Picoperaz9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picoperaz1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picoperaz5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.attesa.SuspendLayout()
		Me.PanCredMedico.SuspendLayout()
		Me.attesa2.SuspendLayout()
		Me.base.SuspendLayout()
		Me.GroupStampCerMed.SuspendLayout()
		CType(Me.picstamcermed2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstamcermed4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstamcermed3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picstamcermed1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupCertMed.SuspendLayout()
		CType(Me.picopmed2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picopmed6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.groupWebbrowser.SuspendLayout()
		Me.Panbase.SuspendLayout()
		Me.Panwebvis.SuspendLayout()
		Me.SuspendLayout()
		'
		'StampRinnovi
		'
		Me.StampRinnovi.BackColor = System.Drawing.Color.Navy
		Me.StampRinnovi.Controls.Add(Me.picstamrinn3)
		Me.StampRinnovi.Controls.Add(Me.picstamrinn2)
		Me.StampRinnovi.Controls.Add(Me.picstamrinn1)
		Me.StampRinnovi.Controls.Add(Me.stamrinn2)
		Me.StampRinnovi.Controls.Add(Me.stamrinn3)
		Me.StampRinnovi.Controls.Add(Me.stamrinn1)
		Me.StampRinnovi.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StampRinnovi.ForeColor = System.Drawing.Color.Yellow
		Me.StampRinnovi.Location = New System.Drawing.Point(10, 294)
		Me.StampRinnovi.Name = "StampRinnovi"
		Me.StampRinnovi.Size = New System.Drawing.Size(939, 82)
		Me.StampRinnovi.TabIndex = 7
		Me.StampRinnovi.TabStop = False
		Me.StampRinnovi.Text = " Opzioni Stampa "
		Me.StampRinnovi.Visible = False
		'
		'picstamrinn3
		'
		Me.picstamrinn3.BackgroundImage = My.Resources.Resources.checked
		Me.picstamrinn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamrinn3.Location = New System.Drawing.Point(700, 45)
		Me.picstamrinn3.Name = "picstamrinn3"
		Me.picstamrinn3.Size = New System.Drawing.Size(25, 25)
		Me.picstamrinn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamrinn3.TabIndex = 42
		Me.picstamrinn3.TabStop = False
		Me.picstamrinn3.Visible = False
		'
		'picstamrinn2
		'
		Me.picstamrinn2.BackgroundImage = My.Resources.Resources.checked
		Me.picstamrinn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamrinn2.Location = New System.Drawing.Point(343, 45)
		Me.picstamrinn2.Name = "picstamrinn2"
		Me.picstamrinn2.Size = New System.Drawing.Size(25, 25)
		Me.picstamrinn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamrinn2.TabIndex = 41
		Me.picstamrinn2.TabStop = False
		Me.picstamrinn2.Visible = False
		'
		'picstamrinn1
		'
		Me.picstamrinn1.BackgroundImage = My.Resources.Resources.checked
		Me.picstamrinn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamrinn1.Location = New System.Drawing.Point(13, 45)
		Me.picstamrinn1.Name = "picstamrinn1"
		Me.picstamrinn1.Size = New System.Drawing.Size(25, 25)
		Me.picstamrinn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamrinn1.TabIndex = 40
		Me.picstamrinn1.TabStop = False
		Me.picstamrinn1.Visible = False
		'
		'stamrinn2
		'
		Me.stamrinn2.AutoSize = True
		Me.stamrinn2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamrinn2.ForeColor = System.Drawing.Color.White
		Me.stamrinn2.Location = New System.Drawing.Point(353, 47)
		Me.stamrinn2.Name = "stamrinn2"
		Me.stamrinn2.Size = New System.Drawing.Size(297, 23)
		Me.stamrinn2.TabIndex = 14
		Me.stamrinn2.Text = "  ALLEGATO 1 (NON RINNOVABILE)"
		Me.stamrinn2.UseVisualStyleBackColor = True
		'
		'stamrinn3
		'
		Me.stamrinn3.AutoSize = True
		Me.stamrinn3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamrinn3.ForeColor = System.Drawing.Color.White
		Me.stamrinn3.Location = New System.Drawing.Point(700, 47)
		Me.stamrinn3.Name = "stamrinn3"
		Me.stamrinn3.Size = New System.Drawing.Size(214, 23)
		Me.stamrinn3.TabIndex = 15
		Me.stamrinn3.Text = "     FAC-SIMILE PATENTE"
		Me.stamrinn3.UseVisualStyleBackColor = True
		'
		'stamrinn1
		'
		Me.stamrinn1.AutoSize = True
		Me.stamrinn1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamrinn1.ForeColor = System.Drawing.Color.White
		Me.stamrinn1.Location = New System.Drawing.Point(18, 47)
		Me.stamrinn1.Name = "stamrinn1"
		Me.stamrinn1.Size = New System.Drawing.Size(268, 23)
		Me.stamrinn1.TabIndex = 13
		Me.stamrinn1.Text = "   STAMPA RICEVUTA RINNOVO"
		Me.stamrinn1.UseVisualStyleBackColor = True
		'
		'stampe
		'
		Me.stampe.BackColor = System.Drawing.Color.Navy
		Me.stampe.Controls.Add(Me.picstam3)
		Me.stampe.Controls.Add(Me.picstam2)
		Me.stampe.Controls.Add(Me.picstam4)
		Me.stampe.Controls.Add(Me.picstam1)
		Me.stampe.Controls.Add(Me.stam4)
		Me.stampe.Controls.Add(Me.stam2)
		Me.stampe.Controls.Add(Me.stam1)
		Me.stampe.Controls.Add(Me.stam3)
		Me.stampe.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stampe.ForeColor = System.Drawing.Color.Yellow
		Me.stampe.Location = New System.Drawing.Point(10, 292)
		Me.stampe.Name = "stampe"
		Me.stampe.Size = New System.Drawing.Size(939, 85)
		Me.stampe.TabIndex = 2
		Me.stampe.TabStop = False
		Me.stampe.Text = " Opzioni Stampa "
		'
		'picstam3
		'
		Me.picstam3.BackgroundImage = My.Resources.Resources.checked
		Me.picstam3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstam3.Location = New System.Drawing.Point(755, 41)
		Me.picstam3.Name = "picstam3"
		Me.picstam3.Size = New System.Drawing.Size(35, 32)
		Me.picstam3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstam3.TabIndex = 42
		Me.picstam3.TabStop = False
		Me.picstam3.Visible = False
		'
		'picstam2
		'
		Me.picstam2.BackgroundImage = My.Resources.Resources.checked
		Me.picstam2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstam2.Location = New System.Drawing.Point(516, 41)
		Me.picstam2.Name = "picstam2"
		Me.picstam2.Size = New System.Drawing.Size(35, 32)
		Me.picstam2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstam2.TabIndex = 41
		Me.picstam2.TabStop = False
		Me.picstam2.Visible = False
		'
		'picstam4
		'
		Me.picstam4.BackgroundImage = My.Resources.Resources.checked
		Me.picstam4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstam4.Location = New System.Drawing.Point(218, 41)
		Me.picstam4.Name = "picstam4"
		Me.picstam4.Size = New System.Drawing.Size(35, 32)
		Me.picstam4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstam4.TabIndex = 40
		Me.picstam4.TabStop = False
		Me.picstam4.Visible = False
		'
		'picstam1
		'
		Me.picstam1.BackgroundImage = My.Resources.Resources.checked
		Me.picstam1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstam1.Location = New System.Drawing.Point(8, 41)
		Me.picstam1.Name = "picstam1"
		Me.picstam1.Size = New System.Drawing.Size(35, 32)
		Me.picstam1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstam1.TabIndex = 39
		Me.picstam1.TabStop = False
		Me.picstam1.Visible = False
		'
		'stam4
		'
		Me.stam4.AutoSize = True
		Me.stam4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stam4.ForeColor = System.Drawing.Color.White
		Me.stam4.Location = New System.Drawing.Point(227, 50)
		Me.stam4.Name = "stam4"
		Me.stam4.Size = New System.Drawing.Size(269, 23)
		Me.stam4.TabIndex = 1
		Me.stam4.Text = "    MODELLO TT2112 - FIRMATO"
		Me.stam4.UseVisualStyleBackColor = True
		'
		'stam2
		'
		Me.stam2.AutoSize = True
		Me.stam2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stam2.ForeColor = System.Drawing.Color.White
		Me.stam2.Location = New System.Drawing.Point(525, 50)
		Me.stam2.Name = "stam2"
		Me.stam2.Size = New System.Drawing.Size(210, 23)
		Me.stam2.TabIndex = 2
		Me.stam2.Text = "    FAC-SIMILE PATENTE"
		Me.stam2.UseVisualStyleBackColor = True
		'
		'stam1
		'
		Me.stam1.AutoSize = True
		Me.stam1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stam1.ForeColor = System.Drawing.Color.White
		Me.stam1.Location = New System.Drawing.Point(17, 50)
		Me.stam1.Name = "stam1"
		Me.stam1.Size = New System.Drawing.Size(181, 23)
		Me.stam1.TabIndex = 0
		Me.stam1.Text = "    MODELLO TT2112"
		Me.stam1.UseVisualStyleBackColor = True
		'
		'stam3
		'
		Me.stam3.AutoSize = True
		Me.stam3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stam3.ForeColor = System.Drawing.Color.White
		Me.stam3.Location = New System.Drawing.Point(764, 50)
		Me.stam3.Name = "stam3"
		Me.stam3.Size = New System.Drawing.Size(153, 23)
		Me.stam3.TabIndex = 3
		Me.stam3.Text = "    FOGLIO ROSA"
		Me.stam3.UseVisualStyleBackColor = True
		'
		'GroupRinnovo
		'
		Me.GroupRinnovo.BackColor = System.Drawing.Color.Navy
		Me.GroupRinnovo.Controls.Add(Me.picOprinn12)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn10)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn9)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn8)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn7)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn6)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn5)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn4)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn3)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn2)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn12)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn10)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn8)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn3)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn6)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn2)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn7)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn4)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn9)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn5)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn1)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn1)
		Me.GroupRinnovo.Controls.Add(Me.picOprinn11)
		Me.GroupRinnovo.Controls.Add(Me.Oprinn11)
		Me.GroupRinnovo.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupRinnovo.ForeColor = System.Drawing.Color.Yellow
		Me.GroupRinnovo.Location = New System.Drawing.Point(9, 14)
		Me.GroupRinnovo.Name = "GroupRinnovo"
		Me.GroupRinnovo.Size = New System.Drawing.Size(940, 265)
		Me.GroupRinnovo.TabIndex = 6
		Me.GroupRinnovo.TabStop = False
		Me.GroupRinnovo.Text = " Operazione Richiesta "
		Me.GroupRinnovo.Visible = False
		'
		'picOprinn12
		'
		Me.picOprinn12.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn12.Location = New System.Drawing.Point(629, 222)
		Me.picOprinn12.Name = "picOprinn12"
		Me.picOprinn12.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn12.TabIndex = 47
		Me.picOprinn12.TabStop = False
		Me.picOprinn12.Visible = False
		'
		'picOprinn10
		'
		Me.picOprinn10.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn10.Location = New System.Drawing.Point(629, 101)
		Me.picOprinn10.Name = "picOprinn10"
		Me.picOprinn10.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn10.TabIndex = 45
		Me.picOprinn10.TabStop = False
		Me.picOprinn10.Visible = False
		'
		'picOprinn9
		'
		Me.picOprinn9.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn9.Location = New System.Drawing.Point(629, 44)
		Me.picOprinn9.Name = "picOprinn9"
		Me.picOprinn9.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn9.TabIndex = 44
		Me.picOprinn9.TabStop = False
		Me.picOprinn9.Visible = False
		'
		'picOprinn8
		'
		Me.picOprinn8.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn8.Location = New System.Drawing.Point(343, 222)
		Me.picOprinn8.Name = "picOprinn8"
		Me.picOprinn8.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn8.TabIndex = 43
		Me.picOprinn8.TabStop = False
		Me.picOprinn8.Visible = False
		'
		'picOprinn7
		'
		Me.picOprinn7.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn7.Location = New System.Drawing.Point(343, 164)
		Me.picOprinn7.Name = "picOprinn7"
		Me.picOprinn7.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn7.TabIndex = 42
		Me.picOprinn7.TabStop = False
		Me.picOprinn7.Visible = False
		'
		'picOprinn6
		'
		Me.picOprinn6.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn6.Location = New System.Drawing.Point(343, 101)
		Me.picOprinn6.Name = "picOprinn6"
		Me.picOprinn6.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn6.TabIndex = 41
		Me.picOprinn6.TabStop = False
		Me.picOprinn6.Visible = False
		'
		'picOprinn5
		'
		Me.picOprinn5.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn5.Location = New System.Drawing.Point(343, 44)
		Me.picOprinn5.Name = "picOprinn5"
		Me.picOprinn5.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn5.TabIndex = 40
		Me.picOprinn5.TabStop = False
		Me.picOprinn5.Visible = False
		'
		'picOprinn4
		'
		Me.picOprinn4.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn4.Location = New System.Drawing.Point(13, 222)
		Me.picOprinn4.Name = "picOprinn4"
		Me.picOprinn4.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn4.TabIndex = 39
		Me.picOprinn4.TabStop = False
		Me.picOprinn4.Visible = False
		'
		'picOprinn3
		'
		Me.picOprinn3.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn3.Location = New System.Drawing.Point(13, 164)
		Me.picOprinn3.Name = "picOprinn3"
		Me.picOprinn3.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn3.TabIndex = 38
		Me.picOprinn3.TabStop = False
		Me.picOprinn3.Visible = False
		'
		'picOprinn2
		'
		Me.picOprinn2.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn2.Location = New System.Drawing.Point(13, 101)
		Me.picOprinn2.Name = "picOprinn2"
		Me.picOprinn2.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn2.TabIndex = 37
		Me.picOprinn2.TabStop = False
		Me.picOprinn2.Visible = False
		'
		'Oprinn12
		'
		Me.Oprinn12.AutoSize = True
		Me.Oprinn12.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn12.ForeColor = System.Drawing.Color.White
		Me.Oprinn12.Location = New System.Drawing.Point(638, 225)
		Me.Oprinn12.Name = "Oprinn12"
		Me.Oprinn12.Size = New System.Drawing.Size(212, 23)
		Me.Oprinn12.TabIndex = 11
		Me.Oprinn12.Tag = "12"
		Me.Oprinn12.Text = "  SERVIZIO NON ATTIVO"
		Me.Oprinn12.UseVisualStyleBackColor = False
		'
		'Oprinn10
		'
		Me.Oprinn10.AutoSize = True
		Me.Oprinn10.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn10.ForeColor = System.Drawing.Color.White
		Me.Oprinn10.Location = New System.Drawing.Point(638, 104)
		Me.Oprinn10.Name = "Oprinn10"
		Me.Oprinn10.Size = New System.Drawing.Size(212, 23)
		Me.Oprinn10.TabIndex = 9
		Me.Oprinn10.Tag = "10"
		Me.Oprinn10.Text = "  SERVIZIO NON ATTIVO"
		Me.Oprinn10.UseVisualStyleBackColor = False
		'
		'Oprinn8
		'
		Me.Oprinn8.AutoSize = True
		Me.Oprinn8.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn8.ForeColor = System.Drawing.Color.White
		Me.Oprinn8.Location = New System.Drawing.Point(353, 225)
		Me.Oprinn8.Name = "Oprinn8"
		Me.Oprinn8.Size = New System.Drawing.Size(246, 23)
		Me.Oprinn8.TabIndex = 7
		Me.Oprinn8.Tag = "8"
		Me.Oprinn8.Text = " VISUALIZZA SECONDA FASE"
		Me.Oprinn8.UseVisualStyleBackColor = False
		'
		'Oprinn3
		'
		Me.Oprinn3.AutoSize = True
		Me.Oprinn3.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn3.ForeColor = System.Drawing.Color.White
		Me.Oprinn3.Location = New System.Drawing.Point(18, 167)
		Me.Oprinn3.Name = "Oprinn3"
		Me.Oprinn3.Size = New System.Drawing.Size(241, 23)
		Me.Oprinn3.TabIndex = 2
		Me.Oprinn3.Tag = "3"
		Me.Oprinn3.Text = "   MODIFICA FOTO E FIRMA"
		Me.Oprinn3.UseVisualStyleBackColor = False
		'
		'Oprinn6
		'
		Me.Oprinn6.AutoSize = True
		Me.Oprinn6.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn6.ForeColor = System.Drawing.Color.White
		Me.Oprinn6.Location = New System.Drawing.Point(353, 104)
		Me.Oprinn6.Name = "Oprinn6"
		Me.Oprinn6.Size = New System.Drawing.Size(221, 23)
		Me.Oprinn6.TabIndex = 5
		Me.Oprinn6.Tag = "6"
		Me.Oprinn6.Text = " MODIFICA DATI MEDICI"
		Me.Oprinn6.UseVisualStyleBackColor = False
		'
		'Oprinn2
		'
		Me.Oprinn2.AutoSize = True
		Me.Oprinn2.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn2.ForeColor = System.Drawing.Color.White
		Me.Oprinn2.Location = New System.Drawing.Point(18, 104)
		Me.Oprinn2.Name = "Oprinn2"
		Me.Oprinn2.Size = New System.Drawing.Size(281, 23)
		Me.Oprinn2.TabIndex = 1
		Me.Oprinn2.Tag = "2"
		Me.Oprinn2.Text = "   MODIFICA RECAPITO PATENTE"
		Me.Oprinn2.UseVisualStyleBackColor = False
		'
		'Oprinn7
		'
		Me.Oprinn7.AutoSize = True
		Me.Oprinn7.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn7.ForeColor = System.Drawing.Color.White
		Me.Oprinn7.Location = New System.Drawing.Point(353, 167)
		Me.Oprinn7.Name = "Oprinn7"
		Me.Oprinn7.Size = New System.Drawing.Size(233, 23)
		Me.Oprinn7.TabIndex = 6
		Me.Oprinn7.Tag = "7"
		Me.Oprinn7.Text = " MODIFICA FOTO E FIRMA"
		Me.Oprinn7.UseVisualStyleBackColor = False
		'
		'Oprinn4
		'
		Me.Oprinn4.AutoSize = True
		Me.Oprinn4.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn4.ForeColor = System.Drawing.Color.White
		Me.Oprinn4.Location = New System.Drawing.Point(18, 225)
		Me.Oprinn4.Name = "Oprinn4"
		Me.Oprinn4.Size = New System.Drawing.Size(300, 23)
		Me.Oprinn4.TabIndex = 3
		Me.Oprinn4.Tag = "4"
		Me.Oprinn4.Text = "   VISUALIZZA PRIMA FASE INVIATA"
		Me.Oprinn4.UseVisualStyleBackColor = False
		'
		'Oprinn9
		'
		Me.Oprinn9.AutoSize = True
		Me.Oprinn9.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn9.ForeColor = System.Drawing.Color.White
		Me.Oprinn9.Location = New System.Drawing.Point(638, 47)
		Me.Oprinn9.Name = "Oprinn9"
		Me.Oprinn9.Size = New System.Drawing.Size(279, 23)
		Me.Oprinn9.TabIndex = 8
		Me.Oprinn9.Tag = "9"
		Me.Oprinn9.Text = "  CANCELLA RICHIESTA INVIATA"
		Me.Oprinn9.UseVisualStyleBackColor = False
		'
		'Oprinn5
		'
		Me.Oprinn5.AutoSize = True
		Me.Oprinn5.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn5.ForeColor = System.Drawing.Color.White
		Me.Oprinn5.Location = New System.Drawing.Point(353, 47)
		Me.Oprinn5.Name = "Oprinn5"
		Me.Oprinn5.Size = New System.Drawing.Size(203, 23)
		Me.Oprinn5.TabIndex = 4
		Me.Oprinn5.Tag = "5"
		Me.Oprinn5.Text = "  INVIA SECONDA FASE"
		Me.Oprinn5.UseVisualStyleBackColor = False
		'
		'picOprinn1
		'
		Me.picOprinn1.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn1.Location = New System.Drawing.Point(13, 44)
		Me.picOprinn1.Name = "picOprinn1"
		Me.picOprinn1.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn1.TabIndex = 36
		Me.picOprinn1.TabStop = False
		Me.picOprinn1.Visible = False
		'
		'Oprinn1
		'
		Me.Oprinn1.AutoSize = True
		Me.Oprinn1.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn1.ForeColor = System.Drawing.Color.White
		Me.Oprinn1.Location = New System.Drawing.Point(18, 47)
		Me.Oprinn1.Name = "Oprinn1"
		Me.Oprinn1.Size = New System.Drawing.Size(184, 23)
		Me.Oprinn1.TabIndex = 0
		Me.Oprinn1.Tag = "1"
		Me.Oprinn1.Text = "   INVIA PRIMA FASE"
		Me.Oprinn1.UseVisualStyleBackColor = False
		'
		'picOprinn11
		'
		Me.picOprinn11.BackgroundImage = My.Resources.Resources.checked
		Me.picOprinn11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picOprinn11.Location = New System.Drawing.Point(629, 164)
		Me.picOprinn11.Name = "picOprinn11"
		Me.picOprinn11.Size = New System.Drawing.Size(25, 25)
		Me.picOprinn11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picOprinn11.TabIndex = 46
		Me.picOprinn11.TabStop = False
		Me.picOprinn11.Visible = False
		'
		'Oprinn11
		'
		Me.Oprinn11.AutoSize = True
		Me.Oprinn11.BackColor = System.Drawing.Color.Transparent
		Me.Oprinn11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Oprinn11.ForeColor = System.Drawing.Color.White
		Me.Oprinn11.Location = New System.Drawing.Point(638, 167)
		Me.Oprinn11.Name = "Oprinn11"
		Me.Oprinn11.Size = New System.Drawing.Size(212, 23)
		Me.Oprinn11.TabIndex = 10
		Me.Oprinn11.Tag = "11"
		Me.Oprinn11.Text = "  SERVIZIO NON ATTIVO"
		Me.Oprinn11.UseVisualStyleBackColor = False
		'
		'GroupInterno
		'
		Me.GroupInterno.BackColor = System.Drawing.Color.Navy
		Me.GroupInterno.Controls.Add(Me.Picoperaz9)
		Me.GroupInterno.Controls.Add(Me.operaz9)
		Me.GroupInterno.Controls.Add(Me.Picoperaz8)
		Me.GroupInterno.Controls.Add(Me.operaz8)
		Me.GroupInterno.Controls.Add(Me.Picoperaz7)
		Me.GroupInterno.Controls.Add(Me.operaz7)
		Me.GroupInterno.Controls.Add(Me.Picoperaz6)
		Me.GroupInterno.Controls.Add(Me.Picoperaz3)
		Me.GroupInterno.Controls.Add(Me.Picoperaz2)
		Me.GroupInterno.Controls.Add(Me.Picoperaz4)
		Me.GroupInterno.Controls.Add(Me.picoperaz1)
		Me.GroupInterno.Controls.Add(Me.operaz6)
		Me.GroupInterno.Controls.Add(Me.operaz4)
		Me.GroupInterno.Controls.Add(Me.operaz3)
		Me.GroupInterno.Controls.Add(Me.operaz2)
		Me.GroupInterno.Controls.Add(Me.operaz1)
		Me.GroupInterno.Controls.Add(Me.Picoperaz5)
		Me.GroupInterno.Controls.Add(Me.operaz5)
		Me.GroupInterno.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupInterno.ForeColor = System.Drawing.Color.Yellow
		Me.GroupInterno.Location = New System.Drawing.Point(10, 14)
		Me.GroupInterno.Name = "GroupInterno"
		Me.GroupInterno.Size = New System.Drawing.Size(939, 262)
		Me.GroupInterno.TabIndex = 1
		Me.GroupInterno.TabStop = False
		Me.GroupInterno.Text = " Operazione Richiesta "
		'
		'Picoperaz9
		'
		Me.Picoperaz9.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz9.Location = New System.Drawing.Point(666, 212)
		Me.Picoperaz9.Name = "Picoperaz9"
		Me.Picoperaz9.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz9.TabIndex = 46
		Me.Picoperaz9.TabStop = False
		Me.Picoperaz9.Visible = False
		'
		'operaz9
		'
		Me.operaz9.AutoSize = True
		Me.operaz9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz9.ForeColor = System.Drawing.Color.White
		Me.operaz9.Location = New System.Drawing.Point(675, 221)
		Me.operaz9.Name = "operaz9"
		Me.operaz9.Size = New System.Drawing.Size(220, 23)
		Me.operaz9.TabIndex = 8
		Me.operaz9.Text = "    SERVIZIO NON ATTIVO"
		Me.operaz9.UseVisualStyleBackColor = True
		'
		'Picoperaz8
		'
		Me.Picoperaz8.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz8.Location = New System.Drawing.Point(666, 143)
		Me.Picoperaz8.Name = "Picoperaz8"
		Me.Picoperaz8.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz8.TabIndex = 44
		Me.Picoperaz8.TabStop = False
		Me.Picoperaz8.Visible = False
		'
		'operaz8
		'
		Me.operaz8.AutoSize = True
		Me.operaz8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz8.ForeColor = System.Drawing.Color.White
		Me.operaz8.Location = New System.Drawing.Point(675, 152)
		Me.operaz8.Name = "operaz8"
		Me.operaz8.Size = New System.Drawing.Size(245, 23)
		Me.operaz8.TabIndex = 7
		Me.operaz8.Text = "    INSERIMENTO DATI C.I.A."
		Me.operaz8.UseVisualStyleBackColor = True
		'
		'Picoperaz7
		'
		Me.Picoperaz7.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz7.Location = New System.Drawing.Point(666, 77)
		Me.Picoperaz7.Name = "Picoperaz7"
		Me.Picoperaz7.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz7.TabIndex = 42
		Me.Picoperaz7.TabStop = False
		Me.Picoperaz7.Visible = False
		'
		'operaz7
		'
		Me.operaz7.AutoSize = True
		Me.operaz7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz7.ForeColor = System.Drawing.Color.White
		Me.operaz7.Location = New System.Drawing.Point(675, 86)
		Me.operaz7.Name = "operaz7"
		Me.operaz7.Size = New System.Drawing.Size(231, 23)
		Me.operaz7.TabIndex = 6
		Me.operaz7.Text = "    RICEVUTA SOSTITUTIVA"
		Me.operaz7.UseVisualStyleBackColor = True
		'
		'Picoperaz6
		'
		Me.Picoperaz6.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz6.Location = New System.Drawing.Point(348, 212)
		Me.Picoperaz6.Name = "Picoperaz6"
		Me.Picoperaz6.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz6.TabIndex = 40
		Me.Picoperaz6.TabStop = False
		Me.Picoperaz6.Visible = False
		'
		'Picoperaz3
		'
		Me.Picoperaz3.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz3.Location = New System.Drawing.Point(11, 212)
		Me.Picoperaz3.Name = "Picoperaz3"
		Me.Picoperaz3.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz3.TabIndex = 39
		Me.Picoperaz3.TabStop = False
		Me.Picoperaz3.Visible = False
		'
		'Picoperaz2
		'
		Me.Picoperaz2.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz2.Location = New System.Drawing.Point(11, 143)
		Me.Picoperaz2.Name = "Picoperaz2"
		Me.Picoperaz2.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz2.TabIndex = 37
		Me.Picoperaz2.TabStop = False
		Me.Picoperaz2.Visible = False
		'
		'Picoperaz4
		'
		Me.Picoperaz4.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz4.Location = New System.Drawing.Point(348, 77)
		Me.Picoperaz4.Name = "Picoperaz4"
		Me.Picoperaz4.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz4.TabIndex = 36
		Me.Picoperaz4.TabStop = False
		Me.Picoperaz4.Visible = False
		'
		'picoperaz1
		'
		Me.picoperaz1.BackgroundImage = My.Resources.Resources.checked
		Me.picoperaz1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picoperaz1.Location = New System.Drawing.Point(11, 77)
		Me.picoperaz1.Name = "picoperaz1"
		Me.picoperaz1.Size = New System.Drawing.Size(35, 32)
		Me.picoperaz1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picoperaz1.TabIndex = 35
		Me.picoperaz1.TabStop = False
		Me.picoperaz1.Visible = False
		'
		'operaz6
		'
		Me.operaz6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz6.ForeColor = System.Drawing.Color.White
		Me.operaz6.Location = New System.Drawing.Point(357, 207)
		Me.operaz6.Name = "operaz6"
		Me.operaz6.Size = New System.Drawing.Size(285, 50)
		Me.operaz6.TabIndex = 5
		Me.operaz6.Text = "    MOSTRA/STAMPA DETTAGLIO       DA PORTALE"
		Me.operaz6.UseVisualStyleBackColor = True
		'
		'operaz4
		'
		Me.operaz4.AutoSize = True
		Me.operaz4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz4.ForeColor = System.Drawing.Color.White
		Me.operaz4.Location = New System.Drawing.Point(357, 86)
		Me.operaz4.Name = "operaz4"
		Me.operaz4.Size = New System.Drawing.Size(294, 23)
		Me.operaz4.TabIndex = 3
		Me.operaz4.Text = "    VISUALIZZA RICHIESTA INVIATA"
		Me.operaz4.UseVisualStyleBackColor = True
		'
		'operaz3
		'
		Me.operaz3.AutoSize = True
		Me.operaz3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz3.ForeColor = System.Drawing.Color.White
		Me.operaz3.Location = New System.Drawing.Point(20, 221)
		Me.operaz3.Name = "operaz3"
		Me.operaz3.Size = New System.Drawing.Size(287, 23)
		Me.operaz3.TabIndex = 2
		Me.operaz3.Text = "    CANCELLA RICHIESTA INVIATA"
		Me.operaz3.UseVisualStyleBackColor = True
		'
		'operaz2
		'
		Me.operaz2.AutoSize = True
		Me.operaz2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz2.ForeColor = System.Drawing.Color.White
		Me.operaz2.Location = New System.Drawing.Point(20, 152)
		Me.operaz2.Name = "operaz2"
		Me.operaz2.Size = New System.Drawing.Size(284, 23)
		Me.operaz2.TabIndex = 1
		Me.operaz2.Text = "    MODIFICA RICHIESTA INVIATA"
		Me.operaz2.UseVisualStyleBackColor = True
		'
		'operaz1
		'
		Me.operaz1.AutoSize = True
		Me.operaz1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz1.ForeColor = System.Drawing.Color.White
		Me.operaz1.Location = New System.Drawing.Point(20, 86)
		Me.operaz1.Name = "operaz1"
		Me.operaz1.Size = New System.Drawing.Size(274, 23)
		Me.operaz1.TabIndex = 0
		Me.operaz1.Text = "    INVIA UNA NUOVA RICHIESTA"
		Me.operaz1.UseVisualStyleBackColor = True
		'
		'Picoperaz5
		'
		Me.Picoperaz5.BackgroundImage = My.Resources.Resources.checked
		Me.Picoperaz5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Picoperaz5.Location = New System.Drawing.Point(348, 143)
		Me.Picoperaz5.Name = "Picoperaz5"
		Me.Picoperaz5.Size = New System.Drawing.Size(35, 32)
		Me.Picoperaz5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Picoperaz5.TabIndex = 38
		Me.Picoperaz5.TabStop = False
		Me.Picoperaz5.Visible = False
		'
		'operaz5
		'
		Me.operaz5.AutoSize = True
		Me.operaz5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.operaz5.ForeColor = System.Drawing.Color.White
		Me.operaz5.Location = New System.Drawing.Point(357, 152)
		Me.operaz5.Name = "operaz5"
		Me.operaz5.Size = New System.Drawing.Size(245, 23)
		Me.operaz5.TabIndex = 4
		Me.operaz5.Text = "    MODIFICA FOTO E FIRMA"
		Me.operaz5.UseVisualStyleBackColor = True
		'
		'attesa
		'
		Me.attesa.Controls.Add(Me.Label2)
		Me.attesa.Location = New System.Drawing.Point(272, 50)
		Me.attesa.Name = "attesa"
		Me.attesa.Size = New System.Drawing.Size(431, 90)
		Me.attesa.TabIndex = 5
		Me.attesa.TabStop = False
		Me.attesa.Visible = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Yellow
		Me.Label2.Location = New System.Drawing.Point(4, 29)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(421, 50)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "Attendere ... invio richiesta in corso ..."
		'
		'request
		'
		Me.request.Location = New System.Drawing.Point(980, 17)
		Me.request.Name = "request"
		Me.request.Size = New System.Drawing.Size(355, 258)
		Me.request.TabIndex = 3
		Me.request.Text = ""
		Me.request.Visible = False
		'
		'response
		'
		Me.response.Location = New System.Drawing.Point(962, 300)
		Me.response.Name = "response"
		Me.response.Size = New System.Drawing.Size(401, 242)
		Me.response.TabIndex = 4
		Me.response.Text = ""
		Me.response.Visible = False
		'
		'annulla
		'
		Me.annulla.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.annulla.BackgroundImage = My.Resources.Resources.back
		Me.annulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.annulla.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.annulla.FlatAppearance.BorderSize = 3
		Me.annulla.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.annulla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.annulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.annulla.Location = New System.Drawing.Point(10, 385)
		Me.annulla.Name = "annulla"
		Me.annulla.Size = New System.Drawing.Size(68, 68)
		Me.annulla.TabIndex = 0
		Me.annulla.UseVisualStyleBackColor = False
		'
		'invio
		'
		Me.invio.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.invio.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.invio.FlatAppearance.BorderSize = 3
		Me.invio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.invio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.invio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.invio.Image = CType(resources.GetObject("invio.Image"), System.Drawing.Image)
		Me.invio.Location = New System.Drawing.Point(881, 385)
		Me.invio.Name = "invio"
		Me.invio.Size = New System.Drawing.Size(68, 68)
		Me.invio.TabIndex = 2
		Me.invio.UseVisualStyleBackColor = False
		'
		'btnStampa
		'
		Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.btnStampa.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnStampa.ForeColor = System.Drawing.Color.Black
		Me.btnStampa.Image = CType(resources.GetObject("btnStampa.Image"), System.Drawing.Image)
		Me.btnStampa.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.btnStampa.Location = New System.Drawing.Point(755, 524)
		Me.btnStampa.Name = "btnStampa"
		Me.btnStampa.Size = New System.Drawing.Size(167, 70)
		Me.btnStampa.TabIndex = 9
		Me.btnStampa.Text = "STAMPA PAGINA"
		Me.btnStampa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.ToolTip1.SetToolTip(Me.btnStampa, "Stampa direttamente la pagina visualizzazta")
		Me.btnStampa.UseVisualStyleBackColor = False
		'
		'PanCredMedico
		'
		Me.PanCredMedico.Controls.Add(Me.CancCredMedico)
		Me.PanCredMedico.Controls.Add(Me.Label1)
		Me.PanCredMedico.Location = New System.Drawing.Point(244, 388)
		Me.PanCredMedico.Name = "PanCredMedico"
		Me.PanCredMedico.Size = New System.Drawing.Size(472, 68)
		Me.PanCredMedico.TabIndex = 1
		Me.PanCredMedico.Visible = False
		'
		'CancCredMedico
		'
		Me.CancCredMedico.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.CancCredMedico.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.CancCredMedico.FlatAppearance.BorderSize = 3
		Me.CancCredMedico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.CancCredMedico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.CancCredMedico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CancCredMedico.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CancCredMedico.Location = New System.Drawing.Point(17, 27)
		Me.CancCredMedico.Name = "CancCredMedico"
		Me.CancCredMedico.Size = New System.Drawing.Size(443, 35)
		Me.CancCredMedico.TabIndex = 1
		Me.CancCredMedico.Text = "CANCELLA CREDENZIALI MEDICO"
		Me.CancCredMedico.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.CancCredMedico.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.LimeGreen
		Me.Label1.Location = New System.Drawing.Point(3, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(466, 27)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "CREDENZIALI MEDICO IN MEMORIA"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'rispostaced
		'
		Me.rispostaced.BackColor = System.Drawing.Color.White
		Me.rispostaced.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rispostaced.Location = New System.Drawing.Point(11, 515)
		Me.rispostaced.Name = "rispostaced"
		Me.rispostaced.ReadOnly = True
		Me.rispostaced.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
		Me.rispostaced.Size = New System.Drawing.Size(940, 90)
		Me.rispostaced.TabIndex = 6
		Me.rispostaced.Text = ""
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Yellow
		Me.Label3.Location = New System.Drawing.Point(8, 461)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(466, 27)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "RISPOSTA DAL C.E.D.  DI MOTORIZZAZIONE"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'WEBVIS
		'
		Me.WEBVIS.Dock = System.Windows.Forms.DockStyle.Fill
		Me.WEBVIS.Location = New System.Drawing.Point(0, 0)
		Me.WEBVIS.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WEBVIS.Name = "WEBVIS"
		Me.WEBVIS.ScriptErrorsSuppressed = True
		Me.WEBVIS.ScrollBarsEnabled = False
		Me.WEBVIS.Size = New System.Drawing.Size(922, 2029)
		Me.WEBVIS.TabIndex = 8
		'
		'attesa2
		'
		Me.attesa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.attesa2.Controls.Add(Me.Button2)
		Me.attesa2.Controls.Add(Me.prgProgress)
		Me.attesa2.Controls.Add(Me.msgattesa)
		Me.attesa2.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.attesa2.Location = New System.Drawing.Point(244, 61)
		Me.attesa2.Name = "attesa2"
		Me.attesa2.Size = New System.Drawing.Size(468, 183)
		Me.attesa2.TabIndex = 26
		Me.attesa2.TabStop = False
		Me.attesa2.Visible = False
		'
		'Button2
		'
		Me.Button2.AutoSize = True
		Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
		Me.Button2.Location = New System.Drawing.Point(191, 97)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(87, 76)
		Me.Button2.TabIndex = 0
		Me.Button2.UseVisualStyleBackColor = False
		'
		'prgProgress
		'
		Me.prgProgress.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.prgProgress.Location = New System.Drawing.Point(10, 69)
		Me.prgProgress.Name = "prgProgress"
		Me.prgProgress.Size = New System.Drawing.Size(448, 22)
		Me.prgProgress.TabIndex = 26
		'
		'msgattesa
		'
		Me.msgattesa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.msgattesa.ForeColor = System.Drawing.Color.White
		Me.msgattesa.Location = New System.Drawing.Point(6, 42)
		Me.msgattesa.Name = "msgattesa"
		Me.msgattesa.Size = New System.Drawing.Size(456, 24)
		Me.msgattesa.TabIndex = 25
		Me.msgattesa.Text = "Attendere Caricamento in Corso ......."
		Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'base
		'
		Me.base.Controls.Add(Me.PanCredMedico)
		Me.base.Controls.Add(Me.invio)
		Me.base.Controls.Add(Me.annulla)
		Me.base.Controls.Add(Me.GroupInterno)
		Me.base.Controls.Add(Me.stampe)
		Me.base.Controls.Add(Me.GroupRinnovo)
		Me.base.Controls.Add(Me.GroupStampCerMed)
		Me.base.Controls.Add(Me.StampRinnovi)
		Me.base.Controls.Add(Me.GroupCertMed)
		Me.base.Location = New System.Drawing.Point(2, 5)
		Me.base.Name = "base"
		Me.base.Size = New System.Drawing.Size(959, 456)
		Me.base.TabIndex = 27
		'
		'GroupStampCerMed
		'
		Me.GroupStampCerMed.BackColor = System.Drawing.Color.Navy
		Me.GroupStampCerMed.Controls.Add(Me.picstamcermed2)
		Me.GroupStampCerMed.Controls.Add(Me.picstamcermed4)
		Me.GroupStampCerMed.Controls.Add(Me.picstamcermed3)
		Me.GroupStampCerMed.Controls.Add(Me.stamcermed4)
		Me.GroupStampCerMed.Controls.Add(Me.picstamcermed1)
		Me.GroupStampCerMed.Controls.Add(Me.stamcermed3)
		Me.GroupStampCerMed.Controls.Add(Me.stamcermed1)
		Me.GroupStampCerMed.Controls.Add(Me.stamcermed2)
		Me.GroupStampCerMed.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupStampCerMed.ForeColor = System.Drawing.Color.Yellow
		Me.GroupStampCerMed.Location = New System.Drawing.Point(11, 292)
		Me.GroupStampCerMed.Name = "GroupStampCerMed"
		Me.GroupStampCerMed.Size = New System.Drawing.Size(939, 82)
		Me.GroupStampCerMed.TabIndex = 29
		Me.GroupStampCerMed.TabStop = False
		Me.GroupStampCerMed.Text = " Opzioni Stampa "
		Me.GroupStampCerMed.Visible = False
		'
		'picstamcermed2
		'
		Me.picstamcermed2.BackgroundImage = My.Resources.Resources.checked
		Me.picstamcermed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamcermed2.Location = New System.Drawing.Point(277, 38)
		Me.picstamcermed2.Name = "picstamcermed2"
		Me.picstamcermed2.Size = New System.Drawing.Size(35, 32)
		Me.picstamcermed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamcermed2.TabIndex = 67
		Me.picstamcermed2.TabStop = False
		Me.picstamcermed2.Visible = False
		'
		'picstamcermed4
		'
		Me.picstamcermed4.BackgroundImage = My.Resources.Resources.checked
		Me.picstamcermed4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamcermed4.Location = New System.Drawing.Point(740, 38)
		Me.picstamcermed4.Name = "picstamcermed4"
		Me.picstamcermed4.Size = New System.Drawing.Size(35, 32)
		Me.picstamcermed4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamcermed4.TabIndex = 70
		Me.picstamcermed4.TabStop = False
		Me.picstamcermed4.Visible = False
		'
		'picstamcermed3
		'
		Me.picstamcermed3.BackgroundImage = My.Resources.Resources.checked
		Me.picstamcermed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamcermed3.Location = New System.Drawing.Point(614, 38)
		Me.picstamcermed3.Name = "picstamcermed3"
		Me.picstamcermed3.Size = New System.Drawing.Size(35, 32)
		Me.picstamcermed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamcermed3.TabIndex = 69
		Me.picstamcermed3.TabStop = False
		Me.picstamcermed3.Visible = False
		'
		'stamcermed4
		'
		Me.stamcermed4.AutoSize = True
		Me.stamcermed4.BackColor = System.Drawing.Color.Transparent
		Me.stamcermed4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamcermed4.ForeColor = System.Drawing.Color.White
		Me.stamcermed4.Location = New System.Drawing.Point(740, 50)
		Me.stamcermed4.Name = "stamcermed4"
		Me.stamcermed4.Size = New System.Drawing.Size(178, 23)
		Me.stamcermed4.TabIndex = 68
		Me.stamcermed4.Text = "     TT2112 FIRMATO"
		Me.stamcermed4.UseVisualStyleBackColor = False
		'
		'picstamcermed1
		'
		Me.picstamcermed1.BackgroundImage = My.Resources.Resources.checked
		Me.picstamcermed1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picstamcermed1.Location = New System.Drawing.Point(18, 38)
		Me.picstamcermed1.Name = "picstamcermed1"
		Me.picstamcermed1.Size = New System.Drawing.Size(35, 32)
		Me.picstamcermed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picstamcermed1.TabIndex = 63
		Me.picstamcermed1.TabStop = False
		Me.picstamcermed1.Visible = False
		'
		'stamcermed3
		'
		Me.stamcermed3.AutoSize = True
		Me.stamcermed3.BackColor = System.Drawing.Color.Transparent
		Me.stamcermed3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamcermed3.ForeColor = System.Drawing.Color.White
		Me.stamcermed3.Location = New System.Drawing.Point(620, 50)
		Me.stamcermed3.Name = "stamcermed3"
		Me.stamcermed3.Size = New System.Drawing.Size(99, 23)
		Me.stamcermed3.TabIndex = 15
		Me.stamcermed3.Text = "     TT2112"
		Me.stamcermed3.UseVisualStyleBackColor = False
		'
		'stamcermed1
		'
		Me.stamcermed1.AutoSize = True
		Me.stamcermed1.BackColor = System.Drawing.Color.Transparent
		Me.stamcermed1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamcermed1.ForeColor = System.Drawing.Color.White
		Me.stamcermed1.Location = New System.Drawing.Point(29, 50)
		Me.stamcermed1.Name = "stamcermed1"
		Me.stamcermed1.Size = New System.Drawing.Size(219, 23)
		Me.stamcermed1.TabIndex = 3
		Me.stamcermed1.Tag = "4"
		Me.stamcermed1.Text = "   RICEVUTA PRIMA FASE"
		Me.stamcermed1.UseVisualStyleBackColor = False
		'
		'stamcermed2
		'
		Me.stamcermed2.AutoSize = True
		Me.stamcermed2.BackColor = System.Drawing.Color.Transparent
		Me.stamcermed2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.stamcermed2.ForeColor = System.Drawing.Color.White
		Me.stamcermed2.Location = New System.Drawing.Point(291, 50)
		Me.stamcermed2.Name = "stamcermed2"
		Me.stamcermed2.Size = New System.Drawing.Size(301, 23)
		Me.stamcermed2.TabIndex = 7
		Me.stamcermed2.Tag = "8"
		Me.stamcermed2.Text = "   RICEVUTA CERTIFICATO MEDICO"
		Me.stamcermed2.UseVisualStyleBackColor = False
		'
		'GroupCertMed
		'
		Me.GroupCertMed.BackColor = System.Drawing.Color.Navy
		Me.GroupCertMed.Controls.Add(Me.picopmed2)
		Me.GroupCertMed.Controls.Add(Me.picopmed11)
		Me.GroupCertMed.Controls.Add(Me.picopmed7)
		Me.GroupCertMed.Controls.Add(Me.CheckBox1)
		Me.GroupCertMed.Controls.Add(Me.CheckBox2)
		Me.GroupCertMed.Controls.Add(Me.picopmed10)
		Me.GroupCertMed.Controls.Add(Me.picopmed9)
		Me.GroupCertMed.Controls.Add(Me.picopmed3)
		Me.GroupCertMed.Controls.Add(Me.opmed3)
		Me.GroupCertMed.Controls.Add(Me.opmed10)
		Me.GroupCertMed.Controls.Add(Me.opmed9)
		Me.GroupCertMed.Controls.Add(Me.opmed2)
		Me.GroupCertMed.Controls.Add(Me.picopmed1)
		Me.GroupCertMed.Controls.Add(Me.opmed1)
		Me.GroupCertMed.Controls.Add(Me.picopmed5)
		Me.GroupCertMed.Controls.Add(Me.picopmed6)
		Me.GroupCertMed.Controls.Add(Me.opmed6)
		Me.GroupCertMed.Controls.Add(Me.opmed5)
		Me.GroupCertMed.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupCertMed.ForeColor = System.Drawing.Color.Yellow
		Me.GroupCertMed.Location = New System.Drawing.Point(10, 14)
		Me.GroupCertMed.Name = "GroupCertMed"
		Me.GroupCertMed.Size = New System.Drawing.Size(939, 266)
		Me.GroupCertMed.TabIndex = 29
		Me.GroupCertMed.TabStop = False
		Me.GroupCertMed.Text = " Operazione Richiesta "
		Me.GroupCertMed.Visible = False
		'
		'picopmed2
		'
		Me.picopmed2.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed2.Location = New System.Drawing.Point(18, 136)
		Me.picopmed2.Name = "picopmed2"
		Me.picopmed2.Size = New System.Drawing.Size(35, 32)
		Me.picopmed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed2.TabIndex = 61
		Me.picopmed2.TabStop = False
		Me.picopmed2.Visible = False
		'
		'picopmed11
		'
		Me.picopmed11.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed11.Location = New System.Drawing.Point(663, 212)
		Me.picopmed11.Name = "picopmed11"
		Me.picopmed11.Size = New System.Drawing.Size(35, 32)
		Me.picopmed11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed11.TabIndex = 73
		Me.picopmed11.TabStop = False
		Me.picopmed11.Visible = False
		'
		'picopmed7
		'
		Me.picopmed7.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed7.Location = New System.Drawing.Point(347, 212)
		Me.picopmed7.Name = "picopmed7"
		Me.picopmed7.Size = New System.Drawing.Size(35, 32)
		Me.picopmed7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed7.TabIndex = 72
		Me.picopmed7.TabStop = False
		Me.picopmed7.Visible = False
		'
		'CheckBox1
		'
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
		Me.CheckBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox1.ForeColor = System.Drawing.Color.White
		Me.CheckBox1.Location = New System.Drawing.Point(685, 221)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(214, 23)
		Me.CheckBox1.TabIndex = 71
		Me.CheckBox1.Tag = "10"
		Me.CheckBox1.Text = " CANCELLA FASE UNICA"
		Me.CheckBox1.UseVisualStyleBackColor = False
		Me.CheckBox1.Visible = False
		'
		'CheckBox2
		'
		Me.CheckBox2.AutoSize = True
		Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
		Me.CheckBox2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox2.ForeColor = System.Drawing.Color.White
		Me.CheckBox2.Location = New System.Drawing.Point(366, 221)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(254, 23)
		Me.CheckBox2.TabIndex = 70
		Me.CheckBox2.Tag = "6"
		Me.CheckBox2.Text = " INVIA FASE UNICA (MEDICO)"
		Me.CheckBox2.UseVisualStyleBackColor = False
		Me.CheckBox2.Visible = False
		'
		'picopmed10
		'
		Me.picopmed10.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed10.Location = New System.Drawing.Point(663, 136)
		Me.picopmed10.Name = "picopmed10"
		Me.picopmed10.Size = New System.Drawing.Size(35, 32)
		Me.picopmed10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed10.TabIndex = 69
		Me.picopmed10.TabStop = False
		Me.picopmed10.Visible = False
		'
		'picopmed9
		'
		Me.picopmed9.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed9.Location = New System.Drawing.Point(663, 55)
		Me.picopmed9.Name = "picopmed9"
		Me.picopmed9.Size = New System.Drawing.Size(35, 32)
		Me.picopmed9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed9.TabIndex = 68
		Me.picopmed9.TabStop = False
		Me.picopmed9.Visible = False
		'
		'picopmed3
		'
		Me.picopmed3.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed3.Location = New System.Drawing.Point(17, 212)
		Me.picopmed3.Name = "picopmed3"
		Me.picopmed3.Size = New System.Drawing.Size(35, 32)
		Me.picopmed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed3.TabIndex = 62
		Me.picopmed3.TabStop = False
		Me.picopmed3.Visible = False
		'
		'opmed3
		'
		Me.opmed3.AutoSize = True
		Me.opmed3.BackColor = System.Drawing.Color.Transparent
		Me.opmed3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed3.ForeColor = System.Drawing.Color.White
		Me.opmed3.Location = New System.Drawing.Point(28, 221)
		Me.opmed3.Name = "opmed3"
		Me.opmed3.Size = New System.Drawing.Size(222, 23)
		Me.opmed3.TabIndex = 2
		Me.opmed3.Tag = "3"
		Me.opmed3.Text = "   VISUALIZZA RICHIESTA"
		Me.opmed3.UseVisualStyleBackColor = False
		'
		'opmed10
		'
		Me.opmed10.AutoSize = True
		Me.opmed10.BackColor = System.Drawing.Color.Transparent
		Me.opmed10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed10.ForeColor = System.Drawing.Color.White
		Me.opmed10.Location = New System.Drawing.Point(685, 145)
		Me.opmed10.Name = "opmed10"
		Me.opmed10.Size = New System.Drawing.Size(207, 23)
		Me.opmed10.TabIndex = 9
		Me.opmed10.Tag = "10"
		Me.opmed10.Text = " CANCELLA RICHIESTA"
		Me.opmed10.UseVisualStyleBackColor = False
		'
		'opmed9
		'
		Me.opmed9.AutoSize = True
		Me.opmed9.BackColor = System.Drawing.Color.Transparent
		Me.opmed9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed9.ForeColor = System.Drawing.Color.White
		Me.opmed9.Location = New System.Drawing.Point(685, 69)
		Me.opmed9.Name = "opmed9"
		Me.opmed9.Size = New System.Drawing.Size(233, 23)
		Me.opmed9.TabIndex = 8
		Me.opmed9.Tag = "9"
		Me.opmed9.Text = " MODIFICA FOTO E FIRMA"
		Me.opmed9.UseVisualStyleBackColor = False
		'
		'opmed2
		'
		Me.opmed2.AutoSize = True
		Me.opmed2.BackColor = System.Drawing.Color.Transparent
		Me.opmed2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed2.ForeColor = System.Drawing.Color.White
		Me.opmed2.Location = New System.Drawing.Point(29, 145)
		Me.opmed2.Name = "opmed2"
		Me.opmed2.Size = New System.Drawing.Size(221, 23)
		Me.opmed2.TabIndex = 1
		Me.opmed2.Tag = "2"
		Me.opmed2.Text = "   MODIFICA PRIMA FASE"
		Me.opmed2.UseVisualStyleBackColor = False
		'
		'picopmed1
		'
		Me.picopmed1.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed1.Location = New System.Drawing.Point(20, 55)
		Me.picopmed1.Name = "picopmed1"
		Me.picopmed1.Size = New System.Drawing.Size(35, 32)
		Me.picopmed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed1.TabIndex = 35
		Me.picopmed1.TabStop = False
		Me.picopmed1.Visible = False
		'
		'opmed1
		'
		Me.opmed1.AutoSize = True
		Me.opmed1.BackColor = System.Drawing.Color.Transparent
		Me.opmed1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed1.ForeColor = System.Drawing.Color.White
		Me.opmed1.Location = New System.Drawing.Point(29, 69)
		Me.opmed1.Name = "opmed1"
		Me.opmed1.Size = New System.Drawing.Size(188, 23)
		Me.opmed1.TabIndex = 0
		Me.opmed1.Tag = "1"
		Me.opmed1.Text = "    INVIA PRIMA FASE"
		Me.opmed1.UseVisualStyleBackColor = False
		'
		'picopmed5
		'
		Me.picopmed5.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed5.Location = New System.Drawing.Point(347, 55)
		Me.picopmed5.Name = "picopmed5"
		Me.picopmed5.Size = New System.Drawing.Size(35, 32)
		Me.picopmed5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed5.TabIndex = 64
		Me.picopmed5.TabStop = False
		Me.picopmed5.Visible = False
		'
		'picopmed6
		'
		Me.picopmed6.BackgroundImage = My.Resources.Resources.checked
		Me.picopmed6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.picopmed6.Location = New System.Drawing.Point(347, 136)
		Me.picopmed6.Name = "picopmed6"
		Me.picopmed6.Size = New System.Drawing.Size(35, 32)
		Me.picopmed6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picopmed6.TabIndex = 65
		Me.picopmed6.TabStop = False
		Me.picopmed6.Visible = False
		'
		'opmed6
		'
		Me.opmed6.AutoSize = True
		Me.opmed6.BackColor = System.Drawing.Color.Transparent
		Me.opmed6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed6.ForeColor = System.Drawing.Color.White
		Me.opmed6.Location = New System.Drawing.Point(366, 145)
		Me.opmed6.Name = "opmed6"
		Me.opmed6.Size = New System.Drawing.Size(236, 23)
		Me.opmed6.TabIndex = 5
		Me.opmed6.Tag = "6"
		Me.opmed6.Text = " MODIFICA SECONDA FASE"
		Me.opmed6.UseVisualStyleBackColor = False
		'
		'opmed5
		'
		Me.opmed5.AutoSize = True
		Me.opmed5.BackColor = System.Drawing.Color.Transparent
		Me.opmed5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.opmed5.ForeColor = System.Drawing.Color.White
		Me.opmed5.Location = New System.Drawing.Point(366, 69)
		Me.opmed5.Name = "opmed5"
		Me.opmed5.Size = New System.Drawing.Size(203, 23)
		Me.opmed5.TabIndex = 4
		Me.opmed5.Tag = "5"
		Me.opmed5.Text = "  INVIA SECONDA FASE"
		Me.opmed5.UseVisualStyleBackColor = False
		'
		'groupWebbrowser
		'
		Me.groupWebbrowser.Controls.Add(Me.Panbase)
		Me.groupWebbrowser.Controls.Add(Me.btnBackWebbrowser)
		Me.groupWebbrowser.Controls.Add(Me.btnStampa)
		Me.groupWebbrowser.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.groupWebbrowser.ForeColor = System.Drawing.Color.Yellow
		Me.groupWebbrowser.Location = New System.Drawing.Point(10, 8)
		Me.groupWebbrowser.Name = "groupWebbrowser"
		Me.groupWebbrowser.Size = New System.Drawing.Size(941, 597)
		Me.groupWebbrowser.TabIndex = 28
		Me.groupWebbrowser.TabStop = False
		Me.groupWebbrowser.Text = " Dettaglio Richiesta Portale Automobilista"
		Me.groupWebbrowser.Visible = False
		'
		'Panbase
		'
		Me.Panbase.AutoScroll = True
		Me.Panbase.Controls.Add(Me.Panwebvis)
		Me.Panbase.Location = New System.Drawing.Point(6, 53)
		Me.Panbase.Name = "Panbase"
		Me.Panbase.Size = New System.Drawing.Size(928, 448)
		Me.Panbase.TabIndex = 12
		'
		'Panwebvis
		'
		Me.Panwebvis.AutoSize = True
		Me.Panwebvis.Controls.Add(Me.WEBVIS)
		Me.Panwebvis.Enabled = False
		Me.Panwebvis.Location = New System.Drawing.Point(-6, 8)
		Me.Panwebvis.Name = "Panwebvis"
		Me.Panwebvis.Size = New System.Drawing.Size(922, 2029)
		Me.Panwebvis.TabIndex = 11
		'
		'btnBackWebbrowser
		'
		Me.btnBackWebbrowser.AutoSize = True
		Me.btnBackWebbrowser.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.btnBackWebbrowser.Image = CType(resources.GetObject("btnBackWebbrowser.Image"), System.Drawing.Image)
		Me.btnBackWebbrowser.Location = New System.Drawing.Point(6, 524)
		Me.btnBackWebbrowser.Name = "btnBackWebbrowser"
		Me.btnBackWebbrowser.Size = New System.Drawing.Size(68, 68)
		Me.btnBackWebbrowser.TabIndex = 10
		Me.btnBackWebbrowser.UseVisualStyleBackColor = False
		'
		'response2
		'
		Me.response2.Location = New System.Drawing.Point(1278, 297)
		Me.response2.Name = "response2"
		Me.response2.Size = New System.Drawing.Size(401, 242)
		Me.response2.TabIndex = 30
		Me.response2.Text = ""
		Me.response2.Visible = False
		'
		'request2
		'
		Me.request2.Location = New System.Drawing.Point(1309, -12)
		Me.request2.Name = "request2"
		Me.request2.Size = New System.Drawing.Size(355, 258)
		Me.request2.TabIndex = 29
		Me.request2.Text = ""
		Me.request2.Visible = False
		'
		'Trasmiss
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(966, 612)
		Me.Controls.Add(Me.attesa)
		Me.Controls.Add(Me.response2)
		Me.Controls.Add(Me.request2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.response)
		Me.Controls.Add(Me.request)
		Me.Controls.Add(Me.rispostaced)
		Me.Controls.Add(Me.attesa2)
		Me.Controls.Add(Me.base)
		Me.Controls.Add(Me.groupWebbrowser)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.Name = "Trasmiss"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Trasmissione Pratiche"
		Me.StampRinnovi.ResumeLayout(False)
		Me.StampRinnovi.PerformLayout()
		CType(Me.picstamrinn3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstamrinn2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstamrinn1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.stampe.ResumeLayout(False)
		Me.stampe.PerformLayout()
		CType(Me.picstam3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstam2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstam4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstam1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupRinnovo.ResumeLayout(False)
		Me.GroupRinnovo.PerformLayout()
		CType(Me.picOprinn12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picOprinn11, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupInterno.ResumeLayout(False)
		Me.GroupInterno.PerformLayout()
		CType(Me.Picoperaz9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picoperaz1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picoperaz5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.attesa.ResumeLayout(False)
		Me.PanCredMedico.ResumeLayout(False)
		Me.attesa2.ResumeLayout(False)
		Me.attesa2.PerformLayout()
		Me.base.ResumeLayout(False)
		Me.GroupStampCerMed.ResumeLayout(False)
		Me.GroupStampCerMed.PerformLayout()
		CType(Me.picstamcermed2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstamcermed4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstamcermed3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picstamcermed1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupCertMed.ResumeLayout(False)
		Me.GroupCertMed.PerformLayout()
		CType(Me.picopmed2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picopmed6, System.ComponentModel.ISupportInitialize).EndInit()
		Me.groupWebbrowser.ResumeLayout(False)
		Me.groupWebbrowser.PerformLayout()
		Me.Panbase.ResumeLayout(False)
		Me.Panbase.PerformLayout()
		Me.Panwebvis.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
