Partial Class PRESENZECORSI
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PRESENZECORSI))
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
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.base = New System.Windows.Forms.Panel()
        Me.txtNomebreve = New GarbeTo.MyTextBox()
        Me.area = New GarbeTo.MyTextBox()
        Me.parte = New GarbeTo.MyTextBox()
        Me.dataavvio = New GarbeTo.MyTextBox()
        Me.tipolez = New GarbeTo.MyTextBox()
        Me.MyTextBox1 = New GarbeTo.MyTextBox()
        Me.duratanumero = New GarbeTo.MyTextBox()
        Me.txtfine = New GarbeTo.MyTextBox()
        Me.datalezione = New GarbeTo.MyTextBox()
        Me.BtnAss = New System.Windows.Forms.Button()
        Me.btnPres = New System.Windows.Forms.Button()
        Me.BtnStampa = New System.Windows.Forms.Button()
        Me.txtidcorso = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TXTidDETT = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.elePresenze = New System.Windows.Forms.DataGridView()
        Me.lezIdcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezidPresenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezregis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezPresente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lezAssente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.txtdocente = New GarbeTo.MyTextBox()
        Me.txtargomento = New GarbeTo.MyTextBox()
        Me.txtdurata = New GarbeTo.MyTextBox()
        Me.txtinizio = New GarbeTo.MyTextBox()
        Me.txtdatacorso = New GarbeTo.MyTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtTipoCorso = New GarbeTo.MyTextBox()
        Me.txtCodaut = New GarbeTo.MyTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtNcorso = New GarbeTo.MyTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.praAssociazioni = New System.Windows.Forms.DataGridView()
        Me.praidcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praiddett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praidpres = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praCogn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praNasc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praPresente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.praAssente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.praSvolta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.impostapagina = New System.Windows.Forms.PageSetupDialog()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.finestraanteprima = New PrintPreviewDialogStampa()
        Me.PresenzeSingolo = New System.Windows.Forms.DataGridView()
        Me.lezIdlezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.presCollettivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.presidcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezDataLezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezdatanumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezArgomento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezOrainizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezDurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEORIAoPRATICA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezDocente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prePres = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.preAss = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.preRec = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.base2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnConfInd = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.pradocente = New GarbeTo.MyTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.praArgomento = New GarbeTo.MyTextBox()
        Me.oraDurata = New GarbeTo.MyTextBox()
        Me.praoraini = New GarbeTo.MyTextBox()
        Me.praData = New GarbeTo.MyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labAssocia = New System.Windows.Forms.Label()
        Me.pPresenzePrat = New System.Windows.Forms.DataGridView()
        Me.pIdcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pIdDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pIdpresenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pAssocia = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.pAutos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pNreg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDataReg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pPresente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.pAssente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.pdatalezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pOraini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pduratanumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDurataPrevista = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.praselezionata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.testaSingolo = New System.Windows.Forms.Label()
        Me.base3 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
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
        Me.base.SuspendLayout()
        CType(Me.elePresenze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.praAssociazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresenzeSingolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base2.SuspendLayout()
        CType(Me.pPresenzePrat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base3.SuspendLayout()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Controls.Add(Me.txtNomebreve)
        Me.base.Controls.Add(Me.area)
        Me.base.Controls.Add(Me.parte)
        Me.base.Controls.Add(Me.dataavvio)
        Me.base.Controls.Add(Me.tipolez)
        Me.base.Controls.Add(Me.MyTextBox1)
        Me.base.Controls.Add(Me.duratanumero)
        Me.base.Controls.Add(Me.txtfine)
        Me.base.Controls.Add(Me.datalezione)
        Me.base.Controls.Add(Me.BtnAss)
        Me.base.Controls.Add(Me.btnPres)
        Me.base.Controls.Add(Me.BtnStampa)
        Me.base.Controls.Add(Me.txtidcorso)
        Me.base.Controls.Add(Me.Button2)
        Me.base.Controls.Add(Me.TXTidDETT)
        Me.base.Controls.Add(Me.Label2)
        Me.base.Controls.Add(Me.elePresenze)
        Me.base.Controls.Add(Me.btnAnnulla)
        Me.base.Controls.Add(Me.txtdocente)
        Me.base.Controls.Add(Me.txtargomento)
        Me.base.Controls.Add(Me.txtdurata)
        Me.base.Controls.Add(Me.txtinizio)
        Me.base.Controls.Add(Me.txtdatacorso)
        Me.base.Controls.Add(Me.Label27)
        Me.base.Controls.Add(Me.Label30)
        Me.base.Controls.Add(Me.Label29)
        Me.base.Controls.Add(Me.Label31)
        Me.base.Controls.Add(Me.Label28)
        Me.base.Controls.Add(Me.Label19)
        Me.base.Controls.Add(Me.txtTipoCorso)
        Me.base.Controls.Add(Me.txtCodaut)
        Me.base.Controls.Add(Me.Label18)
        Me.base.Controls.Add(Me.txtNcorso)
        Me.base.Controls.Add(Me.Label17)
        Me.base.Controls.Add(Me.praAssociazioni)
        Me.base.Location = New System.Drawing.Point(8, 2)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1066, 706)
        Me.base.TabIndex = 0
        '
        'txtNomebreve
        '
        Me.txtNomebreve.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomebreve.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNomebreve.Location = New System.Drawing.Point(246, 637)
        Me.txtNomebreve.LostFocusColor = System.Drawing.Color.White
        Me.txtNomebreve.MaxLength = 4
        Me.txtNomebreve.Name = "txtNomebreve"
        Me.txtNomebreve.ReadOnly = True
        Me.txtNomebreve.Size = New System.Drawing.Size(97, 26)
        Me.txtNomebreve.TabIndex = 150
        Me.txtNomebreve.Visible = False
        '
        'area
        '
        Me.area.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.area.GotFocusColor = System.Drawing.Color.Yellow
        Me.area.Location = New System.Drawing.Point(256, 569)
        Me.area.LostFocusColor = System.Drawing.Color.White
        Me.area.MaxLength = 4
        Me.area.Name = "area"
        Me.area.ReadOnly = True
        Me.area.Size = New System.Drawing.Size(97, 26)
        Me.area.TabIndex = 149
        Me.area.Visible = False
        '
        'parte
        '
        Me.parte.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.parte.GotFocusColor = System.Drawing.Color.Yellow
        Me.parte.Location = New System.Drawing.Point(130, 569)
        Me.parte.LostFocusColor = System.Drawing.Color.White
        Me.parte.MaxLength = 4
        Me.parte.Name = "parte"
        Me.parte.ReadOnly = True
        Me.parte.Size = New System.Drawing.Size(97, 26)
        Me.parte.TabIndex = 148
        Me.parte.Visible = False
        '
        'dataavvio
        '
        Me.dataavvio.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataavvio.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataavvio.Location = New System.Drawing.Point(267, 350)
        Me.dataavvio.LostFocusColor = System.Drawing.Color.White
        Me.dataavvio.MaxLength = 4
        Me.dataavvio.Name = "dataavvio"
        Me.dataavvio.ReadOnly = True
        Me.dataavvio.Size = New System.Drawing.Size(97, 26)
        Me.dataavvio.TabIndex = 147
        Me.dataavvio.Visible = False
        '
        'tipolez
        '
        Me.tipolez.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipolez.GotFocusColor = System.Drawing.Color.Yellow
        Me.tipolez.Location = New System.Drawing.Point(220, 20)
        Me.tipolez.LostFocusColor = System.Drawing.Color.White
        Me.tipolez.MaxLength = 4
        Me.tipolez.Name = "tipolez"
        Me.tipolez.ReadOnly = True
        Me.tipolez.Size = New System.Drawing.Size(97, 26)
        Me.tipolez.TabIndex = 146
        Me.tipolez.Visible = False
        '
        'MyTextBox1
        '
        Me.MyTextBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyTextBox1.GotFocusColor = System.Drawing.Color.Yellow
        Me.MyTextBox1.Location = New System.Drawing.Point(22, 325)
        Me.MyTextBox1.LostFocusColor = System.Drawing.Color.White
        Me.MyTextBox1.MaxLength = 4
        Me.MyTextBox1.Name = "MyTextBox1"
        Me.MyTextBox1.ReadOnly = True
        Me.MyTextBox1.Size = New System.Drawing.Size(97, 26)
        Me.MyTextBox1.TabIndex = 145
        Me.MyTextBox1.Visible = False
        '
        'duratanumero
        '
        Me.duratanumero.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duratanumero.GotFocusColor = System.Drawing.Color.Yellow
        Me.duratanumero.Location = New System.Drawing.Point(335, 309)
        Me.duratanumero.LostFocusColor = System.Drawing.Color.White
        Me.duratanumero.MaxLength = 4
        Me.duratanumero.Name = "duratanumero"
        Me.duratanumero.ReadOnly = True
        Me.duratanumero.Size = New System.Drawing.Size(71, 26)
        Me.duratanumero.TabIndex = 144
        Me.duratanumero.Visible = False
        '
        'txtfine
        '
        Me.txtfine.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfine.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtfine.Location = New System.Drawing.Point(246, 306)
        Me.txtfine.LostFocusColor = System.Drawing.Color.White
        Me.txtfine.MaxLength = 4
        Me.txtfine.Name = "txtfine"
        Me.txtfine.ReadOnly = True
        Me.txtfine.Size = New System.Drawing.Size(71, 26)
        Me.txtfine.TabIndex = 140
        Me.txtfine.Visible = False
        '
        'datalezione
        '
        Me.datalezione.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datalezione.GotFocusColor = System.Drawing.Color.Yellow
        Me.datalezione.Location = New System.Drawing.Point(61, 9)
        Me.datalezione.LostFocusColor = System.Drawing.Color.White
        Me.datalezione.MaxLength = 4
        Me.datalezione.Name = "datalezione"
        Me.datalezione.ReadOnly = True
        Me.datalezione.Size = New System.Drawing.Size(97, 26)
        Me.datalezione.TabIndex = 139
        Me.datalezione.Visible = False
        '
        'BtnAss
        '
        Me.BtnAss.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAss.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAss.CausesValidation = False
        Me.BtnAss.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAss.FlatAppearance.BorderSize = 3
        Me.BtnAss.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAss.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAss.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAss.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAss.Location = New System.Drawing.Point(642, 598)
        Me.BtnAss.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnAss.Name = "BtnAss"
        Me.BtnAss.Size = New System.Drawing.Size(137, 58)
        Me.BtnAss.TabIndex = 10
        Me.BtnAss.Text = "TUTTI ASSENTI"
        Me.BtnAss.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnAss.UseVisualStyleBackColor = False
        '
        'btnPres
        '
        Me.btnPres.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnPres.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPres.CausesValidation = False
        Me.btnPres.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPres.FlatAppearance.BorderSize = 3
        Me.btnPres.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPres.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPres.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPres.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPres.Location = New System.Drawing.Point(444, 598)
        Me.btnPres.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPres.Name = "btnPres"
        Me.btnPres.Size = New System.Drawing.Size(137, 58)
        Me.btnPres.TabIndex = 9
        Me.btnPres.Text = "TUTTI PRESENTI"
        Me.btnPres.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPres.UseVisualStyleBackColor = False
        '
        'BtnStampa
        '
        Me.BtnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnStampa.BackgroundImage = My.Resources.Resources.stampante
        Me.BtnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnStampa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnStampa.FlatAppearance.BorderSize = 3
        Me.BtnStampa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnStampa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStampa.Location = New System.Drawing.Point(986, 638)
        Me.BtnStampa.Name = "BtnStampa"
        Me.BtnStampa.Size = New System.Drawing.Size(68, 68)
        Me.BtnStampa.TabIndex = 11
        Me.BtnStampa.UseVisualStyleBackColor = False
        '
        'txtidcorso
        '
        Me.txtidcorso.AutoSize = True
        Me.txtidcorso.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidcorso.ForeColor = System.Drawing.Color.White
        Me.txtidcorso.Location = New System.Drawing.Point(533, 339)
        Me.txtidcorso.Name = "txtidcorso"
        Me.txtidcorso.Size = New System.Drawing.Size(0, 22)
        Me.txtidcorso.TabIndex = 135
        Me.txtidcorso.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button2.BackgroundImage = My.Resources.Resources.conferma
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.CausesValidation = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 3
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(130, 638)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 68)
        Me.Button2.TabIndex = 13
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TXTidDETT
        '
        Me.TXTidDETT.AutoSize = True
        Me.TXTidDETT.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTidDETT.ForeColor = System.Drawing.Color.White
        Me.TXTidDETT.Location = New System.Drawing.Point(406, 3)
        Me.TXTidDETT.Name = "TXTidDETT"
        Me.TXTidDETT.Size = New System.Drawing.Size(0, 22)
        Me.TXTidDETT.TabIndex = 133
        Me.TXTidDETT.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(448, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(617, 42)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "ELENCO ALLIEVI - PRESENZE/ASSENZE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'elePresenze
        '
        Me.elePresenze.AllowUserToAddRows = False
        Me.elePresenze.AllowUserToDeleteRows = False
        Me.elePresenze.AllowUserToResizeColumns = False
        Me.elePresenze.AllowUserToResizeRows = False
        Me.elePresenze.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.elePresenze.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.elePresenze.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.elePresenze.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.elePresenze.ColumnHeadersHeight = 40
        Me.elePresenze.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.elePresenze.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.lezIdcand, Me.lezidPresenza, Me.lezCognome, Me.lezNome, Me.lezregis, Me.lezPresente, Me.lezAssente})
        Me.elePresenze.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elePresenze.DefaultCellStyle = DataGridViewCellStyle2
        Me.elePresenze.EnableHeadersVisualStyles = False
        Me.elePresenze.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.elePresenze.Location = New System.Drawing.Point(445, 57)
        Me.elePresenze.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.elePresenze.MultiSelect = False
        Me.elePresenze.Name = "elePresenze"
        Me.elePresenze.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.elePresenze.RowHeadersVisible = False
        Me.elePresenze.RowHeadersWidth = 40
        Me.elePresenze.RowTemplate.Height = 25
        Me.elePresenze.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elePresenze.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.elePresenze.ShowCellErrors = False
        Me.elePresenze.Size = New System.Drawing.Size(617, 538)
        Me.elePresenze.StandardTab = True
        Me.elePresenze.TabIndex = 131
        Me.elePresenze.TabStop = False
        '
        'lezIdcand
        '
        Me.lezIdcand.HeaderText = "idcandid"
        Me.lezIdcand.Name = "lezIdcand"
        Me.lezIdcand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezIdcand.Visible = False
        Me.lezIdcand.Width = 50
        '
        'lezidPresenza
        '
        Me.lezidPresenza.HeaderText = "idpresenza"
        Me.lezidPresenza.Name = "lezidPresenza"
        Me.lezidPresenza.Visible = False
        '
        'lezCognome
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezCognome.DefaultCellStyle = DataGridViewCellStyle3
        Me.lezCognome.HeaderText = "Cognome"
        Me.lezCognome.Name = "lezCognome"
        Me.lezCognome.ReadOnly = True
        Me.lezCognome.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezCognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezCognome.Width = 190
        '
        'lezNome
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezNome.DefaultCellStyle = DataGridViewCellStyle4
        Me.lezNome.HeaderText = "Nome"
        Me.lezNome.Name = "lezNome"
        Me.lezNome.ReadOnly = True
        Me.lezNome.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezNome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezNome.Width = 190
        '
        'lezregis
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezregis.DefaultCellStyle = DataGridViewCellStyle5
        Me.lezregis.HeaderText = "N° Registro"
        Me.lezregis.Name = "lezregis"
        Me.lezregis.Width = 85
        '
        'lezPresente
        '
        Me.lezPresente.HeaderText = "Presente"
        Me.lezPresente.Name = "lezPresente"
        Me.lezPresente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezPresente.Width = 70
        '
        'lezAssente
        '
        Me.lezAssente.HeaderText = "Assente"
        Me.lezAssente.Name = "lezAssente"
        Me.lezAssente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezAssente.Width = 70
        '
        'btnAnnulla
        '
        Me.btnAnnulla.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnnulla.BackgroundImage = My.Resources.Resources.annulla
        Me.btnAnnulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnulla.CausesValidation = False
        Me.btnAnnulla.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnnulla.FlatAppearance.BorderSize = 3
        Me.btnAnnulla.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnnulla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnulla.Location = New System.Drawing.Point(7, 638)
        Me.btnAnnulla.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(68, 68)
        Me.btnAnnulla.TabIndex = 12
        Me.btnAnnulla.UseVisualStyleBackColor = False
        '
        'txtdocente
        '
        Me.txtdocente.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdocente.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtdocente.Location = New System.Drawing.Point(130, 523)
        Me.txtdocente.LostFocusColor = System.Drawing.Color.White
        Me.txtdocente.MaxLength = 4
        Me.txtdocente.Name = "txtdocente"
        Me.txtdocente.ReadOnly = True
        Me.txtdocente.Size = New System.Drawing.Size(301, 26)
        Me.txtdocente.TabIndex = 7
        '
        'txtargomento
        '
        Me.txtargomento.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtargomento.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtargomento.Location = New System.Drawing.Point(20, 379)
        Me.txtargomento.LostFocusColor = System.Drawing.Color.White
        Me.txtargomento.MaxLength = 4
        Me.txtargomento.Multiline = True
        Me.txtargomento.Name = "txtargomento"
        Me.txtargomento.ReadOnly = True
        Me.txtargomento.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtargomento.Size = New System.Drawing.Size(413, 100)
        Me.txtargomento.TabIndex = 6
        '
        'txtdurata
        '
        Me.txtdurata.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdurata.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtdurata.Location = New System.Drawing.Point(333, 277)
        Me.txtdurata.LostFocusColor = System.Drawing.Color.White
        Me.txtdurata.MaxLength = 4
        Me.txtdurata.Name = "txtdurata"
        Me.txtdurata.ReadOnly = True
        Me.txtdurata.Size = New System.Drawing.Size(97, 26)
        Me.txtdurata.TabIndex = 5
        '
        'txtinizio
        '
        Me.txtinizio.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinizio.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtinizio.Location = New System.Drawing.Point(138, 277)
        Me.txtinizio.LostFocusColor = System.Drawing.Color.White
        Me.txtinizio.MaxLength = 4
        Me.txtinizio.Name = "txtinizio"
        Me.txtinizio.ReadOnly = True
        Me.txtinizio.Size = New System.Drawing.Size(71, 26)
        Me.txtinizio.TabIndex = 4
        '
        'txtdatacorso
        '
        Me.txtdatacorso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdatacorso.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtdatacorso.Location = New System.Drawing.Point(83, 210)
        Me.txtdatacorso.LostFocusColor = System.Drawing.Color.White
        Me.txtdatacorso.MaxLength = 4
        Me.txtdatacorso.Name = "txtdatacorso"
        Me.txtdatacorso.ReadOnly = True
        Me.txtdatacorso.Size = New System.Drawing.Size(348, 26)
        Me.txtdatacorso.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(14, 281)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(118, 22)
        Me.Label27.TabIndex = 115
        Me.Label27.Text = "ORA INIZIO"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(18, 354)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(140, 22)
        Me.Label30.TabIndex = 118
        Me.Label30.Text = "ARGOMENTO"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(242, 281)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 22)
        Me.Label29.TabIndex = 116
        Me.Label29.Text = "DURATA"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(18, 527)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(106, 22)
        Me.Label31.TabIndex = 119
        Me.Label31.Text = "DOCENTE"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(16, 214)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 22)
        Me.Label28.TabIndex = 114
        Me.Label28.Text = "DATA"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(15, 117)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 69)
        Me.Label19.TabIndex = 85
        Me.Label19.Text = "TIPO CORSO"
        '
        'txtTipoCorso
        '
        Me.txtTipoCorso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCorso.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTipoCorso.Location = New System.Drawing.Point(103, 117)
        Me.txtTipoCorso.LostFocusColor = System.Drawing.Color.White
        Me.txtTipoCorso.MaxLength = 4
        Me.txtTipoCorso.Multiline = True
        Me.txtTipoCorso.Name = "txtTipoCorso"
        Me.txtTipoCorso.ReadOnly = True
        Me.txtTipoCorso.Size = New System.Drawing.Size(327, 55)
        Me.txtTipoCorso.TabIndex = 2
        '
        'txtCodaut
        '
        Me.txtCodaut.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodaut.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCodaut.Location = New System.Drawing.Point(114, 57)
        Me.txtCodaut.LostFocusColor = System.Drawing.Color.White
        Me.txtCodaut.MaxLength = 4
        Me.txtCodaut.Name = "txtCodaut"
        Me.txtCodaut.ReadOnly = True
        Me.txtCodaut.Size = New System.Drawing.Size(66, 26)
        Me.txtCodaut.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(14, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 22)
        Me.Label18.TabIndex = 82
        Me.Label18.Text = "AUTOSC."
        '
        'txtNcorso
        '
        Me.txtNcorso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNcorso.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNcorso.Location = New System.Drawing.Point(313, 57)
        Me.txtNcorso.LostFocusColor = System.Drawing.Color.White
        Me.txtNcorso.MaxLength = 4
        Me.txtNcorso.Name = "txtNcorso"
        Me.txtNcorso.ReadOnly = True
        Me.txtNcorso.Size = New System.Drawing.Size(97, 26)
        Me.txtNcorso.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(201, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 22)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "N° CORSO"
        '
        'praAssociazioni
        '
        Me.praAssociazioni.AllowUserToAddRows = False
        Me.praAssociazioni.AllowUserToDeleteRows = False
        Me.praAssociazioni.AllowUserToResizeColumns = False
        Me.praAssociazioni.AllowUserToResizeRows = False
        Me.praAssociazioni.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.praAssociazioni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.praAssociazioni.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.praAssociazioni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.praAssociazioni.ColumnHeadersHeight = 40
        Me.praAssociazioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.praAssociazioni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.praidcand, Me.praiddett, Me.praidpres, Me.praCogn, Me.praNom, Me.praNasc, Me.praPresente, Me.praAssente, Me.praSvolta})
        Me.praAssociazioni.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.praAssociazioni.DefaultCellStyle = DataGridViewCellStyle7
        Me.praAssociazioni.EnableHeadersVisualStyles = False
        Me.praAssociazioni.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.praAssociazioni.Location = New System.Drawing.Point(445, 57)
        Me.praAssociazioni.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.praAssociazioni.MultiSelect = False
        Me.praAssociazioni.Name = "praAssociazioni"
        Me.praAssociazioni.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.praAssociazioni.RowHeadersVisible = False
        Me.praAssociazioni.RowHeadersWidth = 40
        Me.praAssociazioni.RowTemplate.Height = 25
        Me.praAssociazioni.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.praAssociazioni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.praAssociazioni.ShowCellErrors = False
        Me.praAssociazioni.Size = New System.Drawing.Size(617, 538)
        Me.praAssociazioni.StandardTab = True
        Me.praAssociazioni.TabIndex = 8
        Me.praAssociazioni.TabStop = False
        Me.praAssociazioni.Visible = False
        '
        'praidcand
        '
        Me.praidcand.HeaderText = "idcandid"
        Me.praidcand.Name = "praidcand"
        Me.praidcand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.praidcand.Visible = False
        Me.praidcand.Width = 50
        '
        'praiddett
        '
        Me.praiddett.HeaderText = "idlezione"
        Me.praiddett.Name = "praiddett"
        Me.praiddett.Visible = False
        '
        'praidpres
        '
        Me.praidpres.HeaderText = "idpresenza"
        Me.praidpres.Name = "praidpres"
        Me.praidpres.Visible = False
        '
        'praCogn
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.praCogn.DefaultCellStyle = DataGridViewCellStyle8
        Me.praCogn.HeaderText = "Cognome"
        Me.praCogn.Name = "praCogn"
        Me.praCogn.ReadOnly = True
        Me.praCogn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.praCogn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.praCogn.Width = 170
        '
        'praNom
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.praNom.DefaultCellStyle = DataGridViewCellStyle9
        Me.praNom.HeaderText = "Nome"
        Me.praNom.Name = "praNom"
        Me.praNom.ReadOnly = True
        Me.praNom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.praNom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.praNom.Width = 170
        '
        'praNasc
        '
        Me.praNasc.HeaderText = "Data Nascita"
        Me.praNasc.Name = "praNasc"
        Me.praNasc.Width = 80
        '
        'praPresente
        '
        Me.praPresente.HeaderText = "Pres."
        Me.praPresente.Name = "praPresente"
        Me.praPresente.ReadOnly = True
        Me.praPresente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.praPresente.Width = 40
        '
        'praAssente
        '
        Me.praAssente.HeaderText = "Ass."
        Me.praAssente.Name = "praAssente"
        Me.praAssente.ReadOnly = True
        Me.praAssente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.praAssente.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.praAssente.Width = 40
        '
        'praSvolta
        '
        Me.praSvolta.HeaderText = "Data Lezione - Durata"
        Me.praSvolta.Name = "praSvolta"
        Me.praSvolta.ReadOnly = True
        Me.praSvolta.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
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
        'PresenzeSingolo
        '
        Me.PresenzeSingolo.AllowUserToAddRows = False
        Me.PresenzeSingolo.AllowUserToDeleteRows = False
        Me.PresenzeSingolo.AllowUserToResizeColumns = False
        Me.PresenzeSingolo.AllowUserToResizeRows = False
        Me.PresenzeSingolo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PresenzeSingolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PresenzeSingolo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PresenzeSingolo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.PresenzeSingolo.ColumnHeadersHeight = 40
        Me.PresenzeSingolo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.PresenzeSingolo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.lezIdlezione, Me.presCollettivo, Me.presidcand, Me.lezDataLezione, Me.lezdatanumero, Me.lezArgomento, Me.lezOrainizio, Me.lezDurata, Me.TEORIAoPRATICA, Me.lezDocente, Me.prePres, Me.preAss, Me.preRec})
        Me.PresenzeSingolo.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PresenzeSingolo.DefaultCellStyle = DataGridViewCellStyle11
        Me.PresenzeSingolo.EnableHeadersVisualStyles = False
        Me.PresenzeSingolo.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PresenzeSingolo.Location = New System.Drawing.Point(9, 135)
        Me.PresenzeSingolo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PresenzeSingolo.MultiSelect = False
        Me.PresenzeSingolo.Name = "PresenzeSingolo"
        Me.PresenzeSingolo.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.PresenzeSingolo.RowHeadersVisible = False
        Me.PresenzeSingolo.RowHeadersWidth = 40
        Me.PresenzeSingolo.RowTemplate.Height = 25
        Me.PresenzeSingolo.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PresenzeSingolo.ShowCellErrors = False
        Me.PresenzeSingolo.Size = New System.Drawing.Size(1066, 492)
        Me.PresenzeSingolo.StandardTab = True
        Me.PresenzeSingolo.TabIndex = 0
        Me.PresenzeSingolo.TabStop = False
        '
        'lezIdlezione
        '
        Me.lezIdlezione.HeaderText = "Column1"
        Me.lezIdlezione.Name = "lezIdlezione"
        Me.lezIdlezione.Visible = False
        Me.lezIdlezione.Width = 30
        '
        'presCollettivo
        '
        Me.presCollettivo.HeaderText = "Column1"
        Me.presCollettivo.Name = "presCollettivo"
        Me.presCollettivo.Visible = False
        '
        'presidcand
        '
        Me.presidcand.HeaderText = "Column1"
        Me.presidcand.Name = "presidcand"
        Me.presidcand.Visible = False
        '
        'lezDataLezione
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezDataLezione.DefaultCellStyle = DataGridViewCellStyle12
        Me.lezDataLezione.HeaderText = "Data Lezione"
        Me.lezDataLezione.Name = "lezDataLezione"
        Me.lezDataLezione.ReadOnly = True
        Me.lezDataLezione.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezDataLezione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezDataLezione.Width = 240
        '
        'lezdatanumero
        '
        Me.lezdatanumero.HeaderText = "datanumero"
        Me.lezdatanumero.Name = "lezdatanumero"
        Me.lezdatanumero.Visible = False
        '
        'lezArgomento
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezArgomento.DefaultCellStyle = DataGridViewCellStyle13
        Me.lezArgomento.HeaderText = "Argomento"
        Me.lezArgomento.Name = "lezArgomento"
        Me.lezArgomento.ReadOnly = True
        Me.lezArgomento.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezArgomento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezArgomento.Width = 280
        '
        'lezOrainizio
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezOrainizio.DefaultCellStyle = DataGridViewCellStyle14
        Me.lezOrainizio.HeaderText = "Ora Inizo"
        Me.lezOrainizio.Name = "lezOrainizio"
        Me.lezOrainizio.ReadOnly = True
        Me.lezOrainizio.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezOrainizio.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezOrainizio.Width = 40
        '
        'lezDurata
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezDurata.DefaultCellStyle = DataGridViewCellStyle15
        Me.lezDurata.HeaderText = "Durata"
        Me.lezDurata.Name = "lezDurata"
        Me.lezDurata.ReadOnly = True
        Me.lezDurata.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezDurata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezDurata.Width = 60
        '
        'TEORIAoPRATICA
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEORIAoPRATICA.DefaultCellStyle = DataGridViewCellStyle16
        Me.TEORIAoPRATICA.HeaderText = "Tipo Lezione"
        Me.TEORIAoPRATICA.Name = "TEORIAoPRATICA"
        Me.TEORIAoPRATICA.ReadOnly = True
        Me.TEORIAoPRATICA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TEORIAoPRATICA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TEORIAoPRATICA.Width = 70
        '
        'lezDocente
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lezDocente.DefaultCellStyle = DataGridViewCellStyle17
        Me.lezDocente.HeaderText = "Docente"
        Me.lezDocente.Name = "lezDocente"
        Me.lezDocente.ReadOnly = True
        Me.lezDocente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lezDocente.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.lezDocente.Width = 220
        '
        'prePres
        '
        Me.prePres.HeaderText = "Presente"
        Me.prePres.Name = "prePres"
        Me.prePres.ReadOnly = True
        Me.prePres.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.prePres.Width = 65
        '
        'preAss
        '
        Me.preAss.HeaderText = "Assente"
        Me.preAss.Name = "preAss"
        Me.preAss.ReadOnly = True
        Me.preAss.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.preAss.Width = 65
        '
        'preRec
        '
        Me.preRec.HeaderText = "Recupero"
        Me.preRec.Name = "preRec"
        Me.preRec.ReadOnly = True
        Me.preRec.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.preRec.Visible = False
        Me.preRec.Width = 65
        '
        'btnBack
        '
        Me.btnBack.AutoSize = True
        Me.btnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBack.BackgroundImage = My.Resources.Resources.BackP
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.CausesValidation = False
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBack.FlatAppearance.BorderSize = 3
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(7, 637)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(68, 68)
        Me.btnBack.TabIndex = 0
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'base2
        '
        Me.base2.Controls.Add(Me.Label7)
        Me.base2.Controls.Add(Me.btnConfInd)
        Me.base2.Controls.Add(Me.Button3)
        Me.base2.Controls.Add(Me.pradocente)
        Me.base2.Controls.Add(Me.Label6)
        Me.base2.Controls.Add(Me.praArgomento)
        Me.base2.Controls.Add(Me.oraDurata)
        Me.base2.Controls.Add(Me.praoraini)
        Me.base2.Controls.Add(Me.praData)
        Me.base2.Controls.Add(Me.Label1)
        Me.base2.Controls.Add(Me.Label3)
        Me.base2.Controls.Add(Me.Label4)
        Me.base2.Controls.Add(Me.Label5)
        Me.base2.Controls.Add(Me.labAssocia)
        Me.base2.Controls.Add(Me.pPresenzePrat)
        Me.base2.Location = New System.Drawing.Point(9, 4)
        Me.base2.Name = "base2"
        Me.base2.Size = New System.Drawing.Size(1066, 703)
        Me.base2.TabIndex = 143
        Me.base2.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(15, 187)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1027, 27)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Selezionare/Deselezionare tramite la colonna 'Associa Lezione' il candidato a cui " &
    "associare questa lezione."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnConfInd
        '
        Me.btnConfInd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnConfInd.BackgroundImage = My.Resources.Resources.conferma
        Me.btnConfInd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConfInd.CausesValidation = False
        Me.btnConfInd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnConfInd.FlatAppearance.BorderSize = 3
        Me.btnConfInd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConfInd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnConfInd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfInd.Location = New System.Drawing.Point(123, 636)
        Me.btnConfInd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfInd.Name = "btnConfInd"
        Me.btnConfInd.Size = New System.Drawing.Size(68, 68)
        Me.btnConfInd.TabIndex = 2
        Me.btnConfInd.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button3.BackgroundImage = My.Resources.Resources.annulla
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.CausesValidation = False
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 3
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(9, 635)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 68)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = False
        '
        'pradocente
        '
        Me.pradocente.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pradocente.GotFocusColor = System.Drawing.Color.Yellow
        Me.pradocente.Location = New System.Drawing.Point(818, 101)
        Me.pradocente.LostFocusColor = System.Drawing.Color.White
        Me.pradocente.MaxLength = 0
        Me.pradocente.Name = "pradocente"
        Me.pradocente.ReadOnly = True
        Me.pradocente.Size = New System.Drawing.Size(207, 26)
        Me.pradocente.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(704, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 22)
        Me.Label6.TabIndex = 154
        Me.Label6.Text = "DOCENTE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'praArgomento
        '
        Me.praArgomento.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.praArgomento.GotFocusColor = System.Drawing.Color.Yellow
        Me.praArgomento.Location = New System.Drawing.Point(188, 105)
        Me.praArgomento.LostFocusColor = System.Drawing.Color.White
        Me.praArgomento.MaxLength = 0
        Me.praArgomento.Multiline = True
        Me.praArgomento.Name = "praArgomento"
        Me.praArgomento.ReadOnly = True
        Me.praArgomento.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.praArgomento.Size = New System.Drawing.Size(498, 45)
        Me.praArgomento.TabIndex = 3
        '
        'oraDurata
        '
        Me.oraDurata.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oraDurata.GotFocusColor = System.Drawing.Color.Yellow
        Me.oraDurata.Location = New System.Drawing.Point(765, 52)
        Me.oraDurata.LostFocusColor = System.Drawing.Color.White
        Me.oraDurata.MaxLength = 0
        Me.oraDurata.Name = "oraDurata"
        Me.oraDurata.ReadOnly = True
        Me.oraDurata.Size = New System.Drawing.Size(97, 26)
        Me.oraDurata.TabIndex = 2
        '
        'praoraini
        '
        Me.praoraini.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.praoraini.GotFocusColor = System.Drawing.Color.Yellow
        Me.praoraini.Location = New System.Drawing.Point(575, 53)
        Me.praoraini.LostFocusColor = System.Drawing.Color.White
        Me.praoraini.MaxLength = 0
        Me.praoraini.Name = "praoraini"
        Me.praoraini.ReadOnly = True
        Me.praoraini.Size = New System.Drawing.Size(71, 26)
        Me.praoraini.TabIndex = 1
        '
        'praData
        '
        Me.praData.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.praData.GotFocusColor = System.Drawing.Color.Yellow
        Me.praData.Location = New System.Drawing.Point(111, 53)
        Me.praData.LostFocusColor = System.Drawing.Color.White
        Me.praData.MaxLength = 0
        Me.praData.Name = "praData"
        Me.praData.ReadOnly = True
        Me.praData.Size = New System.Drawing.Size(319, 26)
        Me.praData.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(451, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 22)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "ORA INIZIO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(42, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 22)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "ARGOMENTO"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(671, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 22)
        Me.Label4.TabIndex = 148
        Me.Label4.Text = "DURATA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(42, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 22)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "DATA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labAssocia
        '
        Me.labAssocia.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labAssocia.ForeColor = System.Drawing.Color.Yellow
        Me.labAssocia.Location = New System.Drawing.Point(225, 7)
        Me.labAssocia.Name = "labAssocia"
        Me.labAssocia.Size = New System.Drawing.Size(617, 42)
        Me.labAssocia.TabIndex = 145
        Me.labAssocia.Text = "ASSOCIAZIONE LEZIONE PRATICA INDIVIDUALE"
        Me.labAssocia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pPresenzePrat
        '
        Me.pPresenzePrat.AllowUserToAddRows = False
        Me.pPresenzePrat.AllowUserToDeleteRows = False
        Me.pPresenzePrat.AllowUserToResizeColumns = False
        Me.pPresenzePrat.AllowUserToResizeRows = False
        Me.pPresenzePrat.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pPresenzePrat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pPresenzePrat.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.pPresenzePrat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.pPresenzePrat.ColumnHeadersHeight = 40
        Me.pPresenzePrat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.pPresenzePrat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pIdcand, Me.pIdDett, Me.pIdpresenza, Me.pAssocia, Me.pAutos, Me.pNreg, Me.pDataReg, Me.pCognome, Me.pNome, Me.pPresente, Me.pAssente, Me.pdatalezione, Me.pOraini, Me.pDurata, Me.pduratanumero, Me.pDurataPrevista, Me.praselezionata})
        Me.pPresenzePrat.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pPresenzePrat.DefaultCellStyle = DataGridViewCellStyle19
        Me.pPresenzePrat.EnableHeadersVisualStyles = False
        Me.pPresenzePrat.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pPresenzePrat.Location = New System.Drawing.Point(12, 217)
        Me.pPresenzePrat.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pPresenzePrat.MultiSelect = False
        Me.pPresenzePrat.Name = "pPresenzePrat"
        Me.pPresenzePrat.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.pPresenzePrat.RowHeadersVisible = False
        Me.pPresenzePrat.RowHeadersWidth = 40
        Me.pPresenzePrat.RowTemplate.Height = 25
        Me.pPresenzePrat.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pPresenzePrat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.pPresenzePrat.ShowCellErrors = False
        Me.pPresenzePrat.Size = New System.Drawing.Size(1042, 389)
        Me.pPresenzePrat.StandardTab = True
        Me.pPresenzePrat.TabIndex = 5
        Me.pPresenzePrat.TabStop = False
        '
        'pIdcand
        '
        Me.pIdcand.HeaderText = "idcandid"
        Me.pIdcand.Name = "pIdcand"
        Me.pIdcand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pIdcand.Visible = False
        Me.pIdcand.Width = 50
        '
        'pIdDett
        '
        Me.pIdDett.HeaderText = "idlezione"
        Me.pIdDett.Name = "pIdDett"
        Me.pIdDett.Visible = False
        '
        'pIdpresenza
        '
        Me.pIdpresenza.HeaderText = "idpresenza"
        Me.pIdpresenza.Name = "pIdpresenza"
        Me.pIdpresenza.Visible = False
        '
        'pAssocia
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.NullValue = False
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Black
        Me.pAssocia.DefaultCellStyle = DataGridViewCellStyle20
        Me.pAssocia.HeaderText = "Associa Lezione"
        Me.pAssocia.Name = "pAssocia"
        Me.pAssocia.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pAssocia.Width = 60
        '
        'pAutos
        '
        Me.pAutos.HeaderText = "Cod. Autosc."
        Me.pAutos.Name = "pAutos"
        Me.pAutos.ReadOnly = True
        Me.pAutos.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pAutos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pAutos.Width = 60
        '
        'pNreg
        '
        Me.pNreg.HeaderText = "N° Reg."
        Me.pNreg.Name = "pNreg"
        Me.pNreg.ReadOnly = True
        Me.pNreg.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pNreg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pNreg.Width = 60
        '
        'pDataReg
        '
        Me.pDataReg.HeaderText = "Data Reg."
        Me.pDataReg.Name = "pDataReg"
        Me.pDataReg.ReadOnly = True
        Me.pDataReg.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pDataReg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pDataReg.Width = 80
        '
        'pCognome
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pCognome.DefaultCellStyle = DataGridViewCellStyle21
        Me.pCognome.HeaderText = "Cognome"
        Me.pCognome.Name = "pCognome"
        Me.pCognome.ReadOnly = True
        Me.pCognome.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pCognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pCognome.Width = 190
        '
        'pNome
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pNome.DefaultCellStyle = DataGridViewCellStyle22
        Me.pNome.HeaderText = "Nome"
        Me.pNome.Name = "pNome"
        Me.pNome.ReadOnly = True
        Me.pNome.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pNome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pNome.Width = 190
        '
        'pPresente
        '
        Me.pPresente.HeaderText = "Presente"
        Me.pPresente.Name = "pPresente"
        Me.pPresente.ReadOnly = True
        Me.pPresente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pPresente.Width = 70
        '
        'pAssente
        '
        Me.pAssente.HeaderText = "Assente"
        Me.pAssente.Name = "pAssente"
        Me.pAssente.ReadOnly = True
        Me.pAssente.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pAssente.Width = 70
        '
        'pdatalezione
        '
        Me.pdatalezione.HeaderText = "Data Lezione "
        Me.pdatalezione.Name = "pdatalezione"
        Me.pdatalezione.ReadOnly = True
        Me.pdatalezione.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pdatalezione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pdatalezione.Width = 90
        '
        'pOraini
        '
        Me.pOraini.HeaderText = "Ora Inizio"
        Me.pOraini.Name = "pOraini"
        Me.pOraini.ReadOnly = True
        Me.pOraini.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pOraini.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pOraini.Width = 70
        '
        'pDurata
        '
        Me.pDurata.HeaderText = "Durata"
        Me.pDurata.Name = "pDurata"
        Me.pDurata.ReadOnly = True
        Me.pDurata.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pDurata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pDurata.Width = 80
        '
        'pduratanumero
        '
        Me.pduratanumero.HeaderText = "duratanumero"
        Me.pduratanumero.Name = "pduratanumero"
        Me.pduratanumero.Visible = False
        Me.pduratanumero.Width = 50
        '
        'pDurataPrevista
        '
        Me.pDurataPrevista.HeaderText = "durataprevista"
        Me.pDurataPrevista.Name = "pDurataPrevista"
        Me.pDurataPrevista.Visible = False
        Me.pDurataPrevista.Width = 50
        '
        'praselezionata
        '
        Me.praselezionata.HeaderText = "selezionata"
        Me.praselezionata.Name = "praselezionata"
        Me.praselezionata.Visible = False
        '
        'testaSingolo
        '
        Me.testaSingolo.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testaSingolo.ForeColor = System.Drawing.Color.Yellow
        Me.testaSingolo.Location = New System.Drawing.Point(11, 0)
        Me.testaSingolo.Name = "testaSingolo"
        Me.testaSingolo.Size = New System.Drawing.Size(1061, 50)
        Me.testaSingolo.TabIndex = 144
        Me.testaSingolo.Text = "ELENCO PRESENZE CANDIDATO : "
        Me.testaSingolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'base3
        '
        Me.base3.Controls.Add(Me.Label23)
        Me.base3.Controls.Add(Me.Label16)
        Me.base3.Controls.Add(Me.Label20)
        Me.base3.Controls.Add(Me.Label21)
        Me.base3.Controls.Add(Me.Label22)
        Me.base3.Controls.Add(Me.Label12)
        Me.base3.Controls.Add(Me.Label13)
        Me.base3.Controls.Add(Me.Label14)
        Me.base3.Controls.Add(Me.Label15)
        Me.base3.Controls.Add(Me.Label11)
        Me.base3.Controls.Add(Me.Label10)
        Me.base3.Controls.Add(Me.Label9)
        Me.base3.Controls.Add(Me.Label8)
        Me.base3.Controls.Add(Me.btnBack)
        Me.base3.Controls.Add(Me.PresenzeSingolo)
        Me.base3.Controls.Add(Me.testaSingolo)
        Me.base3.Location = New System.Drawing.Point(1, 2)
        Me.base3.Name = "base3"
        Me.base3.Size = New System.Drawing.Size(1085, 706)
        Me.base3.TabIndex = 145
        Me.base3.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(33, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(222, 19)
        Me.Label23.TabIndex = 157
        Me.Label23.Text = "= LEZIONE SENZA PRESENZA"
        Me.Label23.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(261, 673)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(238, 19)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "= RECUPERO SENZA PRESENZA"
        Me.Label16.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Yellow
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(202, 673)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 19)
        Me.Label20.TabIndex = 155
        Me.Label20.Text = "           "
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(177, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(222, 19)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "= LEZIONE SENZA PRESENZA"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(110, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 21)
        Me.Label22.TabIndex = 153
        Me.Label22.Text = "           "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(866, 673)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(196, 19)
        Me.Label12.TabIndex = 152
        Me.Label12.Text = "= ASSENTE AL RECUPERO"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Red
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(805, 673)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 19)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "           "
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(575, 673)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(205, 19)
        Me.Label14.TabIndex = 150
        Me.Label14.Text = "= PRESENTE AL RECUPERO"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Green
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(515, 673)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 19)
        Me.Label15.TabIndex = 149
        Me.Label15.Text = "           "
        Me.Label15.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(782, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 19)
        Me.Label11.TabIndex = 148
        Me.Label11.Text = "= ASSENTE ALLA LEZIONE"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.LightCoral
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(713, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 21)
        Me.Label10.TabIndex = 147
        Me.Label10.Text = "           "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(490, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(209, 19)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "= PRESENTE ALLA LEZIONE"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.LightGreen
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(423, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 21)
        Me.Label8.TabIndex = 145
        Me.Label8.Text = "           "
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "idcandid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "idpresenza"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 190
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 190
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn5.HeaderText = "Data Nasc."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 85
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn6.HeaderText = "tpresente"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 30
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn7.HeaderText = "tassente"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn8.HeaderText = "Data Lezione"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 240
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn9.HeaderText = "Argomento"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 240
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ora Inizo"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn11.HeaderText = "Durata"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn12.HeaderText = "Tipo Lezione"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn13.HeaderText = "Docente"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 220
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Data Nascita"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn15.HeaderText = "Data Lezione - Durata"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 240
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn16.HeaderText = "idcandid"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn17.HeaderText = "idpresenza"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn18.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 190
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn19.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 190
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn20.HeaderText = "Data Nasc."
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 85
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn21.HeaderText = "idcandid"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Visible = False
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "idlezione"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Visible = False
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "idpresenza"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn24.HeaderText = "Cod. Autosc."
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Visible = False
        Me.DataGridViewTextBoxColumn24.Width = 45
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn25.HeaderText = "N° Reg."
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 45
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn26.HeaderText = "Data Reg."
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn27.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 170
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn28.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 170
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn29.HeaderText = "Data Lezione "
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 80
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn30.HeaderText = "Ora Inizio"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn30.Visible = False
        Me.DataGridViewTextBoxColumn30.Width = 60
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Durata"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn31.Visible = False
        Me.DataGridViewTextBoxColumn31.Width = 70
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn32.HeaderText = "duratanumero"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn32.Visible = False
        Me.DataGridViewTextBoxColumn32.Width = 50
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn33.HeaderText = "durataprevista"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn33.Visible = False
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn34.HeaderText = "selezionata"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn34.Visible = False
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn35.HeaderText = "selezionata"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn35.Visible = False
        Me.DataGridViewTextBoxColumn35.Width = 60
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle52
        Me.DataGridViewTextBoxColumn36.HeaderText = "Docente"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn36.Width = 220
        '
        'PRESENZECORSI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1087, 711)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.base2)
        Me.Controls.Add(Me.base3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PRESENZECORSI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Presenze Corsi"
        Me.base.ResumeLayout(False)
        Me.base.PerformLayout()
        CType(Me.elePresenze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.praAssociazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresenzeSingolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.base2.ResumeLayout(False)
        Me.base2.PerformLayout()
        CType(Me.pPresenzePrat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.base3.ResumeLayout(False)
        Me.base3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
