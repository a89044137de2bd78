Partial Class cassa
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cassa))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.panCalc = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtidscontrino = New System.Windows.Forms.TextBox()
        Me.labMod = New System.Windows.Forms.Label()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.txtDescr = New System.Windows.Forms.TextBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.txtQta = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbContanti = New System.Windows.Forms.RadioButton()
        Me.cmbIva = New System.Windows.Forms.ComboBox()
        Me.rbElettronico = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.timpo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanAde = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txttiposco = New System.Windows.Forms.TextBox()
        Me.AggStato = New System.Windows.Forms.Button()
        Me.txtmodpagam = New System.Windows.Forms.TextBox()
        Me.btnScontrino = New System.Windows.Forms.Button()
        Me.txtImpo = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtriferim = New System.Windows.Forms.TextBox()
        Me.txtdatarif = New System.Windows.Forms.TextBox()
        Me.txtIdgeca = New System.Windows.Forms.TextBox()
        Me.txtstatus = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDataade = New System.Windows.Forms.TextBox()
        Me.txtIdade = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnSendAdE = New System.Windows.Forms.Button()
        Me.panElenchi = New System.Windows.Forms.Panel()
        Me.btnOrEl = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dgSelEle = New System.Windows.Forms.DataGridView()
        Me.dgSelElenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgSelEleId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.panDesc = New System.Windows.Forms.Panel()
        Me.dgSelDett = New System.Windows.Forms.DataGridView()
        Me.dgseldettdescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgseldettimpo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgseldettiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOrDe = New System.Windows.Forms.Button()
        Me.labDescr = New System.Windows.Forms.Label()
        Me.panDett = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.btnAnnullo = New System.Windows.Forms.Button()
        Me.cmbIvacod = New System.Windows.Forms.ComboBox()
        Me.btnModDett = New System.Windows.Forms.Button()
        Me.cmbPagam = New System.Windows.Forms.ComboBox()
        Me.btnDelDett = New System.Windows.Forms.Button()
        Me.labTotale = New System.Windows.Forms.Label()
        Me.dgDett = New System.Windows.Forms.DataGridView()
        Me.dgidDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDescrDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgqtaDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgImpDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIvaDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgTotDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIvaScoDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnPanDc = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnEmail = New System.Windows.Forms.Button()
        Me.btnWA = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.btnMod = New System.Windows.Forms.Button()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btnElconf = New System.Windows.Forms.Button()
        Me.btnElAnn = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.btndeletedettfree = New System.Windows.Forms.Button()
        Me.btnCambPassDC = New System.Windows.Forms.Button()
        Me.btnRicercadc = New System.Windows.Forms.Button()
        Me.btnresocon = New System.Windows.Forms.Button()
        Me.BtmHide = New System.Windows.Forms.Button()
        Me.BtmVedi = New System.Windows.Forms.Button()
        Me.btnSendPass = New System.Windows.Forms.Button()
        Me.btnDatiFisc = New System.Windows.Forms.Button()
        Me.BtnSendRic = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.gbStaScon = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txttel = New GarbeTo.MyTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtemail = New GarbeTo.MyTextBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.rtBody = New System.Windows.Forms.RichTextBox()
        Me.wb1 = New WebBrowserStampa()
        Me.rtTesta = New System.Windows.Forms.RichTextBox()
        Me.rtFinale = New System.Windows.Forms.RichTextBox()
        Me.rtEsenzione = New System.Windows.Forms.RichTextBox()
        Me.gbRicerca = New System.Windows.Forms.GroupBox()
        Me.labRicCass = New System.Windows.Forms.Label()
        Me.panRicerca = New System.Windows.Forms.Panel()
        Me.dgRic = New System.Windows.Forms.DataGridView()
        Me.ricScAut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricScData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricScIdscontrino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricsconsco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RicScoTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RicScoTotale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricscostato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricscotp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricscoop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricscoRifermento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ricScDatarif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.panArch = New System.Windows.Forms.Panel()
        Me.dalArc = New GarbeTo.MiaData()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cbAutArc = New System.Windows.Forms.ComboBox()
        Me.txtndocArc = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.alArc = New GarbeTo.MiaData()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.labRicerca = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.gridAutos = New System.Windows.Forms.DataGridView()
        Me.txtnscontrino = New System.Windows.Forms.TextBox()
        Me.calendario = New System.Windows.Forms.MonthCalendar()
        Me.gbElenchi = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnBackelen = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnModModello = New System.Windows.Forms.Button()
        Me.btnAddModello = New System.Windows.Forms.Button()
        Me.btnDelModello = New System.Windows.Forms.Button()
        Me.eleModelli = New System.Windows.Forms.DataGridView()
        Me.elenomemodello = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodmodello = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.eledettagli = New System.Windows.Forms.DataGridView()
        Me.eledettiddett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidmodello = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettqta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettdescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettimpo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledetttot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elQta = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.elIva = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.elImp = New System.Windows.Forms.TextBox()
        Me.frmNomeModello = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.textNomeModello = New GarbeTo.MyTextBox()
        Me.btnBackNome = New System.Windows.Forms.Button()
        Me.BtmConfNome = New System.Windows.Forms.Button()
        Me.dgAllelenchi = New System.Windows.Forms.DataGridView()
        Me.gbAddDett = New System.Windows.Forms.GroupBox()
        Me.elIvacod = New System.Windows.Forms.ComboBox()
        Me.elDescr = New GarbeTo.MyTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.eledettfree = New System.Windows.Forms.DataGridView()
        Me.eledettfreeid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettfreedescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettfreeimpo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledettfreeiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbdettfree = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.gbOpzioni = New System.Windows.Forms.GroupBox()
        Me.panButton = New System.Windows.Forms.Panel()
        Me.btnBackOpz = New System.Windows.Forms.Button()
        Me.panResocon = New System.Windows.Forms.Panel()
        Me.ricsing2 = New GarbeTo.MiaData()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.calendario2 = New System.Windows.Forms.MonthCalendar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.autresocon = New System.Windows.Forms.ComboBox()
        Me.panParamRic = New System.Windows.Forms.Panel()
        Me.ricSing = New GarbeTo.MiaData()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ricDal = New GarbeTo.MiaData()
        Me.ricAl = New GarbeTo.MiaData()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.autosR = New System.Windows.Forms.ComboBox()
        Me.panpass = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtPassCasNewConf = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtPassCasNew = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtPassCas = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtCF = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.autosDC = New System.Windows.Forms.ComboBox()
        Me.gbPIN = New System.Windows.Forms.GroupBox()
        Me.btnConf = New System.Windows.Forms.Button()
        Me.btnback = New System.Windows.Forms.Button()
        Me.pinpin = New GarbeTo.MyTextBox()
        Me.gbResoconAdE = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtndoc = New GarbeTo.MyTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtelettr = New GarbeTo.MyTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtContanti = New GarbeTo.MyTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtTotaPag = New GarbeTo.MyTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtpiva = New GarbeTo.MyTextBox()
        Me.dataResocon = New GarbeTo.MiaData()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.dgResAde = New System.Windows.Forms.DataGridView()
        Me.dgResAdeIva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgResAdeDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgResAdeImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgResAdeImpIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgResAdeResi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgResAdeAnnulli = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.base.SuspendLayout()
        Me.panCalc.SuspendLayout()
        Me.PanAde.SuspendLayout()
        Me.panElenchi.SuspendLayout()
        CType(Me.dgSelEle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panDesc.SuspendLayout()
        CType(Me.dgSelDett, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panDett.SuspendLayout()
        CType(Me.dgDett, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbStaScon.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.gbRicerca.SuspendLayout()
        Me.panRicerca.SuspendLayout()
        CType(Me.dgRic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panArch.SuspendLayout()
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbElenchi.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.eleModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.eledettagli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmNomeModello.SuspendLayout()
        CType(Me.dgAllelenchi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAddDett.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.eledettfree, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbdettfree.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.gbOpzioni.SuspendLayout()
        Me.panButton.SuspendLayout()
        Me.panResocon.SuspendLayout()
        Me.panParamRic.SuspendLayout()
        Me.panpass.SuspendLayout()
        Me.gbPIN.SuspendLayout()
        Me.gbResoconAdE.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.dgResAde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.Navy
        Me.base.Controls.Add(Me.panCalc)
        Me.base.Controls.Add(Me.PanAde)
        Me.base.Controls.Add(Me.btnSendAdE)
        Me.base.Controls.Add(Me.panElenchi)
        Me.base.Controls.Add(Me.btnNew)
        Me.base.Controls.Add(Me.Button7)
        Me.base.Controls.Add(Me.panDesc)
        Me.base.Controls.Add(Me.panDett)
        Me.base.Controls.Add(Me.btnPanDc)
        Me.base.Location = New System.Drawing.Point(0, 1)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1084, 687)
        Me.base.TabIndex = 0
        '
        'panCalc
        '
        Me.panCalc.BackColor = System.Drawing.Color.Silver
        Me.panCalc.Controls.Add(Me.Label4)
        Me.panCalc.Controls.Add(Me.txtidscontrino)
        Me.panCalc.Controls.Add(Me.labMod)
        Me.panCalc.Controls.Add(Me.btnSend)
        Me.panCalc.Controls.Add(Me.txtDescr)
        Me.panCalc.Controls.Add(Me.codautos)
        Me.panCalc.Controls.Add(Me.txtQta)
        Me.panCalc.Controls.Add(Me.Label6)
        Me.panCalc.Controls.Add(Me.Label3)
        Me.panCalc.Controls.Add(Me.rbContanti)
        Me.panCalc.Controls.Add(Me.cmbIva)
        Me.panCalc.Controls.Add(Me.rbElettronico)
        Me.panCalc.Controls.Add(Me.Label2)
        Me.panCalc.Controls.Add(Me.Label1)
        Me.panCalc.Controls.Add(Me.timpo)
        Me.panCalc.Controls.Add(Me.Label9)
        Me.panCalc.Location = New System.Drawing.Point(8, 7)
        Me.panCalc.Name = "panCalc"
        Me.panCalc.Size = New System.Drawing.Size(378, 515)
        Me.panCalc.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(2, 416)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(372, 26)
        Me.Label4.TabIndex = 335
        Me.Label4.Text = "AGGIUNGI DETTAGLIO AL DOCUMENTO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtidscontrino
        '
        Me.txtidscontrino.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtidscontrino.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidscontrino.Location = New System.Drawing.Point(17, 35)
        Me.txtidscontrino.MaxLength = 15
        Me.txtidscontrino.Name = "txtidscontrino"
        Me.txtidscontrino.Size = New System.Drawing.Size(81, 26)
        Me.txtidscontrino.TabIndex = 334
        Me.txtidscontrino.Visible = False
        '
        'labMod
        '
        Me.labMod.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.labMod.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMod.ForeColor = System.Drawing.Color.White
        Me.labMod.Location = New System.Drawing.Point(4, 291)
        Me.labMod.Name = "labMod"
        Me.labMod.Size = New System.Drawing.Size(74, 26)
        Me.labMod.TabIndex = 329
        Me.labMod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labMod.Visible = False
        '
        'btnSend
        '
        Me.btnSend.BackColor = System.Drawing.Color.Yellow
        Me.btnSend.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSend.FlatAppearance.BorderSize = 3
        Me.btnSend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Image = CType(resources.GetObject("btnSend.Image"), System.Drawing.Image)
        Me.btnSend.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSend.Location = New System.Drawing.Point(304, 450)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(70, 60)
        Me.btnSend.TabIndex = 5
        Me.btnSend.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.btnSend, "Aggiunge il dettaglio al documento")
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'txtDescr
        '
        Me.txtDescr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr.Location = New System.Drawing.Point(4, 183)
        Me.txtDescr.MaxLength = 58
        Me.txtDescr.Multiline = True
        Me.txtDescr.Name = "txtDescr"
        Me.txtDescr.Size = New System.Drawing.Size(370, 64)
        Me.txtDescr.TabIndex = 3
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 32
        Me.codautos.Items.AddRange(New Object() {"****"})
        Me.codautos.Location = New System.Drawing.Point(137, 34)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(108, 40)
        Me.codautos.TabIndex = 0
        '
        'txtQta
        '
        Me.txtQta.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQta.Location = New System.Drawing.Point(19, 108)
        Me.txtQta.MaxLength = 3
        Me.txtQta.Name = "txtQta"
        Me.txtQta.Size = New System.Drawing.Size(65, 35)
        Me.txtQta.TabIndex = 1
        Me.txtQta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(372, 26)
        Me.Label6.TabIndex = 327
        Me.Label6.Text = "Q.TA'                                  IMPORTO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(3, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(372, 26)
        Me.Label3.TabIndex = 314
        Me.Label3.Text = "I.V.A. O CODICE ESENZIONE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbContanti
        '
        Me.rbContanti.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbContanti.ForeColor = System.Drawing.Color.Black
        Me.rbContanti.Location = New System.Drawing.Point(196, 374)
        Me.rbContanti.Name = "rbContanti"
        Me.rbContanti.Size = New System.Drawing.Size(175, 26)
        Me.rbContanti.TabIndex = 7
        Me.rbContanti.TabStop = True
        Me.rbContanti.Text = "CONTANTI"
        Me.rbContanti.UseVisualStyleBackColor = True
        '
        'cmbIva
        '
        Me.cmbIva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIva.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIva.FormattingEnabled = True
        Me.cmbIva.Items.AddRange(New Object() {"*** Selezionare una voce ***", "22% I.V.A.", "10% I.V.A.", "5 %  I.V.A.", "4 %  I.V.A.", "N1 - ESCLUSE EX ART. 15", "N2 - NON SOGGETTE", "N4 - ESENTI"})
        Me.cmbIva.Location = New System.Drawing.Point(67, 286)
        Me.cmbIva.Name = "cmbIva"
        Me.cmbIva.Size = New System.Drawing.Size(246, 27)
        Me.cmbIva.TabIndex = 4
        '
        'rbElettronico
        '
        Me.rbElettronico.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbElettronico.ForeColor = System.Drawing.Color.Black
        Me.rbElettronico.Location = New System.Drawing.Point(8, 374)
        Me.rbElettronico.Name = "rbElettronico"
        Me.rbElettronico.Size = New System.Drawing.Size(175, 26)
        Me.rbElettronico.TabIndex = 6
        Me.rbElettronico.TabStop = True
        Me.rbElettronico.Text = "ELETTRONICO"
        Me.rbElettronico.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(372, 26)
        Me.Label2.TabIndex = 311
        Me.Label2.Text = "MODALITA' PAGAMENTO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 26)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "DESCRIZIONE DETTAGLIO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'timpo
        '
        Me.timpo.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timpo.Location = New System.Drawing.Point(185, 108)
        Me.timpo.MaxLength = 8
        Me.timpo.Name = "timpo"
        Me.timpo.Size = New System.Drawing.Size(190, 35)
        Me.timpo.TabIndex = 2
        Me.timpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(2, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(372, 26)
        Me.Label9.TabIndex = 328
        Me.Label9.Text = "CODICE AUTOSCUOLA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanAde
        '
        Me.PanAde.BackColor = System.Drawing.Color.Silver
        Me.PanAde.Controls.Add(Me.Label5)
        Me.PanAde.Controls.Add(Me.txttiposco)
        Me.PanAde.Controls.Add(Me.AggStato)
        Me.PanAde.Controls.Add(Me.txtmodpagam)
        Me.PanAde.Controls.Add(Me.btnScontrino)
        Me.PanAde.Controls.Add(Me.txtImpo)
        Me.PanAde.Controls.Add(Me.Label7)
        Me.PanAde.Controls.Add(Me.txtriferim)
        Me.PanAde.Controls.Add(Me.txtdatarif)
        Me.PanAde.Controls.Add(Me.txtIdgeca)
        Me.PanAde.Controls.Add(Me.txtstatus)
        Me.PanAde.Controls.Add(Me.Label18)
        Me.PanAde.Controls.Add(Me.Label15)
        Me.PanAde.Controls.Add(Me.txtDataade)
        Me.PanAde.Controls.Add(Me.txtIdade)
        Me.PanAde.Controls.Add(Me.Label17)
        Me.PanAde.Controls.Add(Me.Label8)
        Me.PanAde.Location = New System.Drawing.Point(394, 331)
        Me.PanAde.Name = "PanAde"
        Me.PanAde.Size = New System.Drawing.Size(687, 96)
        Me.PanAde.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(284, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 22)
        Me.Label5.TabIndex = 332
        Me.Label5.Text = "Tipo Documento"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txttiposco
        '
        Me.txttiposco.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttiposco.Location = New System.Drawing.Point(435, 3)
        Me.txttiposco.Name = "txttiposco"
        Me.txttiposco.ReadOnly = True
        Me.txttiposco.Size = New System.Drawing.Size(132, 26)
        Me.txttiposco.TabIndex = 331
        Me.txttiposco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AggStato
        '
        Me.AggStato.AutoSize = True
        Me.AggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.AggStato.BackgroundImage = My.Resources.Resources.aggiorna
        Me.AggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AggStato.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.AggStato.FlatAppearance.BorderSize = 3
        Me.AggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AggStato.ForeColor = System.Drawing.Color.Black
        Me.AggStato.Location = New System.Drawing.Point(471, 65)
        Me.AggStato.Name = "AggStato"
        Me.AggStato.Size = New System.Drawing.Size(37, 26)
        Me.AggStato.TabIndex = 330
        Me.ToolTip1.SetToolTip(Me.AggStato, "Verifica e aggiorna lo stato del documento commerciale")
        Me.AggStato.UseVisualStyleBackColor = False
        '
        'txtmodpagam
        '
        Me.txtmodpagam.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmodpagam.Location = New System.Drawing.Point(127, 10)
        Me.txtmodpagam.Name = "txtmodpagam"
        Me.txtmodpagam.ReadOnly = True
        Me.txtmodpagam.Size = New System.Drawing.Size(131, 26)
        Me.txtmodpagam.TabIndex = 329
        Me.txtmodpagam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtmodpagam.Visible = False
        '
        'btnScontrino
        '
        Me.btnScontrino.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnScontrino.BackgroundImage = My.Resources.Resources.stampante
        Me.btnScontrino.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnScontrino.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnScontrino.FlatAppearance.BorderSize = 3
        Me.btnScontrino.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnScontrino.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnScontrino.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScontrino.Location = New System.Drawing.Point(630, 43)
        Me.btnScontrino.Margin = New System.Windows.Forms.Padding(0)
        Me.btnScontrino.Name = "btnScontrino"
        Me.btnScontrino.Size = New System.Drawing.Size(53, 49)
        Me.btnScontrino.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnScontrino, "Mostra le opzioni di 'Stampa Ricevuta' del Documento Commerciale")
        Me.btnScontrino.UseVisualStyleBackColor = False
        '
        'txtImpo
        '
        Me.txtImpo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpo.Location = New System.Drawing.Point(517, 66)
        Me.txtImpo.Name = "txtImpo"
        Me.txtImpo.Size = New System.Drawing.Size(106, 26)
        Me.txtImpo.TabIndex = 4
        Me.txtImpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(518, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 21)
        Me.Label7.TabIndex = 326
        Me.Label7.Text = "Importo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtriferim
        '
        Me.txtriferim.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtriferim.Location = New System.Drawing.Point(160, 35)
        Me.txtriferim.Name = "txtriferim"
        Me.txtriferim.ReadOnly = True
        Me.txtriferim.Size = New System.Drawing.Size(183, 26)
        Me.txtriferim.TabIndex = 324
        Me.txtriferim.Visible = False
        '
        'txtdatarif
        '
        Me.txtdatarif.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdatarif.Location = New System.Drawing.Point(471, 26)
        Me.txtdatarif.Name = "txtdatarif"
        Me.txtdatarif.Size = New System.Drawing.Size(172, 26)
        Me.txtdatarif.TabIndex = 325
        Me.txtdatarif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtdatarif.Visible = False
        '
        'txtIdgeca
        '
        Me.txtIdgeca.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdgeca.Location = New System.Drawing.Point(7, 33)
        Me.txtIdgeca.Name = "txtIdgeca"
        Me.txtIdgeca.ReadOnly = True
        Me.txtIdgeca.Size = New System.Drawing.Size(160, 26)
        Me.txtIdgeca.TabIndex = 323
        Me.txtIdgeca.Visible = False
        '
        'txtstatus
        '
        Me.txtstatus.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstatus.Location = New System.Drawing.Point(335, 67)
        Me.txtstatus.Name = "txtstatus"
        Me.txtstatus.Size = New System.Drawing.Size(131, 26)
        Me.txtstatus.TabIndex = 2
        Me.txtstatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(331, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(141, 21)
        Me.Label18.TabIndex = 322
        Me.Label18.Text = "Stato Documento"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(165, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(164, 21)
        Me.Label15.TabIndex = 321
        Me.Label15.Text = "Data e ora emissione"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDataade
        '
        Me.txtDataade.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataade.Location = New System.Drawing.Point(169, 67)
        Me.txtDataade.Name = "txtDataade"
        Me.txtDataade.Size = New System.Drawing.Size(155, 26)
        Me.txtDataade.TabIndex = 1
        Me.txtDataade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIdade
        '
        Me.txtIdade.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdade.Location = New System.Drawing.Point(6, 68)
        Me.txtIdade.Name = "txtIdade"
        Me.txtIdade.Size = New System.Drawing.Size(151, 26)
        Me.txtIdade.TabIndex = 0
        Me.txtIdade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(137, 21)
        Me.Label17.TabIndex = 320
        Me.Label17.Text = "Progressivo AdE"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(255, 22)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "DATI DOCUMENTO EMESSO"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSendAdE
        '
        Me.btnSendAdE.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnSendAdE.BackgroundImage = My.Resources.Resources.ade
        Me.btnSendAdE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSendAdE.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSendAdE.FlatAppearance.BorderSize = 3
        Me.btnSendAdE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSendAdE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSendAdE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendAdE.Location = New System.Drawing.Point(313, 615)
        Me.btnSendAdE.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSendAdE.Name = "btnSendAdE"
        Me.btnSendAdE.Size = New System.Drawing.Size(68, 68)
        Me.btnSendAdE.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnSendAdE, "Invia il documento commerciale all'AdE")
        Me.btnSendAdE.UseVisualStyleBackColor = False
        '
        'panElenchi
        '
        Me.panElenchi.BackColor = System.Drawing.Color.Silver
        Me.panElenchi.Controls.Add(Me.btnOrEl)
        Me.panElenchi.Controls.Add(Me.Label10)
        Me.panElenchi.Controls.Add(Me.dgSelEle)
        Me.panElenchi.Location = New System.Drawing.Point(394, 430)
        Me.panElenchi.Name = "panElenchi"
        Me.panElenchi.Size = New System.Drawing.Size(267, 254)
        Me.panElenchi.TabIndex = 3
        '
        'btnOrEl
        '
        Me.btnOrEl.BackColor = System.Drawing.Color.Navy
        Me.btnOrEl.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnOrEl.FlatAppearance.BorderSize = 3
        Me.btnOrEl.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOrEl.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOrEl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrEl.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrEl.ForeColor = System.Drawing.Color.White
        Me.btnOrEl.Location = New System.Drawing.Point(161, 208)
        Me.btnOrEl.Name = "btnOrEl"
        Me.btnOrEl.Size = New System.Drawing.Size(100, 45)
        Me.btnOrEl.TabIndex = 44
        Me.btnOrEl.Text = "ORGANIZZA ELENCHI"
        Me.btnOrEl.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(6, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(255, 22)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "DOCUMENTI PRONTI"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgSelEle
        '
        Me.dgSelEle.AllowUserToAddRows = False
        Me.dgSelEle.AllowUserToDeleteRows = False
        Me.dgSelEle.AllowUserToResizeColumns = False
        Me.dgSelEle.AllowUserToResizeRows = False
        Me.dgSelEle.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgSelEle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgSelEle.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSelEle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgSelEle.ColumnHeadersHeight = 30
        Me.dgSelEle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgSelEle.ColumnHeadersVisible = False
        Me.dgSelEle.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgSelElenome, Me.dgSelEleId})
        Me.dgSelEle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgSelEle.EnableHeadersVisualStyles = False
        Me.dgSelEle.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgSelEle.Location = New System.Drawing.Point(6, 28)
        Me.dgSelEle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgSelEle.MultiSelect = False
        Me.dgSelEle.Name = "dgSelEle"
        Me.dgSelEle.ReadOnly = True
        Me.dgSelEle.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgSelEle.RowHeadersVisible = False
        Me.dgSelEle.RowTemplate.Height = 20
        Me.dgSelEle.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSelEle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgSelEle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSelEle.ShowCellErrors = False
        Me.dgSelEle.Size = New System.Drawing.Size(254, 176)
        Me.dgSelEle.StandardTab = True
        Me.dgSelEle.TabIndex = 45
        '
        'dgSelElenome
        '
        Me.dgSelElenome.DataPropertyName = "nome"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgSelElenome.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgSelElenome.HeaderText = "NOME ELENCO PRECOMPILATO"
        Me.dgSelElenome.Name = "dgSelElenome"
        Me.dgSelElenome.ReadOnly = True
        Me.dgSelElenome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgSelElenome.Width = 250
        '
        'dgSelEleId
        '
        Me.dgSelEleId.DataPropertyName = "idprecomp"
        Me.dgSelEleId.HeaderText = "codice"
        Me.dgSelEleId.Name = "dgSelEleId"
        Me.dgSelEleId.ReadOnly = True
        Me.dgSelEleId.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgSelEleId.Visible = False
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnNew.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnNew.FlatAppearance.BorderSize = 3
        Me.btnNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNew.Location = New System.Drawing.Point(111, 608)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(161, 74)
        Me.btnNew.TabIndex = 6
        Me.btnNew.Tag = "acconti"
        Me.btnNew.Text = "CREA UN NUOVO DOCUMENTO"
        Me.btnNew.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnNew, "Sblocca i controlli per l'emissione di un nuovo 'Documento Commerciale'")
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button7.BackgroundImage = My.Resources.Resources.BackP
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.CausesValidation = False
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 3
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(7, 615)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(68, 68)
        Me.Button7.TabIndex = 5
        Me.Button7.UseVisualStyleBackColor = False
        '
        'panDesc
        '
        Me.panDesc.BackColor = System.Drawing.Color.Silver
        Me.panDesc.Controls.Add(Me.dgSelDett)
        Me.panDesc.Controls.Add(Me.btnOrDe)
        Me.panDesc.Controls.Add(Me.labDescr)
        Me.panDesc.Location = New System.Drawing.Point(667, 430)
        Me.panDesc.Name = "panDesc"
        Me.panDesc.Size = New System.Drawing.Size(411, 254)
        Me.panDesc.TabIndex = 4
        '
        'dgSelDett
        '
        Me.dgSelDett.AllowUserToAddRows = False
        Me.dgSelDett.AllowUserToDeleteRows = False
        Me.dgSelDett.AllowUserToResizeColumns = False
        Me.dgSelDett.AllowUserToResizeRows = False
        Me.dgSelDett.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgSelDett.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgSelDett.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSelDett.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgSelDett.ColumnHeadersHeight = 30
        Me.dgSelDett.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgSelDett.ColumnHeadersVisible = False
        Me.dgSelDett.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgseldettdescr, Me.dgseldettimpo, Me.dgseldettiva})
        Me.dgSelDett.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgSelDett.EnableHeadersVisualStyles = False
        Me.dgSelDett.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgSelDett.Location = New System.Drawing.Point(6, 28)
        Me.dgSelDett.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgSelDett.MultiSelect = False
        Me.dgSelDett.Name = "dgSelDett"
        Me.dgSelDett.ReadOnly = True
        Me.dgSelDett.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgSelDett.RowHeadersVisible = False
        Me.dgSelDett.RowTemplate.Height = 20
        Me.dgSelDett.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSelDett.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgSelDett.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSelDett.ShowCellErrors = False
        Me.dgSelDett.Size = New System.Drawing.Size(401, 176)
        Me.dgSelDett.StandardTab = True
        Me.dgSelDett.TabIndex = 46
        '
        'dgseldettdescr
        '
        Me.dgseldettdescr.DataPropertyName = "descr"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgseldettdescr.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgseldettdescr.HeaderText = "descrizione"
        Me.dgseldettdescr.Name = "dgseldettdescr"
        Me.dgseldettdescr.ReadOnly = True
        Me.dgseldettdescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgseldettdescr.Width = 260
        '
        'dgseldettimpo
        '
        Me.dgseldettimpo.DataPropertyName = "importo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.dgseldettimpo.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgseldettimpo.HeaderText = "importo"
        Me.dgseldettimpo.Name = "dgseldettimpo"
        Me.dgseldettimpo.ReadOnly = True
        Me.dgseldettimpo.Width = 80
        '
        'dgseldettiva
        '
        Me.dgseldettiva.DataPropertyName = "iva"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgseldettiva.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgseldettiva.HeaderText = "iva"
        Me.dgseldettiva.Name = "dgseldettiva"
        Me.dgseldettiva.ReadOnly = True
        Me.dgseldettiva.Width = 50
        '
        'btnOrDe
        '
        Me.btnOrDe.BackColor = System.Drawing.Color.Navy
        Me.btnOrDe.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnOrDe.FlatAppearance.BorderSize = 3
        Me.btnOrDe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOrDe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOrDe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrDe.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrDe.ForeColor = System.Drawing.Color.White
        Me.btnOrDe.Location = New System.Drawing.Point(307, 207)
        Me.btnOrDe.Name = "btnOrDe"
        Me.btnOrDe.Size = New System.Drawing.Size(100, 46)
        Me.btnOrDe.TabIndex = 44
        Me.btnOrDe.Text = "ORGANIZZA DETTAGLI"
        Me.btnOrDe.UseVisualStyleBackColor = False
        '
        'labDescr
        '
        Me.labDescr.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.labDescr.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDescr.ForeColor = System.Drawing.Color.Yellow
        Me.labDescr.Location = New System.Drawing.Point(7, 3)
        Me.labDescr.Name = "labDescr"
        Me.labDescr.Size = New System.Drawing.Size(400, 22)
        Me.labDescr.TabIndex = 38
        Me.labDescr.Text = "DETTAGLI PERSONALIZZATI"
        Me.labDescr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panDett
        '
        Me.panDett.BackColor = System.Drawing.Color.White
        Me.panDett.Controls.Add(Me.Button9)
        Me.panDett.Controls.Add(Me.btnAnnullo)
        Me.panDett.Controls.Add(Me.cmbIvacod)
        Me.panDett.Controls.Add(Me.btnModDett)
        Me.panDett.Controls.Add(Me.cmbPagam)
        Me.panDett.Controls.Add(Me.btnDelDett)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
