Partial Class iscrRinnovo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrRinnovo))
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupPatente = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.emiss = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.AbiPoss = New GarbeTo.MyTextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.GroupProtRinn = New System.Windows.Forms.GroupBox()
        Me.MostraRegistri = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.AggStato = New System.Windows.Forms.Button()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.statorichiestacod = New System.Windows.Forms.ComboBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.propat = New System.Windows.Forms.MaskedTextBox()
        Me.lpropat = New System.Windows.Forms.Label()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.datreg = New GarbeTo.MiaData()
        Me.ldatreg = New System.Windows.Forms.Label()
        Me.datpatins = New GarbeTo.MiaData()
        Me.ldatpatins = New System.Windows.Forms.Label()
        Me.lnreg = New System.Windows.Forms.Label()
        Me.BtnRicProt = New System.Windows.Forms.Button()
        Me.statorichiesta = New System.Windows.Forms.ComboBox()
        Me.lstatorichiesta = New System.Windows.Forms.Label()
        Me.btmModProt = New System.Windows.Forms.Button()
        Me.BtmConfProt = New System.Windows.Forms.Button()
        Me.Groupdocum = New System.Windows.Forms.GroupBox()
        Me.att51 = New System.Windows.Forms.Label()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.scaddoc = New GarbeTo.MiaData()
        Me.rildoc = New GarbeTo.MiaData()
        Me.luogodoc = New GarbeTo.MyTextBox()
        Me.Ndoc = New GarbeTo.MyTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tipdoc = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.tipoiscr = New System.Windows.Forms.ComboBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datiscr = New GarbeTo.MiaData()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.txtEta = New GarbeTo.MyTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.azione = New System.Windows.Forms.Label()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.Ntel2 = New GarbeTo.MyTextBox()
        Me.Ntel1 = New GarbeTo.MyTextBox()
        Me.Dtel2 = New GarbeTo.MyTextBox()
        Me.Dtel1 = New GarbeTo.MyTextBox()
        Me.NCIVR = New GarbeTo.MyTextBox()
        Me.Indr = New GarbeTo.MyTextBox()
        Me.Topr = New GarbeTo.MyTextBox()
        Me.Capr = New GarbeTo.MyTextBox()
        Me.Locr = New GarbeTo.MyTextBox()
        Me.Codf = New GarbeTo.MyTextBox()
        Me.Loce = New GarbeTo.MyTextBox()
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Cittadi = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.cog = New GarbeTo.MyTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.BTMRECU = New System.Windows.Forms.Button()
        Me.PROVR = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.STAEST = New System.Windows.Forms.ComboBox()
        Me.PROVN = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picDiacri = New System.Windows.Forms.PictureBox()
        Me.diacritico = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupMedico = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.provv = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtdistanza = New GarbeTo.MyTextBox()
        Me.txtvelocita = New GarbeTo.MyTextBox()
        Me.noteSani = New GarbeTo.MyTextBox()
        Me.Locv = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PRESTEC1 = New System.Windows.Forms.ComboBox()
        Me.newscad = New GarbeTo.MiaData()
        Me.PRESTEC2 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC3 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC4 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC5 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC6 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC7 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC8 = New System.Windows.Forms.ComboBox()
        Me.presteccod1 = New System.Windows.Forms.ComboBox()
        Me.datvis = New GarbeTo.MiaData()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.codmed = New GarbeTo.MyTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.GroupPag = New System.Windows.Forms.GroupBox()
        Me.RitPag = New System.Windows.Forms.Button()
        Me.BtnRicCre = New System.Windows.Forms.Button()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.BtnSalCred = New System.Windows.Forms.Button()
        Me.TIPPAG = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.idpagass = New GarbeTo.MyTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.panPagopa = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.idRichPA = New GarbeTo.MyTextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.pagopa = New GarbeTo.MyTextBox()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Panrecucre = New System.Windows.Forms.Panel()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.protrecucre = New GarbeTo.MyTextBox()
        Me.labpagpat = New System.Windows.Forms.Label()
        Me.Abilitaz = New System.Windows.Forms.GroupBox()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.dataAM = New GarbeTo.MiaData()
        Me.dataDE = New GarbeTo.MiaData()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.dataD1E = New GarbeTo.MiaData()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.dataCE = New GarbeTo.MiaData()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.dataC1E = New GarbeTo.MiaData()
        Me.dataBE = New GarbeTo.MiaData()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.dataD = New GarbeTo.MiaData()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.dataD1 = New GarbeTo.MiaData()
        Me.dataC = New GarbeTo.MiaData()
        Me.dataC1 = New GarbeTo.MiaData()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.dataB = New GarbeTo.MiaData()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.dataB1 = New GarbeTo.MiaData()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.dataA = New GarbeTo.MiaData()
        Me.dataA2 = New GarbeTo.MiaData()
        Me.dataA1 = New GarbeTo.MiaData()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.groupRIN = New System.Windows.Forms.GroupBox()
        Me.spedpat3 = New System.Windows.Forms.RadioButton()
        Me.spedpat1 = New System.Windows.Forms.RadioButton()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.spedpat2 = New System.Windows.Forms.RadioButton()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.ncivSped = New GarbeTo.MyTextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.topoSped = New GarbeTo.MyTextBox()
        Me.indiSped = New GarbeTo.MyTextBox()
        Me.LocSped = New GarbeTo.MyTextBox()
        Me.ProvSped = New System.Windows.Forms.ComboBox()
        Me.CapSped = New GarbeTo.MyTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtidvariaz = New System.Windows.Forms.TextBox()
        Me.btnAddPr = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbcostrem = New System.Windows.Forms.ComboBox()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.dgPrezzi = New System.Windows.Forms.DataGridView()
        Me.dgDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgModi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgMulti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCompr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIdDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnModPr = New System.Windows.Forms.Button()
        Me.btnDelPr = New System.Windows.Forms.Button()
        Me.impoold = New System.Windows.Forms.TextBox()
        Me.cmbCausaliCod = New System.Windows.Forms.ComboBox()
        Me.btnImpPrezzi = New System.Windows.Forms.Button()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.dataaccold = New GarbeTo.MiaData()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.BtnRecuperadati = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupPatente.SuspendLayout()
        Me.GroupProtRinn.SuspendLayout()
        Me.Groupdocum.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupMedico.SuspendLayout()
        Me.GroupPag.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.Panrecucre.SuspendLayout()
        Me.Abilitaz.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.groupRIN.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrivacy.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'BASE
        '
        Me.BASE.AutoSize = True
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.btnAcc)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Controls.Add(Me.BtnRecuperadati)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.btmTrasm)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1156, 687)
        Me.BASE.TabIndex = 19
        '
        'btnTS
        '
        Me.btnTS.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnTS.BackgroundImage = My.Resources.Resources.cie
        Me.btnTS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTS.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTS.FlatAppearance.BorderSize = 3
        Me.btnTS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTS.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTS.ForeColor = System.Drawing.Color.Black
        Me.btnTS.Location = New System.Drawing.Point(1080, 111)
        Me.btnTS.Name = "btnTS"
        Me.btnTS.Size = New System.Drawing.Size(68, 68)
        Me.btnTS.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnTS, "Preleva i dati dalla CIE o Tessera Sanitaria")
        Me.btnTS.UseVisualStyleBackColor = False
        '
        'btnAcc
        '
        Me.btnAcc.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAcc.BackgroundImage = My.Resources.Resources.euro2
        Me.btnAcc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAcc.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAcc.FlatAppearance.BorderSize = 3
        Me.btnAcc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAcc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAcc.Location = New System.Drawing.Point(1080, 403)
        Me.btnAcc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAcc.Name = "btnAcc"
        Me.btnAcc.Size = New System.Drawing.Size(68, 68)
        Me.btnAcc.TabIndex = 6
        Me.btnAcc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAcc, "Gestione Acconti")
        Me.btnAcc.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage2)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 672)
        Me.schede.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.GroupPatente)
        Me.TabPage1.Controls.Add(Me.GroupProtRinn)
        Me.TabPage1.Controls.Add(Me.Groupdocum)
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        '
        'GroupPatente
        '
        Me.GroupPatente.BackColor = System.Drawing.Color.Navy
        Me.GroupPatente.Controls.Add(Me.Button14)
        Me.GroupPatente.Controls.Add(Me.Label26)
        Me.GroupPatente.Controls.Add(Me.emiss)
        Me.GroupPatente.Controls.Add(Me.scad)
        Me.GroupPatente.Controls.Add(Me.luogo)
        Me.GroupPatente.Controls.Add(Me.npatposs)
        Me.GroupPatente.Controls.Add(Me.Label71)
        Me.GroupPatente.Controls.Add(Me.Label72)
        Me.GroupPatente.Controls.Add(Me.Label73)
        Me.GroupPatente.Controls.Add(Me.AbiPoss)
        Me.GroupPatente.Controls.Add(Me.Label74)
        Me.GroupPatente.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPatente.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPatente.Location = New System.Drawing.Point(537, 484)
        Me.GroupPatente.Name = "GroupPatente"
        Me.GroupPatente.Size = New System.Drawing.Size(510, 149)
        Me.GroupPatente.TabIndex = 4
        Me.GroupPatente.TabStop = False
        Me.GroupPatente.Text = " Patente Posseduta "
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button14.BackgroundImage = My.Resources.Resources.patente
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 3
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(417, 21)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(82, 56)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button14, "Saldo Punti Patente")
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(266, 90)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(197, 17)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "ABILITAZIONI POSSEDUTE"
        '
        'emiss
        '
        Me.emiss.BackColor = System.Drawing.Color.Transparent
        Me.emiss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emiss.Location = New System.Drawing.Point(181, 52)
        Me.emiss.Margin = New System.Windows.Forms.Padding(4)
        Me.emiss.Name = "emiss"
        Me.emiss.Size = New System.Drawing.Size(105, 30)
        Me.emiss.TabIndex = 1
        '
        'scad
        '
        Me.scad.BackColor = System.Drawing.Color.Transparent
        Me.scad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scad.Location = New System.Drawing.Point(308, 52)
        Me.scad.Margin = New System.Windows.Forms.Padding(6)
        Me.scad.Name = "scad"
        Me.scad.Size = New System.Drawing.Size(99, 30)
        Me.scad.TabIndex = 2
        '
        'luogo
        '
        Me.luogo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogo.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogo.Location = New System.Drawing.Point(13, 107)
        Me.luogo.LostFocusColor = System.Drawing.Color.White
        Me.luogo.MaxLength = 45
        Me.luogo.Name = "luogo"
        Me.luogo.Size = New System.Drawing.Size(238, 25)
        Me.luogo.TabIndex = 4
        '
        'npatposs
        '
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(14, 52)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(142, 25)
        Me.npatposs.TabIndex = 0
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(305, 35)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(75, 17)
        Me.Label71.TabIndex = 35
        Me.Label71.Text = "SCADE IL"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(11, 90)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(139, 17)
        Me.Label72.TabIndex = 34
        Me.Label72.Text = "ENTE DI RILASCIO"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(178, 35)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(111, 17)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "RILASCIATA IL"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AbiPoss
        '
        Me.AbiPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.AbiPoss.Location = New System.Drawing.Point(268, 107)
        Me.AbiPoss.LostFocusColor = System.Drawing.Color.White
        Me.AbiPoss.MaxLength = 50
        Me.AbiPoss.Name = "AbiPoss"
        Me.AbiPoss.ReadOnly = True
        Me.AbiPoss.Size = New System.Drawing.Size(223, 25)
        Me.AbiPoss.TabIndex = 5
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(11, 35)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(141, 17)
        Me.Label74.TabIndex = 28
        Me.Label74.Text = "NUMERO PATENTE"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupProtRinn
        '
        Me.GroupProtRinn.BackColor = System.Drawing.Color.Transparent
        Me.GroupProtRinn.Controls.Add(Me.MostraRegistri)
        Me.GroupProtRinn.Controls.Add(Me.btnAnnulla)
        Me.GroupProtRinn.Controls.Add(Me.Label36)
        Me.GroupProtRinn.Controls.Add(Me.Label41)
        Me.GroupProtRinn.Controls.Add(Me.AggStato)
        Me.GroupProtRinn.Controls.Add(Me.Label153)
        Me.GroupProtRinn.Controls.Add(Me.statorichiestacod)
        Me.GroupProtRinn.Controls.Add(Me.Label142)
        Me.GroupProtRinn.Controls.Add(Me.Label136)
        Me.GroupProtRinn.Controls.Add(Me.propat)
        Me.GroupProtRinn.Controls.Add(Me.lpropat)
        Me.GroupProtRinn.Controls.Add(Me.nreg)
        Me.GroupProtRinn.Controls.Add(Me.datreg)
        Me.GroupProtRinn.Controls.Add(Me.ldatreg)
        Me.GroupProtRinn.Controls.Add(Me.datpatins)
        Me.GroupProtRinn.Controls.Add(Me.ldatpatins)
        Me.GroupProtRinn.Controls.Add(Me.lnreg)
        Me.GroupProtRinn.Controls.Add(Me.BtnRicProt)
        Me.GroupProtRinn.Controls.Add(Me.statorichiesta)
        Me.GroupProtRinn.Controls.Add(Me.lstatorichiesta)
        Me.GroupProtRinn.Controls.Add(Me.btmModProt)
        Me.GroupProtRinn.Controls.Add(Me.BtmConfProt)
        Me.GroupProtRinn.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupProtRinn.ForeColor = System.Drawing.Color.Yellow
        Me.GroupProtRinn.Location = New System.Drawing.Point(282, 13)
        Me.GroupProtRinn.Name = "GroupProtRinn"
        Me.GroupProtRinn.Size = New System.Drawing.Size(765, 138)
        Me.GroupProtRinn.TabIndex = 1
        Me.GroupProtRinn.TabStop = False
        Me.GroupProtRinn.Text = " Protocollo - Stato Richiesta "
        '
        'MostraRegistri
        '
        Me.MostraRegistri.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MostraRegistri.BackgroundImage = My.Resources.Resources.cercaomo
        Me.MostraRegistri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MostraRegistri.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MostraRegistri.FlatAppearance.BorderSize = 3
        Me.MostraRegistri.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MostraRegistri.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MostraRegistri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MostraRegistri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostraRegistri.ForeColor = System.Drawing.Color.Black
        Me.MostraRegistri.Location = New System.Drawing.Point(490, 50)
        Me.MostraRegistri.Name = "MostraRegistri"
        Me.MostraRegistri.Size = New System.Drawing.Size(55, 28)
        Me.MostraRegistri.TabIndex = 4
        Me.MostraRegistri.UseVisualStyleBackColor = False
        '
        'btnAnnulla
        '
        Me.btnAnnulla.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnnulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnulla.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnnulla.FlatAppearance.BorderSize = 3
        Me.btnAnnulla.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnnulla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnulla.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnulla.ForeColor = System.Drawing.Color.Black
        Me.btnAnnulla.Image = CType(resources.GetObject("btnAnnulla.Image"), System.Drawing.Image)
        Me.btnAnnulla.Location = New System.Drawing.Point(704, 23)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(57, 29)
        Me.btnAnnulla.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnAnnulla, "Annulla le modifiche in corso")
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnnulla.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(299, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 17)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "N° REG."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(387, 35)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 17)
        Me.Label41.TabIndex = 59
        Me.Label41.Text = "DATA REGIS."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AggStato
        '
        Me.AggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.AggStato.BackgroundImage = My.Resources.Resources.aggiorna
        Me.AggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AggStato.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AggStato.FlatAppearance.BorderSize = 3
        Me.AggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AggStato.ForeColor = System.Drawing.Color.Black
        Me.AggStato.Location = New System.Drawing.Point(347, 93)
        Me.AggStato.Name = "AggStato"
        Me.AggStato.Size = New System.Drawing.Size(47, 39)
        Me.AggStato.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.AggStato, "Aggiorna lo Stato della Richiesta")
        Me.AggStato.UseVisualStyleBackColor = False
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(11, 90)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(186, 17)
        Me.Label153.TabIndex = 22
        Me.Label153.Text = "STATO DELLA RICHIESTA"
        '
        'statorichiestacod
        '
        Me.statorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacod.FormattingEnabled = True
        Me.statorichiestacod.ItemHeight = 15
        Me.statorichiestacod.Items.AddRange(New Object() {"DI", "PF", "AT", "AN", "NR", "RP"})
        Me.statorichiestacod.Location = New System.Drawing.Point(14, 86)
        Me.statorichiestacod.Name = "statorichiestacod"
        Me.statorichiestacod.Size = New System.Drawing.Size(282, 23)
        Me.statorichiestacod.TabIndex = 54
        Me.statorichiestacod.Visible = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(11, 35)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(108, 17)
        Me.Label142.TabIndex = 5
        Me.Label142.Text = "PROTOCOLLO"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(141, 35)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(92, 17)
        Me.Label136.TabIndex = 41
        Me.Label136.Text = "INSERITA IL"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'propat
        '
        Me.propat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.propat.Location = New System.Drawing.Point(14, 52)
        Me.propat.Mask = ">AA?#######"
        Me.propat.Name = "propat"
        Me.propat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.propat.Size = New System.Drawing.Size(106, 25)
        Me.propat.TabIndex = 0
        Me.propat.Visible = False
        '
        'lpropat
        '
        Me.lpropat.BackColor = System.Drawing.Color.White
        Me.lpropat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lpropat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpropat.ForeColor = System.Drawing.Color.Black
        Me.lpropat.Location = New System.Drawing.Point(14, 52)
        Me.lpropat.Name = "lpropat"
        Me.lpropat.Size = New System.Drawing.Size(106, 25)
        Me.lpropat.TabIndex = 46
        Me.lpropat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nreg
        '
        Me.nreg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nreg.GotFocusColor = System.Drawing.Color.Yellow
        Me.nreg.Location = New System.Drawing.Point(302, 52)
        Me.nreg.LostFocusColor = System.Drawing.Color.White
        Me.nreg.Margin = New System.Windows.Forms.Padding(0)
        Me.nreg.MaxLength = 6
        Me.nreg.Name = "nreg"
        Me.nreg.Size = New System.Drawing.Size(61, 25)
        Me.nreg.TabIndex = 2
        Me.nreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nreg.Visible = False
        '
        'datreg
        '
        Me.datreg.BackColor = System.Drawing.Color.Transparent
        Me.datreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datreg.Location = New System.Drawing.Point(390, 52)
        Me.datreg.Margin = New System.Windows.Forms.Padding(0)
        Me.datreg.Name = "datreg"
        Me.datreg.Size = New System.Drawing.Size(102, 31)
        Me.datreg.TabIndex = 3
        Me.datreg.Visible = False
        '
        'ldatreg
        '
        Me.ldatreg.BackColor = System.Drawing.Color.White
        Me.ldatreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldatreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatreg.ForeColor = System.Drawing.Color.Black
        Me.ldatreg.Location = New System.Drawing.Point(390, 52)
        Me.ldatreg.Name = "ldatreg"
        Me.ldatreg.Size = New System.Drawing.Size(90, 25)
        Me.ldatreg.TabIndex = 61
        Me.ldatreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'datpatins
        '
        Me.datpatins.BackColor = System.Drawing.Color.Transparent
        Me.datpatins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datpatins.ForeColor = System.Drawing.Color.Black
        Me.datpatins.Location = New System.Drawing.Point(143, 52)
        Me.datpatins.Margin = New System.Windows.Forms.Padding(6)
        Me.datpatins.Name = "datpatins"
        Me.datpatins.Size = New System.Drawing.Size(90, 29)
        Me.datpatins.TabIndex = 1
        Me.datpatins.Visible = False
        '
        'ldatpatins
        '
        Me.ldatpatins.BackColor = System.Drawing.Color.White
        Me.ldatpatins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldatpatins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatpatins.ForeColor = System.Drawing.Color.Black
        Me.ldatpatins.Location = New System.Drawing.Point(143, 52)
        Me.ldatpatins.Name = "ldatpatins"
        Me.ldatpatins.Size = New System.Drawing.Size(90, 25)
        Me.ldatpatins.TabIndex = 48
        Me.ldatpatins.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnreg
        '
        Me.lnreg.BackColor = System.Drawing.Color.White
        Me.lnreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lnreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnreg.ForeColor = System.Drawing.Color.Black
        Me.lnreg.Location = New System.Drawing.Point(302, 52)
        Me.lnreg.Name = "lnreg"
        Me.lnreg.Size = New System.Drawing.Size(61, 25)
        Me.lnreg.TabIndex = 60
        Me.lnreg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnRicProt
        '
        Me.BtnRicProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnRicProt.BackgroundImage = My.Resources.Resources.veremiss
        Me.BtnRicProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRicProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnRicProt.FlatAppearance.BorderSize = 3
        Me.BtnRicProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnRicProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRicProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRicProt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRicProt.ForeColor = System.Drawing.Color.Black
        Me.BtnRicProt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnRicProt.Location = New System.Drawing.Point(651, 16)
        Me.BtnRicProt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnRicProt.Name = "BtnRicProt"
        Me.BtnRicProt.Size = New System.Drawing.Size(111, 37)
        Me.BtnRicProt.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.BtnRicProt, "Verifica se per l'utente sia già stato emesso un protocollo per 'Prima Fase' o 'D" &
        "a Ripetere'")
        Me.BtnRicProt.UseVisualStyleBackColor = False
        '
        'statorichiesta
        '
        Me.statorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiesta.FormattingEnabled = True
        Me.statorichiesta.ItemHeight = 17
        Me.statorichiesta.Items.AddRange(New Object() {"RICHIESTA DA INVIARE ", "PRIMA FASE RINNOVO COMPLETATA", "ATTIVO", "ANNULLATO AG-AU CON CREDITO", "NON RINNOVABILE", "PAGAMENTO DA RIPETERE"})
        Me.statorichiesta.Location = New System.Drawing.Point(14, 107)
        Me.statorichiesta.Name = "statorichiesta"
        Me.statorichiesta.Size = New System.Drawing.Size(319, 25)
        Me.statorichiesta.TabIndex = 5
        Me.statorichiesta.Visible = False
        '
        'lstatorichiesta
        '
        Me.lstatorichiesta.BackColor = System.Drawing.Color.White
        Me.lstatorichiesta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatorichiesta.ForeColor = System.Drawing.Color.Black
        Me.lstatorichiesta.Location = New System.Drawing.Point(14, 107)
        Me.lstatorichiesta.Name = "lstatorichiesta"
        Me.lstatorichiesta.Size = New System.Drawing.Size(319, 25)
        Me.lstatorichiesta.TabIndex = 47
        Me.lstatorichiesta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btmModProt
        '
        Me.btmModProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmModProt.BackgroundImage = My.Resources.Resources.modifica
        Me.btmModProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmModProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmModProt.FlatAppearance.BorderSize = 3
        Me.btmModProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmModProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmModProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmModProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btmModProt.ForeColor = System.Drawing.Color.Black
        Me.btmModProt.Location = New System.Drawing.Point(704, 77)
        Me.btmModProt.Name = "btmModProt"
        Me.btmModProt.Size = New System.Drawing.Size(57, 57)
        Me.btmModProt.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btmModProt, "Attiva le modifiche dati protocollo e registro")
        Me.btmModProt.UseVisualStyleBackColor = False
        '
        'BtmConfProt
        '
        Me.BtmConfProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmConfProt.BackgroundImage = My.Resources.Resources.conferma
        Me.BtmConfProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmConfProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmConfProt.FlatAppearance.BorderSize = 3
        Me.BtmConfProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmConfProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmConfProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmConfProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmConfProt.ForeColor = System.Drawing.Color.Black
        Me.BtmConfProt.Location = New System.Drawing.Point(704, 77)
        Me.BtmConfProt.Name = "BtmConfProt"
        Me.BtmConfProt.Size = New System.Drawing.Size(57, 57)
        Me.BtmConfProt.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.BtmConfProt, "Conferma le modifiche apportate")
        Me.BtmConfProt.UseVisualStyleBackColor = False
        Me.BtmConfProt.Visible = False
        '
        'Groupdocum
        '
        Me.Groupdocum.BackColor = System.Drawing.Color.Navy
        Me.Groupdocum.Controls.Add(Me.att51)
        Me.Groupdocum.Controls.Add(Me.filefoto)
        Me.Groupdocum.Controls.Add(Me.scaddoc)
        Me.Groupdocum.Controls.Add(Me.rildoc)
        Me.Groupdocum.Controls.Add(Me.luogodoc)
        Me.Groupdocum.Controls.Add(Me.Ndoc)
        Me.Groupdocum.Controls.Add(Me.Label25)
        Me.Groupdocum.Controls.Add(Me.Label24)
        Me.Groupdocum.Controls.Add(Me.Label23)
        Me.Groupdocum.Controls.Add(Me.Label22)
        Me.Groupdocum.Controls.Add(Me.tipdoc)
        Me.Groupdocum.Controls.Add(Me.Label21)
        Me.Groupdocum.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupdocum.ForeColor = System.Drawing.Color.Yellow
        Me.Groupdocum.Location = New System.Drawing.Point(6, 484)
        Me.Groupdocum.Name = "Groupdocum"
        Me.Groupdocum.Size = New System.Drawing.Size(510, 149)
        Me.Groupdocum.TabIndex = 3
        Me.Groupdocum.TabStop = False
        Me.Groupdocum.Text = " Documento Riconoscimento "
        '
        'att51
        '
        Me.att51.AutoSize = True
        Me.att51.Location = New System.Drawing.Point(295, 15)
        Me.att51.Name = "att51"
        Me.att51.Size = New System.Drawing.Size(0, 24)
        Me.att51.TabIndex = 104
        Me.att51.Visible = False
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(216, 25)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 46
        Me.filefoto.Visible = False
        '
        'scaddoc
        '
        Me.scaddoc.BackColor = System.Drawing.Color.Transparent
        Me.scaddoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scaddoc.Location = New System.Drawing.Point(385, 107)
        Me.scaddoc.Margin = New System.Windows.Forms.Padding(6)
        Me.scaddoc.Name = "scaddoc"
        Me.scaddoc.Size = New System.Drawing.Size(99, 30)
        Me.scaddoc.TabIndex = 4
        '
        'rildoc
        '
        Me.rildoc.BackColor = System.Drawing.Color.Transparent
        Me.rildoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rildoc.Location = New System.Drawing.Point(385, 52)
        Me.rildoc.Margin = New System.Windows.Forms.Padding(4)
        Me.rildoc.Name = "rildoc"
        Me.rildoc.Size = New System.Drawing.Size(105, 30)
        Me.rildoc.TabIndex = 2
        '
        'luogodoc
        '
        Me.luogodoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogodoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogodoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogodoc.Location = New System.Drawing.Point(15, 107)
        Me.luogodoc.LostFocusColor = System.Drawing.Color.White
        Me.luogodoc.MaxLength = 45
        Me.luogodoc.Name = "luogodoc"
        Me.luogodoc.Size = New System.Drawing.Size(345, 25)
        Me.luogodoc.TabIndex = 3
        '
        'Ndoc
        '
        Me.Ndoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ndoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ndoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ndoc.Location = New System.Drawing.Point(191, 52)
        Me.Ndoc.LostFocusColor = System.Drawing.Color.White
        Me.Ndoc.MaxLength = 20
        Me.Ndoc.Name = "Ndoc"
        Me.Ndoc.Size = New System.Drawing.Size(169, 25)
        Me.Ndoc.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(393, 90)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 17)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "SCADE IL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(12, 90)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 17)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "ENTE DI RILASCIO"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(377, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(113, 17)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "RILASCIATO IL"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(188, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(173, 17)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "NUMERO DOCUMENTO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipdoc
        '
        Me.tipdoc.BackColor = System.Drawing.Color.White
        Me.tipdoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipdoc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipdoc.FormattingEnabled = True
        Me.tipdoc.ItemHeight = 17
        Me.tipdoc.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CARTA DI IDENTITA'", "PASSAPORTO", "PATENTE DI GUIDA", "MODELLI AT/BT"})
        Me.tipdoc.Location = New System.Drawing.Point(14, 52)
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.Size = New System.Drawing.Size(154, 25)
        Me.tipdoc.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(11, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(142, 17)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "TIPO DOCUMENTO"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Controls.Add(Me.tipoiscr)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(6, 13)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(266, 138)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'tipoiscr
        '
        Me.tipoiscr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoiscr.DropDownWidth = 240
        Me.tipoiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoiscr.FormattingEnabled = True
        Me.tipoiscr.ItemHeight = 17
        Me.tipoiscr.Items.AddRange(New Object() {"CONFERMA VALIDITA'"})
        Me.tipoiscr.Location = New System.Drawing.Point(13, 107)
        Me.tipoiscr.Name = "tipoiscr"
        Me.tipoiscr.Size = New System.Drawing.Size(243, 25)
        Me.tipoiscr.TabIndex = 3
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(175, 52)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(74, 25)
        Me.codautos.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(11, 35)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 17)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "DATA"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
