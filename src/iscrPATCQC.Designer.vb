Partial Class iscrPATCQC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrPATCQC))
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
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
        Me.prefprot = New System.Windows.Forms.MaskedTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tipoiscr = New System.Windows.Forms.ComboBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datiscr = New GarbeTo.MiaData()
        Me.GroupProint = New System.Windows.Forms.GroupBox()
        Me.statpatcqcCARD = New System.Windows.Forms.ComboBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.AggStato = New System.Windows.Forms.Button()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.propat = New System.Windows.Forms.MaskedTextBox()
        Me.lpropat = New System.Windows.Forms.Label()
        Me.datpatins = New GarbeTo.MiaData()
        Me.ldatpatins = New System.Windows.Forms.Label()
        Me.DatPatpre = New GarbeTo.MiaData()
        Me.ldatpatpre = New System.Windows.Forms.Label()
        Me.datpatvar = New GarbeTo.MiaData()
        Me.lDatpatvar = New System.Windows.Forms.Label()
        Me.datpatApp = New GarbeTo.MiaData()
        Me.ldatpatapp = New System.Windows.Forms.Label()
        Me.statorichiesta = New System.Windows.Forms.ComboBox()
        Me.lStatorichiesta = New System.Windows.Forms.Label()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.datreg = New GarbeTo.MiaData()
        Me.ldatreg = New System.Windows.Forms.Label()
        Me.lnreg = New System.Windows.Forms.Label()
        Me.statpatcqc = New System.Windows.Forms.ComboBox()
        Me.STATOPATCQCARDCOD = New System.Windows.Forms.ComboBox()
        Me.statorichiestacod = New System.Windows.Forms.ComboBox()
        Me.statpatcqccod = New System.Windows.Forms.ComboBox()
        Me.btmModProt = New System.Windows.Forms.Button()
        Me.BtmConfProt = New System.Windows.Forms.Button()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.patApp = New GarbeTo.MyTextBox()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.scadM = New GarbeTo.MiaData()
        Me.scadP = New GarbeTo.MiaData()
        Me.emiss = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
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
        Me.pagopaes = New GarbeTo.MyTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.IdRichpaes = New GarbeTo.MyTextBox()
        Me.dettPAes = New System.Windows.Forms.Button()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.idRichPA = New GarbeTo.MyTextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.pagopa = New GarbeTo.MyTextBox()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Pannopag = New System.Windows.Forms.Panel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Panrecucre = New System.Windows.Forms.Panel()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.protrecucre = New GarbeTo.MyTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.idpagrecu = New GarbeTo.MyTextBox()
        Me.labpagpat = New System.Windows.Forms.Label()
        Me.GroupPatCQC = New System.Windows.Forms.GroupBox()
        Me.cbdecreto = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cbModulo = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.dInizio = New GarbeTo.MiaData()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.dComun = New GarbeTo.MiaData()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.motrichCQC = New System.Windows.Forms.ComboBox()
        Me.cbExtraTime = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.siglaCia = New GarbeTo.MyTextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.provCia = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.npatest = New GarbeTo.MyTextBox()
        Me.abiposs = New GarbeTo.MyTextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.motrichCQCCARDcod = New System.Windows.Forms.ComboBox()
        Me.tipcorso = New System.Windows.Forms.ComboBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.protprec = New GarbeTo.MyTextBox()
        Me.motrichCQCcod = New System.Windows.Forms.ComboBox()
        Me.scadEstCQCP = New GarbeTo.MiaData()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.staestCQC = New System.Windows.Forms.ComboBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.tipCQCestera = New System.Windows.Forms.ComboBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.ncqccard = New GarbeTo.MyTextBox()
        Me.AbiDE = New System.Windows.Forms.CheckBox()
        Me.AbiD = New System.Windows.Forms.CheckBox()
        Me.AbiCE = New System.Windows.Forms.CheckBox()
        Me.AbiC = New System.Windows.Forms.CheckBox()
        Me.AbiD1E = New System.Windows.Forms.CheckBox()
        Me.AbiD1 = New System.Windows.Forms.CheckBox()
        Me.AbiC1E = New System.Windows.Forms.CheckBox()
        Me.AbiC1 = New System.Windows.Forms.CheckBox()
        Me.tipcqcrich = New System.Windows.Forms.ComboBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.scadEstCQCM = New GarbeTo.MiaData()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.provcorso = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.datfincorso = New GarbeTo.MiaData()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.autcorso = New GarbeTo.MyTextBox()
        Me.protrichpat = New GarbeTo.MyTextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.cqcEstera = New GarbeTo.MyTextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.motrichCQCCARD = New System.Windows.Forms.ComboBox()
        Me.motirich = New System.Windows.Forms.ComboBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.motirichcod = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Abilitaz = New System.Windows.Forms.GroupBox()
        Me.btnVediAnnot = New System.Windows.Forms.Button()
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
        Me.riccodtarga = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.tPatPoss = New GarbeTo.MyTextBox()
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
        Me.dataaccold = New GarbeTo.MiaData()
        Me.btnImpPrezzi = New System.Windows.Forms.Button()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btmacconti = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.ProvSped = New System.Windows.Forms.ComboBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.spedpat3 = New System.Windows.Forms.RadioButton()
        Me.spedpat2 = New System.Windows.Forms.RadioButton()
        Me.spedpat1 = New System.Windows.Forms.RadioButton()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.indiSped = New GarbeTo.MyTextBox()
        Me.ncivSped = New GarbeTo.MyTextBox()
        Me.LocSped = New GarbeTo.MyTextBox()
        Me.topoSped = New GarbeTo.MyTextBox()
        Me.CapSped = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Groupdocum.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.GroupProint.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.GroupScans.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupPag.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.Pannopag.SuspendLayout()
        Me.Panrecucre.SuspendLayout()
        Me.GroupPatCQC.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Abilitaz.SuspendLayout()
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
        Me.BASE.Controls.Add(Me.btmTrasm)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Controls.Add(Me.btmacconti)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1154, 687)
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
        Me.btnTS.Location = New System.Drawing.Point(1080, 113)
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
        Me.btnAcc.Location = New System.Drawing.Point(1080, 413)
        Me.btnAcc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAcc.Name = "btnAcc"
        Me.btnAcc.Size = New System.Drawing.Size(68, 68)
        Me.btnAcc.TabIndex = 6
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
        Me.Button3.TabIndex = 1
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
        Me.btmback.Location = New System.Drawing.Point(1080, 616)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 8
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
        Me.btmconf.Location = New System.Drawing.Point(1080, 522)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 7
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
        Me.btmStampe.Location = New System.Drawing.Point(1080, 263)
        Me.btmStampe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmStampe.Name = "btmStampe"
        Me.btmStampe.Size = New System.Drawing.Size(68, 68)
        Me.btmStampe.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btmStampe, "Mostra le opzioni e modelli di stampa")
        Me.btmStampe.UseVisualStyleBackColor = False
        '
        'btmNote
        '
        Me.btmNote.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmNote.BackgroundImage = My.Resources.Resources.noteana
        Me.btmNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmNote.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmNote.FlatAppearance.BorderSize = 3
        Me.btmNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmNote.Location = New System.Drawing.Point(1080, 188)
        Me.btmNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmNote.Name = "btmNote"
        Me.btmNote.Size = New System.Drawing.Size(68, 68)
        Me.btmNote.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmNote, "Mostra taccuino note per questo iscritto")
        Me.btmNote.UseVisualStyleBackColor = False
        '
        'btmTrasm
        '
        Me.btmTrasm.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmTrasm.BackgroundImage = My.Resources.Resources.trasm
        Me.btmTrasm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmTrasm.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmTrasm.FlatAppearance.BorderSize = 3
        Me.btmTrasm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmTrasm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmTrasm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmTrasm.Location = New System.Drawing.Point(1080, 338)
        Me.btmTrasm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmTrasm.Name = "btmTrasm"
        Me.btmTrasm.Size = New System.Drawing.Size(68, 68)
        Me.btmTrasm.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btmTrasm, "Visualizza opzioni e servizi di comunicazione con il C.E.D. di Motorizzazione")
        Me.btmTrasm.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage2)
        Me.schede.Controls.Add(Me.TabPage4)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 672)
        Me.schede.TabIndex = 15
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.Groupdocum)
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.GroupProint)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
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
        Me.Groupdocum.Location = New System.Drawing.Point(6, 532)
        Me.Groupdocum.Name = "Groupdocum"
        Me.Groupdocum.Size = New System.Drawing.Size(1041, 94)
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
        Me.scaddoc.Location = New System.Drawing.Point(931, 55)
        Me.scaddoc.Margin = New System.Windows.Forms.Padding(6)
        Me.scaddoc.Name = "scaddoc"
        Me.scaddoc.Size = New System.Drawing.Size(99, 30)
        Me.scaddoc.TabIndex = 4
        '
        'rildoc
        '
        Me.rildoc.BackColor = System.Drawing.Color.Transparent
        Me.rildoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rildoc.Location = New System.Drawing.Point(449, 56)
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
        Me.luogodoc.Location = New System.Drawing.Point(587, 55)
        Me.luogodoc.LostFocusColor = System.Drawing.Color.White
        Me.luogodoc.MaxLength = 45
        Me.luogodoc.Name = "luogodoc"
        Me.luogodoc.Size = New System.Drawing.Size(310, 25)
        Me.luogodoc.TabIndex = 3
        '
        'Ndoc
        '
        Me.Ndoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ndoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ndoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ndoc.Location = New System.Drawing.Point(254, 55)
        Me.Ndoc.LostFocusColor = System.Drawing.Color.White
        Me.Ndoc.MaxLength = 10
        Me.Ndoc.Name = "Ndoc"
        Me.Ndoc.Size = New System.Drawing.Size(169, 25)
        Me.Ndoc.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(928, 35)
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
        Me.Label24.Location = New System.Drawing.Point(584, 35)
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
        Me.Label23.Location = New System.Drawing.Point(441, 35)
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
        Me.Label22.Location = New System.Drawing.Point(251, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(173, 17)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "NUMERO DOCUMENTO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipdoc
        '
        Me.tipdoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipdoc.FormattingEnabled = True
        Me.tipdoc.ItemHeight = 17
        Me.tipdoc.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CARTA D'IDENTITA'", "PASSAPORTO", "PATENTE DI GUIDA", "PATENTE NAUTICA", "PORTO D'ARMI", "LIBRETTO PENSIONE", "TESSERA RICONOSCIM."})
        Me.tipdoc.Location = New System.Drawing.Point(14, 55)
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.Size = New System.Drawing.Size(219, 25)
        Me.tipdoc.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(11, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(195, 17)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "DOCUMENTO POSSEDUTO"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Controls.Add(Me.prefprot)
        Me.autoscuola.Controls.Add(Me.Label31)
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
        Me.autoscuola.Size = New System.Drawing.Size(266, 149)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'prefprot
        '
        Me.prefprot.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prefprot.Location = New System.Drawing.Point(213, 55)
        Me.prefprot.Name = "prefprot"
        Me.prefprot.Size = New System.Drawing.Size(42, 25)
        Me.prefprot.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(210, 35)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 17)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "MCTC"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipoiscr
        '
        Me.tipoiscr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoiscr.DropDownWidth = 240
        Me.tipoiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoiscr.FormattingEnabled = True
        Me.tipoiscr.ItemHeight = 17
        Me.tipoiscr.Items.AddRange(New Object() {"PATENTE CQC - ITALIANI", "CQC CARD - STRANIERI"})
        Me.tipoiscr.Location = New System.Drawing.Point(10, 115)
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
        Me.codautos.Location = New System.Drawing.Point(121, 55)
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
        Me.Label1.Location = New System.Drawing.Point(119, 35)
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
        'GroupProint
        '
        Me.GroupProint.Controls.Add(Me.statpatcqcCARD)
        Me.GroupProint.Controls.Add(Me.Label141)
        Me.GroupProint.Controls.Add(Me.Label143)
        Me.GroupProint.Controls.Add(Me.Label142)
        Me.GroupProint.Controls.Add(Me.Label136)
        Me.GroupProint.Controls.Add(Me.Button4)
        Me.GroupProint.Controls.Add(Me.btnAnnulla)
        Me.GroupProint.Controls.Add(Me.AggStato)
        Me.GroupProint.Controls.Add(Me.Label137)
        Me.GroupProint.Controls.Add(Me.Label140)
        Me.GroupProint.Controls.Add(Me.Label39)
        Me.GroupProint.Controls.Add(Me.Label41)
        Me.GroupProint.Controls.Add(Me.propat)
        Me.GroupProint.Controls.Add(Me.lpropat)
        Me.GroupProint.Controls.Add(Me.datpatins)
        Me.GroupProint.Controls.Add(Me.ldatpatins)
        Me.GroupProint.Controls.Add(Me.DatPatpre)
        Me.GroupProint.Controls.Add(Me.ldatpatpre)
        Me.GroupProint.Controls.Add(Me.datpatvar)
        Me.GroupProint.Controls.Add(Me.lDatpatvar)
        Me.GroupProint.Controls.Add(Me.datpatApp)
        Me.GroupProint.Controls.Add(Me.ldatpatapp)
        Me.GroupProint.Controls.Add(Me.statorichiesta)
        Me.GroupProint.Controls.Add(Me.lStatorichiesta)
        Me.GroupProint.Controls.Add(Me.nreg)
        Me.GroupProint.Controls.Add(Me.datreg)
        Me.GroupProint.Controls.Add(Me.ldatreg)
        Me.GroupProint.Controls.Add(Me.lnreg)
        Me.GroupProint.Controls.Add(Me.statpatcqc)
        Me.GroupProint.Controls.Add(Me.STATOPATCQCARDCOD)
        Me.GroupProint.Controls.Add(Me.statorichiestacod)
        Me.GroupProint.Controls.Add(Me.statpatcqccod)
        Me.GroupProint.Controls.Add(Me.btmModProt)
        Me.GroupProint.Controls.Add(Me.BtmConfProt)
        Me.GroupProint.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupProint.ForeColor = System.Drawing.Color.Yellow
        Me.GroupProint.Location = New System.Drawing.Point(280, 13)
        Me.GroupProint.Name = "GroupProint"
        Me.GroupProint.Size = New System.Drawing.Size(767, 149)
        Me.GroupProint.TabIndex = 1
        Me.GroupProint.TabStop = False
        Me.GroupProint.Text = " Protocollo e Registro "
        '
        'statpatcqcCARD
        '
        Me.statpatcqcCARD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statpatcqcCARD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statpatcqcCARD.FormattingEnabled = True
        Me.statpatcqcCARD.ItemHeight = 17
        Me.statpatcqcCARD.Items.AddRange(New Object() {"", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.statpatcqcCARD.Location = New System.Drawing.Point(304, 74)
        Me.statpatcqcCARD.Name = "statpatcqcCARD"
        Me.statpatcqcCARD.Size = New System.Drawing.Size(319, 25)
        Me.statpatcqcCARD.TabIndex = 80
        Me.statpatcqcCARD.Visible = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(273, 95)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(186, 17)
        Me.Label141.TabIndex = 75
        Me.Label141.Text = "STATO DELLA RICHIESTA"
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(249, 35)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(105, 19)
        Me.Label143.TabIndex = 67
        Me.Label143.Text = "PRESENTATA"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label142.TabIndex = 63
        Me.Label142.Text = "PROTOCOLLO"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(139, 35)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(92, 17)
        Me.Label136.TabIndex = 65
        Me.Label136.Text = "EMISSIONE"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button4.BackgroundImage = My.Resources.Resources.cercaomo
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 3
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(189, 113)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(55, 28)
        Me.Button4.TabIndex = 7
        Me.Button4.UseVisualStyleBackColor = False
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
        Me.btnAnnulla.TabIndex = 10
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnnulla.Visible = False
        '
        'AggStato
        '
        Me.AggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.AggStato.BackgroundImage = My.Resources.Resources.aggiornastato
        Me.AggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AggStato.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AggStato.FlatAppearance.BorderSize = 3
        Me.AggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AggStato.ForeColor = System.Drawing.Color.Black
        Me.AggStato.Location = New System.Drawing.Point(612, 101)
        Me.AggStato.Name = "AggStato"
        Me.AggStato.Size = New System.Drawing.Size(47, 39)
        Me.AggStato.TabIndex = 9
        Me.AggStato.UseVisualStyleBackColor = False
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(469, 35)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(107, 19)
        Me.Label137.TabIndex = 66
        Me.Label137.Text = "APPROVATA"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(360, 35)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(99, 19)
        Me.Label140.TabIndex = 64
        Me.Label140.Text = "VARIAZIONE"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(11, 95)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 17)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "N° REG."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(88, 95)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 17)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "DATA REGIS."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'propat
        '
        Me.propat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.propat.Location = New System.Drawing.Point(14, 55)
        Me.propat.Mask = ">##??A#####"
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
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub

End Class
