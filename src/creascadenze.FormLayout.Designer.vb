Partial Class creascadenze
    Inherits System.Windows.Forms.Form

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
        Me.sexTXT = New GarbeTo.MyTextBox()
        Me.provnTXT = New GarbeTo.MyTextBox()
        Me.txtanno = New GarbeTo.MyTextBox()
        Me.base = New System.Windows.Forms.Panel()
        Me.fraiscr = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.BtnAvvia = New System.Windows.Forms.Button()
        Me.lPatentiFiltrate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbMesi = New System.Windows.Forms.ComboBox()
        Me.btnFiltra = New System.Windows.Forms.Button()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.GroupArchivio = New System.Windows.Forms.GroupBox()
        Me.PanArchivio = New System.Windows.Forms.Panel()
        Me.panDettaglio = New System.Windows.Forms.Panel()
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
        Me.nessunaseduta = New System.Windows.Forms.Label()
        Me.cmbAnno = New System.Windows.Forms.ComboBox()
        Me.finestraanteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.btnAnteprimaNO = New System.Windows.Forms.Button()
        Me.btnstampaNO = New System.Windows.Forms.Button()
        Me.documentodastampare2 = New System.Drawing.Printing.PrintDocument()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.codicifiscali = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.Ntel1 = New GarbeTo.MyTextBox()
        Me.Dtel1 = New GarbeTo.MyTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.labAttesa = New System.Windows.Forms.Label()
        Me.gbDettaglio = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgFlusso = New System.Windows.Forms.DataGridView()
        Me.labstatoflusso = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.labdataflusso = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.labnflusso = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.listCap = New System.Windows.Forms.ListBox()
        Me.btnStato = New System.Windows.Forms.Button()
        Me.gbStorico = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dgStorico = New System.Windows.Forms.DataGridView()
        Me.stNominativo = New System.Windows.Forms.Label()
        Me.btnCrediti = New System.Windows.Forms.Button()
        Me.corpoCQC = New System.Windows.Forms.RichTextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.corpo18 = New System.Windows.Forms.RichTextBox()
        Me.corpo16 = New System.Windows.Forms.RichTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.emiss = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.tipocqc = New GarbeTo.MyTextBox()
        Me.scadm = New GarbeTo.MiaData()
        Me.scadP = New GarbeTo.MiaData()
        Me.cog = New GarbeTo.MyTextBox()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.NCIVR = New GarbeTo.MyTextBox()
        Me.Indr = New GarbeTo.MyTextBox()
        Me.Topr = New GarbeTo.MyTextBox()
        Me.Capr = New GarbeTo.MyTextBox()
        Me.Locr = New GarbeTo.MyTextBox()
        Me.Codf = New GarbeTo.MyTextBox()
        Me.Loce = New GarbeTo.MyTextBox()
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.PROVR = New System.Windows.Forms.ComboBox()
        Me.STAEST = New System.Windows.Forms.ComboBox()
        Me.PROVN = New System.Windows.Forms.ComboBox()
        Me.cmbTipodoc = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btmdel = New System.Windows.Forms.Button()
        Me.gbSpedizioni = New System.Windows.Forms.GroupBox()
        Me.btnCreaLettera = New System.Windows.Forms.Button()
        Me.BtnInvia = New System.Windows.Forms.Button()
        Me.rtRequest = New System.Windows.Forms.RichTextBox()
        Me.btnCloseSp = New System.Windows.Forms.Button()
        Me.panBase = New System.Windows.Forms.Panel()
        Me.btnPanSP = New System.Windows.Forms.Button()
        Me.gblettera = New System.Windows.Forms.GroupBox()
        Me.corpo1 = New System.Windows.Forms.RichTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.corpo2 = New System.Windows.Forms.RichTextBox()
        Me.corpo3 = New System.Windows.Forms.RichTextBox()
        Me.btnRpristina = New System.Windows.Forms.Button()
        Me.btnAntPDF = New System.Windows.Forms.Button()
        Me.btnSalvaPdf = New System.Windows.Forms.Button()
        Me.btmAnnPdf = New System.Windows.Forms.Button()
        Me.btnLogo = New System.Windows.Forms.Button()
        Me.gbLogo = New System.Windows.Forms.GroupBox()
        Me.btnConfLogo = New System.Windows.Forms.Button()
        Me.btnAnnLogo = New System.Windows.Forms.Button()
        Me.pictLogo = New System.Windows.Forms.PictureBox()
        Me.pict1 = New System.Windows.Forms.PictureBox()
        Me.btnSoglia = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.btnStorico = New System.Windows.Forms.Button()
        Me.btnDett = New System.Windows.Forms.Button()
        Me.ncol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleiscritti_cod_ana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datanx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELECODF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenpatente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescadenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecqcm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecqcp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.etax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletopo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleindi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenciv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecaprX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecittax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprovx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleubi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledataelab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.spnflusso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.spnspedizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.spdata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemessagi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fluno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fluNominativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fluIndirizzo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fluIdspedizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stnflusso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stnlotto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stdatainvio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stnpatente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stscadenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgFlusso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgStorico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base.SuspendLayout()
        Me.fraiscr.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.GroupArchivio.SuspendLayout()
        Me.PanArchivio.SuspendLayout()
        Me.panDettaglio.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.gbDettaglio.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.gbStorico.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.gbSpedizioni.SuspendLayout()
        Me.panBase.SuspendLayout()
        Me.gblettera.SuspendLayout()
        Me.gbLogo.SuspendLayout()
        Me.SuspendLayout()
        '
        'sexTXT
        '
        Me.sexTXT.Location = New System.Drawing.Point(1100, 20)
        Me.sexTXT.Name = "sexTXT"
        Me.sexTXT.Size = New System.Drawing.Size(40, 22)
        Me.sexTXT.TabIndex = 0
        Me.sexTXT.Visible = False
        '
        'provnTXT
        '
        Me.provnTXT.Location = New System.Drawing.Point(1150, 20)
        Me.provnTXT.Name = "provnTXT"
        Me.provnTXT.Size = New System.Drawing.Size(40, 22)
        Me.provnTXT.TabIndex = 1
        Me.provnTXT.Visible = False
        '
        'txtanno
        '
        Me.txtanno.Location = New System.Drawing.Point(450, 20)
        Me.txtanno.Name = "txtanno"
        Me.txtanno.Size = New System.Drawing.Size(60, 22)
        Me.txtanno.TabIndex = 47
        Me.txtanno.Text = ""
        Me.txtanno.Visible = False
        '
        'base
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1280, 760)
        Me.base.TabIndex = 0
        Me.base.Text = ""
        Me.base.Controls.Add(Me.fraiscr)
        Me.base.Controls.Add(Me.codautos)
        Me.base.Controls.Add(Me.BtnAvvia)
        Me.base.Controls.Add(Me.Label2)
        Me.base.Controls.Add(Me.btnexit)
        Me.base.Controls.Add(Me.GroupArchivio)
        Me.base.Controls.Add(Me.GroupBox1)
        Me.base.Controls.Add(Me.btnPanSP)
        '
        'fraiscr
        '
        Me.fraiscr.Location = New System.Drawing.Point(10, 45)
        Me.fraiscr.Name = "fraiscr"
        Me.fraiscr.Size = New System.Drawing.Size(1260, 700)
        Me.fraiscr.TabIndex = 0
        Me.fraiscr.Text = " Situazione Archivi Patenti "
        Me.fraiscr.Controls.Add(Me.txtanno)
        Me.fraiscr.Controls.Add(Me.Panel1)
        Me.fraiscr.Controls.Add(Me.lPatentiFiltrate)
        Me.fraiscr.Controls.Add(Me.cmbMesi)
        Me.fraiscr.Controls.Add(Me.btnFiltra)
        Me.fraiscr.Controls.Add(Me.nessunaseduta)
        Me.fraiscr.Controls.Add(Me.cmbAnno)
        Me.fraiscr.Controls.Add(Me.panBase)
        Me.fraiscr.Controls.Add(Me.gbSpedizioni)
        Me.fraiscr.Controls.Add(Me.Label1)
        Me.fraiscr.Controls.Add(Me.codicifiscali)
        Me.fraiscr.Controls.Add(Me.Label3)
        Me.fraiscr.Controls.Add(Me.Label4)
        Me.fraiscr.Controls.Add(Me.cmbTipodoc)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(10, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1240, 590)
        Me.Panel1.TabIndex = 0
        Me.Panel1.Text = ""
        Me.Panel1.Controls.Add(Me.eleIscritti)
        '
        'codautos
        '
        Me.codautos.Location = New System.Drawing.Point(110, 10)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(120, 24)
        Me.codautos.TabIndex = 2
        Me.codautos.Text = ""
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'BtnAvvia
        '
        Me.BtnAvvia.Location = New System.Drawing.Point(240, 6)
        Me.BtnAvvia.Name = "BtnAvvia"
        Me.BtnAvvia.Size = New System.Drawing.Size(200, 32)
        Me.BtnAvvia.TabIndex = 3
        Me.BtnAvvia.Text = "Aggiorna da Portale"
        Me.BtnAvvia.UseVisualStyleBackColor = True
        '
        'lPatentiFiltrate
        '
        Me.lPatentiFiltrate.Location = New System.Drawing.Point(840, 22)
        Me.lPatentiFiltrate.Name = "lPatentiFiltrate"
        Me.lPatentiFiltrate.Size = New System.Drawing.Size(250, 20)
        Me.lPatentiFiltrate.TabIndex = 8
        Me.lPatentiFiltrate.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Autoscuola"
        '
        'cmbMesi
        '
        Me.cmbMesi.Location = New System.Drawing.Point(580, 20)
        Me.cmbMesi.Name = "cmbMesi"
        Me.cmbMesi.Size = New System.Drawing.Size(130, 24)
        Me.cmbMesi.TabIndex = 10
        Me.cmbMesi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesi.Items.AddRange(New Object() {"TUTTO L'ANNO", "GENNAIO", "FEBBRAIO", "MARZO", "APRILE", "MAGGIO", "GIUGNO", "LUGLIO", "AGOSTO", "SETTEMBRE", "OTTOBRE", "NOVEMBRE", "DICEMBRE"})
        '
        'btnFiltra
        '
        Me.btnFiltra.Location = New System.Drawing.Point(720, 16)
        Me.btnFiltra.Name = "btnFiltra"
        Me.btnFiltra.Size = New System.Drawing.Size(110, 30)
        Me.btnFiltra.TabIndex = 11
        Me.btnFiltra.Text = "Filtra"
        Me.btnFiltra.UseVisualStyleBackColor = True
        '
        'btnexit
        '
        Me.btnexit.Location = New System.Drawing.Point(1150, 6)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(120, 32)
        Me.btnexit.TabIndex = 12
        Me.btnexit.Text = "Esci"
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'AnaRes
        '
        Me.AnaRes.Location = New System.Drawing.Point(5, 5)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1226, 470)
        Me.AnaRes.TabIndex = 28
        Me.AnaRes.Text = "Dati anagrafici"
        Me.AnaRes.Controls.Add(Me.sexTXT)
        Me.AnaRes.Controls.Add(Me.provnTXT)
        Me.AnaRes.Controls.Add(Me.PanAbilit)
        Me.AnaRes.Controls.Add(Me.emiss)
        Me.AnaRes.Controls.Add(Me.scad)
        Me.AnaRes.Controls.Add(Me.npatposs)
        Me.AnaRes.Controls.Add(Me.tipocqc)
        Me.AnaRes.Controls.Add(Me.scadm)
        Me.AnaRes.Controls.Add(Me.scadP)
        Me.AnaRes.Controls.Add(Me.cog)
        Me.AnaRes.Controls.Add(Me.SESSO)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.NCIVR)
        Me.AnaRes.Controls.Add(Me.Indr)
        Me.AnaRes.Controls.Add(Me.Topr)
        Me.AnaRes.Controls.Add(Me.Capr)
        Me.AnaRes.Controls.Add(Me.Locr)
        Me.AnaRes.Controls.Add(Me.Codf)
        Me.AnaRes.Controls.Add(Me.Loce)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Nom)
        Me.AnaRes.Controls.Add(Me.PROVR)
        Me.AnaRes.Controls.Add(Me.STAEST)
        Me.AnaRes.Controls.Add(Me.PROVN)
        '
        'GroupArchivio
        '
        Me.GroupArchivio.Location = New System.Drawing.Point(700, 2)
        Me.GroupArchivio.Name = "GroupArchivio"
        Me.GroupArchivio.Size = New System.Drawing.Size(440, 40)
        Me.GroupArchivio.TabIndex = 14
        Me.GroupArchivio.Text = ""
        Me.GroupArchivio.Controls.Add(Me.PanArchivio)
        Me.GroupArchivio.Visible = False
        '
        'PanArchivio
        '
        Me.PanArchivio.Location = New System.Drawing.Point(2, 10)
        Me.PanArchivio.Name = "PanArchivio"
        Me.PanArchivio.Size = New System.Drawing.Size(430, 28)
        Me.PanArchivio.TabIndex = 15
        '
        'panDettaglio
        '
        Me.panDettaglio.Location = New System.Drawing.Point(20, 20)
        Me.panDettaglio.Name = "panDettaglio"
        Me.panDettaglio.Size = New System.Drawing.Size(1240, 720)
        Me.panDettaglio.TabIndex = 16
        Me.panDettaglio.Controls.Add(Me.AnaRes)
        Me.panDettaglio.Controls.Add(Me.Button1)
        Me.panDettaglio.Controls.Add(Me.GroupBox2)
        Me.panDettaglio.Controls.Add(Me.btmconf)
        Me.panDettaglio.Controls.Add(Me.btmdel)
        Me.panDettaglio.Controls.Add(Me.btnStorico)
        Me.panDettaglio.Controls.Add(Me.btnDett)
        Me.panDettaglio.Visible = False
        Me.panDettaglio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'PanAbilit
        '
        Me.PanAbilit.Location = New System.Drawing.Point(481, 12)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(665, 408)
        Me.PanAbilit.TabIndex = 83
        Me.PanAbilit.Text = ""
        Me.PanAbilit.Controls.Add(Me.dataAM)
        Me.PanAbilit.Controls.Add(Me.dataDE)
        Me.PanAbilit.Controls.Add(Me.CBpDE)
        Me.PanAbilit.Controls.Add(Me.dataD1E)
        Me.PanAbilit.Controls.Add(Me.CBpD1E)
        Me.PanAbilit.Controls.Add(Me.dataCE)
        Me.PanAbilit.Controls.Add(Me.CBpCE)
        Me.PanAbilit.Controls.Add(Me.CBpBE)
        Me.PanAbilit.Controls.Add(Me.CBpD)
        Me.PanAbilit.Controls.Add(Me.CBpC1E)
        Me.PanAbilit.Controls.Add(Me.dataC1E)
        Me.PanAbilit.Controls.Add(Me.dataBE)
        Me.PanAbilit.Controls.Add(Me.CBpD1)
        Me.PanAbilit.Controls.Add(Me.dataD)
        Me.PanAbilit.Controls.Add(Me.CBpC)
        Me.PanAbilit.Controls.Add(Me.dataD1)
        Me.PanAbilit.Controls.Add(Me.dataC)
        Me.PanAbilit.Controls.Add(Me.dataC1)
        Me.PanAbilit.Controls.Add(Me.CBpC1)
        Me.PanAbilit.Controls.Add(Me.CBpA)
        Me.PanAbilit.Controls.Add(Me.dataB)
        Me.PanAbilit.Controls.Add(Me.CBpB)
        Me.PanAbilit.Controls.Add(Me.dataB1)
        Me.PanAbilit.Controls.Add(Me.CBpA2)
        Me.PanAbilit.Controls.Add(Me.CBpB1)
        Me.PanAbilit.Controls.Add(Me.dataA)
        Me.PanAbilit.Controls.Add(Me.dataA2)
        Me.PanAbilit.Controls.Add(Me.dataA1)
        Me.PanAbilit.Controls.Add(Me.CBpA1)
        Me.PanAbilit.Controls.Add(Me.CBpAM)
        '
        'dataAM
        '
        Me.dataAM.Location = New System.Drawing.Point(6, 9)
        Me.dataAM.Name = "dataAM"
        Me.dataAM.Size = New System.Drawing.Size(92, 21)
        Me.dataAM.TabIndex = 1
        Me.dataAM.Text = ""
        '
        'dataDE
        '
        Me.dataDE.Location = New System.Drawing.Point(6, 345)
        Me.dataDE.Name = "dataDE"
        Me.dataDE.Size = New System.Drawing.Size(92, 21)
        Me.dataDE.TabIndex = 99
        Me.dataDE.Text = ""
        '
        'CBpDE
        '
        Me.CBpDE.Location = New System.Drawing.Point(23, 349)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(548, 20)
        Me.CBpDE.TabIndex = 98
        Me.CBpDE.Text = "Patente DE"
        Me.CBpDE.AutoCheck = False
        '
        'dataD1E
        '
        Me.dataD1E.Location = New System.Drawing.Point(6, 321)
        Me.dataD1E.Name = "dataD1E"
        Me.dataD1E.Size = New System.Drawing.Size(92, 21)
        Me.dataD1E.TabIndex = 92
        Me.dataD1E.Text = ""
        '
        'CBpD1E
        '
        Me.CBpD1E.Location = New System.Drawing.Point(23, 325)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(548, 20)
        Me.CBpD1E.TabIndex = 91
        Me.CBpD1E.Text = "Patente D1E"
        Me.CBpD1E.AutoCheck = False
        '
        'dataCE
        '
        Me.dataCE.Location = New System.Drawing.Point(6, 297)
        Me.dataCE.Name = "dataCE"
        Me.dataCE.Size = New System.Drawing.Size(92, 21)
        Me.dataCE.TabIndex = 85
        Me.dataCE.Text = ""
        '
        'CBpCE
        '
        Me.CBpCE.Location = New System.Drawing.Point(23, 301)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(548, 20)
        Me.CBpCE.TabIndex = 84
        Me.CBpCE.Text = "Patente CE"
        Me.CBpCE.AutoCheck = False
        '
        'CBpBE
        '
        Me.CBpBE.Location = New System.Drawing.Point(23, 253)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(548, 20)
        Me.CBpBE.TabIndex = 70
        Me.CBpBE.Text = "Patente BE"
        Me.CBpBE.AutoCheck = False
        '
        'CBpD
        '
        Me.CBpD.Location = New System.Drawing.Point(23, 229)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(548, 20)
        Me.CBpD.TabIndex = 63
        Me.CBpD.Text = "Patente D"
        Me.CBpD.AutoCheck = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Location = New System.Drawing.Point(23, 277)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(548, 20)
        Me.CBpC1E.TabIndex = 77
        Me.CBpC1E.Text = "Patente C1E"
        Me.CBpC1E.AutoCheck = False
        '
        'dataC1E
        '
        Me.dataC1E.Location = New System.Drawing.Point(6, 273)
        Me.dataC1E.Name = "dataC1E"
        Me.dataC1E.Size = New System.Drawing.Size(92, 21)
        Me.dataC1E.TabIndex = 78
        Me.dataC1E.Text = ""
        '
        'dataBE
        '
        Me.dataBE.Location = New System.Drawing.Point(6, 249)
        Me.dataBE.Name = "dataBE"
        Me.dataBE.Size = New System.Drawing.Size(92, 21)
        Me.dataBE.TabIndex = 71
        Me.dataBE.Text = ""
        '
        'CBpD1
        '
        Me.CBpD1.Location = New System.Drawing.Point(23, 205)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(548, 20)
        Me.CBpD1.TabIndex = 56
        Me.CBpD1.Text = "Patente D1"
        Me.CBpD1.AutoCheck = False
        '
        'dataD
        '
        Me.dataD.Location = New System.Drawing.Point(6, 225)
        Me.dataD.Name = "dataD"
        Me.dataD.Size = New System.Drawing.Size(92, 21)
        Me.dataD.TabIndex = 64
        Me.dataD.Text = ""
        '
        'CBpC
        '
        Me.CBpC.Location = New System.Drawing.Point(23, 181)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(548, 20)
        Me.CBpC.TabIndex = 49
        Me.CBpC.Text = "Patente C"
        Me.CBpC.AutoCheck = False
        '
        'dataD1
        '
        Me.dataD1.Location = New System.Drawing.Point(6, 201)
        Me.dataD1.Name = "dataD1"
        Me.dataD1.Size = New System.Drawing.Size(92, 21)
        Me.dataD1.TabIndex = 57
        Me.dataD1.Text = ""
        '
        'dataC
        '
        Me.dataC.Location = New System.Drawing.Point(6, 177)
        Me.dataC.Name = "dataC"
        Me.dataC.Size = New System.Drawing.Size(92, 21)
        Me.dataC.TabIndex = 50
        Me.dataC.Text = ""
        '
        'dataC1
        '
        Me.dataC1.Location = New System.Drawing.Point(6, 153)
        Me.dataC1.Name = "dataC1"
        Me.dataC1.Size = New System.Drawing.Size(92, 21)
        Me.dataC1.TabIndex = 43
        Me.dataC1.Text = ""
        '
        'CBpC1
        '
        Me.CBpC1.Location = New System.Drawing.Point(23, 157)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(548, 20)
        Me.CBpC1.TabIndex = 42
        Me.CBpC1.Text = "Patente C1"
        Me.CBpC1.AutoCheck = False
        '
        'CBpA
        '
        Me.CBpA.Location = New System.Drawing.Point(23, 85)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(548, 20)
        Me.CBpA.TabIndex = 21
        Me.CBpA.Text = "Patente A"
        Me.CBpA.AutoCheck = False
        '
        'dataB
        '
        Me.dataB.Location = New System.Drawing.Point(6, 129)
        Me.dataB.Name = "dataB"
        Me.dataB.Size = New System.Drawing.Size(92, 21)
        Me.dataB.TabIndex = 36
        Me.dataB.Text = ""
        '
        'CBpB
        '
        Me.CBpB.Location = New System.Drawing.Point(23, 133)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(548, 20)
        Me.CBpB.TabIndex = 35
        Me.CBpB.Text = "Patente B"
        Me.CBpB.AutoCheck = False
        '
        'dataB1
        '
        Me.dataB1.Location = New System.Drawing.Point(6, 105)
        Me.dataB1.Name = "dataB1"
        Me.dataB1.Size = New System.Drawing.Size(92, 21)
        Me.dataB1.TabIndex = 29
        Me.dataB1.Text = ""
        '
        'CBpA2
        '
        Me.CBpA2.Location = New System.Drawing.Point(23, 61)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(548, 20)
        Me.CBpA2.TabIndex = 14
        Me.CBpA2.Text = "Patente A2"
        Me.CBpA2.AutoCheck = False
        '
        'CBpB1
        '
        Me.CBpB1.Location = New System.Drawing.Point(23, 109)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(548, 20)
        Me.CBpB1.TabIndex = 28
        Me.CBpB1.Text = "Patente B1"
        Me.CBpB1.AutoCheck = False
        '
        'dataA
        '
        Me.dataA.Location = New System.Drawing.Point(6, 81)
        Me.dataA.Name = "dataA"
        Me.dataA.Size = New System.Drawing.Size(92, 21)
        Me.dataA.TabIndex = 22
        Me.dataA.Text = ""
        '
        'dataA2
        '
        Me.dataA2.Location = New System.Drawing.Point(6, 57)
        Me.dataA2.Name = "dataA2"
        Me.dataA2.Size = New System.Drawing.Size(92, 21)
        Me.dataA2.TabIndex = 15
        Me.dataA2.Text = ""
        '
        'dataA1
        '
        Me.dataA1.Location = New System.Drawing.Point(6, 33)
        Me.dataA1.Name = "dataA1"
        Me.dataA1.Size = New System.Drawing.Size(92, 21)
        Me.dataA1.TabIndex = 8
        Me.dataA1.Text = ""
        '
        'CBpA1
        '
        Me.CBpA1.Location = New System.Drawing.Point(23, 37)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(548, 20)
        Me.CBpA1.TabIndex = 7
        Me.CBpA1.Text = "Patente A1"
        Me.CBpA1.AutoCheck = False
        '
        'CBpAM
        '
        Me.CBpAM.Location = New System.Drawing.Point(23, 13)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(548, 20)
        Me.CBpAM.TabIndex = 1
        Me.CBpAM.Text = "Patente AM"
        Me.CBpAM.AutoCheck = False
        '
        'nessunaseduta
        '
        Me.nessunaseduta.Location = New System.Drawing.Point(400, 300)
        Me.nessunaseduta.Name = "nessunaseduta"
        Me.nessunaseduta.Size = New System.Drawing.Size(400, 30)
        Me.nessunaseduta.TabIndex = 48
        Me.nessunaseduta.Text = "Nessun dato presente"
        Me.nessunaseduta.Visible = False
        '
        'cmbAnno
        '
        Me.cmbAnno.Location = New System.Drawing.Point(350, 20)
        Me.cmbAnno.Name = "cmbAnno"
        Me.cmbAnno.Size = New System.Drawing.Size(90, 24)
        Me.cmbAnno.TabIndex = 0
        Me.cmbAnno.Text = ""
        Me.cmbAnno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'finestraanteprima
        '
        '
        'finestrastampa
        '
        '
        'documentodastampare
        '
        '
        'btnAnteprimaNO
        '
        Me.btnAnteprimaNO.Location = New System.Drawing.Point(300, 5)
        Me.btnAnteprimaNO.Name = "btnAnteprimaNO"
        Me.btnAnteprimaNO.Size = New System.Drawing.Size(170, 34)
        Me.btnAnteprimaNO.TabIndex = 50
        Me.btnAnteprimaNO.Text = "Anteprima"
        Me.btnAnteprimaNO.UseVisualStyleBackColor = True
        '
        'btnstampaNO
        '
        Me.btnstampaNO.Location = New System.Drawing.Point(480, 5)
        Me.btnstampaNO.Name = "btnstampaNO"
        Me.btnstampaNO.Size = New System.Drawing.Size(170, 34)
        Me.btnstampaNO.TabIndex = 51
        Me.btnstampaNO.Text = "Stampa"
        Me.btnstampaNO.UseVisualStyleBackColor = True
        '
        'documentodastampare2
        '
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Tipo"
        '
        'codicifiscali
        '
        Me.codicifiscali.Location = New System.Drawing.Point(1100, 655)
        Me.codicifiscali.Name = "codicifiscali"
        Me.codicifiscali.Size = New System.Drawing.Size(100, 30)
        Me.codicifiscali.TabIndex = 14
        Me.codicifiscali.Text = ""
        Me.codicifiscali.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(300, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Anno"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(660, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(40, 40)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.Text = ""
        Me.GroupBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(520, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Mese"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(920, 490)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 36)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Chiudi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(5, 480)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 100)
        Me.GroupBox2.TabIndex = 58
        Me.GroupBox2.Text = "Recapiti"
        Me.GroupBox2.Controls.Add(Me.INDIEMAIL)
        Me.GroupBox2.Controls.Add(Me.Ntel1)
        Me.GroupBox2.Controls.Add(Me.Dtel1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label9)
        '
        'INDIEMAIL
        '
        Me.INDIEMAIL.Location = New System.Drawing.Point(95, 58)
        Me.INDIEMAIL.Name = "INDIEMAIL"
        Me.INDIEMAIL.Size = New System.Drawing.Size(310, 22)
        Me.INDIEMAIL.TabIndex = 59
        '
        'Ntel1
        '
        Me.Ntel1.Location = New System.Drawing.Point(95, 23)
        Me.Ntel1.Name = "Ntel1"
        Me.Ntel1.Size = New System.Drawing.Size(150, 22)
        Me.Ntel1.TabIndex = 60
        '
        'Dtel1
        '
        Me.Dtel1.Location = New System.Drawing.Point(255, 23)
        Me.Dtel1.Name = "Dtel1"
        Me.Dtel1.Size = New System.Drawing.Size(150, 22)
        Me.Dtel1.TabIndex = 61
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(150, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 34)
        Me.Button4.TabIndex = 62
        Me.Button4.Text = "Stampa etichette"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 20)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "Telefono"
        '
        'attesa
        '
        Me.attesa.Location = New System.Drawing.Point(440, 320)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(400, 100)
        Me.attesa.TabIndex = 64
        Me.attesa.Text = ""
        Me.attesa.Controls.Add(Me.labAttesa)
        Me.attesa.Visible = False
        '
        'labAttesa
        '
        Me.labAttesa.Location = New System.Drawing.Point(20, 40)
        Me.labAttesa.Name = "labAttesa"
        Me.labAttesa.Size = New System.Drawing.Size(360, 20)
        Me.labAttesa.TabIndex = 65
        Me.labAttesa.Text = "Attendere ..."
        '
        'gbDettaglio
        '
        Me.gbDettaglio.Location = New System.Drawing.Point(150, 100)
        Me.gbDettaglio.Name = "gbDettaglio"
        Me.gbDettaglio.Size = New System.Drawing.Size(980, 560)
        Me.gbDettaglio.TabIndex = 66
        Me.gbDettaglio.Text = "Dettaglio flusso"
        Me.gbDettaglio.Controls.Add(Me.Button2)
        Me.gbDettaglio.Controls.Add(Me.Panel3)
        Me.gbDettaglio.Controls.Add(Me.dgFlusso)
        Me.gbDettaglio.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(840, 515)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 36)
        Me.Button2.TabIndex = 67
        Me.Button2.Text = "Chiudi"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(10, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(960, 80)
        Me.Panel3.TabIndex = 68
        Me.Panel3.Controls.Add(Me.labstatoflusso)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.labdataflusso)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.labnflusso)
        Me.Panel3.Controls.Add(Me.Label30)
        '
        'dgFlusso
        '
        Me.dgFlusso.Location = New System.Drawing.Point(10, 105)
        Me.dgFlusso.Name = "dgFlusso"
        Me.dgFlusso.Size = New System.Drawing.Size(960, 400)
        Me.dgFlusso.TabIndex = 69
        Me.dgFlusso.AllowUserToAddRows = False
        Me.dgFlusso.AllowUserToDeleteRows = False
        Me.dgFlusso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFlusso.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.fluno, Me.fluNominativo, Me.fluIndirizzo, Me.fluIdspedizione})
        Me.dgFlusso.ReadOnly = True
        '
        'labstatoflusso
        '
        Me.labstatoflusso.Location = New System.Drawing.Point(570, 10)
        Me.labstatoflusso.Name = "labstatoflusso"
        Me.labstatoflusso.Size = New System.Drawing.Size(300, 20)
        Me.labstatoflusso.TabIndex = 70
        Me.labstatoflusso.Text = ""
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(490, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 20)
        Me.Label34.TabIndex = 71
        Me.Label34.Text = "Stato"
        '
        'labdataflusso
        '
        Me.labdataflusso.Location = New System.Drawing.Point(330, 10)
        Me.labdataflusso.Name = "labdataflusso"
        Me.labdataflusso.Size = New System.Drawing.Size(150, 20)
        Me.labdataflusso.TabIndex = 72
        Me.labdataflusso.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(250, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 20)
        Me.Label32.TabIndex = 73
        Me.Label32.Text = "Data"
        '
        'labnflusso
        '
        Me.labnflusso.Location = New System.Drawing.Point(90, 10)
        Me.labnflusso.Name = "labnflusso"
        Me.labnflusso.Size = New System.Drawing.Size(150, 20)
        Me.labnflusso.TabIndex = 74
        Me.labnflusso.Text = ""
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 20)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "Flusso"
        '
        'listCap
        '
        Me.listCap.Location = New System.Drawing.Point(620, 10)
        Me.listCap.Name = "listCap"
        Me.listCap.Size = New System.Drawing.Size(150, 300)
        Me.listCap.TabIndex = 76
        Me.listCap.Visible = False
        '
        'btnStato
        '
        Me.btnStato.Location = New System.Drawing.Point(610, 12)
        Me.btnStato.Name = "btnStato"
        Me.btnStato.Size = New System.Drawing.Size(140, 36)
        Me.btnStato.TabIndex = 77
        Me.btnStato.Text = "Stato flussi"
        Me.btnStato.UseVisualStyleBackColor = True
        '
        'gbStorico
        '
        Me.gbStorico.Location = New System.Drawing.Point(150, 100)
        Me.gbStorico.Name = "gbStorico"
        Me.gbStorico.Size = New System.Drawing.Size(980, 560)
        Me.gbStorico.TabIndex = 78
        Me.gbStorico.Text = "Storico"
        Me.gbStorico.Controls.Add(Me.Button5)
        Me.gbStorico.Controls.Add(Me.Panel4)
        Me.gbStorico.Controls.Add(Me.dgStorico)
        Me.gbStorico.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(840, 515)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 36)
        Me.Button5.TabIndex = 79
        Me.Button5.Text = "Chiudi"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(10, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(960, 50)
        Me.Panel4.TabIndex = 80
        Me.Panel4.Controls.Add(Me.stNominativo)
        '
        'dgStorico
        '
        Me.dgStorico.Location = New System.Drawing.Point(10, 75)
        Me.dgStorico.Name = "dgStorico"
        Me.dgStorico.Size = New System.Drawing.Size(960, 430)
        Me.dgStorico.TabIndex = 81
        Me.dgStorico.AllowUserToAddRows = False
        Me.dgStorico.AllowUserToDeleteRows = False
        Me.dgStorico.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgStorico.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.stNum, Me.stnflusso, Me.stnlotto, Me.stdatainvio, Me.stnpatente, Me.stscadenza})
        Me.dgStorico.ReadOnly = True
        '
        'stNominativo
        '
        Me.stNominativo.Location = New System.Drawing.Point(10, 15)
        Me.stNominativo.Name = "stNominativo"
        Me.stNominativo.Size = New System.Drawing.Size(600, 20)
        Me.stNominativo.TabIndex = 82
        Me.stNominativo.Text = ""
        '
        'btnCrediti
        '
        Me.btnCrediti.Location = New System.Drawing.Point(760, 12)
        Me.btnCrediti.Name = "btnCrediti"
        Me.btnCrediti.Size = New System.Drawing.Size(140, 36)
        Me.btnCrediti.TabIndex = 83
        Me.btnCrediti.Text = "Crediti"
        Me.btnCrediti.UseVisualStyleBackColor = True
        '
        'corpoCQC
        '
        Me.corpoCQC.Location = New System.Drawing.Point(10, 130)
        Me.corpoCQC.Name = "corpoCQC"
        Me.corpoCQC.Size = New System.Drawing.Size(1090, 380)
        Me.corpoCQC.TabIndex = 84
        Me.corpoCQC.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(0, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 34)
        Me.Button3.TabIndex = 85
        Me.Button3.Text = "Anteprima etichette"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'corpo18
        '
        Me.corpo18.Location = New System.Drawing.Point(10, 130)
        Me.corpo18.Name = "corpo18"
        Me.corpo18.Size = New System.Drawing.Size(1090, 380)
        Me.corpo18.TabIndex = 86
        Me.corpo18.Visible = False
        '
        'corpo16
        '
        Me.corpo16.Location = New System.Drawing.Point(10, 130)
        Me.corpo16.Name = "corpo16"
        Me.corpo16.Size = New System.Drawing.Size(1090, 380)
        Me.corpo16.TabIndex = 87
        Me.corpo16.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 20)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "E-mail"
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(620, 490)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(140, 36)
        Me.btmconf.TabIndex = 89
        Me.btmconf.Text = "Conferma"
        Me.btmconf.UseVisualStyleBackColor = True
        '
        'eleIscritti
        '
        Me.eleIscritti.Location = New System.Drawing.Point(0, 0)
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.Size = New System.Drawing.Size(1240, 590)
        Me.eleIscritti.TabIndex = 3
        Me.eleIscritti.Text = ""
        Me.eleIscritti.AllowUserToAddRows = False
        Me.eleIscritti.AllowUserToDeleteRows = False
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ncol, Me.codcand, Me.eleiscritti_cod_ana, Me.eleCognome, Me.eleNome, Me.datanx, Me.ELECODF, Me.elenpatente, Me.elescadenza, Me.elecqcm, Me.elecqcp, Me.etax, Me.eletopo, Me.eleindi, Me.elenciv, Me.elecaprX, Me.elecittax, Me.eleprovx, Me.eletel, Me.eleubi, Me.eledataelab, Me.spnflusso, Me.spnspedizione, Me.spdata, Me.elemessagi})
        Me.eleIscritti.AutoGenerateColumns = False
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.ReadOnly = True
        Me.eleIscritti.RowHeadersWidth = 25
        '
        'emiss
        '
        Me.emiss.Location = New System.Drawing.Point(208, 315)
        Me.emiss.Name = "emiss"
        Me.emiss.Size = New System.Drawing.Size(105, 30)
        Me.emiss.TabIndex = 1
        Me.emiss.Text = ""
        '
        'scad
        '
        Me.scad.Location = New System.Drawing.Point(667, 315)
        Me.scad.Name = "scad"
        Me.scad.Size = New System.Drawing.Size(99, 30)
        Me.scad.TabIndex = 3
        Me.scad.Text = ""
        '
        'npatposs
        '
        Me.npatposs.Location = New System.Drawing.Point(13, 315)
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(170, 25)
        Me.npatposs.TabIndex = 0
        Me.npatposs.Text = ""
        '
        'tipocqc
        '
        Me.tipocqc.Location = New System.Drawing.Point(413, 359)
        Me.tipocqc.Name = "tipocqc"
        Me.tipocqc.Size = New System.Drawing.Size(75, 25)
        Me.tipocqc.TabIndex = 89
        Me.tipocqc.Text = ""
        '
        'scadm
        '
        Me.scadm.Location = New System.Drawing.Point(517, 357)
        Me.scadm.Name = "scadm"
        Me.scadm.Size = New System.Drawing.Size(99, 30)
        Me.scadm.TabIndex = 90
        Me.scadm.Text = ""
        '
        'scadP
        '
        Me.scadP.Location = New System.Drawing.Point(631, 357)
        Me.scadP.Name = "scadP"
        Me.scadP.Size = New System.Drawing.Size(99, 30)
        Me.scadP.TabIndex = 91
        Me.scadP.Text = ""
        '
        'cog
        '
        Me.cog.Location = New System.Drawing.Point(14, 55)
        Me.cog.Name = "cog"
        Me.cog.Size = New System.Drawing.Size(248, 25)
        Me.cog.TabIndex = 0
        Me.cog.Text = ""
        '
        'SESSO
        '
        Me.SESSO.Location = New System.Drawing.Point(530, 54)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(36, 25)
        Me.SESSO.TabIndex = 84
        Me.SESSO.Text = ""
        Me.SESSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SESSO.Items.AddRange(New Object() {"", "M", "F"})
        '
        'datn
        '
        Me.datn.Location = New System.Drawing.Point(575, 54)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(105, 27)
        Me.datn.TabIndex = 4
        Me.datn.Text = ""
        '
        'NCIVR
        '
        Me.NCIVR.Location = New System.Drawing.Point(614, 241)
        Me.NCIVR.Name = "NCIVR"
        Me.NCIVR.Size = New System.Drawing.Size(76, 25)
        Me.NCIVR.TabIndex = 18
        Me.NCIVR.Text = ""
        '
        'Indr
        '
        Me.Indr.Location = New System.Drawing.Point(126, 241)
        Me.Indr.Name = "Indr"
        Me.Indr.Size = New System.Drawing.Size(464, 25)
        Me.Indr.TabIndex = 17
        Me.Indr.Text = ""
        '
        'Topr
        '
        Me.Topr.Location = New System.Drawing.Point(14, 241)
        Me.Topr.Name = "Topr"
        Me.Topr.Size = New System.Drawing.Size(85, 25)
        Me.Topr.TabIndex = 16
        Me.Topr.Text = ""
        '
        'Capr
        '
        Me.Capr.Location = New System.Drawing.Point(651, 179)
        Me.Capr.Name = "Capr"
        Me.Capr.Size = New System.Drawing.Size(71, 25)
        Me.Capr.TabIndex = 15
        Me.Capr.Text = ""
        '
        'Locr
        '
        Me.Locr.Location = New System.Drawing.Point(365, 179)
        Me.Locr.Name = "Locr"
        Me.Locr.Size = New System.Drawing.Size(218, 25)
        Me.Locr.TabIndex = 13
        Me.Locr.Text = ""
        '
        'Codf
        '
        Me.Codf.Location = New System.Drawing.Point(14, 179)
        Me.Codf.Name = "Codf"
        Me.Codf.Size = New System.Drawing.Size(193, 25)
        Me.Codf.TabIndex = 10
        Me.Codf.Text = ""
        '
        'Loce
        '
        Me.Loce.Location = New System.Drawing.Point(565, 117)
        Me.Loce.Name = "Loce"
        Me.Loce.Size = New System.Drawing.Size(165, 25)
        Me.Loce.TabIndex = 8
        Me.Loce.Text = ""
        '
        'SiglaEst
        '
        Me.SiglaEst.Location = New System.Drawing.Point(741, 117)
        Me.SiglaEst.Name = "SiglaEst"
        Me.SiglaEst.Size = New System.Drawing.Size(64, 25)
        Me.SiglaEst.TabIndex = 9
        Me.SiglaEst.Text = ""
        '
        'Locn
        '
        Me.Locn.Location = New System.Drawing.Point(14, 117)
        Me.Locn.Name = "Locn"
        Me.Locn.Size = New System.Drawing.Size(173, 25)
        Me.Locn.TabIndex = 5
        Me.Locn.Text = ""
        '
        'Nom
        '
        Me.Nom.Location = New System.Drawing.Point(276, 55)
        Me.Nom.Name = "Nom"
        Me.Nom.Size = New System.Drawing.Size(248, 25)
        Me.Nom.TabIndex = 1
        Me.Nom.Text = ""
        '
        'PROVR
        '
        Me.PROVR.Location = New System.Drawing.Point(517, 199)
        Me.PROVR.Name = "PROVR"
        Me.PROVR.Size = New System.Drawing.Size(173, 25)
        Me.PROVR.TabIndex = 87
        Me.PROVR.Text = ""
        '
        'STAEST
        '
        Me.STAEST.Location = New System.Drawing.Point(351, 117)
        Me.STAEST.Name = "STAEST"
        Me.STAEST.Size = New System.Drawing.Size(173, 25)
        Me.STAEST.TabIndex = 88
        Me.STAEST.Text = ""
        '
        'PROVN
        '
        Me.PROVN.Location = New System.Drawing.Point(140, 147)
        Me.PROVN.Name = "PROVN"
        Me.PROVN.Size = New System.Drawing.Size(173, 25)
        Me.PROVN.TabIndex = 86
        Me.PROVN.Text = ""
        '
        'cmbTipodoc
        '
        Me.cmbTipodoc.Location = New System.Drawing.Point(90, 20)
        Me.cmbTipodoc.Name = "cmbTipodoc"
        Me.cmbTipodoc.Size = New System.Drawing.Size(200, 24)
        Me.cmbTipodoc.TabIndex = 46
        Me.cmbTipodoc.Text = ""
        Me.cmbTipodoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipodoc.Items.AddRange(New Object() {"PATENTE", "PATENTE C.Q.C.", "COMPIMENTO 16 ANNI", "COMPIMENTO 18 ANNI"})
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 320)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(500, 20)
        Me.Label26.TabIndex = 114
        Me.Label26.Text = "Generazione e invio delle lettere di promemoria"
        '
        'ToolTip1
        '
        '
        'btmdel
        '
        Me.btmdel.Location = New System.Drawing.Point(770, 490)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(140, 36)
        Me.btmdel.TabIndex = 115
        Me.btmdel.Text = "Elimina"
        Me.btmdel.UseVisualStyleBackColor = True
        '
        'gbSpedizioni
        '
        Me.gbSpedizioni.Location = New System.Drawing.Point(10, 646)
        Me.gbSpedizioni.Name = "gbSpedizioni"
        Me.gbSpedizioni.Size = New System.Drawing.Size(1240, 50)
        Me.gbSpedizioni.TabIndex = 116
        Me.gbSpedizioni.Text = "Servizio spedizione lettere"
        Me.gbSpedizioni.Controls.Add(Me.btnStato)
        Me.gbSpedizioni.Controls.Add(Me.btnCrediti)
        Me.gbSpedizioni.Controls.Add(Me.btnCreaLettera)
        Me.gbSpedizioni.Controls.Add(Me.BtnInvia)
        Me.gbSpedizioni.Controls.Add(Me.btnCloseSp)
        Me.gbSpedizioni.Controls.Add(Me.listCap)
        Me.gbSpedizioni.Controls.Add(Me.rtRequest)
        Me.gbSpedizioni.Controls.Add(Me.btnLogo)
        Me.gbSpedizioni.Controls.Add(Me.btnSoglia)
        Me.gbSpedizioni.Visible = False
        '
        'btnCreaLettera
        '
        Me.btnCreaLettera.Location = New System.Drawing.Point(10, 12)
        Me.btnCreaLettera.Name = "btnCreaLettera"
        Me.btnCreaLettera.Size = New System.Drawing.Size(140, 36)
        Me.btnCreaLettera.TabIndex = 117
        Me.btnCreaLettera.Text = "Lettera"
        Me.btnCreaLettera.UseVisualStyleBackColor = True
        '
        'BtnInvia
        '
        Me.BtnInvia.Location = New System.Drawing.Point(160, 12)
        Me.BtnInvia.Name = "BtnInvia"
        Me.BtnInvia.Size = New System.Drawing.Size(140, 36)
        Me.BtnInvia.TabIndex = 118
        Me.BtnInvia.Text = "Invia"
        Me.BtnInvia.UseVisualStyleBackColor = True
        '
        'rtRequest
        '
        Me.rtRequest.Location = New System.Drawing.Point(10, 10)
        Me.rtRequest.Name = "rtRequest"
        Me.rtRequest.Size = New System.Drawing.Size(600, 300)
        Me.rtRequest.TabIndex = 119
        Me.rtRequest.Visible = False
        '
        'btnCloseSp
        '
        Me.btnCloseSp.Location = New System.Drawing.Point(1010, 12)
        Me.btnCloseSp.Name = "btnCloseSp"
        Me.btnCloseSp.Size = New System.Drawing.Size(140, 36)
        Me.btnCloseSp.TabIndex = 120
        Me.btnCloseSp.Text = "Chiudi"
        Me.btnCloseSp.UseVisualStyleBackColor = True
        '
        'panBase
        '
        Me.panBase.Location = New System.Drawing.Point(10, 650)
        Me.panBase.Name = "panBase"
        Me.panBase.Size = New System.Drawing.Size(760, 44)
        Me.panBase.TabIndex = 121
        Me.panBase.Controls.Add(Me.Button3)
        Me.panBase.Controls.Add(Me.Button4)
        Me.panBase.Controls.Add(Me.btnAnteprimaNO)
        Me.panBase.Controls.Add(Me.btnstampaNO)
        '
        'btnPanSP
        '
        Me.btnPanSP.Location = New System.Drawing.Point(450, 6)
        Me.btnPanSP.Name = "btnPanSP"
        Me.btnPanSP.Size = New System.Drawing.Size(200, 32)
        Me.btnPanSP.TabIndex = 122
        Me.btnPanSP.Text = "Servizio lettere"
        Me.btnPanSP.UseVisualStyleBackColor = True
        '
        'gblettera
        '
        Me.gblettera.Location = New System.Drawing.Point(80, 60)
        Me.gblettera.Name = "gblettera"
        Me.gblettera.Size = New System.Drawing.Size(1120, 640)
        Me.gblettera.TabIndex = 123
        Me.gblettera.Text = "Modello lettera"
        Me.gblettera.Controls.Add(Me.corpoCQC)
        Me.gblettera.Controls.Add(Me.corpo18)
        Me.gblettera.Controls.Add(Me.corpo16)
        Me.gblettera.Controls.Add(Me.corpo1)
        Me.gblettera.Controls.Add(Me.Label28)
        Me.gblettera.Controls.Add(Me.corpo2)
        Me.gblettera.Controls.Add(Me.corpo3)
        Me.gblettera.Controls.Add(Me.btnRpristina)
        Me.gblettera.Controls.Add(Me.btnAntPDF)
        Me.gblettera.Controls.Add(Me.btnSalvaPdf)
        Me.gblettera.Controls.Add(Me.btmAnnPdf)
        Me.gblettera.Controls.Add(Me.delfoto)
        Me.gblettera.Controls.Add(Me.pict1)
        Me.gblettera.Visible = False
        '
        'corpo1
        '
        Me.corpo1.Location = New System.Drawing.Point(220, 20)
        Me.corpo1.Name = "corpo1"
        Me.corpo1.Size = New System.Drawing.Size(880, 100)
        Me.corpo1.TabIndex = 124
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 590)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.TabIndex = 125
        Me.Label28.Text = ""
        '
        'corpo2
        '
        Me.corpo2.Location = New System.Drawing.Point(10, 130)
        Me.corpo2.Name = "corpo2"
        Me.corpo2.Size = New System.Drawing.Size(1090, 380)
        Me.corpo2.TabIndex = 126
        '
        'corpo3
        '
        Me.corpo3.Location = New System.Drawing.Point(10, 515)
        Me.corpo3.Name = "corpo3"
        Me.corpo3.Size = New System.Drawing.Size(1090, 60)
        Me.corpo3.TabIndex = 127
        '
        'btnRpristina
        '
        Me.btnRpristina.Location = New System.Drawing.Point(560, 590)
        Me.btnRpristina.Name = "btnRpristina"
        Me.btnRpristina.Size = New System.Drawing.Size(130, 36)
        Me.btnRpristina.TabIndex = 128
        Me.btnRpristina.Text = "Ripristina"
        Me.btnRpristina.UseVisualStyleBackColor = True
        '
        'btnAntPDF
        '
        Me.btnAntPDF.Location = New System.Drawing.Point(700, 590)
        Me.btnAntPDF.Name = "btnAntPDF"
        Me.btnAntPDF.Size = New System.Drawing.Size(130, 36)
        Me.btnAntPDF.TabIndex = 129
        Me.btnAntPDF.Text = "Anteprima PDF"
        Me.btnAntPDF.UseVisualStyleBackColor = True
        '
        'btnSalvaPdf
        '
        Me.btnSalvaPdf.Location = New System.Drawing.Point(840, 590)
        Me.btnSalvaPdf.Name = "btnSalvaPdf"
        Me.btnSalvaPdf.Size = New System.Drawing.Size(130, 36)
        Me.btnSalvaPdf.TabIndex = 130
        Me.btnSalvaPdf.Text = "Salva"
        Me.btnSalvaPdf.UseVisualStyleBackColor = True
        '
        'btmAnnPdf
        '
        Me.btmAnnPdf.Location = New System.Drawing.Point(980, 590)
        Me.btmAnnPdf.Name = "btmAnnPdf"
        Me.btmAnnPdf.Size = New System.Drawing.Size(130, 36)
        Me.btmAnnPdf.TabIndex = 131
        Me.btmAnnPdf.Text = "Annulla"
        Me.btmAnnPdf.UseVisualStyleBackColor = True
        '
        'btnLogo
        '
        Me.btnLogo.Location = New System.Drawing.Point(310, 12)
        Me.btnLogo.Name = "btnLogo"
        Me.btnLogo.Size = New System.Drawing.Size(140, 36)
        Me.btnLogo.TabIndex = 132
        Me.btnLogo.Text = "Logo"
        Me.btnLogo.UseVisualStyleBackColor = True
        '
        'gbLogo
        '
        Me.gbLogo.Location = New System.Drawing.Point(400, 200)
        Me.gbLogo.Name = "gbLogo"
        Me.gbLogo.Size = New System.Drawing.Size(480, 340)
        Me.gbLogo.TabIndex = 133
        Me.gbLogo.Text = "Logo"
        Me.gbLogo.Controls.Add(Me.btnConfLogo)
        Me.gbLogo.Controls.Add(Me.btnAnnLogo)
        Me.gbLogo.Controls.Add(Me.pictLogo)
        Me.gbLogo.Visible = False
        '
        'btnConfLogo
        '
        Me.btnConfLogo.Location = New System.Drawing.Point(200, 290)
        Me.btnConfLogo.Name = "btnConfLogo"
        Me.btnConfLogo.Size = New System.Drawing.Size(130, 36)
        Me.btnConfLogo.TabIndex = 134
        Me.btnConfLogo.Text = "Conferma"
        Me.btnConfLogo.UseVisualStyleBackColor = True
        '
        'btnAnnLogo
        '
        Me.btnAnnLogo.Location = New System.Drawing.Point(340, 290)
        Me.btnAnnLogo.Name = "btnAnnLogo"
        Me.btnAnnLogo.Size = New System.Drawing.Size(130, 36)
        Me.btnAnnLogo.TabIndex = 135
        Me.btnAnnLogo.Text = "Annulla"
        Me.btnAnnLogo.UseVisualStyleBackColor = True
        '
        'pictLogo
        '
        Me.pictLogo.Location = New System.Drawing.Point(10, 20)
        Me.pictLogo.Name = "pictLogo"
        Me.pictLogo.Size = New System.Drawing.Size(460, 250)
        Me.pictLogo.TabIndex = 136
        Me.pictLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pict1
        '
        Me.pict1.Location = New System.Drawing.Point(10, 20)
        Me.pict1.Name = "pict1"
        Me.pict1.Size = New System.Drawing.Size(200, 100)
        Me.pict1.TabIndex = 137
        Me.pict1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnSoglia
        '
        Me.btnSoglia.Location = New System.Drawing.Point(460, 12)
        Me.btnSoglia.Name = "btnSoglia"
        Me.btnSoglia.Size = New System.Drawing.Size(140, 36)
        Me.btnSoglia.TabIndex = 138
        Me.btnSoglia.Text = "Soglia"
        Me.btnSoglia.UseVisualStyleBackColor = True
        '
        'delfoto
        '
        Me.delfoto.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfoto.Location = New System.Drawing.Point(187, 95)
        Me.delfoto.Name = "delfoto"
        Me.delfoto.Size = New System.Drawing.Size(23, 25)
        Me.delfoto.TabIndex = 139
        Me.delfoto.UseVisualStyleBackColor = True
        '
        'btnStorico
        '
        Me.btnStorico.Location = New System.Drawing.Point(620, 535)
        Me.btnStorico.Name = "btnStorico"
        Me.btnStorico.Size = New System.Drawing.Size(140, 36)
        Me.btnStorico.TabIndex = 140
        Me.btnStorico.Text = "Storico lettere"
        Me.btnStorico.UseVisualStyleBackColor = True
        '
        'btnDett
        '
        Me.btnDett.Location = New System.Drawing.Point(770, 535)
        Me.btnDett.Name = "btnDett"
        Me.btnDett.Size = New System.Drawing.Size(140, 36)
        Me.btnDett.TabIndex = 141
        Me.btnDett.Text = "Dettaglio"
        Me.btnDett.UseVisualStyleBackColor = True
        '
        'ncol
        '
        Me.ncol.HeaderText = "N."
        Me.ncol.Name = "ncol"
        Me.ncol.Width = 45
        '
        'codcand
        '
        Me.codcand.DataPropertyName = "iddbpatenti"
        Me.codcand.HeaderText = "Id"
        Me.codcand.Name = "codcand"
        Me.codcand.Width = 50
        Me.codcand.Visible = False
        '
        'eleiscritti_cod_ana
        '
        Me.eleiscritti_cod_ana.DataPropertyName = "iscritti_cod_ana"
        Me.eleiscritti_cod_ana.HeaderText = "Cod."
        Me.eleiscritti_cod_ana.Name = "eleiscritti_cod_ana"
        Me.eleiscritti_cod_ana.Width = 50
        Me.eleiscritti_cod_ana.Visible = False
        '
        'eleCognome
        '
        Me.eleCognome.DataPropertyName = "cogn"
        Me.eleCognome.HeaderText = "Cognome"
        Me.eleCognome.Name = "eleCognome"
        Me.eleCognome.Width = 150
        '
        'eleNome
        '
        Me.eleNome.DataPropertyName = "nom"
        Me.eleNome.HeaderText = "Nome"
        Me.eleNome.Name = "eleNome"
        Me.eleNome.Width = 130
        '
        'datanx
        '
        Me.datanx.DataPropertyName = "datan"
        Me.datanx.HeaderText = "Nato il"
        Me.datanx.Name = "datanx"
        Me.datanx.Width = 85
        '
        'ELECODF
        '
        Me.ELECODF.DataPropertyName = "CODFIS"
        Me.ELECODF.HeaderText = "Codice Fiscale"
        Me.ELECODF.Name = "elecodf"
        Me.ELECODF.Width = 130
        '
        'elenpatente
        '
        Me.elenpatente.DataPropertyName = "npatposs"
        Me.elenpatente.HeaderText = "Patente"
        Me.elenpatente.Name = "elenpatente"
        Me.elenpatente.Width = 100
        '
        'elescadenza
        '
        Me.elescadenza.DataPropertyName = "scadpat"
        Me.elescadenza.HeaderText = "Scadenza"
        Me.elescadenza.Name = "elescadenza"
        Me.elescadenza.Width = 85
        '
        'elecqcm
        '
        Me.elecqcm.DataPropertyName = "scadm"
        Me.elecqcm.HeaderText = "CQC Merci"
        Me.elecqcm.Name = "elecqcm"
        Me.elecqcm.Width = 85
        '
        'elecqcp
        '
        Me.elecqcp.DataPropertyName = "scadp"
        Me.elecqcp.HeaderText = "CQC Persone"
        Me.elecqcp.Name = "elecqcp"
        Me.elecqcp.Width = 85
        '
        'etax
        '
        Me.etax.HeaderText = "Età"
        Me.etax.Name = "etax"
        Me.etax.Width = 40
        '
        'eletopo
        '
        Me.eletopo.DataPropertyName = "topo"
        Me.eletopo.HeaderText = "Topon."
        Me.eletopo.Name = "eletopo"
        Me.eletopo.Width = 50
        '
        'eleindi
        '
        Me.eleindi.DataPropertyName = "indi"
        Me.eleindi.HeaderText = "Indirizzo"
        Me.eleindi.Name = "eleindi"
        Me.eleindi.Width = 150
        '
        'elenciv
        '
        Me.elenciv.DataPropertyName = "nciv"
        Me.elenciv.HeaderText = "Civ."
        Me.elenciv.Name = "elenciv"
        Me.elenciv.Width = 40
        '
        'elecaprX
        '
        Me.elecaprX.DataPropertyName = "capr"
        Me.elecaprX.HeaderText = "CAP"
        Me.elecaprX.Name = "elecaprX"
        Me.elecaprX.Width = 50
        '
        'elecittax
        '
        Me.elecittax.DataPropertyName = "cittar"
        Me.elecittax.HeaderText = "Città"
        Me.elecittax.Name = "elecittax"
        Me.elecittax.Width = 120
        '
        'eleprovx
        '
        Me.eleprovx.DataPropertyName = "provr"
        Me.eleprovx.HeaderText = "Pr."
        Me.eleprovx.Name = "eleprovx"
        Me.eleprovx.Width = 35
        '
        'eletel
        '
        Me.eletel.DataPropertyName = "tel1"
        Me.eletel.HeaderText = "Telefono"
        Me.eletel.Name = "eletel"
        Me.eletel.Width = 100
        '
        'eleubi
        '
        Me.eleubi.DataPropertyName = "ubi1"
        Me.eleubi.HeaderText = "Rif."
        Me.eleubi.Name = "eleubi"
        Me.eleubi.Width = 80
        '
        'eledataelab
        '
        Me.eledataelab.DataPropertyName = "lastupdate"
        Me.eledataelab.HeaderText = "Elaborato"
        Me.eledataelab.Name = "eledataelab"
        Me.eledataelab.Width = 85
        '
        'spnflusso
        '
        Me.spnflusso.HeaderText = "Flusso"
        Me.spnflusso.Name = "spnflusso"
        Me.spnflusso.Width = 60
        Me.spnflusso.Visible = False
        '
        'spnspedizione
        '
        Me.spnspedizione.HeaderText = "Spedizione"
        Me.spnspedizione.Name = "spnspedizione"
        Me.spnspedizione.Width = 70
        Me.spnspedizione.Visible = False
        '
        'spdata
        '
        Me.spdata.HeaderText = "Data sped."
        Me.spdata.Name = "spdata"
        Me.spdata.Width = 85
        Me.spdata.Visible = False
        '
        'elemessagi
        '
        Me.elemessagi.HeaderText = "Messaggi"
        Me.elemessagi.Name = "elemessagi"
        Me.elemessagi.Width = 250
        '
        'fluno
        '
        Me.fluno.HeaderText = "N."
        Me.fluno.Name = "fluno"
        Me.fluno.Width = 50
        '
        'fluNominativo
        '
        Me.fluNominativo.HeaderText = "Nominativo"
        Me.fluNominativo.Name = "fluNominativo"
        Me.fluNominativo.Width = 300
        '
        'fluIndirizzo
        '
        Me.fluIndirizzo.HeaderText = "Indirizzo"
        Me.fluIndirizzo.Name = "fluIndirizzo"
        Me.fluIndirizzo.Width = 400
        '
        'fluIdspedizione
        '
        Me.fluIdspedizione.HeaderText = "Spedizione"
        Me.fluIdspedizione.Name = "fluIdspedizione"
        Me.fluIdspedizione.Width = 150
        '
        'stNum
        '
        Me.stNum.HeaderText = "N."
        Me.stNum.Name = "stNum"
        Me.stNum.Width = 50
        '
        'stnflusso
        '
        Me.stnflusso.HeaderText = "Flusso"
        Me.stnflusso.Name = "stnflusso"
        Me.stnflusso.Width = 120
        '
        'stnlotto
        '
        Me.stnlotto.HeaderText = "Lotto"
        Me.stnlotto.Name = "stnlotto"
        Me.stnlotto.Width = 120
        '
        'stdatainvio
        '
        Me.stdatainvio.HeaderText = "Data invio"
        Me.stdatainvio.Name = "stdatainvio"
        Me.stdatainvio.Width = 150
        '
        'stnpatente
        '
        Me.stnpatente.HeaderText = "Patente"
        Me.stnpatente.Name = "stnpatente"
        Me.stnpatente.Width = 150
        '
        'stscadenza
        '
        Me.stscadenza.HeaderText = "Scadenza"
        Me.stscadenza.Name = "stscadenza"
        Me.stscadenza.Width = 150
        '
        'creascadenze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 760)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.panDettaglio)
        Me.Controls.Add(Me.attesa)
        Me.Controls.Add(Me.gbDettaglio)
        Me.Controls.Add(Me.gbStorico)
        Me.Controls.Add(Me.gblettera)
        Me.Controls.Add(Me.gbLogo)
        Me.Name = "creascadenze"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patenti in scadenza"
        CType(Me.dgFlusso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgStorico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbLogo.ResumeLayout(False)
        Me.gblettera.ResumeLayout(False)
        Me.panBase.ResumeLayout(False)
        Me.gbSpedizioni.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.gbStorico.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.gbDettaglio.ResumeLayout(False)
        Me.attesa.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.PanAbilit.ResumeLayout(False)
        Me.panDettaglio.ResumeLayout(False)
        Me.PanArchivio.ResumeLayout(False)
        Me.GroupArchivio.ResumeLayout(False)
        Me.AnaRes.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.fraiscr.ResumeLayout(False)
        Me.base.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
