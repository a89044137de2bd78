Partial Class iscrAltro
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.cercPortale = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TIPOISCR = New System.Windows.Forms.ComboBox()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.azione = New System.Windows.Forms.Label()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.GroupScans = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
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
        Me.GroupArchivio = New System.Windows.Forms.GroupBox()
        Me.btnPunti = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PanArchivio = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tipCQC = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.PanPermesso = New System.Windows.Forms.Panel()
        Me.MostraRegistri = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.staestPerm = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Abilitaz = New System.Windows.Forms.GroupBox()
        Me.BtnSalCred = New System.Windows.Forms.Button()
        Me.panPagopa = New System.Windows.Forms.Panel()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.btnShowPa = New System.Windows.Forms.Button()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ann5DE = New System.Windows.Forms.ComboBox()
        Me.ann4DE = New System.Windows.Forms.ComboBox()
        Me.ann5D1E = New System.Windows.Forms.ComboBox()
        Me.ann3DE = New System.Windows.Forms.ComboBox()
        Me.ann2DE = New System.Windows.Forms.ComboBox()
        Me.ann4D1E = New System.Windows.Forms.ComboBox()
        Me.ann1DE = New System.Windows.Forms.ComboBox()
        Me.ann5CE = New System.Windows.Forms.ComboBox()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.ann3D1E = New System.Windows.Forms.ComboBox()
        Me.ann2D1E = New System.Windows.Forms.ComboBox()
        Me.ann4CE = New System.Windows.Forms.ComboBox()
        Me.ann1D1E = New System.Windows.Forms.ComboBox()
        Me.ann5C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.ann3CE = New System.Windows.Forms.ComboBox()
        Me.ann2CE = New System.Windows.Forms.ComboBox()
        Me.ann4C1E = New System.Windows.Forms.ComboBox()
        Me.ann1CE = New System.Windows.Forms.ComboBox()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.ann3C1E = New System.Windows.Forms.ComboBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.ann2C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.ann1C1E = New System.Windows.Forms.ComboBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.ann5BE = New System.Windows.Forms.ComboBox()
        Me.ann4BE = New System.Windows.Forms.ComboBox()
        Me.ann3BE = New System.Windows.Forms.ComboBox()
        Me.ann2BE = New System.Windows.Forms.ComboBox()
        Me.ann5D = New System.Windows.Forms.ComboBox()
        Me.ann1BE = New System.Windows.Forms.ComboBox()
        Me.ann4D = New System.Windows.Forms.ComboBox()
        Me.ann3D = New System.Windows.Forms.ComboBox()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.ann2D = New System.Windows.Forms.ComboBox()
        Me.ann5D1 = New System.Windows.Forms.ComboBox()
        Me.ann1D = New System.Windows.Forms.ComboBox()
        Me.ann4D1 = New System.Windows.Forms.ComboBox()
        Me.ann3D1 = New System.Windows.Forms.ComboBox()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.ann2D1 = New System.Windows.Forms.ComboBox()
        Me.ann5C = New System.Windows.Forms.ComboBox()
        Me.ann1D1 = New System.Windows.Forms.ComboBox()
        Me.ann5B = New System.Windows.Forms.ComboBox()
        Me.ann4C = New System.Windows.Forms.ComboBox()
        Me.ann5C1 = New System.Windows.Forms.ComboBox()
        Me.ann3C = New System.Windows.Forms.ComboBox()
        Me.ann2C = New System.Windows.Forms.ComboBox()
        Me.ann4C1 = New System.Windows.Forms.ComboBox()
        Me.ann4B = New System.Windows.Forms.ComboBox()
        Me.ann1C = New System.Windows.Forms.ComboBox()
        Me.ann3C1 = New System.Windows.Forms.ComboBox()
        Me.ann5B1 = New System.Windows.Forms.ComboBox()
        Me.ann2C1 = New System.Windows.Forms.ComboBox()
        Me.ann3B = New System.Windows.Forms.ComboBox()
        Me.ann1C1 = New System.Windows.Forms.ComboBox()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.ann2B = New System.Windows.Forms.ComboBox()
        Me.ann4B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B = New System.Windows.Forms.ComboBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.ann3B1 = New System.Windows.Forms.ComboBox()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.ann2B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B1 = New System.Windows.Forms.ComboBox()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.ann5A = New System.Windows.Forms.ComboBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.ann4A = New System.Windows.Forms.ComboBox()
        Me.ann3A = New System.Windows.Forms.ComboBox()
        Me.ann2A = New System.Windows.Forms.ComboBox()
        Me.ann1A = New System.Windows.Forms.ComboBox()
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
        Me.ann3AM = New System.Windows.Forms.ComboBox()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.ann2AM = New System.Windows.Forms.ComboBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.ann1AM = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnRistampaPPG = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ppBtnAgg = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ppProt = New System.Windows.Forms.MaskedTextBox()
        Me.ppStato = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ppStatoCod = New System.Windows.Forms.ComboBox()
        Me.btnCancPPG = New System.Windows.Forms.Button()
        Me.btnVisPPG = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ppProvVis = New System.Windows.Forms.ComboBox()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupPag = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btnRiPagPP = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ppTipPag = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.picCheckppg = New System.Windows.Forms.PictureBox()
        Me.cbStampaPM = New System.Windows.Forms.CheckBox()
        Me.btnModppg = New System.Windows.Forms.Button()
        Me.picunCheckppg = New System.Windows.Forms.PictureBox()
        Me.btnInviappg = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtidvariaz = New System.Windows.Forms.TextBox()
        Me.btnAddPr = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbcostrem = New System.Windows.Forms.ComboBox()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.dgPrezzi = New System.Windows.Forms.DataGridView()
        Me.btnModPr = New System.Windows.Forms.Button()
        Me.impoold = New System.Windows.Forms.TextBox()
        Me.btnEliPr = New System.Windows.Forms.Button()
        Me.cmbCausaliCod = New System.Windows.Forms.ComboBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datiscr = New GarbeTo.MiaData()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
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
        Me.emiss = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.emissP = New GarbeTo.MiaData()
        Me.scadM = New GarbeTo.MiaData()
        Me.emissM = New GarbeTo.MiaData()
        Me.scadP = New GarbeTo.MiaData()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.datreg = New GarbeTo.MiaData()
        Me.idRichPA = New GarbeTo.MyTextBox()
        Me.pagopa = New GarbeTo.MyTextBox()
        Me.tPatPoss = New GarbeTo.MyTextBox()
        Me.dataAM = New GarbeTo.MiaData()
        Me.dataDE = New GarbeTo.MiaData()
        Me.dataD1E = New GarbeTo.MiaData()
        Me.dataCE = New GarbeTo.MiaData()
        Me.dataC1E = New GarbeTo.MiaData()
        Me.dataBE = New GarbeTo.MiaData()
        Me.dataD = New GarbeTo.MiaData()
        Me.dataD1 = New GarbeTo.MiaData()
        Me.dataC = New GarbeTo.MiaData()
        Me.dataC1 = New GarbeTo.MiaData()
        Me.dataB = New GarbeTo.MiaData()
        Me.dataB1 = New GarbeTo.MiaData()
        Me.dataA = New GarbeTo.MiaData()
        Me.dataA2 = New GarbeTo.MiaData()
        Me.dataA1 = New GarbeTo.MiaData()
        Me.ppStampa = New GarbeTo.MyTextBox()
        Me.ppDatins = New GarbeTo.MiaData()
        Me.nregpp = New GarbeTo.MyTextBox()
        Me.datregPP = New GarbeTo.MiaData()
        Me.ppDescrCM = New GarbeTo.MyTextBox()
        Me.ppDatVis = New GarbeTo.MiaData()
        Me.idRichPApp = New GarbeTo.MyTextBox()
        Me.pagopapp = New GarbeTo.MyTextBox()
        Me.ppIdPagam = New GarbeTo.MyTextBox()
        Me.dgDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgModi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgMulti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCompr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIdDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.dataaccold = New GarbeTo.MiaData()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.GroupScans.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupArchivio.SuspendLayout()
        Me.PanArchivio.SuspendLayout()
        Me.PanPermesso.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Abilitaz.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupPag.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picCheckppg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picunCheckppg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrivacy.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'BASE
        '
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.btnAcc)
        Me.BASE.Controls.Add(Me.cercPortale)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(-4, 2)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1162, 612)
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
        Me.btnTS.Location = New System.Drawing.Point(1080, 117)
        Me.btnTS.Name = "btnTS"
        Me.btnTS.Size = New System.Drawing.Size(68, 68)
        Me.btnTS.TabIndex = 4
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
        Me.btnAcc.Location = New System.Drawing.Point(1080, 354)
        Me.btnAcc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAcc.Name = "btnAcc"
        Me.btnAcc.Size = New System.Drawing.Size(68, 68)
        Me.btnAcc.TabIndex = 7
        Me.btnAcc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAcc, "Gestione Acconti")
        Me.btnAcc.UseVisualStyleBackColor = False
        '
        'cercPortale
        '
        Me.cercPortale.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.cercPortale.BackgroundImage = My.Resources.Resources.cercaportale
        Me.cercPortale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cercPortale.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cercPortale.FlatAppearance.BorderSize = 3
        Me.cercPortale.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cercPortale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cercPortale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cercPortale.Location = New System.Drawing.Point(1080, 38)
        Me.cercPortale.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cercPortale.Name = "cercPortale"
        Me.cercPortale.Size = New System.Drawing.Size(68, 68)
        Me.cercPortale.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cercPortale, "Recupera dati anagrafici e patente dal C.E.D.  per soggetti patentati")
        Me.cercPortale.UseVisualStyleBackColor = False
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
        Me.btmback.Location = New System.Drawing.Point(1080, 535)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 9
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
        Me.btmconf.Location = New System.Drawing.Point(1080, 454)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btmconf, "Salva i dati e chiude l'anagrafica")
        Me.btmconf.UseVisualStyleBackColor = False
        '
        'btmStampe
        '
        Me.btmStampe.AutoSize = True
        Me.btmStampe.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmStampe.BackgroundImage = My.Resources.Resources.stampana
        Me.btmStampe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmStampe.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmStampe.FlatAppearance.BorderSize = 3
        Me.btmStampe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmStampe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmStampe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmStampe.Location = New System.Drawing.Point(1080, 275)
        Me.btmStampe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmStampe.Name = "btmStampe"
        Me.btmStampe.Size = New System.Drawing.Size(68, 68)
        Me.btmStampe.TabIndex = 6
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
        Me.btmNote.Location = New System.Drawing.Point(1080, 196)
        Me.btmNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmNote.Name = "btmNote"
        Me.btmNote.Size = New System.Drawing.Size(68, 68)
        Me.btmNote.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btmNote, "Mostra taccuino note per questo iscritto")
        Me.btmNote.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage4)
        Me.schede.Controls.Add(Me.TabPage2)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 591)
        Me.schede.TabIndex = 15
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Controls.Add(Me.GroupArchivio)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 558)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Controls.Add(Me.filefoto)
        Me.autoscuola.Controls.Add(Me.filefirma)
        Me.autoscuola.Controls.Add(Me.codicecandidato)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Controls.Add(Me.TIPOISCR)
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(6, 17)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(266, 157)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(141, 74)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 49
        Me.filefoto.Visible = False
        '
        'filefirma
        '
        Me.filefirma.AutoSize = True
        Me.filefirma.Location = New System.Drawing.Point(133, 66)
        Me.filefirma.Name = "filefirma"
        Me.filefirma.Size = New System.Drawing.Size(0, 24)
        Me.filefirma.TabIndex = 48
        Me.filefirma.Visible = False
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(123, 66)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 42
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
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
        Me.Label3.Location = New System.Drawing.Point(11, 104)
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
        'TIPOISCR
        '
        Me.TIPOISCR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCR.DropDownWidth = 240
        Me.TIPOISCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCR.FormattingEnabled = True
        Me.TIPOISCR.ItemHeight = 17
        Me.TIPOISCR.Items.AddRange(New Object() {"ESERCITAZIONE GUIDA", "ARCHIVIO DATI", "PERMESSO INTERNAZIONALE", "PERMESSO PROVV. DI GUIDA"})
        Me.TIPOISCR.Location = New System.Drawing.Point(14, 124)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCR.TabIndex = 2
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.nDia)
        Me.AnaRes.Controls.Add(Me.cDia)
        Me.AnaRes.Controls.Add(Me.Label81)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.Label25)
        Me.AnaRes.Controls.Add(Me.INDIEMAIL)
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
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(5, 196)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1041, 352)
        Me.AnaRes.TabIndex = 2
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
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
        Me.nDia.Location = New System.Drawing.Point(456, 56)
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
        Me.cDia.Location = New System.Drawing.Point(219, 56)
        Me.cDia.Name = "cDia"
        Me.cDia.Size = New System.Drawing.Size(24, 24)
        Me.cDia.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.cDia.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(473, 35)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 17)
        Me.Label81.TabIndex = 74
        Me.Label81.Text = "DIACRITICI"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(11, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(275, 17)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "UBICAZIONE E RECAPITI TELEFONICI"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(564, 288)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(135, 17)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "INDIRIZZO EMAIL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.azione.Location = New System.Drawing.Point(431, 14)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(79, 24)
        Me.azione.TabIndex = 41
        Me.azione.Text = "ALTRO"
        Me.azione.Visible = False
        '
        'CODCODF
        '
        Me.CODCODF.AutoSize = True
        Me.CODCODF.Location = New System.Drawing.Point(258, 22)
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
        Me.SESSO.Location = New System.Drawing.Point(621, 55)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(85, 25)
        Me.SESSO.TabIndex = 6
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
        Me.Label50.TabIndex = 2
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
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Doppio Click Acquisizione"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'delfirma
        '
        Me.delfirma.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.delfirma.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfirma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfirma.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.delfirma.FlatAppearance.BorderSize = 3
        Me.delfirma.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.delfirma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.delfirma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delfirma.Location = New System.Drawing.Point(181, 243)
        Me.delfirma.Name = "delfirma"
        Me.delfirma.Size = New System.Drawing.Size(23, 25)
        Me.delfirma.TabIndex = 4
        Me.delfirma.UseVisualStyleBackColor = False
        '
        'delfoto
        '
        Me.delfoto.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.delfoto.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfoto.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.delfoto.FlatAppearance.BorderSize = 3
        Me.delfoto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.delfoto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.delfoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delfoto.Location = New System.Drawing.Point(181, 201)
        Me.delfoto.Name = "delfoto"
        Me.delfoto.Size = New System.Drawing.Size(23, 25)
        Me.delfoto.TabIndex = 3
        Me.delfoto.UseVisualStyleBackColor = False
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(11, 234)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 17
        Me.firma.TabStop = False
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(14, 32)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 16
        Me.foto.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(762, 97)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 17)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "SIGLA"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTMRECU
        '
        Me.BTMRECU.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BTMRECU.BackgroundImage = My.Resources.Resources.cercaomo
        Me.BTMRECU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTMRECU.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BTMRECU.FlatAppearance.BorderSize = 3
        Me.BTMRECU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTMRECU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTMRECU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTMRECU.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTMRECU.ForeColor = System.Drawing.Color.Black
        Me.BTMRECU.Location = New System.Drawing.Point(558, 52)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(55, 28)
        Me.BTMRECU.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.BTMRECU, "Recuper i dati da precedenti iscrizioni compresa Foto e Firma")
        Me.BTMRECU.UseVisualStyleBackColor = False
        '
        'PROVR
        '
        Me.PROVR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PROVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROVR.FormattingEnabled = True
        Me.PROVR.IntegralHeight = False
        Me.PROVR.ItemHeight = 17
        Me.PROVR.Location = New System.Drawing.Point(666, 179)
        Me.PROVR.Name = "PROVR"
        Me.PROVR.Size = New System.Drawing.Size(56, 25)
        Me.PROVR.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(666, 159)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 17)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "PROV."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'STAEST
        '
        Me.STAEST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.STAEST.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAEST.FormattingEnabled = True
        Me.STAEST.IntegralHeight = False
        Me.STAEST.ItemHeight = 17
        Me.STAEST.Location = New System.Drawing.Point(308, 117)
        Me.STAEST.Name = "STAEST"
        Me.STAEST.Size = New System.Drawing.Size(269, 25)
        Me.STAEST.TabIndex = 10
        '
        'PROVN
        '
        Me.PROVN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PROVN.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROVN.FormattingEnabled = True
        Me.PROVN.IntegralHeight = False
        Me.PROVN.ItemHeight = 17
        Me.PROVN.Items.AddRange(New Object() {"***"})
        Me.PROVN.Location = New System.Drawing.Point(241, 117)
        Me.PROVN.Name = "PROVN"
        Me.PROVN.Size = New System.Drawing.Size(50, 25)
        Me.PROVN.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(738, 159)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "C.A.P."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(611, 221)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "N°  CIVICO"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(123, 221)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 17)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "INDIRIZZO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(11, 221)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 17)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "TOPONIMO"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(586, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(169, 17)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "LOC. ESTERA NASCITA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(305, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(181, 17)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "STATO ESTERO NASCITA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(432, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 17)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "LOCALITA' RESIDENZA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 17)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "LOCALITA'  NASCITA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(242, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 17)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "PROV."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(263, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "CITTADINANZA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(11, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 17)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "CODICE FISCALE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(619, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 17)
        Me.Label7.TabIndex = 6
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
