Partial Class newfatturaz
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    '>>> Può essere modificata utilizzando la procedura Windows Form Designer.  
    '>>> Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newfatturaz))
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
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.GroupElenco = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Lnpartiva = New System.Windows.Forms.Label()
        Me.cogno = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbstatoN = New System.Windows.Forms.ComboBox()
        Me.elefatture = New System.Windows.Forms.DataGridView()
        Me.eletipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenfattura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elebis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codfatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenfb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatafatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleDestfatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecheck = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.elemostra = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.newf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatoN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprogr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenomefile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatainvio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatacons = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btmedit = New System.Windows.Forms.Button()
        Me.tipDocSigle = New System.Windows.Forms.ComboBox()
        Me.codEsenzioni = New System.Windows.Forms.ComboBox()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.partiteiva = New System.Windows.Forms.ComboBox()
        Me.gridIVA = New System.Windows.Forms.DataGridView()
        Me.ivaidiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivaDescrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivapercentuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivaSigla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivacodae = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivanorma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lNewidfattura = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BtnModelli = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnFattInv = New System.Windows.Forms.Button()
        Me.btnFattRicev = New System.Windows.Forms.Button()
        Me.btnVerifDati = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnAnteprima = New System.Windows.Forms.Button()
        Me.pagamSigle = New System.Windows.Forms.ComboBox()
        Me.GroupDatiElett = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtIban = New GarbeTo.MyTextBox()
        Me.txtIst = New GarbeTo.MyTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.modpagam = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.soci = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.liquidaz = New System.Windows.Forms.ComboBox()
        Me.provsigla = New System.Windows.Forms.ComboBox()
        Me.provEstesa = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nRea = New GarbeTo.MyTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sChiaveInv = New GarbeTo.MyTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BIS = New GarbeTo.MyTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fatPiva = New GarbeTo.MyTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lidautos = New System.Windows.Forms.Label()
        Me.fatEmail = New GarbeTo.MyTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.fatTelefono = New GarbeTo.MyTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.fatCap = New GarbeTo.MyTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.fatProv = New GarbeTo.MyTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fatLocalita = New GarbeTo.MyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fatIndirizzo = New GarbeTo.MyTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fatDenom = New GarbeTo.MyTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fatCodautos = New System.Windows.Forms.ComboBox()
        Me.fatRegime = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.fatpagamento = New System.Windows.Forms.ComboBox()
        Me.gridAutos = New System.Windows.Forms.DataGridView()
        Me.autId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autReg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autPagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autRecap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autDenom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autIndir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autLoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autCap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autProv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autIva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autcodautos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autbis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autChiave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autprovrea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autnrea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autliqui = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autsoci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autFaptu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.regimesigle = New System.Windows.Forms.ComboBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.groupFattRicev = New System.Windows.Forms.GroupBox()
        Me.cmbstato = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.codautosRic = New System.Windows.Forms.ComboBox()
        Me.DATAINIZIO = New GarbeTo.MiaData()
        Me.DATAFINE = New GarbeTo.MiaData()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.esitojs = New System.Windows.Forms.RichTextBox()
        Me.esitotutto = New System.Windows.Forms.RichTextBox()
        Me.PanDett = New System.Windows.Forms.Panel()
        Me.labTotale = New System.Windows.Forms.Label()
        Me.labIva = New System.Windows.Forms.Label()
        Me.labImponibile = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.labtitolo = New System.Windows.Forms.Label()
        Me.dgProspetto = New System.Windows.Forms.DataGridView()
        Me.dgPCodIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPdescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPIMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPTotale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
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
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base.SuspendLayout()
        Me.GroupElenco.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.elefatture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupDatiElett.SuspendLayout()
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        Me.groupFattRicev.SuspendLayout()
        Me.PanDett.SuspendLayout()
        CType(Me.dgProspetto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Controls.Add(Me.GroupElenco)
        Me.base.Controls.Add(Me.lNewidfattura)
        Me.base.Controls.Add(Me.Button2)
        Me.base.Controls.Add(Me.BtnModelli)
        Me.base.Controls.Add(Me.GroupBox1)
        Me.base.Location = New System.Drawing.Point(4, 14)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1167, 670)
        Me.base.TabIndex = 0
        '
        'GroupElenco
        '
        Me.GroupElenco.Controls.Add(Me.Label28)
        Me.GroupElenco.Controls.Add(Me.Lnpartiva)
        Me.GroupElenco.Controls.Add(Me.cogno)
        Me.GroupElenco.Controls.Add(Me.Label1)
        Me.GroupElenco.Controls.Add(Me.codautos)
        Me.GroupElenco.Controls.Add(Me.Panel2)
        Me.GroupElenco.Controls.Add(Me.gridIVA)
        Me.GroupElenco.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupElenco.ForeColor = System.Drawing.Color.Yellow
        Me.GroupElenco.Location = New System.Drawing.Point(5, -5)
        Me.GroupElenco.Name = "GroupElenco"
        Me.GroupElenco.Size = New System.Drawing.Size(1157, 467)
        Me.GroupElenco.TabIndex = 0
        Me.GroupElenco.TabStop = False
        Me.GroupElenco.Text = "Documenti in Archivio Ge.C.A. "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(649, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(223, 19)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "FILTRA PER DESTINATARIO"
        '
        'Lnpartiva
        '
        Me.Lnpartiva.AutoSize = True
        Me.Lnpartiva.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lnpartiva.ForeColor = System.Drawing.Color.White
        Me.Lnpartiva.Location = New System.Drawing.Point(273, 60)
        Me.Lnpartiva.Name = "Lnpartiva"
        Me.Lnpartiva.Size = New System.Drawing.Size(0, 24)
        Me.Lnpartiva.TabIndex = 62
        '
        'cogno
        '
        Me.cogno.BackColor = System.Drawing.Color.White
        Me.cogno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cogno.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cogno.Location = New System.Drawing.Point(651, 57)
        Me.cogno.MaxLength = 40
        Me.cogno.Name = "cogno"
        Me.cogno.Size = New System.Drawing.Size(285, 25)
        Me.cogno.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(11, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 24)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "AUTOSCUOLA"
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 22
        Me.codautos.Location = New System.Drawing.Point(179, 54)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(88, 30)
        Me.codautos.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.cmbstatoN)
        Me.Panel2.Controls.Add(Me.elefatture)
        Me.Panel2.Controls.Add(Me.btmadd)
        Me.Panel2.Controls.Add(Me.btmedit)
        Me.Panel2.Controls.Add(Me.tipDocSigle)
        Me.Panel2.Controls.Add(Me.codEsenzioni)
        Me.Panel2.Controls.Add(Me.btmdel)
        Me.Panel2.Controls.Add(Me.partiteiva)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(6, 87)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1144, 363)
        Me.Panel2.TabIndex = 1
        '
        'cmbstatoN
        '
        Me.cmbstatoN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstatoN.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstatoN.FormattingEnabled = True
        Me.cmbstatoN.ItemHeight = 17
        Me.cmbstatoN.Items.AddRange(New Object() {"NNON INVIATO", "EELABORAZIONE", "OCONVALIDATO", "GGENERATO", "FFIRMATO", "IINVIATO", "SSCARTATO", "DMANCATA CONSEGNA", "CCONSEGNATO", "XACCETTATA", "TDECORRENZA TERMINI"})
        Me.cmbstatoN.Location = New System.Drawing.Point(464, 169)
        Me.cmbstatoN.Name = "cmbstatoN"
        Me.cmbstatoN.Size = New System.Drawing.Size(217, 25)
        Me.cmbstatoN.TabIndex = 111
        Me.cmbstatoN.Visible = False
        '
        'elefatture
        '
        Me.elefatture.AllowUserToAddRows = False
        Me.elefatture.AllowUserToDeleteRows = False
        Me.elefatture.AllowUserToResizeColumns = False
        Me.elefatture.AllowUserToResizeRows = False
        Me.elefatture.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.elefatture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.elefatture.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.elefatture.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.elefatture.ColumnHeadersHeight = 50
        Me.elefatture.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.elefatture.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eletipo, Me.elenfattura, Me.elebis, Me.codfatt, Me.elenfb, Me.eledatafatt, Me.elecodaut, Me.eleDestfatt, Me.eleStato, Me.elecheck, Me.elemostra, Me.newf, Me.elestatoN, Me.eleprogr, Me.elenomefile, Me.eledatainvio, Me.eledatacons})
        Me.elefatture.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.elefatture.EnableHeadersVisualStyles = False
        Me.elefatture.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.elefatture.Location = New System.Drawing.Point(10, 29)
        Me.elefatture.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.elefatture.Name = "elefatture"
        Me.elefatture.ReadOnly = True
        Me.elefatture.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.elefatture.RowHeadersVisible = False
        Me.elefatture.RowTemplate.Height = 25
        Me.elefatture.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elefatture.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.elefatture.ShowCellErrors = False
        Me.elefatture.Size = New System.Drawing.Size(1048, 331)
        Me.elefatture.StandardTab = True
        Me.elefatture.TabIndex = 0
        '
        'eletipo
        '
        Me.eletipo.DataPropertyName = "tipodoc"
        Me.eletipo.HeaderText = "TIPO DOCUMENTO"
        Me.eletipo.Name = "eletipo"
        Me.eletipo.ReadOnly = True
        Me.eletipo.Width = 135
        '
        'elenfattura
        '
        Me.elenfattura.DataPropertyName = "numero"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elenfattura.DefaultCellStyle = DataGridViewCellStyle2
        Me.elenfattura.HeaderText = "N° DOCUM."
        Me.elenfattura.Name = "elenfattura"
        Me.elenfattura.ReadOnly = True
        Me.elenfattura.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.elenfattura.Visible = False
        Me.elenfattura.Width = 75
        '
        'elebis
        '
        Me.elebis.DataPropertyName = "bis"
        Me.elebis.HeaderText = "bis"
        Me.elebis.Name = "elebis"
        Me.elebis.ReadOnly = True
        Me.elebis.Visible = False
        '
        'codfatt
        '
        Me.codfatt.DataPropertyName = "idfatt"
        Me.codfatt.HeaderText = "codice"
        Me.codfatt.Name = "codfatt"
        Me.codfatt.ReadOnly = True
        Me.codfatt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.codfatt.Visible = False
        '
        'elenfb
        '
        Me.elenfb.DataPropertyName = "nbis"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elenfb.DefaultCellStyle = DataGridViewCellStyle3
        Me.elenfb.HeaderText = "N* DOCUM."
        Me.elenfb.Name = "elenfb"
        Me.elenfb.ReadOnly = True
        Me.elenfb.Width = 75
        '
        'eledatafatt
        '
        Me.eledatafatt.DataPropertyName = "data"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eledatafatt.DefaultCellStyle = DataGridViewCellStyle4
        Me.eledatafatt.HeaderText = "DATA EMISSIONE"
        Me.eledatafatt.Name = "eledatafatt"
        Me.eledatafatt.ReadOnly = True
        Me.eledatafatt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eledatafatt.Width = 70
        '
        'elecodaut
        '
        Me.elecodaut.DataPropertyName = "codautos"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.NullValue = Nothing
        Me.elecodaut.DefaultCellStyle = DataGridViewCellStyle5
        Me.elecodaut.HeaderText = "COD. AUTOS."
        Me.elecodaut.Name = "elecodaut"
        Me.elecodaut.ReadOnly = True
        Me.elecodaut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.elecodaut.Width = 70
        '
        'eleDestfatt
        '
        Me.eleDestfatt.DataPropertyName = "intestatario"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleDestfatt.DefaultCellStyle = DataGridViewCellStyle6
        Me.eleDestfatt.HeaderText = "DESTINATARIO"
        Me.eleDestfatt.Name = "eleDestfatt"
        Me.eleDestfatt.ReadOnly = True
        Me.eleDestfatt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleDestfatt.Width = 315
        '
        'eleStato
        '
        Me.eleStato.DataPropertyName = "stato"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleStato.DefaultCellStyle = DataGridViewCellStyle7
        Me.eleStato.HeaderText = "STATO"
        Me.eleStato.Name = "eleStato"
        Me.eleStato.ReadOnly = True
        Me.eleStato.Width = 190
        '
        'elecheck
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elecheck.DefaultCellStyle = DataGridViewCellStyle8
        Me.elecheck.HeaderText = "VERIFICA STATO"
        Me.elecheck.Name = "elecheck"
        Me.elecheck.ReadOnly = True
        Me.elecheck.Text = "AGGIORNA"
        Me.elecheck.UseColumnTextForButtonValue = True
        Me.elecheck.Width = 85
        '
        'elemostra
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elemostra.DefaultCellStyle = DataGridViewCellStyle9
        Me.elemostra.HeaderText = "MOSTRA NOTE"
        Me.elemostra.Name = "elemostra"
        Me.elemostra.ReadOnly = True
        Me.elemostra.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.elemostra.Text = "VISUALIZZA"
        Me.elemostra.UseColumnTextForButtonValue = True
        Me.elemostra.Width = 85
        '
        'newf
        '
        Me.newf.DataPropertyName = "newf"
        Me.newf.HeaderText = "newf"
        Me.newf.Name = "newf"
        Me.newf.ReadOnly = True
        Me.newf.Visible = False
        '
        'elestatoN
        '
        Me.elestatoN.HeaderText = "stato nuovo"
        Me.elestatoN.Name = "elestatoN"
        Me.elestatoN.ReadOnly = True
        Me.elestatoN.Visible = False
        '
        'eleprogr
        '
        Me.eleprogr.DataPropertyName = "progrinvio"
        Me.eleprogr.HeaderText = "progressivo"
        Me.eleprogr.Name = "eleprogr"
        Me.eleprogr.ReadOnly = True
        Me.eleprogr.Visible = False
        '
        'elenomefile
        '
        Me.elenomefile.DataPropertyName = "nomfilesdi"
        Me.elenomefile.HeaderText = "nome file"
        Me.elenomefile.Name = "elenomefile"
        Me.elenomefile.ReadOnly = True
        Me.elenomefile.Visible = False
        '
        'eledatainvio
        '
        Me.eledatainvio.HeaderText = "data invio"
        Me.eledatainvio.Name = "eledatainvio"
        Me.eledatainvio.ReadOnly = True
        Me.eledatainvio.Visible = False
        '
        'eledatacons
        '
        Me.eledatacons.HeaderText = "data consegna"
        Me.eledatacons.Name = "eledatacons"
        Me.eledatacons.ReadOnly = True
        Me.eledatacons.Visible = False
        '
        'btmadd
        '
        Me.btmadd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmadd.BackgroundImage = My.Resources.Resources.add
        Me.btmadd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmadd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmadd.FlatAppearance.BorderSize = 3
        Me.btmadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmadd.Location = New System.Drawing.Point(1063, 28)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(81, 81)
        Me.btmadd.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmadd, "Crea una nuova fattura per il codice autoscuola selezionato")
        Me.btmadd.UseVisualStyleBackColor = False
        '
        'btmedit
        '
        Me.btmedit.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmedit.BackgroundImage = My.Resources.Resources.modifica
        Me.btmedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmedit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmedit.FlatAppearance.BorderSize = 3
        Me.btmedit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmedit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmedit.Location = New System.Drawing.Point(1062, 152)
        Me.btmedit.Name = "btmedit"
        Me.btmedit.Size = New System.Drawing.Size(81, 81)
        Me.btmedit.TabIndex = 4
        Me.btmedit.TabStop = False
        Me.btmedit.Text = " "
        Me.ToolTip1.SetToolTip(Me.btmedit, "Modifica i dati della fattura selezionata")
        Me.btmedit.UseVisualStyleBackColor = False
        '
        'tipDocSigle
        '
        Me.tipDocSigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipDocSigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipDocSigle.FormattingEnabled = True
        Me.tipDocSigle.ItemHeight = 17
        Me.tipDocSigle.Items.AddRange(New Object() {"     ** SELEZIONA**", "TD01 FATTURA", "TD02 ACC. SU FATTURA"})
        Me.tipDocSigle.Location = New System.Drawing.Point(42, 145)
        Me.tipDocSigle.Name = "tipDocSigle"
        Me.tipDocSigle.Size = New System.Drawing.Size(238, 25)
        Me.tipDocSigle.TabIndex = 6
        Me.tipDocSigle.Visible = False
        '
        'codEsenzioni
        '
        Me.codEsenzioni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codEsenzioni.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codEsenzioni.FormattingEnabled = True
        Me.codEsenzioni.ItemHeight = 22
        Me.codEsenzioni.Items.AddRange(New Object() {"N1escluse ex art. 15", "N2non soggette", "N3non imponibili", "N4esenti", "N5regime del margine / IVA non esposta in fattura", "N6inversione contabile (per le operazioni in reverse charge ovvero nei casi di autofattur" & _
        "azione per acquisti extra UE di servizi ovvero per importazioni di beni nei soli casi previsti)", resources.GetString("codEsenzioni.Items")})
        Me.codEsenzioni.Location = New System.Drawing.Point(70, 172)
        Me.codEsenzioni.Name = "codEsenzioni"
        Me.codEsenzioni.Size = New System.Drawing.Size(210, 30)
        Me.codEsenzioni.TabIndex = 64
        Me.codEsenzioni.Visible = False
        '
        'btmdel
        '
        Me.btmdel.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmdel.BackgroundImage = My.Resources.Resources.divieto
        Me.btmdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmdel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmdel.FlatAppearance.BorderSize = 3
        Me.btmdel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmdel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmdel.Location = New System.Drawing.Point(1062, 278)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(81, 81)
        Me.btmdel.TabIndex = 5
        Me.btmdel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btmdel, "Cancella definitivamente la fattura selezionata")
        Me.btmdel.UseVisualStyleBackColor = False
        '
        'partiteiva
        '
        Me.partiteiva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.partiteiva.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partiteiva.FormattingEnabled = True
        Me.partiteiva.ItemHeight = 22
        Me.partiteiva.Location = New System.Drawing.Point(70, 155)
        Me.partiteiva.Name = "partiteiva"
        Me.partiteiva.Size = New System.Drawing.Size(210, 30)
        Me.partiteiva.TabIndex = 60
        Me.partiteiva.Visible = False
        '
        'gridIVA
        '
        Me.gridIVA.AllowUserToAddRows = False
        Me.gridIVA.AllowUserToDeleteRows = False
        Me.gridIVA.AllowUserToResizeColumns = False
        Me.gridIVA.AllowUserToResizeRows = False
        Me.gridIVA.ColumnHeadersHeight = 35
        Me.gridIVA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridIVA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ivaidiva, Me.ivaDescrizione, Me.ivapercentuale, Me.ivaSigla, Me.ivacodae, Me.ivanorma})
        Me.gridIVA.Location = New System.Drawing.Point(1068, 46)
        Me.gridIVA.Name = "gridIVA"
        Me.gridIVA.RowHeadersVisible = False
        Me.gridIVA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridIVA.Size = New System.Drawing.Size(1087, 150)
        Me.gridIVA.TabIndex = 90
        Me.gridIVA.Visible = False
        '
        'ivaidiva
        '
        Me.ivaidiva.DataPropertyName = "idiva"
        Me.ivaidiva.HeaderText = "idIVA"
        Me.ivaidiva.Name = "ivaidiva"
        Me.ivaidiva.Visible = False
        '
        'ivaDescrizione
        '
        Me.ivaDescrizione.DataPropertyName = "descriz"
        Me.ivaDescrizione.HeaderText = "Descrizione"
        Me.ivaDescrizione.MaxInputLength = 100
        Me.ivaDescrizione.Name = "ivaDescrizione"
        Me.ivaDescrizione.Width = 600
        '
        'ivapercentuale
        '
        Me.ivapercentuale.DataPropertyName = "iva"
        Me.ivapercentuale.HeaderText = "Imposta %"
        Me.ivapercentuale.Name = "ivapercentuale"
        '
        'ivaSigla
        '
        Me.ivaSigla.DataPropertyName = "siglaiva"
        Me.ivaSigla.HeaderText = "Sigla I.V.A."
        Me.ivaSigla.Name = "ivaSigla"
        Me.ivaSigla.Width = 90
        '
        'ivacodae
        '
        Me.ivacodae.DataPropertyName = "siglaAE"
        Me.ivacodae.HeaderText = "Cod. Ag.En."
        Me.ivacodae.Name = "ivacodae"
        Me.ivacodae.Width = 95
        '
        'ivanorma
        '
        Me.ivanorma.DataPropertyName = "norma"
        Me.ivanorma.HeaderText = "normativa"
        Me.ivanorma.Name = "ivanorma"
        '
        'lNewidfattura
        '
        Me.lNewidfattura.AutoSize = True
        Me.lNewidfattura.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lNewidfattura.ForeColor = System.Drawing.Color.White
        Me.lNewidfattura.Location = New System.Drawing.Point(124, 509)
        Me.lNewidfattura.Name = "lNewidfattura"
        Me.lNewidfattura.Size = New System.Drawing.Size(21, 24)
        Me.lNewidfattura.TabIndex = 63
        Me.lNewidfattura.Text = "0"
        Me.lNewidfattura.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button2.BackgroundImage = My.Resources.Resources.back
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.CausesValidation = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 3
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(10, 602)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 68)
        Me.Button2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button2, "Ritorna Menù contabilità")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BtnModelli
        '
        Me.BtnModelli.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnModelli.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnModelli.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnModelli.FlatAppearance.BorderSize = 3
        Me.BtnModelli.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnModelli.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnModelli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModelli.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModelli.ForeColor = System.Drawing.Color.Black
        Me.BtnModelli.Image = CType(resources.GetObject("BtnModelli.Image"), System.Drawing.Image)
        Me.BtnModelli.Location = New System.Drawing.Point(10, 468)
        Me.BtnModelli.Name = "BtnModelli"
        Me.BtnModelli.Size = New System.Drawing.Size(96, 81)
        Me.BtnModelli.TabIndex = 2
        Me.BtnModelli.TabStop = False
        Me.BtnModelli.Text = "MODELLI"
        Me.BtnModelli.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtnModelli, "Avvia la gestione modelli fatture precompilate")
        Me.BtnModelli.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnExport)
        Me.GroupBox1.Controls.Add(Me.btnFattInv)
        Me.GroupBox1.Controls.Add(Me.btnFattRicev)
        Me.GroupBox1.Controls.Add(Me.btnVerifDati)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(160, 481)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 188)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Fatturazione Elettronica "
        '
        'btnExport
        '
        Me.btnExport.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnExport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnExport.FlatAppearance.BorderSize = 3
        Me.btnExport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.ForeColor = System.Drawing.Color.Black
        Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
        Me.btnExport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExport.Location = New System.Drawing.Point(334, 76)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(142, 106)
        Me.btnExport.TabIndex = 5
        Me.btnExport.TabStop = False
        Me.btnExport.Text = "SALDI FATTURE INVIATE"
        Me.btnExport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.btnExport, "Mostra il numero di fatture 'INVIATE' e 'RICEVUTE' consumate tramite Ge.C.A.")
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'btnFattInv
        '
        Me.btnFattInv.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnFattInv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFattInv.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnFattInv.FlatAppearance.BorderSize = 3
        Me.btnFattInv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFattInv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFattInv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFattInv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFattInv.ForeColor = System.Drawing.Color.Black
        Me.btnFattInv.Image = CType(resources.GetObject("btnFattInv.Image"), System.Drawing.Image)
        Me.btnFattInv.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFattInv.Location = New System.Drawing.Point(799, 76)
        Me.btnFattInv.Name = "btnFattInv"
        Me.btnFattInv.Size = New System.Drawing.Size(112, 106)
        Me.btnFattInv.TabIndex = 3
        Me.btnFattInv.TabStop = False
        Me.btnFattInv.Text = "FATTURE INVIATE"
        Me.btnFattInv.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFattInv.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.btnFattInv, "Ricerca On Line e visualizza le Fatture Inviate")
        Me.btnFattInv.UseVisualStyleBackColor = False
        '
        'btnFattRicev
        '
        Me.btnFattRicev.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnFattRicev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFattRicev.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnFattRicev.FlatAppearance.BorderSize = 3
        Me.btnFattRicev.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFattRicev.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFattRicev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFattRicev.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFattRicev.ForeColor = System.Drawing.Color.Black
        Me.btnFattRicev.Image = CType(resources.GetObject("btnFattRicev.Image"), System.Drawing.Image)
        Me.btnFattRicev.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFattRicev.Location = New System.Drawing.Point(612, 76)
        Me.btnFattRicev.Name = "btnFattRicev"
        Me.btnFattRicev.Size = New System.Drawing.Size(112, 106)
        Me.btnFattRicev.TabIndex = 2
        Me.btnFattRicev.TabStop = False
        Me.btnFattRicev.Text = "FATTURE RICEVUTE"
        Me.btnFattRicev.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFattRicev.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.btnFattRicev, "Ricerca On Line e visualizza le Fatture Ricevute")
        Me.btnFattRicev.UseVisualStyleBackColor = False
        '
        'btnVerifDati
        '
        Me.btnVerifDati.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVerifDati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnVerifDati.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVerifDati.FlatAppearance.BorderSize = 3
        Me.btnVerifDati.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnVerifDati.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVerifDati.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerifDati.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerifDati.ForeColor = System.Drawing.Color.Black
        Me.btnVerifDati.Image = CType(resources.GetObject("btnVerifDati.Image"), System.Drawing.Image)
        Me.btnVerifDati.Location = New System.Drawing.Point(19, 76)
        Me.btnVerifDati.Name = "btnVerifDati"
        Me.btnVerifDati.Size = New System.Drawing.Size(124, 106)
        Me.btnVerifDati.TabIndex = 0
        Me.btnVerifDati.TabStop = False
        Me.btnVerifDati.Text = "DATI FISCALI"
        Me.btnVerifDati.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVerifDati.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.btnVerifDati, "Verifica ed imposta i dati fiscali necessari alla fatturazione elettronica")
        Me.btnVerifDati.UseVisualStyleBackColor = False
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = My.Resources.Resources.annulla
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.CausesValidation = False
        Me.btmback.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmback.FlatAppearance.BorderSize = 3
        Me.btmback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(10, 594)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.btmback, "Annulla scartando le eventuali modifche apportate")
        Me.btmback.UseVisualStyleBackColor = False
        '
        'btmconf
        '
        Me.btmconf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmconf.BackgroundImage = My.Resources.Resources.conferma
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmconf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmconf.FlatAppearance.BorderSize = 3
        Me.btmconf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmconf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmconf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmconf.Location = New System.Drawing.Point(932, 594)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.btmconf, "Salva i dati e chiude l'anagrafica")
        Me.btmconf.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button4.BackgroundImage = My.Resources.Resources.annulla
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.CausesValidation = False
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 3
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(3, 270)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 68)
        Me.Button4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button4, "Annulla l'operazione di ricerca")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btmTrasm
        '
        Me.btmTrasm.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmTrasm.BackgroundImage = My.Resources.Resources.connect
        Me.btmTrasm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmTrasm.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmTrasm.FlatAppearance.BorderSize = 3
        Me.btmTrasm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmTrasm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmTrasm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmTrasm.Location = New System.Drawing.Point(415, 290)
        Me.btmTrasm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmTrasm.Name = "btmTrasm"
        Me.btmTrasm.Size = New System.Drawing.Size(99, 48)
        Me.btmTrasm.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btmTrasm, "Invia la richiesta al server On Line")
        Me.btmTrasm.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImage = My.Resources.Resources.stampante
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(829, 389)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 67)
        Me.Button1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button1, "Stampa il dettaglio di tutte le operazione effettuare")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnAnteprima
        '
        Me.BtnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAnteprima.BackgroundImage = My.Resources.Resources.anteprima
        Me.BtnAnteprima.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAnteprima.FlatAppearance.BorderSize = 3
        Me.BtnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnteprima.Location = New System.Drawing.Point(740, 388)
        Me.BtnAnteprima.Name = "BtnAnteprima"
        Me.BtnAnteprima.Size = New System.Drawing.Size(67, 68)
        Me.BtnAnteprima.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.BtnAnteprima, "Visualizza l'anteprima di stampa")
        Me.BtnAnteprima.UseVisualStyleBackColor = False
        '
        'pagamSigle
        '
        Me.pagamSigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pagamSigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagamSigle.FormattingEnabled = True
        Me.pagamSigle.ItemHeight = 17
        Me.pagamSigle.Items.AddRange(New Object() {"*** SELEZIONARE ***", "MP01", "MP02", "MP03", "MP05", "MP08", "MP18"})
        Me.pagamSigle.Location = New System.Drawing.Point(1049, 157)
        Me.pagamSigle.Name = "pagamSigle"
        Me.pagamSigle.Size = New System.Drawing.Size(238, 25)
        Me.pagamSigle.TabIndex = 5
        Me.pagamSigle.Visible = False
        '
        'GroupDatiElett
        '
        Me.GroupDatiElett.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupDatiElett.Controls.Add(Me.Label27)
        Me.GroupDatiElett.Controls.Add(Me.txtIban)
        Me.GroupDatiElett.Controls.Add(Me.txtIst)
        Me.GroupDatiElett.Controls.Add(Me.Label26)
        Me.GroupDatiElett.Controls.Add(Me.Label20)
        Me.GroupDatiElett.Controls.Add(Me.Label25)
        Me.GroupDatiElett.Controls.Add(Me.modpagam)
        Me.GroupDatiElett.Controls.Add(Me.Label24)
        Me.GroupDatiElett.Controls.Add(Me.soci)
        Me.GroupDatiElett.Controls.Add(Me.Label19)
        Me.GroupDatiElett.Controls.Add(Me.liquidaz)
        Me.GroupDatiElett.Controls.Add(Me.provsigla)
        Me.GroupDatiElett.Controls.Add(Me.provEstesa)
        Me.GroupDatiElett.Controls.Add(Me.Label21)
        Me.GroupDatiElett.Controls.Add(Me.nRea)
        Me.GroupDatiElett.Controls.Add(Me.Label22)
        Me.GroupDatiElett.Controls.Add(Me.Label23)
        Me.GroupDatiElett.Controls.Add(Me.Label18)
        Me.GroupDatiElett.Controls.Add(Me.Label17)
        Me.GroupDatiElett.Controls.Add(Me.sChiaveInv)
        Me.GroupDatiElett.Controls.Add(Me.Label11)
        Me.GroupDatiElett.Controls.Add(Me.BIS)
        Me.GroupDatiElett.Controls.Add(Me.Label3)
        Me.GroupDatiElett.Controls.Add(Me.fatPiva)
        Me.GroupDatiElett.Controls.Add(Me.Label8)
        Me.GroupDatiElett.Controls.Add(Me.lidautos)
        Me.GroupDatiElett.Controls.Add(Me.fatEmail)
        Me.GroupDatiElett.Controls.Add(Me.Label10)
        Me.GroupDatiElett.Controls.Add(Me.fatTelefono)
        Me.GroupDatiElett.Controls.Add(Me.Label9)
        Me.GroupDatiElett.Controls.Add(Me.fatCap)
        Me.GroupDatiElett.Controls.Add(Me.Label7)
        Me.GroupDatiElett.Controls.Add(Me.fatProv)
        Me.GroupDatiElett.Controls.Add(Me.Label6)
        Me.GroupDatiElett.Controls.Add(Me.fatLocalita)
        Me.GroupDatiElett.Controls.Add(Me.Label5)
        Me.GroupDatiElett.Controls.Add(Me.fatIndirizzo)
        Me.GroupDatiElett.Controls.Add(Me.Label4)
        Me.GroupDatiElett.Controls.Add(Me.fatDenom)
        Me.GroupDatiElett.Controls.Add(Me.Label12)
        Me.GroupDatiElett.Controls.Add(Me.btmback)
        Me.GroupDatiElett.Controls.Add(Me.btmconf)
        Me.GroupDatiElett.Controls.Add(Me.Label2)
        Me.GroupDatiElett.Controls.Add(Me.fatCodautos)
        Me.GroupDatiElett.Controls.Add(Me.fatRegime)
        Me.GroupDatiElett.Controls.Add(Me.Label58)
        Me.GroupDatiElett.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDatiElett.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDatiElett.Location = New System.Drawing.Point(81, 12)
        Me.GroupDatiElett.Name = "GroupDatiElett"
        Me.GroupDatiElett.Size = New System.Drawing.Size(1012, 667)
        Me.GroupDatiElett.TabIndex = 10
        Me.GroupDatiElett.TabStop = False
        Me.GroupDatiElett.Text = " Dati Fatturazione Elettronica "
        Me.GroupDatiElett.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(321, 425)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(288, 22)
        Me.Label27.TabIndex = 166
        Me.Label27.Text = "DATI PAGAMENTO BONIFICO"
        '
        'txtIban
        '
        Me.txtIban.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIban.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIban.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtIban.Location = New System.Drawing.Point(718, 483)
        Me.txtIban.LostFocusColor = System.Drawing.Color.White
        Me.txtIban.MaxLength = 34
        Me.txtIban.Name = "txtIban"
        Me.txtIban.Size = New System.Drawing.Size(245, 25)
        Me.txtIban.TabIndex = 18
        '
        'txtIst
        '
        Me.txtIst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIst.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtIst.Location = New System.Drawing.Point(325, 483)
        Me.txtIst.LostFocusColor = System.Drawing.Color.White
        Me.txtIst.MaxLength = 40
        Me.txtIst.Name = "txtIst"
        Me.txtIst.Size = New System.Drawing.Size(362, 25)
        Me.txtIst.TabIndex = 17
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(715, 463)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 17)
        Me.Label26.TabIndex = 165
        Me.Label26.Text = "IBAN"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(322, 463)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 17)
        Me.Label20.TabIndex = 164
        Me.Label20.Text = "ISTITUTO FINANZIARIO"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(11, 423)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(243, 22)
        Me.Label25.TabIndex = 163
        Me.Label25.Text = "MODALITA PAGAMENTO"
        '
        'modpagam
        '
        Me.modpagam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modpagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modpagam.FormattingEnabled = True
        Me.modpagam.IntegralHeight = False
        Me.modpagam.ItemHeight = 17
        Me.modpagam.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CONTANTI", "ASSEGNO", "ASSEGNO CIRCOLARE", "BONIFICO", "CARTA DI PAGAMENTO", "BOLL. DI C/C POSTALE"})
        Me.modpagam.Location = New System.Drawing.Point(17, 483)
        Me.modpagam.Name = "modpagam"
        Me.modpagam.Size = New System.Drawing.Size(269, 25)
        Me.modpagam.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(15, 463)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(274, 17)
        Me.Label24.TabIndex = 162
        Me.Label24.Text = "MODALITA' PAGAMENTO  PREFERITA"
        '
        'soci
        '
        Me.soci.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.soci.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soci.FormattingEnabled = True
        Me.soci.IntegralHeight = False
        Me.soci.ItemHeight = 17
        Me.soci.Items.AddRange(New Object() {"***selezionare***", "SOCIO UNICO", "PIU' SOCI"})
        Me.soci.Location = New System.Drawing.Point(760, 354)
        Me.soci.Name = "soci"
        Me.soci.Size = New System.Drawing.Size(230, 25)
        Me.soci.TabIndex = 15
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(757, 336)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(175, 17)
        Me.Label19.TabIndex = 159
        Me.Label19.Text = "SOCIO UNICO/PIU' SOCI"
        '
        'liquidaz
        '
        Me.liquidaz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.liquidaz.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.liquidaz.FormattingEnabled = True
        Me.liquidaz.IntegralHeight = False
        Me.liquidaz.ItemHeight = 17
        Me.liquidaz.Items.AddRange(New Object() {"***selezionare***", "IN LIQUIDAZIONE", "NON IN LIQUIDAZIONE"})
        Me.liquidaz.Location = New System.Drawing.Point(505, 354)
        Me.liquidaz.Name = "liquidaz"
        Me.liquidaz.Size = New System.Drawing.Size(230, 25)
        Me.liquidaz.TabIndex = 14
        '
        'provsigla
        '
        Me.provsigla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provsigla.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provsigla.FormattingEnabled = True
        Me.provsigla.IntegralHeight = False
        Me.provsigla.ItemHeight = 17
        Me.provsigla.Items.AddRange(New Object() {"***selezionare***"})
        Me.provsigla.Location = New System.Drawing.Point(251, 294)
        Me.provsigla.Name = "provsigla"
        Me.provsigla.Size = New System.Drawing.Size(65, 25)
        Me.provsigla.TabIndex = 157
        Me.provsigla.Visible = False
        '
        'provEstesa
        '
        Me.provEstesa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provEstesa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provEstesa.FormattingEnabled = True
        Me.provEstesa.IntegralHeight = False
        Me.provEstesa.ItemHeight = 17
        Me.provEstesa.Items.AddRange(New Object() {"***selezionare***"})
        Me.provEstesa.Location = New System.Drawing.Point(16, 357)
        Me.provEstesa.Name = "provEstesa"
        Me.provEstesa.Size = New System.Drawing.Size(257, 25)
        Me.provEstesa.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(502, 336)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(185, 17)
        Me.Label21.TabIndex = 155
        Me.Label21.Text = "STATO DI LIQUIDAZIONE"
        '
        'nRea
        '
        Me.nRea.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nRea.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nRea.GotFocusColor = System.Drawing.Color.Yellow
        Me.nRea.Location = New System.Drawing.Point(305, 357)
        Me.nRea.LostFocusColor = System.Drawing.Color.White
        Me.nRea.MaxLength = 10
        Me.nRea.Name = "nRea"
        Me.nRea.Size = New System.Drawing.Size(165, 25)
        Me.nRea.TabIndex = 13
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(302, 336)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 17)
        Me.Label22.TabIndex = 154
        Me.Label22.Text = "NUM. ISCRIZIONE REA"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(15, 336)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(141, 17)
        Me.Label23.TabIndex = 153
        Me.Label23.Text = "PROVINCIA CCIAA"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(12, 297)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 22)
        Me.Label18.TabIndex = 147
        Me.Label18.Text = "DATI ISCRIZIONE REA"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(732, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(235, 21)
        Me.Label17.TabIndex = 146
        Me.Label17.Text = "(MULTISEDI UNICA P. IVA)"
        '
        'sChiaveInv
        '
        Me.sChiaveInv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sChiaveInv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sChiaveInv.GotFocusColor = System.Drawing.Color.Yellow
        Me.sChiaveInv.Location = New System.Drawing.Point(135, 572)
        Me.sChiaveInv.LostFocusColor = System.Drawing.Color.White
        Me.sChiaveInv.MaxLength = 200
        Me.sChiaveInv.Multiline = True
        Me.sChiaveInv.Name = "sChiaveInv"
        Me.sChiaveInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.sChiaveInv.Size = New System.Drawing.Size(742, 84)
        Me.sChiaveInv.TabIndex = 20
        Me.sChiaveInv.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(371, 542)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(270, 26)
        Me.Label11.TabIndex = 143
        Me.Label11.Text = "CHIAVE ATTIVAZIONE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'BIS
        '
        Me.BIS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BIS.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BIS.GotFocusColor = System.Drawing.Color.Yellow
        Me.BIS.Location = New System.Drawing.Point(820, 76)
        Me.BIS.LostFocusColor = System.Drawing.Color.White
        Me.BIS.MaxLength = 1
        Me.BIS.Name = "BIS"
        Me.BIS.Size = New System.Drawing.Size(33, 32)
        Me.BIS.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(784, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 21)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "SEZIONALE"
        '
        'fatPiva
        '
        Me.fatPiva.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatPiva.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatPiva.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatPiva.Location = New System.Drawing.Point(439, 76)
        Me.fatPiva.LostFocusColor = System.Drawing.Color.White
        Me.fatPiva.MaxLength = 11
        Me.fatPiva.Name = "fatPiva"
        Me.fatPiva.Size = New System.Drawing.Size(189, 29)
        Me.fatPiva.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(278, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 23)
        Me.Label8.TabIndex = 140
        Me.Label8.Text = "PARTITA I.V.A."
        '
        'lidautos
        '
        Me.lidautos.AutoSize = True
        Me.lidautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lidautos.ForeColor = System.Drawing.Color.White
        Me.lidautos.Location = New System.Drawing.Point(431, 603)
        Me.lidautos.Name = "lidautos"
        Me.lidautos.Size = New System.Drawing.Size(0, 17)
        Me.lidautos.TabIndex = 138
        Me.lidautos.Visible = False
        '
        'fatEmail
        '
        Me.fatEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatEmail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatEmail.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatEmail.Location = New System.Drawing.Point(559, 168)
        Me.fatEmail.LostFocusColor = System.Drawing.Color.White
        Me.fatEmail.MaxLength = 256
        Me.fatEmail.Name = "fatEmail"
        Me.fatEmail.Size = New System.Drawing.Size(441, 25)
        Me.fatEmail.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(556, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(216, 17)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "INDIRIZZO EMAIL CONTATTO"
        '
        'fatTelefono
        '
        Me.fatTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatTelefono.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatTelefono.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatTelefono.Location = New System.Drawing.Point(332, 169)
        Me.fatTelefono.LostFocusColor = System.Drawing.Color.White
        Me.fatTelefono.MaxLength = 12
        Me.fatTelefono.Name = "fatTelefono"
        Me.fatTelefono.Size = New System.Drawing.Size(171, 25)
        Me.fatTelefono.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(329, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 17)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = "RECAPITO TELEFONICO"
        '
        'fatCap
        '
        Me.fatCap.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatCap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatCap.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatCap.Location = New System.Drawing.Point(867, 232)
        Me.fatCap.LostFocusColor = System.Drawing.Color.White
        Me.fatCap.MaxLength = 5
        Me.fatCap.Name = "fatCap"
        Me.fatCap.Size = New System.Drawing.Size(66, 25)
        Me.fatCap.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(866, 211)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 17)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "C.A.P."
        '
        'fatProv
        '
        Me.fatProv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatProv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatProv.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatProv.Location = New System.Drawing.Point(952, 232)
        Me.fatProv.LostFocusColor = System.Drawing.Color.White
        Me.fatProv.MaxLength = 2
        Me.fatProv.Name = "fatProv"
        Me.fatProv.Size = New System.Drawing.Size(41, 25)
        Me.fatProv.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(949, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 17)
        Me.Label6.TabIndex = 130
        Me.Label6.Text = "PROV."
        '
        'fatLocalita
        '
        Me.fatLocalita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatLocalita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatLocalita.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatLocalita.Location = New System.Drawing.Point(663, 232)
        Me.fatLocalita.LostFocusColor = System.Drawing.Color.White
        Me.fatLocalita.MaxLength = 60
        Me.fatLocalita.Name = "fatLocalita"
        Me.fatLocalita.Size = New System.Drawing.Size(183, 25)
        Me.fatLocalita.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(660, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 17)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "LOCALITA'"
        '
        'fatIndirizzo
        '
        Me.fatIndirizzo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatIndirizzo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatIndirizzo.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatIndirizzo.Location = New System.Drawing.Point(282, 232)
        Me.fatIndirizzo.LostFocusColor = System.Drawing.Color.White
        Me.fatIndirizzo.MaxLength = 60
        Me.fatIndirizzo.Name = "fatIndirizzo"
        Me.fatIndirizzo.Size = New System.Drawing.Size(360, 25)
        Me.fatIndirizzo.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(279, 211)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 17)
        Me.Label4.TabIndex = 126
        Me.Label4.Text = "INDIRIZZO"
        '
        'fatDenom
        '
        Me.fatDenom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatDenom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatDenom.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatDenom.Location = New System.Drawing.Point(16, 232)
        Me.fatDenom.LostFocusColor = System.Drawing.Color.White
        Me.fatDenom.MaxLength = 80
        Me.fatDenom.Name = "fatDenom"
        Me.fatDenom.Size = New System.Drawing.Size(245, 25)
        Me.fatDenom.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(15, 211)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 17)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "DENOMINAZIONE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 24)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "AUTOSCUOLA"
        '
        'fatCodautos
        '
        Me.fatCodautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fatCodautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatCodautos.FormattingEnabled = True
        Me.fatCodautos.ItemHeight = 22
        Me.fatCodautos.Location = New System.Drawing.Point(177, 75)
        Me.fatCodautos.Name = "fatCodautos"
        Me.fatCodautos.Size = New System.Drawing.Size(76, 30)
        Me.fatCodautos.TabIndex = 0
        '
        'fatRegime
        '
        Me.fatRegime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fatRegime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatRegime.FormattingEnabled = True
        Me.fatRegime.Items.AddRange(New Object() {"*SELEZIONA*", "ORDINARIO", "REG. MINIMI", "REG. FORFETTARIO", "ALTRO"})
        Me.fatRegime.Location = New System.Drawing.Point(16, 169)
        Me.fatRegime.Name = "fatRegime"
        Me.fatRegime.Size = New System.Drawing.Size(270, 25)
        Me.fatRegime.TabIndex = 4
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(15, 148)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(128, 17)
        Me.Label58.TabIndex = 116
        Me.Label58.Text = "REGIME FISCALE"
        '
        'fatpagamento
        '
        Me.fatpagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fatpagamento.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatpagamento.FormattingEnabled = True
        Me.fatpagamento.ItemHeight = 17
        Me.fatpagamento.Items.AddRange(New Object() {"** SELEZIONA **", "CONTANTI", "ASSEGNO", "ASSEGNO CIRCOLARE", "BONIFICO", "CARTA DI PAGAMENTO", "BOLLETTINO C/C POSTALE", "RID", "RID VELOCE", "RIBA", "MAV"})
        Me.fatpagamento.Location = New System.Drawing.Point(1082, 254)
        Me.fatpagamento.Name = "fatpagamento"
        Me.fatpagamento.Size = New System.Drawing.Size(222, 25)
        Me.fatpagamento.TabIndex = 3
        Me.fatpagamento.Visible = False
        '
        'gridAutos
        '
        Me.gridAutos.AllowUserToAddRows = False
        Me.gridAutos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridAutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.autId, Me.autReg, Me.autPagam, Me.autRecap, Me.autEmail, Me.autDenom, Me.autIndir, Me.autLoc, Me.autCap, Me.autProv, Me.autIva, Me.autcodautos, Me.autbis, Me.autChiave, Me.autprovrea, Me.autnrea, Me.autliqui, Me.autsoci, Me.autFaptu})
        Me.gridAutos.Location = New System.Drawing.Point(972, 229)
        Me.gridAutos.Name = "gridAutos"
        Me.gridAutos.RowHeadersVisible = False
        Me.gridAutos.Size = New System.Drawing.Size(675, 150)
        Me.gridAutos.TabIndex = 11
        Me.gridAutos.Visible = False
        '
        'autId
        '
        Me.autId.DataPropertyName = "idautos"
        Me.autId.HeaderText = "AUTid"
        Me.autId.Name = "autId"
        '
        'autReg
        '
        Me.autReg.DataPropertyName = "regime"
        Me.autReg.HeaderText = "autreg"
        Me.autReg.Name = "autReg"
        '
        'autPagam
        '
        Me.autPagam.DataPropertyName = "pagam"
        Me.autPagam.HeaderText = "autpagam"
        Me.autPagam.Name = "autPagam"
        '
        'autRecap
        '
        Me.autRecap.DataPropertyName = "recapito"
        Me.autRecap.HeaderText = "autrecap"
        Me.autRecap.Name = "autRecap"
        '
        'autEmail
        '
        Me.autEmail.DataPropertyName = "email"
        Me.autEmail.HeaderText = "autEmail"
        Me.autEmail.Name = "autEmail"
        '
        'autDenom
        '
        Me.autDenom.DataPropertyName = "denom"
        Me.autDenom.HeaderText = "autDenom"
        Me.autDenom.Name = "autDenom"
        '
        'autIndir
        '
        Me.autIndir.DataPropertyName = "indi"
        Me.autIndir.HeaderText = "autIndir"
        Me.autIndir.Name = "autIndir"
        '
        'autLoc
        '
        Me.autLoc.DataPropertyName = "localita"
        Me.autLoc.HeaderText = "autLoc"
        Me.autLoc.Name = "autLoc"
        '
        'autCap
        '
        Me.autCap.DataPropertyName = "cap"
        Me.autCap.HeaderText = "autcap"
        Me.autCap.Name = "autCap"
        '
        'autProv
        '
        Me.autProv.DataPropertyName = "prov"
        Me.autProv.HeaderText = "autprov"
        Me.autProv.Name = "autProv"
        '
        'autIva
        '
        Me.autIva.DataPropertyName = "piva"
        Me.autIva.HeaderText = "autiva"
        Me.autIva.Name = "autIva"
        '
        'autcodautos
        '
        Me.autcodautos.DataPropertyName = "codautos"
        Me.autcodautos.HeaderText = "codautos"
        Me.autcodautos.Name = "autcodautos"
        '
        'autbis
        '
        Me.autbis.DataPropertyName = "bis"
        Me.autbis.HeaderText = "bis"
        Me.autbis.Name = "autbis"
        '
        'autChiave
        '
        Me.autChiave.DataPropertyName = "chiavefatt"
        Me.autChiave.HeaderText = "chiave invoice"
        Me.autChiave.Name = "autChiave"
        '
        'autprovrea
        '
        Me.autprovrea.DataPropertyName = "provrea"
        Me.autprovrea.HeaderText = "autprovre"
        Me.autprovrea.Name = "autprovrea"
        '
        'autnrea
        '
        Me.autnrea.DataPropertyName = "nrea"
        Me.autnrea.HeaderText = "autnrea"
        Me.autnrea.Name = "autnrea"
        '
        'autliqui
        '
        Me.autliqui.DataPropertyName = "liqui"
        Me.autliqui.HeaderText = "autliqui"
        Me.autliqui.Name = "autliqui"
        '
        'autsoci
        '
        Me.autsoci.DataPropertyName = "soci"
        Me.autsoci.HeaderText = "autsoci"
        Me.autsoci.Name = "autsoci"
        '
        'autFaptu
        '
        Me.autFaptu.DataPropertyName = "faptu"
        Me.autFaptu.HeaderText = "Column1"
        Me.autFaptu.Name = "autFaptu"
        Me.autFaptu.Visible = False
        '
        'regimesigle
        '
        Me.regimesigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.regimesigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regimesigle.FormattingEnabled = True
        Me.regimesigle.Items.AddRange(New Object() {"*SELEZIONA*", "RF01", "RF02", "RF19", "RF18"})
        Me.regimesigle.Location = New System.Drawing.Point(1082, 213)
        Me.regimesigle.Name = "regimesigle"
        Me.regimesigle.Size = New System.Drawing.Size(190, 25)
        Me.regimesigle.TabIndex = 12
        Me.regimesigle.Visible = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.Navy
        Me.attesa.Controls.Add(Me.msgattesa)
        Me.attesa.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attesa.Location = New System.Drawing.Point(354, 184)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(468, 100)
        Me.attesa.TabIndex = 27
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        '
        'msgattesa
        '
        Me.msgattesa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgattesa.ForeColor = System.Drawing.Color.White
        Me.msgattesa.Location = New System.Drawing.Point(6, 45)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(456, 24)
        Me.msgattesa.TabIndex = 25
        Me.msgattesa.Text = "Attendere. Scambio Dati in corso ......."
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupFattRicev
        '
        Me.groupFattRicev.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.groupFattRicev.Controls.Add(Me.cmbstato)
        Me.groupFattRicev.Controls.Add(Me.Label16)
        Me.groupFattRicev.Controls.Add(Me.codautosRic)
        Me.groupFattRicev.Controls.Add(Me.DATAINIZIO)
        Me.groupFattRicev.Controls.Add(Me.DATAFINE)
        Me.groupFattRicev.Controls.Add(Me.Label13)
        Me.groupFattRicev.Controls.Add(Me.Label14)
        Me.groupFattRicev.Controls.Add(Me.Label40)
        Me.groupFattRicev.Controls.Add(Me.Button4)
        Me.groupFattRicev.Controls.Add(Me.btmTrasm)
        Me.groupFattRicev.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupFattRicev.ForeColor = System.Drawing.Color.Yellow
        Me.groupFattRicev.Location = New System.Drawing.Point(328, 102)
        Me.groupFattRicev.Name = "groupFattRicev"
        Me.groupFattRicev.Size = New System.Drawing.Size(521, 342)
        Me.groupFattRicev.TabIndex = 28
        Me.groupFattRicev.TabStop = False
        Me.groupFattRicev.Text = " Elenco Fatture Ricevute "
        Me.groupFattRicev.Visible = False
        '
        'cmbstato
        '
        Me.cmbstato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstato.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbstato.FormattingEnabled = True
        Me.cmbstato.ItemHeight = 17
        Me.cmbstato.Items.AddRange(New Object() {"NNON INVIATO", "EELABORAZIONE", "IINVIATA", "SSCARTATA", "DNON CONSEGNATA", "CCONSEGNATA", "XACCETTATA", "YRIFIUTATA", "TDECORRENZA TERMINI"})
        Me.cmbstato.Location = New System.Drawing.Point(152, 30)
        Me.cmbstato.Name = "cmbstato"
        Me.cmbstato.Size = New System.Drawing.Size(217, 25)
        Me.cmbstato.TabIndex = 90
        Me.cmbstato.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(111, 74)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(156, 24)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "AUTOSCUOLA"
        '
        'codautosRic
        '
        Me.codautosRic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautosRic.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautosRic.FormattingEnabled = True
        Me.codautosRic.ItemHeight = 22
        Me.codautosRic.Location = New System.Drawing.Point(279, 68)
        Me.codautosRic.Name = "codautosRic"
        Me.codautosRic.Size = New System.Drawing.Size(88, 30)
        Me.codautosRic.TabIndex = 0
        '
        'DATAINIZIO
        '
        Me.DATAINIZIO.BackColor = System.Drawing.Color.Transparent
        Me.DATAINIZIO.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATAINIZIO.Location = New System.Drawing.Point(153, 215)
        Me.DATAINIZIO.Margin = New System.Windows.Forms.Padding(4)
        Me.DATAINIZIO.Name = "DATAINIZIO"
        Me.DATAINIZIO.Size = New System.Drawing.Size(101, 40)
        Me.DATAINIZIO.TabIndex = 1
        '
        'DATAFINE
        '
        Me.DATAFINE.BackColor = System.Drawing.Color.Transparent
        Me.DATAFINE.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATAFINE.Location = New System.Drawing.Point(319, 215)
        Me.DATAFINE.Margin = New System.Windows.Forms.Padding(4)
        Me.DATAFINE.Name = "DATAFINE"
        Me.DATAFINE.Size = New System.Drawing.Size(101, 31)
        Me.DATAFINE.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(281, 219)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 19)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "AL"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(101, 219)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 19)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "DAL"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(32, 133)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(457, 49)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "DIGITARE L'INTERVALLO TEMPORALE IN CUI EFFETTUARE LA RICERCA"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'esitojs
        '
        Me.esitojs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esitojs.Location = New System.Drawing.Point(1151, 9)
        Me.esitojs.Name = "esitojs"
        Me.esitojs.Size = New System.Drawing.Size(387, 387)
        Me.esitojs.TabIndex = 29
        Me.esitojs.Text = ""
        Me.esitojs.Visible = False
        '
        'esitotutto
        '
        Me.esitotutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esitotutto.Location = New System.Drawing.Point(1097, 302)
        Me.esitotutto.Name = "esitotutto"
        Me.esitotutto.Size = New System.Drawing.Size(387, 387)
        Me.esitotutto.TabIndex = 30
        Me.esitotutto.Text = ""
        Me.esitotutto.Visible = False
        '
        'PanDett
        '
        Me.PanDett.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanDett.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanDett.Controls.Add(Me.BtnAnteprima)
        Me.PanDett.Controls.Add(Me.labTotale)
        Me.PanDett.Controls.Add(Me.labIva)
        Me.PanDett.Controls.Add(Me.labImponibile)
        Me.PanDett.Controls.Add(Me.Label15)
        Me.PanDett.Controls.Add(Me.Button3)
        Me.PanDett.Controls.Add(Me.Button1)
        Me.PanDett.Controls.Add(Me.labtitolo)
        Me.PanDett.Controls.Add(Me.dgProspetto)
        Me.PanDett.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanDett.ForeColor = System.Drawing.Color.Black
        Me.PanDett.Location = New System.Drawing.Point(132, 84)
        Me.PanDett.Name = "PanDett"
        Me.PanDett.Size = New System.Drawing.Size(913, 467)
        Me.PanDett.TabIndex = 51
        Me.PanDett.Visible = False
        '
        'labTotale
        '
        Me.labTotale.BackColor = System.Drawing.Color.White
        Me.labTotale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labTotale.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTotale.ForeColor = System.Drawing.Color.Black
        Me.labTotale.Location = New System.Drawing.Point(740, 331)
        Me.labTotale.Name = "labTotale"
        Me.labTotale.Size = New System.Drawing.Size(156, 25)
        Me.labTotale.TabIndex = 58
        Me.labTotale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labIva
        '
        Me.labIva.BackColor = System.Drawing.Color.White
        Me.labIva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labIva.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labIva.ForeColor = System.Drawing.Color.Black
        Me.labIva.Location = New System.Drawing.Point(592, 331)
        Me.labIva.Name = "labIva"
        Me.labIva.Size = New System.Drawing.Size(143, 25)
        Me.labIva.TabIndex = 57
        Me.labIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labImponibile
        '
        Me.labImponibile.BackColor = System.Drawing.Color.White
        Me.labImponibile.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labImponibile.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labImponibile.ForeColor = System.Drawing.Color.Black
        Me.labImponibile.Location = New System.Drawing.Point(444, 331)
        Me.labImponibile.Name = "labImponibile"
        Me.labImponibile.Size = New System.Drawing.Size(143, 25)
        Me.labImponibile.TabIndex = 56
        Me.labImponibile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(236, 334)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(202, 24)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "TOTALI"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button3.BackgroundImage = My.Resources.Resources.BackP
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.CausesValidation = False
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 3
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(8, 390)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 67)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = False
        '
        'labtitolo
        '
        Me.labtitolo.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labtitolo.ForeColor = System.Drawing.Color.Yellow
        Me.labtitolo.Location = New System.Drawing.Point(11, 16)
        Me.labtitolo.Name = "labtitolo"
        Me.labtitolo.Size = New System.Drawing.Size(887, 23)
        Me.labtitolo.TabIndex = 49
        Me.labtitolo.Text = "SINTESI FATTURE EMESSE DAL"
        Me.labtitolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgProspetto
        '
        Me.dgProspetto.AllowUserToAddRows = False
        Me.dgProspetto.AllowUserToDeleteRows = False
        Me.dgProspetto.AllowUserToResizeColumns = False
        Me.dgProspetto.AllowUserToResizeRows = False
        Me.dgProspetto.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgProspetto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgProspetto.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProspetto.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgProspetto.ColumnHeadersHeight = 40
        Me.dgProspetto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgProspetto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgPCodIVA, Me.dgPdescr, Me.dgPIMP, Me.dgPIVA, Me.dgPTotale})
        Me.dgProspetto.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProspetto.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgProspetto.EnableHeadersVisualStyles = False
        Me.dgProspetto.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgProspetto.Location = New System.Drawing.Point(11, 56)
        Me.dgProspetto.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgProspetto.MultiSelect = False
        Me.dgProspetto.Name = "dgProspetto"
        Me.dgProspetto.ReadOnly = True
        Me.dgProspetto.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgProspetto.RowHeadersVisible = False
        Me.dgProspetto.RowHeadersWidth = 40
        Me.dgProspetto.RowTemplate.Height = 20
        Me.dgProspetto.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgProspetto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgProspetto.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProspetto.ShowCellErrors = False
        Me.dgProspetto.Size = New System.Drawing.Size(887, 271)
        Me.dgProspetto.StandardTab = True
        Me.dgProspetto.TabIndex = 0
        '
        'dgPCodIVA
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.dgPCodIVA.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgPCodIVA.HeaderText = "COD. I.V.A."
        Me.dgPCodIVA.Name = "dgPCodIVA"
        Me.dgPCodIVA.ReadOnly = True
        Me.dgPCodIVA.Width = 60
        '
        'dgPdescr
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.dgPdescr.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgPdescr.HeaderText = "DESCRIZIONE"
        Me.dgPdescr.Name = "dgPdescr"
        Me.dgPdescr.ReadOnly = True
        Me.dgPdescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgPdescr.Width = 380
        '
        'dgPIMP
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.Format = "C2"
        Me.dgPIMP.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgPIMP.HeaderText = "IMPONIBILE"
        Me.dgPIMP.Name = "dgPIMP"
        Me.dgPIMP.ReadOnly = True
        Me.dgPIMP.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgPIMP.Width = 140
        '
        'dgPIVA
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.Format = "C2"
        Me.dgPIVA.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgPIVA.HeaderText = "I.V.A."
        Me.dgPIVA.Name = "dgPIVA"
        Me.dgPIVA.ReadOnly = True
        Me.dgPIVA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgPIVA.Width = 140
        '
        'dgPTotale
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.Format = "C2"
        Me.dgPTotale.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgPTotale.HeaderText = "TOTALE"
        Me.dgPTotale.Name = "dgPTotale"
        Me.dgPTotale.ReadOnly = True
        Me.dgPTotale.Width = 160
        '
        'anteprima
        '
        Me.anteprima.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.anteprima.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.anteprima.ClientSize = New System.Drawing.Size(400, 300)
        Me.anteprima.Enabled = True
        Me.anteprima.Icon = CType(resources.GetObject("anteprima.Icon"), System.Drawing.Icon)
        Me.anteprima.Name = "anteprima"
        Me.anteprima.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "numero"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn1.HeaderText = "N° FATTURA"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 85
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idfatt"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn2.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "data"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn3.HeaderText = "DATA EMISSIONE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "codautos"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn4.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "intestatario"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn5.HeaderText = "DESTINATARIO FATTURA"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 570
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "denom"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn6.HeaderText = "autDenom"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "indi"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn7.HeaderText = "autIndir"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn7.Width = 570
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "localita"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn8.HeaderText = "autLoc"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 130
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "cap"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn9.HeaderText = "autcap"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 190
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "prov"
        Me.DataGridViewTextBoxColumn10.HeaderText = "autprov"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 95
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "piva"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn11.HeaderText = "autiva"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 75
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "codautos"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn12.HeaderText = "codautos"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 135
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "numero"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn13.HeaderText = "N° FATTURA"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "idfatt"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn14.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 75
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "data"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn15.HeaderText = "DATA EMISSIONE"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 190
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "codautos"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn16.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "intestatario"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn17.HeaderText = "DESTINATARIO FATTURA"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 570
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "intestatario"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn18.HeaderText = "DESTINATARIO FATTURA"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 570
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "intestatario"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn19.HeaderText = "STATO"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 570
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "stato"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn20.HeaderText = "STATO"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 570
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "stato"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn21.HeaderText = "STATO"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 75
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "chiavefatt"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn22.HeaderText = "chiave invoice"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 75
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "bis"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn23.HeaderText = "bis"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "chiavefatt"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle39.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn24.HeaderText = "chiave invoice"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "codautos"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn25.HeaderText = "codautos"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 420
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "bis"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn26.HeaderText = "bis"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 130
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "chiavefatt"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn27.HeaderText = "chiave invoice"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 315
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "provrea"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn28.HeaderText = "autprovre"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 190
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "nrea"
        Me.DataGridViewTextBoxColumn29.HeaderText = "autnrea"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "liqui"
        Me.DataGridViewTextBoxColumn30.HeaderText = "autliqui"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "soci"
        Me.DataGridViewTextBoxColumn31.HeaderText = "autsoci"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "soci"
        Me.DataGridViewTextBoxColumn32.HeaderText = "autsoci"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "faptu"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "faptu"
        Me.DataGridViewTextBoxColumn34.HeaderText = "data consegna"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "cap"
        Me.DataGridViewTextBoxColumn35.HeaderText = "autcap"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "prov"
        Me.DataGridViewTextBoxColumn36.HeaderText = "autprov"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "piva"
        Me.DataGridViewTextBoxColumn37.HeaderText = "autiva"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "codautos"
        Me.DataGridViewTextBoxColumn38.HeaderText = "codautos"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "bis"
        Me.DataGridViewTextBoxColumn39.HeaderText = "bis"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "chiavefatt"
        Me.DataGridViewTextBoxColumn40.HeaderText = "chiave invoice"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "provrea"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn41.HeaderText = "autprovre"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "nrea"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn42.HeaderText = "autnrea"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn42.Width = 340
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "liqui"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.Format = "C2"
        DataGridViewCellStyle46.NullValue = "0"
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn43.HeaderText = "autliqui"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn43.Width = 140
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "soci"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.Format = "C2"
        DataGridViewCellStyle47.NullValue = "0"
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn44.HeaderText = "autsoci"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn44.Width = 140
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "faptu"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.Format = "C2"
        DataGridViewCellStyle48.NullValue = "0"
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn45.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
        Me.DataGridViewTextBoxColumn45.Width = 160
        '
        'newfatturaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1177, 691)
        Me.Controls.Add(Me.regimesigle)
        Me.Controls.Add(Me.pagamSigle)
        Me.Controls.Add(Me.fatpagamento)
        Me.Controls.Add(Me.esitojs)
        Me.Controls.Add(Me.esitotutto)
        Me.Controls.Add(Me.gridAutos)
        Me.Controls.Add(Me.groupFattRicev)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.GroupDatiElett)
        Me.Controls.Add(Me.PanDett)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "newfatturaz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "                          "
        Me.base.ResumeLayout(False)
        Me.base.PerformLayout()
        Me.GroupElenco.ResumeLayout(False)
        Me.GroupElenco.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.elefatture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridIVA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupDatiElett.ResumeLayout(False)
        Me.GroupDatiElett.PerformLayout()
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.attesa.ResumeLayout(False)
        Me.groupFattRicev.ResumeLayout(False)
        Me.groupFattRicev.PerformLayout()
        Me.PanDett.ResumeLayout(False)
        CType(Me.dgProspetto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
