Partial Class newguide
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newguide))
        Me.base = New System.Windows.Forms.Panel()
        Me.lData6 = New System.Windows.Forms.Label()
        Me.lData5 = New System.Windows.Forms.Label()
        Me.lData4 = New System.Windows.Forms.Label()
        Me.lData3 = New System.Windows.Forms.Label()
        Me.ldata2 = New System.Windows.Forms.Label()
        Me.lData1 = New System.Windows.Forms.Label()
        Me.lData0 = New System.Windows.Forms.Label()
        Me.scrollam = New System.Windows.Forms.VScrollBar()
        Me.orari = New System.Windows.Forms.DataGridView()
        Me.calendario = New System.Windows.Forms.MonthCalendar()
        Me.labDom = New System.Windows.Forms.Label()
        Me.labSab = New System.Windows.Forms.Label()
        Me.labVen = New System.Windows.Forms.Label()
        Me.labGio = New System.Windows.Forms.Label()
        Me.labMer = New System.Windows.Forms.Label()
        Me.labLun = New System.Windows.Forms.Label()
        Me.barraMenu = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.tSettimana = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.LAutConn = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.cbIstruttori = New System.Windows.Forms.ToolStripComboBox()
        Me.btnConfig = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.labMar = New System.Windows.Forms.Label()
        Me.eleIstrut = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gConfbtn = New System.Windows.Forms.Button()
        Me.gBackbtn = New System.Windows.Forms.Button()
        Me.gDelBtn = New System.Windows.Forms.Button()
        Me.btmguide = New System.Windows.Forms.Button()
        Me.btmguiobb = New System.Windows.Forms.Button()
        Me.BTMRECU = New System.Windows.Forms.Button()
        Me.btnCloseCal = New System.Windows.Forms.Button()
        Me.btnNotCand = New System.Windows.Forms.Button()
        Me.btnAccetta = New System.Windows.Forms.Button()
        Me.btnRifiuta = New System.Windows.Forms.Button()
        Me.btnScheda = New System.Windows.Forms.Button()
        Me.btnWA = New System.Windows.Forms.Button()
        Me.labDataGiorno = New System.Windows.Forms.Label()
        Me.labOraInizio = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.labOraFine = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbModGui = New System.Windows.Forms.ComboBox()
        Me.labSenderTag = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSoldi = New System.Windows.Forms.TextBox()
        Me.gbGuida = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbNominativi = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbStatoGuida = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OptMenuGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsBlocco = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsNP = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsIV = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsF = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsM = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsD = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsP = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsR = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsG = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsT = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsL = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsW = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsU = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsSblocco = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBloccoCont = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsImpCon = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRemoveCon = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OPZIONISTAMPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.stPiano = New System.Windows.Forms.ToolStripMenuItem()
        Me.antStPiano = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.stSelez = New System.Windows.Forms.ToolStripMenuItem()
        Me.antStSelez = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.stSchedaVal = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupGuideEsami = New System.Windows.Forms.GroupBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btmedit = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.eleGuideEsame = New System.Windows.Forms.DataGridView()
        Me.GroupCandEsame = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.labTipoGuida = New System.Windows.Forms.Label()
        Me.txtngrid = New System.Windows.Forms.Label()
        Me.txtesacand = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtsoldies = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fotoes = New System.Windows.Forms.PictureBox()
        Me.esRecuBtn = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.esBackbtn = New System.Windows.Forms.Button()
        Me.esModifica = New System.Windows.Forms.Label()
        Me.esConbtn = New System.Windows.Forms.Button()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.gbNotifiche = New System.Windows.Forms.GroupBox()
        Me.gettone = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnBackNot = New System.Windows.Forms.Button()
        Me.btnSendNot = New System.Windows.Forms.Button()
        Me.gbVal = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.dgVal = New System.Windows.Forms.DataGridView()
        Me.dgvalutazioni = New System.Windows.Forms.DataGridView()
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
        Me.EsCogno = New GarbeTo.MyTextBox()
        Me.escodana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esguiesa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esNord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esNominativo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.essoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esOperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esnomoper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtnotifica = New GarbeTo.MyTextBox()
        Me.txtdayguida = New GarbeTo.MyTextBox()
        Me.txtLocguida = New GarbeTo.MyTextBox()
        Me.txtNominativo = New GarbeTo.MyTextBox()
        Me.txtTarga = New GarbeTo.MyTextBox()
        Me.rigoingrid = New GarbeTo.MyTextBox()
        Me.txtidguida = New GarbeTo.MyTextBox()
        Me.txtidcandidato = New GarbeTo.MyTextBox()
        Me.txtDurata = New GarbeTo.MyTextBox()
        Me.txtOraF = New GarbeTo.MyTextBox()
        Me.txtOraI = New GarbeTo.MyTextBox()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.istrCogn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrDurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrOrainizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrTarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrIdIstr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istridcell = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtTotOk = New GarbeTo.MyTextBox()
        Me.txtTotNo = New GarbeTo.MyTextBox()
        Me.txtTotProve = New GarbeTo.MyTextBox()
        Me.txtProveFatte = New GarbeTo.MyTextBox()
        Me.txtIstr = New GarbeTo.MyTextBox()
        Me.dgValdescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgValesito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgValOk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgValNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colOra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgdomcand = New GarbeTo.DD_DataGridView()
        Me.domcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domsoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domoperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domtarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domimgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.domimgmod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.domCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domIdguida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.domLuogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgsabcand = New GarbeTo.DD_DataGridView()
        Me.sabcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabsoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.saboperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabtarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabimgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sabimgmod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.sabCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabIdGuida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sabLuogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvencand = New GarbeTo.DD_DataGridView()
        Me.vencand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vensoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venoperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ventarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venimgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.venimgmod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.venCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venIdguida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.venLuogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dggiocand = New GarbeTo.DD_DataGridView()
        Me.giocand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.giosoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.giooperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.giotarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gioMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gioimgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.gioimgmod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.gioCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gioIdGuida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gioNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gioStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gioLuogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgmercand = New GarbeTo.DD_DataGridView()
        Me.mercand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mersoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.meroperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mertarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.merMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.merimgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.merimgmod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.merCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.merIdGuida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.merNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.merStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.merLuogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgmarcand = New GarbeTo.DD_DataGridView()
        Me.marcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marsoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.maroperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.martarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marmod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marImgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.marImgMod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.marCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marIdGuida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.marLugo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgluncand = New GarbeTo.DD_DataGridView()
        Me.luncand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunsoldi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunoperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.luntarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunImgeuro = New System.Windows.Forms.DataGridViewImageColumn()
        Me.lunImgMod = New System.Windows.Forms.DataGridViewImageColumn()
        Me.lunCodAna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunIdGuida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunNote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lunLuogo = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base.SuspendLayout()
        CType(Me.orari, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barraMenu.SuspendLayout()
        CType(Me.eleIstrut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbGuida.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.OptMenuGrid.SuspendLayout()
        Me.GroupGuideEsami.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.eleGuideEsame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupCandEsame.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.fotoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNotifiche.SuspendLayout()
        Me.gbVal.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvalutazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdomcand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgsabcand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvencand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dggiocand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgmercand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgmarcand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgluncand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Controls.Add(Me.lData6)
        Me.base.Controls.Add(Me.lData5)
        Me.base.Controls.Add(Me.lData4)
        Me.base.Controls.Add(Me.lData3)
        Me.base.Controls.Add(Me.ldata2)
        Me.base.Controls.Add(Me.lData1)
        Me.base.Controls.Add(Me.lData0)
        Me.base.Controls.Add(Me.scrollam)
        Me.base.Controls.Add(Me.orari)
        Me.base.Controls.Add(Me.dgdomcand)
        Me.base.Controls.Add(Me.dgsabcand)
        Me.base.Controls.Add(Me.dgvencand)
        Me.base.Controls.Add(Me.dggiocand)
        Me.base.Controls.Add(Me.dgmercand)
        Me.base.Controls.Add(Me.dgmarcand)
        Me.base.Controls.Add(Me.dgluncand)
        Me.base.Location = New System.Drawing.Point(7, 79)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1415, 622)
        Me.base.TabIndex = 0
        '
        'lData6
        '
        Me.lData6.BackColor = System.Drawing.Color.White
        Me.lData6.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lData6.ForeColor = System.Drawing.Color.Black
        Me.lData6.Location = New System.Drawing.Point(1271, 65)
        Me.lData6.Name = "lData6"
        Me.lData6.Size = New System.Drawing.Size(101, 30)
        Me.lData6.TabIndex = 31
        Me.lData6.Tag = ""
        Me.lData6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lData6.Visible = False
        '
        'lData5
        '
        Me.lData5.BackColor = System.Drawing.Color.White
        Me.lData5.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lData5.ForeColor = System.Drawing.Color.Black
        Me.lData5.Location = New System.Drawing.Point(1059, 78)
        Me.lData5.Name = "lData5"
        Me.lData5.Size = New System.Drawing.Size(115, 30)
        Me.lData5.TabIndex = 30
        Me.lData5.Tag = ""
        Me.lData5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lData5.Visible = False
        '
        'lData4
        '
        Me.lData4.BackColor = System.Drawing.Color.White
        Me.lData4.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lData4.ForeColor = System.Drawing.Color.Black
        Me.lData4.Location = New System.Drawing.Point(857, 94)
        Me.lData4.Name = "lData4"
        Me.lData4.Size = New System.Drawing.Size(113, 30)
        Me.lData4.TabIndex = 29
        Me.lData4.Tag = ""
        Me.lData4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lData4.Visible = False
        '
        'lData3
        '
        Me.lData3.BackColor = System.Drawing.Color.White
        Me.lData3.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lData3.ForeColor = System.Drawing.Color.Black
        Me.lData3.Location = New System.Drawing.Point(688, 98)
        Me.lData3.Name = "lData3"
        Me.lData3.Size = New System.Drawing.Size(88, 30)
        Me.lData3.TabIndex = 28
        Me.lData3.Tag = ""
        Me.lData3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lData3.Visible = False
        '
        'ldata2
        '
        Me.ldata2.BackColor = System.Drawing.Color.White
        Me.ldata2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldata2.ForeColor = System.Drawing.Color.Black
        Me.ldata2.Location = New System.Drawing.Point(471, 90)
        Me.ldata2.Name = "ldata2"
        Me.ldata2.Size = New System.Drawing.Size(107, 30)
        Me.ldata2.TabIndex = 27
        Me.ldata2.Tag = ""
        Me.ldata2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ldata2.Visible = False
        '
        'lData1
        '
        Me.lData1.BackColor = System.Drawing.Color.White
        Me.lData1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lData1.ForeColor = System.Drawing.Color.Black
        Me.lData1.Location = New System.Drawing.Point(270, 67)
        Me.lData1.Name = "lData1"
        Me.lData1.Size = New System.Drawing.Size(135, 30)
        Me.lData1.TabIndex = 26
        Me.lData1.Tag = ""
        Me.lData1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lData1.Visible = False
        '
        'lData0
        '
        Me.lData0.BackColor = System.Drawing.Color.White
        Me.lData0.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lData0.ForeColor = System.Drawing.Color.Black
        Me.lData0.Location = New System.Drawing.Point(87, 64)
        Me.lData0.Name = "lData0"
        Me.lData0.Size = New System.Drawing.Size(116, 30)
        Me.lData0.TabIndex = 25
        Me.lData0.Tag = ""
        Me.lData0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lData0.Visible = False
        '
        'scrollam
        '
        Me.scrollam.LargeChange = 1
        Me.scrollam.Location = New System.Drawing.Point(1641, 3)
        Me.scrollam.Name = "scrollam"
        Me.scrollam.Size = New System.Drawing.Size(17, 668)
        Me.scrollam.TabIndex = 24
        Me.scrollam.Visible = False
        '
        'orari
        '
        Me.orari.AllowUserToAddRows = False
        Me.orari.AllowUserToDeleteRows = False
        Me.orari.AllowUserToResizeColumns = False
        Me.orari.AllowUserToResizeRows = False
        Me.orari.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.orari.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.orari.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.orari.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.orari.ColumnHeadersHeight = 30
        Me.orari.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.orari.ColumnHeadersVisible = False
        Me.orari.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colOra})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.orari.DefaultCellStyle = DataGridViewCellStyle1
        Me.orari.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.orari.Location = New System.Drawing.Point(0, 3)
        Me.orari.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.orari.Name = "orari"
        Me.orari.ReadOnly = True
        Me.orari.RowHeadersVisible = False
        Me.orari.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.orari.RowTemplate.DividerHeight = 2
        Me.orari.RowTemplate.Height = 58
        Me.orari.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.orari.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.orari.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.orari.Size = New System.Drawing.Size(57, 611)
        Me.orari.TabIndex = 20
        '
        'calendario
        '
        Me.calendario.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calendario.Location = New System.Drawing.Point(567, 41)
        Me.calendario.MaxSelectionCount = 1
        Me.calendario.Name = "calendario"
        Me.calendario.TabIndex = 4
        Me.calendario.Visible = False
        '
        'labDom
        '
        Me.labDom.BackColor = System.Drawing.Color.MediumPurple
        Me.labDom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labDom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDom.ForeColor = System.Drawing.Color.Yellow
        Me.labDom.Location = New System.Drawing.Point(1229, 46)
        Me.labDom.Name = "labDom"
        Me.labDom.Size = New System.Drawing.Size(187, 30)
        Me.labDom.TabIndex = 20
        Me.labDom.Tag = ""
        Me.labDom.Text = "DOMENICA"
        Me.labDom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labSab
        '
        Me.labSab.BackColor = System.Drawing.Color.MediumPurple
        Me.labSab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labSab.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSab.ForeColor = System.Drawing.Color.Yellow
        Me.labSab.Location = New System.Drawing.Point(1036, 46)
        Me.labSab.Name = "labSab"
        Me.labSab.Size = New System.Drawing.Size(187, 30)
        Me.labSab.TabIndex = 18
        Me.labSab.Tag = ""
        Me.labSab.Text = "SABATO"
        Me.labSab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labVen
        '
        Me.labVen.BackColor = System.Drawing.Color.MediumPurple
        Me.labVen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labVen.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labVen.ForeColor = System.Drawing.Color.Yellow
        Me.labVen.Location = New System.Drawing.Point(843, 46)
        Me.labVen.Name = "labVen"
        Me.labVen.Size = New System.Drawing.Size(187, 30)
        Me.labVen.TabIndex = 16
        Me.labVen.Tag = ""
        Me.labVen.Text = "VENERDI'"
        Me.labVen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labGio
        '
        Me.labGio.BackColor = System.Drawing.Color.MediumPurple
        Me.labGio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labGio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labGio.ForeColor = System.Drawing.Color.Yellow
        Me.labGio.Location = New System.Drawing.Point(650, 46)
        Me.labGio.Name = "labGio"
        Me.labGio.Size = New System.Drawing.Size(187, 30)
        Me.labGio.TabIndex = 14
        Me.labGio.Tag = ""
        Me.labGio.Text = "GIOVEDI'"
        Me.labGio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labMer
        '
        Me.labMer.BackColor = System.Drawing.Color.MediumPurple
        Me.labMer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMer.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMer.ForeColor = System.Drawing.Color.Yellow
        Me.labMer.Location = New System.Drawing.Point(457, 46)
        Me.labMer.Name = "labMer"
        Me.labMer.Size = New System.Drawing.Size(187, 30)
        Me.labMer.TabIndex = 12
        Me.labMer.Tag = ""
        Me.labMer.Text = "MERCOLEDI'"
        Me.labMer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labLun
        '
        Me.labLun.BackColor = System.Drawing.Color.MediumPurple
        Me.labLun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLun.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labLun.ForeColor = System.Drawing.Color.Yellow
        Me.labLun.Location = New System.Drawing.Point(71, 46)
        Me.labLun.Name = "labLun"
        Me.labLun.Size = New System.Drawing.Size(187, 30)
        Me.labLun.TabIndex = 3
        Me.labLun.Tag = ""
        Me.labLun.Text = "LUNEDI'"
        Me.labLun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'barraMenu
        '
        Me.barraMenu.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.barraMenu.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.barraMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.tSettimana, Me.ToolStripLabel3, Me.ToolStripSeparator7, Me.LAutConn, Me.ToolStripLabel2, Me.ToolStripLabel1, Me.cbIstruttori, Me.btnConfig, Me.ToolStripButton1, Me.ToolStripButton3})
        Me.barraMenu.Location = New System.Drawing.Point(0, 0)
        Me.barraMenu.Name = "barraMenu"
        Me.barraMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.barraMenu.Size = New System.Drawing.Size(1424, 40)
        Me.barraMenu.TabIndex = 20
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(40, 36)
        Me.ToolStripButton2.ToolTipText = "Settimana precedente"
        '
        'tSettimana
        '
        Me.tSettimana.AutoSize = False
        Me.tSettimana.BackColor = System.Drawing.Color.White
        Me.tSettimana.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSettimana.Name = "tSettimana"
        Me.tSettimana.ReadOnly = True
        Me.tSettimana.Size = New System.Drawing.Size(470, 27)
        Me.tSettimana.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.AutoSize = False
        Me.ToolStripLabel3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.Image = CType(resources.GetObject("ToolStripLabel3.Image"), System.Drawing.Image)
        Me.ToolStripLabel3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(40, 36)
        Me.ToolStripLabel3.ToolTipText = "Settimana successiva"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 40)
        '
        'LAutConn
        '
        Me.LAutConn.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAutConn.ForeColor = System.Drawing.Color.DarkGreen
        Me.LAutConn.Name = "LAutConn"
        Me.LAutConn.Size = New System.Drawing.Size(0, 37)
        Me.LAutConn.Visible = False
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.BackColor = System.Drawing.Color.White
        Me.ToolStripLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Image = CType(resources.GetObject("ToolStripLabel2.Image"), System.Drawing.Image)
        Me.ToolStripLabel2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLabel2.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(54, 37)
        Me.ToolStripLabel2.ToolTipText = "Mostra Calendario"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.White
        Me.ToolStripLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(122, 37)
        Me.ToolStripLabel1.Text = "ISTRUTTORE  "
        '
        'cbIstruttori
        '
        Me.cbIstruttori.AutoSize = False
        Me.cbIstruttori.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIstruttori.DropDownWidth = 220
        Me.cbIstruttori.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIstruttori.Name = "cbIstruttori"
        Me.cbIstruttori.Size = New System.Drawing.Size(270, 27)
        '
        'btnConfig
        '
        Me.btnConfig.AutoSize = False
        Me.btnConfig.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnConfig.Image = CType(resources.GetObject("btnConfig.Image"), System.Drawing.Image)
        Me.btnConfig.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.Size = New System.Drawing.Size(36, 36)
        Me.btnConfig.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnConfig.ToolTipText = "Modifica i parametri di configurazione Istruttori e Guide"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(45, 37)
        Me.ToolStripButton1.Text = "Aggiorna"
        Me.ToolStripButton1.ToolTipText = "Aggiorna i dati "
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.notification_1040216
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(37, 37)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Invia una notifica all'istruttore"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MediumPurple
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(7, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 30)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "ORA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(23, 786)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 48)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "noGuidaSin.png")
        Me.ImageList1.Images.SetKeyName(1, "notteSin.png")
        Me.ImageList1.Images.SetKeyName(2, "extraUrSin.png")
        Me.ImageList1.Images.SetKeyName(3, "autostSin.png")
        '
        'labMar
        '
        Me.labMar.BackColor = System.Drawing.Color.MediumPurple
        Me.labMar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMar.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMar.ForeColor = System.Drawing.Color.Yellow
        Me.labMar.Location = New System.Drawing.Point(264, 46)
        Me.labMar.Name = "labMar"
        Me.labMar.Size = New System.Drawing.Size(187, 30)
        Me.labMar.TabIndex = 10
        Me.labMar.Tag = ""
        Me.labMar.Text = "MARTEDI'"
        Me.labMar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'eleIstrut
        '
        Me.eleIstrut.AllowUserToAddRows = False
        Me.eleIstrut.AllowUserToDeleteRows = False
        Me.eleIstrut.AllowUserToResizeColumns = False
        Me.eleIstrut.AllowUserToResizeRows = False
        Me.eleIstrut.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleIstrut.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIstrut.ColumnHeadersHeight = 45
        Me.eleIstrut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleIstrut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.istrCogn, Me.istrDurata, Me.istrOrainizio, Me.istrTarga, Me.istrIdIstr, Me.istridcell})
        Me.eleIstrut.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleIstrut.Location = New System.Drawing.Point(800, 332)
        Me.eleIstrut.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleIstrut.MultiSelect = False
        Me.eleIstrut.Name = "eleIstrut"
        Me.eleIstrut.ReadOnly = True
        Me.eleIstrut.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIstrut.RowHeadersVisible = False
        Me.eleIstrut.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIstrut.Size = New System.Drawing.Size(696, 211)
        Me.eleIstrut.TabIndex = 24
        Me.eleIstrut.Visible = False
        '
        'gConfbtn
        '
        Me.gConfbtn.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.gConfbtn.BackgroundImage = My.Resources.Resources.conferma
        Me.gConfbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.gConfbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.gConfbtn.FlatAppearance.BorderSize = 3
        Me.gConfbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gConfbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gConfbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gConfbtn.Location = New System.Drawing.Point(632, 512)
        Me.gConfbtn.Margin = New System.Windows.Forms.Padding(0)
        Me.gConfbtn.Name = "gConfbtn"
        Me.gConfbtn.Size = New System.Drawing.Size(68, 68)
        Me.gConfbtn.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.gConfbtn, "Salva i dati in archivio")
        Me.gConfbtn.UseVisualStyleBackColor = False
        '
        'gBackbtn
        '
        Me.gBackbtn.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.gBackbtn.BackgroundImage = My.Resources.Resources.annulla
        Me.gBackbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.gBackbtn.CausesValidation = False
        Me.gBackbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.gBackbtn.FlatAppearance.BorderSize = 3
        Me.gBackbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gBackbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gBackbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gBackbtn.Location = New System.Drawing.Point(14, 512)
        Me.gBackbtn.Margin = New System.Windows.Forms.Padding(0)
        Me.gBackbtn.Name = "gBackbtn"
        Me.gBackbtn.Size = New System.Drawing.Size(68, 68)
        Me.gBackbtn.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.gBackbtn, "Annulla l'operazione scartando le modifiche")
        Me.gBackbtn.UseVisualStyleBackColor = False
        '
        'gDelBtn
        '
        Me.gDelBtn.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.gDelBtn.BackgroundImage = My.Resources.Resources.divieto
        Me.gDelBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.gDelBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.gDelBtn.FlatAppearance.BorderSize = 3
        Me.gDelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gDelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gDelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gDelBtn.Location = New System.Drawing.Point(644, 52)
        Me.gDelBtn.Name = "gDelBtn"
        Me.gDelBtn.Size = New System.Drawing.Size(60, 60)
        Me.gDelBtn.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.gDelBtn, "Cancella definitivamente la guida registrata")
        Me.gDelBtn.UseVisualStyleBackColor = False
        Me.gDelBtn.Visible = False
        '
        'btmguide
        '
        Me.btmguide.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmguide.BackgroundImage = CType(resources.GetObject("btmguide.BackgroundImage"), System.Drawing.Image)
        Me.btmguide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmguide.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmguide.FlatAppearance.BorderSize = 3
        Me.btmguide.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmguide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmguide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmguide.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btmguide.Location = New System.Drawing.Point(136, 485)
        Me.btmguide.Name = "btmguide"
        Me.btmguide.Size = New System.Drawing.Size(80, 95)
        Me.btmguide.TabIndex = 10
        Me.btmguide.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btmguide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btmguide, "Mostra il conteggio delle 'Guide' registrate in archivio")
        Me.btmguide.UseVisualStyleBackColor = False
        '
        'btmguiobb
        '
        Me.btmguiobb.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmguiobb.BackgroundImage = CType(resources.GetObject("btmguiobb.BackgroundImage"), System.Drawing.Image)
        Me.btmguiobb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmguiobb.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmguiobb.FlatAppearance.BorderSize = 3
        Me.btmguiobb.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmguiobb.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmguiobb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmguiobb.Location = New System.Drawing.Point(246, 485)
        Me.btmguiobb.Name = "btmguiobb"
        Me.btmguiobb.Size = New System.Drawing.Size(80, 95)
        Me.btmguiobb.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.btmguiobb, "Mostra le 'Guide Certificate' in archivio")
        Me.btmguiobb.UseVisualStyleBackColor = False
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
        Me.BTMRECU.Location = New System.Drawing.Point(509, 8)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(55, 28)
        Me.BTMRECU.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.BTMRECU, "Seleziona candidato da archivio")
        Me.BTMRECU.UseVisualStyleBackColor = False
        '
        'btnCloseCal
        '
        Me.btnCloseCal.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCloseCal.BackgroundImage = CType(resources.GetObject("btnCloseCal.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCloseCal.CausesValidation = False
        Me.btnCloseCal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseCal.FlatAppearance.BorderSize = 0
        Me.btnCloseCal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btnCloseCal.Location = New System.Drawing.Point(567, 2)
        Me.btnCloseCal.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCloseCal.Name = "btnCloseCal"
        Me.btnCloseCal.Size = New System.Drawing.Size(54, 37)
        Me.btnCloseCal.TabIndex = 282
        Me.ToolTip1.SetToolTip(Me.btnCloseCal, "Chiude il 'Calendario'")
        Me.btnCloseCal.UseVisualStyleBackColor = False
        Me.btnCloseCal.Visible = False
        '
        'btnNotCand
        '
        Me.btnNotCand.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNotCand.BackgroundImage = My.Resources.Resources.notification_1040216
        Me.btnNotCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNotCand.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNotCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnNotCand.FlatAppearance.BorderSize = 3
        Me.btnNotCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNotCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNotCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNotCand.Location = New System.Drawing.Point(514, 410)
        Me.btnNotCand.Name = "btnNotCand"
        Me.btnNotCand.Size = New System.Drawing.Size(57, 59)
        Me.btnNotCand.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnNotCand, "Invia una notifica al telefono del candidato")
        Me.btnNotCand.UseVisualStyleBackColor = False
        '
        'btnAccetta
        '
        Me.btnAccetta.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAccetta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAccetta.CausesValidation = False
        Me.btnAccetta.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAccetta.FlatAppearance.BorderSize = 3
        Me.btnAccetta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAccetta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAccetta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAccetta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccetta.ForeColor = System.Drawing.Color.Black
        Me.btnAccetta.Location = New System.Drawing.Point(126, 293)
        Me.btnAccetta.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAccetta.Name = "btnAccetta"
        Me.btnAccetta.Size = New System.Drawing.Size(118, 72)
        Me.btnAccetta.TabIndex = 2
        Me.btnAccetta.Text = "ACCETTA RICHIESTA GUIDA"
        Me.btnAccetta.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnAccetta, "Imposta messaggio di conferma prenotazione guida")
        Me.btnAccetta.UseVisualStyleBackColor = False
        '
        'btnRifiuta
        '
        Me.btnRifiuta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnRifiuta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRifiuta.CausesValidation = False
        Me.btnRifiuta.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRifiuta.FlatAppearance.BorderSize = 3
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
