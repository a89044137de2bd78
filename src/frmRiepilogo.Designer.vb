Partial Class frmRiepilogo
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.statorichiestad = New System.Windows.Forms.ComboBox()
        Me.statorichiestacodd = New System.Windows.Forms.ComboBox()
        Me.statorichiestacodR = New System.Windows.Forms.ComboBox()
        Me.PROTOCO = New GarbeTo.MyTextBox()
        Me.datreg = New GarbeTo.MyTextBox()
        Me.scadins = New GarbeTo.MyTextBox()
        Me.datemi = New GarbeTo.MyTextBox()
        Me.datiscr = New GarbeTo.MyTextBox()
        Me.Textstatorichiesta = New GarbeTo.MyTextBox()
        Me.codautos = New GarbeTo.MyTextBox()
        Me.tipoiscr = New GarbeTo.MyTextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.nreg = New GarbeTo.MyTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.statorichiesta = New System.Windows.Forms.ComboBox()
        Me.statorichiestacod = New System.Windows.Forms.ComboBox()
        Me.statorichiestaR = New System.Windows.Forms.ComboBox()
        Me.statpatcqc = New System.Windows.Forms.ComboBox()
        Me.statpatcqcCARD = New System.Windows.Forms.ComboBox()
        Me.STATOPATCQCARDCOD = New System.Windows.Forms.ComboBox()
        Me.statpatcqccod = New System.Windows.Forms.ComboBox()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.codcand = New GarbeTo.MyTextBox()
        Me.protscad = New GarbeTo.MyTextBox()
        Me.protemi = New GarbeTo.MyTextBox()
        Me.scadfrosa = New GarbeTo.MyTextBox()
        Me.statorichiestaCQC = New System.Windows.Forms.ComboBox()
        Me.datfrosa = New GarbeTo.MyTextBox()
        Me.datn = New GarbeTo.MyTextBox()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.sesso = New GarbeTo.MyTextBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.provr = New GarbeTo.MyTextBox()
        Me.Provn = New GarbeTo.MyTextBox()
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
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Cittadi = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.cog = New GarbeTo.MyTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.statorichiestacqccod = New System.Windows.Forms.ComboBox()
        Me.GroupeSAMI = New System.Windows.Forms.GroupBox()
        Me.patscad = New GarbeTo.MyTextBox()
        Me.patemi = New GarbeTo.MyTextBox()
        Me.ultguida = New GarbeTo.MyTextBox()
        Me.ulteoria = New GarbeTo.MyTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.patrilasciata = New GarbeTo.MyTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.esitoG = New GarbeTo.MyTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.esitoT = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TOTCOSTI = New GarbeTo.MyTextBox()
        Me.TOTCOSTOGUI = New GarbeTo.MyTextBox()
        Me.TOTCOSTIISCR = New GarbeTo.MyTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TOTALEDOVUTO = New GarbeTo.MyTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TOTGUIVERSATO = New GarbeTo.MyTextBox()
        Me.TOTACCVERSATO = New GarbeTo.MyTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnAbilit = New System.Windows.Forms.Button()
        Me.btnAbilit3 = New System.Windows.Forms.Button()
        Me.btnAbilitFin = New System.Windows.Forms.Button()
        Me.CBtBE = New System.Windows.Forms.CheckBox()
        Me.CBtDE = New System.Windows.Forms.CheckBox()
        Me.CBtD1E = New System.Windows.Forms.CheckBox()
        Me.CBtCE = New System.Windows.Forms.CheckBox()
        Me.CBtC1E = New System.Windows.Forms.CheckBox()
        Me.CBeDE = New System.Windows.Forms.CheckBox()
        Me.CBeD1E = New System.Windows.Forms.CheckBox()
        Me.CBeCE = New System.Windows.Forms.CheckBox()
        Me.CBeC1E = New System.Windows.Forms.CheckBox()
        Me.CBrDE = New System.Windows.Forms.CheckBox()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.CBrD1E = New System.Windows.Forms.CheckBox()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.CBrBE = New System.Windows.Forms.CheckBox()
        Me.CBrCE = New System.Windows.Forms.CheckBox()
        Me.CBeBE = New System.Windows.Forms.CheckBox()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.CBrC1E = New System.Windows.Forms.CheckBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.CBrD = New System.Windows.Forms.CheckBox()
        Me.CBeD = New System.Windows.Forms.CheckBox()
        Me.CBrD1 = New System.Windows.Forms.CheckBox()
        Me.CBeD1 = New System.Windows.Forms.CheckBox()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.CBrC = New System.Windows.Forms.CheckBox()
        Me.CBeC = New System.Windows.Forms.CheckBox()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.CBeC1 = New System.Windows.Forms.CheckBox()
        Me.CBeB = New System.Windows.Forms.CheckBox()
        Me.CBrC1 = New System.Windows.Forms.CheckBox()
        Me.CBeB1 = New System.Windows.Forms.CheckBox()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.CBrB = New System.Windows.Forms.CheckBox()
        Me.CBrA = New System.Windows.Forms.CheckBox()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.CBeA = New System.Windows.Forms.CheckBox()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.CBrB1 = New System.Windows.Forms.CheckBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.CBrA2 = New System.Windows.Forms.CheckBox()
        Me.CBeA2 = New System.Windows.Forms.CheckBox()
        Me.CBeA1 = New System.Windows.Forms.CheckBox()
        Me.CBeAM = New System.Windows.Forms.CheckBox()
        Me.CBrA1 = New System.Windows.Forms.CheckBox()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.CBrAM = New System.Windows.Forms.CheckBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.btnAbilit2 = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.btnAnteprima = New System.Windows.Forms.Button()
        Me.btnAbilitA = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupInt = New System.Windows.Forms.GroupBox()
        Me.tippag = New GarbeTo.MyTextBox()
        Me.datvis = New GarbeTo.MyTextBox()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cambio = New GarbeTo.MyTextBox()
        Me.patrich = New GarbeTo.MyTextBox()
        Me.PRESTECNICHE = New GarbeTo.MyTextBox()
        Me.protPrec = New GarbeTo.MyTextBox()
        Me.ValidiAA = New GarbeTo.MyTextBox()
        Me.codmed = New GarbeTo.MyTextBox()
        Me.ValidiMM = New GarbeTo.MyTextBox()
        Me.idpagass = New GarbeTo.MyTextBox()
        Me.AbiRich = New GarbeTo.MyTextBox()
        Me.abiPoss = New GarbeTo.MyTextBox()
        Me.GroupRinn = New System.Windows.Forms.GroupBox()
        Me.newscadr = New GarbeTo.MyTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.scadpossr = New GarbeTo.MyTextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.tippagr = New GarbeTo.MyTextBox()
        Me.datvisr = New GarbeTo.MyTextBox()
        Me.npatpossr = New GarbeTo.MyTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.prestecnicher = New GarbeTo.MyTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.emipossr = New GarbeTo.MyTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.codmedr = New GarbeTo.MyTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.idpagassr = New GarbeTo.MyTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.recapitor = New GarbeTo.MyTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.abipossr = New GarbeTo.MyTextBox()
        Me.GroupPatRil = New System.Windows.Forms.GroupBox()
        Me.scadpatril = New GarbeTo.MyTextBox()
        Me.emipatril = New GarbeTo.MyTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.abipossfinali = New GarbeTo.MyTextBox()
        Me.npatril = New GarbeTo.MyTextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.ann5CE = New GarbeTo.MyTextBox()
        Me.ann4D = New GarbeTo.MyTextBox()
        Me.ann4BE = New GarbeTo.MyTextBox()
        Me.ann4C1E = New GarbeTo.MyTextBox()
        Me.ann5D = New GarbeTo.MyTextBox()
        Me.ann5BE = New GarbeTo.MyTextBox()
        Me.ann5C1E = New GarbeTo.MyTextBox()
        Me.ann3DE = New GarbeTo.MyTextBox()
        Me.ann4DE = New GarbeTo.MyTextBox()
        Me.ann5DE = New GarbeTo.MyTextBox()
        Me.ann3D1E = New GarbeTo.MyTextBox()
        Me.ann4D1E = New GarbeTo.MyTextBox()
        Me.ann5D1E = New GarbeTo.MyTextBox()
        Me.ann2CE = New GarbeTo.MyTextBox()
        Me.ann3CE = New GarbeTo.MyTextBox()
        Me.ann2C1E = New GarbeTo.MyTextBox()
        Me.ann2BE = New GarbeTo.MyTextBox()
        Me.ann3C1E = New GarbeTo.MyTextBox()
        Me.ann4CE = New GarbeTo.MyTextBox()
        Me.ann3BE = New GarbeTo.MyTextBox()
        Me.ann2D = New GarbeTo.MyTextBox()
        Me.ann3D1 = New GarbeTo.MyTextBox()
        Me.ann3D = New GarbeTo.MyTextBox()
        Me.ann4D1 = New GarbeTo.MyTextBox()
        Me.ann5D1 = New GarbeTo.MyTextBox()
        Me.ann2B = New GarbeTo.MyTextBox()
        Me.ann3B = New GarbeTo.MyTextBox()
        Me.ann4B = New GarbeTo.MyTextBox()
        Me.ann5B = New GarbeTo.MyTextBox()
        Me.ann2C1 = New GarbeTo.MyTextBox()
        Me.ann3C1 = New GarbeTo.MyTextBox()
        Me.ann4C1 = New GarbeTo.MyTextBox()
        Me.ann5C1 = New GarbeTo.MyTextBox()
        Me.ann5C = New GarbeTo.MyTextBox()
        Me.ann4C = New GarbeTo.MyTextBox()
        Me.ann3C = New GarbeTo.MyTextBox()
        Me.ann2C = New GarbeTo.MyTextBox()
        Me.ann1DE = New GarbeTo.MyTextBox()
        Me.ann1D1E = New GarbeTo.MyTextBox()
        Me.ann1CE = New GarbeTo.MyTextBox()
        Me.ann1C1E = New GarbeTo.MyTextBox()
        Me.ann1BE = New GarbeTo.MyTextBox()
        Me.ann2DE = New GarbeTo.MyTextBox()
        Me.ann2D1E = New GarbeTo.MyTextBox()
        Me.ann1D = New GarbeTo.MyTextBox()
        Me.ann2D1 = New GarbeTo.MyTextBox()
        Me.ann1D1 = New GarbeTo.MyTextBox()
        Me.ann1C1 = New GarbeTo.MyTextBox()
        Me.ann1C = New GarbeTo.MyTextBox()
        Me.ann1B = New GarbeTo.MyTextBox()
        Me.ann3AM = New GarbeTo.MyTextBox()
        Me.ann4AM = New GarbeTo.MyTextBox()
        Me.ann1A1 = New GarbeTo.MyTextBox()
        Me.ann2A1 = New GarbeTo.MyTextBox()
        Me.ann3A1 = New GarbeTo.MyTextBox()
        Me.ann4A1 = New GarbeTo.MyTextBox()
        Me.ann1A2 = New GarbeTo.MyTextBox()
        Me.ann2A2 = New GarbeTo.MyTextBox()
        Me.ann3A2 = New GarbeTo.MyTextBox()
        Me.ann4A2 = New GarbeTo.MyTextBox()
        Me.ann1A = New GarbeTo.MyTextBox()
        Me.ann2A = New GarbeTo.MyTextBox()
        Me.ann3A = New GarbeTo.MyTextBox()
        Me.ann4A = New GarbeTo.MyTextBox()
        Me.ann5AM = New GarbeTo.MyTextBox()
        Me.ann5A1 = New GarbeTo.MyTextBox()
        Me.ann5A2 = New GarbeTo.MyTextBox()
        Me.ann5A = New GarbeTo.MyTextBox()
        Me.ann1B1 = New GarbeTo.MyTextBox()
        Me.ann2B1 = New GarbeTo.MyTextBox()
        Me.ann3B1 = New GarbeTo.MyTextBox()
        Me.ann4B1 = New GarbeTo.MyTextBox()
        Me.ann5B1 = New GarbeTo.MyTextBox()
        Me.ann2AM = New GarbeTo.MyTextBox()
        Me.ann1AM = New GarbeTo.MyTextBox()
        Me.dataDE = New GarbeTo.MyTextBox()
        Me.dataD1E = New GarbeTo.MyTextBox()
        Me.dataCE = New GarbeTo.MyTextBox()
        Me.dataD = New GarbeTo.MyTextBox()
        Me.dataBE = New GarbeTo.MyTextBox()
        Me.dataC1E = New GarbeTo.MyTextBox()
        Me.dataB1 = New GarbeTo.MyTextBox()
        Me.dataB = New GarbeTo.MyTextBox()
        Me.dataC1 = New GarbeTo.MyTextBox()
        Me.dataC = New GarbeTo.MyTextBox()
        Me.dataD1 = New GarbeTo.MyTextBox()
        Me.dataA = New GarbeTo.MyTextBox()
        Me.dataA2 = New GarbeTo.MyTextBox()
        Me.dataA1 = New GarbeTo.MyTextBox()
        Me.dataAM = New GarbeTo.MyTextBox()
        Me.protrecucred = New GarbeTo.MyTextBox()
        Me.ccp4028 = New GarbeTo.MyTextBox()
        Me.ccp9001 = New GarbeTo.MyTextBox()
        Me.luogo = New GarbeTo.MyTextBox()
        Me.abieli = New GarbeTo.MyTextBox()
        Me.GroupAbilitazioni = New System.Windows.Forms.GroupBox()
        Me.GroupDupl = New System.Windows.Forms.GroupBox()
        Me.b9001 = New GarbeTo.MyTextBox()
        Me.b4028 = New GarbeTo.MyTextBox()
        Me.abiposselid = New GarbeTo.MyTextBox()
        Me.abirichconv = New GarbeTo.MyTextBox()
        Me.ncqccardd = New GarbeTo.MyTextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.scadpatd = New GarbeTo.MyTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.datvisd = New GarbeTo.MyTextBox()
        Me.npatpossd = New GarbeTo.MyTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.prestecniched = New GarbeTo.MyTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.emisspatd = New GarbeTo.MyTextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.codmedd = New GarbeTo.MyTextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.idpagassd = New GarbeTo.MyTextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.abipossd = New GarbeTo.MyTextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.recapitod = New GarbeTo.MyTextBox()
        Me.Panconv = New System.Windows.Forms.Panel()
        Me.validiAAD = New GarbeTo.MyTextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.validimmd = New GarbeTo.MyTextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.STATOESTERO = New GarbeTo.MyTextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.SCADESTE = New GarbeTo.MyTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.NPATESTERA = New GarbeTo.MyTextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupPatCQC = New System.Windows.Forms.GroupBox()
        Me.ncqccardcqc = New GarbeTo.MyTextBox()
        Me.npatposscqc = New GarbeTo.MyTextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.tipocqc = New GarbeTo.MyTextBox()
        Me.protpreccqc = New GarbeTo.MyTextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.motirichiesta = New GarbeTo.MyTextBox()
        Me.abiposscqc = New GarbeTo.MyTextBox()
        Me.motrichCQC = New System.Windows.Forms.ComboBox()
        Me.motrichCQCcod = New System.Windows.Forms.ComboBox()
        Me.PanIta = New System.Windows.Forms.Panel()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.provcorso = New GarbeTo.MyTextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.autcorso = New GarbeTo.MyTextBox()
        Me.tipocorso = New GarbeTo.MyTextBox()
        Me.tippagcqc = New GarbeTo.MyTextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.finecorso = New GarbeTo.MyTextBox()
        Me.protrichpat = New GarbeTo.MyTextBox()
        Me.idpagasscqc = New GarbeTo.MyTextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GrouppatCQCRil = New System.Windows.Forms.GroupBox()
        Me.tipocqcril = New GarbeTo.MyTextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.scadperscqc = New GarbeTo.MyTextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.scadpatcqc = New GarbeTo.MyTextBox()
        Me.emipatcqc = New GarbeTo.MyTextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.scadmerccqc = New GarbeTo.MyTextBox()
        Me.npatcqc = New GarbeTo.MyTextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.GroupCQCcard = New System.Windows.Forms.GroupBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.provcorsocard = New GarbeTo.MyTextBox()
        Me.statoestcqc = New GarbeTo.MyTextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.ncqccardest = New GarbeTo.MyTextBox()
        Me.scadcqcestp = New GarbeTo.MyTextBox()
        Me.npatestcqc = New GarbeTo.MyTextBox()
        Me.autcorsocard = New GarbeTo.MyTextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.tipocorsocard = New GarbeTo.MyTextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.tipocqccard = New GarbeTo.MyTextBox()
        Me.scadcqcestm = New GarbeTo.MyTextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.finecorsocard = New GarbeTo.MyTextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.tipocqcest = New GarbeTo.MyTextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.protpreccqccard = New GarbeTo.MyTextBox()
        Me.motirichiestacard = New GarbeTo.MyTextBox()
        Me.abiposscqccard = New GarbeTo.MyTextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.base = New System.Windows.Forms.Panel()
        Me.GroupArc = New System.Windows.Forms.GroupBox()
        Me.scaperA = New GarbeTo.MyTextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.tipcqcA = New GarbeTo.MyTextBox()
        Me.scamerA = New GarbeTo.MyTextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.scapatA = New GarbeTo.MyTextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.npatpossA = New GarbeTo.MyTextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.emipatA = New GarbeTo.MyTextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.abipossA = New GarbeTo.MyTextBox()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupeSAMI.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupInt.SuspendLayout()
        Me.GroupRinn.SuspendLayout()
        Me.GroupPatRil.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.GroupAbilitazioni.SuspendLayout()
        Me.GroupDupl.SuspendLayout()
        Me.Panconv.SuspendLayout()
        Me.GroupPatCQC.SuspendLayout()
        Me.PanIta.SuspendLayout()
        Me.GrouppatCQCRil.SuspendLayout()
        Me.GroupCQCcard.SuspendLayout()
        Me.base.SuspendLayout()
        Me.GroupArc.SuspendLayout()
        Me.SuspendLayout()
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.autoscuola.Controls.Add(Me.statorichiestad)
        Me.autoscuola.Controls.Add(Me.statorichiestacodd)
        Me.autoscuola.Controls.Add(Me.statorichiestacodR)
        Me.autoscuola.Controls.Add(Me.PROTOCO)
        Me.autoscuola.Controls.Add(Me.datreg)
        Me.autoscuola.Controls.Add(Me.scadins)
        Me.autoscuola.Controls.Add(Me.datemi)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Controls.Add(Me.Textstatorichiesta)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.tipoiscr)
        Me.autoscuola.Controls.Add(Me.Label150)
        Me.autoscuola.Controls.Add(Me.Label36)
        Me.autoscuola.Controls.Add(Me.Label37)
        Me.autoscuola.Controls.Add(Me.Label146)
        Me.autoscuola.Controls.Add(Me.Label41)
        Me.autoscuola.Controls.Add(Me.Label39)
        Me.autoscuola.Controls.Add(Me.nreg)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.statorichiesta)
        Me.autoscuola.Controls.Add(Me.statorichiestacod)
        Me.autoscuola.Controls.Add(Me.statorichiestaR)
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(3, 5)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(1135, 87)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'statorichiestad
        '
        Me.statorichiestad.BackColor = System.Drawing.Color.White
        Me.statorichiestad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestad.FormattingEnabled = True
        Me.statorichiestad.ItemHeight = 17
        Me.statorichiestad.Items.AddRange(New Object() {" ", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO_AG-AU_CON_CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.statorichiestad.Location = New System.Drawing.Point(544, 9)
        Me.statorichiestad.Name = "statorichiestad"
        Me.statorichiestad.Size = New System.Drawing.Size(319, 25)
        Me.statorichiestad.TabIndex = 78
        Me.statorichiestad.Visible = False
        '
        'statorichiestacodd
        '
        Me.statorichiestacodd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacodd.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacodd.FormattingEnabled = True
        Me.statorichiestacodd.ItemHeight = 15
        Me.statorichiestacodd.Items.AddRange(New Object() {" ", "AP", "RV", "IN", "RF", "RI", "BR", "BU", "CA", "PR", "DP", "AN", "RP", "BI"})
        Me.statorichiestacodd.Location = New System.Drawing.Point(827, 11)
        Me.statorichiestacodd.Name = "statorichiestacodd"
        Me.statorichiestacodd.Size = New System.Drawing.Size(282, 23)
        Me.statorichiestacodd.TabIndex = 79
        Me.statorichiestacodd.Visible = False
        '
        'statorichiestacodR
        '
        Me.statorichiestacodR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacodR.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacodR.FormattingEnabled = True
        Me.statorichiestacodR.ItemHeight = 15
        Me.statorichiestacodR.Items.AddRange(New Object() {"DI", "PF", "AT", "AN", "NR", "RP"})
        Me.statorichiestacodR.Location = New System.Drawing.Point(289, 9)
        Me.statorichiestacodR.Name = "statorichiestacodR"
        Me.statorichiestacodR.Size = New System.Drawing.Size(282, 23)
        Me.statorichiestacodR.TabIndex = 69
        Me.statorichiestacodR.Visible = False
        '
        'PROTOCO
        '
        Me.PROTOCO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PROTOCO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROTOCO.GotFocusColor = System.Drawing.Color.Yellow
        Me.PROTOCO.Location = New System.Drawing.Point(422, 56)
        Me.PROTOCO.LostFocusColor = System.Drawing.Color.White
        Me.PROTOCO.MaxLength = 35
        Me.PROTOCO.Name = "PROTOCO"
        Me.PROTOCO.ReadOnly = True
        Me.PROTOCO.Size = New System.Drawing.Size(105, 25)
        Me.PROTOCO.TabIndex = 3
        '
        'datreg
        '
        Me.datreg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datreg.GotFocusColor = System.Drawing.Color.Yellow
        Me.datreg.Location = New System.Drawing.Point(1030, 55)
        Me.datreg.LostFocusColor = System.Drawing.Color.White
        Me.datreg.MaxLength = 35
        Me.datreg.Name = "datreg"
        Me.datreg.ReadOnly = True
        Me.datreg.Size = New System.Drawing.Size(97, 25)
        Me.datreg.TabIndex = 8
        '
        'scadins
        '
        Me.scadins.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.scadins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadins.GotFocusColor = System.Drawing.Color.Yellow
        Me.scadins.Location = New System.Drawing.Point(641, 55)
        Me.scadins.LostFocusColor = System.Drawing.Color.White
        Me.scadins.MaxLength = 35
        Me.scadins.Name = "scadins"
        Me.scadins.ReadOnly = True
        Me.scadins.Size = New System.Drawing.Size(97, 25)
        Me.scadins.TabIndex = 5
        '
        'datemi
        '
        Me.datemi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datemi.GotFocusColor = System.Drawing.Color.Yellow
        Me.datemi.Location = New System.Drawing.Point(537, 55)
        Me.datemi.LostFocusColor = System.Drawing.Color.White
        Me.datemi.MaxLength = 35
        Me.datemi.Name = "datemi"
        Me.datemi.ReadOnly = True
        Me.datemi.Size = New System.Drawing.Size(97, 25)
        Me.datemi.TabIndex = 4
        '
        'datiscr
        '
        Me.datiscr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datiscr.GotFocusColor = System.Drawing.Color.Yellow
        Me.datiscr.Location = New System.Drawing.Point(13, 55)
        Me.datiscr.LostFocusColor = System.Drawing.Color.White
        Me.datiscr.MaxLength = 35
        Me.datiscr.Name = "datiscr"
        Me.datiscr.ReadOnly = True
        Me.datiscr.Size = New System.Drawing.Size(89, 25)
        Me.datiscr.TabIndex = 0
        '
        'Textstatorichiesta
        '
        Me.Textstatorichiesta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Textstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textstatorichiesta.GotFocusColor = System.Drawing.Color.Yellow
        Me.Textstatorichiesta.Location = New System.Drawing.Point(744, 55)
        Me.Textstatorichiesta.LostFocusColor = System.Drawing.Color.White
        Me.Textstatorichiesta.MaxLength = 35
        Me.Textstatorichiesta.Name = "Textstatorichiesta"
        Me.Textstatorichiesta.ReadOnly = True
        Me.Textstatorichiesta.Size = New System.Drawing.Size(205, 25)
        Me.Textstatorichiesta.TabIndex = 6
        '
        'codautos
        '
        Me.codautos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.GotFocusColor = System.Drawing.Color.Yellow
        Me.codautos.Location = New System.Drawing.Point(117, 55)
        Me.codautos.LostFocusColor = System.Drawing.Color.White
        Me.codautos.MaxLength = 35
        Me.codautos.Name = "codautos"
        Me.codautos.ReadOnly = True
        Me.codautos.Size = New System.Drawing.Size(73, 25)
        Me.codautos.TabIndex = 1
        '
        'tipoiscr
        '
        Me.tipoiscr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tipoiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoiscr.GotFocusColor = System.Drawing.Color.Yellow
        Me.tipoiscr.Location = New System.Drawing.Point(206, 55)
        Me.tipoiscr.LostFocusColor = System.Drawing.Color.White
        Me.tipoiscr.MaxLength = 35
        Me.tipoiscr.Name = "tipoiscr"
        Me.tipoiscr.ReadOnly = True
        Me.tipoiscr.Size = New System.Drawing.Size(205, 25)
        Me.tipoiscr.TabIndex = 2
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(753, 35)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(186, 17)
        Me.Label150.TabIndex = 62
        Me.Label150.Text = "STATO DELLA RICHIESTA"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(419, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 34)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "ULTIMO PROTOCOLLO"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(541, 35)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 17)
        Me.Label37.TabIndex = 59
        Me.Label37.Text = "EMISSIONE"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(644, 35)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(88, 17)
        Me.Label146.TabIndex = 60
        Me.Label146.Text = "SCADENZA"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(1031, 35)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 17)
        Me.Label41.TabIndex = 42
        Me.Label41.Text = "DATA REGIS."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(959, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 17)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "N° REG."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nreg
        '
        Me.nreg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nreg.GotFocusColor = System.Drawing.Color.Yellow
        Me.nreg.Location = New System.Drawing.Point(958, 55)
        Me.nreg.LostFocusColor = System.Drawing.Color.White
        Me.nreg.Margin = New System.Windows.Forms.Padding(0)
        Me.nreg.MaxLength = 6
        Me.nreg.Name = "nreg"
        Me.nreg.ReadOnly = True
        Me.nreg.Size = New System.Drawing.Size(61, 25)
        Me.nreg.TabIndex = 7
        Me.nreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Label3.Location = New System.Drawing.Point(212, 35)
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
        Me.Label1.Location = New System.Drawing.Point(118, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "AUTOSC."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statorichiesta
        '
        Me.statorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiesta.DropDownWidth = 310
        Me.statorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiesta.FormattingEnabled = True
        Me.statorichiesta.ItemHeight = 17
        Me.statorichiesta.Items.AddRange(New Object() {"", "ATTIVO", "BLOCCATO MA REVERSIBILE", "BLOCCATO NON REVERSIBILE", "BLOCCATO PRESENZA OSTATIVO", "BLOCCATO ASSENZA MINORAZIONI", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO UP CON CREDITO", "ANNULLATO AG-AU CON CREDITO", "PAGAMENTO DA RIPETERE"})
        Me.statorichiesta.Location = New System.Drawing.Point(425, 31)
        Me.statorichiesta.Name = "statorichiesta"
        Me.statorichiesta.Size = New System.Drawing.Size(285, 25)
        Me.statorichiesta.TabIndex = 67
        Me.statorichiesta.Visible = False
        '
        'statorichiestacod
        '
        Me.statorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacod.DropDownWidth = 292
        Me.statorichiestacod.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacod.FormattingEnabled = True
        Me.statorichiestacod.ItemHeight = 17
        Me.statorichiestacod.Items.AddRange(New Object() {"", "ATTIVO", "BLOCCATO_REVERSIBILE", "BLOCCATO_NON_REVERSIBILE", "BLOCCATO_PRESENZA_OSTATIVO", "BLOCCATO_ASSENZA_MINORAZIONI", "PAGATA_NON_PRENOTABILE", "DA_PAGARE", "ANNULLATO_UP_CON_CREDITO", "ANNULLATO_AG-AU_CON_CREDITO", "PAGAMENTO_DA_RIPETERE"})
        Me.statorichiestacod.Location = New System.Drawing.Point(702, 18)
        Me.statorichiestacod.Name = "statorichiestacod"
        Me.statorichiestacod.Size = New System.Drawing.Size(262, 25)
        Me.statorichiestacod.TabIndex = 65
        Me.statorichiestacod.Visible = False
        '
        'statorichiestaR
        '
        Me.statorichiestaR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestaR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestaR.FormattingEnabled = True
        Me.statorichiestaR.ItemHeight = 17
        Me.statorichiestaR.Items.AddRange(New Object() {"RICHIESTA DA INVIARE ", "PRIMA FASE RINNOVO COMPLETATA", "ATTIVO", "ANNULLATO AG-AU CON CREDITO", "NON RINNOVABILE", "PAGAMENTO DA RIPETERE"})
        Me.statorichiestaR.Location = New System.Drawing.Point(289, 38)
        Me.statorichiestaR.Name = "statorichiestaR"
        Me.statorichiestaR.Size = New System.Drawing.Size(319, 25)
        Me.statorichiestaR.TabIndex = 68
        Me.statorichiestaR.Visible = False
        '
        'statpatcqc
        '
        Me.statpatcqc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statpatcqc.FormattingEnabled = True
        Me.statpatcqc.ItemHeight = 17
        Me.statpatcqc.Items.AddRange(New Object() {"", "APPROVATA", "BLOCCATA DA RICHIESTA", "CANCELLATA", "DA RIVEDERE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "INSERITA", "PAGATA NON PERFEZIONABILE", "DA PAGARE", "RILASCIATA", "RIFIUTATA", "BLOCCATA DA U.P", "PAGAMENTO DA RIPETERE", "BLOCCATO IRREVERSIBILE" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9)})
        Me.statpatcqc.Location = New System.Drawing.Point(507, 8)
        Me.statpatcqc.Name = "statpatcqc"
        Me.statpatcqc.Size = New System.Drawing.Size(319, 25)
        Me.statpatcqc.TabIndex = 85
        Me.statpatcqc.Visible = False
        '
        'statpatcqcCARD
        '
        Me.statpatcqcCARD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statpatcqcCARD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statpatcqcCARD.FormattingEnabled = True
        Me.statpatcqcCARD.ItemHeight = 17
        Me.statpatcqcCARD.Items.AddRange(New Object() {"", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.statpatcqcCARD.Location = New System.Drawing.Point(182, 8)
        Me.statpatcqcCARD.Name = "statpatcqcCARD"
        Me.statpatcqcCARD.Size = New System.Drawing.Size(319, 25)
        Me.statpatcqcCARD.TabIndex = 84
        Me.statpatcqcCARD.Visible = False
        '
        'STATOPATCQCARDCOD
        '
        Me.STATOPATCQCARDCOD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.STATOPATCQCARDCOD.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STATOPATCQCARDCOD.FormattingEnabled = True
        Me.STATOPATCQCARDCOD.ItemHeight = 15
        Me.STATOPATCQCARDCOD.Items.AddRange(New Object() {"", "AAPPROVATA", "DRIVEDERE", "IINSERITA", "RRIFIUTATA", "QRILASCIATA", "BBLOCCATA DA RICHIESTA", "UBLOCCATA DA UP", "CCANCELLATA", "NPAGATA NON PRENOTABILE", "PDA PAGARE", "EANNULLATO AG-AU CON CREDITO", "FANNULLATO UP CON CREDITO", "SDA RIPETERE", "LBLOCCATA IRREVERSIBILE"})
        Me.STATOPATCQCARDCOD.Location = New System.Drawing.Point(219, 32)
        Me.STATOPATCQCARDCOD.Name = "STATOPATCQCARDCOD"
        Me.STATOPATCQCARDCOD.Size = New System.Drawing.Size(282, 23)
        Me.STATOPATCQCARDCOD.TabIndex = 83
        Me.STATOPATCQCARDCOD.Visible = False
        '
        'statpatcqccod
        '
        Me.statpatcqccod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statpatcqccod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statpatcqccod.FormattingEnabled = True
        Me.statpatcqccod.ItemHeight = 15
        Me.statpatcqccod.Items.AddRange(New Object() {"", "AAPPROVATA", "BBLOCCATA DA RICHIESTA", "CCANCELLATA", "DDA RIVEDERE", "EANNULLATO AG-AU CON CREDITO", "FANNULLATO UP CON CREDITO", "IINSERITA", "NPAGATA NON PERFEZIONABILE", "PDA PAGARE", "QRILASCIATA", "RRIFIUTATA", "UBLOCCATA DA U.P.", "SPAGAMENTO DA RIPETERE", "LBLOCCATO IRREVERSIBILE"})
        Me.statpatcqccod.Location = New System.Drawing.Point(513, 35)
        Me.statpatcqccod.Name = "statpatcqccod"
        Me.statpatcqccod.Size = New System.Drawing.Size(282, 23)
        Me.statpatcqccod.TabIndex = 82
        Me.statpatcqccod.Visible = False
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AnaRes.Controls.Add(Me.INDIEMAIL)
        Me.AnaRes.Controls.Add(Me.Label64)
        Me.AnaRes.Controls.Add(Me.codcand)
        Me.AnaRes.Controls.Add(Me.protscad)
        Me.AnaRes.Controls.Add(Me.protemi)
        Me.AnaRes.Controls.Add(Me.scadfrosa)
        Me.AnaRes.Controls.Add(Me.statorichiestaCQC)
        Me.AnaRes.Controls.Add(Me.datfrosa)
        Me.AnaRes.Controls.Add(Me.STATOPATCQCARDCOD)
        Me.AnaRes.Controls.Add(Me.statpatcqcCARD)
        Me.AnaRes.Controls.Add(Me.statpatcqccod)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.codicecandidato)
        Me.AnaRes.Controls.Add(Me.firma)
        Me.AnaRes.Controls.Add(Me.sesso)
        Me.AnaRes.Controls.Add(Me.foto)
        Me.AnaRes.Controls.Add(Me.provr)
        Me.AnaRes.Controls.Add(Me.Provn)
        Me.AnaRes.Controls.Add(Me.Ntel2)
        Me.AnaRes.Controls.Add(Me.Ntel1)
        Me.AnaRes.Controls.Add(Me.Dtel2)
        Me.AnaRes.Controls.Add(Me.Dtel1)
        Me.AnaRes.Controls.Add(Me.NCIVR)
        Me.AnaRes.Controls.Add(Me.Indr)
        Me.AnaRes.Controls.Add(Me.Topr)
        Me.AnaRes.Controls.Add(Me.Capr)
        Me.AnaRes.Controls.Add(Me.Locr)
        Me.AnaRes.Controls.Add(Me.Codf)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Cittadi)
        Me.AnaRes.Controls.Add(Me.Nom)
        Me.AnaRes.Controls.Add(Me.cog)
        Me.AnaRes.Controls.Add(Me.Label42)
        Me.AnaRes.Controls.Add(Me.statpatcqc)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.Label20)
        Me.AnaRes.Controls.Add(Me.Label19)
        Me.AnaRes.Controls.Add(Me.Label18)
        Me.AnaRes.Controls.Add(Me.Label17)
        Me.AnaRes.Controls.Add(Me.Label16)
        Me.AnaRes.Controls.Add(Me.Label14)
        Me.AnaRes.Controls.Add(Me.Label13)
        Me.AnaRes.Controls.Add(Me.Label11)
        Me.AnaRes.Controls.Add(Me.Label9)
        Me.AnaRes.Controls.Add(Me.Label8)
        Me.AnaRes.Controls.Add(Me.Label7)
        Me.AnaRes.Controls.Add(Me.Label6)
        Me.AnaRes.Controls.Add(Me.Label5)
        Me.AnaRes.Controls.Add(Me.Label4)
        Me.AnaRes.Controls.Add(Me.statorichiestacqccod)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(3, 97)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1135, 261)
        Me.AnaRes.TabIndex = 1
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
        '
        'INDIEMAIL
        '
        Me.INDIEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.INDIEMAIL.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INDIEMAIL.GotFocusColor = System.Drawing.Color.Yellow
        Me.INDIEMAIL.Location = New System.Drawing.Point(619, 227)
        Me.INDIEMAIL.LostFocusColor = System.Drawing.Color.White
        Me.INDIEMAIL.MaxLength = 200
        Me.INDIEMAIL.Name = "INDIEMAIL"
        Me.INDIEMAIL.Size = New System.Drawing.Size(330, 25)
        Me.INDIEMAIL.TabIndex = 92
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Yellow
        Me.Label64.Location = New System.Drawing.Point(616, 207)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(62, 19)
        Me.Label64.TabIndex = 91
        Me.Label64.Text = "EMAIL"
        '
        'codcand
        '
        Me.codcand.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codcand.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codcand.GotFocusColor = System.Drawing.Color.Yellow
        Me.codcand.Location = New System.Drawing.Point(365, 137)
        Me.codcand.LostFocusColor = System.Drawing.Color.White
        Me.codcand.MaxLength = 35
        Me.codcand.Name = "codcand"
        Me.codcand.ReadOnly = True
        Me.codcand.Size = New System.Drawing.Size(97, 25)
        Me.codcand.TabIndex = 90
        Me.codcand.Visible = False
        '
        'protscad
        '
        Me.protscad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protscad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protscad.GotFocusColor = System.Drawing.Color.Yellow
        Me.protscad.Location = New System.Drawing.Point(813, 196)
        Me.protscad.LostFocusColor = System.Drawing.Color.White
        Me.protscad.MaxLength = 35
        Me.protscad.Name = "protscad"
        Me.protscad.ReadOnly = True
        Me.protscad.Size = New System.Drawing.Size(97, 25)
        Me.protscad.TabIndex = 89
        Me.protscad.Visible = False
        '
        'protemi
        '
        Me.protemi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protemi.GotFocusColor = System.Drawing.Color.Yellow
        Me.protemi.Location = New System.Drawing.Point(709, 196)
        Me.protemi.LostFocusColor = System.Drawing.Color.White
        Me.protemi.MaxLength = 35
        Me.protemi.Name = "protemi"
        Me.protemi.ReadOnly = True
        Me.protemi.Size = New System.Drawing.Size(97, 25)
        Me.protemi.TabIndex = 88
        Me.protemi.Visible = False
        '
        'scadfrosa
        '
        Me.scadfrosa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.scadfrosa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadfrosa.GotFocusColor = System.Drawing.Color.Yellow
        Me.scadfrosa.Location = New System.Drawing.Point(595, 196)
        Me.scadfrosa.LostFocusColor = System.Drawing.Color.White
        Me.scadfrosa.MaxLength = 35
        Me.scadfrosa.Name = "scadfrosa"
        Me.scadfrosa.ReadOnly = True
        Me.scadfrosa.Size = New System.Drawing.Size(97, 25)
        Me.scadfrosa.TabIndex = 8
        Me.scadfrosa.Visible = False
        '
        'statorichiestaCQC
        '
        Me.statorichiestaCQC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestaCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestaCQC.FormattingEnabled = True
        Me.statorichiestaCQC.ItemHeight = 17
        Me.statorichiestaCQC.Items.AddRange(New Object() {""})
        Me.statorichiestaCQC.Location = New System.Drawing.Point(702, 30)
        Me.statorichiestaCQC.Name = "statorichiestaCQC"
        Me.statorichiestaCQC.Size = New System.Drawing.Size(319, 25)
        Me.statorichiestaCQC.TabIndex = 86
        Me.statorichiestaCQC.Visible = False
        '
        'datfrosa
        '
        Me.datfrosa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datfrosa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datfrosa.GotFocusColor = System.Drawing.Color.Yellow
        Me.datfrosa.Location = New System.Drawing.Point(507, 137)
        Me.datfrosa.LostFocusColor = System.Drawing.Color.White
        Me.datfrosa.MaxLength = 35
        Me.datfrosa.Name = "datfrosa"
        Me.datfrosa.ReadOnly = True
        Me.datfrosa.Size = New System.Drawing.Size(97, 25)
        Me.datfrosa.TabIndex = 7
        Me.datfrosa.Visible = False
        '
        'datn
        '
        Me.datn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.GotFocusColor = System.Drawing.Color.Yellow
        Me.datn.Location = New System.Drawing.Point(622, 55)
        Me.datn.LostFocusColor = System.Drawing.Color.White
        Me.datn.MaxLength = 35
        Me.datn.Name = "datn"
        Me.datn.ReadOnly = True
        Me.datn.Size = New System.Drawing.Size(97, 25)
        Me.datn.TabIndex = 3
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(600, 199)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 42
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(958, 219)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 17
        Me.firma.TabStop = False
        '
        'sesso
        '
        Me.sesso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sesso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sesso.GotFocusColor = System.Drawing.Color.Yellow
        Me.sesso.Location = New System.Drawing.Point(515, 55)
        Me.sesso.LostFocusColor = System.Drawing.Color.White
        Me.sesso.MaxLength = 35
        Me.sesso.Name = "sesso"
        Me.sesso.ReadOnly = True
        Me.sesso.Size = New System.Drawing.Size(90, 25)
        Me.sesso.TabIndex = 2
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(962, 21)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 16
        Me.foto.TabStop = False
        '
        'provr
        '
        Me.provr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provr.GotFocusColor = System.Drawing.Color.Yellow
        Me.provr.Location = New System.Drawing.Point(244, 165)
        Me.provr.LostFocusColor = System.Drawing.Color.White
        Me.provr.MaxLength = 5
        Me.provr.Name = "provr"
        Me.provr.ReadOnly = True
        Me.provr.Size = New System.Drawing.Size(45, 25)
        Me.provr.TabIndex = 10
        '
        'Provn
        '
        Me.Provn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Provn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Provn.GotFocusColor = System.Drawing.Color.Yellow
        Me.Provn.Location = New System.Drawing.Point(236, 110)
        Me.Provn.LostFocusColor = System.Drawing.Color.White
        Me.Provn.MaxLength = 35
        Me.Provn.Name = "Provn"
        Me.Provn.ReadOnly = True
        Me.Provn.Size = New System.Drawing.Size(321, 25)
        Me.Provn.TabIndex = 6
        '
        'Ntel2
        '
        Me.Ntel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel2.Location = New System.Drawing.Point(478, 227)
        Me.Ntel2.LostFocusColor = System.Drawing.Color.White
        Me.Ntel2.MaxLength = 15
        Me.Ntel2.Name = "Ntel2"
        Me.Ntel2.ReadOnly = True
        Me.Ntel2.Size = New System.Drawing.Size(125, 25)
        Me.Ntel2.TabIndex = 18
        '
        'Ntel1
        '
        Me.Ntel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel1.Location = New System.Drawing.Point(175, 227)
        Me.Ntel1.LostFocusColor = System.Drawing.Color.White
        Me.Ntel1.MaxLength = 15
        Me.Ntel1.Name = "Ntel1"
        Me.Ntel1.ReadOnly = True
        Me.Ntel1.Size = New System.Drawing.Size(125, 25)
        Me.Ntel1.TabIndex = 16
        '
        'Dtel2
        '
        Me.Dtel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Dtel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Dtel2.Location = New System.Drawing.Point(316, 227)
        Me.Dtel2.LostFocusColor = System.Drawing.Color.White
        Me.Dtel2.MaxLength = 20
        Me.Dtel2.Name = "Dtel2"
        Me.Dtel2.ReadOnly = True
        Me.Dtel2.Size = New System.Drawing.Size(153, 25)
        Me.Dtel2.TabIndex = 17
        Me.Dtel2.Text = "RECAPITO DUE"
        '
        'Dtel1
        '
        Me.Dtel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Dtel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Dtel1.Location = New System.Drawing.Point(13, 227)
        Me.Dtel1.LostFocusColor = System.Drawing.Color.White
        Me.Dtel1.MaxLength = 20
        Me.Dtel1.Name = "Dtel1"
        Me.Dtel1.ReadOnly = True
        Me.Dtel1.Size = New System.Drawing.Size(153, 25)
        Me.Dtel1.TabIndex = 15
        Me.Dtel1.Text = "RECAPITO UNO"
        '
        'NCIVR
        '
        Me.NCIVR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NCIVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()

    End Sub
End Class
