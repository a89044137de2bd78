<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creaarchivio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(creaarchivio))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.BtmBackDettaglio = New System.Windows.Forms.Button()
        Me.fraiscr = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtSorgente = New GarbeTo.MyTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtanno = New GarbeTo.MyTextBox()
        Me.cmbtipodoc = New System.Windows.Forms.ComboBox()
        Me.cmbAnno = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ELEISCRITTIELAB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ncolELAB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleemisselab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescadelab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picunCheck = New System.Windows.Forms.PictureBox()
        Me.picCheck = New System.Windows.Forms.PictureBox()
        Me.nascondiElaborati = New System.Windows.Forms.CheckBox()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.annorilascio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ncol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenpatente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleemissione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatascad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledataelab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletel1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledesc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleemail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELEMESSAGI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepatente2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codicifiscali = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.BtnAvvia = New System.Windows.Forms.Button()
        Me.Label149 = New System.Windows.Forms.Label()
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
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.scadp = New GarbeTo.MiaData()
        Me.scadm = New GarbeTo.MiaData()
        Me.tipocqc = New GarbeTo.MyTextBox()
        Me.staest = New GarbeTo.MyTextBox()
        Me.provr = New GarbeTo.MyTextBox()
        Me.provn = New GarbeTo.MyTextBox()
        Me.codicefoto = New GarbeTo.MyTextBox()
        Me.emiss = New GarbeTo.MiaData()
        Me.sesso = New GarbeTo.MyTextBox()
        Me.scad = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.datn = New GarbeTo.MiaData()
        Me.npatposs = New GarbeTo.MyTextBox()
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
        Me.apriFile = New System.Windows.Forms.OpenFileDialog()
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
        Me.elecodELAB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elencolELAB2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base.SuspendLayout()
        Me.fraiscr.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ELEISCRITTIELAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picunCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanAbilit.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Controls.Add(Me.BtmBackDettaglio)
        Me.base.Controls.Add(Me.fraiscr)
        Me.base.Controls.Add(Me.Label3)
        Me.base.Controls.Add(Me.Label2)
        Me.base.Controls.Add(Me.codautos)
        Me.base.Controls.Add(Me.BtnAvvia)
        Me.base.Controls.Add(Me.Label149)
        Me.base.Location = New System.Drawing.Point(3, 2)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1148, 697)
        Me.base.TabIndex = 0
        '
        'BtmBackDettaglio
        '
        Me.BtmBackDettaglio.AutoSize = True
        Me.BtmBackDettaglio.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmBackDettaglio.BackgroundImage = My.Resources.Resources.BackP
        Me.BtmBackDettaglio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmBackDettaglio.CausesValidation = False
        Me.BtmBackDettaglio.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmBackDettaglio.FlatAppearance.BorderSize = 3
        Me.BtmBackDettaglio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmBackDettaglio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmBackDettaglio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmBackDettaglio.Location = New System.Drawing.Point(8, 612)
        Me.BtmBackDettaglio.Margin = New System.Windows.Forms.Padding(0)
        Me.BtmBackDettaglio.Name = "BtmBackDettaglio"
        Me.BtmBackDettaglio.Size = New System.Drawing.Size(68, 68)
        Me.BtmBackDettaglio.TabIndex = 1
        Me.BtmBackDettaglio.UseVisualStyleBackColor = False
        '
        'fraiscr
        '
        Me.fraiscr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraiscr.BackColor = System.Drawing.Color.Navy
        Me.fraiscr.Controls.Add(Me.Panel1)
        Me.fraiscr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fraiscr.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraiscr.ForeColor = System.Drawing.Color.Yellow
        Me.fraiscr.Location = New System.Drawing.Point(8, 97)
        Me.fraiscr.Name = "fraiscr"
        Me.fraiscr.Size = New System.Drawing.Size(1132, 512)
        Me.fraiscr.TabIndex = 0
        Me.fraiscr.TabStop = False
        Me.fraiscr.Text = " Situazione Archivi Patenti "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.txtSorgente)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtanno)
        Me.Panel1.Controls.Add(Me.cmbtipodoc)
        Me.Panel1.Controls.Add(Me.cmbAnno)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ELEISCRITTIELAB)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.picunCheck)
        Me.Panel1.Controls.Add(Me.picCheck)
        Me.Panel1.Controls.Add(Me.nascondiElaborati)
        Me.Panel1.Controls.Add(Me.eleIscritti)
        Me.Panel1.Controls.Add(Me.codicifiscali)
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(6, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1120, 463)
        Me.Panel1.TabIndex = 0
        '
        'txtSorgente
        '
        Me.txtSorgente.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSorgente.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtSorgente.Location = New System.Drawing.Point(698, 29)
        Me.txtSorgente.LostFocusColor = System.Drawing.Color.White
        Me.txtSorgente.MaxLength = 35
        Me.txtSorgente.Name = "txtSorgente"
        Me.txtSorgente.ReadOnly = True
        Me.txtSorgente.Size = New System.Drawing.Size(329, 25)
        Me.txtSorgente.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(1035, 12)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 42)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(519, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(173, 23)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Carica File di Testo"
        '
        'txtanno
        '
        Me.txtanno.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtanno.Location = New System.Drawing.Point(1004, 27)
        Me.txtanno.LostFocusColor = System.Drawing.Color.White
        Me.txtanno.Name = "txtanno"
        Me.txtanno.Size = New System.Drawing.Size(95, 21)
        Me.txtanno.TabIndex = 47
        Me.txtanno.Visible = False
        '
        'cmbtipodoc
        '
        Me.cmbtipodoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtipodoc.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtipodoc.FormattingEnabled = True
        Me.cmbtipodoc.ItemHeight = 22
        Me.cmbtipodoc.Items.AddRange(New Object() {"TUTTO", "PATENTI", "PATENTI CQC"})
        Me.cmbtipodoc.Location = New System.Drawing.Point(944, -3)
        Me.cmbtipodoc.Name = "cmbtipodoc"
        Me.cmbtipodoc.Size = New System.Drawing.Size(164, 30)
        Me.cmbtipodoc.TabIndex = 46
        Me.cmbtipodoc.Visible = False
        '
        'cmbAnno
        '
        Me.cmbAnno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAnno.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAnno.FormattingEnabled = True
        Me.cmbAnno.ItemHeight = 22
        Me.cmbAnno.Location = New System.Drawing.Point(244, 24)
        Me.cmbAnno.Name = "cmbAnno"
        Me.cmbAnno.Size = New System.Drawing.Size(101, 30)
        Me.cmbAnno.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(218, 23)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Selezionare anno rilascio"
        '
        'ELEISCRITTIELAB
        '
        Me.ELEISCRITTIELAB.AllowUserToAddRows = False
        Me.ELEISCRITTIELAB.AllowUserToDeleteRows = False
        Me.ELEISCRITTIELAB.AllowUserToResizeColumns = False
        Me.ELEISCRITTIELAB.AllowUserToResizeRows = False
        Me.ELEISCRITTIELAB.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ELEISCRITTIELAB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ELEISCRITTIELAB.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ELEISCRITTIELAB.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.ELEISCRITTIELAB.ColumnHeadersHeight = 50
        Me.ELEISCRITTIELAB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ELEISCRITTIELAB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.ncolELAB, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.eleemisselab, Me.elescadelab, Me.DataGridViewTextBoxColumn31})
        Me.ELEISCRITTIELAB.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ELEISCRITTIELAB.EnableHeadersVisualStyles = False
        Me.ELEISCRITTIELAB.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ELEISCRITTIELAB.Location = New System.Drawing.Point(563, 108)
        Me.ELEISCRITTIELAB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ELEISCRITTIELAB.MultiSelect = False
        Me.ELEISCRITTIELAB.Name = "ELEISCRITTIELAB"
        Me.ELEISCRITTIELAB.ReadOnly = True
        Me.ELEISCRITTIELAB.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.ELEISCRITTIELAB.RowHeadersVisible = False
        Me.ELEISCRITTIELAB.RowTemplate.Height = 20
        Me.ELEISCRITTIELAB.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ELEISCRITTIELAB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ELEISCRITTIELAB.ShowCellErrors = False
        Me.ELEISCRITTIELAB.Size = New System.Drawing.Size(545, 305)
        Me.ELEISCRITTIELAB.StandardTab = True
        Me.ELEISCRITTIELAB.TabIndex = 4
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "iddbpatenti"
        Me.DataGridViewTextBoxColumn25.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'ncolELAB
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ncolELAB.DefaultCellStyle = DataGridViewCellStyle1
        Me.ncolELAB.HeaderText = "N°"
        Me.ncolELAB.Name = "ncolELAB"
        Me.ncolELAB.ReadOnly = True
        Me.ncolELAB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ncolELAB.Visible = False
        Me.ncolELAB.Width = 40
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "cogn"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn27.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 150
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "nom"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn28.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 150
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "npatposs"
        Me.DataGridViewTextBoxColumn29.HeaderText = "N° PAT. POSS."
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'eleemisselab
        '
        Me.eleemisselab.DataPropertyName = "emisspat"
        Me.eleemisselab.HeaderText = "DATA EMISSIONE"
        Me.eleemisselab.Name = "eleemisselab"
        Me.eleemisselab.ReadOnly = True
        '
        'elescadelab
        '
        Me.elescadelab.DataPropertyName = "scadpat"
        Me.elescadelab.HeaderText = "DATA SCADENZA"
        Me.elescadelab.Name = "elescadelab"
        Me.elescadelab.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "lastupdate"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ELABORATO"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 90
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(12, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(545, 23)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Archivio Patenti Ge.C.A."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(563, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(545, 23)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Archivio Patenti Rielaborato (dati C.E.D.)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picunCheck
        '
        Me.picunCheck.BackColor = System.Drawing.Color.Transparent
        Me.picunCheck.BackgroundImage = My.Resources.Resources.uncheked
        Me.picunCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picunCheck.InitialImage = Nothing
        Me.picunCheck.Location = New System.Drawing.Point(8, 425)
        Me.picunCheck.Name = "picunCheck"
        Me.picunCheck.Size = New System.Drawing.Size(38, 33)
        Me.picunCheck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picunCheck.TabIndex = 35
        Me.picunCheck.TabStop = False
        Me.picunCheck.Visible = False
        '
        'picCheck
        '
        Me.picCheck.BackgroundImage = My.Resources.Resources.checked
        Me.picCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCheck.Location = New System.Drawing.Point(8, 425)
        Me.picCheck.Name = "picCheck"
        Me.picCheck.Size = New System.Drawing.Size(40, 35)
        Me.picCheck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCheck.TabIndex = 34
        Me.picCheck.TabStop = False
        Me.picCheck.Visible = False
        '
        'nascondiElaborati
        '
        Me.nascondiElaborati.AutoSize = True
        Me.nascondiElaborati.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nascondiElaborati.ForeColor = System.Drawing.Color.Yellow
        Me.nascondiElaborati.Location = New System.Drawing.Point(8, 434)
        Me.nascondiElaborati.Name = "nascondiElaborati"
        Me.nascondiElaborati.Size = New System.Drawing.Size(441, 26)
        Me.nascondiElaborati.TabIndex = 5
        Me.nascondiElaborati.Text = "      NASCONDI ELABORATI IN PRECEDENZA"
        Me.nascondiElaborati.UseVisualStyleBackColor = True
        Me.nascondiElaborati.Visible = False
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleIscritti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.eleIscritti.ColumnHeadersHeight = 50
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.annorilascio, Me.ncol, Me.eleCognome, Me.eleNome, Me.elenpatente, Me.elecodf, Me.eleemissione, Me.eledatascad, Me.eledataelab, Me.eletel1, Me.eledesc1, Me.eleemail, Me.ELEMESSAGI, Me.elepatente2})
        Me.eleIscritti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.eleIscritti.EnableHeadersVisualStyles = False
        Me.eleIscritti.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleIscritti.Location = New System.Drawing.Point(8, 110)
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
        Me.eleIscritti.Size = New System.Drawing.Size(545, 305)
        Me.eleIscritti.StandardTab = True
        Me.eleIscritti.TabIndex = 3
        '
        'codcand
        '
        Me.codcand.DataPropertyName = "cod_ana"
        Me.codcand.HeaderText = "codice"
        Me.codcand.Name = "codcand"
        Me.codcand.ReadOnly = True
        Me.codcand.Visible = False
        '
        'annorilascio
        '
        Me.annorilascio.DataPropertyName = "annori"
        Me.annorilascio.HeaderText = "Column1"
        Me.annorilascio.Name = "annorilascio"
        Me.annorilascio.ReadOnly = True
        Me.annorilascio.Visible = False
        '
        'ncol
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ncol.DefaultCellStyle = DataGridViewCellStyle8
        Me.ncol.HeaderText = "N°"
        Me.ncol.Name = "ncol"
        Me.ncol.ReadOnly = True
        Me.ncol.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ncol.Width = 40
        '
        'eleCognome
        '
        Me.eleCognome.DataPropertyName = "cogn"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleCognome.DefaultCellStyle = DataGridViewCellStyle9
        Me.eleCognome.HeaderText = "COGNOME"
        Me.eleCognome.Name = "eleCognome"
        Me.eleCognome.ReadOnly = True
        Me.eleCognome.Width = 130
        '
        'eleNome
        '
        Me.eleNome.DataPropertyName = "nom"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleNome.DefaultCellStyle = DataGridViewCellStyle10
        Me.eleNome.HeaderText = "NOME"
        Me.eleNome.Name = "eleNome"
        Me.eleNome.ReadOnly = True
        Me.eleNome.Width = 130
        '
        'elenpatente
        '
        Me.elenpatente.DataPropertyName = "npatente"
        Me.elenpatente.HeaderText = "N° PAT. POSS."
        Me.elenpatente.Name = "elenpatente"
        Me.elenpatente.ReadOnly = True
        '
        'elecodf
        '
        Me.elecodf.DataPropertyName = "codfis"
        Me.elecodf.HeaderText = "COD. FISCALE"
        Me.elecodf.Name = "elecodf"
        Me.elecodf.ReadOnly = True
        Me.elecodf.Visible = False
        '
        'eleemissione
        '
        Me.eleemissione.DataPropertyName = "datarilas"
        Me.eleemissione.HeaderText = "DATA EMISSIONE"
        Me.eleemissione.Name = "eleemissione"
        Me.eleemissione.ReadOnly = True
        Me.eleemissione.Width = 80
        '
        'eledatascad
        '
        Me.eledatascad.DataPropertyName = "datascad"
        Me.eledatascad.HeaderText = "DATA SCADENZA"
        Me.eledatascad.Name = "eledatascad"
        Me.eledatascad.ReadOnly = True
        Me.eledatascad.Width = 80
        '
        'eledataelab
        '
        Me.eledataelab.DataPropertyName = "elaborato"
        Me.eledataelab.HeaderText = "DATA ELABORAZ."
        Me.eledataelab.Name = "eledataelab"
        Me.eledataelab.ReadOnly = True
        Me.eledataelab.Width = 80
        '
        'eletel1
        '
        Me.eletel1.DataPropertyName = "tel1"
        Me.eletel1.HeaderText = "tel1"
        Me.eletel1.Name = "eletel1"
        Me.eletel1.ReadOnly = True
        Me.eletel1.Visible = False
        '
        'eledesc1
        '
        Me.eledesc1.DataPropertyName = "ubi1"
        Me.eledesc1.HeaderText = "loc tel1"
        Me.eledesc1.Name = "eledesc1"
        Me.eledesc1.ReadOnly = True
        Me.eledesc1.Visible = False
        '
        'eleemail
        '
        Me.eleemail.DataPropertyName = "email"
        Me.eleemail.HeaderText = "email"
        Me.eleemail.Name = "eleemail"
        Me.eleemail.ReadOnly = True
        Me.eleemail.Visible = False
        '
        'ELEMESSAGI
        '
        Me.ELEMESSAGI.DataPropertyName = "messagi"
        Me.ELEMESSAGI.HeaderText = "ESITO ELABORAZIONE"
        Me.ELEMESSAGI.Name = "elemessagi"
        Me.ELEMESSAGI.ReadOnly = True
        Me.ELEMESSAGI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ELEMESSAGI.Width = 400
        '
        'elepatente2
        '
        Me.elepatente2.DataPropertyName = "npatente"
        Me.elepatente2.HeaderText = "patentenuova"
        Me.elepatente2.Name = "elepatente2"
        Me.elepatente2.ReadOnly = True
        Me.elepatente2.Visible = False
        '
        'codicifiscali
        '
        Me.codicifiscali.FormattingEnabled = True
        Me.codicifiscali.ItemHeight = 15
        Me.codicifiscali.Location = New System.Drawing.Point(408, 7)
        Me.codicifiscali.Name = "codicifiscali"
        Me.codicifiscali.Size = New System.Drawing.Size(149, 244)
        Me.codicifiscali.TabIndex = 14
        Me.codicifiscali.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1109, 56)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(20, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1109, 23)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Questa funzione permette di creare un archivio 'verificato' e aggiornato di sogge" &
    "tti e documenti, partendo dai dati presenti in Ge.C.A."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 22
        Me.codautos.Location = New System.Drawing.Point(730, 626)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(81, 30)
        Me.codautos.TabIndex = 2
        '
        'BtnAvvia
        '
        Me.BtnAvvia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAvvia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnAvvia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAvvia.FlatAppearance.BorderSize = 3
        Me.BtnAvvia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAvvia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAvvia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAvvia.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAvvia.Location = New System.Drawing.Point(862, 626)
        Me.BtnAvvia.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnAvvia.Name = "BtnAvvia"
        Me.BtnAvvia.Size = New System.Drawing.Size(204, 37)
        Me.BtnAvvia.TabIndex = 3
        Me.BtnAvvia.Text = "Avvia Elaborazione"
        Me.BtnAvvia.UseVisualStyleBackColor = False
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(319, 630)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(401, 28)
        Me.Label149.TabIndex = 28
        Me.Label149.Text = "Utilizzare i dati di connessione dell'autoscuola"
        '
        'PanAbilit
        '
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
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
        Me.PanAbilit.Location = New System.Drawing.Point(481, 12)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(665, 408)
        Me.PanAbilit.TabIndex = 83
        '
        'dataAM
        '
        Me.dataAM.BackColor = System.Drawing.Color.Transparent
        Me.dataAM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataAM.ForeColor = System.Drawing.Color.Black
        Me.dataAM.Location = New System.Drawing.Point(6, 9)
        Me.dataAM.Margin = New System.Windows.Forms.Padding(0)
        Me.dataAM.Name = "dataAM"
        Me.dataAM.Size = New System.Drawing.Size(92, 21)
        Me.dataAM.TabIndex = 1
        Me.dataAM.Tag = "0"
        Me.dataAM.Visible = False
        '
        'dataDE
        '
        Me.dataDE.BackColor = System.Drawing.Color.Transparent
        Me.dataDE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataDE.Location = New System.Drawing.Point(6, 345)
        Me.dataDE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataDE.Name = "dataDE"
        Me.dataDE.Size = New System.Drawing.Size(92, 21)
        Me.dataDE.TabIndex = 99
        Me.dataDE.Tag = "14"
        Me.dataDE.Visible = False
        '
        'CBpDE
        '
        Me.CBpDE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(23, 349)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(548, 20)
        Me.CBpDE.TabIndex = 98
        Me.CBpDE.Tag = "14"
        Me.CBpDE.UseVisualStyleBackColor = False
        '
        'dataD1E
        '
        Me.dataD1E.BackColor = System.Drawing.Color.Transparent
        Me.dataD1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1E.Location = New System.Drawing.Point(6, 321)
        Me.dataD1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD1E.Name = "dataD1E"
        Me.dataD1E.Size = New System.Drawing.Size(92, 21)
        Me.dataD1E.TabIndex = 92
        Me.dataD1E.Tag = "13"
        Me.dataD1E.Visible = False
        '
        'CBpD1E
        '
        Me.CBpD1E.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(23, 325)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(548, 20)
        Me.CBpD1E.TabIndex = 91
        Me.CBpD1E.Tag = "13"
        Me.CBpD1E.UseVisualStyleBackColor = False
        '
        'dataCE
        '
        Me.dataCE.BackColor = System.Drawing.Color.Transparent
        Me.dataCE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataCE.Location = New System.Drawing.Point(6, 297)
        Me.dataCE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataCE.Name = "dataCE"
        Me.dataCE.Size = New System.Drawing.Size(92, 21)
        Me.dataCE.TabIndex = 85
        Me.dataCE.Tag = "12"
        Me.dataCE.Visible = False
        '
        'CBpCE
        '
        Me.CBpCE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(23, 301)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(548, 20)
        Me.CBpCE.TabIndex = 84
        Me.CBpCE.Tag = "12"
        Me.CBpCE.UseVisualStyleBackColor = False
        '
        'CBpBE
        '
        Me.CBpBE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpBE.BackColor = System.Drawing.Color.Transparent
        Me.CBpBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpBE.Location = New System.Drawing.Point(23, 253)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(548, 20)
        Me.CBpBE.TabIndex = 70
        Me.CBpBE.Tag = "10"
        Me.CBpBE.UseVisualStyleBackColor = False
        '
        'CBpD
        '
        Me.CBpD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(23, 229)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(548, 20)
        Me.CBpD.TabIndex = 63
        Me.CBpD.Tag = "9"
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CBpC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1E.Location = New System.Drawing.Point(23, 277)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(548, 20)
        Me.CBpC1E.TabIndex = 77
        Me.CBpC1E.Tag = "11"
        Me.CBpC1E.UseVisualStyleBackColor = False
        '
        'dataC1E
        '
        Me.dataC1E.BackColor = System.Drawing.Color.Transparent
        Me.dataC1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1E.Location = New System.Drawing.Point(6, 273)
        Me.dataC1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1E.Name = "dataC1E"
        Me.dataC1E.Size = New System.Drawing.Size(92, 21)
        Me.dataC1E.TabIndex = 78
        Me.dataC1E.Tag = "11"
        Me.dataC1E.Visible = False
        '
        'dataBE
        '
        Me.dataBE.BackColor = System.Drawing.Color.Transparent
        Me.dataBE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataBE.Location = New System.Drawing.Point(6, 249)
        Me.dataBE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataBE.Name = "dataBE"
        Me.dataBE.Size = New System.Drawing.Size(92, 21)
        Me.dataBE.TabIndex = 71
        Me.dataBE.Tag = "10"
        Me.dataBE.Visible = False
        '
        'CBpD1
        '
        Me.CBpD1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(23, 205)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(548, 20)
        Me.CBpD1.TabIndex = 56
        Me.CBpD1.Tag = "8"
        Me.CBpD1.UseVisualStyleBackColor = False
        '
        'dataD
        '
        Me.dataD.BackColor = System.Drawing.Color.Transparent
        Me.dataD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD.Location = New System.Drawing.Point(6, 225)
        Me.dataD.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD.Name = "dataD"
        Me.dataD.Size = New System.Drawing.Size(92, 21)
        Me.dataD.TabIndex = 64
        Me.dataD.Tag = "9"
        Me.dataD.Visible = False
        '
        'CBpC
        '
        Me.CBpC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpC.BackColor = System.Drawing.Color.Transparent
        Me.CBpC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC.Location = New System.Drawing.Point(23, 181)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(548, 20)
        Me.CBpC.TabIndex = 49
        Me.CBpC.Tag = "7"
        Me.CBpC.UseVisualStyleBackColor = False
        '
        'dataD1
        '
        Me.dataD1.BackColor = System.Drawing.Color.Transparent
        Me.dataD1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1.Location = New System.Drawing.Point(6, 201)
        Me.dataD1.Margin = New System.Windows.Forms.Padding(0)
        Me.dataD1.Name = "dataD1"
        Me.dataD1.Size = New System.Drawing.Size(92, 21)
        Me.dataD1.TabIndex = 57
        Me.dataD1.Tag = "8"
        Me.dataD1.Visible = False
        '
        'dataC
        '
        Me.dataC.BackColor = System.Drawing.Color.Transparent
        Me.dataC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC.Location = New System.Drawing.Point(6, 177)
        Me.dataC.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC.Name = "dataC"
        Me.dataC.Size = New System.Drawing.Size(92, 21)
        Me.dataC.TabIndex = 50
        Me.dataC.Tag = "7"
        Me.dataC.Visible = False
        '
        'dataC1
        '
        Me.dataC1.BackColor = System.Drawing.Color.Transparent
        Me.dataC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1.Location = New System.Drawing.Point(6, 153)
        Me.dataC1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1.Name = "dataC1"
        Me.dataC1.Size = New System.Drawing.Size(92, 21)
        Me.dataC1.TabIndex = 43
        Me.dataC1.Tag = "6"
        Me.dataC1.Visible = False
        '
        'CBpC1
        '
        Me.CBpC1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(23, 157)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(548, 20)
        Me.CBpC1.TabIndex = 42
        Me.CBpC1.Tag = "6"
        Me.CBpC1.UseVisualStyleBackColor = False
        '
        'CBpA
        '
        Me.CBpA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(23, 85)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(548, 20)
        Me.CBpA.TabIndex = 21
        Me.CBpA.Tag = "3"
        Me.CBpA.UseVisualStyleBackColor = False
        '
        'dataB
        '
        Me.dataB.BackColor = System.Drawing.Color.Transparent
        Me.dataB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB.Location = New System.Drawing.Point(6, 129)
        Me.dataB.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB.Name = "dataB"
        Me.dataB.Size = New System.Drawing.Size(92, 21)
        Me.dataB.TabIndex = 36
        Me.dataB.Tag = "5"
        Me.dataB.Visible = False
        '
        'CBpB
        '
        Me.CBpB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(23, 133)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(548, 20)
        Me.CBpB.TabIndex = 35
        Me.CBpB.Tag = "5"
        Me.CBpB.UseVisualStyleBackColor = False
        '
        'dataB1
        '
        Me.dataB1.BackColor = System.Drawing.Color.Transparent
        Me.dataB1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB1.Location = New System.Drawing.Point(6, 105)
        Me.dataB1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB1.Name = "dataB1"
        Me.dataB1.Size = New System.Drawing.Size(92, 21)
        Me.dataB1.TabIndex = 29
        Me.dataB1.Tag = "4"
        Me.dataB1.Visible = False
        '
        'CBpA2
        '
        Me.CBpA2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpA2.BackColor = System.Drawing.Color.Transparent
        Me.CBpA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA2.Location = New System.Drawing.Point(23, 61)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(548, 20)
        Me.CBpA2.TabIndex = 14
        Me.CBpA2.Tag = "2"
        Me.CBpA2.UseVisualStyleBackColor = False
        '
        'CBpB1
        '
        Me.CBpB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(23, 109)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(548, 20)
        Me.CBpB1.TabIndex = 28
        Me.CBpB1.Tag = "4"
        Me.CBpB1.UseVisualStyleBackColor = False
        '
        'dataA
        '
        Me.dataA.BackColor = System.Drawing.Color.Transparent
        Me.dataA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA.Location = New System.Drawing.Point(6, 81)
        Me.dataA.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA.Name = "dataA"
        Me.dataA.Size = New System.Drawing.Size(92, 21)
        Me.dataA.TabIndex = 22
        Me.dataA.Tag = "3"
        Me.dataA.Visible = False
        '
        'dataA2
        '
        Me.dataA2.BackColor = System.Drawing.Color.Transparent
        Me.dataA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA2.Location = New System.Drawing.Point(6, 57)
        Me.dataA2.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA2.Name = "dataA2"
        Me.dataA2.Size = New System.Drawing.Size(92, 21)
        Me.dataA2.TabIndex = 15
        Me.dataA2.Tag = "2"
        Me.dataA2.Visible = False
        '
        'dataA1
        '
        Me.dataA1.BackColor = System.Drawing.Color.Transparent
        Me.dataA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA1.Location = New System.Drawing.Point(6, 33)
        Me.dataA1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA1.Name = "dataA1"
        Me.dataA1.Size = New System.Drawing.Size(92, 21)
        Me.dataA1.TabIndex = 8
        Me.dataA1.Tag = "1"
        Me.dataA1.Visible = False
        '
        'CBpA1
        '
        Me.CBpA1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(23, 37)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(548, 20)
        Me.CBpA1.TabIndex = 7
        Me.CBpA1.Tag = "1"
        Me.CBpA1.UseVisualStyleBackColor = False
        '
        'CBpAM
        '
        Me.CBpAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(23, 13)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(548, 20)
        Me.CBpAM.TabIndex = 1
        Me.CBpAM.Tag = "0"
        Me.CBpAM.UseVisualStyleBackColor = False
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.scadp)
        Me.AnaRes.Controls.Add(Me.scadm)
        Me.AnaRes.Controls.Add(Me.tipocqc)
        Me.AnaRes.Controls.Add(Me.staest)
        Me.AnaRes.Controls.Add(Me.provr)
        Me.AnaRes.Controls.Add(Me.provn)
        Me.AnaRes.Controls.Add(Me.codicefoto)
        Me.AnaRes.Controls.Add(Me.emiss)
        Me.AnaRes.Controls.Add(Me.sesso)
        Me.AnaRes.Controls.Add(Me.scad)
        Me.AnaRes.Controls.Add(Me.luogo)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.npatposs)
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
        Me.AnaRes.Controls.Add(Me.PanAbilit)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(1107, 99)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1206, 459)
        Me.AnaRes.TabIndex = 28
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
        Me.AnaRes.Visible = False
        '
        'scadp
        '
        Me.scadp.BackColor = System.Drawing.Color.Transparent
        Me.scadp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadp.Location = New System.Drawing.Point(631, 357)
        Me.scadp.Margin = New System.Windows.Forms.Padding(6)
        Me.scadp.Name = "scadp"
        Me.scadp.Size = New System.Drawing.Size(99, 30)
        Me.scadp.TabIndex = 91
        '
        'scadm
        '
        Me.scadm.BackColor = System.Drawing.Color.Transparent
        Me.scadm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadm.Location = New System.Drawing.Point(517, 357)
        Me.scadm.Margin = New System.Windows.Forms.Padding(6)
        Me.scadm.Name = "scadm"
        Me.scadm.Size = New System.Drawing.Size(99, 30)
        Me.scadm.TabIndex = 90
        '
        'tipocqc
        '
        Me.tipocqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tipocqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipocqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.tipocqc.Location = New System.Drawing.Point(413, 359)
        Me.tipocqc.LostFocusColor = System.Drawing.Color.White
        Me.tipocqc.MaxLength = 35
        Me.tipocqc.Name = "tipocqc"
        Me.tipocqc.Size = New System.Drawing.Size(75, 25)
        Me.tipocqc.TabIndex = 89
        '
        'staest
        '
        Me.staest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.staest.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staest.GotFocusColor = System.Drawing.Color.Yellow
        Me.staest.Location = New System.Drawing.Point(351, 117)
        Me.staest.LostFocusColor = System.Drawing.Color.White
        Me.staest.MaxLength = 35
        Me.staest.Name = "staest"
        Me.staest.Size = New System.Drawing.Size(173, 25)
        Me.staest.TabIndex = 88
        '
        'provr
        '
        Me.provr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provr.GotFocusColor = System.Drawing.Color.Yellow
        Me.provr.Location = New System.Drawing.Point(517, 199)
        Me.provr.LostFocusColor = System.Drawing.Color.White
        Me.provr.MaxLength = 35
        Me.provr.Name = "provr"
        Me.provr.Size = New System.Drawing.Size(173, 25)
        Me.provr.TabIndex = 87
        '
        'provn
        '
        Me.provn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provn.GotFocusColor = System.Drawing.Color.Yellow
        Me.provn.Location = New System.Drawing.Point(140, 147)
        Me.provn.LostFocusColor = System.Drawing.Color.White
        Me.provn.MaxLength = 35
        Me.provn.Name = "provn"
        Me.provn.Size = New System.Drawing.Size(173, 25)
        Me.provn.TabIndex = 86
        '
        'codicefoto
        '
        Me.codicefoto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codicefoto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codicefoto.GotFocusColor = System.Drawing.Color.Yellow
        Me.codicefoto.Location = New System.Drawing.Point(305, 380)
        Me.codicefoto.LostFocusColor = System.Drawing.Color.White
        Me.codicefoto.MaxLength = 35
        Me.codicefoto.Name = "codicefoto"
        Me.codicefoto.Size = New System.Drawing.Size(62, 25)
        Me.codicefoto.TabIndex = 85
        '
        'emiss
        '
        Me.emiss.BackColor = System.Drawing.Color.Transparent
        Me.emiss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emiss.Location = New System.Drawing.Point(208, 315)
        Me.emiss.Margin = New System.Windows.Forms.Padding(4)
        Me.emiss.Name = "emiss"
        Me.emiss.Size = New System.Drawing.Size(105, 30)
        Me.emiss.TabIndex = 1
        '
        'sesso
        '
        Me.sesso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sesso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesso.GotFocusColor = System.Drawing.Color.Yellow
        Me.sesso.Location = New System.Drawing.Point(530, 54)
        Me.sesso.LostFocusColor = System.Drawing.Color.White
        Me.sesso.MaxLength = 35
        Me.sesso.Name = "sesso"
        Me.sesso.Size = New System.Drawing.Size(36, 25)
        Me.sesso.TabIndex = 84
        '
        'scad
        '
        Me.scad.BackColor = System.Drawing.Color.Transparent
        Me.scad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scad.Location = New System.Drawing.Point(667, 315)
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
        Me.luogo.Location = New System.Drawing.Point(337, 315)
        Me.luogo.LostFocusColor = System.Drawing.Color.White
        Me.luogo.MaxLength = 45
        Me.luogo.Name = "luogo"
        Me.luogo.Size = New System.Drawing.Size(297, 25)
        Me.luogo.TabIndex = 2
        '
        'datn
        '
        Me.datn.BackColor = System.Drawing.Color.Transparent
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.Location = New System.Drawing.Point(575, 54)
        Me.datn.Margin = New System.Windows.Forms.Padding(0)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(105, 27)
        Me.datn.TabIndex = 4
        '
        'npatposs
        '
        Me.npatposs.BackColor = System.Drawing.Color.White
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(13, 315)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(170, 25)
        Me.npatposs.TabIndex = 0
        '
        'NCIVR
        '
        Me.NCIVR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NCIVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCIVR.GotFocusColor = System.Drawing.Color.Yellow
        Me.NCIVR.Location = New System.Drawing.Point(614, 241)
        Me.NCIVR.LostFocusColor = System.Drawing.Color.White
        Me.NCIVR.MaxLength = 6
        Me.NCIVR.Name = "NCIVR"
        Me.NCIVR.Size = New System.Drawing.Size(76, 25)
        Me.NCIVR.TabIndex = 18
        '
        'Indr
        '
        Me.Indr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Indr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Indr.Location = New System.Drawing.Point(126, 241)
        Me.Indr.LostFocusColor = System.Drawing.Color.White
        Me.Indr.MaxLength = 34
        Me.Indr.Name = "Indr"
        Me.Indr.Size = New System.Drawing.Size(464, 25)
        Me.Indr.TabIndex = 17
        '
        'Topr
        '
        Me.Topr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Topr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Topr.Location = New System.Drawing.Point(14, 241)
        Me.Topr.LostFocusColor = System.Drawing.Color.White
        Me.Topr.MaxLength = 6
        Me.Topr.Name = "Topr"
        Me.Topr.Size = New System.Drawing.Size(85, 25)
        Me.Topr.TabIndex = 16
        '
        'Capr
        '
        Me.Capr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Capr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Capr.Location = New System.Drawing.Point(651, 179)
        Me.Capr.LostFocusColor = System.Drawing.Color.White
        Me.Capr.MaxLength = 5
        Me.Capr.Name = "Capr"
        Me.Capr.Size = New System.Drawing.Size(71, 25)
        Me.Capr.TabIndex = 15
        '
        'Locr
        '
        Me.Locr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locr.Location = New System.Drawing.Point(365, 179)
        Me.Locr.LostFocusColor = System.Drawing.Color.White
        Me.Locr.MaxLength = 35
        Me.Locr.Name = "Locr"
        Me.Locr.Size = New System.Drawing.Size(218, 25)
        Me.Locr.TabIndex = 13
        '
        'Codf
        '
        Me.Codf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Codf.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codf.GotFocusColor = System.Drawing.Color.Yellow
        Me.Codf.Location = New System.Drawing.Point(14, 179)
        Me.Codf.LostFocusColor = System.Drawing.Color.White
        Me.Codf.MaxLength = 16
        Me.Codf.Name = "Codf"
        Me.Codf.Size = New System.Drawing.Size(193, 25)
        Me.Codf.TabIndex = 10
        '
        'Loce
        '
        Me.Loce.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Loce.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loce.GotFocusColor = System.Drawing.Color.Yellow
        Me.Loce.Location = New System.Drawing.Point(565, 117)
        Me.Loce.LostFocusColor = System.Drawing.Color.White
        Me.Loce.MaxLength = 22
        Me.Loce.Name = "Loce"
        Me.Loce.Size = New System.Drawing.Size(165, 25)
        Me.Loce.TabIndex = 8
        '
        'SiglaEst
        '
        Me.SiglaEst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SiglaEst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiglaEst.GotFocusColor = System.Drawing.Color.Yellow
        Me.SiglaEst.Location = New System.Drawing.Point(741, 117)
        Me.SiglaEst.LostFocusColor = System.Drawing.Color.White
        Me.SiglaEst.MaxLength = 3
        Me.SiglaEst.Name = "SiglaEst"
        Me.SiglaEst.Size = New System.Drawing.Size(64, 25)
        Me.SiglaEst.TabIndex = 9
        '
        'Locn
        '
        Me.Locn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locn.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locn.Location = New System.Drawing.Point(14, 117)
        Me.Locn.LostFocusColor = System.Drawing.Color.White
        Me.Locn.MaxLength = 35
        Me.Locn.Name = "Locn"
        Me.Locn.Size = New System.Drawing.Size(173, 25)
        Me.Locn.TabIndex = 5
        '
        'Cittadi
        '
        Me.Cittadi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cittadi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cittadi.GotFocusColor = System.Drawing.Color.Yellow
        Me.Cittadi.Location = New System.Drawing.Point(217, 179)
        Me.Cittadi.LostFocusColor = System.Drawing.Color.White
        Me.Cittadi.MaxLength = 20
        Me.Cittadi.Name = "Cittadi"
        Me.Cittadi.Size = New System.Drawing.Size(141, 25)
        Me.Cittadi.TabIndex = 12
        '
        'Nom
        '
        Me.Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom.GotFocusColor = System.Drawing.Color.Yellow
        Me.Nom.Location = New System.Drawing.Point(276, 55)
        Me.Nom.LostFocusColor = System.Drawing.Color.White
        Me.Nom.MaxLength = 35
        Me.Nom.Name = "Nom"
        Me.Nom.Size = New System.Drawing.Size(248, 25)
        Me.Nom.TabIndex = 1
        '
        'cog
        '
        Me.cog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cog.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cog.GotFocusColor = System.Drawing.Color.Yellow
        Me.cog.Location = New System.Drawing.Point(14, 55)
        Me.cog.LostFocusColor = System.Drawing.Color.White
        Me.cog.MaxLength = 35
        Me.cog.Name = "cog"
        Me.cog.Size = New System.Drawing.Size(248, 25)
        Me.cog.TabIndex = 0
        '
        'apriFile
        '
        Me.apriFile.FileName = "OpenFileDialog1"
        Me.apriFile.Filter = "File di Testo (txt)|*.txt "
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cod_ana"
        Me.DataGridViewTextBoxColumn1.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cogn"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn3.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nom"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn4.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "datan"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn5.HeaderText = "DATA NASCITA"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn6.HeaderText = "TIPO ISCRIZIONE"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 170
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "npatposs"
        Me.DataGridViewTextBoxColumn7.HeaderText = "N° PAT. POSS."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "categpat"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn8.HeaderText = "catpat"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "cod_ana"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn9.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "cogn"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn10.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "cogn"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn11.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "nom"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn12.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "npatposs"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn13.HeaderText = "N° PAT. POSS."
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 90
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "categpat"
        Me.DataGridViewTextBoxColumn14.HeaderText = "TIPO"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "elaborato"
        Me.DataGridViewTextBoxColumn15.HeaderText = "OK"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "dtel3"
        Me.DataGridViewTextBoxColumn16.HeaderText = "desc 3"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 40
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "tel1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "tel1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ubi1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "loc tel1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "cogn"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn19.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 150
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "nom"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn20.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 150
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "npatente"
        Me.DataGridViewTextBoxColumn21.HeaderText = "N° PAT. POSS."
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 400
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "codfis"
        Me.DataGridViewTextBoxColumn22.HeaderText = "cod. fiscale"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "dataelaborazione"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ELABORATO"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 90
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "elaborato"
        Me.DataGridViewTextBoxColumn24.HeaderText = "OK"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 40
        '
        'elecodELAB
        '
        Me.elecodELAB.DataPropertyName = "cod_ana"
        Me.elecodELAB.HeaderText = "codice"
        Me.elecodELAB.Name = "elecodELAB"
        Me.elecodELAB.ReadOnly = True
        Me.elecodELAB.Visible = False
        '
        'elencolELAB2
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elencolELAB2.DefaultCellStyle = DataGridViewCellStyle22
        Me.elencolELAB2.HeaderText = "N°"
        Me.elencolELAB2.Name = "elencolELAB2"
        Me.elencolELAB2.ReadOnly = True
        Me.elencolELAB2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elencolELAB2.Width = 40
        '
        'creaarchivio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1153, 688)
        Me.Controls.Add(Me.AnaRes)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "creaarchivio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Archivio Patenti"
        Me.base.ResumeLayout(False)
        Me.base.PerformLayout()
        Me.fraiscr.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ELEISCRITTIELAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picunCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanAbilit.ResumeLayout(False)
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
