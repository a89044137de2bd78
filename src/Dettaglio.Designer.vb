Partial Class dettaglio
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows.
    'Può essere modificata in Progettazione Windows.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Label60 = New Label()
        Label62 = New Label()
        AbiCE = New CheckBox()
        AbiC = New CheckBox()
        AbiD1E = New CheckBox()
        AbiD1 = New CheckBox()
        AbiC1E = New CheckBox()
        AbiC1 = New CheckBox()
        Label121 = New Label()
        Label122 = New Label()
        Label123 = New Label()
        Label127 = New Label()
        Label37 = New Label()
        Label38 = New Label()
        Label149 = New Label()
        GroupPatCQC = New GroupBox()
        DECRETO = New MyTextBox()
        MODULO = New MyTextBox()
        Label65 = New Label()
        Label69 = New Label()
        DINIZ = New MyTextBox()
        Label70 = New Label()
        DCOMUN = New MyTextBox()
        Label75 = New Label()
        tmpExtraxcqc = New MyTextBox()
        Label22 = New Label()
        txtsiglaciacqc = New MyTextBox()
        txtciaprovcqc = New MyTextBox()
        motirichcqc = New MyTextBox()
        scadpersonecqc = New MyTextBox()
        scadmercicqc = New MyTextBox()
        statoestcqc = New MyTextBox()
        tipocqcestera = New MyTextBox()
        provcorso = New MyTextBox()
        finecorso = New MyTextBox()
        tipocorso = New MyTextBox()
        tipocqc = New MyTextBox()
        Label151 = New Label()
        Label145 = New Label()
        protprecCQC = New MyTextBox()
        Label134 = New Label()
        Label133 = New Label()
        Label132 = New Label()
        Label128 = New Label()
        cqccardposscqc = New MyTextBox()
        AbiDE = New CheckBox()
        AbiD = New CheckBox()
        autcorso = New MyTextBox()
        protrichpat = New MyTextBox()
        cqcEstera = New MyTextBox()
        Label129 = New Label()
        npatpossCQC = New MyTextBox()
        Label130 = New Label()
        Label131 = New Label()
        Label144 = New Label()
        Label110 = New Label()
        Label126 = New Label()
        Label103 = New Label()
        Label39 = New Label()
        Label45 = New Label()
        Label48 = New Label()
        Label64 = New Label()
        Label96 = New Label()
        Label102 = New Label()
        Label95 = New Label()
        Label57 = New Label()
        Label61 = New Label()
        Label44 = New Label()
        Label46 = New Label()
        Label50 = New Label()
        Label51 = New Label()
        Label101 = New Label()
        CBtBE = New CheckBox()
        CBtDE = New CheckBox()
        CBtD1E = New CheckBox()
        CBtCE = New CheckBox()
        CBtC1E = New CheckBox()
        CBeDE = New CheckBox()
        CBeD1E = New CheckBox()
        CBeCE = New CheckBox()
        CBeC1E = New CheckBox()
        CBrDE = New CheckBox()
        CBpDE = New CheckBox()
        CBrD1E = New CheckBox()
        CBpD1E = New CheckBox()
        CBrBE = New CheckBox()
        CBrCE = New CheckBox()
        CBeBE = New CheckBox()
        ToolTip1 = New ToolTip(components)
        BtmAbiliI = New Button()
        BtmAbiliC = New Button()
        BtmAbiliD = New Button()
        BtnAcquisisci = New Button()
        btnProt = New Button()
        BtmAbiliR = New Button()
        btnVediAnnot = New Button()
        picDiacri = New PictureBox()
        diacritico = New CheckBox()
        RESPONSE = New RichTextBox()
        REQUEST = New RichTextBox()
        RichTextBox1 = New RichTextBox()
        CBpCE = New CheckBox()
        Label26 = New Label()
        Label42 = New Label()
        GroupInt = New GroupBox()
        Label76 = New Label()
        abieli = New MyTextBox()
        presteccod1 = New ComboBox()
        PRESTEC1 = New ComboBox()
        protPrec = New MyTextBox()
        TXTSIGLACIA = New MyTextBox()
        Label107 = New Label()
        Label54 = New Label()
        TXTPROVCIA = New MyTextBox()
        Label25 = New Label()
        DATCORCQC = New MyTextBox()
        cambio = New MyTextBox()
        patrich = New MyTextBox()
        Label33 = New Label()
        ncqccard = New MyTextBox()
        Label32 = New Label()
        Label53 = New Label()
        npatposs = New MyTextBox()
        AbiRich = New MyTextBox()
        abiPoss = New MyTextBox()
        Label52 = New Label()
        Label31 = New Label()
        Label30 = New Label()
        Label34 = New Label()
        Label41 = New Label()
        Label15 = New Label()
        Label27 = New Label()
        Label28 = New Label()
        presctecn = New ListBox()
        gMedico = New GroupBox()
        txtabcm = New MyTextBox()
        txtObbGui = New MyTextBox()
        txtreaz = New MyTextBox()
        txtExtraT = New MyTextBox()
        Label47 = New Label()
        Label35 = New Label()
        Label63 = New Label()
        Label24 = New Label()
        cbElimA = New CheckBox()
        cbElimAM = New CheckBox()
        Label23 = New Label()
        txtricvol = New MyTextBox()
        newscad = New MyTextBox()
        protmedico = New MyTextBox()
        notesani = New MyTextBox()
        txtdistanza = New MyTextBox()
        TXTVELOCITA = New MyTextBox()
        Label40 = New Label()
        dataVisita = New MyTextBox()
        codmed = New MyTextBox()
        Label29 = New Label()
        Label21 = New Label()
        Label68 = New Label()
        Label71 = New Label()
        Label72 = New Label()
        Label74 = New Label()
        Label67 = New Label()
        Label66 = New Label()
        Label73 = New Label()
        Label18 = New Label()
        Label20 = New Label()
        vAzione = New Label()
        gAutProt = New GroupBox()
        statorichiestacod = New ComboBox()
        ComboBox1 = New ComboBox()
        TIPRICH = New MyTextBox()
        Label77 = New Label()
        codcan = New MyTextBox()
        mctc = New MyTextBox()
        presentazione = New MyTextBox()
        approvazione = New MyTextBox()
        variazione = New MyTextBox()
        pagamento = New MyTextBox()
        statorichiesta = New MyTextBox()
        protoco = New MyTextBox()
        emissione = New MyTextBox()
        idpagamento = New MyTextBox()
        Label6 = New Label()
        Label5 = New Label()
        G = New Label()
        Label3 = New Label()
        Label2 = New Label()
        autosc = New MyTextBox()
        Label1 = New Label()
        Label14 = New Label()
        Label17 = New Label()
        Label12 = New Label()
        Label11 = New Label()
        Label10 = New Label()
        Label7 = New Label()
        Label4 = New Label()
        Label8 = New Label()
        Label16 = New Label()
        Label9 = New Label()
        Label13 = New Label()
        gAnagr = New GroupBox()
        Label78 = New Label()
        firma = New PictureBox()
        NCIVR = New MyTextBox()
        Indr = New MyTextBox()
        foto = New PictureBox()
        Topr = New MyTextBox()
        datanasc = New MyTextBox()
        codfisc = New MyTextBox()
        provostato = New MyTextBox()
        provr = New MyTextBox()
        Capr = New MyTextBox()
        Locn = New MyTextBox()
        Locr = New MyTextBox()
        sesso = New MyTextBox()
        Label19 = New Label()
        Nom = New MyTextBox()
        cog = New MyTextBox()
        CBrC1E = New CheckBox()
        CBeC = New CheckBox()
        CBpC = New CheckBox()
        CBeC1 = New CheckBox()
        CBeB = New CheckBox()
        CBrC1 = New CheckBox()
        Label81 = New Label()
        Label82 = New Label()
        CBeB1 = New CheckBox()
        Label85 = New Label()
        Label87 = New Label()
        Label88 = New Label()
        Label79 = New Label()
        CBpC1E = New CheckBox()
        CBrD = New CheckBox()
        CBeD = New CheckBox()
        CBrD1 = New CheckBox()
        CBeD1 = New CheckBox()
        CBpD1 = New CheckBox()
        CBrC = New CheckBox()
        Label86 = New Label()
        CBpD = New CheckBox()
        CBpC1 = New CheckBox()
        anomalie = New ListBox()
        BtmBack = New Button()
        gbAnomalie = New GroupBox()
        [base] = New Panel()
        GroupCert = New GroupBox()
        noteRich = New MyTextBox()
        cmLocvisita = New MyTextBox()
        Label56 = New Label()
        cmAbiposs = New MyTextBox()
        Label55 = New Label()
        Label49 = New Label()
        cmann5 = New MyTextBox()
        cmann4 = New MyTextBox()
        cmann3 = New MyTextBox()
        cmann2 = New MyTextBox()
        cmann1 = New MyTextBox()
        Label36 = New Label()
        cmTipdoc = New MyTextBox()
        cmLuogodoc = New MyTextBox()
        cmemidoc = New MyTextBox()
        cmEmail = New MyTextBox()
        cmtelefono = New MyTextBox()
        cmScaddoc = New MyTextBox()
        cmPatrich = New MyTextBox()
        cmNdoc = New MyTextBox()
        cmPatposs = New MyTextBox()
        groupRIN = New GroupBox()
        emissR = New MyTextBox()
        provspedR = New MyTextBox()
        provv = New MyTextBox()
        indiSpedR = New MyTextBox()
        Label92 = New Label()
        Label91 = New Label()
        Locv = New MyTextBox()
        Label99 = New Label()
        Label97 = New Label()
        ncivSpedR = New MyTextBox()
        topoSpedR = New MyTextBox()
        CapSpedR = New MyTextBox()
        LocSpedR = New MyTextBox()
        Label90 = New Label()
        Label93 = New Label()
        Label94 = New Label()
        AbiPossR = New MyTextBox()
        Label98 = New Label()
        NpatpossR = New MyTextBox()
        Label100 = New Label()
        Label89 = New Label()
        GroupDup = New GroupBox()
        provspedD = New MyTextBox()
        corsinidup = New MyTextBox()
        staest = New MyTextBox()
        ncivspedD = New MyTextBox()
        indispedD = New MyTextBox()
        topospedD = New MyTextBox()
        capspedD = New MyTextBox()
        LocSpedD = New MyTextBox()
        panconv = New Panel()
        scadpatest = New MyTextBox()
        NpatEstC = New MyTextBox()
        AbiPossC = New MyTextBox()
        AbiElimC = New MyTextBox()
        AbiRichC = New MyTextBox()
        ncqccardC = New MyTextBox()
        NpatpossC = New MyTextBox()
        pandup = New Panel()
        corsndecdup = New MyTextBox()
        corsdcomdup = New MyTextBox()
        corscqcdup = New MyTextBox()
        Label109 = New Label()
        Label43 = New Label()
        corsprovdup = New MyTextBox()
        corsfinedup = New MyTextBox()
        corstipodup = New MyTextBox()
        Label104 = New Label()
        Label105 = New Label()
        Label106 = New Label()
        corsautdup = New MyTextBox()
        Label108 = New Label()
        abieliD = New MyTextBox()
        abipossD = New MyTextBox()
        ncqccardD = New MyTextBox()
        npatpossD = New MyTextBox()
        Label83 = New Label()
        Label84 = New Label()
        corsmoddup = New MyTextBox()
        Label139 = New Label()
        Label59 = New Label()
        Label58 = New Label()
        CBpA = New CheckBox()
        CBrB = New CheckBox()
        CBrA = New CheckBox()
        CBpB = New CheckBox()
        CBeA = New CheckBox()
        CBpA2 = New CheckBox()
        CBrB1 = New CheckBox()
        CBpB1 = New CheckBox()
        CBrA2 = New CheckBox()
        CBeA2 = New CheckBox()
        CBeA1 = New CheckBox()
        CBeAM = New CheckBox()
        CBrA1 = New CheckBox()
        CBpA1 = New CheckBox()
        CBrAM = New CheckBox()
        CBpAM = New CheckBox()
        CBpBE = New CheckBox()
        PanAbilit = New Panel()
        dataDE = New MyTextBox()
        dataD1E = New MyTextBox()
        dataCE = New MyTextBox()
        dataC1E = New MyTextBox()
        dataBE = New MyTextBox()
        dataD = New MyTextBox()
        dataD1 = New MyTextBox()
        dataC = New MyTextBox()
        dataC1 = New MyTextBox()
        dataB = New MyTextBox()
        dataB1 = New MyTextBox()
        dataA = New MyTextBox()
        dataA2 = New MyTextBox()
        dataA1 = New MyTextBox()
        dataAM = New MyTextBox()
        ann1DE = New MyTextBox()
        ann2DE = New MyTextBox()
        ann3DE = New MyTextBox()
        ann4DE = New MyTextBox()
        ann5DE = New MyTextBox()
        ann1D1E = New MyTextBox()
        ann2D1E = New MyTextBox()
        ann3D1E = New MyTextBox()
        ann4D1E = New MyTextBox()
        ann5D1E = New MyTextBox()
        ann1CE = New MyTextBox()
        ann2CE = New MyTextBox()
        ann3CE = New MyTextBox()
        ann4CE = New MyTextBox()
        ann5CE = New MyTextBox()
        ann1C1E = New MyTextBox()
        ann2C1E = New MyTextBox()
        ann3C1E = New MyTextBox()
        ann4C1E = New MyTextBox()
        ann5C1E = New MyTextBox()
        ann1BE = New MyTextBox()
        ann2BE = New MyTextBox()
        ann3BE = New MyTextBox()
        ann4BE = New MyTextBox()
        ann5BE = New MyTextBox()
        ann1D = New MyTextBox()
        ann2D = New MyTextBox()
        ann3D = New MyTextBox()
        ann4D = New MyTextBox()
        ann5D = New MyTextBox()
        ann1D1 = New MyTextBox()
        ann2D1 = New MyTextBox()
        ann3D1 = New MyTextBox()
        ann4D1 = New MyTextBox()
        ann5D1 = New MyTextBox()
        ann1C = New MyTextBox()
        ann2C = New MyTextBox()
        ann3C = New MyTextBox()
        ann4C = New MyTextBox()
        ann5C = New MyTextBox()
        ann1C1 = New MyTextBox()
        ann2C1 = New MyTextBox()
        ann3C1 = New MyTextBox()
        ann4C1 = New MyTextBox()
        ann5C1 = New MyTextBox()
        ann1B = New MyTextBox()
        ann2B = New MyTextBox()
        ann3B = New MyTextBox()
        ann4B = New MyTextBox()
        ann5B = New MyTextBox()
        ann1B1 = New MyTextBox()
        ann2B1 = New MyTextBox()
        ann3B1 = New MyTextBox()
        ann4B1 = New MyTextBox()
        ann5B1 = New MyTextBox()
        ann1A = New MyTextBox()
        ann2A = New MyTextBox()
        ann3A = New MyTextBox()
        ann4A = New MyTextBox()
        ann5A = New MyTextBox()
        ann1A2 = New MyTextBox()
        ann2A2 = New MyTextBox()
        ann3A2 = New MyTextBox()
        ann4A2 = New MyTextBox()
        ann5A2 = New MyTextBox()
        ann1A1 = New MyTextBox()
        ann2A1 = New MyTextBox()
        ann3A1 = New MyTextBox()
        ann4A1 = New MyTextBox()
        ann5A1 = New MyTextBox()
        ann1AM = New MyTextBox()
        ann2AM = New MyTextBox()
        ann3AM = New MyTextBox()
        ann4AM = New MyTextBox()
        ann5AM = New MyTextBox()
        GAbilitazioni = New GroupBox()
        Button5 = New Button()
        tPatEli = New MyTextBox()
        tPatrich = New MyTextBox()
        tPatPoss = New MyTextBox()
        provspedcqc = New MyTextBox()
        ncivspedcqc = New MyTextBox()
        indispedcqc = New MyTextBox()
        topospedcqc = New MyTextBox()
        capspedcqc = New MyTextBox()
        locspedcqc = New MyTextBox()
        DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn15 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn16 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
        GroupPatCQC.SuspendLayout()
        CType(picDiacri, ComponentModel.ISupportInitialize).BeginInit()
        GroupInt.SuspendLayout()
        gMedico.SuspendLayout()
        gAutProt.SuspendLayout()
        gAnagr.SuspendLayout()
        CType(firma, ComponentModel.ISupportInitialize).BeginInit()
        CType(foto, ComponentModel.ISupportInitialize).BeginInit()
        gbAnomalie.SuspendLayout()
        [base].SuspendLayout()
        GroupCert.SuspendLayout()
        groupRIN.SuspendLayout()
        GroupDup.SuspendLayout()
        panconv.SuspendLayout()
        pandup.SuspendLayout()
        PanAbilit.SuspendLayout()
        GAbilitazioni.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label60
        ' 
        Label60.BackColor = Color.FromArgb(CByte(255), CByte(215), CByte(255))
        Label60.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label60.ForeColor = Color.White
        Label60.Location = New Point(218, 3)
        Label60.Name = "Label60"
        Label60.Size = New Size(30, 28)
        Label60.TabIndex = 159
        Label60.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label62
        ' 
        Label62.BackColor = Color.FromArgb(CByte(255), CByte(215), CByte(255))
        Label62.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label62.ForeColor = Color.White
        Label62.Location = New Point(215, 33)
        Label62.Name = "Label62"
        Label62.Size = New Size(22, 357)
        Label62.TabIndex = 158
        Label62.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' AbiCE
        ' 
        AbiCE.AutoSize = True
        AbiCE.CheckAlign = ContentAlignment.TopCenter
        AbiCE.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiCE.ForeColor = Color.White
        AbiCE.Location = New Point(928, 123)
        AbiCE.Name = "AbiCE"
        AbiCE.Size = New Size(41, 40)
        AbiCE.TabIndex = 17
        AbiCE.Text = "CE"
        AbiCE.UseVisualStyleBackColor = True
        ' 
        ' AbiC
        ' 
        AbiC.AutoSize = True
        AbiC.CheckAlign = ContentAlignment.TopCenter
        AbiC.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiC.ForeColor = Color.White
        AbiC.Location = New Point(879, 123)
        AbiC.Name = "AbiC"
        AbiC.Size = New Size(28, 40)
        AbiC.TabIndex = 16
        AbiC.Text = "C"
        AbiC.UseVisualStyleBackColor = True
        ' 
        ' AbiD1E
        ' 
        AbiD1E.AutoSize = True
        AbiD1E.CheckAlign = ContentAlignment.TopCenter
        AbiD1E.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiD1E.ForeColor = Color.White
        AbiD1E.Location = New Point(815, 123)
        AbiD1E.Name = "AbiD1E"
        AbiD1E.Size = New Size(51, 40)
        AbiD1E.TabIndex = 15
        AbiD1E.Text = "D1E"
        AbiD1E.UseVisualStyleBackColor = True
        ' 
        ' AbiD1
        ' 
        AbiD1.AutoSize = True
        AbiD1.CheckAlign = ContentAlignment.TopCenter
        AbiD1.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiD1.ForeColor = Color.White
        AbiD1.Location = New Point(763, 123)
        AbiD1.Name = "AbiD1"
        AbiD1.Size = New Size(38, 40)
        AbiD1.TabIndex = 14
        AbiD1.Text = "D1"
        AbiD1.UseVisualStyleBackColor = True
        ' 
        ' AbiC1E
        ' 
        AbiC1E.AutoSize = True
        AbiC1E.CheckAlign = ContentAlignment.TopCenter
        AbiC1E.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiC1E.ForeColor = Color.White
        AbiC1E.Location = New Point(703, 123)
        AbiC1E.Name = "AbiC1E"
        AbiC1E.Size = New Size(51, 40)
        AbiC1E.TabIndex = 13
        AbiC1E.Text = "C1E"
        AbiC1E.UseVisualStyleBackColor = True
        ' 
        ' AbiC1
        ' 
        AbiC1.AutoSize = True
        AbiC1.CheckAlign = ContentAlignment.TopCenter
        AbiC1.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiC1.ForeColor = Color.White
        AbiC1.Location = New Point(652, 123)
        AbiC1.Name = "AbiC1"
        AbiC1.Size = New Size(38, 40)
        AbiC1.TabIndex = 12
        AbiC1.Text = "C1"
        AbiC1.UseVisualStyleBackColor = True
        ' 
        ' Label121
        ' 
        Label121.BackColor = Color.Transparent
        Label121.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CByte(0))
        Label121.ForeColor = Color.Yellow
        Label121.Location = New Point(660, 98)
        Label121.Name = "Label121"
        Label121.Size = New Size(431, 22)
        Label121.TabIndex = 82
        Label121.Text = " ABILITAZIONI SUP. PATENTE POSSEDUTA"
        ' 
        ' Label122
        ' 
        Label122.AutoSize = True
        Label122.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label122.ForeColor = Color.White
        Label122.Location = New Point(827, 266)
        Label122.Name = "Label122"
        Label122.Size = New Size(103, 17)
        Label122.TabIndex = 80
        Label122.Text = "SCAD. MERCI"
        Label122.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label123
        ' 
        Label123.AutoSize = True
        Label123.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label123.ForeColor = Color.White
        Label123.Location = New Point(709, 181)
        Label123.Name = "Label123"
        Label123.Size = New Size(83, 17)
        Label123.TabIndex = 77
        Label123.Text = "DATA FINE"
        ' 
        ' Label127
        ' 
        Label127.AutoSize = True
        Label127.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label127.ForeColor = Color.White
        Label127.Location = New Point(988, 38)
        Label127.Name = "Label127"
        Label127.Size = New Size(104, 17)
        Label127.TabIndex = 66
        Label127.Text = "N. CQC CARD"
        Label127.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label37
        ' 
        Label37.AutoSize = True
        Label37.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label37.ForeColor = Color.White
        Label37.Location = New Point(330, 113)
        Label37.Name = "Label37"
        Label37.Size = New Size(92, 17)
        Label37.TabIndex = 115
        Label37.Text = "SIGLA C.I.A."
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label38.ForeColor = Color.White
        Label38.Location = New Point(151, 113)
        Label38.Name = "Label38"
        Label38.Size = New Size(175, 17)
        Label38.TabIndex = 114
        Label38.Text = "PROV. CENTRO ISTRUZ."
        ' 
        ' Label149
        ' 
        Label149.AutoSize = True
        Label149.BackColor = Color.Transparent
        Label149.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CByte(0))
        Label149.ForeColor = Color.Yellow
        Label149.Location = New Point(19, 236)
        Label149.Name = "Label149"
        Label149.Size = New Size(151, 17)
        Label149.TabIndex = 111
        Label149.Text = " DATI CQC ESTERA"
        ' 
        ' GroupPatCQC
        ' 
        GroupPatCQC.BackColor = Color.Navy
        GroupPatCQC.Controls.Add(DECRETO)
        GroupPatCQC.Controls.Add(MODULO)
        GroupPatCQC.Controls.Add(Label65)
        GroupPatCQC.Controls.Add(Label69)
        GroupPatCQC.Controls.Add(DINIZ)
        GroupPatCQC.Controls.Add(Label70)
        GroupPatCQC.Controls.Add(DCOMUN)
        GroupPatCQC.Controls.Add(Label75)
        GroupPatCQC.Controls.Add(tmpExtraxcqc)
        GroupPatCQC.Controls.Add(Label22)
        GroupPatCQC.Controls.Add(txtsiglaciacqc)
        GroupPatCQC.Controls.Add(Label37)
        GroupPatCQC.Controls.Add(txtciaprovcqc)
        GroupPatCQC.Controls.Add(Label38)
        GroupPatCQC.Controls.Add(motirichcqc)
        GroupPatCQC.Controls.Add(scadpersonecqc)
        GroupPatCQC.Controls.Add(scadmercicqc)
        GroupPatCQC.Controls.Add(statoestcqc)
        GroupPatCQC.Controls.Add(tipocqcestera)
        GroupPatCQC.Controls.Add(provcorso)
        GroupPatCQC.Controls.Add(finecorso)
        GroupPatCQC.Controls.Add(tipocorso)
        GroupPatCQC.Controls.Add(tipocqc)
        GroupPatCQC.Controls.Add(Label149)
        GroupPatCQC.Controls.Add(Label151)
        GroupPatCQC.Controls.Add(Label145)
        GroupPatCQC.Controls.Add(protprecCQC)
        GroupPatCQC.Controls.Add(Label134)
        GroupPatCQC.Controls.Add(Label133)
        GroupPatCQC.Controls.Add(Label132)
        GroupPatCQC.Controls.Add(Label128)
        GroupPatCQC.Controls.Add(cqccardposscqc)
        GroupPatCQC.Controls.Add(AbiDE)
        GroupPatCQC.Controls.Add(AbiD)
        GroupPatCQC.Controls.Add(AbiCE)
        GroupPatCQC.Controls.Add(AbiC)
        GroupPatCQC.Controls.Add(AbiD1E)
        GroupPatCQC.Controls.Add(AbiD1)
        GroupPatCQC.Controls.Add(AbiC1E)
        GroupPatCQC.Controls.Add(AbiC1)
        GroupPatCQC.Controls.Add(Label121)
        GroupPatCQC.Controls.Add(Label122)
        GroupPatCQC.Controls.Add(Label123)
        GroupPatCQC.Controls.Add(autcorso)
        GroupPatCQC.Controls.Add(protrichpat)
        GroupPatCQC.Controls.Add(Label127)
        GroupPatCQC.Controls.Add(cqcEstera)
        GroupPatCQC.Controls.Add(Label129)
        GroupPatCQC.Controls.Add(npatpossCQC)
        GroupPatCQC.Controls.Add(Label130)
        GroupPatCQC.Controls.Add(Label131)
        GroupPatCQC.Controls.Add(Label144)
        GroupPatCQC.Controls.Add(Label110)
        GroupPatCQC.Controls.Add(Label126)
        GroupPatCQC.Font = New Font("Times New Roman", 15.75F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        GroupPatCQC.ForeColor = Color.Yellow
        GroupPatCQC.Location = New Point(12, 307)
        GroupPatCQC.Name = "GroupPatCQC"
        GroupPatCQC.Size = New Size(1127, 315)
        GroupPatCQC.TabIndex = 2
        GroupPatCQC.TabStop = False
        GroupPatCQC.Text = " Dati Richiesta "
        GroupPatCQC.Visible = False
        ' 
        ' DECRETO
        ' 
        DECRETO.CharacterCasing = CharacterCasing.Upper
        DECRETO.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DECRETO.GotFocusColor = Color.Yellow
        DECRETO.Location = New Point(224, 198)
        DECRETO.LostFocusColor = Color.White
        DECRETO.MaxLength = 35
        DECRETO.Name = "DECRETO"
        DECRETO.ReadOnly = True
        DECRETO.Size = New Size(134, 25)
        DECRETO.TabIndex = 21
        ' 
        ' MODULO
        ' 
        MODULO.CharacterCasing = CharacterCasing.Upper
        MODULO.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        MODULO.GotFocusColor = Color.Yellow
        MODULO.Location = New Point(19, 198)
        MODULO.LostFocusColor = Color.White
        MODULO.MaxLength = 35
        MODULO.Name = "MODULO"
        MODULO.ReadOnly = True
        MODULO.Size = New Size(151, 25)
        MODULO.TabIndex = 20
        ' 
        ' Label65
        ' 
        Label65.AutoSize = True
        Label65.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label65.ForeColor = Color.White
        Label65.Location = New Point(222, 180)
        Label65.Name = "Label65"
        Label65.Size = New Size(136, 17)
        Label65.TabIndex = 143
        Label65.Text = "NUOVO DECRETO"
        ' 
        ' Label69
        ' 
        Label69.AutoSize = True
        Label69.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label69.ForeColor = Color.White
        Label69.Location = New Point(16, 180)
        Label69.Name = "Label69"
        Label69.Size = New Size(112, 17)
        Label69.TabIndex = 142
        Label69.Text = "TIPO MODULO"
        ' 
        ' DINIZ
        ' 
        DINIZ.CharacterCasing = CharacterCasing.Upper
        DINIZ.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DINIZ.GotFocusColor = Color.Yellow
        DINIZ.Location = New Point(558, 198)
        DINIZ.LostFocusColor = Color.White
        DINIZ.MaxLength = 35
        DINIZ.Name = "DINIZ"
        DINIZ.ReadOnly = True
        DINIZ.Size = New Size(113, 25)
        DINIZ.TabIndex = 23
        ' 
        ' Label70
        ' 
        Label70.AutoSize = True
        Label70.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label70.ForeColor = Color.White
        Label70.Location = New Point(556, 180)
        Label70.Name = "Label70"
        Label70.Size = New Size(96, 17)
        Label70.TabIndex = 141
        Label70.Text = "DATA INIZIO"
        Label70.TextAlign = ContentAlignment.TopCenter
        ' 
        ' DCOMUN
        ' 
        DCOMUN.CharacterCasing = CharacterCasing.Upper
        DCOMUN.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DCOMUN.GotFocusColor = Color.Yellow
        DCOMUN.Location = New Point(406, 198)
        DCOMUN.LostFocusColor = Color.White
        DCOMUN.MaxLength = 35
        DCOMUN.Name = "DCOMUN"
        DCOMUN.ReadOnly = True
        DCOMUN.Size = New Size(113, 25)
        DCOMUN.TabIndex = 22
        ' 
        ' Label75
        ' 
        Label75.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label75.ForeColor = Color.White
        Label75.Location = New Point(407, 163)
        Label75.Name = "Label75"
        Label75.Size = New Size(108, 35)
        Label75.TabIndex = 140
        Label75.Text = "DATA COMUNICAZ."
        Label75.TextAlign = ContentAlignment.TopCenter
        ' 
        ' tmpExtraxcqc
        ' 
        tmpExtraxcqc.CharacterCasing = CharacterCasing.Upper
        tmpExtraxcqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        tmpExtraxcqc.GotFocusColor = Color.Yellow
        tmpExtraxcqc.Location = New Point(450, 55)
        tmpExtraxcqc.LostFocusColor = Color.White
        tmpExtraxcqc.MaxLength = 6
        tmpExtraxcqc.Name = "tmpExtraxcqc"
        tmpExtraxcqc.ReadOnly = True
        tmpExtraxcqc.Size = New Size(78, 25)
        tmpExtraxcqc.TabIndex = 2
        ' 
        ' Label22
        ' 
        Label22.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = Color.White
        Label22.Location = New Point(430, 18)
        Label22.Name = "Label22"
        Label22.Size = New Size(125, 39)
        Label22.TabIndex = 130
        Label22.Text = "TEMPO EXTRA PROVA TEORIA"
        Label22.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' txtsiglaciacqc
        ' 
        txtsiglaciacqc.CharacterCasing = CharacterCasing.Upper
        txtsiglaciacqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtsiglaciacqc.GotFocusColor = Color.Yellow
        txtsiglaciacqc.Location = New Point(332, 130)
        txtsiglaciacqc.LostFocusColor = Color.White
        txtsiglaciacqc.MaxLength = 50
        txtsiglaciacqc.Name = "txtsiglaciacqc"
        txtsiglaciacqc.ReadOnly = True
        txtsiglaciacqc.Size = New Size(86, 25)
        txtsiglaciacqc.TabIndex = 9
        ' 
        ' txtciaprovcqc
        ' 
        txtciaprovcqc.CharacterCasing = CharacterCasing.Upper
        txtciaprovcqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtciaprovcqc.GotFocusColor = Color.Yellow
        txtciaprovcqc.Location = New Point(152, 130)
        txtciaprovcqc.LostFocusColor = Color.White
        txtciaprovcqc.MaxLength = 50
        txtciaprovcqc.Name = "txtciaprovcqc"
        txtciaprovcqc.ReadOnly = True
        txtciaprovcqc.Size = New Size(166, 25)
        txtciaprovcqc.TabIndex = 8
        ' 
        ' motirichcqc
        ' 
        motirichcqc.CharacterCasing = CharacterCasing.Upper
        motirichcqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        motirichcqc.GotFocusColor = Color.Yellow
        motirichcqc.Location = New Point(20, 55)
        motirichcqc.LostFocusColor = Color.White
        motirichcqc.MaxLength = 10
        motirichcqc.Name = "motirichcqc"
        motirichcqc.ReadOnly = True
        motirichcqc.Size = New Size(215, 25)
        motirichcqc.TabIndex = 0
        ' 
        ' scadpersonecqc
        ' 
        scadpersonecqc.CharacterCasing = CharacterCasing.Upper
        scadpersonecqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        scadpersonecqc.GotFocusColor = Color.Yellow
        scadpersonecqc.Location = New Point(983, 283)
        scadpersonecqc.LostFocusColor = Color.White
        scadpersonecqc.MaxLength = 10
        scadpersonecqc.Name = "scadpersonecqc"
        scadpersonecqc.ReadOnly = True
        scadpersonecqc.Size = New Size(123, 25)
        scadpersonecqc.TabIndex = 25
        ' 
        ' scadmercicqc
        ' 
        scadmercicqc.CharacterCasing = CharacterCasing.Upper
        scadmercicqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        scadmercicqc.GotFocusColor = Color.Yellow
        scadmercicqc.Location = New Point(828, 283)
        scadmercicqc.LostFocusColor = Color.White
        scadmercicqc.MaxLength = 10
        scadmercicqc.Name = "scadmercicqc"
        scadmercicqc.ReadOnly = True
        scadmercicqc.Size = New Size(123, 25)
        scadmercicqc.TabIndex = 24
        ' 
        ' statoestcqc
        ' 
        statoestcqc.CharacterCasing = CharacterCasing.Upper
        statoestcqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        statoestcqc.GotFocusColor = Color.Yellow
        statoestcqc.Location = New Point(415, 283)
        statoestcqc.LostFocusColor = Color.White
        statoestcqc.MaxLength = 35
        statoestcqc.Name = "statoestcqc"
        statoestcqc.ReadOnly = True
        statoestcqc.Size = New Size(366, 25)
        statoestcqc.TabIndex = 23
        ' 
        ' tipocqcestera
        ' 
        tipocqcestera.CharacterCasing = CharacterCasing.Upper
        tipocqcestera.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        tipocqcestera.GotFocusColor = Color.Yellow
        tipocqcestera.Location = New Point(157, 283)
        tipocqcestera.LostFocusColor = Color.White
        tipocqcestera.MaxLength = 10
        tipocqcestera.Name = "tipocqcestera"
        tipocqcestera.ReadOnly = True
        tipocqcestera.Size = New Size(220, 25)
        tipocqcestera.TabIndex = 22
        ' 
        ' provcorso
        ' 
        provcorso.CharacterCasing = CharacterCasing.Upper
        provcorso.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        provcorso.GotFocusColor = Color.Yellow
        provcorso.Location = New Point(577, 131)
        provcorso.LostFocusColor = Color.White
        provcorso.MaxLength = 4
        provcorso.Name = "provcorso"
        provcorso.ReadOnly = True
        provcorso.Size = New Size(31, 25)
        provcorso.TabIndex = 11
        ' 
        ' finecorso
        ' 
        finecorso.CharacterCasing = CharacterCasing.Upper
        finecorso.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        finecorso.GotFocusColor = Color.Yellow
        finecorso.Location = New Point(709, 198)
        finecorso.LostFocusColor = Color.White
        finecorso.MaxLength = 10
        finecorso.Name = "finecorso"
        finecorso.ReadOnly = True
        finecorso.Size = New Size(113, 25)
        finecorso.TabIndex = 24
        ' 
        ' tipocorso
        ' 
        tipocorso.CharacterCasing = CharacterCasing.Upper
        tipocorso.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        tipocorso.GotFocusColor = Color.Yellow
        tipocorso.Location = New Point(20, 130)
        tipocorso.LostFocusColor = Color.White
        tipocorso.MaxLength = 10
        tipocorso.Name = "tipocorso"
        tipocorso.ReadOnly = True
        tipocorso.Size = New Size(102, 25)
        tipocorso.TabIndex = 7
        ' 
        ' tipocqc
        ' 
        tipocqc.CharacterCasing = CharacterCasing.Upper
        tipocqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        tipocqc.GotFocusColor = Color.Yellow
        tipocqc.Location = New Point(257, 55)
        tipocqc.LostFocusColor = Color.White
        tipocqc.MaxLength = 10
        tipocqc.Name = "tipocqc"
        tipocqc.ReadOnly = True
        tipocqc.Size = New Size(160, 25)
        tipocqc.TabIndex = 1
        ' 
        ' Label151
        ' 
        Label151.AutoSize = True
        Label151.BackColor = Color.Transparent
        Label151.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CByte(0))
        Label151.ForeColor = Color.Yellow
        Label151.Location = New Point(20, 89)
        Label151.Name = "Label151"
        Label151.Size = New Size(145, 17)
        Label151.TabIndex = 110
        Label151.Text = " DATI DEL CORSO "
        ' 
        ' Label145
        ' 
        Label145.AutoSize = True
        Label145.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label145.ForeColor = Color.White
        Label145.Location = New Point(20, 113)
        Label145.Name = "Label145"
        Label145.Size = New Size(42, 17)
        Label145.TabIndex = 107
        Label145.Text = "TIPO"
        ' 
        ' protprecCQC
        ' 
        protprecCQC.CharacterCasing = CharacterCasing.Upper
        protprecCQC.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        protprecCQC.GotFocusColor = Color.Yellow
        protprecCQC.Location = New Point(570, 55)
        protprecCQC.LostFocusColor = Color.White
        protprecCQC.MaxLength = 10
        protprecCQC.Name = "protprecCQC"
        protprecCQC.ReadOnly = True
        protprecCQC.Size = New Size(105, 25)
        protprecCQC.TabIndex = 3
        ' 
        ' Label134
        ' 
        Label134.AutoSize = True
        Label134.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label134.ForeColor = Color.White
        Label134.Location = New Point(982, 266)
        Label134.Name = "Label134"
        Label134.Size = New Size(123, 17)
        Label134.TabIndex = 103
        Label134.Text = "SCAD. PERSONE"
        Label134.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label133
        ' 
        Label133.AutoSize = True
        Label133.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label133.ForeColor = Color.White
        Label133.Location = New Point(412, 266)
        Label133.Name = "Label133"
        Label133.Size = New Size(206, 17)
        Label133.TabIndex = 101
        Label133.Text = "STATO ESTERO DI RILASCIO"
        ' 
        ' Label132
        ' 
        Label132.AutoSize = True
        Label132.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label132.ForeColor = Color.White
        Label132.Location = New Point(155, 266)
        Label132.Name = "Label132"
        Label132.Size = New Size(137, 17)
        Label132.TabIndex = 99
        Label132.Text = "TIPO CQC ESTERA"
        ' 
        ' Label128
        ' 
        Label128.AutoSize = True
        Label128.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label128.ForeColor = Color.White
        Label128.Location = New Point(19, 266)
        Label128.Name = "Label128"
        Label128.Size = New Size(93, 17)
        Label128.TabIndex = 18
        Label128.Text = "N° CQC EST."
        ' 
        ' cqccardposscqc
        ' 
        cqccardposscqc.CharacterCasing = CharacterCasing.Upper
        cqccardposscqc.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cqccardposscqc.GotFocusColor = Color.Yellow
        cqccardposscqc.Location = New Point(989, 55)
        cqccardposscqc.LostFocusColor = Color.White
        cqccardposscqc.MaxLength = 10
        cqccardposscqc.Name = "cqccardposscqc"
        cqccardposscqc.ReadOnly = True
        cqccardposscqc.Size = New Size(117, 25)
        cqccardposscqc.TabIndex = 6
        ' 
        ' AbiDE
        ' 
        AbiDE.AutoSize = True
        AbiDE.CheckAlign = ContentAlignment.TopCenter
        AbiDE.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiDE.ForeColor = Color.White
        AbiDE.Location = New Point(1031, 123)
        AbiDE.Name = "AbiDE"
        AbiDE.Size = New Size(41, 40)
        AbiDE.TabIndex = 19
        AbiDE.Text = "DE"
        AbiDE.UseVisualStyleBackColor = True
        ' 
        ' AbiD
        ' 
        AbiD.AutoSize = True
        AbiD.CheckAlign = ContentAlignment.TopCenter
        AbiD.Font = New Font("Times New Roman", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        AbiD.ForeColor = Color.White
        AbiD.Location = New Point(988, 123)
        AbiD.Name = "AbiD"
        AbiD.Size = New Size(28, 40)
        AbiD.TabIndex = 18
        AbiD.Text = "D"
        AbiD.UseVisualStyleBackColor = True
        ' 
        ' autcorso
        ' 
        autcorso.CharacterCasing = CharacterCasing.Upper
        autcorso.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        autcorso.GotFocusColor = Color.Yellow
        autcorso.Location = New Point(499, 131)
        autcorso.LostFocusColor = Color.White
        autcorso.MaxLength = 4
        autcorso.Name = "autcorso"
        autcorso.ReadOnly = True
        autcorso.Size = New Size(69, 25)
        autcorso.TabIndex = 10
        ' 
        ' protrichpat
        ' 
        protrichpat.CharacterCasing = CharacterCasing.Upper
        protrichpat.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        protrichpat.GotFocusColor = Color.Yellow
        protrichpat.Location = New Point(704, 55)
        protrichpat.LostFocusColor = Color.White
        protrichpat.MaxLength = 10
        protrichpat.Name = "protrichpat"
        protrichpat.ReadOnly = True
        protrichpat.Size = New Size(105, 25)
        protrichpat.TabIndex = 4
        ' 
        ' cqcEstera
        ' 
        cqcEstera.CharacterCasing = CharacterCasing.Upper
        cqcEstera.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cqcEstera.GotFocusColor = Color.Yellow
        cqcEstera.Location = New Point(18, 283)
        cqcEstera.LostFocusColor = Color.White
        cqcEstera.MaxLength = 12
        cqcEstera.Name = "cqcEstera"
        cqcEstera.ReadOnly = True
        cqcEstera.Size = New Size(118, 25)
        cqcEstera.TabIndex = 21
        ' 
        ' Label129
        ' 
        Label129.AutoSize = True
        Label129.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label129.ForeColor = Color.White
        Label129.Location = New Point(254, 38)
        Label129.Name = "Label129"
        Label129.Size = New Size(77, 17)
        Label129.TabIndex = 54
        Label129.Text = "TIPO CQC"
        Label129.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' npatpossCQC
        ' 
        npatpossCQC.CharacterCasing = CharacterCasing.Upper
        npatpossCQC.Font = New Font("Times New Roman", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        npatpossCQC.GotFocusColor = Color.Yellow
        npatpossCQC.Location = New Point(838, 55)
        npatpossCQC.LostFocusColor = Color.White
        npatpossCQC.MaxLength = 10
        npatpossCQC.Name = "npatpossCQC"
        npatpossCQC.ReadOnly = True
        npatpossCQC.Size = New Size(126, 25)
        npatpossCQC.TabIndex = 5
        ' 
        ' Label130
        ' 
        Label130.AutoSize = True
        Label130.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label130.ForeColor = Color.White
        Label130.Location = New Point(837, 38)
        Label130.Name = "Label130"
        Label130.Size = New Size(106, 17)
        Label130.TabIndex = 44
        Label130.Text = "N°  PAT. POSS."
        Label130.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label131
        ' 
        Label131.AutoSize = True
        Label131.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label131.ForeColor = Color.White
        Label131.Location = New Point(21, 38)
        Label131.Name = "Label131"
        Label131.Size = New Size(201, 17)
        Label131.TabIndex = 87
        Label131.Text = "MOTIVO DELLA RICHIESTA"
        Label131.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label144
        ' 
        Label144.Font = New Font("Times New Roman", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label144.ForeColor = Color.White
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
