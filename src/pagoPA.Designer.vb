Partial Class pagoPA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pagoPA))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tabPag = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.panTributi = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cbTotale = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cbCodTrib = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbTariffari = New System.Windows.Forms.ComboBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.BtnSalCred = New System.Windows.Forms.Button()
        Me.cbCategoria = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.imgAbb = New System.Windows.Forms.PictureBox()
        Me.checkAbb = New System.Windows.Forms.CheckBox()
        Me.cbstatoiuv = New System.Windows.Forms.ComboBox()
        Me.codstatrich = New System.Windows.Forms.ComboBox()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.labMatr = New System.Windows.Forms.Label()
        Me.label99 = New System.Windows.Forms.Label()
        Me.btnConCarr = New System.Windows.Forms.Button()
        Me.btnAddCarr = New System.Windows.Forms.Button()
        Me.nUDqta = New System.Windows.Forms.NumericUpDown()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.imgCum = New System.Windows.Forms.PictureBox()
        Me.checkCum = New System.Windows.Forms.CheckBox()
        Me.imgEse = New System.Windows.Forms.PictureBox()
        Me.checkEse = New System.Windows.Forms.CheckBox()
        Me.dgListaPagamenti = New System.Windows.Forms.DataGridView()
        Me.dgListTariffario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListCodTrib = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListMat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListImpTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListAbb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListCum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListEse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgListUrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbCatal0 = New System.Windows.Forms.ComboBox()
        Me.cbTrib = New GarbeTo.HortLaptopApp.ComboBoxWrap()
        Me.imgUrg = New System.Windows.Forms.PictureBox()
        Me.checkUrg = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.btnAggRich = New System.Windows.Forms.Button()
        Me.btnDelIUV = New System.Windows.Forms.Button()
        Me.dgRich = New System.Windows.Forms.DataGridView()
        Me.dgRichN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichTariffario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichTrib = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichAbb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichIdR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichEP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichSeek = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.labMatr2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.codautos2 = New System.Windows.Forms.ComboBox()
        Me.dgCarr = New System.Windows.Forms.DataGridView()
        Me.dgCarrData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCarrN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCarrSati = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCarrImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnStampaIUV = New System.Windows.Forms.Button()
        Me.btnStampaRic = New System.Windows.Forms.Button()
        Me.btnStampaAvv = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.codautos3 = New System.Windows.Forms.ComboBox()
        Me.btnCaricaCarrelli = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.imgDataIuv = New System.Windows.Forms.PictureBox()
        Me.cbDataIuv = New System.Windows.Forms.CheckBox()
        Me.imgDataRic = New System.Windows.Forms.PictureBox()
        Me.cbDataRic = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbStatoRich = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.iuvAl = New GarbeTo.MiaData()
        Me.iuvDal = New GarbeTo.MiaData()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.imgEsPag = New System.Windows.Forms.PictureBox()
        Me.cbEsPag = New System.Windows.Forms.CheckBox()
        Me.imgIdIUV = New System.Windows.Forms.PictureBox()
        Me.cbIdIUV = New System.Windows.Forms.CheckBox()
        Me.imgIdCarr = New System.Windows.Forms.PictureBox()
        Me.cbIdCarr = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCampoRic = New GarbeTo.MyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dgTipocrediti = New System.Windows.Forms.DataGridView()
        Me.creTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.creTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.crePA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AggStato = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gbIuv = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ltariffario = New GarbeTo.MyTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.MyTextBox2 = New GarbeTo.MyTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnModAbbA = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lStatoRich = New GarbeTo.MyTextBox()
        Me.lIdRich = New GarbeTo.MyTextBox()
        Me.btnRicevPT = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTrib = New GarbeTo.MyTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dgDettIUV = New System.Windows.Forms.DataGridView()
        Me.dgDiuvniuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvimp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvStPA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvfee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvimptot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvidIuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvstatoPT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvvc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAggStatoIUV = New System.Windows.Forms.Button()
        Me.uncCum = New System.Windows.Forms.PictureBox()
        Me.uncAbb = New System.Windows.Forms.PictureBox()
        Me.uncEse = New System.Windows.Forms.PictureBox()
        Me.uncUrg = New System.Windows.Forms.PictureBox()
        Me.btnModAbbM = New System.Windows.Forms.Button()
        Me.iuvEse = New System.Windows.Forms.PictureBox()
        Me.iuvCum = New System.Windows.Forms.PictureBox()
        Me.iuvUrg = New System.Windows.Forms.PictureBox()
        Me.iuvAbb = New System.Windows.Forms.PictureBox()
        Me.labAutos = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnStRicev = New System.Windows.Forms.Button()
        Me.btnStAvviso = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.btnBackMiss = New System.Windows.Forms.Button()
        Me.btnConfMiss = New System.Windows.Forms.Button()
        Me.btnAbbAut = New System.Windows.Forms.Button()
        Me.btnAbbMan = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.attesa_testo = New System.Windows.Forms.Label()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.dgTariffe = New System.Windows.Forms.DataGridView()
        Me.gbRisult = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtEstrPagam = New GarbeTo.MyTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.dgRisulIuv = New System.Windows.Forms.DataGridView()
        Me.dgrIUV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrImpo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrStaIUV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrDataPa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRidrichIUV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPagatore = New System.Windows.Forms.RichTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.dgRisult = New System.Windows.Forms.DataGridView()
        Me.dgrN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRidCarr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrIdrich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRdatacreaz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrTrib = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrStato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrAbb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrUrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrCum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrEse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrPagatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrEstPagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbCorrispondenze = New System.Windows.Forms.GroupBox()
        Me.txtImporti = New GarbeTo.MyTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCodTar = New GarbeTo.MyTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.dgCorrisp = New System.Windows.Forms.DataGridView()
        Me.dgCorrispTarif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCorrispTrib = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.dgsaldo = New System.Windows.Forms.DataGridView()
        Me.dgSalTariffario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgSalcodice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgSalTributo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgSalQuanti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgSalAbb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgSalLib = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.gbsaldo = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GbMission = New System.Windows.Forms.GroupBox()
        Me.txtEsamin = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.gbEsitoEP = New System.Windows.Forms.GroupBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.dgEsPa = New System.Windows.Forms.DataGridView()
        Me.dgEsPaNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgEsPaDatn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgEsPaIscr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgEsPaDatI = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Panel1.SuspendLayout()
        Me.tabPag.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.panTributi.SuspendLayout()
        CType(Me.imgAbb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nUDqta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgEse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgListaPagamenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgUrg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgRich, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCarr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.imgDataIuv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDataRic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.imgEsPag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIdIUV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIdCarr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgTipocrediti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbIuv.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.dgDettIUV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uncCum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uncAbb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uncEse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uncUrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iuvEse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iuvCum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iuvUrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iuvAbb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        CType(Me.dgTariffe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRisult.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.dgRisulIuv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRisult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCorrispondenze.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.dgCorrisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.dgsaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbsaldo.SuspendLayout()
        Me.GbMission.SuspendLayout()
        Me.gbEsitoEP.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.dgEsPa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBack.BackgroundImage = My.Resources.Resources.back
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBack.FlatAppearance.BorderSize = 3
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(7, 520)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(74, 68)
        Me.btnBack.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnBack, "Esce dalla sezione pagamenti pagoPA")
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.tabPag)
        Me.Panel1.Location = New System.Drawing.Point(0, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1134, 664)
        Me.Panel1.TabIndex = 2
        '
        'tabPag
        '
        Me.tabPag.Controls.Add(Me.TabPage1)
        Me.tabPag.Controls.Add(Me.TabPage2)
        Me.tabPag.Controls.Add(Me.TabPage3)
        Me.tabPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPag.Location = New System.Drawing.Point(8, 12)
        Me.tabPag.Name = "tabPag"
        Me.tabPag.SelectedIndex = 0
        Me.tabPag.Size = New System.Drawing.Size(1119, 637)
        Me.tabPag.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panTributi)
        Me.TabPage1.Location = New System.Drawing.Point(4, 33)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1111, 600)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Crea Carrelli"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'panTributi
        '
        Me.panTributi.BackColor = System.Drawing.Color.Navy
        Me.panTributi.Controls.Add(Me.Button6)
        Me.panTributi.Controls.Add(Me.cbTotale)
        Me.panTributi.Controls.Add(Me.Button8)
        Me.panTributi.Controls.Add(Me.Button3)
        Me.panTributi.Controls.Add(Me.cbCodTrib)
        Me.panTributi.Controls.Add(Me.Label6)
        Me.panTributi.Controls.Add(Me.cbTariffari)
        Me.panTributi.Controls.Add(Me.Button13)
        Me.panTributi.Controls.Add(Me.BtnSalCred)
        Me.panTributi.Controls.Add(Me.cbCategoria)
        Me.panTributi.Controls.Add(Me.Label32)
        Me.panTributi.Controls.Add(Me.imgAbb)
        Me.panTributi.Controls.Add(Me.checkAbb)
        Me.panTributi.Controls.Add(Me.cbstatoiuv)
        Me.panTributi.Controls.Add(Me.codstatrich)
        Me.panTributi.Controls.Add(Me.btmdel)
        Me.panTributi.Controls.Add(Me.Label7)
        Me.panTributi.Controls.Add(Me.labMatr)
        Me.panTributi.Controls.Add(Me.label99)
        Me.panTributi.Controls.Add(Me.btnBack)
        Me.panTributi.Controls.Add(Me.btnConCarr)
        Me.panTributi.Controls.Add(Me.btnAddCarr)
        Me.panTributi.Controls.Add(Me.nUDqta)
        Me.panTributi.Controls.Add(Me.codautos)
        Me.panTributi.Controls.Add(Me.Label15)
        Me.panTributi.Controls.Add(Me.Label14)
        Me.panTributi.Controls.Add(Me.Label13)
        Me.panTributi.Controls.Add(Me.imgCum)
        Me.panTributi.Controls.Add(Me.checkCum)
        Me.panTributi.Controls.Add(Me.imgEse)
        Me.panTributi.Controls.Add(Me.checkEse)
        Me.panTributi.Controls.Add(Me.dgListaPagamenti)
        Me.panTributi.Controls.Add(Me.cbCatal0)
        Me.panTributi.Controls.Add(Me.cbTrib)
        Me.panTributi.Controls.Add(Me.imgUrg)
        Me.panTributi.Controls.Add(Me.checkUrg)
        Me.panTributi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panTributi.ForeColor = System.Drawing.Color.Black
        Me.panTributi.Location = New System.Drawing.Point(3, 3)
        Me.panTributi.Name = "panTributi"
        Me.panTributi.Size = New System.Drawing.Size(1101, 591)
        Me.panTributi.TabIndex = 13
        '
        'Button6
        '
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.Location = New System.Drawing.Point(923, 461)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 47)
        Me.Button6.TabIndex = 88
        Me.Button6.Text = "COMUNI E STATI "
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'cbTotale
        '
        Me.cbTotale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTotale.DropDownWidth = 520
        Me.cbTotale.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbTotale.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTotale.FormattingEnabled = True
        Me.cbTotale.ItemHeight = 19
        Me.cbTotale.Items.AddRange(New Object() {"*** SELEZIONA IL CODICE ***"})
        Me.cbTotale.Location = New System.Drawing.Point(580, 302)
        Me.cbTotale.Name = "cbTotale"
        Me.cbTotale.Size = New System.Drawing.Size(120, 27)
        Me.cbTotale.TabIndex = 87
        Me.cbTotale.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 3
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(933, 382)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(163, 59)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "SALDO COMPLETO"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.Button8, "Visualizza il saldo completo per tutte le tariffe")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 3
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(848, 381)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 59)
        Me.Button3.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button3, "Mostra tutte le corrispondenze del tributo selezionato")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'cbCodTrib
        '
        Me.cbCodTrib.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCodTrib.DropDownWidth = 520
        Me.cbCodTrib.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbCodTrib.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCodTrib.FormattingEnabled = True
        Me.cbCodTrib.ItemHeight = 19
        Me.cbCodTrib.Items.AddRange(New Object() {"*** SELEZIONA IL CODICE ***"})
        Me.cbCodTrib.Location = New System.Drawing.Point(626, 255)
        Me.cbCodTrib.Name = "cbCodTrib"
        Me.cbCodTrib.Size = New System.Drawing.Size(418, 27)
        Me.cbCodTrib.TabIndex = 86
        Me.cbCodTrib.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(48, 265)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 17)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "TARIFFARIO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTariffari
        '
        Me.cbTariffari.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTariffari.DropDownWidth = 309
        Me.cbTariffari.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTariffari.ForeColor = System.Drawing.Color.Black
        Me.cbTariffari.FormattingEnabled = True
        Me.cbTariffari.ItemHeight = 19
        Me.cbTariffari.Items.AddRange(New Object() {"*** SELEZIONA IL TARIFFARIO ***"})
        Me.cbTariffari.Location = New System.Drawing.Point(157, 255)
        Me.cbTariffari.Name = "cbTariffari"
        Me.cbTariffari.Size = New System.Drawing.Size(248, 27)
        Me.cbTariffari.TabIndex = 2
        '
        'Button13
        '
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button13.Location = New System.Drawing.Point(907, 322)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 47)
        Me.Button13.TabIndex = 82
        Me.Button13.Text = "AGGIUNGI AL CARRELLO"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.Button13, "Aggiunge il tributo selezionato al carrello")
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'BtnSalCred
        '
        Me.BtnSalCred.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnSalCred.BackgroundImage = My.Resources.Resources.saldoana
        Me.BtnSalCred.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalCred.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnSalCred.FlatAppearance.BorderSize = 3
        Me.BtnSalCred.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnSalCred.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSalCred.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalCred.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalCred.ForeColor = System.Drawing.Color.Black
        Me.BtnSalCred.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalCred.Location = New System.Drawing.Point(763, 381)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(80, 59)
        Me.BtnSalCred.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Mostra i crediti disponibili per il tributo selezionato")
        Me.BtnSalCred.UseVisualStyleBackColor = False
        '
        'cbCategoria
        '
        Me.cbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoria.DropDownWidth = 309
        Me.cbCategoria.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.ForeColor = System.Drawing.Color.Black
        Me.cbCategoria.FormattingEnabled = True
        Me.cbCategoria.ItemHeight = 19
        Me.cbCategoria.Items.AddRange(New Object() {"*** SELEZIONA LA CATEGORIA ***"})
        Me.cbCategoria.Location = New System.Drawing.Point(157, 307)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(309, 27)
        Me.cbCategoria.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(56, 369)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 17)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "CATALOGO"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgAbb
        '
        Me.imgAbb.BackgroundImage = My.Resources.Resources.[checked]
        Me.imgAbb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgAbb.Location = New System.Drawing.Point(253, 479)
        Me.imgAbb.Name = "imgAbb"
        Me.imgAbb.Size = New System.Drawing.Size(30, 30)
        Me.imgAbb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAbb.TabIndex = 76
        Me.imgAbb.TabStop = False
        Me.imgAbb.Visible = False
        '
        'checkAbb
        '
        Me.checkAbb.AutoSize = True
        Me.checkAbb.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkAbb.ForeColor = System.Drawing.Color.White
        Me.checkAbb.Location = New System.Drawing.Point(121, 488)
        Me.checkAbb.Name = "checkAbb"
        Me.checkAbb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkAbb.Size = New System.Drawing.Size(147, 21)
        Me.checkAbb.TabIndex = 9
        Me.checkAbb.Text = "ABB. MANUALE"
        Me.checkAbb.UseVisualStyleBackColor = True
        '
        'cbstatoiuv
        '
        Me.cbstatoiuv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbstatoiuv.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbstatoiuv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbstatoiuv.FormattingEnabled = True
        Me.cbstatoiuv.ItemHeight = 17
        Me.cbstatoiuv.Items.AddRange(New Object() {"CCREAZIONE IN CORSO", "EINVIO IN ERRORE", "DDA PAGARE", "AANNULLATO", "PPAGATO", "BBRUCIATO", "RRIVITALIZZATO", "SSCADUTO", "MDA RIMBORSARE", "TRIMBORSATO"})
        Me.cbstatoiuv.Location = New System.Drawing.Point(156, 255)
        Me.cbstatoiuv.Name = "cbstatoiuv"
        Me.cbstatoiuv.Size = New System.Drawing.Size(246, 25)
        Me.cbstatoiuv.TabIndex = 74
        Me.cbstatoiuv.Visible = False
        '
        'codstatrich
        '
        Me.codstatrich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codstatrich.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.codstatrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codstatrich.FormattingEnabled = True
        Me.codstatrich.ItemHeight = 17
        Me.codstatrich.Items.AddRange(New Object() {"DDA PAGARE", "CCREAZIONE IN CORSO", "PPAGATA", "BBRUCIATA", "LCANCELLATA", "ZPARZIALMENTE CANCELLATA", "APARZIALMENTE ANNULLATA", "NDA INTEGRARE", "EDA INTEGRARE IN ERRORE", "XELABORATA CON ERRORE"})
        Me.codstatrich.Location = New System.Drawing.Point(427, 255)
        Me.codstatrich.Name = "codstatrich"
        Me.codstatrich.Size = New System.Drawing.Size(246, 25)
        Me.codstatrich.TabIndex = 73
        Me.codstatrich.Visible = False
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
        Me.btmdel.Location = New System.Drawing.Point(1043, 255)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(38, 36)
        Me.btmdel.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btmdel, "Elimina il tributo selezionato dal carrello")
        Me.btmdel.UseVisualStyleBackColor = False
        Me.btmdel.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(20, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 22)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "COD. AUTOSC."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labMatr
        '
        Me.labMatr.AutoSize = True
        Me.labMatr.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labMatr.ForeColor = System.Drawing.Color.Yellow
        Me.labMatr.Location = New System.Drawing.Point(366, 32)
        Me.labMatr.Name = "labMatr"
        Me.labMatr.Size = New System.Drawing.Size(128, 22)
        Me.labMatr.TabIndex = 18
        Me.labMatr.Text = "MATRICOLA"
        Me.labMatr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label99
        '
        Me.label99.AutoSize = True
        Me.label99.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label99.ForeColor = System.Drawing.Color.White
        Me.label99.Location = New System.Drawing.Point(282, 32)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(82, 22)
        Me.label99.TabIndex = 17
        Me.label99.Text = "MATR. :"
        Me.label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnConCarr
        '
        Me.btnConCarr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnConCarr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnConCarr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnConCarr.FlatAppearance.BorderSize = 3
        Me.btnConCarr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConCarr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnConCarr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConCarr.Image = My.Resources.Resources.pagopapiccolo
        Me.btnConCarr.Location = New System.Drawing.Point(907, 519)
        Me.btnConCarr.Name = "btnConCarr"
        Me.btnConCarr.Size = New System.Drawing.Size(189, 66)
        Me.btnConCarr.TabIndex = 15
        Me.btnConCarr.Text = "CONFERMA CARRELLO E GENERA IUV"
        Me.btnConCarr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConCarr.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnConCarr, "Invia il carrello creato e genera i relativi IUV")
        Me.btnConCarr.UseVisualStyleBackColor = False
        '
        'btnAddCarr
        '
        Me.btnAddCarr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddCarr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAddCarr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAddCarr.FlatAppearance.BorderSize = 3
        Me.btnAddCarr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddCarr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddCarr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddCarr.Image = CType(resources.GetObject("btnAddCarr.Image"), System.Drawing.Image)
        Me.btnAddCarr.Location = New System.Drawing.Point(460, 531)
        Me.btnAddCarr.Name = "btnAddCarr"
        Me.btnAddCarr.Size = New System.Drawing.Size(169, 50)
        Me.btnAddCarr.TabIndex = 14
        Me.btnAddCarr.Text = "AGGIUNGI AL CARRELLO"
        Me.btnAddCarr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddCarr.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.btnAddCarr, "Aggiunge il tributo selezionato al carrello")
        Me.btnAddCarr.UseVisualStyleBackColor = False
        '
        'nUDqta
        '
        Me.nUDqta.Location = New System.Drawing.Point(364, 556)
        Me.nUDqta.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nUDqta.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nUDqta.Name = "nUDqta"
        Me.nUDqta.Size = New System.Drawing.Size(69, 25)
        Me.nUDqta.TabIndex = 13
        Me.nUDqta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nUDqta.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 22
        Me.codautos.Items.AddRange(New Object() {"****"})
        Me.codautos.Location = New System.Drawing.Point(176, 24)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(84, 30)
        Me.codautos.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(265, 564)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 17)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "QUANTITA'"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(77, 422)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 17)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "TARIFFA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(50, 317)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "CATEGORIA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgCum
        '
        Me.imgCum.BackgroundImage = My.Resources.Resources.[checked]
        Me.imgCum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgCum.Location = New System.Drawing.Point(410, 479)
        Me.imgCum.Name = "imgCum"
        Me.imgCum.Size = New System.Drawing.Size(30, 30)
        Me.imgCum.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCum.TabIndex = 68
        Me.imgCum.TabStop = False
        Me.imgCum.Visible = False
        '
        'checkCum
        '
        Me.checkCum.AutoSize = True
        Me.checkCum.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkCum.ForeColor = System.Drawing.Color.White
        Me.checkCum.Location = New System.Drawing.Point(290, 487)
        Me.checkCum.Name = "checkCum"
        Me.checkCum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkCum.Size = New System.Drawing.Size(133, 21)
        Me.checkCum.TabIndex = 10
        Me.checkCum.Text = "CUMULATIVO"
        Me.checkCum.UseVisualStyleBackColor = True
        '
        'imgEse
        '
        Me.imgEse.BackgroundImage = My.Resources.Resources.[checked]
        Me.imgEse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgEse.Location = New System.Drawing.Point(720, 479)
        Me.imgEse.Name = "imgEse"
        Me.imgEse.Size = New System.Drawing.Size(30, 30)
        Me.imgEse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgEse.TabIndex = 70
        Me.imgEse.TabStop = False
        Me.imgEse.Visible = False
        '
        'checkEse
        '
        Me.checkEse.AutoSize = True
        Me.checkEse.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkEse.ForeColor = System.Drawing.Color.White
        Me.checkEse.Location = New System.Drawing.Point(619, 488)
        Me.checkEse.Name = "checkEse"
        Me.checkEse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkEse.Size = New System.Drawing.Size(114, 21)
        Me.checkEse.TabIndex = 12
        Me.checkEse.Text = "ESENZIONE"
        Me.checkEse.UseVisualStyleBackColor = True
        '
        'dgListaPagamenti
        '
        Me.dgListaPagamenti.AllowUserToAddRows = False
        Me.dgListaPagamenti.AllowUserToDeleteRows = False
        Me.dgListaPagamenti.AllowUserToResizeColumns = False
        Me.dgListaPagamenti.AllowUserToResizeRows = False
        Me.dgListaPagamenti.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgListaPagamenti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgListaPagamenti.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgListaPagamenti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgListaPagamenti.ColumnHeadersHeight = 40
        Me.dgListaPagamenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgListaPagamenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgListTariffario, Me.dgListCodTrib, Me.dgListMat, Me.dgListDescr, Me.dgListTot, Me.dgListImpTot, Me.dgListAbb, Me.dgListCum, Me.dgListEse, Me.dgListUrg})
        Me.dgListaPagamenti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgListaPagamenti.EnableHeadersVisualStyles = False
        Me.dgListaPagamenti.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgListaPagamenti.Location = New System.Drawing.Point(19, 63)
        Me.dgListaPagamenti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgListaPagamenti.MultiSelect = False
        Me.dgListaPagamenti.Name = "dgListaPagamenti"
        Me.dgListaPagamenti.ReadOnly = True
        Me.dgListaPagamenti.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgListaPagamenti.RowHeadersVisible = False
        Me.dgListaPagamenti.RowTemplate.Height = 20
        Me.dgListaPagamenti.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgListaPagamenti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgListaPagamenti.ShowCellErrors = False
        Me.dgListaPagamenti.Size = New System.Drawing.Size(1060, 186)
        Me.dgListaPagamenti.StandardTab = True
        Me.dgListaPagamenti.TabIndex = 1
        '
        'dgListTariffario
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgListTariffario.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgListTariffario.HeaderText = "Tariffario"
        Me.dgListTariffario.Name = "dgListTariffario"
        Me.dgListTariffario.ReadOnly = True
        Me.dgListTariffario.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgListCodTrib
        '
        Me.dgListCodTrib.HeaderText = "codice tributo"
        Me.dgListCodTrib.Name = "dgListCodTrib"
        Me.dgListCodTrib.ReadOnly = True
        Me.dgListCodTrib.Visible = False
        '
        'dgListMat
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgListMat.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgListMat.HeaderText = "Cod. Autos."
        Me.dgListMat.Name = "dgListMat"
        Me.dgListMat.ReadOnly = True
        Me.dgListMat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgListMat.Width = 55
        '
        'dgListDescr
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.NullValue = Nothing
        Me.dgListDescr.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgListDescr.HeaderText = "Tipo Tributo"
        Me.dgListDescr.Name = "dgListDescr"
        Me.dgListDescr.ReadOnly = True
        Me.dgListDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgListDescr.Width = 545
        '
        'dgListTot
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgListTot.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgListTot.HeaderText = "Q.ta"
        Me.dgListTot.Name = "dgListTot"
        Me.dgListTot.ReadOnly = True
        Me.dgListTot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgListTot.Width = 50
        '
        'dgListImpTot
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.NullValue = Nothing
        Me.dgListImpTot.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgListImpTot.HeaderText = "Importo Totale"
        Me.dgListImpTot.Name = "dgListImpTot"
        Me.dgListImpTot.ReadOnly = True
        Me.dgListImpTot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgListImpTot.Width = 90
        '
        'dgListAbb
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgListAbb.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgListAbb.HeaderText = "Abb. Man."
        Me.dgListAbb.Name = "dgListAbb"
        Me.dgListAbb.ReadOnly = True
        Me.dgListAbb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgListAbb.Width = 50
        '
        'dgListCum
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgListCum.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgListCum.HeaderText = "Cum."
        Me.dgListCum.Name = "dgListCum"
        Me.dgListCum.ReadOnly = True
        Me.dgListCum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgListCum.Width = 50
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
