Partial Class preGuida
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(preGuida))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupCandidato = New System.Windows.Forms.GroupBox()
        Me.tprot = New System.Windows.Forms.MaskedTextBox()
        Me.codric = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CercaCand = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnConf = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtmTransfer = New System.Windows.Forms.Button()
        Me.btnstop = New System.Windows.Forms.Button()
        Me.backBoll = New System.Windows.Forms.Button()
        Me.btnIndietro = New System.Windows.Forms.Button()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.btnesitoavanti = New System.Windows.Forms.Button()
        Me.btnesitoindietro = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.btnRecEsPat = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.BtnSiracusa = New System.Windows.Forms.Button()
        Me.btnInsEsiti = New System.Windows.Forms.Button()
        Me.btntributiItalia = New System.Windows.Forms.Button()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.btndeltutto = New System.Windows.Forms.Button()
        Me.BtnInsPort = New System.Windows.Forms.Button()
        Me.btnsalva = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnAnteprima = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.impostapagina = New System.Windows.Forms.PageSetupDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.GroupInserimento = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.elecandidatiportale = New System.Windows.Forms.DataGridView()
        Me.turno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.autosc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.protocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.verbali = New System.Windows.Forms.DataGridView()
        Me.pNomeSeduta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.puser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ppassword = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ppino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.porario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.picMinuto = New System.Windows.Forms.PictureBox()
        Me.cbMinuto = New System.Windows.Forms.CheckBox()
        Me.btnBackPortale = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.picCheckCaptcha = New System.Windows.Forms.PictureBox()
        Me.picunCheckCaptcha = New System.Windows.Forms.PictureBox()
        Me.btnImpostaTurnoeLocAll = New System.Windows.Forms.Button()
        Me.turnoAssegnato = New MyTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.codiceLocalita = New MyTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dgEleInserimento = New System.Windows.Forms.DataGridView()
        Me.eleInsNumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleinscodicesessione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleinscodcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.password = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsAutos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsCodStatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsPatente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsLocalita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleinsMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsTurno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsModPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsEP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleinsidpagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleInsEsito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nelelocalita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckVerbale = New System.Windows.Forms.CheckBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.pictNavig = New System.Windows.Forms.PictureBox()
        Me.labTimer = New System.Windows.Forms.Label()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.groupBollettino = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.modapagamento = New System.Windows.Forms.ComboBox()
        Me.lcognome2 = New System.Windows.Forms.Label()
        Me.panPagopa = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.pagopaes = New MyTextBox()
        Me.idRichPAES = New MyTextBox()
        Me.PANNOPAGAM = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.groupEsito = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.scadRil = New MiaData()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.npatRil = New System.Windows.Forms.MaskedTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.emissRil = New MiaData()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.selEsito = New System.Windows.Forms.ComboBox()
        Me.lCognoEsito = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupElenco = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.eleCandidati = New System.Windows.Forms.DataGridView()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidpagamesami = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidrilasci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidstatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codinesacand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleesito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenpatente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleemisspat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescadpat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomutente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.passutente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleestpag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidrichiesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elelocalita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenumeroturno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidpagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnconsole = New System.Windows.Forms.Panel()
        Me.BtnEsci = New System.Windows.Forms.Button()
        Me.codidseduta = New System.Windows.Forms.Label()
        Me.GroupDati = New System.Windows.Forms.GroupBox()
        Me.txtEsamin = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dEsame = New MiaData()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lDay = New System.Windows.Forms.Label()
        Me.sedeesame = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Fascia = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.eleeliminati = New System.Windows.Forms.ComboBox()
        Me.base = New System.Windows.Forms.Panel()
        Me.codicesedutaportale = New System.Windows.Forms.Label()
        Me.timeresami = New System.Windows.Forms.Timer(Me.components)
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
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepratica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleorario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elelink = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleimporto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletributo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecommissione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaskedEditColumn1 = New GarbeTo.MaskedEditColumn()
        Me.MaskedEditColumn2 = New GarbeTo.MaskedEditColumn()
        Me.GroupCandidato.SuspendLayout()
        Me.GroupInserimento.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.elecandidatiportale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verbali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picCheckCaptcha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picunCheckCaptcha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEleInserimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        CType(Me.pictNavig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBollettino.SuspendLayout()
        Me.panPagopa.SuspendLayout()
        Me.PANNOPAGAM.SuspendLayout()
        Me.groupEsito.SuspendLayout()
        Me.GroupElenco.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.eleCandidati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.btnconsole.SuspendLayout()
        Me.GroupDati.SuspendLayout()
        Me.base.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupCandidato
        '
        Me.GroupCandidato.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupCandidato.Controls.Add(Me.tprot)
        Me.GroupCandidato.Controls.Add(Me.codric)
        Me.GroupCandidato.Controls.Add(Me.Label4)
        Me.GroupCandidato.Controls.Add(Me.CercaCand)
        Me.GroupCandidato.Controls.Add(Me.btnBack)
        Me.GroupCandidato.Controls.Add(Me.btnConf)
        Me.GroupCandidato.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCandidato.ForeColor = System.Drawing.Color.Yellow
        Me.GroupCandidato.Location = New System.Drawing.Point(343, 151)
        Me.GroupCandidato.Name = "GroupCandidato"
        Me.GroupCandidato.Size = New System.Drawing.Size(469, 281)
        Me.GroupCandidato.TabIndex = 4
        Me.GroupCandidato.TabStop = False
        Me.GroupCandidato.Text = " Nuovo Candidato"
        Me.GroupCandidato.Visible = False
        '
        'tprot
        '
        Me.tprot.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tprot.Location = New System.Drawing.Point(144, 115)
        Me.tprot.Mask = ">00LLA00000"
        Me.tprot.Name = "tprot"
        Me.tprot.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tprot.Size = New System.Drawing.Size(180, 32)
        Me.tprot.TabIndex = 46
        Me.tprot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'codric
        '
        Me.codric.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codric.ForeColor = System.Drawing.Color.White
        Me.codric.Location = New System.Drawing.Point(325, 219)
        Me.codric.Name = "codric"
        Me.codric.Size = New System.Drawing.Size(54, 24)
        Me.codric.TabIndex = 44
        Me.codric.Text = "0"
        Me.codric.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.codric.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(85, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(299, 23)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Protocollo Candidato da Prenotare"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CercaCand
        '
        Me.CercaCand.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.CercaCand.BackgroundImage = CType(resources.GetObject("CercaCand.BackgroundImage"), System.Drawing.Image)
        Me.CercaCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CercaCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CercaCand.FlatAppearance.BorderSize = 3
        Me.CercaCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CercaCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CercaCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CercaCand.Location = New System.Drawing.Point(201, 210)
        Me.CercaCand.Margin = New System.Windows.Forms.Padding(0)
        Me.CercaCand.Name = "CercaCand"
        Me.CercaCand.Size = New System.Drawing.Size(68, 68)
        Me.CercaCand.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CercaCand, "Ricerca iscritto in archivio")
        Me.CercaCand.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.AutoSize = True
        Me.btnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBack.BackgroundImage = Global.GarbeTo.My.Resources.Resources.annulla
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.CausesValidation = False
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBack.FlatAppearance.BorderSize = 3
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(6, 215)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(60, 60)
        Me.btnBack.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnBack, "Annulla e ritorna")
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnConf
        '
        Me.btnConf.AutoSize = True
        Me.btnConf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnConf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btnConf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnConf.FlatAppearance.BorderSize = 3
        Me.btnConf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConf.Location = New System.Drawing.Point(404, 215)
        Me.btnConf.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConf.Name = "btnConf"
        Me.btnConf.Size = New System.Drawing.Size(60, 60)
        Me.btnConf.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnConf, "Conferma il protocollo del candidato da prenotare")
        Me.btnConf.UseVisualStyleBackColor = False
        '
        'BtmTransfer
        '
        Me.BtmTransfer.AutoSize = True
        Me.BtmTransfer.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmTransfer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtmTransfer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmTransfer.FlatAppearance.BorderSize = 0
        Me.BtmTransfer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.BtmTransfer.Image = CType(resources.GetObject("BtmTransfer.Image"), System.Drawing.Image)
        Me.BtmTransfer.Location = New System.Drawing.Point(1050, 540)
        Me.BtmTransfer.Margin = New System.Windows.Forms.Padding(0)
        Me.BtmTransfer.Name = "BtmTransfer"
        Me.BtmTransfer.Size = New System.Drawing.Size(73, 73)
        Me.BtmTransfer.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.BtmTransfer, "Effettua l'inserimento dei candidati nel Portale dell'Automobilista")
        Me.BtmTransfer.UseVisualStyleBackColor = False
        '
        'btnstop
        '
        Me.btnstop.AutoSize = True
        Me.btnstop.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnstop.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnstop.FlatAppearance.BorderSize = 3
        Me.btnstop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnstop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnstop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnstop.Image = CType(resources.GetObject("btnstop.Image"), System.Drawing.Image)
        Me.btnstop.Location = New System.Drawing.Point(370, 98)
        Me.btnstop.Name = "btnstop"
        Me.btnstop.Size = New System.Drawing.Size(87, 82)
        Me.btnstop.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.btnstop, "Interrompe la connessione")
        Me.btnstop.UseVisualStyleBackColor = False
        '
        'backBoll
        '
        Me.backBoll.AutoSize = True
        Me.backBoll.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.backBoll.BackgroundImage = Global.GarbeTo.My.Resources.Resources.BackP
        Me.backBoll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.backBoll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.backBoll.FlatAppearance.BorderSize = 3
        Me.backBoll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.backBoll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.backBoll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backBoll.Location = New System.Drawing.Point(350, 255)
        Me.backBoll.Margin = New System.Windows.Forms.Padding(0)
        Me.backBoll.Name = "backBoll"
        Me.backBoll.Size = New System.Drawing.Size(65, 65)
        Me.backBoll.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.backBoll, "Annulla e torna indietro")
        Me.backBoll.UseVisualStyleBackColor = False
        '
        'btnIndietro
        '
        Me.btnIndietro.AutoSize = True
        Me.btnIndietro.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnIndietro.BackgroundImage = Global.GarbeTo.My.Resources.Resources.indietro
        Me.btnIndietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnIndietro.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnIndietro.FlatAppearance.BorderSize = 3
        Me.btnIndietro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnIndietro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnIndietro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndietro.Location = New System.Drawing.Point(6, 282)
        Me.btnIndietro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.Size = New System.Drawing.Size(132, 38)
        Me.btnIndietro.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.btnIndietro, "Passa al candidato precedente")
        Me.btnIndietro.UseVisualStyleBackColor = False
        '
        'btnAvanti
        '
        Me.btnAvanti.AutoSize = True
        Me.btnAvanti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAvanti.BackgroundImage = Global.GarbeTo.My.Resources.Resources.avanti
        Me.btnAvanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAvanti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAvanti.FlatAppearance.BorderSize = 3
        Me.btnAvanti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAvanti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAvanti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvanti.Image = CType(resources.GetObject("btnAvanti.Image"), System.Drawing.Image)
        Me.btnAvanti.Location = New System.Drawing.Point(643, 282)
        Me.btnAvanti.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(132, 38)
        Me.btnAvanti.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.btnAvanti, "Passa al candidato successivo")
        Me.btnAvanti.UseVisualStyleBackColor = False
        '
        'btnesitoavanti
        '
        Me.btnesitoavanti.AutoSize = True
        Me.btnesitoavanti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnesitoavanti.BackgroundImage = Global.GarbeTo.My.Resources.Resources.avanti
        Me.btnesitoavanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnesitoavanti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnesitoavanti.FlatAppearance.BorderSize = 3
        Me.btnesitoavanti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnesitoavanti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnesitoavanti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnesitoavanti.Location = New System.Drawing.Point(498, 238)
        Me.btnesitoavanti.Margin = New System.Windows.Forms.Padding(0)
        Me.btnesitoavanti.Name = "btnesitoavanti"
        Me.btnesitoavanti.Size = New System.Drawing.Size(132, 38)
        Me.btnesitoavanti.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btnesitoavanti, "Passa al candidato successivo")
        Me.btnesitoavanti.UseVisualStyleBackColor = False
        '
        'btnesitoindietro
        '
        Me.btnesitoindietro.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnesitoindietro.BackgroundImage = Global.GarbeTo.My.Resources.Resources.indietro
        Me.btnesitoindietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnesitoindietro.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnesitoindietro.FlatAppearance.BorderSize = 3
        Me.btnesitoindietro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnesitoindietro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnesitoindietro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnesitoindietro.Location = New System.Drawing.Point(8, 239)
        Me.btnesitoindietro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnesitoindietro.Name = "btnesitoindietro"
        Me.btnesitoindietro.Size = New System.Drawing.Size(132, 38)
        Me.btnesitoindietro.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnesitoindietro, "Passa al candidato precedente")
        Me.btnesitoindietro.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button9.BackgroundImage = Global.GarbeTo.My.Resources.Resources.BackP
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.CausesValidation = False
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 3
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(285, 211)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(65, 65)
        Me.Button9.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button9, "Torna indietro")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'btnRecEsPat
        '
        Me.btnRecEsPat.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnRecEsPat.BackgroundImage = Global.GarbeTo.My.Resources.Resources.bacchetta
        Me.btnRecEsPat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRecEsPat.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRecEsPat.FlatAppearance.BorderSize = 3
        Me.btnRecEsPat.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRecEsPat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRecEsPat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecEsPat.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecEsPat.ForeColor = System.Drawing.Color.Black
        Me.btnRecEsPat.Location = New System.Drawing.Point(597, 20)
        Me.btnRecEsPat.Name = "btnRecEsPat"
        Me.btnRecEsPat.Size = New System.Drawing.Size(30, 36)
        Me.btnRecEsPat.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.btnRecEsPat, "Tenta il recupero dell'esito esami e dell'eventuale patente rilasciata")
        Me.btnRecEsPat.UseVisualStyleBackColor = False
        '
        'btmdel
        '
        Me.btmdel.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmdel.BackgroundImage = Global.GarbeTo.My.Resources.Resources.divieto
        Me.btmdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmdel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmdel.FlatAppearance.BorderSize = 3
        Me.btmdel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmdel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmdel.Location = New System.Drawing.Point(357, 285)
        Me.btmdel.Margin = New System.Windows.Forms.Padding(0)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(80, 80)
        Me.btmdel.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmdel, "Elimina il candidato selezionato dalla seduta")
        Me.btmdel.UseVisualStyleBackColor = False
        '
        'btmadd
        '
        Me.btmadd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmadd.BackgroundImage = Global.GarbeTo.My.Resources.Resources.add
        Me.btmadd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmadd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmadd.FlatAppearance.BorderSize = 3
        Me.btmadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmadd.Location = New System.Drawing.Point(266, 285)
        Me.btmadd.Margin = New System.Windows.Forms.Padding(0)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(80, 80)
        Me.btmadd.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btmadd, "Aggiunge un nuovo candidato all'elenco")
        Me.btmadd.UseVisualStyleBackColor = False
        '
        'BtnSiracusa
        '
        Me.BtnSiracusa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnSiracusa.BackgroundImage = Global.GarbeTo.My.Resources.Resources.exel
        Me.BtnSiracusa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnSiracusa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnSiracusa.FlatAppearance.BorderSize = 3
        Me.BtnSiracusa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnSiracusa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSiracusa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSiracusa.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSiracusa.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSiracusa.Location = New System.Drawing.Point(12, 285)
        Me.BtnSiracusa.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnSiracusa.Name = "BtnSiracusa"
        Me.BtnSiracusa.Size = New System.Drawing.Size(113, 80)
        Me.BtnSiracusa.TabIndex = 1
        Me.BtnSiracusa.Text = "FILE GUIDE"
        Me.BtnSiracusa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.BtnSiracusa, "Crea file prenotazione per l'ufficio")
        Me.BtnSiracusa.UseVisualStyleBackColor = False
        '
        'btnInsEsiti
        '
        Me.btnInsEsiti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnInsEsiti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnInsEsiti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInsEsiti.FlatAppearance.BorderSize = 3
        Me.btnInsEsiti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnInsEsiti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnInsEsiti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInsEsiti.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInsEsiti.Image = CType(resources.GetObject("btnInsEsiti.Image"), System.Drawing.Image)
        Me.btnInsEsiti.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnInsEsiti.Location = New System.Drawing.Point(937, 285)
        Me.btnInsEsiti.Margin = New System.Windows.Forms.Padding(0)
        Me.btnInsEsiti.Name = "btnInsEsiti"
        Me.btnInsEsiti.Size = New System.Drawing.Size(172, 80)
        Me.btnInsEsiti.TabIndex = 6
        Me.btnInsEsiti.Text = "ESITI E PATENTI"
        Me.btnInsEsiti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsEsiti.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnInsEsiti, "Inserimento esiti e dati patente conseguita")
        Me.btnInsEsiti.UseVisualStyleBackColor = False
        '
        'btntributiItalia
        '
        Me.btntributiItalia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btntributiItalia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btntributiItalia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btntributiItalia.FlatAppearance.BorderSize = 3
        Me.btntributiItalia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btntributiItalia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btntributiItalia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntributiItalia.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntributiItalia.Image = CType(resources.GetObject("btntributiItalia.Image"), System.Drawing.Image)
        Me.btntributiItalia.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btntributiItalia.Location = New System.Drawing.Point(979, 1)
        Me.btntributiItalia.Margin = New System.Windows.Forms.Padding(0)
        Me.btntributiItalia.Name = "btntributiItalia"
        Me.btntributiItalia.Size = New System.Drawing.Size(73, 73)
        Me.btntributiItalia.TabIndex = 6
        Me.btntributiItalia.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ToolTip1.SetToolTip(Me.btntributiItalia, "Inserimento dati pagamento esame di guida")
        Me.btntributiItalia.UseVisualStyleBackColor = False
        '
        'btnStampa
        '
        Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa.BackgroundImage = Global.GarbeTo.My.Resources.Resources.stampante
        Me.btnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStampa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStampa.FlatAppearance.BorderSize = 3
        Me.btnStampa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStampa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStampa.Location = New System.Drawing.Point(537, 3)
        Me.btnStampa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(73, 73)
        Me.btnStampa.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnStampa, "Stampa la richiesta con l'elenco dei candidati")
        Me.btnStampa.UseVisualStyleBackColor = False
        '
        'btndeltutto
        '
        Me.btndeltutto.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btndeltutto.BackgroundImage = Global.GarbeTo.My.Resources.Resources.divieto
        Me.btndeltutto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btndeltutto.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndeltutto.FlatAppearance.BorderSize = 3
        Me.btndeltutto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btndeltutto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btndeltutto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndeltutto.Location = New System.Drawing.Point(232, 1)
        Me.btndeltutto.Margin = New System.Windows.Forms.Padding(0)
        Me.btndeltutto.Name = "btndeltutto"
        Me.btndeltutto.Size = New System.Drawing.Size(73, 73)
        Me.btndeltutto.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btndeltutto, "Cancella tutta la seduta")
        Me.btndeltutto.UseVisualStyleBackColor = False
        '
        'BtnInsPort
        '
        Me.BtnInsPort.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnInsPort.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnInsPort.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnInsPort.FlatAppearance.BorderSize = 3
        Me.BtnInsPort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnInsPort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnInsPort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInsPort.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsPort.Image = CType(resources.GetObject("BtnInsPort.Image"), System.Drawing.Image)
        Me.BtnInsPort.Location = New System.Drawing.Point(1057, 1)
        Me.BtnInsPort.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnInsPort.Name = "BtnInsPort"
        Me.BtnInsPort.Size = New System.Drawing.Size(73, 73)
        Me.BtnInsPort.TabIndex = 7
        Me.BtnInsPort.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnInsPort.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BtnInsPort, "Inserimento candidati nel Portale")
        Me.BtnInsPort.UseVisualStyleBackColor = False
        '
        'btnsalva
        '
        Me.btnsalva.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnsalva.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btnsalva.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsalva.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnsalva.FlatAppearance.BorderSize = 3
        Me.btnsalva.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnsalva.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnsalva.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsalva.Location = New System.Drawing.Point(91, 1)
        Me.btnsalva.Margin = New System.Windows.Forms.Padding(0)
        Me.btnsalva.Name = "btnsalva"
        Me.btnsalva.Size = New System.Drawing.Size(73, 73)
        Me.btnsalva.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnsalva, "Salva tutti i dati ed esce")
        Me.btnsalva.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 3
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(901, 1)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 73)
        Me.Button2.TabIndex = 5
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button2, "Apre gestione guide certificate")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btnAnteprima
        '
        Me.btnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnteprima.BackgroundImage = Global.GarbeTo.My.Resources.Resources.anteprima
        Me.btnAnteprima.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnteprima.FlatAppearance.BorderSize = 3
        Me.btnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnteprima.Location = New System.Drawing.Point(635, 2)
        Me.btnAnteprima.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAnteprima.Name = "btnAnteprima"
        Me.btnAnteprima.Size = New System.Drawing.Size(73, 73)
        Me.btnAnteprima.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnAnteprima, "Visualizza l'anteprima di stampa della richiesta con l'elenco dei candidati")
        Me.btnAnteprima.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImage = Global.GarbeTo.My.Resources.Resources.patente
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(744, 285)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 80)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "VERIFICA"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.Button1, "Visualizza l'anteprima della patente che verrà rilasciata")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button13.BackgroundImage = Global.GarbeTo.My.Resources.Resources.delfoto
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 3
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button13.Location = New System.Drawing.Point(192, 54)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 25)
        Me.Button13.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button13, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button12.BackgroundImage = Global.GarbeTo.My.Resources.Resources.bacchetta
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 3
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(160, 53)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(22, 26)
        Me.Button12.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button12, "Visualizza i dati relativi allo IUV")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'btnGenIUV
        '
        Me.btnGenIUV.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnGenIUV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGenIUV.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnGenIUV.FlatAppearance.BorderSize = 3
        Me.btnGenIUV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGenIUV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGenIUV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGenIUV.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenIUV.ForeColor = System.Drawing.Color.Black
        Me.btnGenIUV.Image = Global.GarbeTo.My.Resources.Resources.pagopapiccolo
        Me.btnGenIUV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGenIUV.Location = New System.Drawing.Point(472, 22)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(184, 59)
        Me.btnGenIUV.TabIndex = 0
        Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Genera IUV e la ricevuta per il pagamento a nome dell'utente")
        Me.btnGenIUV.UseVisualStyleBackColor = False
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
        Me.Button3.Location = New System.Drawing.Point(515, 285)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(147, 80)
        Me.Button3.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button3, "Visualizza 'Elenchi Candidati Pronti' preparati dagli istruttori ")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'anteprima
        '
        Me.anteprima.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.anteprima.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.anteprima.ClientSize = New System.Drawing.Size(400, 300)
        Me.anteprima.Enabled = True
        Me.anteprima.Icon = CType(resources.GetObject("anteprima.Icon"), System.Drawing.Icon)
        Me.anteprima.Name = "anteprima"
        Me.anteprima.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'GroupInserimento
        '
        Me.GroupInserimento.Controls.Add(Me.Panel5)
        Me.GroupInserimento.Controls.Add(Me.picMinuto)
        Me.GroupInserimento.Controls.Add(Me.cbMinuto)
        Me.GroupInserimento.Controls.Add(Me.BtmTransfer)
        Me.GroupInserimento.Controls.Add(Me.btnBackPortale)
        Me.GroupInserimento.Controls.Add(Me.Panel1)
        Me.GroupInserimento.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupInserimento.ForeColor = System.Drawing.Color.Yellow
        Me.GroupInserimento.Location = New System.Drawing.Point(10, 13)
        Me.GroupInserimento.Name = "GroupInserimento"
        Me.GroupInserimento.Size = New System.Drawing.Size(1132, 620)
        Me.GroupInserimento.TabIndex = 48
        Me.GroupInserimento.TabStop = False
        Me.GroupInserimento.Text = " Inserimento Candidati Guida - Portale  dell'Automobilista "
        Me.GroupInserimento.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.elecandidatiportale)
        Me.Panel5.Controls.Add(Me.verbali)
        Me.Panel5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(10, 347)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(930, 176)
        Me.Panel5.TabIndex = 7
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Yellow
        Me.Label39.Location = New System.Drawing.Point(12, 17)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(164, 95)
        Me.Label39.TabIndex = 27
        Me.Label39.Text = "CANDIDATI GIA' INSERITI NEL PORTALE"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'elecandidatiportale
        '
        Me.elecandidatiportale.AllowUserToAddRows = False
        Me.elecandidatiportale.AllowUserToDeleteRows = False
        Me.elecandidatiportale.AllowUserToResizeColumns = False
        Me.elecandidatiportale.AllowUserToResizeRows = False
        Me.elecandidatiportale.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.elecandidatiportale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.elecandidatiportale.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.elecandidatiportale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.elecandidatiportale.ColumnHeadersHeight = 28
        Me.elecandidatiportale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.elecandidatiportale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.turno, Me.autosc, Me.cognome, Me.nome, Me.protocollo})
        Me.elecandidatiportale.EnableHeadersVisualStyles = False
        Me.elecandidatiportale.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.elecandidatiportale.Location = New System.Drawing.Point(197, 14)
        Me.elecandidatiportale.MultiSelect = False
        Me.elecandidatiportale.Name = "elecandidatiportale"
        Me.elecandidatiportale.ReadOnly = True
        Me.elecandidatiportale.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
