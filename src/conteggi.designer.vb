Partial Class conteggi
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(conteggi))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.BtnAnteprima = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.btnBackAutom = New System.Windows.Forms.Button()
        Me.fraric = New System.Windows.Forms.GroupBox()
        Me.lcmbCausali = New System.Windows.Forms.Label()
        Me.lDatafin = New System.Windows.Forms.Label()
        Me.lDataini = New System.Windows.Forms.Label()
        Me.lCodautos = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.datafin = New GarbeTo.MiaData()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.dataini = New GarbeTo.MiaData()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbCausali = New System.Windows.Forms.ComboBox()
        Me.groupConteggi = New System.Windows.Forms.GroupBox()
        Me.lTR = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cqcRmp = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lTguiacc = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lTRINNOVI = New System.Windows.Forms.Label()
        Me.lTCQCCARD = New System.Windows.Forms.Label()
        Me.lTpatCQC = New System.Windows.Forms.Label()
        Me.lTconv = New System.Windows.Forms.Label()
        Me.lTdupl = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lPuntiCQCT = New System.Windows.Forms.Label()
        Me.lPuntiT = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lPuntiCQCP = New System.Windows.Forms.Label()
        Me.lPuntiB = New System.Windows.Forms.Label()
        Me.lPuntiK = New System.Windows.Forms.Label()
        Me.lPuntiCQCM = New System.Windows.Forms.Label()
        Me.lPuntiA = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cqcRt = New System.Windows.Forms.Label()
        Me.cqcEt = New System.Windows.Forms.Label()
        Me.cqcIt = New System.Windows.Forms.Label()
        Me.cqcRp = New System.Windows.Forms.Label()
        Me.cqcEP = New System.Windows.Forms.Label()
        Me.cqcIp = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cqcRm = New System.Windows.Forms.Label()
        Me.cqcEm = New System.Windows.Forms.Label()
        Me.cqcIm = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lTK = New System.Windows.Forms.Label()
        Me.lTE = New System.Windows.Forms.Label()
        Me.lTD = New System.Windows.Forms.Label()
        Me.lTD1 = New System.Windows.Forms.Label()
        Me.lTC = New System.Windows.Forms.Label()
        Me.lTC1 = New System.Windows.Forms.Label()
        Me.lTEB = New System.Windows.Forms.Label()
        Me.lTB = New System.Windows.Forms.Label()
        Me.lTEA = New System.Windows.Forms.Label()
        Me.lTEA2 = New System.Windows.Forms.Label()
        Me.lTA = New System.Windows.Forms.Label()
        Me.lTA2 = New System.Windows.Forms.Label()
        Me.lTB1 = New System.Windows.Forms.Label()
        Me.lTA1 = New System.Windows.Forms.Label()
        Me.lTAM = New System.Windows.Forms.Label()
        Me.lKR = New System.Windows.Forms.Label()
        Me.lER = New System.Windows.Forms.Label()
        Me.lDR = New System.Windows.Forms.Label()
        Me.lD1R = New System.Windows.Forms.Label()
        Me.lCR = New System.Windows.Forms.Label()
        Me.lC1R = New System.Windows.Forms.Label()
        Me.lBR = New System.Windows.Forms.Label()
        Me.lAR = New System.Windows.Forms.Label()
        Me.lA2R = New System.Windows.Forms.Label()
        Me.lB1R = New System.Windows.Forms.Label()
        Me.lA1R = New System.Windows.Forms.Label()
        Me.lAMR = New System.Windows.Forms.Label()
        Me.lDP = New System.Windows.Forms.Label()
        Me.lD1P = New System.Windows.Forms.Label()
        Me.lCP = New System.Windows.Forms.Label()
        Me.lC1P = New System.Windows.Forms.Label()
        Me.lBP = New System.Windows.Forms.Label()
        Me.lAP = New System.Windows.Forms.Label()
        Me.lA2P = New System.Windows.Forms.Label()
        Me.lB1P = New System.Windows.Forms.Label()
        Me.lA1P = New System.Windows.Forms.Label()
        Me.lAMP = New System.Windows.Forms.Label()
        Me.lKI = New System.Windows.Forms.Label()
        Me.lEI = New System.Windows.Forms.Label()
        Me.lDI = New System.Windows.Forms.Label()
        Me.lD1I = New System.Windows.Forms.Label()
        Me.lCI = New System.Windows.Forms.Label()
        Me.lC1I = New System.Windows.Forms.Label()
        Me.lEBI = New System.Windows.Forms.Label()
        Me.lBI = New System.Windows.Forms.Label()
        Me.lEAI = New System.Windows.Forms.Label()
        Me.lEA2I = New System.Windows.Forms.Label()
        Me.lAI = New System.Windows.Forms.Label()
        Me.lA2I = New System.Windows.Forms.Label()
        Me.lB1I = New System.Windows.Forms.Label()
        Me.lA1I = New System.Windows.Forms.Label()
        Me.lAMI = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lPuntiScon = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupDettaglio = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lTotali = New System.Windows.Forms.Label()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.eleiscrittiDup = New System.Windows.Forms.DataGridView()
        Me.codcanddup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ncoldup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodautdup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecognomedup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenomedup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleduptipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenregistrodup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleDataRegisdup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipcqci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecqcrich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipocorso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipocorsopunti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprotocollodup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepatrich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ncol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleTipoIscrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotrich = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenregistro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleDataRegis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprotocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleabilitazioni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.primoprotocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.protoaggiuntivi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PanselRinn = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.cmbTipoRinn = New System.Windows.Forms.ComboBox()
        Me.PanselConv = New System.Windows.Forms.Panel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.cmbTipoConv = New System.Windows.Forms.ComboBox()
        Me.PanSelDup = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.cmbTipoDup = New System.Windows.Forms.ComboBox()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.finestraanteprima = New System.Windows.Forms.PrintPreviewDialog()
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
        Me.base.SuspendLayout()
        Me.fraric.SuspendLayout()
        Me.groupConteggi.SuspendLayout()
        Me.GroupDettaglio.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleiscrittiDup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanselRinn.SuspendLayout()
        Me.PanselConv.SuspendLayout()
        Me.PanSelDup.SuspendLayout()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Controls.Add(Me.BtnAnteprima)
        Me.base.Controls.Add(Me.Label39)
        Me.base.Controls.Add(Me.Label38)
        Me.base.Controls.Add(Me.btnStampa)
        Me.base.Controls.Add(Me.btnBackAutom)
        Me.base.Controls.Add(Me.fraric)
        Me.base.Controls.Add(Me.groupConteggi)
        Me.base.Location = New System.Drawing.Point(0, 4)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1157, 681)
        Me.base.TabIndex = 0
        '
        'BtnAnteprima
        '
        Me.BtnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAnteprima.BackgroundImage = My.Resources.Resources.anteprima
        Me.BtnAnteprima.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAnteprima.FlatAppearance.BorderSize = 3
        Me.BtnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnteprima.Location = New System.Drawing.Point(159, 614)
        Me.BtnAnteprima.Name = "BtnAnteprima"
        Me.BtnAnteprima.Size = New System.Drawing.Size(67, 67)
        Me.BtnAnteprima.TabIndex = 244
        Me.BtnAnteprima.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(348, 650)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(806, 42)
        Me.Label39.TabIndex = 243
        Me.Label39.Text = "PER I SERVIZI I CONTEGGI VENOGNO EFFETTUATI SULLA DATA DI EMISSIONE DEL PROTOCOLL" & _
    "O E  CON STATO - 'RILASCIATA' - APPROVATA - INSERITA - PRIMA FASE COMPLETATA - A" & _
    "TTIVO - NON RINNOVABILE."
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(349, 611)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(812, 42)
        Me.Label38.TabIndex = 242
        Me.Label38.Text = "N.B. I CONTEGGI PER I CONSEGUIMENTI VENGONO EFFETTUATI BASANDOSI SUI NUMERI DI REG" & _
    "ISTRO E DATE, IGNORANDO PER TANTO COLORO CHE NE SONO SPROVVISTI."
        '
        'btnStampa
        '
        Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa.BackgroundImage = My.Resources.Resources.stampante
        Me.btnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStampa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStampa.FlatAppearance.BorderSize = 3
        Me.btnStampa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStampa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStampa.Location = New System.Drawing.Point(235, 614)
        Me.btnStampa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(67, 67)
        Me.btnStampa.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnStampa, "Stampa conteggi effettuati")
        Me.btnStampa.UseVisualStyleBackColor = False
        '
        'btnBackAutom
        '
        Me.btnBackAutom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBackAutom.BackgroundImage = My.Resources.Resources.BackP
        Me.btnBackAutom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackAutom.CausesValidation = False
        Me.btnBackAutom.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBackAutom.FlatAppearance.BorderSize = 3
        Me.btnBackAutom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBackAutom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBackAutom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackAutom.Location = New System.Drawing.Point(9, 611)
        Me.btnBackAutom.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBackAutom.Name = "btnBackAutom"
        Me.btnBackAutom.Size = New System.Drawing.Size(67, 67)
        Me.btnBackAutom.TabIndex = 2
        Me.btnBackAutom.UseVisualStyleBackColor = False
        '
        'fraric
        '
        Me.fraric.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.fraric.BackColor = System.Drawing.Color.Navy
        Me.fraric.Controls.Add(Me.lcmbCausali)
        Me.fraric.Controls.Add(Me.lDatafin)
        Me.fraric.Controls.Add(Me.lDataini)
        Me.fraric.Controls.Add(Me.lCodautos)
        Me.fraric.Controls.Add(Me.Label5)
        Me.fraric.Controls.Add(Me.Button1)
        Me.fraric.Controls.Add(Me.datafin)
        Me.fraric.Controls.Add(Me.Label3)
        Me.fraric.Controls.Add(Me.codautos)
        Me.fraric.Controls.Add(Me.dataini)
        Me.fraric.Controls.Add(Me.Label1)
        Me.fraric.Controls.Add(Me.Label2)
        Me.fraric.Controls.Add(Me.cmbCausali)
        Me.fraric.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fraric.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraric.ForeColor = System.Drawing.Color.Yellow
        Me.fraric.Location = New System.Drawing.Point(6, 3)
        Me.fraric.Name = "fraric"
        Me.fraric.Size = New System.Drawing.Size(1145, 94)
        Me.fraric.TabIndex = 0
        Me.fraric.TabStop = False
        Me.fraric.Text = " Parametri Conteggio Iscrizioni "
        '
        'lcmbCausali
        '
        Me.lcmbCausali.AutoSize = True
        Me.lcmbCausali.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcmbCausali.ForeColor = System.Drawing.Color.White
        Me.lcmbCausali.Location = New System.Drawing.Point(509, 15)
        Me.lcmbCausali.Name = "lcmbCausali"
        Me.lcmbCausali.Size = New System.Drawing.Size(0, 22)
        Me.lcmbCausali.TabIndex = 24
        Me.lcmbCausali.Visible = False
        '
        'lDatafin
        '
        Me.lDatafin.AutoSize = True
        Me.lDatafin.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDatafin.ForeColor = System.Drawing.Color.White
        Me.lDatafin.Location = New System.Drawing.Point(378, 25)
        Me.lDatafin.Name = "lDatafin"
        Me.lDatafin.Size = New System.Drawing.Size(0, 22)
        Me.lDatafin.TabIndex = 23
        Me.lDatafin.Visible = False
        '
        'lDataini
        '
        Me.lDataini.AutoSize = True
        Me.lDataini.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDataini.ForeColor = System.Drawing.Color.White
        Me.lDataini.Location = New System.Drawing.Point(241, 25)
        Me.lDataini.Name = "lDataini"
        Me.lDataini.Size = New System.Drawing.Size(0, 22)
        Me.lDataini.TabIndex = 22
        Me.lDataini.Visible = False
        '
        'lCodautos
        '
        Me.lCodautos.AutoSize = True
        Me.lCodautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCodautos.ForeColor = System.Drawing.Color.White
        Me.lCodautos.Location = New System.Drawing.Point(123, 25)
        Me.lCodautos.Name = "lCodautos"
        Me.lCodautos.Size = New System.Drawing.Size(0, 22)
        Me.lCodautos.TabIndex = 21
        Me.lCodautos.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(648, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(367, 17)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "OPZIONE VALIDA SOLO PER  I CONSEGUIMENTI"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(1029, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 30)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "ELABORA"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'datafin
        '
        Me.datafin.BackColor = System.Drawing.Color.Transparent
        Me.datafin.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datafin.ForeColor = System.Drawing.Color.Black
        Me.datafin.Location = New System.Drawing.Point(538, 50)
        Me.datafin.Margin = New System.Windows.Forms.Padding(0)
        Me.datafin.Name = "datafin"
        Me.datafin.Size = New System.Drawing.Size(97, 29)
        Me.datafin.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(445, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "DATA FINE"
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Items.AddRange(New Object() {"****"})
        Me.codautos.Location = New System.Drawing.Point(137, 50)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(74, 25)
        Me.codautos.TabIndex = 0
        '
        'dataini
        '
        Me.dataini.BackColor = System.Drawing.Color.Transparent
        Me.dataini.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataini.ForeColor = System.Drawing.Color.Black
        Me.dataini.Location = New System.Drawing.Point(332, 50)
        Me.dataini.Margin = New System.Windows.Forms.Padding(0)
        Me.dataini.Name = "dataini"
        Me.dataini.Size = New System.Drawing.Size(110, 29)
        Me.dataini.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(225, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "DATA INIZIO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "AUTOSCUOLA"
        '
        'cmbCausali
        '
        Me.cmbCausali.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausali.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCausali.FormattingEnabled = True
        Me.cmbCausali.ItemHeight = 17
        Me.cmbCausali.Items.AddRange(New Object() {"tutte le iscrizioni nel periodo", "con almento un esame di guida sostenuto nel periodo", "iscrizioni precedenti con esame guida nel periodo"})
        Me.cmbCausali.Location = New System.Drawing.Point(646, 50)
        Me.cmbCausali.Name = "cmbCausali"
        Me.cmbCausali.Size = New System.Drawing.Size(368, 25)
        Me.cmbCausali.TabIndex = 3
        '
        'groupConteggi
        '
        Me.groupConteggi.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.groupConteggi.BackColor = System.Drawing.Color.Navy
        Me.groupConteggi.Controls.Add(Me.lTR)
        Me.groupConteggi.Controls.Add(Me.Label40)
        Me.groupConteggi.Controls.Add(Me.Label41)
        Me.groupConteggi.Controls.Add(Me.cqcRmp)
        Me.groupConteggi.Controls.Add(Me.Label37)
        Me.groupConteggi.Controls.Add(Me.Label31)
        Me.groupConteggi.Controls.Add(Me.lTguiacc)
        Me.groupConteggi.Controls.Add(Me.Label32)
        Me.groupConteggi.Controls.Add(Me.Label4)
        Me.groupConteggi.Controls.Add(Me.lTRINNOVI)
        Me.groupConteggi.Controls.Add(Me.lTCQCCARD)
        Me.groupConteggi.Controls.Add(Me.lTpatCQC)
        Me.groupConteggi.Controls.Add(Me.lTconv)
        Me.groupConteggi.Controls.Add(Me.lTdupl)
        Me.groupConteggi.Controls.Add(Me.Label65)
        Me.groupConteggi.Controls.Add(Me.Label64)
        Me.groupConteggi.Controls.Add(Me.Label63)
        Me.groupConteggi.Controls.Add(Me.Label62)
        Me.groupConteggi.Controls.Add(Me.Label25)
        Me.groupConteggi.Controls.Add(Me.Label56)
        Me.groupConteggi.Controls.Add(Me.lPuntiCQCT)
        Me.groupConteggi.Controls.Add(Me.lPuntiT)
        Me.groupConteggi.Controls.Add(Me.Label54)
        Me.groupConteggi.Controls.Add(Me.Label46)
        Me.groupConteggi.Controls.Add(Me.Label47)
        Me.groupConteggi.Controls.Add(Me.lPuntiCQCP)
        Me.groupConteggi.Controls.Add(Me.lPuntiB)
        Me.groupConteggi.Controls.Add(Me.lPuntiK)
        Me.groupConteggi.Controls.Add(Me.lPuntiCQCM)
        Me.groupConteggi.Controls.Add(Me.lPuntiA)
        Me.groupConteggi.Controls.Add(Me.Label45)
        Me.groupConteggi.Controls.Add(Me.Label44)
        Me.groupConteggi.Controls.Add(Me.Label43)
        Me.groupConteggi.Controls.Add(Me.cqcRt)
        Me.groupConteggi.Controls.Add(Me.cqcEt)
        Me.groupConteggi.Controls.Add(Me.cqcIt)
        Me.groupConteggi.Controls.Add(Me.cqcRp)
        Me.groupConteggi.Controls.Add(Me.cqcEP)
        Me.groupConteggi.Controls.Add(Me.cqcIp)
        Me.groupConteggi.Controls.Add(Me.Label34)
        Me.groupConteggi.Controls.Add(Me.Label35)
        Me.groupConteggi.Controls.Add(Me.Label36)
        Me.groupConteggi.Controls.Add(Me.Label33)
        Me.groupConteggi.Controls.Add(Me.cqcRm)
        Me.groupConteggi.Controls.Add(Me.cqcEm)
        Me.groupConteggi.Controls.Add(Me.cqcIm)
        Me.groupConteggi.Controls.Add(Me.Label29)
        Me.groupConteggi.Controls.Add(Me.Label28)
        Me.groupConteggi.Controls.Add(Me.Label27)
        Me.groupConteggi.Controls.Add(Me.Label26)
        Me.groupConteggi.Controls.Add(Me.lTK)
        Me.groupConteggi.Controls.Add(Me.lTE)
        Me.groupConteggi.Controls.Add(Me.lTD)
        Me.groupConteggi.Controls.Add(Me.lTD1)
        Me.groupConteggi.Controls.Add(Me.lTC)
        Me.groupConteggi.Controls.Add(Me.lTC1)
        Me.groupConteggi.Controls.Add(Me.lTEB)
        Me.groupConteggi.Controls.Add(Me.lTB)
        Me.groupConteggi.Controls.Add(Me.lTEA)
        Me.groupConteggi.Controls.Add(Me.lTEA2)
        Me.groupConteggi.Controls.Add(Me.lTA)
        Me.groupConteggi.Controls.Add(Me.lTA2)
        Me.groupConteggi.Controls.Add(Me.lTB1)
        Me.groupConteggi.Controls.Add(Me.lTA1)
        Me.groupConteggi.Controls.Add(Me.lTAM)
        Me.groupConteggi.Controls.Add(Me.lKR)
        Me.groupConteggi.Controls.Add(Me.lER)
        Me.groupConteggi.Controls.Add(Me.lDR)
        Me.groupConteggi.Controls.Add(Me.lD1R)
        Me.groupConteggi.Controls.Add(Me.lCR)
        Me.groupConteggi.Controls.Add(Me.lC1R)
        Me.groupConteggi.Controls.Add(Me.lBR)
        Me.groupConteggi.Controls.Add(Me.lAR)
        Me.groupConteggi.Controls.Add(Me.lA2R)
        Me.groupConteggi.Controls.Add(Me.lB1R)
        Me.groupConteggi.Controls.Add(Me.lA1R)
        Me.groupConteggi.Controls.Add(Me.lAMR)
        Me.groupConteggi.Controls.Add(Me.lDP)
        Me.groupConteggi.Controls.Add(Me.lD1P)
        Me.groupConteggi.Controls.Add(Me.lCP)
        Me.groupConteggi.Controls.Add(Me.lC1P)
        Me.groupConteggi.Controls.Add(Me.lBP)
        Me.groupConteggi.Controls.Add(Me.lAP)
        Me.groupConteggi.Controls.Add(Me.lA2P)
        Me.groupConteggi.Controls.Add(Me.lB1P)
        Me.groupConteggi.Controls.Add(Me.lA1P)
        Me.groupConteggi.Controls.Add(Me.lAMP)
        Me.groupConteggi.Controls.Add(Me.lKI)
        Me.groupConteggi.Controls.Add(Me.lEI)
        Me.groupConteggi.Controls.Add(Me.lDI)
        Me.groupConteggi.Controls.Add(Me.lD1I)
        Me.groupConteggi.Controls.Add(Me.lCI)
        Me.groupConteggi.Controls.Add(Me.lC1I)
        Me.groupConteggi.Controls.Add(Me.lEBI)
        Me.groupConteggi.Controls.Add(Me.lBI)
        Me.groupConteggi.Controls.Add(Me.lEAI)
        Me.groupConteggi.Controls.Add(Me.lEA2I)
        Me.groupConteggi.Controls.Add(Me.lAI)
        Me.groupConteggi.Controls.Add(Me.lA2I)
        Me.groupConteggi.Controls.Add(Me.lB1I)
        Me.groupConteggi.Controls.Add(Me.lA1I)
        Me.groupConteggi.Controls.Add(Me.lAMI)
        Me.groupConteggi.Controls.Add(Me.Label7)
        Me.groupConteggi.Controls.Add(Me.Label6)
        Me.groupConteggi.Controls.Add(Me.Label24)
        Me.groupConteggi.Controls.Add(Me.Label18)
        Me.groupConteggi.Controls.Add(Me.Label23)
        Me.groupConteggi.Controls.Add(Me.Label22)
        Me.groupConteggi.Controls.Add(Me.Label21)
        Me.groupConteggi.Controls.Add(Me.Label20)
        Me.groupConteggi.Controls.Add(Me.Label19)
        Me.groupConteggi.Controls.Add(Me.Label17)
        Me.groupConteggi.Controls.Add(Me.Label16)
        Me.groupConteggi.Controls.Add(Me.Label15)
        Me.groupConteggi.Controls.Add(Me.Label14)
        Me.groupConteggi.Controls.Add(Me.Label13)
        Me.groupConteggi.Controls.Add(Me.Label12)
        Me.groupConteggi.Controls.Add(Me.Label11)
        Me.groupConteggi.Controls.Add(Me.Label10)
        Me.groupConteggi.Controls.Add(Me.Label9)
        Me.groupConteggi.Controls.Add(Me.Label8)
        Me.groupConteggi.Controls.Add(Me.Label55)
        Me.groupConteggi.Controls.Add(Me.lPuntiScon)
        Me.groupConteggi.Controls.Add(Me.Label30)
        Me.groupConteggi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.groupConteggi.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupConteggi.ForeColor = System.Drawing.Color.Yellow
        Me.groupConteggi.Location = New System.Drawing.Point(6, 104)
        Me.groupConteggi.Name = "groupConteggi"
        Me.groupConteggi.Size = New System.Drawing.Size(1142, 504)
        Me.groupConteggi.TabIndex = 1
        Me.groupConteggi.TabStop = False
        Me.groupConteggi.Text = " Resoconto Conseguimenti per Esami "
        '
        'lTR
        '
        Me.lTR.BackColor = System.Drawing.Color.White
        Me.lTR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTR.ForeColor = System.Drawing.Color.Black
        Me.lTR.Location = New System.Drawing.Point(380, 212)
        Me.lTR.Name = "lTR"
        Me.lTR.Size = New System.Drawing.Size(59, 25)
        Me.lTR.TabIndex = 246
        Me.lTR.Tag = "IR"
        Me.lTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lTR.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(11, 215)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(346, 22)
        Me.Label40.TabIndex = 245
        Me.Label40.Text = "RICONSEGUIMENTI DOPO REVOCA"
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Yellow
        Me.Label41.Location = New System.Drawing.Point(290, 378)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(43, 19)
        Me.Label41.TabIndex = 244
        Me.Label41.Text = "M+P"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cqcRmp
        '
        Me.cqcRmp.BackColor = System.Drawing.Color.White
        Me.cqcRmp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcRmp.ForeColor = System.Drawing.Color.Black
        Me.cqcRmp.Location = New System.Drawing.Point(282, 469)
        Me.cqcRmp.Name = "cqcRmp"
        Me.cqcRmp.Size = New System.Drawing.Size(59, 25)
        Me.cqcRmp.TabIndex = 243
        Me.cqcRmp.Tag = ""
        Me.cqcRmp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcRmp, "Iscritti corsi 'RINNOVO PERSONE'")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(150, 214)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(601, 19)
        Me.Label37.TabIndex = 242
        Me.Label37.Text = "N.B. Tra parentesi vengono indicati il numero di statini aggiuntivi compresi nel " & _
    "conteggio."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(850, 406)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(277, 87)
        Me.Label31.TabIndex = 241
        Me.Label31.Text = "Doppio click sulle caselle per visualizzare i candidati"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTguiacc
        '
        Me.lTguiacc.BackColor = System.Drawing.Color.White
        Me.lTguiacc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTguiacc.ForeColor = System.Drawing.Color.Black
        Me.lTguiacc.Location = New System.Drawing.Point(352, 291)
        Me.lTguiacc.Name = "lTguiacc"
        Me.lTguiacc.Size = New System.Drawing.Size(83, 25)
        Me.lTguiacc.TabIndex = 240
        Me.lTguiacc.Tag = ""
        Me.lTguiacc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Yellow
        Me.Label32.Location = New System.Drawing.Point(137, 297)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(197, 19)
        Me.Label32.TabIndex = 239
        Me.Label32.Text = "GUIDA ACCOMPAGNATA"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(42, 292)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 22)
        Me.Label4.TabIndex = 227
        Me.Label4.Text = "SERVIZI"
        '
        'lTRINNOVI
        '
        Me.lTRINNOVI.BackColor = System.Drawing.Color.White
        Me.lTRINNOVI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTRINNOVI.ForeColor = System.Drawing.Color.Black
        Me.lTRINNOVI.Location = New System.Drawing.Point(1040, 291)
        Me.lTRINNOVI.Name = "lTRINNOVI"
        Me.lTRINNOVI.Size = New System.Drawing.Size(83, 25)
        Me.lTRINNOVI.TabIndex = 237
        Me.lTRINNOVI.Tag = ""
        Me.lTRINNOVI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTCQCCARD
        '
        Me.lTCQCCARD.BackColor = System.Drawing.Color.White
        Me.lTCQCCARD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTCQCCARD.ForeColor = System.Drawing.Color.Black
        Me.lTCQCCARD.Location = New System.Drawing.Point(598, 328)
        Me.lTCQCCARD.Name = "lTCQCCARD"
        Me.lTCQCCARD.Size = New System.Drawing.Size(83, 25)
        Me.lTCQCCARD.TabIndex = 236
        Me.lTCQCCARD.Tag = ""
        Me.lTCQCCARD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTpatCQC
        '
        Me.lTpatCQC.BackColor = System.Drawing.Color.White
        Me.lTpatCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTpatCQC.ForeColor = System.Drawing.Color.Black
        Me.lTpatCQC.Location = New System.Drawing.Point(352, 328)
        Me.lTpatCQC.Name = "lTpatCQC"
        Me.lTpatCQC.Size = New System.Drawing.Size(83, 25)
        Me.lTpatCQC.TabIndex = 235
        Me.lTpatCQC.Tag = ""
        Me.lTpatCQC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTconv
        '
        Me.lTconv.BackColor = System.Drawing.Color.White
        Me.lTconv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTconv.ForeColor = System.Drawing.Color.Black
        Me.lTconv.Location = New System.Drawing.Point(842, 291)
        Me.lTconv.Name = "lTconv"
        Me.lTconv.Size = New System.Drawing.Size(83, 25)
        Me.lTconv.TabIndex = 234
        Me.lTconv.Tag = ""
        Me.lTconv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTdupl
        '
        Me.lTdupl.BackColor = System.Drawing.Color.White
        Me.lTdupl.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTdupl.ForeColor = System.Drawing.Color.Black
        Me.lTdupl.Location = New System.Drawing.Point(601, 291)
        Me.lTdupl.Name = "lTdupl"
        Me.lTdupl.Size = New System.Drawing.Size(83, 25)
        Me.lTdupl.TabIndex = 233
        Me.lTdupl.Tag = ""
        Me.lTdupl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Yellow
        Me.Label65.Location = New System.Drawing.Point(474, 334)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(105, 19)
        Me.Label65.TabIndex = 232
        Me.Label65.Text = "C.Q.C. CARD"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Yellow
        Me.Label64.Location = New System.Drawing.Point(703, 297)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(122, 19)
        Me.Label64.TabIndex = 231
        Me.Label64.Text = "CONVERSIONI"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Yellow
        Me.Label63.Location = New System.Drawing.Point(945, 297)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(80, 19)
        Me.Label63.TabIndex = 230
        Me.Label63.Text = "RINNOVI"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Yellow
        Me.Label62.Location = New System.Drawing.Point(208, 334)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(125, 19)
        Me.Label62.TabIndex = 229
        Me.Label62.Text = "PATENTI C.Q.C."
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(454, 297)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 19)
        Me.Label25.TabIndex = 228
        Me.Label25.Text = "DUPL. PATENTE"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Yellow
        Me.Label56.Location = New System.Drawing.Point(757, 377)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 19)
        Me.Label56.TabIndex = 224
        Me.Label56.Text = "TOT."
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiCQCT
        '
        Me.lPuntiCQCT.BackColor = System.Drawing.Color.White
        Me.lPuntiCQCT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiCQCT.ForeColor = System.Drawing.Color.Black
        Me.lPuntiCQCT.Location = New System.Drawing.Point(746, 434)
        Me.lPuntiCQCT.Name = "lPuntiCQCT"
        Me.lPuntiCQCT.Size = New System.Drawing.Size(60, 25)
        Me.lPuntiCQCT.TabIndex = 222
        Me.lPuntiCQCT.Tag = ""
        Me.lPuntiCQCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiT
        '
        Me.lPuntiT.BackColor = System.Drawing.Color.White
        Me.lPuntiT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiT.ForeColor = System.Drawing.Color.Black
        Me.lPuntiT.Location = New System.Drawing.Point(746, 400)
        Me.lPuntiT.Name = "lPuntiT"
        Me.lPuntiT.Size = New System.Drawing.Size(60, 25)
        Me.lPuntiT.TabIndex = 221
        Me.lPuntiT.Tag = ""
        Me.lPuntiT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Yellow
        Me.Label54.Location = New System.Drawing.Point(544, 443)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 19)
        Me.Label54.TabIndex = 219
        Me.Label54.Text = "M"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Yellow
        Me.Label46.Location = New System.Drawing.Point(647, 443)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 19)
        Me.Label46.TabIndex = 218
        Me.Label46.Text = "P"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Yellow
        Me.Label47.Location = New System.Drawing.Point(541, 406)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 19)
        Me.Label47.TabIndex = 217
        Me.Label47.Text = "'A'"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiCQCP
        '
        Me.lPuntiCQCP.BackColor = System.Drawing.Color.White
        Me.lPuntiCQCP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiCQCP.ForeColor = System.Drawing.Color.Black
        Me.lPuntiCQCP.Location = New System.Drawing.Point(675, 434)
        Me.lPuntiCQCP.Name = "lPuntiCQCP"
        Me.lPuntiCQCP.Size = New System.Drawing.Size(59, 25)
        Me.lPuntiCQCP.TabIndex = 215
        Me.lPuntiCQCP.Tag = ""
        Me.lPuntiCQCP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiB
        '
        Me.lPuntiB.BackColor = System.Drawing.Color.White
        Me.lPuntiB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiB.ForeColor = System.Drawing.Color.Black
        Me.lPuntiB.Location = New System.Drawing.Point(675, 400)
        Me.lPuntiB.Name = "lPuntiB"
        Me.lPuntiB.Size = New System.Drawing.Size(59, 25)
        Me.lPuntiB.TabIndex = 214
        Me.lPuntiB.Tag = ""
        Me.lPuntiB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiK
        '
        Me.lPuntiK.BackColor = System.Drawing.Color.White
        Me.lPuntiK.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiK.ForeColor = System.Drawing.Color.Black
        Me.lPuntiK.Location = New System.Drawing.Point(576, 469)
        Me.lPuntiK.Name = "lPuntiK"
        Me.lPuntiK.Size = New System.Drawing.Size(59, 25)
        Me.lPuntiK.TabIndex = 213
        Me.lPuntiK.Tag = ""
        Me.lPuntiK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiCQCM
        '
        Me.lPuntiCQCM.BackColor = System.Drawing.Color.White
        Me.lPuntiCQCM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiCQCM.ForeColor = System.Drawing.Color.Black
        Me.lPuntiCQCM.Location = New System.Drawing.Point(576, 434)
        Me.lPuntiCQCM.Name = "lPuntiCQCM"
        Me.lPuntiCQCM.Size = New System.Drawing.Size(59, 25)
        Me.lPuntiCQCM.TabIndex = 212
        Me.lPuntiCQCM.Tag = ""
        Me.lPuntiCQCM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiA
        '
        Me.lPuntiA.BackColor = System.Drawing.Color.White
        Me.lPuntiA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiA.ForeColor = System.Drawing.Color.Black
        Me.lPuntiA.Location = New System.Drawing.Point(576, 400)
        Me.lPuntiA.Name = "lPuntiA"
        Me.lPuntiA.Size = New System.Drawing.Size(59, 25)
        Me.lPuntiA.TabIndex = 211
        Me.lPuntiA.Tag = ""
        Me.lPuntiA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Yellow
        Me.Label45.Location = New System.Drawing.Point(358, 378)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(44, 19)
        Me.Label45.TabIndex = 210
        Me.Label45.Text = "TOT."
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Yellow
        Me.Label44.Location = New System.Drawing.Point(236, 378)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 19)
        Me.Label44.TabIndex = 209
        Me.Label44.Text = "P"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Yellow
        Me.Label43.Location = New System.Drawing.Point(162, 377)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 19)
        Me.Label43.TabIndex = 208
        Me.Label43.Text = "M"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cqcRt
        '
        Me.cqcRt.BackColor = System.Drawing.Color.White
        Me.cqcRt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcRt.ForeColor = System.Drawing.Color.Black
        Me.cqcRt.Location = New System.Drawing.Point(351, 469)
        Me.cqcRt.Name = "cqcRt"
        Me.cqcRt.Size = New System.Drawing.Size(60, 25)
        Me.cqcRt.TabIndex = 207
        Me.cqcRt.Tag = ""
        Me.cqcRt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cqcEt
        '
        Me.cqcEt.BackColor = System.Drawing.Color.White
        Me.cqcEt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcEt.ForeColor = System.Drawing.Color.Black
        Me.cqcEt.Location = New System.Drawing.Point(351, 434)
        Me.cqcEt.Name = "cqcEt"
        Me.cqcEt.Size = New System.Drawing.Size(60, 25)
        Me.cqcEt.TabIndex = 206
        Me.cqcEt.Tag = ""
        Me.cqcEt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cqcIt
        '
        Me.cqcIt.BackColor = System.Drawing.Color.White
        Me.cqcIt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcIt.ForeColor = System.Drawing.Color.Black
        Me.cqcIt.Location = New System.Drawing.Point(351, 400)
        Me.cqcIt.Name = "cqcIt"
        Me.cqcIt.Size = New System.Drawing.Size(60, 25)
        Me.cqcIt.TabIndex = 205
        Me.cqcIt.Tag = ""
        Me.cqcIt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cqcRp
        '
        Me.cqcRp.BackColor = System.Drawing.Color.White
        Me.cqcRp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcRp.ForeColor = System.Drawing.Color.Black
        Me.cqcRp.Location = New System.Drawing.Point(213, 469)
        Me.cqcRp.Name = "cqcRp"
        Me.cqcRp.Size = New System.Drawing.Size(59, 25)
        Me.cqcRp.TabIndex = 204
        Me.cqcRp.Tag = ""
        Me.cqcRp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcRp, "Iscritti corsi 'RINNOVO PERSONE'")
        '
        'cqcEP
        '
        Me.cqcEP.BackColor = System.Drawing.Color.White
        Me.cqcEP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcEP.ForeColor = System.Drawing.Color.Black
        Me.cqcEP.Location = New System.Drawing.Point(213, 434)
        Me.cqcEP.Name = "cqcEP"
        Me.cqcEP.Size = New System.Drawing.Size(59, 25)
        Me.cqcEP.TabIndex = 203
        Me.cqcEP.Tag = ""
        Me.cqcEP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcEP, "Iscritti corsi 'ESTENSIONE PERSONE' ACCELERATO-ORDINARIO")
        '
        'cqcIp
        '
        Me.cqcIp.BackColor = System.Drawing.Color.White
        Me.cqcIp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcIp.ForeColor = System.Drawing.Color.Black
        Me.cqcIp.Location = New System.Drawing.Point(213, 400)
        Me.cqcIp.Name = "cqcIp"
        Me.cqcIp.Size = New System.Drawing.Size(59, 25)
        Me.cqcIp.TabIndex = 202
        Me.cqcIp.Tag = ""
        Me.cqcIp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcIp, "Iscritti corsi 'INIZIALE PERSONE' ACCELERATO-ORDINARIO")
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.Location = New System.Drawing.Point(518, 475)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 19)
        Me.Label34.TabIndex = 201
        Me.Label34.Text = "C.A.P."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Yellow
        Me.Label35.Location = New System.Drawing.Point(483, 443)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 19)
        Me.Label35.TabIndex = 200
        Me.Label35.Text = "C.Q.C."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.Location = New System.Drawing.Point(458, 406)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 19)
        Me.Label36.TabIndex = 199
        Me.Label36.Text = "PATENTE"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(454, 375)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 22)
        Me.Label33.TabIndex = 198
        Me.Label33.Text = "REC. PUNTI"
        '
        'cqcRm
        '
        Me.cqcRm.BackColor = System.Drawing.Color.White
        Me.cqcRm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcRm.ForeColor = System.Drawing.Color.Black
        Me.cqcRm.Location = New System.Drawing.Point(144, 469)
        Me.cqcRm.Name = "cqcRm"
        Me.cqcRm.Size = New System.Drawing.Size(59, 25)
        Me.cqcRm.TabIndex = 197
        Me.cqcRm.Tag = ""
        Me.cqcRm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcRm, "Iscritti corsi 'RINNOVO MERCI'")
        '
        'cqcEm
        '
        Me.cqcEm.BackColor = System.Drawing.Color.White
        Me.cqcEm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcEm.ForeColor = System.Drawing.Color.Black
        Me.cqcEm.Location = New System.Drawing.Point(144, 434)
        Me.cqcEm.Name = "cqcEm"
        Me.cqcEm.Size = New System.Drawing.Size(59, 25)
        Me.cqcEm.TabIndex = 196
        Me.cqcEm.Tag = ""
        Me.cqcEm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcEm, "Iscritti corsi 'ESTENSIONE MERCI' ACCELERATO-ORDINARIO")
        '
        'cqcIm
        '
        Me.cqcIm.BackColor = System.Drawing.Color.White
        Me.cqcIm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcIm.ForeColor = System.Drawing.Color.Black
        Me.cqcIm.Location = New System.Drawing.Point(144, 400)
        Me.cqcIm.Name = "cqcIm"
        Me.cqcIm.Size = New System.Drawing.Size(59, 25)
        Me.cqcIm.TabIndex = 195
        Me.cqcIm.Tag = ""
        Me.cqcIm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.cqcIm, "Iscritti corsi 'INIZIALE MERCI' ACCELERATO-ORDINARIO")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(52, 475)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 19)
        Me.Label29.TabIndex = 194
        Me.Label29.Text = "RINNOVI"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(29, 443)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(109, 19)
        Me.Label28.TabIndex = 193
        Me.Label28.Text = "ESTENSIONE"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(59, 406)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 19)
        Me.Label27.TabIndex = 192
        Me.Label27.Text = "INIZIALE"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(11, 375)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(119, 22)
        Me.Label26.TabIndex = 191
        Me.Label26.Text = "CORSI CQC"
        '
        'lTK
        '
        Me.lTK.BackColor = System.Drawing.Color.White
        Me.lTK.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTK.ForeColor = System.Drawing.Color.Black
        Me.lTK.Location = New System.Drawing.Point(1074, 177)
        Me.lTK.Name = "lTK"
        Me.lTK.Size = New System.Drawing.Size(59, 25)
        Me.lTK.TabIndex = 188
        Me.lTK.Tag = "K"
        Me.lTK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTE
        '
        Me.lTE.BackColor = System.Drawing.Color.White
        Me.lTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTE.ForeColor = System.Drawing.Color.Black
        Me.lTE.Location = New System.Drawing.Point(1008, 177)
        Me.lTE.Name = "lTE"
        Me.lTE.Size = New System.Drawing.Size(59, 25)
        Me.lTE.TabIndex = 187
        Me.lTE.Tag = "E"
        Me.lTE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTD
        '
        Me.lTD.BackColor = System.Drawing.Color.White
        Me.lTD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTD.ForeColor = System.Drawing.Color.Black
        Me.lTD.Location = New System.Drawing.Point(942, 177)
        Me.lTD.Name = "lTD"
        Me.lTD.Size = New System.Drawing.Size(59, 25)
        Me.lTD.TabIndex = 186
        Me.lTD.Tag = "D"
        Me.lTD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTD1
        '
        Me.lTD1.BackColor = System.Drawing.Color.White
        Me.lTD1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTD1.ForeColor = System.Drawing.Color.Black
        Me.lTD1.Location = New System.Drawing.Point(876, 177)
        Me.lTD1.Name = "lTD1"
        Me.lTD1.Size = New System.Drawing.Size(59, 25)
        Me.lTD1.TabIndex = 185
        Me.lTD1.Tag = "D1"
        Me.lTD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTC
        '
        Me.lTC.BackColor = System.Drawing.Color.White
        Me.lTC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTC.ForeColor = System.Drawing.Color.Black
        Me.lTC.Location = New System.Drawing.Point(810, 177)
        Me.lTC.Name = "lTC"
        Me.lTC.Size = New System.Drawing.Size(59, 25)
        Me.lTC.TabIndex = 184
        Me.lTC.Tag = "C"
        Me.lTC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTC1
        '
        Me.lTC1.BackColor = System.Drawing.Color.White
        Me.lTC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTC1.ForeColor = System.Drawing.Color.Black
        Me.lTC1.Location = New System.Drawing.Point(744, 177)
        Me.lTC1.Name = "lTC1"
        Me.lTC1.Size = New System.Drawing.Size(59, 25)
        Me.lTC1.TabIndex = 183
        Me.lTC1.Tag = "C1"
        Me.lTC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTEB
        '
        Me.lTEB.BackColor = System.Drawing.Color.White
        Me.lTEB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTEB.ForeColor = System.Drawing.Color.Black
        Me.lTEB.Location = New System.Drawing.Point(678, 177)
        Me.lTEB.Name = "lTEB"
        Me.lTEB.Size = New System.Drawing.Size(59, 25)
        Me.lTEB.TabIndex = 182
        Me.lTEB.Tag = "B"
        Me.lTEB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTB
        '
        Me.lTB.BackColor = System.Drawing.Color.White
        Me.lTB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTB.ForeColor = System.Drawing.Color.Black
        Me.lTB.Location = New System.Drawing.Point(612, 177)
        Me.lTB.Name = "lTB"
        Me.lTB.Size = New System.Drawing.Size(59, 25)
        Me.lTB.TabIndex = 181
        Me.lTB.Tag = "B"
        Me.lTB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTEA
        '
        Me.lTEA.BackColor = System.Drawing.Color.White
        Me.lTEA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTEA.ForeColor = System.Drawing.Color.Black
        Me.lTEA.Location = New System.Drawing.Point(546, 177)
        Me.lTEA.Name = "lTEA"
        Me.lTEA.Size = New System.Drawing.Size(59, 25)
        Me.lTEA.TabIndex = 180
        Me.lTEA.Tag = "A"
        Me.lTEA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTEA2
        '
        Me.lTEA2.BackColor = System.Drawing.Color.White
        Me.lTEA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTEA2.ForeColor = System.Drawing.Color.Black
        Me.lTEA2.Location = New System.Drawing.Point(480, 177)
        Me.lTEA2.Name = "lTEA2"
        Me.lTEA2.Size = New System.Drawing.Size(59, 25)
        Me.lTEA2.TabIndex = 179
        Me.lTEA2.Tag = "A2"
        Me.lTEA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTA
        '
        Me.lTA.BackColor = System.Drawing.Color.White
        Me.lTA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTA.ForeColor = System.Drawing.Color.Black
        Me.lTA.Location = New System.Drawing.Point(414, 177)
        Me.lTA.Name = "lTA"
        Me.lTA.Size = New System.Drawing.Size(59, 25)
        Me.lTA.TabIndex = 178
        Me.lTA.Tag = "A"
        Me.lTA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTA2
        '
        Me.lTA2.BackColor = System.Drawing.Color.White
        Me.lTA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTA2.ForeColor = System.Drawing.Color.Black
        Me.lTA2.Location = New System.Drawing.Point(348, 177)
        Me.lTA2.Name = "lTA2"
        Me.lTA2.Size = New System.Drawing.Size(59, 25)
        Me.lTA2.TabIndex = 177
        Me.lTA2.Tag = "A2"
        Me.lTA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTB1
        '
        Me.lTB1.BackColor = System.Drawing.Color.White
        Me.lTB1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTB1.ForeColor = System.Drawing.Color.Black
        Me.lTB1.Location = New System.Drawing.Point(282, 177)
        Me.lTB1.Name = "lTB1"
        Me.lTB1.Size = New System.Drawing.Size(59, 25)
        Me.lTB1.TabIndex = 176
        Me.lTB1.Tag = "B1"
        Me.lTB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTA1
        '
        Me.lTA1.BackColor = System.Drawing.Color.White
        Me.lTA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTA1.ForeColor = System.Drawing.Color.Black
        Me.lTA1.Location = New System.Drawing.Point(216, 177)
        Me.lTA1.Name = "lTA1"
        Me.lTA1.Size = New System.Drawing.Size(59, 25)
        Me.lTA1.TabIndex = 175
        Me.lTA1.Tag = "A1"
        Me.lTA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lTAM
        '
        Me.lTAM.BackColor = System.Drawing.Color.White
        Me.lTAM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTAM.ForeColor = System.Drawing.Color.Black
        Me.lTAM.Location = New System.Drawing.Point(150, 177)
        Me.lTAM.Name = "lTAM"
        Me.lTAM.Size = New System.Drawing.Size(59, 25)
        Me.lTAM.TabIndex = 174
        Me.lTAM.Tag = "AM"
        Me.lTAM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lKR
        '
        Me.lKR.BackColor = System.Drawing.Color.White
        Me.lKR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lKR.ForeColor = System.Drawing.Color.Black
        Me.lKR.Location = New System.Drawing.Point(1074, 141)
        Me.lKR.Name = "lKR"
        Me.lKR.Size = New System.Drawing.Size(59, 25)
        Me.lKR.TabIndex = 173
        Me.lKR.Tag = "K"
        Me.lKR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lER
        '
        Me.lER.BackColor = System.Drawing.Color.White
        Me.lER.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lER.ForeColor = System.Drawing.Color.Black
        Me.lER.Location = New System.Drawing.Point(1008, 141)
        Me.lER.Name = "lER"
        Me.lER.Size = New System.Drawing.Size(59, 25)
        Me.lER.TabIndex = 172
        Me.lER.Tag = "E"
        Me.lER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDR
        '
        Me.lDR.BackColor = System.Drawing.Color.White
        Me.lDR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDR.ForeColor = System.Drawing.Color.Black
        Me.lDR.Location = New System.Drawing.Point(942, 141)
        Me.lDR.Name = "lDR"
        Me.lDR.Size = New System.Drawing.Size(59, 25)
        Me.lDR.TabIndex = 171
        Me.lDR.Tag = "D"
        Me.lDR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lD1R
        '
        Me.lD1R.BackColor = System.Drawing.Color.White
        Me.lD1R.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lD1R.ForeColor = System.Drawing.Color.Black
        Me.lD1R.Location = New System.Drawing.Point(876, 141)
        Me.lD1R.Name = "lD1R"
        Me.lD1R.Size = New System.Drawing.Size(59, 25)
        Me.lD1R.TabIndex = 170
        Me.lD1R.Tag = "D1"
        Me.lD1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lCR
        '
        Me.lCR.BackColor = System.Drawing.Color.White
        Me.lCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCR.ForeColor = System.Drawing.Color.Black
        Me.lCR.Location = New System.Drawing.Point(810, 141)
        Me.lCR.Name = "lCR"
        Me.lCR.Size = New System.Drawing.Size(59, 25)
        Me.lCR.TabIndex = 169
        Me.lCR.Tag = "C"
        Me.lCR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lC1R
        '
        Me.lC1R.BackColor = System.Drawing.Color.White
        Me.lC1R.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lC1R.ForeColor = System.Drawing.Color.Black
        Me.lC1R.Location = New System.Drawing.Point(744, 141)
        Me.lC1R.Name = "lC1R"
        Me.lC1R.Size = New System.Drawing.Size(59, 25)
        Me.lC1R.TabIndex = 168
        Me.lC1R.Tag = "C1"
        Me.lC1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBR
        '
        Me.lBR.BackColor = System.Drawing.Color.White
        Me.lBR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBR.ForeColor = System.Drawing.Color.Black
        Me.lBR.Location = New System.Drawing.Point(612, 141)
        Me.lBR.Name = "lBR"
        Me.lBR.Size = New System.Drawing.Size(59, 25)
        Me.lBR.TabIndex = 166
        Me.lBR.Tag = "B"
        Me.lBR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lAR
        '
        Me.lAR.BackColor = System.Drawing.Color.White
        Me.lAR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAR.ForeColor = System.Drawing.Color.Black
        Me.lAR.Location = New System.Drawing.Point(414, 141)
        Me.lAR.Name = "lAR"
        Me.lAR.Size = New System.Drawing.Size(59, 25)
        Me.lAR.TabIndex = 163
        Me.lAR.Tag = "A"
        Me.lAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lA2R
        '
        Me.lA2R.BackColor = System.Drawing.Color.White
        Me.lA2R.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lA2R.ForeColor = System.Drawing.Color.Black
        Me.lA2R.Location = New System.Drawing.Point(348, 141)
        Me.lA2R.Name = "lA2R"
        Me.lA2R.Size = New System.Drawing.Size(59, 25)
        Me.lA2R.TabIndex = 162
        Me.lA2R.Tag = "A2"
        Me.lA2R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lB1R
        '
        Me.lB1R.BackColor = System.Drawing.Color.White
        Me.lB1R.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lB1R.ForeColor = System.Drawing.Color.Black
        Me.lB1R.Location = New System.Drawing.Point(282, 141)
        Me.lB1R.Name = "lB1R"
        Me.lB1R.Size = New System.Drawing.Size(59, 25)
        Me.lB1R.TabIndex = 161
        Me.lB1R.Tag = "B1"
        Me.lB1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lA1R
        '
        Me.lA1R.BackColor = System.Drawing.Color.White
        Me.lA1R.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lA1R.ForeColor = System.Drawing.Color.Black
        Me.lA1R.Location = New System.Drawing.Point(216, 141)
        Me.lA1R.Name = "lA1R"
        Me.lA1R.Size = New System.Drawing.Size(59, 25)
        Me.lA1R.TabIndex = 160
        Me.lA1R.Tag = "A1"
        Me.lA1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lAMR
        '
        Me.lAMR.BackColor = System.Drawing.Color.White
        Me.lAMR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAMR.ForeColor = System.Drawing.Color.Black
        Me.lAMR.Location = New System.Drawing.Point(150, 141)
        Me.lAMR.Name = "lAMR"
        Me.lAMR.Size = New System.Drawing.Size(59, 25)
        Me.lAMR.TabIndex = 159
        Me.lAMR.Tag = "AM"
        Me.lAMR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDP
        '
        Me.lDP.BackColor = System.Drawing.Color.White
        Me.lDP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDP.ForeColor = System.Drawing.Color.Black
        Me.lDP.Location = New System.Drawing.Point(942, 103)
        Me.lDP.Name = "lDP"
        Me.lDP.Size = New System.Drawing.Size(59, 25)
        Me.lDP.TabIndex = 156
        Me.lDP.Tag = "D"
        Me.lDP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lD1P
        '
        Me.lD1P.BackColor = System.Drawing.Color.White
        Me.lD1P.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lD1P.ForeColor = System.Drawing.Color.Black
        Me.lD1P.Location = New System.Drawing.Point(876, 103)
        Me.lD1P.Name = "lD1P"
        Me.lD1P.Size = New System.Drawing.Size(59, 25)
        Me.lD1P.TabIndex = 155
        Me.lD1P.Tag = "D1"
        Me.lD1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lCP
        '
        Me.lCP.BackColor = System.Drawing.Color.White
        Me.lCP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCP.ForeColor = System.Drawing.Color.Black
        Me.lCP.Location = New System.Drawing.Point(810, 103)
        Me.lCP.Name = "lCP"
        Me.lCP.Size = New System.Drawing.Size(59, 25)
        Me.lCP.TabIndex = 154
        Me.lCP.Tag = "C"
        Me.lCP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lC1P
        '
        Me.lC1P.BackColor = System.Drawing.Color.White
        Me.lC1P.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lC1P.ForeColor = System.Drawing.Color.Black
        Me.lC1P.Location = New System.Drawing.Point(744, 103)
        Me.lC1P.Name = "lC1P"
        Me.lC1P.Size = New System.Drawing.Size(59, 25)
        Me.lC1P.TabIndex = 153
        Me.lC1P.Tag = "C1"
        Me.lC1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBP
        '
        Me.lBP.BackColor = System.Drawing.Color.White
        Me.lBP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBP.ForeColor = System.Drawing.Color.Black
        Me.lBP.Location = New System.Drawing.Point(612, 103)
        Me.lBP.Name = "lBP"
        Me.lBP.Size = New System.Drawing.Size(59, 25)
        Me.lBP.TabIndex = 151
        Me.lBP.Tag = "B"
        Me.lBP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lAP
        '
        Me.lAP.BackColor = System.Drawing.Color.White
        Me.lAP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAP.ForeColor = System.Drawing.Color.Black
        Me.lAP.Location = New System.Drawing.Point(414, 103)
        Me.lAP.Name = "lAP"
        Me.lAP.Size = New System.Drawing.Size(59, 25)
        Me.lAP.TabIndex = 148
        Me.lAP.Tag = "A"
        Me.lAP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lA2P
        '
        Me.lA2P.BackColor = System.Drawing.Color.White
        Me.lA2P.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lA2P.ForeColor = System.Drawing.Color.Black
        Me.lA2P.Location = New System.Drawing.Point(348, 103)
        Me.lA2P.Name = "lA2P"
        Me.lA2P.Size = New System.Drawing.Size(59, 25)
        Me.lA2P.TabIndex = 147
        Me.lA2P.Tag = "A2"
        Me.lA2P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lB1P
        '
        Me.lB1P.BackColor = System.Drawing.Color.White
        Me.lB1P.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lB1P.ForeColor = System.Drawing.Color.Black
        Me.lB1P.Location = New System.Drawing.Point(282, 103)
        Me.lB1P.Name = "lB1P"
        Me.lB1P.Size = New System.Drawing.Size(59, 25)
        Me.lB1P.TabIndex = 146
        Me.lB1P.Tag = "B1"
        Me.lB1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lA1P
        '
        Me.lA1P.BackColor = System.Drawing.Color.White
        Me.lA1P.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lA1P.ForeColor = System.Drawing.Color.Black
        Me.lA1P.Location = New System.Drawing.Point(216, 103)
        Me.lA1P.Name = "lA1P"
        Me.lA1P.Size = New System.Drawing.Size(59, 25)
        Me.lA1P.TabIndex = 145
        Me.lA1P.Tag = "A1"
        Me.lA1P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lAMP
        '
        Me.lAMP.BackColor = System.Drawing.Color.White
        Me.lAMP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAMP.ForeColor = System.Drawing.Color.Black
        Me.lAMP.Location = New System.Drawing.Point(150, 103)
        Me.lAMP.Name = "lAMP"
        Me.lAMP.Size = New System.Drawing.Size(59, 25)
        Me.lAMP.TabIndex = 144
        Me.lAMP.Tag = "AM"
        Me.lAMP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lKI
        '
        Me.lKI.BackColor = System.Drawing.Color.White
        Me.lKI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lKI.ForeColor = System.Drawing.Color.Black
        Me.lKI.Location = New System.Drawing.Point(1074, 66)
        Me.lKI.Name = "lKI"
        Me.lKI.Size = New System.Drawing.Size(59, 25)
        Me.lKI.TabIndex = 143
        Me.lKI.Tag = "K"
        Me.lKI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEI
        '
        Me.lEI.BackColor = System.Drawing.Color.White
        Me.lEI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEI.ForeColor = System.Drawing.Color.Black
        Me.lEI.Location = New System.Drawing.Point(1008, 66)
        Me.lEI.Name = "lEI"
        Me.lEI.Size = New System.Drawing.Size(59, 25)
        Me.lEI.TabIndex = 142
        Me.lEI.Tag = "E"
        Me.lEI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lDI
        '
        Me.lDI.BackColor = System.Drawing.Color.White
        Me.lDI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDI.ForeColor = System.Drawing.Color.Black
        Me.lDI.Location = New System.Drawing.Point(942, 66)
        Me.lDI.Name = "lDI"
        Me.lDI.Size = New System.Drawing.Size(59, 25)
        Me.lDI.TabIndex = 141
        Me.lDI.Tag = "D"
        Me.lDI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lD1I
        '
        Me.lD1I.BackColor = System.Drawing.Color.White
        Me.lD1I.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lD1I.ForeColor = System.Drawing.Color.Black
        Me.lD1I.Location = New System.Drawing.Point(876, 66)
        Me.lD1I.Name = "lD1I"
        Me.lD1I.Size = New System.Drawing.Size(59, 25)
        Me.lD1I.TabIndex = 140
        Me.lD1I.Tag = "D1"
        Me.lD1I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lCI
        '
        Me.lCI.BackColor = System.Drawing.Color.White
        Me.lCI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCI.ForeColor = System.Drawing.Color.Black
        Me.lCI.Location = New System.Drawing.Point(810, 66)
        Me.lCI.Name = "lCI"
        Me.lCI.Size = New System.Drawing.Size(59, 25)
        Me.lCI.TabIndex = 139
        Me.lCI.Tag = "C"
        Me.lCI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lC1I
        '
        Me.lC1I.BackColor = System.Drawing.Color.White
        Me.lC1I.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lC1I.ForeColor = System.Drawing.Color.Black
        Me.lC1I.Location = New System.Drawing.Point(744, 66)
        Me.lC1I.Name = "lC1I"
        Me.lC1I.Size = New System.Drawing.Size(59, 25)
        Me.lC1I.TabIndex = 138
        Me.lC1I.Tag = "C1"
        Me.lC1I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEBI
        '
        Me.lEBI.BackColor = System.Drawing.Color.White
        Me.lEBI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEBI.ForeColor = System.Drawing.Color.Black
        Me.lEBI.Location = New System.Drawing.Point(678, 66)
        Me.lEBI.Name = "lEBI"
        Me.lEBI.Size = New System.Drawing.Size(59, 25)
        Me.lEBI.TabIndex = 137
        Me.lEBI.Tag = "B"
        Me.lEBI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lBI
        '
        Me.lBI.BackColor = System.Drawing.Color.White
        Me.lBI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBI.ForeColor = System.Drawing.Color.Black
        Me.lBI.Location = New System.Drawing.Point(612, 66)
        Me.lBI.Name = "lBI"
        Me.lBI.Size = New System.Drawing.Size(59, 25)
        Me.lBI.TabIndex = 136
        Me.lBI.Tag = "B"
        Me.lBI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEAI
        '
        Me.lEAI.BackColor = System.Drawing.Color.White
        Me.lEAI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEAI.ForeColor = System.Drawing.Color.Black
        Me.lEAI.Location = New System.Drawing.Point(546, 66)
        Me.lEAI.Name = "lEAI"
        Me.lEAI.Size = New System.Drawing.Size(59, 25)
        Me.lEAI.TabIndex = 135
        Me.lEAI.Tag = "A"
        Me.lEAI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lEA2I
        '
        Me.lEA2I.BackColor = System.Drawing.Color.White
        Me.lEA2I.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lEA2I.ForeColor = System.Drawing.Color.Black
        Me.lEA2I.Location = New System.Drawing.Point(480, 66)
        Me.lEA2I.Name = "lEA2I"
        Me.lEA2I.Size = New System.Drawing.Size(59, 25)
        Me.lEA2I.TabIndex = 134
        Me.lEA2I.Tag = "A2"
        Me.lEA2I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lAI
        '
        Me.lAI.BackColor = System.Drawing.Color.White
        Me.lAI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAI.ForeColor = System.Drawing.Color.Black
        Me.lAI.Location = New System.Drawing.Point(414, 66)
        Me.lAI.Name = "lAI"
        Me.lAI.Size = New System.Drawing.Size(59, 25)
        Me.lAI.TabIndex = 133
        Me.lAI.Tag = "A"
        Me.lAI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lA2I
        '
        Me.lA2I.BackColor = System.Drawing.Color.White
        Me.lA2I.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lA2I.ForeColor = System.Drawing.Color.Black
        Me.lA2I.Location = New System.Drawing.Point(348, 66)
        Me.lA2I.Name = "lA2I"
        Me.lA2I.Size = New System.Drawing.Size(59, 25)
        Me.lA2I.TabIndex = 132
        Me.lA2I.Tag = "A2"
        Me.lA2I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lB1I
        '
        Me.lB1I.BackColor = System.Drawing.Color.White
        Me.lB1I.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lB1I.ForeColor = System.Drawing.Color.Black
        Me.lB1I.Location = New System.Drawing.Point(282, 66)
        Me.lB1I.Name = "lB1I"
        Me.lB1I.Size = New System.Drawing.Size(59, 25)
        Me.lB1I.TabIndex = 131
        Me.lB1I.Tag = "B1"
        Me.lB1I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lA1I
        '
        Me.lA1I.BackColor = System.Drawing.Color.White
        Me.lA1I.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lA1I.ForeColor = System.Drawing.Color.Black
        Me.lA1I.Location = New System.Drawing.Point(216, 66)
        Me.lA1I.Name = "lA1I"
        Me.lA1I.Size = New System.Drawing.Size(59, 25)
        Me.lA1I.TabIndex = 130
        Me.lA1I.Tag = "A1"
        Me.lA1I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lAMI
        '
        Me.lAMI.BackColor = System.Drawing.Color.White
        Me.lAMI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAMI.ForeColor = System.Drawing.Color.Black
        Me.lAMI.Location = New System.Drawing.Point(150, 66)
        Me.lAMI.Name = "lAMI"
        Me.lAMI.Size = New System.Drawing.Size(59, 25)
        Me.lAMI.TabIndex = 0
        Me.lAMI.Tag = "AM"
        Me.lAMI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(44, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 22)
        Me.Label7.TabIndex = 113
        Me.Label7.Text = "TOTALI"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(1074, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 25)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "K"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(13, 145)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(117, 22)
        Me.Label24.TabIndex = 51
        Me.Label24.Text = "REVISIONE"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(8, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 22)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "PRIVATISTA"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Yellow
        Me.Label23.Location = New System.Drawing.Point(744, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 25)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "C1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.Location = New System.Drawing.Point(809, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 25)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "C"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(876, 41)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 25)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "D1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(942, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 25)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "D"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(1008, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 25)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "E"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(348, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 25)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "A2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(414, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 25)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "A"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(477, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 25)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "EST A2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(546, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 25)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "EST A"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(612, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 25)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "B"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(678, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 25)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "EST B"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(283, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 25)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "B1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(216, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 25)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "A1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(150, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 25)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "AM"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(30, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 22)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "INTERNO"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Yellow
        Me.Label55.Location = New System.Drawing.Point(641, 406)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 19)
        Me.Label55.TabIndex = 220
        Me.Label55.Text = "'B'"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lPuntiScon
        '
        Me.lPuntiScon.BackColor = System.Drawing.Color.White
        Me.lPuntiScon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPuntiScon.ForeColor = System.Drawing.Color.Black
        Me.lPuntiScon.Location = New System.Drawing.Point(746, 469)
        Me.lPuntiScon.Name = "lPuntiScon"
        Me.lPuntiScon.Size = New System.Drawing.Size(60, 25)
        Me.lPuntiScon.TabIndex = 223
        Me.lPuntiScon.Tag = ""
        Me.lPuntiScon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Yellow
        Me.Label30.Location = New System.Drawing.Point(638, 475)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 19)
        Me.Label30.TabIndex = 238
        Me.Label30.Text = "NON SPECIF."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupDettaglio
        '
        Me.GroupDettaglio.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupDettaglio.Controls.Add(Me.Panel1)
        Me.GroupDettaglio.Controls.Add(Me.Button2)
        Me.GroupDettaglio.Controls.Add(Me.PanselRinn)
        Me.GroupDettaglio.Controls.Add(Me.PanselConv)
        Me.GroupDettaglio.Controls.Add(Me.PanSelDup)
        Me.GroupDettaglio.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDettaglio.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDettaglio.Location = New System.Drawing.Point(12, 105)
        Me.GroupDettaglio.Name = "GroupDettaglio"
        Me.GroupDettaglio.Size = New System.Drawing.Size(1135, 495)
        Me.GroupDettaglio.TabIndex = 2
        Me.GroupDettaglio.TabStop = False
        Me.GroupDettaglio.Text = " Dettaglio Iscrizioni - "
        Me.GroupDettaglio.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lTotali)
        Me.Panel1.Controls.Add(Me.firma)
        Me.Panel1.Controls.Add(Me.foto)
        Me.Panel1.Controls.Add(Me.eleiscrittiDup)
        Me.Panel1.Controls.Add(Me.eleIscritti)
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(7, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1120, 377)
        Me.Panel1.TabIndex = 34
        '
        'lTotali
        '
        Me.lTotali.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotali.ForeColor = System.Drawing.Color.Yellow
        Me.lTotali.Location = New System.Drawing.Point(8, 331)
        Me.lTotali.Name = "lTotali"
        Me.lTotali.Size = New System.Drawing.Size(920, 49)
        Me.lTotali.TabIndex = 37
        Me.lTotali.Text = "VISUALIZZA : "
        Me.lTotali.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(943, 273)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 18
        Me.firma.TabStop = False
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(945, 62)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 17
        Me.foto.TabStop = False
        '
        'eleiscrittiDup
        '
        Me.eleiscrittiDup.AllowUserToAddRows = False
        Me.eleiscrittiDup.AllowUserToDeleteRows = False
        Me.eleiscrittiDup.AllowUserToResizeColumns = False
        Me.eleiscrittiDup.AllowUserToResizeRows = False
        Me.eleiscrittiDup.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleiscrittiDup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleiscrittiDup.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleiscrittiDup.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.eleiscrittiDup.ColumnHeadersHeight = 50
        Me.eleiscrittiDup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleiscrittiDup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcanddup, Me.ncoldup, Me.elecodautdup, Me.elecognomedup, Me.elenomedup, Me.eleduptipo, Me.elenregistrodup, Me.eleDataRegisdup, Me.eletipcqci, Me.elecqcrich, Me.eletipocorso, Me.eletipocorsopunti, Me.eleprotocollodup})
        Me.eleiscrittiDup.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.eleiscrittiDup.EnableHeadersVisualStyles = False
        Me.eleiscrittiDup.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleiscrittiDup.Location = New System.Drawing.Point(8, 20)
        Me.eleiscrittiDup.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleiscrittiDup.MultiSelect = False
        Me.eleiscrittiDup.Name = "eleiscrittiDup"
        Me.eleiscrittiDup.ReadOnly = True
        Me.eleiscrittiDup.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleiscrittiDup.RowHeadersVisible = False
        Me.eleiscrittiDup.RowTemplate.Height = 20
        Me.eleiscrittiDup.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleiscrittiDup.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleiscrittiDup.ShowCellErrors = False
        Me.eleiscrittiDup.Size = New System.Drawing.Size(920, 308)
        Me.eleiscrittiDup.StandardTab = True
        Me.eleiscrittiDup.TabIndex = 19
        '
        'codcanddup
        '
        Me.codcanddup.DataPropertyName = "cod_ana"
        Me.codcanddup.HeaderText = "codice"
        Me.codcanddup.Name = "codcanddup"
        Me.codcanddup.ReadOnly = True
        Me.codcanddup.Visible = False
        '
        'ncoldup
        '
        Me.ncoldup.DataPropertyName = "ordine"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ncoldup.DefaultCellStyle = DataGridViewCellStyle42
        Me.ncoldup.HeaderText = "N°"
        Me.ncoldup.Name = "ncoldup"
        Me.ncoldup.ReadOnly = True
        Me.ncoldup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ncoldup.Width = 50
        '
        'elecodautdup
        '
        Me.elecodautdup.DataPropertyName = "codautos"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle43.NullValue = Nothing
        Me.elecodautdup.DefaultCellStyle = DataGridViewCellStyle43
        Me.elecodautdup.HeaderText = "COD. AUTOS."
        Me.elecodautdup.Name = "elecodautdup"
        Me.elecodautdup.ReadOnly = True
        Me.elecodautdup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecodautdup.Width = 50
        '
        'elecognomedup
        '
        Me.elecognomedup.DataPropertyName = "cogn"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.elecognomedup.DefaultCellStyle = DataGridViewCellStyle44
        Me.elecognomedup.HeaderText = "COGNOME"
        Me.elecognomedup.Name = "elecognomedup"
        Me.elecognomedup.ReadOnly = True
        Me.elecognomedup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecognomedup.Width = 200
        '
        'elenomedup
        '
        Me.elenomedup.DataPropertyName = "nom"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.elenomedup.DefaultCellStyle = DataGridViewCellStyle45
        Me.elenomedup.HeaderText = "NOME"
        Me.elenomedup.Name = "elenomedup"
        Me.elenomedup.ReadOnly = True
        Me.elenomedup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenomedup.Width = 200
        '
        'eleduptipo
        '
        Me.eleduptipo.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleduptipo.DefaultCellStyle = DataGridViewCellStyle46
        Me.eleduptipo.HeaderText = "TIPO ISCRIZ."
        Me.eleduptipo.Name = "eleduptipo"
        Me.eleduptipo.ReadOnly = True
        Me.eleduptipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleduptipo.Width = 160
        '
        'elenregistrodup
        '
        Me.elenregistrodup.DataPropertyName = "nreg"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elenregistrodup.DefaultCellStyle = DataGridViewCellStyle47
        Me.elenregistrodup.HeaderText = "N° REGISTRO"
        Me.elenregistrodup.Name = "elenregistrodup"
        Me.elenregistrodup.ReadOnly = True
        Me.elenregistrodup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenregistrodup.Width = 70
        '
        'eleDataRegisdup
        '
        Me.eleDataRegisdup.DataPropertyName = "datareg"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleDataRegisdup.DefaultCellStyle = DataGridViewCellStyle48
        Me.eleDataRegisdup.HeaderText = "DATA REGISTRO"
        Me.eleDataRegisdup.Name = "eleDataRegisdup"
        Me.eleDataRegisdup.ReadOnly = True
        Me.eleDataRegisdup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleDataRegisdup.Width = 80
        '
        'eletipcqci
        '
        Me.eletipcqci.DataPropertyName = "tipocqc"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eletipcqci.DefaultCellStyle = DataGridViewCellStyle49
        Me.eletipcqci.HeaderText = "C.Q.C. POSSEDUTA"
        Me.eletipcqci.Name = "eletipcqci"
        Me.eletipcqci.ReadOnly = True
        Me.eletipcqci.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eletipcqci.Visible = False
        Me.eletipcqci.Width = 90
        '
        'elecqcrich
        '
        Me.elecqcrich.DataPropertyName = "cqcrich"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elecqcrich.DefaultCellStyle = DataGridViewCellStyle50
        Me.elecqcrich.HeaderText = "C.Q.C. RICHIESTA"
        Me.elecqcrich.Name = "elecqcrich"
        Me.elecqcrich.ReadOnly = True
        Me.elecqcrich.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecqcrich.Visible = False
        Me.elecqcrich.Width = 90
        '
        'eletipocorso
        '
        Me.eletipocorso.DataPropertyName = "rich"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eletipocorso.DefaultCellStyle = DataGridViewCellStyle51
        Me.eletipocorso.HeaderText = "TIPO CORSO"
        Me.eletipocorso.Name = "eletipocorso"
        Me.eletipocorso.ReadOnly = True
        Me.eletipocorso.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eletipocorso.Visible = False
        Me.eletipocorso.Width = 160
        '
        'eletipocorsopunti
        '
        Me.eletipocorsopunti.DataPropertyName = "rich"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eletipocorsopunti.DefaultCellStyle = DataGridViewCellStyle52
        Me.eletipocorsopunti.HeaderText = "TIPOLOGIA CORSO "
        Me.eletipocorsopunti.Name = "eletipocorsopunti"
        Me.eletipocorsopunti.ReadOnly = True
        Me.eletipocorsopunti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eletipocorsopunti.Visible = False
        Me.eletipocorsopunti.Width = 150
        '
        'eleprotocollodup
        '
        Me.eleprotocollodup.DataPropertyName = "protocollo"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleprotocollodup.DefaultCellStyle = DataGridViewCellStyle53
        Me.eleprotocollodup.HeaderText = "PROTOCOLLO"
        Me.eleprotocollodup.Name = "eleprotocollodup"
        Me.eleprotocollodup.ReadOnly = True
        Me.eleprotocollodup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleprotocollodup.Width = 90
        '
        'eleIscritti
        '
        Me.eleIscritti.AllowUserToAddRows = False
        Me.eleIscritti.AllowUserToDeleteRows = False
        Me.eleIscritti.AllowUserToResizeColumns = False
        Me.eleIscritti.AllowUserToResizeRows = False
        Me.eleIscritti.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleIscritti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleIscritti.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleIscritti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.eleIscritti.ColumnHeadersHeight = 50
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.elepatrich, Me.ncol, Me.eleCodaut, Me.eleCognome, Me.eleNome, Me.eleTipoIscrizione, Me.elemotrich, Me.elenregistro, Me.eleDataRegis, Me.eleprotocollo, Me.eleabilitazioni, Me.primoprotocollo, Me.protoaggiuntivi})
        Me.eleIscritti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.eleIscritti.EnableHeadersVisualStyles = False
        Me.eleIscritti.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleIscritti.Location = New System.Drawing.Point(8, 20)
        Me.eleIscritti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleIscritti.MultiSelect = False
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.ReadOnly = True
        Me.eleIscritti.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIscritti.RowHeadersVisible = False
        Me.eleIscritti.RowTemplate.Height = 20
        Me.eleIscritti.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.ShowCellErrors = False
        Me.eleIscritti.Size = New System.Drawing.Size(920, 308)
        Me.eleIscritti.StandardTab = True
        Me.eleIscritti.TabIndex = 0
        '
        'codcand
        '
        Me.codcand.DataPropertyName = "cod_ana"
        Me.codcand.HeaderText = "codice"
        Me.codcand.Name = "codcand"
        Me.codcand.ReadOnly = True
        Me.codcand.Visible = False
        '
        'elepatrich
        '
        Me.elepatrich.DataPropertyName = "patrich"
        Me.elepatrich.HeaderText = "patrich"
        Me.elepatrich.Name = "elepatrich"
        Me.elepatrich.ReadOnly = True
        Me.elepatrich.Visible = False
        '
        'ncol
        '
        Me.ncol.DataPropertyName = "ordine"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ncol.DefaultCellStyle = DataGridViewCellStyle55
        Me.ncol.HeaderText = "N°"
        Me.ncol.Name = "ncol"
        Me.ncol.ReadOnly = True
        Me.ncol.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ncol.Width = 45
        '
        'eleCodaut
        '
        Me.eleCodaut.DataPropertyName = "codautos"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle56.NullValue = Nothing
        Me.eleCodaut.DefaultCellStyle = DataGridViewCellStyle56
        Me.eleCodaut.HeaderText = "COD. AUTOS."
        Me.eleCodaut.Name = "eleCodaut"
        Me.eleCodaut.ReadOnly = True
        Me.eleCodaut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleCodaut.Width = 55
        '
        'eleCognome
        '
        Me.eleCognome.DataPropertyName = "cogn"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleCognome.DefaultCellStyle = DataGridViewCellStyle57
        Me.eleCognome.HeaderText = "COGNOME"
        Me.eleCognome.Name = "eleCognome"
        Me.eleCognome.ReadOnly = True
        Me.eleCognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleCognome.Width = 210
        '
        'eleNome
        '
        Me.eleNome.DataPropertyName = "nom"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleNome.DefaultCellStyle = DataGridViewCellStyle58
        Me.eleNome.HeaderText = "NOME"
        Me.eleNome.Name = "eleNome"
        Me.eleNome.ReadOnly = True
        Me.eleNome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleNome.Width = 210
        '
        'eleTipoIscrizione
        '
        Me.eleTipoIscrizione.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleTipoIscrizione.DefaultCellStyle = DataGridViewCellStyle59
        Me.eleTipoIscrizione.HeaderText = "TIPO ISCRIZ."
        Me.eleTipoIscrizione.Name = "eleTipoIscrizione"
        Me.eleTipoIscrizione.ReadOnly = True
        Me.eleTipoIscrizione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleTipoIscrizione.Width = 50
        '
        'elemotrich
        '
        Me.elemotrich.DataPropertyName = "motrich"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elemotrich.DefaultCellStyle = DataGridViewCellStyle60
        Me.elemotrich.HeaderText = "TIPO CORSO RICHIESTO"
        Me.elemotrich.Name = "elemotrich"
        Me.elemotrich.ReadOnly = True
        Me.elemotrich.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elemotrich.Visible = False
        Me.elemotrich.Width = 190
        '
        'elenregistro
        '
        Me.elenregistro.DataPropertyName = "nreg"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elenregistro.DefaultCellStyle = DataGridViewCellStyle61
        Me.elenregistro.HeaderText = "N° REGISTRO"
        Me.elenregistro.Name = "elenregistro"
        Me.elenregistro.ReadOnly = True
        Me.elenregistro.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenregistro.Width = 70
        '
        'eleDataRegis
        '
        Me.eleDataRegis.DataPropertyName = "datareg"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleDataRegis.DefaultCellStyle = DataGridViewCellStyle62
        Me.eleDataRegis.HeaderText = "DATA REGISTRO"
        Me.eleDataRegis.Name = "eleDataRegis"
        Me.eleDataRegis.ReadOnly = True
        Me.eleDataRegis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleDataRegis.Width = 80
        '
        'eleprotocollo
        '
        Me.eleprotocollo.DataPropertyName = "statino"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleprotocollo.DefaultCellStyle = DataGridViewCellStyle63
        Me.eleprotocollo.HeaderText = "PROTOCOLLO"
        Me.eleprotocollo.Name = "eleprotocollo"
        Me.eleprotocollo.ReadOnly = True
        Me.eleprotocollo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'eleabilitazioni
        '
        Me.eleabilitazioni.DataPropertyName = "abilitazioni"
        Me.eleabilitazioni.HeaderText = "Abilitazioni"
        Me.eleabilitazioni.Name = "eleabilitazioni"
        Me.eleabilitazioni.ReadOnly = True
        Me.eleabilitazioni.Visible = False
        '
        'primoprotocollo
        '
        Me.primoprotocollo.DataPropertyName = "primoprotocollo"
        Me.primoprotocollo.HeaderText = "primo protocollo"
        Me.primoprotocollo.Name = "primoprotocollo"
        Me.primoprotocollo.ReadOnly = True
        Me.primoprotocollo.Visible = False
        '
        'protoaggiuntivi
        '
        Me.protoaggiuntivi.DataPropertyName = "protoaggiuntivi"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.protoaggiuntivi.DefaultCellStyle = DataGridViewCellStyle64
        Me.protoaggiuntivi.HeaderText = "STATINI AGGIUNTIVI"
        Me.protoaggiuntivi.Name = "protoaggiuntivi"
        Me.protoaggiuntivi.ReadOnly = True
        Me.protoaggiuntivi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.protoaggiuntivi.Width = 80
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button2.BackgroundImage = My.Resources.Resources.BackP
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.CausesValidation = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 3
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(7, 425)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 67)
        Me.Button2.TabIndex = 33
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PanselRinn
        '
        Me.PanselRinn.Controls.Add(Me.Label69)
        Me.PanselRinn.Controls.Add(Me.cmbTipoRinn)
        Me.PanselRinn.Location = New System.Drawing.Point(255, 431)
        Me.PanselRinn.Name = "PanselRinn"
        Me.PanselRinn.Size = New System.Drawing.Size(624, 51)
        Me.PanselRinn.TabIndex = 40
        Me.PanselRinn.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(69, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(152, 24)
        Me.Label69.TabIndex = 36
        Me.Label69.Text = "VISUALIZZA : "
        '
        'cmbTipoRinn
        '
        Me.cmbTipoRinn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoRinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoRinn.FormattingEnabled = True
        Me.cmbTipoRinn.ItemHeight = 17
        Me.cmbTipoRinn.Items.AddRange(New Object() {"TUTTI", "SOLO PRIME FASI", "SOLO SECONDE FASI (ATTIVE)", "SOLO NON RINNOVABILI"})
        Me.cmbTipoRinn.Location = New System.Drawing.Point(227, 19)
        Me.cmbTipoRinn.Name = "cmbTipoRinn"
        Me.cmbTipoRinn.Size = New System.Drawing.Size(352, 25)
        Me.cmbTipoRinn.TabIndex = 35
        '
        'PanselConv
        '
        Me.PanselConv.Controls.Add(Me.Label67)
        Me.PanselConv.Controls.Add(Me.cmbTipoConv)
        Me.PanselConv.Location = New System.Drawing.Point(255, 431)
        Me.PanselConv.Name = "PanselConv"
        Me.PanselConv.Size = New System.Drawing.Size(624, 51)
        Me.PanselConv.TabIndex = 38
        Me.PanselConv.Visible = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(69, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(152, 24)
        Me.Label67.TabIndex = 36
        Me.Label67.Text = "VISUALIZZA : "
        '
        'cmbTipoConv
        '
        Me.cmbTipoConv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoConv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoConv.FormattingEnabled = True
        Me.cmbTipoConv.ItemHeight = 17
        Me.cmbTipoConv.Items.AddRange(New Object() {"TUTTE LE CONVERSIONI", "SOLO ESTERE", "SOLO MILITARI"})
        Me.cmbTipoConv.Location = New System.Drawing.Point(227, 19)
        Me.cmbTipoConv.Name = "cmbTipoConv"
        Me.cmbTipoConv.Size = New System.Drawing.Size(352, 25)
        Me.cmbTipoConv.TabIndex = 35
        '
        'PanSelDup
        '
        Me.PanSelDup.Controls.Add(Me.Label66)
        Me.PanSelDup.Controls.Add(Me.cmbTipoDup)
        Me.PanSelDup.Location = New System.Drawing.Point(255, 431)
        Me.PanSelDup.Name = "PanSelDup"
        Me.PanSelDup.Size = New System.Drawing.Size(624, 51)
        Me.PanSelDup.TabIndex = 37
        Me.PanSelDup.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(69, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(152, 24)
        Me.Label66.TabIndex = 36
        Me.Label66.Text = "VISUALIZZA : "
        '
        'cmbTipoDup
        '
        Me.cmbTipoDup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoDup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoDup.FormattingEnabled = True
        Me.cmbTipoDup.ItemHeight = 17
        Me.cmbTipoDup.Items.AddRange(New Object() {"TUTTI DUPLICATI", "SOLO RICLASSIFICAZIONI", "SOLO DETERIORAMENTO", "SOLO SMARRIMENTO", "SOLO DUPLICATO PATENTE"})
        Me.cmbTipoDup.Location = New System.Drawing.Point(227, 19)
        Me.cmbTipoDup.Name = "cmbTipoDup"
        Me.cmbTipoDup.Size = New System.Drawing.Size(352, 25)
        Me.cmbTipoDup.TabIndex = 35
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'finestraanteprima
        '
        Me.finestraanteprima.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.finestraanteprima.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.finestraanteprima.ClientSize = New System.Drawing.Size(400, 300)
        Me.finestraanteprima.Enabled = True
        Me.finestraanteprima.Icon = CType(resources.GetObject("finestraanteprima.Icon"), System.Drawing.Icon)
        Me.finestraanteprima.Name = "PrintPreviewDialog1"
        Me.finestraanteprima.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cod_ana"
        Me.DataGridViewTextBoxColumn1.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ordine"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "codautos"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cogn"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "nom"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "datan"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "DATA NASCITA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn7.HeaderText = "TIPO ISCRIZIONE"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 170
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "motrich"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn8.HeaderText = "TIPO CORSO RICHIESTO"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 190
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "datiscr"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn9.HeaderText = "DATA INSERIM."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "tipcqci"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn10.HeaderText = "CQC POSS."
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "cqcrich"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn11.HeaderText = "CQC RICH."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 160
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "categpat"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn12.HeaderText = "CATEG. PAT."
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "patrich"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn13.HeaderText = "PAT. RICH."
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "npatposs"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn14.HeaderText = "N° PAT. POSS."
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "piustatini"
        Me.DataGridViewTextBoxColumn15.HeaderText = "statini"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "protoaggiuntivi"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn16.HeaderText = "protocolli aggiuntivi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "codautos"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn17.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Width = 55
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ordine"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn18.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "codautos"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn19.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 50
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn20.HeaderText = "TIPO ISCRIZ."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "motrich"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn21.HeaderText = "TIPO CORSO RICHIESTO"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 190
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "n_registro"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn22.HeaderText = "N° REGISTRO"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "n_registro"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn23.HeaderText = "N°  REG."
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 60
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "datiscr"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn24.HeaderText = "DATA REGISTRO"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "abilitazioni"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn25.HeaderText = "Abilitazioni"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 160
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "primoprotocollo"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn26.HeaderText = "primo protocollo"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 150
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "protoaggiuntivi"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn27.HeaderText = "STATINI AGGIUNTIVI"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.Width = 80
        '
        'conteggi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1159, 690)
        Me.Controls.Add(Me.GroupDettaglio)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "conteggi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resoconto Iscrizioni"
        Me.base.ResumeLayout(False)
        Me.fraric.ResumeLayout(False)
        Me.fraric.PerformLayout()
        Me.groupConteggi.ResumeLayout(False)
        Me.groupConteggi.PerformLayout()
        Me.GroupDettaglio.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleiscrittiDup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanselRinn.ResumeLayout(False)
        Me.PanselRinn.PerformLayout()
        Me.PanselConv.ResumeLayout(False)
        Me.PanselConv.PerformLayout()
        Me.PanSelDup.ResumeLayout(False)
        Me.PanSelDup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
