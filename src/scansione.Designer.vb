<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scansione
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.firmapresa = New System.Windows.Forms.Label()
        Me.fotopresa = New System.Windows.Forms.Label()
        Me.firmaprimagomma = New System.Windows.Forms.PictureBox()
        Me.PanModFirma = New System.Windows.Forms.Panel()
        Me.PanModFoto = New System.Windows.Forms.Panel()
        Me.fotoPrimaGomma = New System.Windows.Forms.PictureBox()
        Me.modAccesso = New System.Windows.Forms.Label()
        Me.unlockf = New System.Windows.Forms.Button()
        Me.unlock = New System.Windows.Forms.Button()
        Me.Acqfotonline = New System.Windows.Forms.GroupBox()
        Me.fotoseek = New GarbeTo.MyTextBox()
        Me.GommaFI = New System.Windows.Forms.CheckBox()
        Me.dimgomfo = New System.Windows.Forms.NumericUpDown()
        Me.PanFirma = New System.Windows.Forms.Panel()
        Me.FirmaGomma = New System.Windows.Forms.PictureBox()
        Me.dimgomfi = New System.Windows.Forms.NumericUpDown()
        Me.attesa2 = New System.Windows.Forms.GroupBox()
        Me.saturafoto = New System.Windows.Forms.TrackBar()
        Me.HueFoto = New System.Windows.Forms.TrackBar()
        Me.LumFirma = New System.Windows.Forms.TrackBar()
        Me.ContrFirma = New System.Windows.Forms.TrackBar()
        Me.GammaFirma = New System.Windows.Forms.TrackBar()
        Me.saturaFirma = New System.Windows.Forms.TrackBar()
        Me.HueFirma = New System.Windows.Forms.TrackBar()
        Me.firmagommata = New System.Windows.Forms.PictureBox()
        Me.gbLoaddati = New System.Windows.Forms.GroupBox()
        Me.txtcodf = New GarbeTo.MyTextBox()
        Me.fraiscr = New System.Windows.Forms.GroupBox()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.lnkfoto = New System.Windows.Forms.PictureBox()
        Me.b64str = New System.Windows.Forms.RichTextBox()
        Me.immagine = New System.Windows.Forms.PictureBox()
        Me.ScansImage = New System.Windows.Forms.Button()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.originale = New System.Windows.Forms.PictureBox()
        Me.SaveFoto = New System.Windows.Forms.Button()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.base = New System.Windows.Forms.Panel()
        Me.RISDPI = New System.Windows.Forms.ComboBox()
        Me.btnconf = New System.Windows.Forms.Button()
        Me.btnfotoonline = New System.Windows.Forms.Button()
        Me.AcqFile = New System.Windows.Forms.Button()
        Me.ATTESA = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RuotaSx = New System.Windows.Forms.Button()
        Me.RuotaDX = New System.Windows.Forms.Button()
        Me.lock = New System.Windows.Forms.Button()
        Me.lockf = New System.Windows.Forms.Button()
        Me.firmasi = New System.Windows.Forms.Label()
        Me.fotosi = New System.Windows.Forms.Label()
        Me.picDest = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnIncldx = New System.Windows.Forms.Button()
        Me.btnInclsx = New System.Windows.Forms.Button()
        Me.foto2 = New System.Windows.Forms.PictureBox()
        Me.firma2 = New System.Windows.Forms.PictureBox()
        Me.SaveFirma = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QUALITA = New System.Windows.Forms.ComboBox()
        Me.btnVerifFoto = New System.Windows.Forms.Button()
        Me.FOTOcqc = New System.Windows.Forms.PictureBox()
        Me.FotoCQC2 = New System.Windows.Forms.PictureBox()
        Me.lumFoto = New System.Windows.Forms.TrackBar()
        Me.contrFoto = New System.Windows.Forms.TrackBar()
        Me.GammaFoto = New System.Windows.Forms.TrackBar()
        Me.btnLoadDati = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnScanDoc = New System.Windows.Forms.Button()
        Me.btnStampaCompleto = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btmdelDoc = New System.Windows.Forms.Button()
        Me.eleFile = New System.Windows.Forms.DataGridView()
        Me.esitiIcao = New System.Windows.Forms.ComboBox()
        Me.pictNavig = New System.Windows.Forms.PictureBox()
        Me.BtmSelectScan = New System.Windows.Forms.Button()
        Me.btnRotate = New System.Windows.Forms.Button()
        Me.GommaFo = New System.Windows.Forms.CheckBox()
        Me.BtmAnn = New System.Windows.Forms.Button()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.AnnFotonline = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.btnUsaFile = New System.Windows.Forms.Button()
        Me.btnAnnLoad = New System.Windows.Forms.Button()
        Me.PanGomma = New System.Windows.Forms.Panel()
        Me.PictGomma = New System.Windows.Forms.PictureBox()
        Me.fotogommata = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnAnnFirma = New System.Windows.Forms.Button()
        Me.eleord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenomfile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCodf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.linkimage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanModFirma.SuspendLayout()
        Me.PanModFoto.SuspendLayout()
        Me.Acqfotonline.SuspendLayout()
        Me.PanFirma.SuspendLayout()
        Me.attesa2.SuspendLayout()
        Me.gbLoaddati.SuspendLayout()
        Me.fraiscr.SuspendLayout()
        Me.base.SuspendLayout()
        Me.ATTESA.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanGomma.SuspendLayout()
        Me.SuspendLayout()
        '
        'firmapresa
        '
        Me.firmapresa.Location = New System.Drawing.Point(1120, 600)
        Me.firmapresa.Name = "firmapresa"
        Me.firmapresa.Size = New System.Drawing.Size(40, 20)
        Me.firmapresa.TabIndex = 0
        Me.firmapresa.Text = ""
        Me.firmapresa.Visible = False
        '
        'fotopresa
        '
        Me.fotopresa.Location = New System.Drawing.Point(1080, 600)
        Me.fotopresa.Name = "fotopresa"
        Me.fotopresa.Size = New System.Drawing.Size(40, 20)
        Me.fotopresa.TabIndex = 1
        Me.fotopresa.Text = ""
        Me.fotopresa.Visible = False
        '
        'firmaprimagomma
        '
        Me.firmaprimagomma.Location = New System.Drawing.Point(30, 10)
        Me.firmaprimagomma.Name = "firmaprimagomma"
        Me.firmaprimagomma.Size = New System.Drawing.Size(20, 20)
        Me.firmaprimagomma.TabIndex = 2
        Me.firmaprimagomma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firmaprimagomma.Visible = False
        '
        'PanModFirma
        '
        Me.PanModFirma.Location = New System.Drawing.Point(445, 628)
        Me.PanModFirma.Name = "PanModFirma"
        Me.PanModFirma.Size = New System.Drawing.Size(410, 60)
        Me.PanModFirma.TabIndex = 3
        Me.PanModFirma.Controls.Add(Me.LumFirma)
        Me.PanModFirma.Controls.Add(Me.ContrFirma)
        Me.PanModFirma.Controls.Add(Me.GammaFirma)
        Me.PanModFirma.Controls.Add(Me.saturaFirma)
        Me.PanModFirma.Controls.Add(Me.HueFirma)
        Me.PanModFirma.Visible = False
        '
        'PanModFoto
        '
        Me.PanModFoto.Location = New System.Drawing.Point(445, 320)
        Me.PanModFoto.Name = "PanModFoto"
        Me.PanModFoto.Size = New System.Drawing.Size(410, 120)
        Me.PanModFoto.TabIndex = 4
        Me.PanModFoto.Controls.Add(Me.saturafoto)
        Me.PanModFoto.Controls.Add(Me.HueFoto)
        Me.PanModFoto.Controls.Add(Me.lumFoto)
        Me.PanModFoto.Controls.Add(Me.contrFoto)
        Me.PanModFoto.Controls.Add(Me.GammaFoto)
        Me.PanModFoto.Visible = False
        '
        'fotoPrimaGomma
        '
        Me.fotoPrimaGomma.Location = New System.Drawing.Point(10, 10)
        Me.fotoPrimaGomma.Name = "fotoPrimaGomma"
        Me.fotoPrimaGomma.Size = New System.Drawing.Size(20, 20)
        Me.fotoPrimaGomma.TabIndex = 5
        Me.fotoPrimaGomma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fotoPrimaGomma.Visible = False
        '
        'modAccesso
        '
        Me.modAccesso.Location = New System.Drawing.Point(1160, 600)
        Me.modAccesso.Name = "modAccesso"
        Me.modAccesso.Size = New System.Drawing.Size(30, 20)
        Me.modAccesso.TabIndex = 6
        Me.modAccesso.Text = ""
        Me.modAccesso.Visible = False
        '
        'unlockf
        '
        Me.unlockf.Location = New System.Drawing.Point(865, 472)
        Me.unlockf.Name = "unlockf"
        Me.unlockf.Size = New System.Drawing.Size(90, 28)
        Me.unlockf.TabIndex = 7
        Me.unlockf.Text = "Blocca"
        Me.unlockf.UseVisualStyleBackColor = True
        Me.unlockf.Visible = False
        '
        'unlock
        '
        Me.unlock.Location = New System.Drawing.Point(865, 72)
        Me.unlock.Name = "unlock"
        Me.unlock.Size = New System.Drawing.Size(90, 28)
        Me.unlock.TabIndex = 8
        Me.unlock.Text = "Blocca"
        Me.unlock.UseVisualStyleBackColor = True
        Me.unlock.Visible = False
        '
        'Acqfotonline
        '
        Me.Acqfotonline.Location = New System.Drawing.Point(350, 250)
        Me.Acqfotonline.Name = "Acqfotonline"
        Me.Acqfotonline.Size = New System.Drawing.Size(500, 150)
        Me.Acqfotonline.TabIndex = 9
        Me.Acqfotonline.Text = "Foto del fotografo"
        Me.Acqfotonline.Controls.Add(Me.fotoseek)
        Me.Acqfotonline.Controls.Add(Me.Label2)
        Me.Acqfotonline.Controls.Add(Me.Button5)
        Me.Acqfotonline.Controls.Add(Me.AnnFotonline)
        Me.Acqfotonline.Visible = False
        '
        'fotoseek
        '
        Me.fotoseek.Location = New System.Drawing.Point(15, 58)
        Me.fotoseek.Name = "fotoseek"
        Me.fotoseek.Size = New System.Drawing.Size(470, 22)
        Me.fotoseek.TabIndex = 10
        '
        'GommaFI
        '
        Me.GommaFI.Location = New System.Drawing.Point(865, 506)
        Me.GommaFI.Name = "GommaFI"
        Me.GommaFI.Size = New System.Drawing.Size(120, 22)
        Me.GommaFI.TabIndex = 11
        Me.GommaFI.Text = "Gomma firma"
        '
        'dimgomfo
        '
        Me.dimgomfo.Location = New System.Drawing.Point(830, 10)
        Me.dimgomfo.Name = "dimgomfo"
        Me.dimgomfo.Size = New System.Drawing.Size(70, 22)
        Me.dimgomfo.TabIndex = 12
        Me.dimgomfo.Minimum = 1
        Me.dimgomfo.Maximum = 60
        Me.dimgomfo.Value = 10
        '
        'PanFirma
        '
        Me.PanFirma.Location = New System.Drawing.Point(100, 200)
        Me.PanFirma.Name = "PanFirma"
        Me.PanFirma.Size = New System.Drawing.Size(900, 300)
        Me.PanFirma.TabIndex = 13
        Me.PanFirma.Controls.Add(Me.FirmaGomma)
        Me.PanFirma.Controls.Add(Me.dimgomfi)
        Me.PanFirma.Controls.Add(Me.firmagommata)
        Me.PanFirma.Controls.Add(Me.Button10)
        Me.PanFirma.Controls.Add(Me.btnAnnFirma)
        Me.PanFirma.Visible = False
        Me.PanFirma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'FirmaGomma
        '
        Me.FirmaGomma.Location = New System.Drawing.Point(10, 10)
        Me.FirmaGomma.Name = "FirmaGomma"
        Me.FirmaGomma.Size = New System.Drawing.Size(360, 72)
        Me.FirmaGomma.TabIndex = 14
        Me.FirmaGomma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FirmaGomma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        '
        'dimgomfi
        '
        Me.dimgomfi.Location = New System.Drawing.Point(390, 10)
        Me.dimgomfi.Name = "dimgomfi"
        Me.dimgomfi.Size = New System.Drawing.Size(70, 22)
        Me.dimgomfi.TabIndex = 15
        Me.dimgomfi.Minimum = 1
        Me.dimgomfi.Maximum = 60
        Me.dimgomfi.Value = 10
        '
        'attesa2
        '
        Me.attesa2.Location = New System.Drawing.Point(380, 280)
        Me.attesa2.Name = "attesa2"
        Me.attesa2.Size = New System.Drawing.Size(440, 140)
        Me.attesa2.TabIndex = 16
        Me.attesa2.Text = ""
        Me.attesa2.Controls.Add(Me.pictNavig)
        Me.attesa2.Controls.Add(Me.msgattesa)
        Me.attesa2.Controls.Add(Me.Button12)
        Me.attesa2.Visible = False
        '
        'saturafoto
        '
        Me.saturafoto.Location = New System.Drawing.Point(5, 60)
        Me.saturafoto.Name = "saturafoto"
        Me.saturafoto.Size = New System.Drawing.Size(130, 45)
        Me.saturafoto.TabIndex = 17
        Me.saturafoto.Minimum = 0
        Me.saturafoto.Maximum = 40
        Me.saturafoto.Value = 20
        '
        'HueFoto
        '
        Me.HueFoto.Location = New System.Drawing.Point(140, 60)
        Me.HueFoto.Name = "HueFoto"
        Me.HueFoto.Size = New System.Drawing.Size(130, 45)
        Me.HueFoto.TabIndex = 18
        Me.HueFoto.Minimum = -45
        Me.HueFoto.Maximum = 45
        Me.HueFoto.Value = 0
        '
        'LumFirma
        '
        Me.LumFirma.Location = New System.Drawing.Point(5, 5)
        Me.LumFirma.Name = "LumFirma"
        Me.LumFirma.Size = New System.Drawing.Size(80, 45)
        Me.LumFirma.TabIndex = 19
        Me.LumFirma.Minimum = -20
        Me.LumFirma.Maximum = 20
        Me.LumFirma.Value = 0
        '
        'ContrFirma
        '
        Me.ContrFirma.Location = New System.Drawing.Point(85, 5)
        Me.ContrFirma.Name = "ContrFirma"
        Me.ContrFirma.Size = New System.Drawing.Size(80, 45)
        Me.ContrFirma.TabIndex = 20
        Me.ContrFirma.Minimum = 0
        Me.ContrFirma.Maximum = 40
        Me.ContrFirma.Value = 20
        '
        'GammaFirma
        '
        Me.GammaFirma.Location = New System.Drawing.Point(165, 5)
        Me.GammaFirma.Name = "GammaFirma"
        Me.GammaFirma.Size = New System.Drawing.Size(80, 45)
        Me.GammaFirma.TabIndex = 21
        Me.GammaFirma.Minimum = 1
        Me.GammaFirma.Maximum = 40
        Me.GammaFirma.Value = 20
        '
        'saturaFirma
        '
        Me.saturaFirma.Location = New System.Drawing.Point(245, 5)
        Me.saturaFirma.Name = "saturaFirma"
        Me.saturaFirma.Size = New System.Drawing.Size(80, 45)
        Me.saturaFirma.TabIndex = 22
        Me.saturaFirma.Minimum = 0
        Me.saturaFirma.Maximum = 40
        Me.saturaFirma.Value = 20
        '
        'HueFirma
        '
        Me.HueFirma.Location = New System.Drawing.Point(325, 5)
        Me.HueFirma.Name = "HueFirma"
        Me.HueFirma.Size = New System.Drawing.Size(80, 45)
        Me.HueFirma.TabIndex = 23
        Me.HueFirma.Minimum = -45
        Me.HueFirma.Maximum = 45
        Me.HueFirma.Value = 0
        '
        'firmagommata
        '
        Me.firmagommata.Location = New System.Drawing.Point(10, 100)
        Me.firmagommata.Name = "firmagommata"
        Me.firmagommata.Size = New System.Drawing.Size(360, 72)
        Me.firmagommata.TabIndex = 24
        Me.firmagommata.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firmagommata.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        '
        'gbLoaddati
        '
        Me.gbLoaddati.Location = New System.Drawing.Point(350, 150)
        Me.gbLoaddati.Name = "gbLoaddati"
        Me.gbLoaddati.Size = New System.Drawing.Size(500, 140)
        Me.gbLoaddati.TabIndex = 25
        Me.gbLoaddati.Text = "Files caricati dai clienti"
        Me.gbLoaddati.Controls.Add(Me.txtcodf)
        Me.gbLoaddati.Controls.Add(Me.Label3)
        Me.gbLoaddati.Controls.Add(Me.Button13)
        Me.gbLoaddati.Controls.Add(Me.Button11)
        Me.gbLoaddati.Visible = False
        '
        'txtcodf
        '
        Me.txtcodf.Location = New System.Drawing.Point(15, 52)
        Me.txtcodf.Name = "txtcodf"
        Me.txtcodf.Size = New System.Drawing.Size(250, 22)
        Me.txtcodf.TabIndex = 26
        '
        'fraiscr
        '
        Me.fraiscr.Location = New System.Drawing.Point(250, 120)
        Me.fraiscr.Name = "fraiscr"
        Me.fraiscr.Size = New System.Drawing.Size(700, 460)
        Me.fraiscr.TabIndex = 27
        Me.fraiscr.Text = "Files on line"
        Me.fraiscr.Controls.Add(Me.eleIscritti)
        Me.fraiscr.Controls.Add(Me.lnkfoto)
        Me.fraiscr.Controls.Add(Me.b64str)
        Me.fraiscr.Controls.Add(Me.btnUsaFile)
        Me.fraiscr.Controls.Add(Me.btnAnnLoad)
        Me.fraiscr.Visible = False
        '
        'eleIscritti
        '
        Me.eleIscritti.Location = New System.Drawing.Point(10, 20)
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.Size = New System.Drawing.Size(400, 380)
        Me.eleIscritti.TabIndex = 28
        Me.eleIscritti.AllowUserToAddRows = False
        Me.eleIscritti.AllowUserToDeleteRows = False
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eleCodf, Me.eleTipo, Me.eleData, Me.linkimage})
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.MultiSelect = False
        Me.eleIscritti.RowHeadersVisible = False
        Me.eleIscritti.ReadOnly = True
        '
        'lnkfoto
        '
        Me.lnkfoto.Location = New System.Drawing.Point(420, 20)
        Me.lnkfoto.Name = "lnkfoto"
        Me.lnkfoto.Size = New System.Drawing.Size(270, 330)
        Me.lnkfoto.TabIndex = 29
        Me.lnkfoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lnkfoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'b64str
        '
        Me.b64str.Location = New System.Drawing.Point(420, 360)
        Me.b64str.Name = "b64str"
        Me.b64str.Size = New System.Drawing.Size(50, 30)
        Me.b64str.TabIndex = 30
        Me.b64str.Visible = False
        '
        'immagine
        '
        Me.immagine.Location = New System.Drawing.Point(10, 10)
        Me.immagine.Name = "immagine"
        Me.immagine.Size = New System.Drawing.Size(420, 560)
        Me.immagine.TabIndex = 31
        Me.immagine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.immagine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.immagine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        '
        'ScansImage
        '
        Me.ScansImage.Location = New System.Drawing.Point(10, 610)
        Me.ScansImage.Name = "ScansImage"
        Me.ScansImage.Size = New System.Drawing.Size(130, 32)
        Me.ScansImage.TabIndex = 32
        Me.ScansImage.Text = "Scansiona"
        Me.ScansImage.UseVisualStyleBackColor = True
        '
        'foto
        '
        Me.foto.Location = New System.Drawing.Point(445, 72)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(200, 242)
        Me.foto.TabIndex = 33
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'originale
        '
        Me.originale.Location = New System.Drawing.Point(10, 10)
        Me.originale.Name = "originale"
        Me.originale.Size = New System.Drawing.Size(50, 50)
        Me.originale.TabIndex = 34
        Me.originale.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.originale.Visible = False
        '
        'SaveFoto
        '
        Me.SaveFoto.Location = New System.Drawing.Point(865, 134)
        Me.SaveFoto.Name = "SaveFoto"
        Me.SaveFoto.Size = New System.Drawing.Size(120, 30)
        Me.SaveFoto.TabIndex = 35
        Me.SaveFoto.Text = "Salva foto"
        Me.SaveFoto.UseVisualStyleBackColor = True
        '
        'firma
        '
        Me.firma.Location = New System.Drawing.Point(445, 472)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(360, 72)
        Me.firma.TabIndex = 36
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'base
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1200, 720)
        Me.base.TabIndex = 37
        Me.base.Controls.Add(Me.firmapresa)
        Me.base.Controls.Add(Me.fotopresa)
        Me.base.Controls.Add(Me.firmaprimagomma)
        Me.base.Controls.Add(Me.PanModFirma)
        Me.base.Controls.Add(Me.PanModFoto)
        Me.base.Controls.Add(Me.fotoPrimaGomma)
        Me.base.Controls.Add(Me.modAccesso)
        Me.base.Controls.Add(Me.unlockf)
        Me.base.Controls.Add(Me.unlock)
        Me.base.Controls.Add(Me.GommaFI)
        Me.base.Controls.Add(Me.immagine)
        Me.base.Controls.Add(Me.ScansImage)
        Me.base.Controls.Add(Me.foto)
        Me.base.Controls.Add(Me.originale)
        Me.base.Controls.Add(Me.SaveFoto)
        Me.base.Controls.Add(Me.firma)
        Me.base.Controls.Add(Me.RISDPI)
        Me.base.Controls.Add(Me.btnconf)
        Me.base.Controls.Add(Me.btnfotoonline)
        Me.base.Controls.Add(Me.AcqFile)
        Me.base.Controls.Add(Me.RuotaSx)
        Me.base.Controls.Add(Me.RuotaDX)
        Me.base.Controls.Add(Me.lock)
        Me.base.Controls.Add(Me.lockf)
        Me.base.Controls.Add(Me.firmasi)
        Me.base.Controls.Add(Me.fotosi)
        Me.base.Controls.Add(Me.picDest)
        Me.base.Controls.Add(Me.Label5)
        Me.base.Controls.Add(Me.btnIncldx)
        Me.base.Controls.Add(Me.btnInclsx)
        Me.base.Controls.Add(Me.foto2)
        Me.base.Controls.Add(Me.firma2)
        Me.base.Controls.Add(Me.SaveFirma)
        Me.base.Controls.Add(Me.Label8)
        Me.base.Controls.Add(Me.Label1)
        Me.base.Controls.Add(Me.QUALITA)
        Me.base.Controls.Add(Me.btnVerifFoto)
        Me.base.Controls.Add(Me.FOTOcqc)
        Me.base.Controls.Add(Me.FotoCQC2)
        Me.base.Controls.Add(Me.btnLoadDati)
        Me.base.Controls.Add(Me.Label18)
        Me.base.Controls.Add(Me.codautos)
        Me.base.Controls.Add(Me.Label20)
        Me.base.Controls.Add(Me.btnScanDoc)
        Me.base.Controls.Add(Me.GroupBox1)
        Me.base.Controls.Add(Me.esitiIcao)
        Me.base.Controls.Add(Me.BtmSelectScan)
        Me.base.Controls.Add(Me.btnRotate)
        Me.base.Controls.Add(Me.GommaFo)
        Me.base.Controls.Add(Me.BtmAnn)
        '
        'RISDPI
        '
        Me.RISDPI.Location = New System.Drawing.Point(110, 578)
        Me.RISDPI.Name = "RISDPI"
        Me.RISDPI.Size = New System.Drawing.Size(100, 24)
        Me.RISDPI.TabIndex = 38
        Me.RISDPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RISDPI.Items.AddRange(New Object() {"100", "150", "200", "300", "600"})
        '
        'btnconf
        '
        Me.btnconf.Location = New System.Drawing.Point(1000, 640)
        Me.btnconf.Name = "btnconf"
        Me.btnconf.Size = New System.Drawing.Size(90, 40)
        Me.btnconf.TabIndex = 39
        Me.btnconf.Text = "Conferma"
        Me.btnconf.UseVisualStyleBackColor = True
        '
        'btnfotoonline
        '
        Me.btnfotoonline.Location = New System.Drawing.Point(10, 648)
        Me.btnfotoonline.Name = "btnfotoonline"
        Me.btnfotoonline.Size = New System.Drawing.Size(130, 32)
        Me.btnfotoonline.TabIndex = 40
        Me.btnfotoonline.Text = "Foto fotografo"
        Me.btnfotoonline.UseVisualStyleBackColor = True
        '
        'AcqFile
        '
        Me.AcqFile.Location = New System.Drawing.Point(290, 610)
        Me.AcqFile.Name = "AcqFile"
        Me.AcqFile.Size = New System.Drawing.Size(140, 32)
        Me.AcqFile.TabIndex = 41
        Me.AcqFile.Text = "Carica da file"
        Me.AcqFile.UseVisualStyleBackColor = True
        '
        'ATTESA
        '
        Me.ATTESA.Location = New System.Drawing.Point(400, 300)
        Me.ATTESA.Name = "ATTESA"
        Me.ATTESA.Size = New System.Drawing.Size(400, 80)
        Me.ATTESA.TabIndex = 42
        Me.ATTESA.Controls.Add(Me.Label4)
        Me.ATTESA.Visible = False
        Me.ATTESA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(380, 20)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "ATTENDERE"
        '
        'RuotaSx
        '
        Me.RuotaSx.Location = New System.Drawing.Point(445, 10)
        Me.RuotaSx.Name = "RuotaSx"
        Me.RuotaSx.Size = New System.Drawing.Size(100, 30)
        Me.RuotaSx.TabIndex = 44
        Me.RuotaSx.Text = "Ruota sx"
        Me.RuotaSx.UseVisualStyleBackColor = True
        '
        'RuotaDX
        '
        Me.RuotaDX.Location = New System.Drawing.Point(550, 10)
        Me.RuotaDX.Name = "RuotaDX"
        Me.RuotaDX.Size = New System.Drawing.Size(100, 30)
        Me.RuotaDX.TabIndex = 45
        Me.RuotaDX.Text = "Ruota dx"
        Me.RuotaDX.UseVisualStyleBackColor = True
        '
        'lock
        '
        Me.lock.Location = New System.Drawing.Point(865, 72)
        Me.lock.Name = "lock"
        Me.lock.Size = New System.Drawing.Size(90, 28)
        Me.lock.TabIndex = 46
        Me.lock.Text = "Modifica"
        Me.lock.UseVisualStyleBackColor = True
        Me.lock.Visible = False
        '
        'lockf
        '
        Me.lockf.Location = New System.Drawing.Point(865, 472)
        Me.lockf.Name = "lockf"
        Me.lockf.Size = New System.Drawing.Size(90, 28)
        Me.lockf.TabIndex = 47
        Me.lockf.Text = "Modifica"
        Me.lockf.UseVisualStyleBackColor = True
        Me.lockf.Visible = False
        '
        'firmasi
        '
        Me.firmasi.Location = New System.Drawing.Point(1040, 600)
        Me.firmasi.Name = "firmasi"
        Me.firmasi.Size = New System.Drawing.Size(40, 20)
        Me.firmasi.TabIndex = 48
        Me.firmasi.Text = ""
        Me.firmasi.Visible = False
        '
        'fotosi
        '
        Me.fotosi.Location = New System.Drawing.Point(1000, 600)
        Me.fotosi.Name = "fotosi"
        Me.fotosi.Size = New System.Drawing.Size(40, 20)
        Me.fotosi.TabIndex = 49
        Me.fotosi.Text = ""
        Me.fotosi.Visible = False
        '
        'picDest
        '
        Me.picDest.Location = New System.Drawing.Point(60, 10)
        Me.picDest.Name = "picDest"
        Me.picDest.Size = New System.Drawing.Size(50, 50)
        Me.picDest.TabIndex = 50
        Me.picDest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDest.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(220, 580)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 20)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Qualità"
        '
        'btnIncldx
        '
        Me.btnIncldx.Location = New System.Drawing.Point(760, 10)
        Me.btnIncldx.Name = "btnIncldx"
        Me.btnIncldx.Size = New System.Drawing.Size(100, 30)
        Me.btnIncldx.TabIndex = 52
        Me.btnIncldx.Text = "Inclina dx"
        Me.btnIncldx.UseVisualStyleBackColor = True
        '
        'btnInclsx
        '
        Me.btnInclsx.Location = New System.Drawing.Point(655, 10)
        Me.btnInclsx.Name = "btnInclsx"
        Me.btnInclsx.Size = New System.Drawing.Size(100, 30)
        Me.btnInclsx.TabIndex = 53
        Me.btnInclsx.Text = "Inclina sx"
        Me.btnInclsx.UseVisualStyleBackColor = True
        '
        'foto2
        '
        Me.foto2.Location = New System.Drawing.Point(655, 72)
        Me.foto2.Name = "foto2"
        Me.foto2.Size = New System.Drawing.Size(200, 242)
        Me.foto2.TabIndex = 54
        Me.foto2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'firma2
        '
        Me.firma2.Location = New System.Drawing.Point(445, 550)
        Me.firma2.Name = "firma2"
        Me.firma2.Size = New System.Drawing.Size(360, 72)
        Me.firma2.TabIndex = 55
        Me.firma2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SaveFirma
        '
        Me.SaveFirma.Location = New System.Drawing.Point(865, 534)
        Me.SaveFirma.Name = "SaveFirma"
        Me.SaveFirma.Size = New System.Drawing.Size(120, 30)
        Me.SaveFirma.TabIndex = 56
        Me.SaveFirma.Text = "Salva firma"
        Me.SaveFirma.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(445, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(260, 20)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "Foto"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 580)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Risoluzione"
        '
        'QUALITA
        '
        Me.QUALITA.Location = New System.Drawing.Point(300, 578)
        Me.QUALITA.Name = "QUALITA"
        Me.QUALITA.Size = New System.Drawing.Size(130, 24)
        Me.QUALITA.TabIndex = 59
        Me.QUALITA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QUALITA.Items.AddRange(New Object() {"ALTA", "MEDIA", "BASSA"})
        '
        'btnVerifFoto
        '
        Me.btnVerifFoto.Location = New System.Drawing.Point(865, 170)
        Me.btnVerifFoto.Name = "btnVerifFoto"
        Me.btnVerifFoto.Size = New System.Drawing.Size(120, 30)
        Me.btnVerifFoto.TabIndex = 60
        Me.btnVerifFoto.Text = "Verifica ICAO"
        Me.btnVerifFoto.UseVisualStyleBackColor = True
        '
        'FOTOcqc
        '
        Me.FOTOcqc.Location = New System.Drawing.Point(445, 72)
        Me.FOTOcqc.Name = "FOTOcqc"
        Me.FOTOcqc.Size = New System.Drawing.Size(200, 200)
        Me.FOTOcqc.TabIndex = 61
        Me.FOTOcqc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FOTOcqc.Visible = False
        Me.FOTOcqc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'FotoCQC2
        '
        Me.FotoCQC2.Location = New System.Drawing.Point(655, 72)
        Me.FotoCQC2.Name = "FotoCQC2"
        Me.FotoCQC2.Size = New System.Drawing.Size(200, 200)
        Me.FotoCQC2.TabIndex = 62
        Me.FotoCQC2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FotoCQC2.Visible = False
        Me.FotoCQC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'lumFoto
        '
        Me.lumFoto.Location = New System.Drawing.Point(5, 5)
        Me.lumFoto.Name = "lumFoto"
        Me.lumFoto.Size = New System.Drawing.Size(130, 45)
        Me.lumFoto.TabIndex = 63
        Me.lumFoto.Minimum = -20
        Me.lumFoto.Maximum = 20
        Me.lumFoto.Value = 0
        '
        'contrFoto
        '
        Me.contrFoto.Location = New System.Drawing.Point(140, 5)
        Me.contrFoto.Name = "contrFoto"
        Me.contrFoto.Size = New System.Drawing.Size(130, 45)
        Me.contrFoto.TabIndex = 64
        Me.contrFoto.Minimum = 0
        Me.contrFoto.Maximum = 40
        Me.contrFoto.Value = 20
        '
        'GammaFoto
        '
        Me.GammaFoto.Location = New System.Drawing.Point(275, 5)
        Me.GammaFoto.Name = "GammaFoto"
        Me.GammaFoto.Size = New System.Drawing.Size(130, 45)
        Me.GammaFoto.TabIndex = 65
        Me.GammaFoto.Minimum = 1
        Me.GammaFoto.Maximum = 40
        Me.GammaFoto.Value = 20
        '
        'btnLoadDati
        '
        Me.btnLoadDati.Location = New System.Drawing.Point(145, 648)
        Me.btnLoadDati.Name = "btnLoadDati"
        Me.btnLoadDati.Size = New System.Drawing.Size(140, 32)
        Me.btnLoadDati.TabIndex = 66
        Me.btnLoadDati.Text = "Files on line"
        Me.btnLoadDati.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(445, 450)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(260, 20)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "Firma"
        '
        'codautos
        '
        Me.codautos.Location = New System.Drawing.Point(865, 206)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(120, 24)
        Me.codautos.TabIndex = 68
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(990, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.TabIndex = 69
        Me.Label20.Text = "Autoscuola"
        '
        'btnScanDoc
        '
        Me.btnScanDoc.Location = New System.Drawing.Point(290, 648)
        Me.btnScanDoc.Name = "btnScanDoc"
        Me.btnScanDoc.Size = New System.Drawing.Size(140, 32)
        Me.btnScanDoc.TabIndex = 70
        Me.btnScanDoc.Text = "Scansiona pagina"
        Me.btnScanDoc.UseVisualStyleBackColor = True
        Me.btnScanDoc.Visible = False
        '
        'btnStampaCompleto
        '
        Me.btnStampaCompleto.Location = New System.Drawing.Point(150, 5)
        Me.btnStampaCompleto.Name = "btnStampaCompleto"
        Me.btnStampaCompleto.Size = New System.Drawing.Size(140, 30)
        Me.btnStampaCompleto.TabIndex = 71
        Me.btnStampaCompleto.Text = "Crea PDF"
        Me.btnStampaCompleto.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(870, 250)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 330)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.Text = "Pagine acquisite"
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.eleFile)
        Me.GroupBox1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(10, 255)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 70)
        Me.Panel2.TabIndex = 73
        Me.Panel2.Controls.Add(Me.btnStampaCompleto)
        Me.Panel2.Controls.Add(Me.btmdelDoc)
        '
        'btmdelDoc
        '
        Me.btmdelDoc.Location = New System.Drawing.Point(0, 5)
        Me.btmdelDoc.Name = "btmdelDoc"
        Me.btmdelDoc.Size = New System.Drawing.Size(140, 30)
        Me.btmdelDoc.TabIndex = 74
        Me.btmdelDoc.Text = "Elimina pagina"
        Me.btmdelDoc.UseVisualStyleBackColor = True
        '
        'eleFile
        '
        Me.eleFile.Location = New System.Drawing.Point(10, 20)
        Me.eleFile.Name = "eleFile"
        Me.eleFile.Size = New System.Drawing.Size(300, 230)
        Me.eleFile.TabIndex = 75
        Me.eleFile.AllowUserToAddRows = False
        Me.eleFile.AllowUserToDeleteRows = False
        Me.eleFile.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleFile.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eleord, Me.elenomfile})
        Me.eleFile.AllowUserToResizeRows = False
        Me.eleFile.RowHeadersVisible = False
        '
        'esitiIcao
        '
        Me.esitiIcao.Location = New System.Drawing.Point(1000, 570)
        Me.esitiIcao.Name = "esitiIcao"
        Me.esitiIcao.Size = New System.Drawing.Size(100, 24)
        Me.esitiIcao.TabIndex = 76
        Me.esitiIcao.Visible = False
        '
        'pictNavig
        '
        Me.pictNavig.Location = New System.Drawing.Point(10, 20)
        Me.pictNavig.Name = "pictNavig"
        Me.pictNavig.Size = New System.Drawing.Size(60, 60)
        Me.pictNavig.TabIndex = 77
        Me.pictNavig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'BtmSelectScan
        '
        Me.BtmSelectScan.Location = New System.Drawing.Point(145, 610)
        Me.BtmSelectScan.Name = "BtmSelectScan"
        Me.BtmSelectScan.Size = New System.Drawing.Size(140, 32)
        Me.BtmSelectScan.TabIndex = 78
        Me.BtmSelectScan.Text = "Seleziona scanner"
        Me.BtmSelectScan.UseVisualStyleBackColor = True
        '
        'btnRotate
        '
        Me.btnRotate.Location = New System.Drawing.Point(865, 10)
        Me.btnRotate.Name = "btnRotate"
        Me.btnRotate.Size = New System.Drawing.Size(100, 30)
        Me.btnRotate.TabIndex = 79
        Me.btnRotate.Text = "Raddrizza"
        Me.btnRotate.UseVisualStyleBackColor = True
        '
        'GommaFo
        '
        Me.GommaFo.Location = New System.Drawing.Point(865, 106)
        Me.GommaFo.Name = "GommaFo"
        Me.GommaFo.Size = New System.Drawing.Size(120, 22)
        Me.GommaFo.TabIndex = 80
        Me.GommaFo.Text = "Gomma foto"
        '
        'BtmAnn
        '
        Me.BtmAnn.Location = New System.Drawing.Point(1095, 640)
        Me.BtmAnn.Name = "BtmAnn"
        Me.BtmAnn.Size = New System.Drawing.Size(90, 40)
        Me.BtmAnn.TabIndex = 81
        Me.BtmAnn.Text = "Annulla"
        Me.BtmAnn.UseVisualStyleBackColor = True
        '
        'msgattesa
        '
        Me.msgattesa.Location = New System.Drawing.Point(80, 40)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(350, 20)
        Me.msgattesa.TabIndex = 82
        Me.msgattesa.Text = "Attendere ..."
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(160, 95)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 32)
        Me.Button12.TabIndex = 83
        Me.Button12.Text = "Interrompi"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Nome della foto"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(15, 100)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 34)
        Me.Button5.TabIndex = 85
        Me.Button5.Text = "Scarica foto"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'AnnFotonline
        '
        Me.AnnFotonline.Location = New System.Drawing.Point(335, 100)
        Me.AnnFotonline.Name = "AnnFotonline"
        Me.AnnFotonline.Size = New System.Drawing.Size(150, 34)
        Me.AnnFotonline.TabIndex = 86
        Me.AnnFotonline.Text = "Annulla"
        Me.AnnFotonline.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Codice Fiscale"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(15, 90)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(150, 34)
        Me.Button13.TabIndex = 88
        Me.Button13.Text = "Cerca"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(335, 90)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(150, 34)
        Me.Button11.TabIndex = 89
        Me.Button11.Text = "Chiudi"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'btnUsaFile
        '
        Me.btnUsaFile.Location = New System.Drawing.Point(420, 410)
        Me.btnUsaFile.Name = "btnUsaFile"
        Me.btnUsaFile.Size = New System.Drawing.Size(130, 34)
        Me.btnUsaFile.TabIndex = 90
        Me.btnUsaFile.Text = "Usa immagine"
        Me.btnUsaFile.UseVisualStyleBackColor = True
        '
        'btnAnnLoad
        '
        Me.btnAnnLoad.Location = New System.Drawing.Point(560, 410)
        Me.btnAnnLoad.Name = "btnAnnLoad"
        Me.btnAnnLoad.Size = New System.Drawing.Size(130, 34)
        Me.btnAnnLoad.TabIndex = 91
        Me.btnAnnLoad.Text = "Chiudi"
        Me.btnAnnLoad.UseVisualStyleBackColor = True
        '
        'PanGomma
        '
        Me.PanGomma.Location = New System.Drawing.Point(100, 40)
        Me.PanGomma.Name = "PanGomma"
        Me.PanGomma.Size = New System.Drawing.Size(1000, 620)
        Me.PanGomma.TabIndex = 92
        Me.PanGomma.Controls.Add(Me.dimgomfo)
        Me.PanGomma.Controls.Add(Me.PictGomma)
        Me.PanGomma.Controls.Add(Me.fotogommata)
        Me.PanGomma.Controls.Add(Me.Button2)
        Me.PanGomma.Controls.Add(Me.Button9)
        Me.PanGomma.Visible = False
        Me.PanGomma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'PictGomma
        '
        Me.PictGomma.Location = New System.Drawing.Point(10, 10)
        Me.PictGomma.Name = "PictGomma"
        Me.PictGomma.Size = New System.Drawing.Size(400, 480)
        Me.PictGomma.TabIndex = 93
        Me.PictGomma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictGomma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        '
        'fotogommata
        '
        Me.fotogommata.Location = New System.Drawing.Point(420, 10)
        Me.fotogommata.Name = "fotogommata"
        Me.fotogommata.Size = New System.Drawing.Size(400, 480)
        Me.fotogommata.TabIndex = 94
        Me.fotogommata.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fotogommata.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(830, 500)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 34)
        Me.Button2.TabIndex = 95
        Me.Button2.Text = "Conferma"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(830, 540)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 34)
        Me.Button9.TabIndex = 96
        Me.Button9.Text = "Annulla"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(390, 200)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(150, 34)
        Me.Button10.TabIndex = 97
        Me.Button10.Text = "Conferma"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'btnAnnFirma
        '
        Me.btnAnnFirma.Location = New System.Drawing.Point(550, 200)
        Me.btnAnnFirma.Name = "btnAnnFirma"
        Me.btnAnnFirma.Size = New System.Drawing.Size(150, 34)
        Me.btnAnnFirma.TabIndex = 98
        Me.btnAnnFirma.Text = "Annulla"
        Me.btnAnnFirma.UseVisualStyleBackColor = True
        '
        'eleord
        '
        Me.eleord.HeaderText = "N."
        Me.eleord.Name = "eleord"
        Me.eleord.Width = 40
        '
        'elenomfile
        '
        Me.elenomfile.HeaderText = "File"
        Me.elenomfile.Name = "elenomfile"
        Me.elenomfile.Width = 240
        '
        'eleCodf
        '
        Me.eleCodf.HeaderText = "Codice Fiscale"
        Me.eleCodf.Name = "eleCodf"
        Me.eleCodf.Width = 140
        '
        'eleTipo
        '
        Me.eleTipo.HeaderText = "Tipo"
        Me.eleTipo.Name = "eleTipo"
        Me.eleTipo.Width = 70
        '
        'eleData
        '
        Me.eleData.HeaderText = "Data"
        Me.eleData.Name = "eleData"
        Me.eleData.Width = 140
        '
        'linkimage
        '
        Me.linkimage.HeaderText = "link"
        Me.linkimage.Name = "linkimage"
        Me.linkimage.Width = 50
        Me.linkimage.Visible = False
        '
        'scansione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.Acqfotonline)
        Me.Controls.Add(Me.PanFirma)
        Me.Controls.Add(Me.attesa2)
        Me.Controls.Add(Me.gbLoaddati)
        Me.Controls.Add(Me.fraiscr)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.ATTESA)
        Me.Controls.Add(Me.PanGomma)
        Me.Name = "scansione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scansione Foto e Firma"
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanGomma.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ATTESA.ResumeLayout(False)
        Me.base.ResumeLayout(False)
        Me.fraiscr.ResumeLayout(False)
        Me.gbLoaddati.ResumeLayout(False)
        Me.attesa2.ResumeLayout(False)
        Me.PanFirma.ResumeLayout(False)
        Me.Acqfotonline.ResumeLayout(False)
        Me.PanModFoto.ResumeLayout(False)
        Me.PanModFirma.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtmSelectScan As System.Windows.Forms.Button
    Friend WithEvents btnRotate As System.Windows.Forms.Button
    Friend WithEvents GommaFo As System.Windows.Forms.CheckBox
    Friend WithEvents BtmAnn As System.Windows.Forms.Button
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents AnnFotonline As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents btnUsaFile As System.Windows.Forms.Button
    Friend WithEvents btnAnnLoad As System.Windows.Forms.Button
    Friend WithEvents PanGomma As System.Windows.Forms.Panel
    Friend WithEvents PictGomma As System.Windows.Forms.PictureBox
    Friend WithEvents fotogommata As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents btnAnnFirma As System.Windows.Forms.Button
End Class
