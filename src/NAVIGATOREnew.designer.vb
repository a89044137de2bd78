Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    'OSSERVAZIONE: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NAVIGATOREnew))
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
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnAggiorna = New System.Windows.Forms.Button()
        Me.nessunaseduta = New System.Windows.Forms.Label()
        Me.btmback = New System.Windows.Forms.Button()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.codautos = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnConnect = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TipoEsame = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.StatoEsame = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.LAutConn = New System.Windows.Forms.ToolStripLabel()
        Me.tipoEsaCodApe = New System.Windows.Forms.ToolStripComboBox()
        Me.tipoEsaCodApp = New System.Windows.Forms.ToolStripComboBox()
        Me.EleSedute = New System.Windows.Forms.DataGridView()
        Me.data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codiceseduta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stato2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.limite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fasciaora = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fasciaora2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.turni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cturno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totposti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.disponibili = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.postiautosc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.postiautoscuola2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totprenotati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prenotati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.loccod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.localita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrouElencoSedute = New System.Windows.Forms.GroupBox()
        Me.PicOpPR = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.filtroIni = New GarbeTo.MiaData()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.txtCodSede = New GarbeTo.MyTextBox()
        Me.labellocalità = New System.Windows.Forms.Label()
        Me.labelTipo = New System.Windows.Forms.Label()
        Me.filtroTipoEsame = New System.Windows.Forms.ComboBox()
        Me.nAula = New GarbeTo.MyTextBox()
        Me.labelAula = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FASCIA = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.filtroFin = New GarbeTo.MiaData()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cVediPropri = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.filtroTipoEsameCod = New System.Windows.Forms.ComboBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.EleNominativi = New System.Windows.Forms.DataGridView()
        Me.cognAutom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecandid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodCan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.linguaautom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.audioautom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.turnoautom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OkCand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EleDateAut = New System.Windows.Forms.DataGridView()
        Me.autautoscuola = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.auttipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autdata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autaula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iddateesame = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.picOpNP = New System.Windows.Forms.PictureBox()
        Me.cNascNonPren = New System.Windows.Forms.CheckBox()
        Me.btnRiepilogo = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btmedit = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.SostCand = New System.Windows.Forms.Button()
        Me.BtnStampa = New System.Windows.Forms.Button()
        Me.CercaCand = New System.Windows.Forms.Button()
        Me.btnAutomatico = New System.Windows.Forms.Button()
        Me.BtnAggiornaDett = New System.Windows.Forms.Button()
        Me.btnCreaElenco = New System.Windows.Forms.Button()
        Me.btnManuale = New System.Windows.Forms.Button()
        Me.btnPosiziona = New System.Windows.Forms.Button()
        Me.btnSituaCand = New System.Windows.Forms.Button()
        Me.btnStampaCand = New System.Windows.Forms.Button()
        Me.btnSitcarica = New System.Windows.Forms.Button()
        Me.btnStamaPatenti = New System.Windows.Forms.Button()
        Me.CARICAELENCOBUTTON = New System.Windows.Forms.Button()
        Me.BtnPrenAut = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.pictNavig = New System.Windows.Forms.PictureBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.Dettaglio = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lSede = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.SchemaTurni = New System.Windows.Forms.DataGridView()
        Me.sTurno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tOrario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sDurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sTotTempo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sliberi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sPrenotati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sResiduo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sPossibili = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sUfficio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sTotPr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sStampa = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lAutosc = New System.Windows.Forms.Label()
        Me.lUfficio = New System.Windows.Forms.Label()
        Me.lCodseduta = New System.Windows.Forms.Label()
        Me.lFasciaesame = New System.Windows.Forms.Label()
        Me.BtmBackDettaglio = New System.Windows.Forms.Button()
        Me.lTipoesame = New System.Windows.Forms.Label()
        Me.lSedeEsame = New System.Windows.Forms.Label()
        Me.lDataEsame = New System.Windows.Forms.Label()
        Me.lAula = New System.Windows.Forms.Label()
        Me.lOra = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lTurnoAutosc = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lTotPosti = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lTotTurni = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lTurni = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lTipo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ldata = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EleCandidati = New System.Windows.Forms.DataGridView()
        Me.turno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idstatin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autosc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.protocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Patente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.audio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lingua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.modpagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idpagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codiceinternet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCQCR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleTipoP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleNquiz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codicecandidatogeca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCert = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base = New System.Windows.Forms.Panel()
        Me.picMinuto = New System.Windows.Forms.PictureBox()
        Me.cbMinuto = New System.Windows.Forms.CheckBox()
        Me.GroupCandidato = New System.Windows.Forms.GroupBox()
        Me.cLinguaSigla = New System.Windows.Forms.ComboBox()
        Me.cAudioSigla = New System.Windows.Forms.ComboBox()
        Me.cbValueTurno = New System.Windows.Forms.ComboBox()
        Me.cbTipoEsameCQC = New System.Windows.Forms.ComboBox()
        Me.labTipoEsame = New System.Windows.Forms.Label()
        Me.labesaminsost = New System.Windows.Forms.Label()
        Me.labSecondi = New System.Windows.Forms.Label()
        Me.labTimer = New System.Windows.Forms.Label()
        Me.LSostituzione2 = New System.Windows.Forms.Label()
        Me.LNomSost = New System.Windows.Forms.Label()
        Me.LSostituzione = New System.Windows.Forms.Label()
        Me.codric = New System.Windows.Forms.Label()
        Me.CodCand = New System.Windows.Forms.MaskedTextBox()
        Me.cLingua = New System.Windows.Forms.ComboBox()
        Me.cAudio = New System.Windows.Forms.ComboBox()
        Me.cTurni = New System.Windows.Forms.ComboBox()
        Me.inicog = New GarbeTo.MyTextBox()
        Me.backCand = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.labCodCand = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lpagam = New System.Windows.Forms.Label()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.newpagam = New System.Windows.Forms.ComboBox()
        Me.cbTipoEsameCQCcod = New System.Windows.Forms.ComboBox()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.anteprima = New PrintPreviewDialogStampa()
        Me.labSecondi2 = New System.Windows.Forms.Label()
        Me.labTimer2 = New System.Windows.Forms.Label()
        Me.FrmRiepilogo = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.esiticandidati = New System.Windows.Forms.DataGridView()
        Me.numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esitoautosucola = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esitocognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codcanesito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dataesito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnBack2 = New System.Windows.Forms.Button()
        Me.doclistaprenotati = New System.Drawing.Printing.PrintDocument()
        Me.timeresami = New System.Windows.Forms.Timer(Me.components)
        Me.gbSituazione = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmbTipesCan = New System.Windows.Forms.ComboBox()
        Me.cmbStatoCan = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmbTipoConsCan = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbAutosCan = New System.Windows.Forms.ComboBox()
        Me.btnSitback = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.labTipEsaCan = New System.Windows.Forms.Label()
        Me.dgvDettaglioCan = New System.Windows.Forms.DataGridView()
        Me.dgvDettAut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettDEsame = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettFO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettTurno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettLoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettCogn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettProt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDettScad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTipPatCan = New System.Windows.Forms.DataGridView()
        Me.tipCanPat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esaCanLink = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipEsamCan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totaleCan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.drecuperi = New System.Windows.Forms.DataGridView()
        Me.veAutos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veCodana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veFascia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veEsamin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veProtocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veEsito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vePat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veSede = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.veMessaggio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.docAllprenotati = New System.Drawing.Printing.PrintDocument()
        Me.txtdettaglioseduta = New System.Windows.Forms.RichTextBox()
        Me.richModifica = New System.Windows.Forms.RichTextBox()
        Me.cbelencosessioni = New System.Windows.Forms.ComboBox()
        Me.gbNewAutom = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.newDg = New System.Windows.Forms.DataGridView()
        Me.newDgNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newDgidcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newDgCodCand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newDGlingua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newDgaudio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newDgturno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newDgEsito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnBackNew = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.labOpincorso = New System.Windows.Forms.Label()
        Me.pictOp = New System.Windows.Forms.PictureBox()
        Me.labNominativo = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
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
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.EleSedute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrouElencoSedute.SuspendLayout()
        CType(Me.PicOpPR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.EleNominativi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EleDateAut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOpNP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        CType(Me.pictNavig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Dettaglio.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.SchemaTurni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EleCandidati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base.SuspendLayout()
        CType(Me.picMinuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupCandidato.SuspendLayout()
        Me.FrmRiepilogo.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.esiticandidati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSituazione.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgvDettaglioCan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTipPatCan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.drecuperi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNewAutom.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.newDg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictOp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnAggiorna
        '
        Me.BtnAggiorna.BackColor = System.Drawing.Color.DimGray
        Me.BtnAggiorna.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnAggiorna.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAggiorna.FlatAppearance.BorderSize = 3
        Me.BtnAggiorna.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAggiorna.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAggiorna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAggiorna.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAggiorna.ForeColor = System.Drawing.Color.Black
        Me.BtnAggiorna.Image = CType(resources.GetObject("BtnAggiorna.Image"), System.Drawing.Image)
        Me.BtnAggiorna.Location = New System.Drawing.Point(6, 464)
        Me.BtnAggiorna.Name = "BtnAggiorna"
        Me.BtnAggiorna.Size = New System.Drawing.Size(185, 107)
        Me.BtnAggiorna.TabIndex = 1
        Me.BtnAggiorna.Text = "AGGIORNA ELENCO SEDUTE"
        Me.BtnAggiorna.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAggiorna.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.BtnAggiorna, "Aggiorna l'elenco delle sedute in base ai criteri specificati")
        Me.BtnAggiorna.UseVisualStyleBackColor = False
        '
        'nessunaseduta
        '
        Me.nessunaseduta.BackColor = System.Drawing.Color.Salmon
        Me.nessunaseduta.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nessunaseduta.ForeColor = System.Drawing.Color.Black
        Me.nessunaseduta.Location = New System.Drawing.Point(101, 149)
        Me.nessunaseduta.Name = "nessunaseduta"
        Me.nessunaseduta.Size = New System.Drawing.Size(361, 94)
        Me.nessunaseduta.TabIndex = 18
        Me.nessunaseduta.Text = "ERRORE PAGINA PORTALE AGGIORNARE ELENCO SESSIONI"
        Me.nessunaseduta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.nessunaseduta.Visible = False
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.CausesValidation = False
        Me.btmback.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmback.FlatAppearance.BorderSize = 3
        Me.btmback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(8, 606)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(72, 68)
        Me.btmback.TabIndex = 1
        Me.btmback.UseVisualStyleBackColor = False
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(59, 36)
        Me.ToolStripLabel3.Text = "AUTOSC."
        '
        'codautos
        '
        Me.codautos.AutoSize = False
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(65, 30)
        Me.codautos.ToolTipText = "Selezionare il codice autoscuola per cui attivare la connessione"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BtnConnect
        '
        Me.BtnConnect.AutoSize = False
        Me.BtnConnect.AutoToolTip = False
        Me.BtnConnect.BackColor = System.Drawing.Color.Transparent
        Me.BtnConnect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnConnect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnConnect.Image = CType(resources.GetObject("BtnConnect.Image"), System.Drawing.Image)
        Me.BtnConnect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnConnect.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnConnect.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(83, 36)
        Me.BtnConnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnConnect.ToolTipText = "Attiva la connessione al Portale  dell'Automobilista"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 36)
        Me.ToolStripLabel1.Text = "TIPO"
        '
        'TipoEsame
        '
        Me.TipoEsame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipoEsame.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoEsame.Items.AddRange(New Object() {"QUIZ", "GUIDA", "CQC"})
        Me.TipoEsame.Name = "TipoEsame"
        Me.TipoEsame.Size = New System.Drawing.Size(80, 39)
        Me.TipoEsame.ToolTipText = "Filtra i risultati valutando il tipo di esame"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripLabel2.Text = "STATO"
        '
        'StatoEsame
        '
        Me.StatoEsame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatoEsame.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatoEsame.Items.AddRange(New Object() {"APERTA", "APPROVATA"})
        Me.StatoEsame.Name = "StatoEsame"
        Me.StatoEsame.Size = New System.Drawing.Size(105, 39)
        Me.StatoEsame.ToolTipText = "Filtra i risultati valutando lo stato delle sessioni"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(83, 36)
        Me.ToolStripButton1.ToolTipText = "Disconnette l'autoscuola dal Portale dell'Automobilista"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator5.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.codautos, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.TipoEsame, Me.ToolStripSeparator3, Me.ToolStripLabel2, Me.StatoEsame, Me.ToolStripSeparator4, Me.BtnConnect, Me.ToolStripSeparator7, Me.LAutConn, Me.ToolStripSeparator5, Me.ToolStripButton1, Me.tipoEsaCodApe, Me.tipoEsaCodApp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1165, 39)
        Me.ToolStrip1.TabIndex = 19
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'LAutConn
        '
        Me.LAutConn.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAutConn.ForeColor = System.Drawing.Color.DarkGreen
        Me.LAutConn.Name = "LAutConn"
        Me.LAutConn.Size = New System.Drawing.Size(0, 36)
        Me.LAutConn.Visible = False
        '
        'tipoEsaCodApe
        '
        Me.tipoEsaCodApe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoEsaCodApe.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoEsaCodApe.Items.AddRange(New Object() {"SQI", "SGOS", "SCQC"})
        Me.tipoEsaCodApe.Name = "tipoEsaCodApe"
        Me.tipoEsaCodApe.Size = New System.Drawing.Size(80, 39)
        Me.tipoEsaCodApe.ToolTipText = "Filtra i risultati valutando il tipo di esame"
        Me.tipoEsaCodApe.Visible = False
        '
        'tipoEsaCodApp
        '
        Me.tipoEsaCodApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoEsaCodApp.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoEsaCodApp.Items.AddRange(New Object() {"SQA", "SQA", "SCQCA"})
        Me.tipoEsaCodApp.Name = "tipoEsaCodApp"
        Me.tipoEsaCodApp.Size = New System.Drawing.Size(105, 39)
        Me.tipoEsaCodApp.ToolTipText = "Filtra i risultati valutando lo stato delle sessioni"
        Me.tipoEsaCodApp.Visible = False
        '
        'EleSedute
        '
        Me.EleSedute.AllowUserToAddRows = False
        Me.EleSedute.AllowUserToDeleteRows = False
        Me.EleSedute.AllowUserToResizeColumns = False
        Me.EleSedute.AllowUserToResizeRows = False
        Me.EleSedute.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EleSedute.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EleSedute.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EleSedute.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.EleSedute.ColumnHeadersHeight = 40
        Me.EleSedute.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.EleSedute.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.data, Me.codiceseduta, Me.stato, Me.stato2, Me.limite, Me.tipo, Me.fasciaora, Me.fasciaora2, Me.aula, Me.turni, Me.cturno, Me.totposti, Me.disponibili, Me.postiautosc, Me.postiautoscuola2, Me.totprenotati, Me.prenotati, Me.loccod, Me.localita})
        Me.EleSedute.EnableHeadersVisualStyles = False
        Me.EleSedute.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EleSedute.Location = New System.Drawing.Point(5, 20)
        Me.EleSedute.MultiSelect = False
        Me.EleSedute.Name = "EleSedute"
        Me.EleSedute.ReadOnly = True
        Me.EleSedute.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EleSedute.RowHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.EleSedute.RowHeadersVisible = False
        Me.EleSedute.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.EleSedute.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.LightGreen
        Me.EleSedute.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleSedute.RowTemplate.Height = 27
        Me.EleSedute.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EleSedute.Size = New System.Drawing.Size(745, 379)
        Me.EleSedute.TabIndex = 0
        '
        'data
        '
        Me.data.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.data.DataPropertyName = "DataSes"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        Me.data.DefaultCellStyle = DataGridViewCellStyle39
        Me.data.HeaderText = "Data Esame"
        Me.data.Name = "data"
        Me.data.ReadOnly = True
        Me.data.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'codiceseduta
        '
        Me.codiceseduta.DataPropertyName = "Sel"
        Me.codiceseduta.HeaderText = "Cod"
        Me.codiceseduta.Name = "codiceseduta"
        Me.codiceseduta.ReadOnly = True
        Me.codiceseduta.Visible = False
        '
        'stato
        '
        Me.stato.DataPropertyName = "Stato"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.stato.DefaultCellStyle = DataGridViewCellStyle40
        Me.stato.HeaderText = "Stato"
        Me.stato.Name = "stato"
        Me.stato.ReadOnly = True
        Me.stato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.stato.Visible = False
        Me.stato.Width = 85
        '
        'stato2
        '
        Me.stato2.DataPropertyName = "Stato"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        Me.stato2.DefaultCellStyle = DataGridViewCellStyle41
        Me.stato2.HeaderText = "Stato"
        Me.stato2.Name = "stato2"
        Me.stato2.ReadOnly = True
        Me.stato2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.stato2.Visible = False
        Me.stato2.Width = 120
        '
        'limite
        '
        Me.limite.DataPropertyName = "LimitePren"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        Me.limite.DefaultCellStyle = DataGridViewCellStyle42
        Me.limite.HeaderText = "Data Limite"
        Me.limite.Name = "limite"
        Me.limite.ReadOnly = True
        Me.limite.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "Esame"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        Me.tipo.DefaultCellStyle = DataGridViewCellStyle43
        Me.tipo.HeaderText = "Tipo Esame"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.tipo.Width = 85
        '
        'fasciaora
        '
        Me.fasciaora.DataPropertyName = "FO"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        Me.fasciaora.DefaultCellStyle = DataGridViewCellStyle44
        Me.fasciaora.HeaderText = "AM PM"
        Me.fasciaora.Name = "fasciaora"
        Me.fasciaora.ReadOnly = True
        Me.fasciaora.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.fasciaora.Width = 70
        '
        'fasciaora2
        '
        Me.fasciaora2.DataPropertyName = "FO"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        Me.fasciaora2.DefaultCellStyle = DataGridViewCellStyle45
        Me.fasciaora2.HeaderText = "AM PM"
        Me.fasciaora2.Name = "fasciaora2"
        Me.fasciaora2.ReadOnly = True
        Me.fasciaora2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.fasciaora2.Visible = False
        Me.fasciaora2.Width = 41
        '
        'aula
        '
        Me.aula.DataPropertyName = "Aula"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        Me.aula.DefaultCellStyle = DataGridViewCellStyle46
        Me.aula.HeaderText = "Aula"
        Me.aula.Name = "aula"
        Me.aula.ReadOnly = True
        Me.aula.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.aula.Width = 37
        '
        'turni
        '
        Me.turni.DataPropertyName = "Turni"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        Me.turni.DefaultCellStyle = DataGridViewCellStyle47
        Me.turni.HeaderText = "Turni"
        Me.turni.Name = "turni"
        Me.turni.ReadOnly = True
        Me.turni.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.turni.Width = 42
        '
        'cturno
        '
        Me.cturno.DataPropertyName = "CTurno"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Black
        Me.cturno.DefaultCellStyle = DataGridViewCellStyle48
        Me.cturno.HeaderText = "Posti Turno"
        Me.cturno.Name = "cturno"
        Me.cturno.ReadOnly = True
        Me.cturno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cturno.Visible = False
        Me.cturno.Width = 45
        '
        'totposti
        '
        Me.totposti.DataPropertyName = "CandPoss"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        Me.totposti.DefaultCellStyle = DataGridViewCellStyle49
        Me.totposti.HeaderText = "Totale Posti"
        Me.totposti.Name = "totposti"
        Me.totposti.ReadOnly = True
        Me.totposti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.totposti.Width = 52
        '
        'disponibili
        '
        Me.disponibili.DataPropertyName = "postiliberi"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        Me.disponibili.DefaultCellStyle = DataGridViewCellStyle50
        Me.disponibili.HeaderText = "Posti Liberi"
        Me.disponibili.Name = "disponibili"
        Me.disponibili.ReadOnly = True
        Me.disponibili.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.disponibili.Width = 47
        '
        'postiautosc
        '
        Me.postiautosc.DataPropertyName = "CandPossAut"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        Me.postiautosc.DefaultCellStyle = DataGridViewCellStyle51
        Me.postiautosc.HeaderText = "Posti Autos."
        Me.postiautosc.Name = "postiautosc"
        Me.postiautosc.ReadOnly = True
        Me.postiautosc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.postiautosc.Width = 55
        '
        'postiautoscuola2
        '
        Me.postiautoscuola2.DataPropertyName = "CandPoss"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Black
        Me.postiautoscuola2.DefaultCellStyle = DataGridViewCellStyle52
        Me.postiautoscuola2.HeaderText = "Posti Autos."
        Me.postiautoscuola2.Name = "postiautoscuola2"
        Me.postiautoscuola2.ReadOnly = True
        Me.postiautoscuola2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.postiautoscuola2.Visible = False
        Me.postiautoscuola2.Width = 55
        '
        'totprenotati
        '
        Me.totprenotati.DataPropertyName = "CandPren"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.Black
        Me.totprenotati.DefaultCellStyle = DataGridViewCellStyle53
        Me.totprenotati.HeaderText = "Posti Occupati"
        Me.totprenotati.Name = "totprenotati"
        Me.totprenotati.ReadOnly = True
        Me.totprenotati.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.totprenotati.Visible = False
        Me.totprenotati.Width = 80
        '
        'prenotati
        '
        Me.prenotati.DataPropertyName = "CandPrenAut"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Black
        Me.prenotati.DefaultCellStyle = DataGridViewCellStyle54
        Me.prenotati.HeaderText = "Propri Prenot."
        Me.prenotati.Name = "prenotati"
        Me.prenotati.ReadOnly = True
        Me.prenotati.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.prenotati.Width = 55
        '
        'loccod
        '
        Me.loccod.DataPropertyName = "Loc"
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        Me.loccod.DefaultCellStyle = DataGridViewCellStyle55
        Me.loccod.HeaderText = "Cod. Loc."
        Me.loccod.Name = "loccod"
        Me.loccod.ReadOnly = True
        Me.loccod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.loccod.Visible = False
        Me.loccod.Width = 70
        '
        'localita
        '
        Me.localita.DataPropertyName = "DescLocalità"
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Black
        Me.localita.DefaultCellStyle = DataGridViewCellStyle56
        Me.localita.HeaderText = "Località"
        Me.localita.Name = "localita"
        Me.localita.ReadOnly = True
        Me.localita.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.localita.Visible = False
        Me.localita.Width = 500
        '
        'GrouElencoSedute
        '
        Me.GrouElencoSedute.Controls.Add(Me.PicOpPR)
        Me.GrouElencoSedute.Controls.Add(Me.Label31)
        Me.GrouElencoSedute.Controls.Add(Me.filtroIni)
        Me.GrouElencoSedute.Controls.Add(Me.CheckBox2)
        Me.GrouElencoSedute.Controls.Add(Me.txtCodSede)
        Me.GrouElencoSedute.Controls.Add(Me.labellocalità)
        Me.GrouElencoSedute.Controls.Add(Me.labelTipo)
        Me.GrouElencoSedute.Controls.Add(Me.filtroTipoEsame)
        Me.GrouElencoSedute.Controls.Add(Me.nAula)
        Me.GrouElencoSedute.Controls.Add(Me.labelAula)
        Me.GrouElencoSedute.Controls.Add(Me.Label3)
        Me.GrouElencoSedute.Controls.Add(Me.FASCIA)
        Me.GrouElencoSedute.Controls.Add(Me.Label1)
        Me.GrouElencoSedute.Controls.Add(Me.filtroFin)
        Me.GrouElencoSedute.Controls.Add(Me.BtnAggiorna)
        Me.GrouElencoSedute.Controls.Add(Me.Label2)
        Me.GrouElencoSedute.Controls.Add(Me.cVediPropri)
        Me.GrouElencoSedute.Controls.Add(Me.Panel1)
        Me.GrouElencoSedute.Controls.Add(Me.picOpNP)
        Me.GrouElencoSedute.Controls.Add(Me.cNascNonPren)
        Me.GrouElencoSedute.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrouElencoSedute.ForeColor = System.Drawing.Color.Yellow
        Me.GrouElencoSedute.Location = New System.Drawing.Point(8, 4)
        Me.GrouElencoSedute.Name = "GrouElencoSedute"
        Me.GrouElencoSedute.Size = New System.Drawing.Size(1135, 590)
        Me.GrouElencoSedute.TabIndex = 0
        Me.GrouElencoSedute.TabStop = False
        Me.GrouElencoSedute.Text = " Elenco Sessioni Esami "
        '
        'PicOpPR
        '
        Me.PicOpPR.BackgroundImage = My.Resources.Resources.checked
        Me.PicOpPR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicOpPR.Location = New System.Drawing.Point(924, 554)
        Me.PicOpPR.Name = "PicOpPR"
        Me.PicOpPR.Size = New System.Drawing.Size(34, 25)
        Me.PicOpPR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOpPR.TabIndex = 43
        Me.PicOpPR.TabStop = False
        Me.PicOpPR.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(418, 455)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(480, 24)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "OPZIONI DI FILTRAGGIO E RICERCA SESSIONI"
        '
        'filtroIni
        '
        Me.filtroIni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.filtroIni.BackColor = System.Drawing.Color.Transparent
        Me.filtroIni.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filtroIni.Location = New System.Drawing.Point(325, 500)
        Me.filtroIni.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.filtroIni.Name = "filtroIni"
        Me.filtroIni.Size = New System.Drawing.Size(109, 35)
        Me.filtroIni.TabIndex = 2
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Yellow
        Me.CheckBox2.Location = New System.Drawing.Point(867, 439)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(254, 26)
        Me.CheckBox2.TabIndex = 33
        Me.CheckBox2.Text = "Avvia Monitoraggio Automatico"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'txtCodSede
        '
        Me.txtCodSede.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCodSede.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodSede.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCodSede.Location = New System.Drawing.Point(403, 550)
        Me.txtCodSede.LostFocusColor = System.Drawing.Color.White
        Me.txtCodSede.MaxLength = 3
        Me.txtCodSede.Name = "txtCodSede"
        Me.txtCodSede.Size = New System.Drawing.Size(40, 29)
        Me.txtCodSede.TabIndex = 6
        '
        'labellocalità
        '
        Me.labellocalità.AutoSize = True
        Me.labellocalità.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labellocalità.ForeColor = System.Drawing.Color.White
        Me.labellocalità.Location = New System.Drawing.Point(210, 556)
        Me.labellocalità.Name = "labellocalità"
        Me.labellocalità.Size = New System.Drawing.Size(179, 23)
        Me.labellocalità.TabIndex = 40
        Me.labellocalità.Text = "Cod. Località Esami"
        '
        'labelTipo
        '
        Me.labelTipo.AutoSize = True
        Me.labelTipo.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTipo.ForeColor = System.Drawing.Color.White
        Me.labelTipo.Location = New System.Drawing.Point(607, 555)
        Me.labelTipo.Name = "labelTipo"
        Me.labelTipo.Size = New System.Drawing.Size(50, 24)
        Me.labelTipo.TabIndex = 38
        Me.labelTipo.Text = "Tipo"
        '
        'filtroTipoEsame
        '
        Me.filtroTipoEsame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.filtroTipoEsame.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub

End Class
