Imports System.ComponentModel

Partial Class iscrEsame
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.CBrC1 = New System.Windows.Forms.CheckBox()
        Me.dataC1 = New GarbeTo.MiaData()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.ann2B = New System.Windows.Forms.ComboBox()
        Me.ann4B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B = New System.Windows.Forms.ComboBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.dataB = New GarbeTo.MiaData()
        Me.ann3B1 = New System.Windows.Forms.ComboBox()
        Me.CBrB = New System.Windows.Forms.CheckBox()
        Me.CBrA = New System.Windows.Forms.CheckBox()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.ann2B1 = New System.Windows.Forms.ComboBox()
        Me.ann1B1 = New System.Windows.Forms.ComboBox()
        Me.dataB1 = New GarbeTo.MiaData()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.CBrB1 = New System.Windows.Forms.CheckBox()
        Me.ann5A = New System.Windows.Forms.ComboBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.dataA = New GarbeTo.MiaData()
        Me.CBrA2 = New System.Windows.Forms.CheckBox()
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
        Me.CBrA1 = New System.Windows.Forms.CheckBox()
        Me.dataA1 = New GarbeTo.MiaData()
        Me.ann3AM = New System.Windows.Forms.ComboBox()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.ann2AM = New System.Windows.Forms.ComboBox()
        Me.CBrAM = New System.Windows.Forms.CheckBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.ann1AM = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.tPatPoss = New GarbeTo.MyTextBox()
        Me.tPatrich = New GarbeTo.MyTextBox()
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.cog = New GarbeTo.MyTextBox()
        Me.Cittadi = New GarbeTo.MyTextBox()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.NCIVR = New GarbeTo.MyTextBox()
        Me.Indr = New GarbeTo.MyTextBox()
        Me.Topr = New GarbeTo.MyTextBox()
        Me.Capr = New GarbeTo.MyTextBox()
        Me.Locr = New GarbeTo.MyTextBox()
        Me.Codf = New GarbeTo.MyTextBox()
        Me.Loce = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.PROVR = New System.Windows.Forms.ComboBox()
        Me.STAEST = New System.Windows.Forms.ComboBox()
        Me.PROVN = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MostraRegistri = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupMedico = New System.Windows.Forms.GroupBox()
        Me.groupPatente = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.azione = New System.Windows.Forms.Label()
        Me.PROTOCO = New System.Windows.Forms.MaskedTextBox()
        Me.TIPPAG = New System.Windows.Forms.ComboBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.datemi = New GarbeTo.MiaData()
        Me.datreg = New GarbeTo.MiaData()
        Me.ldatreg = New System.Windows.Forms.Label()
        Me.scadins = New GarbeTo.MiaData()
        Me.lprotoco = New System.Windows.Forms.Label()
        Me.ldatemi = New System.Windows.Forms.Label()
        Me.lscadins = New System.Windows.Forms.Label()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.lnreg = New System.Windows.Forms.Label()
        Me.emifr = New GarbeTo.MiaData()
        Me.lemifr = New System.Windows.Forms.Label()
        Me.lcodcan = New System.Windows.Forms.Label()
        Me.lstatorichiesta = New System.Windows.Forms.Label()
        Me.statorichiesta = New System.Windows.Forms.ComboBox()
        Me.CodCan = New System.Windows.Forms.MaskedTextBox()
        Me.scadfr = New GarbeTo.MiaData()
        Me.lscademi = New System.Windows.Forms.Label()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.protocoprima = New System.Windows.Forms.Label()
        Me.oldnreg = New System.Windows.Forms.Label()
        Me.dataaccold = New GarbeTo.MiaData()
        Me.cmbCausaliCod = New System.Windows.Forms.ComboBox()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.impoold = New System.Windows.Forms.TextBox()
        Me.siglaCia = New GarbeTo.MyTextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.provCia = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.teoriaguida = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.protmedico = New GarbeTo.MyTextBox()
        Me.newscad = New GarbeTo.MiaData()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PRESTEC8 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC7 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC6 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC5 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC4 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC3 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC2 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC1 = New System.Windows.Forms.ComboBox()
        Me.presteccod1 = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtdistanza = New GarbeTo.MyTextBox()
        Me.txtvelocita = New GarbeTo.MyTextBox()
        Me.noteSani = New GarbeTo.MyTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Ntel2 = New GarbeTo.MyTextBox()
        Me.Ntel1 = New GarbeTo.MyTextBox()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.GroupProtRinn = New System.Windows.Forms.GroupBox()
        Me.cmCodautos = New System.Windows.Forms.ComboBox()
        Me.idRichiesta = New GarbeTo.MyTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.txtidvariaz = New System.Windows.Forms.TextBox()
        Me.cmbcostrem = New System.Windows.Forms.ComboBox()
        Me.dgPrezzi = New System.Windows.Forms.DataGridView()
        Me.patapp = New GarbeTo.MyTextBox()
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.rildoc = New GarbeTo.MiaData()
        Me.luogodoc = New GarbeTo.MyTextBox()
        Me.Ndoc = New GarbeTo.MyTextBox()
        Me.tipdoc = New System.Windows.Forms.ComboBox()
        Me.TIPOISCR = New System.Windows.Forms.ComboBox()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.emiss = New GarbeTo.MiaData()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.AbiRich = New GarbeTo.MyTextBox()
        Me.abiPoss = New GarbeTo.MyTextBox()
        Me.cambio = New System.Windows.Forms.ComboBox()
        Me.patrich = New System.Windows.Forms.ComboBox()
        Me.cbEsaA = New System.Windows.Forms.ComboBox()
        Me.BASE = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.datiscr = New GarbeTo.MiaData()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.Dtel2 = New GarbeTo.MyTextBox()
        Me.Dtel1 = New GarbeTo.MyTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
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
        Me.GroupProint = New System.Windows.Forms.GroupBox()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.AggStato = New System.Windows.Forms.Button()
        Me.Loldcodprot = New System.Windows.Forms.Label()
        Me.statorichiestacod = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.BtmConfProt = New System.Windows.Forms.Button()
        Me.btmModProt = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupPag = New System.Windows.Forms.GroupBox()
        Me.RitPag = New System.Windows.Forms.Button()
        Me.BtnRicCre = New System.Windows.Forms.Button()
        Me.BtnSalCred = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.labpagpat = New System.Windows.Forms.Label()
        Me.Pannopag = New System.Windows.Forms.Panel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Panrecucre = New System.Windows.Forms.Panel()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Groupdocum = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.AbiElim = New GarbeTo.MyTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.datcorcqc = New GarbeTo.MiaData()
        Me.ncqccard = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Abilitaz = New System.Windows.Forms.GroupBox()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.dataAM = New GarbeTo.MiaData()
        Me.CBtBE = New System.Windows.Forms.CheckBox()
        Me.CBtDE = New System.Windows.Forms.CheckBox()
        Me.CBtD1E = New System.Windows.Forms.CheckBox()
        Me.CBtCE = New System.Windows.Forms.CheckBox()
        Me.CBtC1E = New System.Windows.Forms.CheckBox()
        Me.ann5DE = New System.Windows.Forms.ComboBox()
        Me.ann4DE = New System.Windows.Forms.ComboBox()
        Me.ann5D1E = New System.Windows.Forms.ComboBox()
        Me.ann3DE = New System.Windows.Forms.ComboBox()
        Me.ann2DE = New System.Windows.Forms.ComboBox()
        Me.ann4D1E = New System.Windows.Forms.ComboBox()
        Me.ann1DE = New System.Windows.Forms.ComboBox()
        Me.CBrDE = New System.Windows.Forms.CheckBox()
        Me.dataDE = New GarbeTo.MiaData()
        Me.ann5CE = New System.Windows.Forms.ComboBox()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.ann3D1E = New System.Windows.Forms.ComboBox()
        Me.ann2D1E = New System.Windows.Forms.ComboBox()
        Me.ann4CE = New System.Windows.Forms.ComboBox()
        Me.ann1D1E = New System.Windows.Forms.ComboBox()
        Me.CBrD1E = New System.Windows.Forms.CheckBox()
        Me.dataD1E = New GarbeTo.MiaData()
        Me.ann5C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.ann3CE = New System.Windows.Forms.ComboBox()
        Me.CBrBE = New System.Windows.Forms.CheckBox()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.datvis = New GarbeTo.MiaData()
        Me.codmed = New GarbeTo.MyTextBox()
        Me.idpagass = New GarbeTo.MyTextBox()
        Me.scaddoc = New GarbeTo.MiaData()
        Me.scad = New GarbeTo.MiaData()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.protrecucre = New GarbeTo.MyTextBox()
        Me.idpagrecu = New GarbeTo.MyTextBox()
        Me.BtnRicProt = New System.Windows.Forms.Button()
        Me.BTMRECU = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.prefprot = New System.Windows.Forms.MaskedTextBox()
        Me.Protprec = New System.Windows.Forms.MaskedTextBox()
        Me.btnVediAnnot = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnImpPrezzi = New System.Windows.Forms.Button()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.cmAggStato = New System.Windows.Forms.Button()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.cmStatorichCod = New System.Windows.Forms.ComboBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.cmdatid = New GarbeTo.MiaData()
        Me.cmStatorich = New System.Windows.Forms.ComboBox()
        Me.provv = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Locv = New GarbeTo.MyTextBox()
        Me.cmbRiclass = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmRitPag = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cmPagam = New System.Windows.Forms.ComboBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.cmIdPagam = New GarbeTo.MyTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.panCMnopag = New System.Windows.Forms.Panel()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.panCMselPag = New System.Windows.Forms.Panel()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnMFF = New System.Windows.Forms.Button()
        Me.btnRCM = New System.Windows.Forms.Button()
        Me.btnVCM = New System.Windows.Forms.Button()
        Me.btnCCM = New System.Windows.Forms.Button()
        Me.btnPF = New System.Windows.Forms.Button()
        Me.btnMSF = New System.Windows.Forms.Button()
        Me.btnSF = New System.Windows.Forms.Button()
        Me.btnMPF = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cbReazione = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cbExtraTime = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cbElimA = New System.Windows.Forms.CheckBox()
        Me.cbElimAM = New System.Windows.Forms.CheckBox()
        Me.cbObbEG = New System.Windows.Forms.CheckBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.patCerMed = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.noteRich = New GarbeTo.MyTextBox()
        Me.CBeDE = New System.Windows.Forms.CheckBox()
        Me.CBeD1E = New System.Windows.Forms.CheckBox()
        Me.CBeCE = New System.Windows.Forms.CheckBox()
        Me.CBeC1E = New System.Windows.Forms.CheckBox()
        Me.CBeBE = New System.Windows.Forms.CheckBox()
        Me.CBeD = New System.Windows.Forms.CheckBox()
        Me.CBeD1 = New System.Windows.Forms.CheckBox()
        Me.CBeC = New System.Windows.Forms.CheckBox()
        Me.CBeC1 = New System.Windows.Forms.CheckBox()
        Me.CBeB = New System.Windows.Forms.CheckBox()
        Me.CBeB1 = New System.Windows.Forms.CheckBox()
        Me.CBeA = New System.Windows.Forms.CheckBox()
        Me.CBeA2 = New System.Windows.Forms.CheckBox()
        Me.CBeA1 = New System.Windows.Forms.CheckBox()
        Me.CBeAM = New System.Windows.Forms.CheckBox()
        Me.tPatEli = New GarbeTo.MyTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.panCertpagoPA = New System.Windows.Forms.Panel()
        Me.btnGenIUVmedico = New System.Windows.Forms.Button()
        Me.cmpagopa = New GarbeTo.MyTextBox()
        Me.btnDettIUV = New System.Windows.Forms.Button()
        Me.cmIdRich = New GarbeTo.MyTextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.panPagopa = New System.Windows.Forms.Panel()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.idRichPA = New GarbeTo.MyTextBox()
        Me.dettPA = New System.Windows.Forms.Button()
        Me.pagopa = New GarbeTo.MyTextBox()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.IdRichpaes = New GarbeTo.MyTextBox()
        Me.dettPAes = New System.Windows.Forms.Button()
        Me.pagopaes = New GarbeTo.MyTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.diacritico = New System.Windows.Forms.CheckBox()
        Me.picDiacri = New System.Windows.Forms.PictureBox()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.oCml = New GarbeTo.MyTextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.cmAnn5 = New System.Windows.Forms.ComboBox()
        Me.cmAnn3 = New System.Windows.Forms.ComboBox()
        Me.cmAnn4 = New System.Windows.Forms.ComboBox()
        Me.cmAnn1 = New System.Windows.Forms.ComboBox()
        Me.cmAnn2 = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.dApproA = New GarbeTo.MiaData()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.btnLezione = New System.Windows.Forms.Button()
        Me.btnAggRich = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.txtEta = New GarbeTo.MyTextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.btnAddPr = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.btnModPr = New System.Windows.Forms.Button()
        Me.btnDelPr = New System.Windows.Forms.Button()
        Me.dgDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgModi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgMulti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCompr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIdDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ann2CE = New System.Windows.Forms.ComboBox()
        Me.ann4C1E = New System.Windows.Forms.ComboBox()
        Me.ann1CE = New System.Windows.Forms.ComboBox()
        Me.CBrCE = New System.Windows.Forms.CheckBox()
        Me.dataCE = New GarbeTo.MiaData()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.ann3C1E = New System.Windows.Forms.ComboBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.ann2C1E = New System.Windows.Forms.ComboBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.ann1C1E = New System.Windows.Forms.ComboBox()
        Me.CBrC1E = New System.Windows.Forms.CheckBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.ann5BE = New System.Windows.Forms.ComboBox()
        Me.CBrD = New System.Windows.Forms.CheckBox()
        Me.dataC1E = New GarbeTo.MiaData()
        Me.ann4BE = New System.Windows.Forms.ComboBox()
        Me.ann3BE = New System.Windows.Forms.ComboBox()
        Me.ann2BE = New System.Windows.Forms.ComboBox()
        Me.CBrD1 = New System.Windows.Forms.CheckBox()
        Me.ann5D = New System.Windows.Forms.ComboBox()
        Me.ann1BE = New System.Windows.Forms.ComboBox()
        Me.dataBE = New GarbeTo.MiaData()
        Me.ann4D = New System.Windows.Forms.ComboBox()
        Me.ann3D = New System.Windows.Forms.ComboBox()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.ann2D = New System.Windows.Forms.ComboBox()
        Me.CBrC = New System.Windows.Forms.CheckBox()
        Me.ann5D1 = New System.Windows.Forms.ComboBox()
        Me.ann1D = New System.Windows.Forms.ComboBox()
        Me.dataD = New GarbeTo.MiaData()
        Me.ann4D1 = New System.Windows.Forms.ComboBox()
        Me.ann3D1 = New System.Windows.Forms.ComboBox()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.ann2D1 = New System.Windows.Forms.ComboBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.groupPatente.SuspendLayout()
        Me.Groupdocum.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        Me.GroupProint.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupPag.SuspendLayout()
        Me.Panrecucre.SuspendLayout()
        Me.Pannopag.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.Abilitaz.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.panCertpagoPA.SuspendLayout()
        Me.panCMselPag.SuspendLayout()
        Me.panCMnopag.SuspendLayout()
        Me.GroupProtRinn.SuspendLayout()
        Me.GroupMedico.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabPrivacy.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.attesa.SuspendLayout()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.btnAcc)
        Me.BASE.Controls.Add(Me.Button3)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.btmTrasm)
        Me.BASE.Controls.Add(Me.schede)
        '
        'BASE
        '
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1158, 694)
        Me.BASE.TabIndex = 16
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
        Me.btnTS.Location = New System.Drawing.Point(1080, 115)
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
        Me.btnAcc.Location = New System.Drawing.Point(1080, 423)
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
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmconf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmconf.FlatAppearance.BorderSize = 3
        Me.btmconf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmconf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmconf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmconf.Location = New System.Drawing.Point(1080, 525)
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
        Me.btmStampe.Location = New System.Drawing.Point(1080, 269)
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
        Me.btmNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmNote.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmNote.FlatAppearance.BorderSize = 3
        Me.btmNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmNote.Location = New System.Drawing.Point(1080, 192)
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
        Me.btmTrasm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmTrasm.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmTrasm.FlatAppearance.BorderSize = 3
        Me.btmTrasm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmTrasm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmTrasm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmTrasm.Location = New System.Drawing.Point(1080, 346)
        Me.btmTrasm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmTrasm.Name = "btmTrasm"
        Me.btmTrasm.Size = New System.Drawing.Size(68, 68)
        Me.btmTrasm.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btmTrasm, "Visualizza opzioni e servizi di comunicazione con il C.E.D. di Motorizzazione")
        Me.btmTrasm.UseVisualStyleBackColor = False
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage4)
        Me.schede.Controls.Add(Me.TabPage2)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        '
        'schede
        '
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 675)
        Me.schede.TabIndex = 15
        Me.TabPage1.Controls.Add(Me.groupPatente)
        Me.TabPage1.Controls.Add(Me.Groupdocum)
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Controls.Add(Me.GroupProint)
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 642)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        Me.groupPatente.Controls.Add(Me.Button14)
        Me.groupPatente.Controls.Add(Me.emiss)
        Me.groupPatente.Controls.Add(Me.scad)
        Me.groupPatente.Controls.Add(Me.luogo)
        Me.groupPatente.Controls.Add(Me.Label71)
        Me.groupPatente.Controls.Add(Me.Label72)
        Me.groupPatente.Controls.Add(Me.Label73)
        Me.groupPatente.Controls.Add(Me.Label74)
        Me.groupPatente.Controls.Add(Me.npatposs)
        '
        'groupPatente
        '
        Me.groupPatente.BackColor = System.Drawing.Color.Navy
        Me.groupPatente.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupPatente.ForeColor = System.Drawing.Color.Yellow
        Me.groupPatente.Location = New System.Drawing.Point(532, 484)
        Me.groupPatente.Name = "groupPatente"
        Me.groupPatente.Size = New System.Drawing.Size(510, 149)
        Me.groupPatente.TabIndex = 4
        Me.groupPatente.TabStop = False
        Me.groupPatente.Text = " Patente Posseduta "
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button14.BackgroundImage = My.Resources.Resources.patente
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 3
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(421, 76)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(82, 56)
        Me.Button14.TabIndex = 4
        Me.Button14.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Button14, "Saldo Punti Patente")
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'emiss
        '
        Me.emiss.BackColor = System.Drawing.Color.Transparent
        Me.emiss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emiss.Location = New System.Drawing.Point(201, 52)
        Me.emiss.Margin = New System.Windows.Forms.Padding(4)
        Me.emiss.Name = "emiss"
        Me.emiss.Size = New System.Drawing.Size(105, 30)
        Me.emiss.TabIndex = 1
        '
        'scad
        '
        Me.scad.BackColor = System.Drawing.Color.Transparent
        Me.scad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scad.Location = New System.Drawing.Point(324, 52)
        Me.scad.Margin = New System.Windows.Forms.Padding(6)
        Me.scad.Name = "scad"
        Me.scad.Size = New System.Drawing.Size(99, 30)
        Me.scad.TabIndex = 2
        '
        'luogo
        '
        Me.luogo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogo.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogo.Location = New System.Drawing.Point(14, 107)
        Me.luogo.LostFocusColor = System.Drawing.Color.White
        Me.luogo.MaxLength = 45
        Me.luogo.Name = "luogo"
        Me.luogo.Size = New System.Drawing.Size(374, 25)
        Me.luogo.TabIndex = 3
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(322, 35)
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
        Me.Label72.Location = New System.Drawing.Point(14, 90)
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
        Me.Label73.Location = New System.Drawing.Point(192, 35)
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
        Me.Label74.Size = New System.Drawing.Size(141, 17)
        Me.Label74.TabIndex = 28
        Me.Label74.Text = "NUMERO PATENTE"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'npatposs
        '
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(14, 52)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(158, 25)
        Me.npatposs.TabIndex = 0
        Me.autoscuola.Controls.Add(Me.prefprot)
        Me.autoscuola.Controls.Add(Me.Label57)
        Me.autoscuola.Controls.Add(Me.TIPOISCR)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Controls.Add(Me.teoriaguida)
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(6, 11)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(266, 138)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'prefprot
        '
        Me.prefprot.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prefprot.Location = New System.Drawing.Point(213, 52)
        Me.prefprot.Name = "prefprot"
        Me.prefprot.Size = New System.Drawing.Size(42, 25)
        Me.prefprot.TabIndex = 2
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(210, 35)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(50, 17)
        Me.Label57.TabIndex = 7
        Me.Label57.Text = "MCTC"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIPOISCR
        '
        Me.TIPOISCR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCR.DropDownWidth = 240
        Me.TIPOISCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCR.FormattingEnabled = True
        Me.TIPOISCR.ItemHeight = 17
        Me.TIPOISCR.Items.AddRange(New Object() {"*** SELEZIONARE ***", "INTERNO", "PRIVATISTA", "REVISIONE"})
        Me.TIPOISCR.Location = New System.Drawing.Point(14, 107)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCR.TabIndex = 3
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(121, 52)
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
        Me.Label3.Location = New System.Drawing.Point(11, 90)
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
        Me.datiscr.Location = New System.Drawing.Point(14, 52)
        Me.datiscr.Margin = New System.Windows.Forms.Padding(0)
        Me.datiscr.Name = "datiscr"
        Me.datiscr.Size = New System.Drawing.Size(104, 29)
        Me.datiscr.TabIndex = 0
        '
        'teoriaguida
        '
        Me.teoriaguida.AutoSize = True
        Me.teoriaguida.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teoriaguida.ForeColor = System.Drawing.Color.White
        Me.teoriaguida.Location = New System.Drawing.Point(160, 90)
        Me.teoriaguida.Name = "teoriaguida"
        Me.teoriaguida.Size = New System.Drawing.Size(0, 17)
        Me.teoriaguida.TabIndex = 9
        '
        'GroupProint
        '
        Me.GroupProint.BackColor = System.Drawing.Color.Transparent
        Me.GroupProint.Controls.Add(Me.Label36)
        Me.GroupProint.Controls.Add(Me.PROTOCO)
        Me.GroupProint.Controls.Add(Me.lprotoco)
        Me.GroupProint.Controls.Add(Me.Label37)
        Me.GroupProint.Controls.Add(Me.datemi)
        Me.GroupProint.Controls.Add(Me.ldatemi)
        Me.GroupProint.Controls.Add(Me.Label146)
        Me.GroupProint.Controls.Add(Me.scadins)
        Me.GroupProint.Controls.Add(Me.lscadins)
        Me.GroupProint.Controls.Add(Me.Label39)
        Me.GroupProint.Controls.Add(Me.nreg)
        Me.GroupProint.Controls.Add(Me.lnreg)
        Me.GroupProint.Controls.Add(Me.Label41)
        Me.GroupProint.Controls.Add(Me.datreg)
        Me.GroupProint.Controls.Add(Me.ldatreg)
        Me.GroupProint.Controls.Add(Me.MostraRegistri)
        Me.GroupProint.Controls.Add(Me.Label40)
        Me.GroupProint.Controls.Add(Me.CodCan)
        Me.GroupProint.Controls.Add(Me.lcodcan)
        Me.GroupProint.Controls.Add(Me.Button1)
        Me.GroupProint.Controls.Add(Me.Label38)
        Me.GroupProint.Controls.Add(Me.emifr)
        Me.GroupProint.Controls.Add(Me.lemifr)
        Me.GroupProint.Controls.Add(Me.scadfr)
        Me.GroupProint.Controls.Add(Me.lscademi)
        Me.GroupProint.Controls.Add(Me.Label150)
        Me.GroupProint.Controls.Add(Me.statorichiesta)
        Me.GroupProint.Controls.Add(Me.lstatorichiesta)
        Me.GroupProint.Controls.Add(Me.statorichiestacod)
        Me.GroupProint.Controls.Add(Me.AggStato)
        Me.GroupProint.Controls.Add(Me.BtnRicProt)
        Me.GroupProint.Controls.Add(Me.btnAnnulla)
        Me.GroupProint.Controls.Add(Me.BtmConfProt)
        Me.GroupProint.Controls.Add(Me.btmModProt)
        Me.GroupProint.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupProint.ForeColor = System.Drawing.Color.Yellow
        Me.GroupProint.Location = New System.Drawing.Point(280, 11)
        Me.GroupProint.Name = "GroupProint"
        Me.GroupProint.Size = New System.Drawing.Size(767, 138)
        Me.GroupProint.TabIndex = 1
        Me.GroupProint.TabStop = False
        Me.GroupProint.Text = " Protocollo e Registro "
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(0, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(10, 10)
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(0, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(10, 10)
        Me.Button7.Visible = False
        Me.BASE.Controls.Add(Me.Button6)
        Me.BASE.Controls.Add(Me.Button7)
        '
        'documentodastampare
        '
        Me.documentodastampare.DocumentName = "informativa"
        '
        'finestrastampa
        '
        Me.finestrastampa.Document = Me.documentodastampare
        Me.finestrastampa.UseEXDialog = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
