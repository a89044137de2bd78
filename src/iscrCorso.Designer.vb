Partial Class iscrCorso
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla  nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrCorso))
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cbmTipicorsosigle = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ncqcposs = New GarbeTo.MyTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.emiss = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.TIPOISCRSIGLE = New System.Windows.Forms.ComboBox()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.TIPOISCR = New System.Windows.Forms.ComboBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datiscr = New GarbeTo.MiaData()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.patApp = New GarbeTo.MyTextBox()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.btnApp = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.azione = New System.Windows.Forms.Label()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.Ntel2 = New GarbeTo.MyTextBox()
        Me.GroupScans = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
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
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupProint = New System.Windows.Forms.GroupBox()
        Me.PanADR = New System.Windows.Forms.Panel()
        Me.picRC = New System.Windows.Forms.PictureBox()
        Me.picRE = New System.Windows.Forms.PictureBox()
        Me.picRR = New System.Windows.Forms.PictureBox()
        Me.picRb = New System.Windows.Forms.PictureBox()
        Me.abiRR = New System.Windows.Forms.CheckBox()
        Me.abiRE = New System.Windows.Forms.CheckBox()
        Me.abiRC = New System.Windows.Forms.CheckBox()
        Me.abiRb = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.picC = New System.Windows.Forms.PictureBox()
        Me.picE = New System.Windows.Forms.PictureBox()
        Me.picR = New System.Windows.Forms.PictureBox()
        Me.picB = New System.Windows.Forms.PictureBox()
        Me.abipR = New System.Windows.Forms.CheckBox()
        Me.abipE = New System.Windows.Forms.CheckBox()
        Me.abipC = New System.Windows.Forms.CheckBox()
        Me.abipB = New System.Windows.Forms.CheckBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.cbAdrcorso = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.panCQC = New System.Windows.Forms.Panel()
        Me.scadM = New GarbeTo.MiaData()
        Me.scadP = New GarbeTo.MiaData()
        Me.ltipocorsoassociato = New System.Windows.Forms.Label()
        Me.protRichPat = New GarbeTo.MyTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmbCQCrich = New System.Windows.Forms.ComboBox()
        Me.corsCQCposs = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lorecqc = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.dataregCQC = New GarbeTo.MiaData()
        Me.ldatainiziocqc = New System.Windows.Forms.Label()
        Me.nregCQC = New GarbeTo.MyTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cmbCorsi = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lncorsocqc = New System.Windows.Forms.Label()
        Me.ldatafinecqc = New System.Windows.Forms.Label()
        Me.PanRecupero = New System.Windows.Forms.Panel()
        Me.lidcorso = New System.Windows.Forms.Label()
        Me.PUNTI = New GarbeTo.MyTextBox()
        Me.lPunti = New System.Windows.Forms.Label()
        Me.orecorso = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.oresvolte = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MostraRegistri = New System.Windows.Forms.Button()
        Me.nCorso = New System.Windows.Forms.Label()
        Me.TIPCORSO = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.datreg = New GarbeTo.MiaData()
        Me.dIniCorso = New System.Windows.Forms.Label()
        Me.dFineCorso = New System.Windows.Forms.Label()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.tipocorsosigle = New System.Windows.Forms.ComboBox()
        Me.tipcap = New System.Windows.Forms.ComboBox()
        Me.tipcqc = New System.Windows.Forms.ComboBox()
        Me.labcqccap = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Abilitaz = New System.Windows.Forms.GroupBox()
        Me.GroupPag = New System.Windows.Forms.GroupBox()
        Me.panPagopa = New System.Windows.Forms.Panel()
        Me.BtnSalCred = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.pagopaes = New GarbeTo.MyTextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.elipages = New System.Windows.Forms.Button()
        Me.IdRichpaes = New GarbeTo.MyTextBox()
        Me.dettPAes = New System.Windows.Forms.Button()
        Me.elipag = New System.Windows.Forms.Button()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.idRichPA = New GarbeTo.MyTextBox()
        Me.dettPA = New System.Windows.Forms.Button()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.pagopa = New GarbeTo.MyTextBox()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.dataAM = New GarbeTo.MiaData()
        Me.ann5DE = New System.Windows.Forms.ComboBox()
        Me.ann4DE = New System.Windows.Forms.ComboBox()
        Me.ann5D1E = New System.Windows.Forms.ComboBox()
        Me.ann3DE = New System.Windows.Forms.ComboBox()
        Me.ann2DE = New System.Windows.Forms.ComboBox()
        Me.ann4D1E = New System.Windows.Forms.ComboBox()
        Me.ann1DE = New System.Windows.Forms.ComboBox()
        Me.dataDE = New GarbeTo.MiaData()
        Me.ann5CE = New System.Windows.Forms.ComboBox()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.ann3D1E = New System.Windows.Forms.ComboBox()
        Me.ann2D1E = New System.Windows.Forms.ComboBox()
        Me.ann4CE = New System.Windows.Forms.ComboBox()
        Me.ann1D1E = New System.Windows.Forms.ComboBox()
        Me.dataD1E = New GarbeTo.MiaData()
        Me.ann5C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.ann3CE = New System.Windows.Forms.ComboBox()
        Me.ann2CE = New System.Windows.Forms.ComboBox()
        Me.ann4C1E = New System.Windows.Forms.ComboBox()
        Me.ann1CE = New System.Windows.Forms.ComboBox()
        Me.dataCE = New GarbeTo.MiaData()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.ann3C1E = New System.Windows.Forms.ComboBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.ann2C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.ann1C1E = New System.Windows.Forms.ComboBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.ann5BE = New System.Windows.Forms.ComboBox()
        Me.dataC1E = New GarbeTo.MiaData()
        Me.ann4BE = New System.Windows.Forms.ComboBox()
        Me.ann3BE = New System.Windows.Forms.ComboBox()
        Me.ann2BE = New System.Windows.Forms.ComboBox()
        Me.ann5D = New System.Windows.Forms.ComboBox()
        Me.ann1BE = New System.Windows.Forms.ComboBox()
        Me.dataBE = New GarbeTo.MiaData()
        Me.ann4D = New System.Windows.Forms.ComboBox()
        Me.ann3D = New System.Windows.Forms.ComboBox()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.ann2D = New System.Windows.Forms.ComboBox()
        Me.ann5D1 = New System.Windows.Forms.ComboBox()
        Me.ann1D = New System.Windows.Forms.ComboBox()
        Me.dataD = New GarbeTo.MiaData()
        Me.ann4D1 = New System.Windows.Forms.ComboBox()
        Me.ann3D1 = New System.Windows.Forms.ComboBox()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.ann2D1 = New System.Windows.Forms.ComboBox()
        Me.ann5C = New System.Windows.Forms.ComboBox()
        Me.ann1D1 = New System.Windows.Forms.ComboBox()
        Me.ann5B = New System.Windows.Forms.ComboBox()
        Me.dataD1 = New GarbeTo.MiaData()
        Me.ann4C = New System.Windows.Forms.ComboBox()
        Me.ann5C1 = New System.Windows.Forms.ComboBox()
        Me.ann3C = New System.Windows.Forms.ComboBox()
        Me.ann2C = New System.Windows.Forms.ComboBox()
        Me.ann4C1 = New System.Windows.Forms.ComboBox()
        Me.ann4B = New System.Windows.Forms.ComboBox()
        Me.ann1C = New System.Windows.Forms.ComboBox()
        Me.ann3C1 = New System.Windows.Forms.ComboBox()
        Me.dataC = New GarbeTo.MiaData()
        Me.ann5B1 = New System.Windows.Forms.ComboBox()
        Me.ann2C1 = New System.Windows.Forms.ComboBox()
        Me.ann3B = New System.Windows.Forms.ComboBox()
        Me.ann1C1 = New System.Windows.Forms.ComboBox()
        Me.dataC1 = New GarbeTo.MiaData()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.ann2B = New System.Windows.Forms.ComboBox()
        Me.ann4B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B = New System.Windows.Forms.ComboBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.dataB = New GarbeTo.MiaData()
        Me.ann3B1 = New System.Windows.Forms.ComboBox()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.ann2B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B1 = New System.Windows.Forms.ComboBox()
        Me.dataB1 = New GarbeTo.MiaData()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.ann5A = New System.Windows.Forms.ComboBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.dataA = New GarbeTo.MiaData()
        Me.ann4A = New System.Windows.Forms.ComboBox()
        Me.ann3A = New System.Windows.Forms.ComboBox()
        Me.ann2A = New System.Windows.Forms.ComboBox()
        Me.ann1A = New System.Windows.Forms.ComboBox()
        Me.dataA2 = New GarbeTo.MiaData()
        Me.ann5A2 = New System.Windows.Forms.ComboBox()
        Me.ann5A1 = New System.Windows.Forms.ComboBox()
        Me.ann4A2 = New System.Windows.Forms.ComboBox()
        Me.ann3A2 = New System.Windows.Forms.ComboBox()
        Me.ann4A1 = New System.Windows.Forms.ComboBox()
        Me.ann2A2 = New System.Windows.Forms.ComboBox()
        Me.ann5AM = New System.Windows.Forms.ComboBox()
        Me.ann3A1 = New System.Windows.Forms.ComboBox()
        Me.ann4AM = New System.Windows.Forms.ComboBox()
        Me.ann2A1 = New System.Windows.Forms.ComboBox()
        Me.ann1A1 = New System.Windows.Forms.ComboBox()
        Me.ann1A2 = New System.Windows.Forms.ComboBox()
        Me.dataA1 = New GarbeTo.MiaData()
        Me.ann3AM = New System.Windows.Forms.ComboBox()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.ann2AM = New System.Windows.Forms.ComboBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.ann1AM = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.tPatPoss = New GarbeTo.MyTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnImpPrezzi = New System.Windows.Forms.Button()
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
        Me.cmbCausaliCod = New System.Windows.Forms.ComboBox()
        Me.impoold = New System.Windows.Forms.TextBox()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.dataaccold = New GarbeTo.MiaData()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.GroupScans.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupProint.SuspendLayout()
        Me.PanADR.SuspendLayout()
        CType(Me.picRC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panCQC.SuspendLayout()
        Me.PanRecupero.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Abilitaz.SuspendLayout()
        Me.GroupPag.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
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
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.btnAcc)
        Me.BASE.Controls.Add(Me.Button3)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1157, 687)
        Me.BASE.TabIndex = 46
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
        Me.btnTS.Location = New System.Drawing.Point(1080, 122)
        Me.btnTS.Name = "btnTS"
        Me.btnTS.Size = New System.Drawing.Size(68, 68)
        Me.btnTS.TabIndex = 47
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
        Me.btnAcc.Location = New System.Drawing.Point(1080, 374)
        Me.btnAcc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAcc.Name = "btnAcc"
        Me.btnAcc.Size = New System.Drawing.Size(68, 68)
        Me.btnAcc.TabIndex = 8
        Me.btnAcc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAcc, "Gestione Acconti")
        Me.btnAcc.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button3.BackgroundImage = My.Resources.Resources.cercaportale
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 3
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(1080, 38)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 68)
        Me.Button3.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.Button3, "Recupera dati anagrafici e patente dal C.E.D.  per soggetti patentati")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = My.Resources.Resources.annulla
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmback.CausesValidation = False
        Me.btmback.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmback.FlatAppearance.BorderSize = 3
        Me.btmback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(1080, 613)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 10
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
        Me.btmconf.Location = New System.Drawing.Point(1080, 523)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btmconf, "Salva i dati e chiude l'anagrafica")
        Me.btmconf.UseVisualStyleBackColor = False
        '
        'btmStampe
        '
        Me.btmStampe.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmStampe.BackgroundImage = My.Resources.Resources.stampana
        Me.btmStampe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmStampe.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmStampe.FlatAppearance.BorderSize = 3
        Me.btmStampe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmStampe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmStampe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmStampe.Location = New System.Drawing.Point(1080, 290)
        Me.btmStampe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmStampe.Name = "btmStampe"
        Me.btmStampe.Size = New System.Drawing.Size(68, 68)
        Me.btmStampe.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btmStampe, "Mostra le opzioni e modelli di stampa")
        Me.btmStampe.UseVisualStyleBackColor = False
        '
        'btmNote
        '
        Me.btmNote.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmNote.BackgroundImage = My.Resources.Resources.noteana
        Me.btmNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmNote.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmNote.FlatAppearance.BorderSize = 3
        Me.btmNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmNote.Location = New System.Drawing.Point(1080, 206)
        Me.btmNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmNote.Name = "btmNote"
        Me.btmNote.Size = New System.Drawing.Size(68, 68)
        Me.btmNote.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btmNote, "Mostra taccuino note per questo iscritto")
        Me.btmNote.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage4)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 675)
        Me.schede.TabIndex = 46
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.cbmTipicorsosigle)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Controls.Add(Me.GroupProint)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 642)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        '
        'cbmTipicorsosigle
        '
        Me.cbmTipicorsosigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmTipicorsosigle.DropDownWidth = 240
        Me.cbmTipicorsosigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbmTipicorsosigle.FormattingEnabled = True
        Me.cbmTipicorsosigle.ItemHeight = 17
        Me.cbmTipicorsosigle.Items.AddRange(New Object() {"** SELEZIONARE **", "IAINIZIALE ACCELERATO - 140 ORE", "IOINIZIALE ORDINARIO - 280 ORE", "EAESTENSIONE ACCELERATO - 37,5 ORE", "EOESTENSIONE ORDINARIO - 70 ORE", "RRRINNOVO C.Q.C. MERCI - 35 ORE"})
        Me.cbmTipicorsosigle.Location = New System.Drawing.Point(487, 3)
        Me.cbmTipicorsosigle.Name = "cbmTipicorsosigle"
        Me.cbmTipicorsosigle.Size = New System.Drawing.Size(383, 25)
        Me.cbmTipicorsosigle.TabIndex = 74
        Me.cbmTipicorsosigle.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Navy
        Me.GroupBox2.Controls.Add(Me.ncqcposs)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.emiss)
        Me.GroupBox2.Controls.Add(Me.scad)
        Me.GroupBox2.Controls.Add(Me.luogo)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.npatposs)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(6, 532)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1041, 94)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Dati Patente e Titoli Posseduti "
        '
        'ncqcposs
        '
        Me.ncqcposs.BackColor = System.Drawing.Color.White
        Me.ncqcposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqcposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqcposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncqcposs.Location = New System.Drawing.Point(829, 55)
        Me.ncqcposs.LostFocusColor = System.Drawing.Color.White
        Me.ncqcposs.MaxLength = 10
        Me.ncqcposs.Name = "ncqcposs"
        Me.ncqcposs.Size = New System.Drawing.Size(165, 25)
        Me.ncqcposs.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(829, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(170, 17)
        Me.Label29.TabIndex = 36
        Me.Label29.Text = "N° C.Q.C. CARD / C.A.P."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'emiss
        '
        Me.emiss.BackColor = System.Drawing.Color.Transparent
        Me.emiss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emiss.Location = New System.Drawing.Point(188, 55)
        Me.emiss.Margin = New System.Windows.Forms.Padding(4)
        Me.emiss.Name = "emiss"
        Me.emiss.Size = New System.Drawing.Size(105, 30)
        Me.emiss.TabIndex = 1
        '
        'scad
        '
        Me.scad.BackColor = System.Drawing.Color.Transparent
        Me.scad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scad.Location = New System.Drawing.Point(686, 55)
        Me.scad.Margin = New System.Windows.Forms.Padding(6)
        Me.scad.Name = "scad"
        Me.scad.Size = New System.Drawing.Size(99, 30)
        Me.scad.TabIndex = 3
        '
        'luogo
        '
        Me.luogo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogo.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogo.Location = New System.Drawing.Point(330, 55)
        Me.luogo.LostFocusColor = System.Drawing.Color.White
        Me.luogo.MaxLength = 45
        Me.luogo.Name = "luogo"
        Me.luogo.Size = New System.Drawing.Size(313, 25)
        Me.luogo.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(683, 35)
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
        Me.Label72.Location = New System.Drawing.Point(327, 35)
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
        Me.Label73.Location = New System.Drawing.Point(180, 34)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(111, 17)
        Me.Label73.TabIndex = 30
        Me.Label73.Text = "RILASCIATA IL"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(11, 35)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(91, 17)
        Me.Label74.TabIndex = 28
        Me.Label74.Text = "N. PATENTE"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'npatposs
        '
        Me.npatposs.BackColor = System.Drawing.Color.White
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(14, 55)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(125, 25)
        Me.npatposs.TabIndex = 0
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Controls.Add(Me.TIPOISCRSIGLE)
        Me.autoscuola.Controls.Add(Me.codicecandidato)
        Me.autoscuola.Controls.Add(Me.TIPOISCR)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(6, 13)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(266, 149)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'TIPOISCRSIGLE
        '
        Me.TIPOISCRSIGLE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCRSIGLE.DropDownWidth = 240
        Me.TIPOISCRSIGLE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCRSIGLE.FormattingEnabled = True
        Me.TIPOISCRSIGLE.ItemHeight = 17
        Me.TIPOISCRSIGLE.Items.AddRange(New Object() {"RP", "CQ", "CA"})
        Me.TIPOISCRSIGLE.Location = New System.Drawing.Point(14, 84)
        Me.TIPOISCRSIGLE.Name = "TIPOISCRSIGLE"
        Me.TIPOISCRSIGLE.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCRSIGLE.TabIndex = 43
        Me.TIPOISCRSIGLE.Visible = False
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(123, 62)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 42
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'TIPOISCR
        '
        Me.TIPOISCR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCR.DropDownWidth = 240
        Me.TIPOISCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCR.FormattingEnabled = True
        Me.TIPOISCR.ItemHeight = 17
        Me.TIPOISCR.Items.AddRange(New Object() {"RECUPERO PUNTI", "CORSI C.Q.C.", "CORSI A.D.R."})
        Me.TIPOISCR.Location = New System.Drawing.Point(14, 115)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCR.TabIndex = 2
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(183, 55)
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
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(11, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "TIPO ISCRIZIONE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(181, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "AUTOSC."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datiscr
        '
        Me.datiscr.BackColor = System.Drawing.Color.Transparent
        Me.datiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datiscr.ForeColor = System.Drawing.Color.Black
        Me.datiscr.Location = New System.Drawing.Point(14, 55)
        Me.datiscr.Margin = New System.Windows.Forms.Padding(0)
        Me.datiscr.Name = "datiscr"
        Me.datiscr.Size = New System.Drawing.Size(110, 29)
        Me.datiscr.TabIndex = 0
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.patApp)
        Me.AnaRes.Controls.Add(Me.nDia)
        Me.AnaRes.Controls.Add(Me.cDia)
        Me.AnaRes.Controls.Add(Me.btnApp)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.Label25)
        Me.AnaRes.Controls.Add(Me.INDIEMAIL)
        Me.AnaRes.Controls.Add(Me.filefoto)
        Me.AnaRes.Controls.Add(Me.filefirma)
        Me.AnaRes.Controls.Add(Me.btnCF)
        Me.AnaRes.Controls.Add(Me.azione)
        Me.AnaRes.Controls.Add(Me.CODCODF)
        Me.AnaRes.Controls.Add(Me.SESSO)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.Ntel2)
        Me.AnaRes.Controls.Add(Me.GroupScans)
        Me.AnaRes.Controls.Add(Me.Ntel1)
        Me.AnaRes.Controls.Add(Me.Dtel2)
        Me.AnaRes.Controls.Add(Me.Dtel1)
        Me.AnaRes.Controls.Add(Me.NCIVR)
        Me.AnaRes.Controls.Add(Me.Indr)
        Me.AnaRes.Controls.Add(Me.Topr)
        Me.AnaRes.Controls.Add(Me.Capr)
        Me.AnaRes.Controls.Add(Me.Locr)
        Me.AnaRes.Controls.Add(Me.Codf)
        Me.AnaRes.Controls.Add(Me.Loce)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Cittadi)
        Me.AnaRes.Controls.Add(Me.Nom)
        Me.AnaRes.Controls.Add(Me.cog)
        Me.AnaRes.Controls.Add(Me.Label42)
        Me.AnaRes.Controls.Add(Me.BTMRECU)
        Me.AnaRes.Controls.Add(Me.PROVR)
        Me.AnaRes.Controls.Add(Me.Label20)
        Me.AnaRes.Controls.Add(Me.STAEST)
        Me.AnaRes.Controls.Add(Me.PROVN)
        Me.AnaRes.Controls.Add(Me.Label19)
        Me.AnaRes.Controls.Add(Me.Label18)
        Me.AnaRes.Controls.Add(Me.Label17)
        Me.AnaRes.Controls.Add(Me.Label16)
        Me.AnaRes.Controls.Add(Me.Label15)
        Me.AnaRes.Controls.Add(Me.Label14)
        Me.AnaRes.Controls.Add(Me.Label13)
        Me.AnaRes.Controls.Add(Me.Label11)
        Me.AnaRes.Controls.Add(Me.Label10)
        Me.AnaRes.Controls.Add(Me.Label9)
        Me.AnaRes.Controls.Add(Me.Label8)
        Me.AnaRes.Controls.Add(Me.Label7)
        Me.AnaRes.Controls.Add(Me.Label6)
        Me.AnaRes.Controls.Add(Me.Label5)
        Me.AnaRes.Controls.Add(Me.Label4)
        Me.AnaRes.Controls.Add(Me.picDiacri)
        Me.AnaRes.Controls.Add(Me.diacritico)
        Me.AnaRes.Controls.Add(Me.Label81)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(6, 173)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1041, 346)
        Me.AnaRes.TabIndex = 2
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
        '
        'patApp
        '
        Me.patApp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patApp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patApp.GotFocusColor = System.Drawing.Color.Yellow
        Me.patApp.Location = New System.Drawing.Point(357, 20)
        Me.patApp.LostFocusColor = System.Drawing.Color.White
        Me.patApp.MaxLength = 10
        Me.patApp.Name = "patApp"
        Me.patApp.Size = New System.Drawing.Size(63, 25)
        Me.patApp.TabIndex = 83
        Me.patApp.Visible = False
        '
        'nDia
        '
        Me.nDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.nDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.nDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nDia.FlatAppearance.BorderSize = 3
        Me.nDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nDia.ForeColor = System.Drawing.Color.Black
        Me.nDia.Location = New System.Drawing.Point(462, 55)
        Me.nDia.Name = "nDia"
        Me.nDia.Size = New System.Drawing.Size(24, 24)
        Me.nDia.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.nDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.nDia.UseVisualStyleBackColor = False
        '
        'cDia
        '
        Me.cDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.cDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.cDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cDia.FlatAppearance.BorderSize = 3
        Me.cDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cDia.ForeColor = System.Drawing.Color.Black
        Me.cDia.Location = New System.Drawing.Point(220, 55)
        Me.cDia.Name = "cDia"
        Me.cDia.Size = New System.Drawing.Size(24, 24)
        Me.cDia.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.cDia.UseVisualStyleBackColor = False
        '
        'btnApp
        '
        Me.btnApp.AutoSize = True
        Me.btnApp.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnApp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnApp.FlatAppearance.BorderSize = 3
        Me.btnApp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnApp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApp.Image = CType(resources.GetObject("btnApp.Image"), System.Drawing.Image)
        Me.btnApp.Location = New System.Drawing.Point(583, 287)
        Me.btnApp.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnApp.Name = "btnApp"
        Me.btnApp.Size = New System.Drawing.Size(42, 48)
        Me.btnApp.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btnApp, "Gestisci utenza App Mobile")
        Me.btnApp.UseVisualStyleBackColor = False
        Me.btnApp.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(11, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 17)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "RECAPITI TELEFONICI"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(629, 288)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(135, 17)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "INDIRIZZO EMAIL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'INDIEMAIL
        '
        Me.INDIEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.INDIEMAIL.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INDIEMAIL.GotFocusColor = System.Drawing.Color.Yellow
        Me.INDIEMAIL.Location = New System.Drawing.Point(630, 308)
        Me.INDIEMAIL.LostFocusColor = System.Drawing.Color.White
        Me.INDIEMAIL.MaxLength = 200
        Me.INDIEMAIL.Name = "INDIEMAIL"
        Me.INDIEMAIL.Size = New System.Drawing.Size(403, 25)
        Me.INDIEMAIL.TabIndex = 27
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(528, 169)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 49
        Me.filefoto.Visible = False
        '
        'filefirma
        '
        Me.filefirma.AutoSize = True
        Me.filefirma.Location = New System.Drawing.Point(520, 161)
        Me.filefirma.Name = "filefirma"
        Me.filefirma.Size = New System.Drawing.Size(0, 24)
        Me.filefirma.TabIndex = 48
        Me.filefirma.Visible = False
        '
        'btnCF
        '
        Me.btnCF.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCF.BackgroundImage = My.Resources.Resources.calcCF
        Me.btnCF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCF.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCF.FlatAppearance.BorderSize = 3
        Me.btnCF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCF.ForeColor = System.Drawing.Color.Black
        Me.btnCF.Location = New System.Drawing.Point(213, 177)
        Me.btnCF.Name = "btnCF"
        Me.btnCF.Size = New System.Drawing.Size(33, 26)
        Me.btnCF.TabIndex = 14
        Me.btnCF.UseVisualStyleBackColor = False
        '
        'azione
        '
        Me.azione.AutoSize = True
        Me.azione.Location = New System.Drawing.Point(394, 151)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(80, 24)
        Me.azione.TabIndex = 41
        Me.azione.Text = "CORSO"
        Me.azione.Visible = False
        '
        'CODCODF
        '
        Me.CODCODF.AutoSize = True
        Me.CODCODF.Location = New System.Drawing.Point(269, 22)
        Me.CODCODF.Name = "CODCODF"
        Me.CODCODF.Size = New System.Drawing.Size(0, 24)
        Me.CODCODF.TabIndex = 46
        Me.CODCODF.Visible = False
        '
        'SESSO
        '
        Me.SESSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SESSO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SESSO.FormattingEnabled = True
        Me.SESSO.Items.AddRange(New Object() {"******", "UOMO", "DONNA"})
        Me.SESSO.Location = New System.Drawing.Point(618, 55)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(85, 25)
        Me.SESSO.TabIndex = 6
        '
        'datn
        '
        Me.datn.BackColor = System.Drawing.Color.Transparent
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.Location = New System.Drawing.Point(720, 55)
        Me.datn.Margin = New System.Windows.Forms.Padding(0)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(90, 27)
        Me.datn.TabIndex = 7
        '
        'Ntel2
        '
        Me.Ntel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel2.Location = New System.Drawing.Point(435, 308)
        Me.Ntel2.LostFocusColor = System.Drawing.Color.White
        Me.Ntel2.MaxLength = 15
        Me.Ntel2.Name = "Ntel2"
        Me.Ntel2.Size = New System.Drawing.Size(110, 25)
        Me.Ntel2.TabIndex = 25
        '
        'GroupScans
        '
        Me.GroupScans.Controls.Add(Me.Label50)
        Me.GroupScans.Controls.Add(Me.Label49)
        Me.GroupScans.Controls.Add(Me.delfirma)
        Me.GroupScans.Controls.Add(Me.delfoto)
        Me.GroupScans.Controls.Add(Me.firma)
        Me.GroupScans.Controls.Add(Me.foto)
        Me.GroupScans.Font = New System.Drawing.Font("Times New Roman", 15.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupScans.ForeColor = System.Drawing.Color.Yellow
        Me.GroupScans.Location = New System.Drawing.Point(826, 21)
        Me.GroupScans.Name = "GroupScans"
        Me.GroupScans.Size = New System.Drawing.Size(209, 273)
        Me.GroupScans.TabIndex = 26
        Me.GroupScans.TabStop = False
        Me.GroupScans.Text = " Foto e Firma "
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(14, 243)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 17)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Doppio Click Acquisizione"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(22, 97)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(145, 56)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Doppio Click Acquisizione"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
