Partial Class arubafattura
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.GroupDatiDoc = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.dgFattColl = New System.Windows.Forms.DataGridView()
        Me.dgfattcolltipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgfattcollnumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgfattcolldata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgfattcollcig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgfattcollcom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgfattcollcup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgfattcollid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnmod = New System.Windows.Forms.Button()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.txtCausale = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnRitenuta = New System.Windows.Forms.Button()
        Me.modPagam = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.impoBolloT = New System.Windows.Forms.TextBox()
        Me.bis = New GarbeTo.MyTextBox()
        Me.tipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.txtRitenuta = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nfattura = New GarbeTo.MyTextBox()
        Me.datafattura = New GarbeTo.MiaData()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupDettaglio = New System.Windows.Forms.GroupBox()
        Me.panBonus = New System.Windows.Forms.Panel()
        Me.txtTipo = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtValore = New System.Windows.Forms.TextBox()
        Me.btmconfdett = New System.Windows.Forms.Button()
        Me.btnAnnDett = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SCONTO = New System.Windows.Forms.TextBox()
        Me.qta = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cmbRitenuta = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.costo1 = New System.Windows.Forms.TextBox()
        Me.sigleunmis = New System.Windows.Forms.ComboBox()
        Me.siglaAliquote = New System.Windows.Forms.ComboBox()
        Me.codricdettaglio = New System.Windows.Forms.Label()
        Me.ALIQUOTE = New System.Windows.Forms.ComboBox()
        Me.modIva = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.descr = New GarbeTo.MyTextBox()
        Me.AliIva = New System.Windows.Forms.ComboBox()
        Me.GroupDettFattura = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.fatxtut = New GarbeTo.MyTextBox()
        Me.btnModdett = New System.Windows.Forms.Button()
        Me.btnAddDEtt = New System.Windows.Forms.Button()
        Me.btndelDett = New System.Windows.Forms.Button()
        Me.elefatture = New System.Windows.Forms.DataGridView()
        Me.elenumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCodTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCodVal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleiddett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledescrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleqta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprezzo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elesconto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleimpotot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELEIVACOD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELESIGLAAE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleritenuta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNonImponibile = New GarbeTo.MyTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.totFatt = New GarbeTo.MyTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTotIva = New GarbeTo.MyTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTotImp = New GarbeTo.MyTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.groupIntesta = New System.Windows.Forms.GroupBox()
        Me.codricercafattura = New System.Windows.Forms.Label()
        Me.PanGen = New System.Windows.Forms.Panel()
        Me.labchiamante = New System.Windows.Forms.Label()
        Me.pec = New GarbeTo.MyTextBox()
        Me.coddest = New GarbeTo.MyTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmbTipoIntes = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tipoCliente = New System.Windows.Forms.ComboBox()
        Me.prov = New GarbeTo.MyTextBox()
        Me.codfisc = New GarbeTo.MyTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.piva = New GarbeTo.MyTextBox()
        Me.cap = New GarbeTo.MyTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.citta = New GarbeTo.MyTextBox()
        Me.indicompleto = New GarbeTo.MyTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.panNominativo = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cognome = New GarbeTo.MyTextBox()
        Me.nome = New GarbeTo.MyTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.BTMRECU = New System.Windows.Forms.Button()
        Me.panDitt = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.denom = New GarbeTo.MyTextBox()
        Me.codautos2 = New System.Windows.Forms.ComboBox()
        Me.partiteiva = New System.Windows.Forms.ComboBox()
        Me.panFE = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtProgr = New GarbeTo.MyTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtNomeSdI = New GarbeTo.MyTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtEsito = New GarbeTo.MyTextBox()
        Me.txtDataInvio = New GarbeTo.MyTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtStato = New GarbeTo.MyTextBox()
        Me.panButton = New System.Windows.Forms.Panel()
        Me.btnmodelli = New System.Windows.Forms.Button()
        Me.expoXml = New System.Windows.Forms.Button()
        Me.BtnAnteprima = New System.Windows.Forms.Button()
        Me.BtnStampanti = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.verieinvia = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbCodiciEsenzioni = New System.Windows.Forms.ComboBox()
        Me.gridIVA = New System.Windows.Forms.DataGridView()
        Me.ivaidiva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivaDescrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivapercentuale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivaSigla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivacodae = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ivanorma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numerifatture = New System.Windows.Forms.ComboBox()
        Me.datefatture = New System.Windows.Forms.ComboBox()
        Me.tipodocSigle = New System.Windows.Forms.ComboBox()
        Me.cmbstato = New System.Windows.Forms.ComboBox()
        Me.modPagamSigle = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmbTipoRitenuta = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnAddMod = New System.Windows.Forms.Button()
        Me.btncerca = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BtmConfRif = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.GroupElenco = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.eleModelliFattura = New System.Windows.Forms.DataGridView()
        Me.elenomemodello = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodmodello = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.GroupRitenuta = New System.Windows.Forms.GroupBox()
        Me.causRitenuta = New System.Windows.Forms.ComboBox()
        Me.btmModProt = New System.Windows.Forms.Button()
        Me.GroupAddFatt = New System.Windows.Forms.GroupBox()
        Me.txtcodcomm = New GarbeTo.MyTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fattcercata = New System.Windows.Forms.Label()
        Me.tipdocrifsigle = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cigrif = New GarbeTo.MyTextBox()
        Me.emissrif = New GarbeTo.MiaData()
        Me.tipdocrif = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ndocrif = New GarbeTo.MyTextBox()
        Me.cuprif = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.gbFatture = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.fattCollegate = New System.Windows.Forms.DataGridView()
        Me.elenfattura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elebis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codfatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenfb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatafatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleDestfatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprogr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.numerinote = New System.Windows.Forms.ComboBox()
        Me.datenote = New System.Windows.Forms.ComboBox()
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
        Me.cmbCausaleRitenuta = New System.Windows.Forms.ComboBox()
        Me.cmbstatoN = New System.Windows.Forms.ComboBox()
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
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base.SuspendLayout()
        Me.GroupDatiDoc.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgFattColl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupDettaglio.SuspendLayout()
        Me.panBonus.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupDettFattura.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.elefatture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupIntesta.SuspendLayout()
        Me.PanGen.SuspendLayout()
        Me.panNominativo.SuspendLayout()
        Me.panDitt.SuspendLayout()
        Me.panFE.SuspendLayout()
        Me.panButton.SuspendLayout()
        CType(Me.gridIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupElenco.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.eleModelliFattura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        Me.GroupRitenuta.SuspendLayout()
        Me.GroupAddFatt.SuspendLayout()
        Me.gbFatture.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.fattCollegate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Controls.Add(Me.GroupDatiDoc)
        Me.base.Controls.Add(Me.GroupDettaglio)
        Me.base.Controls.Add(Me.GroupDettFattura)
        Me.base.Controls.Add(Me.groupIntesta)
        Me.base.Controls.Add(Me.codautos2)
        Me.base.Controls.Add(Me.partiteiva)
        Me.base.Controls.Add(Me.panFE)
        Me.base.Controls.Add(Me.panButton)
        Me.base.Location = New System.Drawing.Point(5, 6)
        Me.base.Name = "base"
        Me.base.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.base.Size = New System.Drawing.Size(1161, 691)
        Me.base.TabIndex = 0
        '
        'GroupDatiDoc
        '
        Me.GroupDatiDoc.BackColor = System.Drawing.Color.Navy
        Me.GroupDatiDoc.Controls.Add(Me.Panel5)
        Me.GroupDatiDoc.Controls.Add(Me.btnmod)
        Me.GroupDatiDoc.Controls.Add(Me.btmadd)
        Me.GroupDatiDoc.Controls.Add(Me.btmdel)
        Me.GroupDatiDoc.Controls.Add(Me.txtCausale)
        Me.GroupDatiDoc.Controls.Add(Me.Label32)
        Me.GroupDatiDoc.Controls.Add(Me.btnRitenuta)
        Me.GroupDatiDoc.Controls.Add(Me.modPagam)
        Me.GroupDatiDoc.Controls.Add(Me.Label31)
        Me.GroupDatiDoc.Controls.Add(Me.impoBolloT)
        Me.GroupDatiDoc.Controls.Add(Me.bis)
        Me.GroupDatiDoc.Controls.Add(Me.tipoDocumento)
        Me.GroupDatiDoc.Controls.Add(Me.Label20)
        Me.GroupDatiDoc.Controls.Add(Me.Label30)
        Me.GroupDatiDoc.Controls.Add(Me.Label1)
        Me.GroupDatiDoc.Controls.Add(Me.codautos)
        Me.GroupDatiDoc.Controls.Add(Me.txtRitenuta)
        Me.GroupDatiDoc.Controls.Add(Me.Label18)
        Me.GroupDatiDoc.Controls.Add(Me.Label2)
        Me.GroupDatiDoc.Controls.Add(Me.Label3)
        Me.GroupDatiDoc.Controls.Add(Me.nfattura)
        Me.GroupDatiDoc.Controls.Add(Me.datafattura)
        Me.GroupDatiDoc.Controls.Add(Me.Label48)
        Me.GroupDatiDoc.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDatiDoc.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDatiDoc.Location = New System.Drawing.Point(3, 140)
        Me.GroupDatiDoc.Name = "GroupDatiDoc"
        Me.GroupDatiDoc.Size = New System.Drawing.Size(1150, 140)
        Me.GroupDatiDoc.TabIndex = 1
        Me.GroupDatiDoc.TabStop = False
        Me.GroupDatiDoc.Text = " Dati Documento "
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.dgFattColl)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(709, 14)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(392, 124)
        Me.Panel5.TabIndex = 6
        '
        'dgFattColl
        '
        Me.dgFattColl.AllowUserToAddRows = False
        Me.dgFattColl.AllowUserToDeleteRows = False
        Me.dgFattColl.AllowUserToResizeColumns = False
        Me.dgFattColl.AllowUserToResizeRows = False
        Me.dgFattColl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgFattColl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgFattColl.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgFattColl.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgFattColl.ColumnHeadersHeight = 22
        Me.dgFattColl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgFattColl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgfattcolltipo, Me.dgfattcollnumero, Me.dgfattcolldata, Me.dgfattcollcig, Me.dgfattcollcom, Me.dgfattcollcup, Me.dgfattcollid})
        Me.dgFattColl.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgFattColl.EnableHeadersVisualStyles = False
        Me.dgFattColl.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgFattColl.Location = New System.Drawing.Point(6, 23)
        Me.dgFattColl.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgFattColl.Name = "dgFattColl"
        Me.dgFattColl.ReadOnly = True
        Me.dgFattColl.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgFattColl.RowHeadersVisible = False
        Me.dgFattColl.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgFattColl.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgFattColl.RowTemplate.Height = 20
        Me.dgFattColl.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgFattColl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFattColl.ShowCellErrors = False
        Me.dgFattColl.Size = New System.Drawing.Size(386, 94)
        Me.dgFattColl.StandardTab = True
        Me.dgFattColl.TabIndex = 0
        '
        'dgfattcolltipo
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgfattcolltipo.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgfattcolltipo.HeaderText = "Tipo Docum."
        Me.dgfattcolltipo.Name = "dgfattcolltipo"
        Me.dgfattcolltipo.ReadOnly = True
        Me.dgfattcolltipo.Width = 85
        '
        'dgfattcollnumero
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgfattcollnumero.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgfattcollnumero.HeaderText = "N* Docum."
        Me.dgfattcollnumero.Name = "dgfattcollnumero"
        Me.dgfattcollnumero.ReadOnly = True
        Me.dgfattcollnumero.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgfattcollnumero.Width = 85
        '
        'dgfattcolldata
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgfattcolldata.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgfattcolldata.HeaderText = "Data"
        Me.dgfattcolldata.Name = "dgfattcolldata"
        Me.dgfattcolldata.ReadOnly = True
        Me.dgfattcolldata.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgfattcolldata.Width = 70
        '
        'dgfattcollcig
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgfattcollcig.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgfattcollcig.HeaderText = "CIG"
        Me.dgfattcollcig.Name = "dgfattcollcig"
        Me.dgfattcollcig.ReadOnly = True
        Me.dgfattcollcig.Width = 70
        '
        'dgfattcollcom
        '
        Me.dgfattcollcom.HeaderText = "Codice Conv/Commessa"
        Me.dgfattcollcom.Name = "dgfattcollcom"
        Me.dgfattcollcom.ReadOnly = True
        Me.dgfattcollcom.Width = 70
        '
        'dgfattcollcup
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgfattcollcup.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgfattcollcup.HeaderText = "CUP"
        Me.dgfattcollcup.Name = "dgfattcollcup"
        Me.dgfattcollcup.ReadOnly = True
        Me.dgfattcollcup.Width = 70
        '
        'dgfattcollid
        '
        Me.dgfattcollid.HeaderText = "id"
        Me.dgfattcollid.Name = "dgfattcollid"
        Me.dgfattcollid.ReadOnly = True
        Me.dgfattcollid.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(3, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(157, 15)
        Me.Label34.TabIndex = 114
        Me.Label34.Text = "DOCUMENTI CORRELATI"
        '
        'btnmod
        '
        Me.btnmod.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnmod.BackgroundImage = My.Resources.Resources.modifica
        Me.btnmod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnmod.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnmod.FlatAppearance.BorderSize = 3
        Me.btnmod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnmod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnmod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmod.Location = New System.Drawing.Point(1104, 69)
        Me.btnmod.Name = "btnmod"
        Me.btnmod.Size = New System.Drawing.Size(30, 30)
        Me.btnmod.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btnmod, "Modifica i dati del documento selezionato")
        Me.btnmod.UseVisualStyleBackColor = False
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
        Me.btmadd.Location = New System.Drawing.Point(1104, 36)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(30, 30)
        Me.btmadd.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btmadd, "Aggiunge i dati di un nuovo documento correlato")
        Me.btmadd.UseVisualStyleBackColor = False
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
        Me.btmdel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btmdel.Location = New System.Drawing.Point(1104, 101)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(30, 30)
        Me.btmdel.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btmdel, "Elimina il documento selezionato")
        Me.btmdel.UseVisualStyleBackColor = False
        '
        'txtCausale
        '
        Me.txtCausale.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausale.Location = New System.Drawing.Point(391, 101)
        Me.txtCausale.MaxLength = 200
        Me.txtCausale.Multiline = True
        Me.txtCausale.Name = "txtCausale"
        Me.txtCausale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCausale.Size = New System.Drawing.Size(307, 32)
        Me.txtCausale.TabIndex = 13
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(392, 84)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 15)
        Me.Label32.TabIndex = 110
        Me.Label32.Text = "CAUSALE"
        '
        'btnRitenuta
        '
        Me.btnRitenuta.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnRitenuta.BackgroundImage = My.Resources.Resources.impostaz
        Me.btnRitenuta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRitenuta.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRitenuta.FlatAppearance.BorderSize = 3
        Me.btnRitenuta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRitenuta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRitenuta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRitenuta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRitenuta.ForeColor = System.Drawing.Color.Black
        Me.btnRitenuta.Location = New System.Drawing.Point(331, 106)
        Me.btnRitenuta.Name = "btnRitenuta"
        Me.btnRitenuta.Size = New System.Drawing.Size(28, 28)
        Me.btnRitenuta.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnRitenuta, "Impostazioni 'Ritenuta'")
        Me.btnRitenuta.UseVisualStyleBackColor = False
        '
        'modPagam
        '
        Me.modPagam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modPagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modPagam.FormattingEnabled = True
        Me.modPagam.ItemHeight = 17
        Me.modPagam.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CONTANTI", "ASSEGNO", "ASSEGNO CIRCOLARE", "BONIFICO", "CARTA DI PAGAMENTO", "BOLL. DI C/C POSTALE"})
        Me.modPagam.Location = New System.Drawing.Point(14, 109)
        Me.modPagam.Name = "modPagam"
        Me.modPagam.Size = New System.Drawing.Size(208, 25)
        Me.modPagam.TabIndex = 10
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(12, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 15)
        Me.Label31.TabIndex = 104
        Me.Label31.Text = "MODALITA' PAGAMENTO"
        '
        'impoBolloT
        '
        Me.impoBolloT.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.impoBolloT.Location = New System.Drawing.Point(626, 51)
        Me.impoBolloT.MaxLength = 8
        Me.impoBolloT.Name = "impoBolloT"
        Me.impoBolloT.Size = New System.Drawing.Size(72, 26)
        Me.impoBolloT.TabIndex = 5
        Me.impoBolloT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bis
        '
        Me.bis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bis.GotFocusColor = System.Drawing.Color.Yellow
        Me.bis.Location = New System.Drawing.Point(444, 51)
        Me.bis.LostFocusColor = System.Drawing.Color.White
        Me.bis.MaxLength = 1
        Me.bis.Name = "bis"
        Me.bis.ReadOnly = True
        Me.bis.Size = New System.Drawing.Size(23, 25)
        Me.bis.TabIndex = 3
        Me.bis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tipoDocumento
        '
        Me.tipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoDocumento.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoDocumento.FormattingEnabled = True
        Me.tipoDocumento.ItemHeight = 17
        Me.tipoDocumento.Items.AddRange(New Object() {"** SELEZIONA**", "FATTURA", "FATTURA ACCONTO", "FATTURA A SALDO", "NOTA DI CREDITO", "NOTA DI DEBITO"})
        Me.tipoDocumento.Location = New System.Drawing.Point(112, 51)
        Me.tipoDocumento.Name = "tipoDocumento"
        Me.tipoDocumento.Size = New System.Drawing.Size(192, 25)
        Me.tipoDocumento.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(109, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 15)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "TIPO DOCUMENTO"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(245, 91)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 15)
        Me.Label30.TabIndex = 87
        Me.Label30.Text = "RITENUTA %"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "COD.  AUT."
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(16, 51)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(72, 25)
        Me.codautos.TabIndex = 0
        '
        'txtRitenuta
        '
        Me.txtRitenuta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRitenuta.Location = New System.Drawing.Point(248, 109)
        Me.txtRitenuta.MaxLength = 8
        Me.txtRitenuta.Name = "txtRitenuta"
        Me.txtRitenuta.Size = New System.Drawing.Size(76, 26)
        Me.txtRitenuta.TabIndex = 11
        Me.txtRitenuta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(623, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 15)
        Me.Label18.TabIndex = 83
        Me.Label18.Text = "BOLLO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(342, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 15)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "N°  DOCUMENTO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(490, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 15)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "DATA EMISSIONE"
        '
        'nfattura
        '
        Me.nfattura.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nfattura.GotFocusColor = System.Drawing.Color.Yellow
        Me.nfattura.Location = New System.Drawing.Point(343, 51)
        Me.nfattura.LostFocusColor = System.Drawing.Color.White
        Me.nfattura.MaxLength = 7
        Me.nfattura.Name = "nfattura"
        Me.nfattura.Size = New System.Drawing.Size(84, 25)
        Me.nfattura.TabIndex = 2
        Me.nfattura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'datafattura
        '
        Me.datafattura.BackColor = System.Drawing.Color.Transparent
        Me.datafattura.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datafattura.ForeColor = System.Drawing.Color.Black
        Me.datafattura.Location = New System.Drawing.Point(500, 51)
        Me.datafattura.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.datafattura.Name = "datafattura"
        Me.datafattura.Size = New System.Drawing.Size(109, 27)
        Me.datafattura.TabIndex = 4
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(424, 44)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 32)
        Me.Label48.TabIndex = 100
        Me.Label48.Text = "-"
        '
        'GroupDettaglio
        '
        Me.GroupDettaglio.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupDettaglio.Controls.Add(Me.panBonus)
        Me.GroupDettaglio.Controls.Add(Me.btmconfdett)
        Me.GroupDettaglio.Controls.Add(Me.btnAnnDett)
        Me.GroupDettaglio.Controls.Add(Me.Panel1)
        Me.GroupDettaglio.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDettaglio.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDettaglio.Location = New System.Drawing.Point(1200, 306)
        Me.GroupDettaglio.Name = "GroupDettaglio"
        Me.GroupDettaglio.Size = New System.Drawing.Size(1148, 290)
        Me.GroupDettaglio.TabIndex = 1
        Me.GroupDettaglio.TabStop = False
        Me.GroupDettaglio.Text = " Dettaglio "
        Me.GroupDettaglio.Visible = False
        '
        'panBonus
        '
        Me.panBonus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panBonus.Controls.Add(Me.txtTipo)
        Me.panBonus.Controls.Add(Me.Label42)
        Me.panBonus.Controls.Add(Me.Label41)
        Me.panBonus.Controls.Add(Me.Label38)
        Me.panBonus.Controls.Add(Me.txtValore)
        Me.panBonus.Location = New System.Drawing.Point(151, 219)
        Me.panBonus.Name = "panBonus"
        Me.panBonus.Size = New System.Drawing.Size(843, 65)
        Me.panBonus.TabIndex = 95
        '
        'txtTipo
        '
        Me.txtTipo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipo.Location = New System.Drawing.Point(292, 31)
        Me.txtTipo.MaxLength = 35
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(244, 26)
        Me.txtTipo.TabIndex = 0
        Me.txtTipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(288, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(248, 19)
        Me.Label42.TabIndex = 96
        Me.Label42.Text = "CODICE TIPOLOGIA ARTICOLO"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(568, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(268, 19)
        Me.Label41.TabIndex = 95
        Me.Label41.Text = "CODICE IDENTIFICATIVO BUONO"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Yellow
        Me.Label38.Location = New System.Drawing.Point(3, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(262, 69)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "SOLO PER FATTURAZIONE PAGAMENTO BONUS"
        '
        'txtValore
        '
        Me.txtValore.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValore.Location = New System.Drawing.Point(573, 30)
        Me.txtValore.MaxLength = 35
        Me.txtValore.Name = "txtValore"
        Me.txtValore.Size = New System.Drawing.Size(261, 26)
        Me.txtValore.TabIndex = 1
        Me.txtValore.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btmconfdett
        '
        Me.btmconfdett.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmconfdett.BackgroundImage = My.Resources.Resources.conferma
        Me.btmconfdett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmconfdett.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmconfdett.FlatAppearance.BorderSize = 3
        Me.btmconfdett.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmconfdett.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmconfdett.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmconfdett.Location = New System.Drawing.Point(1049, 216)
        Me.btmconfdett.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconfdett.Name = "btmconfdett"
        Me.btmconfdett.Size = New System.Drawing.Size(68, 68)
        Me.btmconfdett.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmconfdett, "Convalida i dati inseriti ed inserisce in fattura")
        Me.btmconfdett.UseVisualStyleBackColor = False
        '
        'btnAnnDett
        '
        Me.btnAnnDett.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnnDett.BackgroundImage = My.Resources.Resources.annulla
        Me.btnAnnDett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAnnDett.CausesValidation = False
        Me.btnAnnDett.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnnDett.FlatAppearance.BorderSize = 3
        Me.btnAnnDett.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnnDett.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnnDett.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnDett.Location = New System.Drawing.Point(29, 216)
        Me.btnAnnDett.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAnnDett.Name = "btnAnnDett"
        Me.btnAnnDett.Size = New System.Drawing.Size(68, 68)
        Me.btnAnnDett.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnAnnDett, "Annulla l'operazione di inserimento o modifica dettaglio in corso")
        Me.btnAnnDett.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SCONTO)
        Me.Panel1.Controls.Add(Me.qta)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.cmbRitenuta)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.costo1)
        Me.Panel1.Controls.Add(Me.sigleunmis)
        Me.Panel1.Controls.Add(Me.siglaAliquote)
        Me.Panel1.Controls.Add(Me.codricdettaglio)
        Me.Panel1.Controls.Add(Me.ALIQUOTE)
        Me.Panel1.Controls.Add(Me.modIva)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.descr)
        Me.Panel1.Controls.Add(Me.AliIva)
        Me.Panel1.Location = New System.Drawing.Point(9, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1132, 185)
        Me.Panel1.TabIndex = 0
        '
        'SCONTO
        '
        Me.SCONTO.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCONTO.Location = New System.Drawing.Point(1016, 65)
        Me.SCONTO.MaxLength = 6
        Me.SCONTO.Name = "SCONTO"
        Me.SCONTO.Size = New System.Drawing.Size(89, 26)
        Me.SCONTO.TabIndex = 4
        Me.SCONTO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qta
        '
        Me.qta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qta.Location = New System.Drawing.Point(719, 65)
        Me.qta.MaxLength = 6
        Me.qta.Name = "qta"
        Me.qta.Size = New System.Drawing.Size(80, 26)
        Me.qta.TabIndex = 1
        Me.qta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(1083, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 19)
        Me.Label36.TabIndex = 96
        Me.Label36.Text = "%"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(1012, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(75, 19)
        Me.Label35.TabIndex = 95
        Me.Label35.Text = "SCONTO"
        '
        'cmbRitenuta
        '
        Me.cmbRitenuta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRitenuta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRitenuta.FormattingEnabled = True
        Me.cmbRitenuta.ItemHeight = 17
        Me.cmbRitenuta.Items.AddRange(New Object() {"NO", "SI"})
        Me.cmbRitenuta.Location = New System.Drawing.Point(20, 142)
        Me.cmbRitenuta.Name = "cmbRitenuta"
        Me.cmbRitenuta.Size = New System.Drawing.Size(84, 25)
        Me.cmbRitenuta.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(16, 121)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 19)
        Me.Label49.TabIndex = 93
        Me.Label49.Text = "RITENUTA"
        '
        'costo1
        '
        Me.costo1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costo1.Location = New System.Drawing.Point(824, 65)
        Me.costo1.MaxLength = 8
        Me.costo1.Name = "costo1"
        Me.costo1.Size = New System.Drawing.Size(159, 26)
        Me.costo1.TabIndex = 3
        Me.costo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sigleunmis
        '
        Me.sigleunmis.FormattingEnabled = True
        Me.sigleunmis.Items.AddRange(New Object() {"", "NR", "UN", "HH", "PZ", "KG", "BST", "CNF", "LT"})
        Me.sigleunmis.Location = New System.Drawing.Point(662, 101)
        Me.sigleunmis.Name = "sigleunmis"
        Me.sigleunmis.Size = New System.Drawing.Size(119, 36)
        Me.sigleunmis.TabIndex = 92
        Me.sigleunmis.Visible = False
        '
        'siglaAliquote
        '
        Me.siglaAliquote.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.siglaAliquote.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaAliquote.FormattingEnabled = True
        Me.siglaAliquote.ItemHeight = 17
        Me.siglaAliquote.Items.AddRange(New Object() {"**SELEZ**"})
        Me.siglaAliquote.Location = New System.Drawing.Point(432, 0)
        Me.siglaAliquote.Name = "siglaAliquote"
        Me.siglaAliquote.Size = New System.Drawing.Size(204, 25)
        Me.siglaAliquote.TabIndex = 91
        Me.siglaAliquote.Visible = False
        '
        'codricdettaglio
        '
        Me.codricdettaglio.AutoSize = True
        Me.codricdettaglio.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codricdettaglio.ForeColor = System.Drawing.Color.White
        Me.codricdettaglio.Location = New System.Drawing.Point(671, 6)
        Me.codricdettaglio.Name = "codricdettaglio"
        Me.codricdettaglio.Size = New System.Drawing.Size(17, 19)
        Me.codricdettaglio.TabIndex = 83
        Me.codricdettaglio.Text = "0"
        Me.codricdettaglio.Visible = False
        '
        'ALIQUOTE
        '
        Me.ALIQUOTE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ALIQUOTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALIQUOTE.FormattingEnabled = True
        Me.ALIQUOTE.ItemHeight = 17
        Me.ALIQUOTE.Items.AddRange(New Object() {"**SELEZ**"})
        Me.ALIQUOTE.Location = New System.Drawing.Point(722, 2)
        Me.ALIQUOTE.Name = "ALIQUOTE"
        Me.ALIQUOTE.Size = New System.Drawing.Size(204, 25)
        Me.ALIQUOTE.TabIndex = 90
        Me.ALIQUOTE.Visible = False
        '
        'modIva
        '
        Me.modIva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modIva.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modIva.FormattingEnabled = True
        Me.modIva.ItemHeight = 17
        Me.modIva.Items.AddRange(New Object() {"", "DA AGGIUNGERE", "GIA' COMPRESA"})
        Me.modIva.Location = New System.Drawing.Point(934, 142)
        Me.modIva.Name = "modIva"
        Me.modIva.Size = New System.Drawing.Size(171, 25)
        Me.modIva.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(932, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(142, 19)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "MODALITA' I.V.A."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(138, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(295, 19)
        Me.Label16.TabIndex = 85
        Me.Label16.Text = "ALIQUOTA I.V.A./NATURA ESENZIONE"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(824, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 19)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "IMP. UNITARIO"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
