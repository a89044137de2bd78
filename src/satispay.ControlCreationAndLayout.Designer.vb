' InitializeComponent (creation of the controls) and InitializeComponentPart3 of satispay: parents
' and layout of the controls that Part2/4/5 set up, and those nothing sets up, from the captions and the code.
Partial Class satispay

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart1()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.costo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.utilefee = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.costofee = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.residuo = New System.Windows.Forms.Label()
        Me.idcarrello = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cbEleTrib = New GarbeTo.HortLaptopApp.ComboBoxWrap()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnFree = New System.Windows.Forms.Button()
        Me.gbPagofree = New System.Windows.Forms.GroupBox()
        Me.txtstato = New MyTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtcausale = New MyTextBox()
        Me.txtimptot = New MyTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtfee = New MyTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtIdoperazione = New MyTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtcreest = New MyTextBox()
        Me.btnRecupera = New System.Windows.Forms.Button()
        Me.btnPagfree = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtcodEC = New MyTextBox()
        Me.txtniuv = New MyTextBox()
        Me.txtdataop = New MyTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtesitopagam = New MyTextBox()
        Me.btnbackfree = New System.Windows.Forms.Button()
        Me.btnSRfree = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.codautos2 = New System.Windows.Forms.ComboBox()
        Me.basefree = New System.Windows.Forms.Panel()
        Me.txtimpo = New System.Windows.Forms.TextBox()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.gbcode = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btmconfQR = New System.Windows.Forms.Button()
        Me.btnBackQR = New System.Windows.Forms.Button()
        Me.worker = New System.ComponentModel.BackgroundWorker()
        Me.t = New System.Windows.Forms.Timer()
        Me.btnCercaPag = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dgRisul = New System.Windows.Forms.DataGridView()
        Me.risUtile = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.risFee = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.risImpo = New System.Windows.Forms.Label()
        Me.risCount = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.imgCaus = New System.Windows.Forms.PictureBox()
        Me.cbCausale = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.imgIdpag = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbIdPagam = New System.Windows.Forms.CheckBox()
        Me.codautos3 = New System.Windows.Forms.ComboBox()
        Me.imgDataRic = New System.Windows.Forms.PictureBox()
        Me.cbDataPag = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.iuvAl = New MiaData()
        Me.txtCampoRic = New MyTextBox()
        Me.iuvDal = New MiaData()
        Me.imgNiuv = New System.Windows.Forms.PictureBox()
        Me.cbNiuv = New System.Windows.Forms.CheckBox()
        Me.gbRicerca = New System.Windows.Forms.GroupBox()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnTerzi = New System.Windows.Forms.Button()
        Me.gbTerzi = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.Codf = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.cog = New GarbeTo.MyTextBox()
        Me.STAEST = New System.Windows.Forms.ComboBox()
        Me.PROVN = New System.Windows.Forms.ComboBox()
        Me.cbCategoria = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.dgtertotpag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgterdatap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgteridpagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgterSR = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dgTerCF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.dgCTImpIUV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTfee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTimptot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTdatap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTidoperaz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTSR = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dgCTesitopag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTcausale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvniuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvEC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvDest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvStPA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvimp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvfee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvimptot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvidIuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvOpID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDiuvStampa = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dgDiuvEsito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cbTariffari = New System.Windows.Forms.ComboBox()
        Me.cbTotale = New System.Windows.Forms.ComboBox()
        Me.cbCodTrib = New System.Windows.Forms.ComboBox()
        Me.cbCodTribSING = New GarbeTo.HortLaptopApp.ComboBoxWrap()
        Me.siglaTributo = New GarbeTo.MyTextBox()
        Me.txtAutoscuola = New GarbeTo.MyTextBox()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichTar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichIdR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichidiuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichTrib = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichAbb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichcodint = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichese = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichUrg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichcum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichstarich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichniuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichstaiuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichfee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichidoper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichEC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichDest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichtot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichdatap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgRichEP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrichSR = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dgrichesito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAvviso = New System.Windows.Forms.Button()
        Me.printterzi = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ricDal = New GarbeTo.MiaData()
        Me.ricAl = New GarbeTo.MiaData()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.anteprima = New PrintPreviewDialogStampa()
        Me.dgtercausale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgTerIUV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgTerdominio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgTerstatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgterEnte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgterimpo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgterfee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbCatal0 = New System.Windows.Forms.ComboBox()
        Me.cbTribTerzi = New HortLaptopApp.ComboBoxWrap()
        Me.btnConCarr = New System.Windows.Forms.Button()
        Me.dgrisEnteEst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisNiuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisCausale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisImpo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisFee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisIdpagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisEC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisImpTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisdatap = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgrisSR = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.dgTariffe = New System.Windows.Forms.DataGridView()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtbarcode = New GarbeTo.MyTextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.codautos4 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgCT = New System.Windows.Forms.DataGridView()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.btnCercaTerzi = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Loce = New GarbeTo.MyTextBox()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.gbCercaTerzi = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.btnCerca = New System.Windows.Forms.Button()
        Me.codfiscerca = New GarbeTo.MyTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.dgTer = New System.Windows.Forms.DataGridView()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.codautos5 = New System.Windows.Forms.ComboBox()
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
        Me.dgCTniuv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTCE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTstato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCTentecre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base = New System.Windows.Forms.Panel()
        Me.BtmBackDettaglio = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.testo = New System.Windows.Forms.Label()
        Me.dgRich = New System.Windows.Forms.DataGridView()
        Me.gbCarrello = New System.Windows.Forms.GroupBox()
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
        Me.rbIUVfree = New System.Windows.Forms.RadioButton()
        Me.rbIUVabb = New System.Windows.Forms.RadioButton()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip()
        Me.btnPaga = New System.Windows.Forms.Button()
        Me.gbSing = New System.Windows.Forms.GroupBox()
        Me.btnAggRich = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dgDettIUV = New System.Windows.Forms.DataGridView()
        Me.btnStaAvv = New System.Windows.Forms.Button()
        Me.limpo = New MyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lestrpagam = New MyTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lIdRich = New MyTextBox()
        Me.lStatoRich = New MyTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTrib = New MyTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.iuvAbb = New System.Windows.Forms.PictureBox()
        Me.uncAbb = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbTrib = New HortLaptopApp.ComboBoxWrap()
        Me.listPagati = New System.Windows.Forms.ListBox()
        Me.btnAbb = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lidcarrello = New MyTextBox()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(980, 630)
        Me.Button1.Size = New System.Drawing.Size(110, 32)
        Me.Button1.Text = "CHIUDI"
        Me.base.Controls.Add(Me.Button1)
        '
        'costo
        '
        '
        'Label3
        '
        '
        'utilefee
        '
        '
        'Label8
        '
        '
        'costofee
        '
        '
        'Label5
        '
        '
        'Label4
        '
        '
        'residuo
        '
        '
        'idcarrello
        '
        Me.idcarrello.Name = "idcarrello"
        Me.idcarrello.Location = New System.Drawing.Point(124, 26)
        Me.idcarrello.Size = New System.Drawing.Size(130, 20)
        Me.idcarrello.Text = ""
        Me.idcarrello.Visible = False
        Me.base.Controls.Add(Me.idcarrello)
        '
        'Button2
        '
        '
        'cbEleTrib
        '
        Me.cbEleTrib.Name = "cbEleTrib"
        Me.cbEleTrib.Location = New System.Drawing.Point(140, 178)
        Me.cbEleTrib.Size = New System.Drawing.Size(380, 22)
        Me.base.Controls.Add(Me.cbEleTrib)
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(10, 180)
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        Me.Label6.Text = "RICHIESTE"
        Me.base.Controls.Add(Me.Label6)
        '
        'btnFree
        '
        Me.btnFree.Name = "btnFree"
        Me.btnFree.Location = New System.Drawing.Point(610, 134)
        Me.btnFree.Size = New System.Drawing.Size(110, 32)
        Me.btnFree.Text = "PAGAMENTO LIBERO"
        Me.base.Controls.Add(Me.btnFree)
        '
        'gbPagofree
        '
        Me.basefree.Controls.Add(Me.gbPagofree)
        '
        'txtstato
        '
        '
        'Label16
        '
        '
        'Label15
        '
        '
        'txtcausale
        '
        '
        'txtimptot
        '
        '
        'Label14
        '
        '
        'txtfee
        '
        '
        'Label13
        '
        '
        'txtIdoperazione
        '
        '
        'Label12
        '
        '
        'txtcreest
        '
        '
        'btnRecupera
        '
        '
        'btnPagfree
        '
        '
        'Label11
        '
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "CODICE ENTE CREDITORE"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(120, 72)
        Me.Label9.Text = "NUMERO AVVISO"
        '
        'txtcodEC
        '
        Me.txtcodEC.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcodEC.Name = "txtcodEC"
        Me.txtcodEC.Location = New System.Drawing.Point(376, 93)
        Me.txtcodEC.Size = New System.Drawing.Size(230, 26)
        Me.txtcodEC.TabIndex = 2
        '
        'txtniuv
        '
        Me.txtniuv.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtniuv.Name = "txtniuv"
        Me.txtniuv.Location = New System.Drawing.Point(124, 93)
        Me.txtniuv.Size = New System.Drawing.Size(230, 26)
        Me.txtniuv.TabIndex = 1
        '
        'txtdataop
        '
        '
        'Label17
        '
        '
        'txtesitopagam
        '
        '
        'btnbackfree
        '
        '
        'btnSRfree
        '
        '
        'Label18
        '
        '
        'codautos2
        '
        '
        'basefree
        '
        Me.basefree.Name = "basefree"
        Me.basefree.Location = New System.Drawing.Point(0, 0)
        Me.basefree.Size = New System.Drawing.Size(1110, 681)
        '
        'txtimpo
        '
        '
        'btnnew
        '
        '
        'Button4
        '
        '
        'gbcode
        '
        Me.gbcode.Name = "gbcode"
        Me.gbcode.Location = New System.Drawing.Point(8, 26)
        Me.gbcode.Size = New System.Drawing.Size(700, 420)
        Me.gbcode.Text = ""
        Me.gbcode.Visible = False
        Me.basefree.Controls.Add(Me.gbcode)
        '
        'PictureBox1
        '
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Location = New System.Drawing.Point(8, 26)
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.gbcode.Controls.Add(Me.PictureBox1)
        '
        'btmconfQR
        '
        Me.gbcode.Controls.Add(Me.btmconfQR)
        '
        'btnBackQR
        '
        Me.btnBackQR.Name = "btnBackQR"
        Me.btnBackQR.Location = New System.Drawing.Point(214, 26)
        Me.btnBackQR.Size = New System.Drawing.Size(110, 32)
        Me.btnBackQR.Text = "ANNULLA"
        Me.gbcode.Controls.Add(Me.btnBackQR)
        '
        'btnCercaPag
        '
        '
        'Panel4
        '
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Location = New System.Drawing.Point(8, 192)
        Me.Panel4.Size = New System.Drawing.Size(1078, 330)
        Me.gbRicerca.Controls.Add(Me.Panel4)
        '
        'dgRisul
        '
        Me.dgRisul.Name = "dgRisul"
        Me.dgRisul.Location = New System.Drawing.Point(0, 0)
        Me.dgRisul.Size = New System.Drawing.Size(1078, 330)
        Me.dgRisul.AllowUserToAddRows = False
        Me.dgRisul.RowHeadersVisible = False
        Me.dgRisul.ReadOnly = True
        Me.Panel4.Controls.Add(Me.dgRisul)
        '
        'risUtile
        '
        Me.risUtile.Name = "risUtile"
        Me.risUtile.Location = New System.Drawing.Point(600, 567)
        Me.risUtile.Size = New System.Drawing.Size(130, 20)
        Me.risUtile.Text = ""
        Me.gbRicerca.Controls.Add(Me.risUtile)
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(600, 545)
        Me.Label22.Size = New System.Drawing.Size(130, 20)
        Me.Label22.Text = "UTILE"
        Me.gbRicerca.Controls.Add(Me.Label22)
        '
        'risFee
        '
        Me.risFee.Name = "risFee"
        Me.risFee.Location = New System.Drawing.Point(430, 567)
        Me.risFee.Size = New System.Drawing.Size(130, 20)
        Me.risFee.Text = ""
        Me.gbRicerca.Controls.Add(Me.risFee)
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.Location = New System.Drawing.Point(430, 545)
        Me.Label28.Size = New System.Drawing.Size(150, 20)
        Me.Label28.Text = "COMMISSIONI"
        Me.gbRicerca.Controls.Add(Me.Label28)
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Location = New System.Drawing.Point(260, 545)
        Me.Label34.Size = New System.Drawing.Size(130, 20)
        Me.Label34.Text = "IMPORTO"
        Me.gbRicerca.Controls.Add(Me.Label34)
        '
        'Label35
        '
        Me.Label35.Name = "Label35"
        Me.Label35.Location = New System.Drawing.Point(90, 545)
        Me.Label35.Size = New System.Drawing.Size(150, 20)
        Me.Label35.Text = "N. PAGAMENTI"
        Me.gbRicerca.Controls.Add(Me.Label35)
        '
        'risImpo
        '
        Me.risImpo.Name = "risImpo"
        Me.risImpo.Location = New System.Drawing.Point(260, 567)
        Me.risImpo.Size = New System.Drawing.Size(130, 20)
        Me.risImpo.Text = ""
        Me.gbRicerca.Controls.Add(Me.risImpo)
        '
        'risCount
        '
        Me.risCount.Name = "risCount"
        Me.risCount.Location = New System.Drawing.Point(90, 567)
        Me.risCount.Size = New System.Drawing.Size(130, 20)
        Me.risCount.Text = ""
        Me.gbRicerca.Controls.Add(Me.risCount)
        '
        'Button12
        '
        Me.gbRicerca.Controls.Add(Me.Button12)
        '
        'Panel6
        '
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Location = New System.Drawing.Point(8, 24)
        Me.Panel6.Size = New System.Drawing.Size(940, 160)
        Me.gbRicerca.Controls.Add(Me.Panel6)
        '
        'imgCaus
        '
        '
        'cbCausale
        '
        Me.cbCausale.Name = "cbCausale"
        Me.cbCausale.Location = New System.Drawing.Point(170, 12)
        Me.cbCausale.Size = New System.Drawing.Size(200, 24)
        Me.cbCausale.Text = "CAUSALE"
        Me.Panel6.Controls.Add(Me.cbCausale)
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.gbRicerca.Controls.Add(Me.Button5)
        '
        'imgIdpag
        '
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(10, 10)
        Me.Label20.Size = New System.Drawing.Size(130, 20)
        Me.Label20.Text = "COD. AUTOSC."
        Me.Panel6.Controls.Add(Me.Label20)
        '
        'cbIdPagam
        '
        Me.cbIdPagam.Name = "cbIdPagam"
        Me.cbIdPagam.Location = New System.Drawing.Point(170, 46)
        Me.cbIdPagam.Size = New System.Drawing.Size(200, 24)
        Me.cbIdPagam.Text = "ID PAGAMENTO"
        Me.Panel6.Controls.Add(Me.cbIdPagam)
        '
        'codautos3
        '
        Me.codautos3.Name = "codautos3"
        Me.codautos3.Location = New System.Drawing.Point(10, 32)
        Me.codautos3.Size = New System.Drawing.Size(120, 27)
        Me.Panel6.Controls.Add(Me.codautos3)
        '
        'imgDataRic
        '
        '
        'cbDataPag
        '
        Me.cbDataPag.Name = "cbDataPag"
        Me.cbDataPag.Location = New System.Drawing.Point(170, 120)
        Me.cbDataPag.Size = New System.Drawing.Size(200, 24)
        Me.cbDataPag.Text = "DATA PAGAMENTO"
        Me.Panel6.Controls.Add(Me.cbDataPag)
        '
        'Label33
        '
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(400, 24)
        Me.Label24.Size = New System.Drawing.Size(200, 20)
        Me.Label24.Text = "VALORE DA CERCARE"
        Me.Panel6.Controls.Add(Me.Label24)
        '
        'Label29
        '
        Me.Label29.Name = "Label29"
        Me.Label29.Location = New System.Drawing.Point(400, 100)
        Me.Label29.Size = New System.Drawing.Size(130, 20)
        Me.Label29.Text = "DAL"
        Me.Panel6.Controls.Add(Me.Label29)
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Location = New System.Drawing.Point(540, 100)
        Me.Label32.Size = New System.Drawing.Size(130, 20)
        Me.Label32.Text = "AL"
        Me.Panel6.Controls.Add(Me.Label32)
        '
        'iuvAl
        '
        Me.iuvAl.Name = "iuvAl"
        Me.iuvAl.Location = New System.Drawing.Point(540, 122)
        Me.iuvAl.Size = New System.Drawing.Size(120, 28)
        Me.iuvAl.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.iuvAl)
        '
        'txtCampoRic
        '
        Me.txtCampoRic.Name = "txtCampoRic"
        Me.txtCampoRic.Location = New System.Drawing.Point(400, 46)
        Me.txtCampoRic.Size = New System.Drawing.Size(260, 26)
        Me.Panel6.Controls.Add(Me.txtCampoRic)
        '
        'iuvDal
        '
        Me.iuvDal.Name = "iuvDal"
        Me.iuvDal.Location = New System.Drawing.Point(400, 122)
        Me.iuvDal.Size = New System.Drawing.Size(120, 28)
        Me.iuvDal.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.iuvDal)
        '
        'imgNiuv
        '
        '
        'cbNiuv
        '
        Me.cbNiuv.Name = "cbNiuv"
        Me.cbNiuv.Location = New System.Drawing.Point(170, 80)
        Me.cbNiuv.Size = New System.Drawing.Size(200, 24)
        Me.cbNiuv.Text = "CODICE IUV"
        Me.Panel6.Controls.Add(Me.cbNiuv)
        '
        'gbRicerca
        '
        Me.gbRicerca.Name = "gbRicerca"
        Me.gbRicerca.Location = New System.Drawing.Point(8, 8)
        Me.gbRicerca.Size = New System.Drawing.Size(1094, 640)
        Me.gbRicerca.Visible = False
        Me.gbRicerca.Text = ""
        Me.gbRicerca.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRicerca.ForeColor = System.Drawing.Color.White
        '
        'Button6
        '
        '
        'btnTerzi
        '
        '
        'gbTerzi
        '
        Me.gbTerzi.Name = "gbTerzi"
        Me.gbTerzi.Location = New System.Drawing.Point(8, 0)
        Me.gbTerzi.Size = New System.Drawing.Size(1094, 678)
        Me.gbTerzi.Visible = False
        Me.gbTerzi.Text = ""
        '
        'Label37
        '
        Me.gbTerzi.Controls.Add(Me.Label37)
        '
        'Label36
        '
        Me.gbTerzi.Controls.Add(Me.Label36)
        '
        'Label23
        '
        Me.gbTerzi.Controls.Add(Me.Label23)
        '
        'Label19
        '
        Me.gbTerzi.Controls.Add(Me.Label19)
        '
        'Label41
        '
        Me.gbTerzi.Controls.Add(Me.Label41)
        '
        'Label40
        '
        Me.gbTerzi.Controls.Add(Me.Label40)
        '
        'Label39
        '
        Me.gbTerzi.Controls.Add(Me.Label39)
        '
        'Label38
        '
        Me.gbTerzi.Controls.Add(Me.Label38)
        '
        'SESSO
        '
        Me.gbTerzi.Controls.Add(Me.SESSO)
        '
        'datn
        '
        Me.gbTerzi.Controls.Add(Me.datn)
        '
        'Codf
        '
        Me.gbTerzi.Controls.Add(Me.Codf)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Locn
        '
        Me.gbTerzi.Controls.Add(Me.Locn)
        '
        'Nom
        '
        Me.gbTerzi.Controls.Add(Me.Nom)
        '
        'cog
        '
        Me.gbTerzi.Controls.Add(Me.cog)
        '
        'STAEST
        '
        Me.gbTerzi.Controls.Add(Me.STAEST)
        '
        'PROVN
        '
        Me.gbTerzi.Controls.Add(Me.PROVN)
        '
        'cbCategoria
        '
        Me.cbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoria.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.Location = New System.Drawing.Point(290, 252)
        Me.gbTerzi.Controls.Add(Me.cbCategoria)
        '
        'Label44
        '
        '
        'Label45
        '
        Me.gbTerzi.Controls.Add(Me.Label45)
        '
        'Label46
        '
        Me.gbTerzi.Controls.Add(Me.Label46)
        '
        'Label47
        '
        Me.gbTerzi.Controls.Add(Me.Label47)
        '
        'Button10
        '
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        Me.Label53.Location = New System.Drawing.Point(26, 231)
        Me.Label53.Text = "TARIFFARIO"
        Me.gbTerzi.Controls.Add(Me.Label53)
        '
        'cbTariffari
        '
        Me.cbTariffari.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTariffari.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTariffari.Name = "cbTariffari"
        Me.cbTariffari.Location = New System.Drawing.Point(26, 252)
        Me.cbTariffari.Size = New System.Drawing.Size(248, 27)
        Me.gbTerzi.Controls.Add(Me.cbTariffari)
        '
        'cbTotale
        '
        Me.cbTotale.Name = "cbTotale"
        Me.cbTotale.Location = New System.Drawing.Point(714, 796)
        Me.cbTotale.Size = New System.Drawing.Size(150, 22)
        Me.cbTotale.Visible = False
        Me.base.Controls.Add(Me.cbTotale)
        '
        'cbCodTrib
        '
        Me.cbCodTrib.Name = "cbCodTrib"
        Me.cbCodTrib.Location = New System.Drawing.Point(870, 796)
        Me.cbCodTrib.Size = New System.Drawing.Size(150, 22)
        Me.cbCodTrib.Visible = False
        Me.base.Controls.Add(Me.cbCodTrib)
        '
        'cbCodTribSING
        '
        Me.cbCodTribSING.Name = "cbCodTribSING"
        Me.cbCodTribSING.Location = New System.Drawing.Point(8, 1222)
        Me.cbCodTribSING.Size = New System.Drawing.Size(250, 22)
        Me.cbCodTribSING.Visible = False
        Me.base.Controls.Add(Me.cbCodTribSING)
        '
        'siglaTributo
        '
        Me.siglaTributo.Name = "siglaTributo"
        Me.siglaTributo.Location = New System.Drawing.Point(264, 1222)
        Me.siglaTributo.Size = New System.Drawing.Size(150, 22)
        Me.siglaTributo.Visible = False
        Me.base.Controls.Add(Me.siglaTributo)
        '
        'txtAutoscuola
        '
        Me.txtAutoscuola.Name = "txtAutoscuola"
        Me.txtAutoscuola.Location = New System.Drawing.Point(420, 1222)
        Me.txtAutoscuola.Size = New System.Drawing.Size(150, 22)
        Me.txtAutoscuola.Visible = False
        Me.base.Controls.Add(Me.txtAutoscuola)
        '
        'btnAvviso
        '
        Me.btnAvviso.Name = "btnAvviso"
        Me.btnAvviso.Location = New System.Drawing.Point(762, 414)
        Me.btnAvviso.Size = New System.Drawing.Size(215, 40)
        Me.btnAvviso.Text = "AVVISO"
        Me.btnAvviso.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAvviso.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvviso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAvviso.Visible = False
        Me.gbTerzi.Controls.Add(Me.btnAvviso)
        '
        'printterzi
        '
        '
        'Label54
        '
        '
        'ricDal
        '
        '
        'ricAl
        '
        '
        'Label55
        '
        '
        'Label56
        '
        '
        'cbCatal0
        '
        Me.gbTerzi.Controls.Add(Me.cbCatal0)
        '
        'cbTribTerzi
        '
        Me.gbTerzi.Controls.Add(Me.cbTribTerzi)
        '
        'btnConCarr
        '
        Me.gbTerzi.Controls.Add(Me.btnConCarr)
        '
        'dgTariffe
        '
        '
        'Label43
        '
        '
        'txtbarcode
        '
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Location = New System.Drawing.Point(714, 26)
        Me.txtbarcode.Size = New System.Drawing.Size(150, 22)
        Me.basefree.Controls.Add(Me.txtbarcode)
        '
        'Button7
        '
        Me.Button7.Name = "Button7"
        Me.Button7.Location = New System.Drawing.Point(26, 593)
        Me.Button7.Size = New System.Drawing.Size(89, 77)
        Me.Button7.Text = "CHIUDI"
        Me.Button7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTerzi.Controls.Add(Me.Button7)
        '
        'btnCF
        '
        Me.btnCF.Name = "btnCF"
        Me.btnCF.Location = New System.Drawing.Point(818, 223)
        Me.btnCF.Size = New System.Drawing.Size(213, 30)
        Me.btnCF.Text = "CALCOLA C.F."
        Me.btnCF.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTerzi.Controls.Add(Me.btnCF)
        '
        'CODCODF
        '
        '
        'Label42
        '
        '
        'Label48
        '
        '
        'codautos4
        '
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Location = New System.Drawing.Point(26, 410)
        Me.Panel3.Size = New System.Drawing.Size(716, 175)
        Me.gbTerzi.Controls.Add(Me.Panel3)
        '
        'dgCT
        '
        Me.dgCT.Name = "dgCT"
        Me.dgCT.Location = New System.Drawing.Point(0, 0)
        Me.dgCT.Size = New System.Drawing.Size(716, 175)
        Me.dgCT.AllowUserToAddRows = False
        Me.dgCT.RowHeadersVisible = False
        Me.dgCT.ReadOnly = True
        Me.Panel3.Controls.Add(Me.dgCT)
        '
        'Label49
        '
        '
        'btnCercaTerzi
        '
        Me.gbTerzi.Controls.Add(Me.btnCercaTerzi)
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(505, 172)
        Me.Label50.Text = "LOC. ESTERA NASCITA"
        Me.gbTerzi.Controls.Add(Me.Label50)
        '
        'Loce
        '
        Me.Loce.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loce.Name = "Loce"
        Me.Loce.Location = New System.Drawing.Point(510, 193)
        Me.Loce.Size = New System.Drawing.Size(236, 26)
        Me.gbTerzi.Controls.Add(Me.Loce)
        '
        'Button3
        '
        Me.gbTerzi.Controls.Add(Me.Button3)
        '
        'gbCercaTerzi
        '
        '
        'Button9
        '
        '
        'btnCerca
        '
        '
        'codfiscerca
        '
        '
        'Label51
        '
        '
        'Panel5
        '
        '
        'dgTer
        '
        '
        'Label52
        '
        '
        'codautos5
        '
        '
        'base
        '
        Me.base.Name = "base"
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Size = New System.Drawing.Size(1110, 681)
        '
        'BtmBackDettaglio
        '
        Me.BtmBackDettaglio.Name = "BtmBackDettaglio"
        Me.BtmBackDettaglio.Location = New System.Drawing.Point(8, 26)
        Me.BtmBackDettaglio.Size = New System.Drawing.Size(110, 32)
        Me.BtmBackDettaglio.Text = "CHIUDI"
        Me.gbSing.Controls.Add(Me.BtmBackDettaglio)
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Location = New System.Drawing.Point(10, 12)
        Me.Label7.Size = New System.Drawing.Size(130, 20)
        Me.Label7.Text = "AUTOSCUOLA"
        Me.base.Controls.Add(Me.Label7)
        '
        'codautos
        '
        Me.codautos.Name = "codautos"
        Me.codautos.Location = New System.Drawing.Point(140, 10)
        Me.codautos.Size = New System.Drawing.Size(150, 22)
        Me.base.Controls.Add(Me.codautos)
        '
        'attesa
        '
        '
        'testo
        '
        '
        'dgRich
        '
        '
        'gbCarrello
        '
        '
        'rbIUVfree
        '
        Me.rbIUVfree.Name = "rbIUVfree"
        Me.rbIUVfree.Location = New System.Drawing.Point(540, 40)
        Me.rbIUVfree.Size = New System.Drawing.Size(130, 22)
        Me.rbIUVfree.Text = "IUV LIBERO"
        Me.base.Controls.Add(Me.rbIUVfree)
        '
        'rbIUVabb
        '
        Me.rbIUVabb.Name = "rbIUVabb"
        Me.rbIUVabb.Location = New System.Drawing.Point(680, 40)
        Me.rbIUVabb.Size = New System.Drawing.Size(130, 22)
        Me.rbIUVabb.Text = "IUV ABBINATO"
        Me.base.Controls.Add(Me.rbIUVabb)
        '
        'btnGenIUV
        '
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Location = New System.Drawing.Point(10, 134)
        Me.btnGenIUV.Size = New System.Drawing.Size(110, 32)
        Me.btnGenIUV.Text = "GENERA IUV"
        Me.base.Controls.Add(Me.btnGenIUV)
        '
        'btnPaga
        '
        Me.btnPaga.Name = "btnPaga"
        Me.btnPaga.Location = New System.Drawing.Point(130, 134)
        Me.btnPaga.Size = New System.Drawing.Size(110, 32)
        Me.btnPaga.Text = "PAGA CON SATISPAY"
        Me.base.Controls.Add(Me.btnPaga)
        '
        'gbSing
        '
        Me.gbSing.Name = "gbSing"
        Me.gbSing.Location = New System.Drawing.Point(10, 310)
        Me.gbSing.Size = New System.Drawing.Size(1090, 360)
        Me.gbSing.Text = ""
        Me.gbSing.Visible = False
        Me.base.Controls.Add(Me.gbSing)
        '
        'btnAggRich
        '
        Me.btnAggRich.Name = "btnAggRich"
        Me.btnAggRich.Location = New System.Drawing.Point(250, 134)
        Me.btnAggRich.Size = New System.Drawing.Size(110, 32)
        Me.btnAggRich.Text = "AGGIORNA"
        Me.base.Controls.Add(Me.btnAggRich)
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(8, 64)
        Me.Panel1.Size = New System.Drawing.Size(660, 300)
        Me.gbSing.Controls.Add(Me.Panel1)
        '
        'dgDettIUV
        '
        Me.dgDettIUV.Name = "dgDettIUV"
        Me.dgDettIUV.Location = New System.Drawing.Point(8, 26)
        Me.dgDettIUV.Size = New System.Drawing.Size(640, 220)
        Me.dgDettIUV.AllowUserToAddRows = False
        Me.dgDettIUV.RowHeadersVisible = False
        Me.dgDettIUV.ReadOnly = True
        Me.Panel1.Controls.Add(Me.dgDettIUV)
        '
        'btnStaAvv
        '
        Me.base.Controls.Add(Me.btnStaAvv)
        '
        'limpo
        '
        Me.limpo.Name = "limpo"
        Me.limpo.Location = New System.Drawing.Point(8, 370)
        Me.limpo.Size = New System.Drawing.Size(150, 22)
        Me.gbSing.Controls.Add(Me.limpo)
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(164, 370)
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.Text = "IMPORTO"
        Me.gbSing.Controls.Add(Me.Label1)
        '
        'lestrpagam
        '
        Me.lestrpagam.Name = "lestrpagam"
        Me.lestrpagam.Location = New System.Drawing.Point(300, 370)
        Me.lestrpagam.Size = New System.Drawing.Size(150, 22)
        Me.gbSing.Controls.Add(Me.lestrpagam)
        '
        'Label30
        '
        Me.Label30.Name = "Label30"
        Me.Label30.Location = New System.Drawing.Point(456, 370)
        Me.Label30.Size = New System.Drawing.Size(130, 20)
        Me.Label30.Text = "ESTREMI PAGAMENTO"
        Me.gbSing.Controls.Add(Me.Label30)
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.Location = New System.Drawing.Point(8, 398)
        Me.Label31.Size = New System.Drawing.Size(130, 20)
        Me.Label31.Text = ""
        Me.gbSing.Controls.Add(Me.Label31)
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.Location = New System.Drawing.Point(144, 398)
        Me.Label26.Size = New System.Drawing.Size(130, 20)
        Me.Label26.Text = ""
        Me.gbSing.Controls.Add(Me.Label26)
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(280, 398)
        Me.Label21.Size = New System.Drawing.Size(130, 20)
        Me.Label21.Text = "ID RICHIESTA"
        Me.gbSing.Controls.Add(Me.Label21)
        '
        'lIdRich
        '
        Me.lIdRich.Name = "lIdRich"
        Me.lIdRich.Location = New System.Drawing.Point(416, 398)
        Me.lIdRich.Size = New System.Drawing.Size(150, 22)
        Me.gbSing.Controls.Add(Me.lIdRich)
        '
        'lStatoRich
        '
        Me.lStatoRich.Name = "lStatoRich"
        Me.lStatoRich.Location = New System.Drawing.Point(8, 426)
        Me.lStatoRich.Size = New System.Drawing.Size(150, 22)
        Me.gbSing.Controls.Add(Me.lStatoRich)
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(164, 426)
        Me.Label25.Size = New System.Drawing.Size(130, 20)
        Me.Label25.Text = "STATO RICHIESTA"
        Me.gbSing.Controls.Add(Me.Label25)
        '
        'txtTrib
        '
        Me.txtTrib.Name = "txtTrib"
        Me.txtTrib.Location = New System.Drawing.Point(300, 426)
        Me.txtTrib.Size = New System.Drawing.Size(150, 22)
        Me.gbSing.Controls.Add(Me.txtTrib)
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.Location = New System.Drawing.Point(456, 426)
        Me.Label27.Size = New System.Drawing.Size(130, 20)
        Me.Label27.Text = "TRIBUTO"
        Me.gbSing.Controls.Add(Me.Label27)
        '
        'iuvAbb
        '
        Me.base.Controls.Add(Me.iuvAbb)
        '
        'uncAbb
        '
        Me.base.Controls.Add(Me.uncAbb)
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Location = New System.Drawing.Point(10, 42)
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.Text = "TRIBUTI"
        Me.base.Controls.Add(Me.Label2)
        '
        'cbTrib
        '
        Me.cbTrib.Name = "cbTrib"
        Me.cbTrib.Location = New System.Drawing.Point(140, 40)
        Me.cbTrib.Size = New System.Drawing.Size(380, 22)
        Me.base.Controls.Add(Me.cbTrib)
        '
        'listPagati
        '
        Me.listPagati.Name = "listPagati"
        Me.listPagati.Location = New System.Drawing.Point(540, 178)
        Me.listPagati.Size = New System.Drawing.Size(200, 120)
        Me.base.Controls.Add(Me.listPagati)
        '
        'btnAbb
        '
        Me.btnAbb.Name = "btnAbb"
        Me.btnAbb.Location = New System.Drawing.Point(490, 134)
        Me.btnAbb.Size = New System.Drawing.Size(110, 32)
        Me.btnAbb.Text = "ABBINA"
        Me.base.Controls.Add(Me.btnAbb)
        '
        'Panel2
        '
        '
        'lidcarrello
        '
        Me.lidcarrello.Name = "lidcarrello"
        Me.lidcarrello.Location = New System.Drawing.Point(760, 178)
        Me.lidcarrello.Size = New System.Drawing.Size(150, 22)
        Me.base.Controls.Add(Me.lidcarrello)
        '
        'dgDettIUV columns
        '
        Me.dgDiuvniuv.Name = "dgDiuvniuv"
        Me.dgDiuvniuv.HeaderText = "Codice IUV"
        Me.dgDiuvEC.Name = "dgDiuvEC"
        Me.dgDiuvEC.HeaderText = "Codice Ente"
        Me.dgDiuvDest.Name = "dgDiuvDest"
        Me.dgDiuvDest.HeaderText = "Ente Creditore"
        Me.dgDiuvStPA.Name = "dgDiuvStPA"
        Me.dgDiuvStPA.HeaderText = "Stato IUV Ministero"
        Me.dgDiuvimp.Name = "dgDiuvimp"
        Me.dgDiuvimp.HeaderText = "Importo"
        Me.dgDiuvfee.Name = "dgDiuvfee"
        Me.dgDiuvfee.HeaderText = "Costo Commiss."
        Me.dgDiuvimptot.Name = "dgDiuvimptot"
        Me.dgDiuvimptot.HeaderText = "Totale Pagato"
        Me.dgDiuvidIuv.Name = "dgDiuvidIuv"
        Me.dgDiuvidIuv.HeaderText = "id iuv"
        Me.dgDiuvData.Name = "dgDiuvData"
        Me.dgDiuvData.HeaderText = "Data Pagam."
        Me.dgDiuvOpID.Name = "dgDiuvOpID"
        Me.dgDiuvOpID.HeaderText = "Identificativo di Pagamento"
        Me.dgDiuvStampa.Name = "dgDiuvStampa"
        Me.dgDiuvStampa.HeaderText = "RICEVUTA"
        Me.dgDiuvEsito.Name = "dgDiuvEsito"
        Me.dgDiuvEsito.HeaderText = "Esito Pagamento"
        Me.dgDettIUV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgDiuvniuv, Me.dgDiuvEC, Me.dgDiuvDest, Me.dgDiuvStPA, Me.dgDiuvimp, Me.dgDiuvfee, Me.dgDiuvimptot, Me.dgDiuvidIuv, Me.dgDiuvData, Me.dgDiuvOpID, Me.dgDiuvStampa, Me.dgDiuvEsito})
        '
        'dgCT columns
        '
        Me.dgCTniuv.Name = "dgCTniuv"
        Me.dgCTniuv.HeaderText = "Codice IUV"
        Me.dgCTCE.Name = "dgCTCE"
        Me.dgCTCE.HeaderText = "Codice Ente"
        Me.dgCTstato.Name = "dgCTstato"
        Me.dgCTstato.HeaderText = "Stato IUV"
        Me.dgCTentecre.Name = "dgCTentecre"
        Me.dgCTentecre.HeaderText = "Ente Creditore"
        Me.dgCTImpIUV.Name = "dgCTImpIUV"
        Me.dgCTImpIUV.HeaderText = "Importo IUV"
        Me.dgCTfee.Name = "dgCTfee"
        Me.dgCTfee.HeaderText = "Costo Commiss."
        Me.dgCTimptot.Name = "dgCTimptot"
        Me.dgCTimptot.HeaderText = "Totale Pagato"
        Me.dgCTdatap.Name = "dgCTdatap"
        Me.dgCTdatap.HeaderText = "Data Pagamento"
        Me.dgCTidoperaz.Name = "dgCTidoperaz"
        Me.dgCTidoperaz.HeaderText = "Identificativo di Pagamento"
        Me.dgCTSR.Name = "dgCTSR"
        Me.dgCTSR.HeaderText = "RICEVUTA"
        Me.dgCTesitopag.Name = "dgCTesitopag"
        Me.dgCTesitopag.HeaderText = "Esito Pagamento"
        Me.dgCTcausale.Name = "dgCTcausale"
        Me.dgCTcausale.HeaderText = "Causale"
        Me.dgCT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgCTniuv, Me.dgCTCE, Me.dgCTstato, Me.dgCTentecre, Me.dgCTImpIUV, Me.dgCTfee, Me.dgCTimptot, Me.dgCTdatap, Me.dgCTidoperaz, Me.dgCTSR, Me.dgCTesitopag, Me.dgCTcausale})
        '
        'dgRisul columns
        '
        Me.dgrisEnteEst.Name = "dgrisEnteEst"
        Me.dgrisEnteEst.HeaderText = "Ente Creditore"
        Me.dgrisNiuv.Name = "dgrisNiuv"
        Me.dgrisNiuv.HeaderText = "Codice IUV"
        Me.dgrisCausale.Name = "dgrisCausale"
        Me.dgrisCausale.HeaderText = "Causale"
        Me.dgrisImpo.Name = "dgrisImpo"
        Me.dgrisImpo.HeaderText = "Importo"
        Me.dgrisFee.Name = "dgrisFee"
        Me.dgrisFee.HeaderText = "Costo Commiss."
        Me.dgrisIdpagam.Name = "dgrisIdpagam"
        Me.dgrisIdpagam.HeaderText = "Identificativo di Pagamento"
        Me.dgrisEC.Name = "dgrisEC"
        Me.dgrisEC.HeaderText = "Codice Ente"
        Me.dgrisImpTot.Name = "dgrisImpTot"
        Me.dgrisImpTot.HeaderText = "Totale Pagato"
        Me.dgrisdatap.Name = "dgrisdatap"
        Me.dgrisdatap.HeaderText = "Data Pagamento"
        Me.dgrisSR.Name = "dgrisSR"
        Me.dgrisSR.HeaderText = "RICEVUTA"
        Me.dgRisul.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgrisEnteEst, Me.dgrisNiuv, Me.dgrisCausale, Me.dgrisImpo, Me.dgrisFee, Me.dgrisIdpagam, Me.dgrisEC, Me.dgrisImpTot, Me.dgrisdatap, Me.dgrisSR})
    End Sub

End Class
