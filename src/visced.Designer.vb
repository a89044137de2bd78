Partial Class visced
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(visced))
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
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupRicerca = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnAnteprima = New System.Windows.Forms.Button()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.esitooperazione = New System.Windows.Forms.Label()
        Me.prefprot = New System.Windows.Forms.MaskedTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tipoiscretichetta = New System.Windows.Forms.Label()
        Me.backCand = New System.Windows.Forms.Button()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TIPOISCR = New System.Windows.Forms.ComboBox()
        Me.GroupCQCPAT = New System.Windows.Forms.Panel()
        Me.labDia = New System.Windows.Forms.Label()
        Me.CQCPAT4 = New System.Windows.Forms.CheckBox()
        Me.CQCPAT3 = New System.Windows.Forms.CheckBox()
        Me.CQCPAT2 = New System.Windows.Forms.CheckBox()
        Me.CQCPAT1 = New System.Windows.Forms.CheckBox()
        Me.LABCQCPAT3 = New System.Windows.Forms.Label()
        Me.cognocqc = New GarbeTo.MyTextBox()
        Me.LABCQCPAT1 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.alpatcqc = New GarbeTo.MiaData()
        Me.dalpatcqc = New GarbeTo.MiaData()
        Me.LABCQCPAT6 = New System.Windows.Forms.Label()
        Me.LABCQCPAT5 = New System.Windows.Forms.Label()
        Me.ricstatorichpatcqc = New System.Windows.Forms.ComboBox()
        Me.LABCQCPAT4 = New System.Windows.Forms.Label()
        Me.ricpatentepatcqc = New GarbeTo.MyTextBox()
        Me.LABCQCPAT2 = New System.Windows.Forms.Label()
        Me.ricprotpatcqc = New System.Windows.Forms.MaskedTextBox()
        Me.ricstatorichpatcqccod = New System.Windows.Forms.ComboBox()
        Me.picDiacri = New System.Windows.Forms.PictureBox()
        Me.diacritico = New System.Windows.Forms.CheckBox()
        Me.GroupPatente = New System.Windows.Forms.Panel()
        Me.labPat = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.CHECKPAT3 = New System.Windows.Forms.CheckBox()
        Me.CHECKPAT2 = New System.Windows.Forms.CheckBox()
        Me.CHECKPAT1 = New System.Windows.Forms.CheckBox()
        Me.cognoPat = New GarbeTo.MyTextBox()
        Me.AlPat = New GarbeTo.MiaData()
        Me.dalPat = New GarbeTo.MiaData()
        Me.LABPAT5 = New System.Windows.Forms.Label()
        Me.LABPAT4 = New System.Windows.Forms.Label()
        Me.ricstatorichpat = New System.Windows.Forms.ComboBox()
        Me.LABPAT3 = New System.Windows.Forms.Label()
        Me.ricprotpat = New System.Windows.Forms.MaskedTextBox()
        Me.LABPAT1 = New System.Windows.Forms.Label()
        Me.LABPAT2 = New System.Windows.Forms.Label()
        Me.ricstatorichpatcod = New System.Windows.Forms.ComboBox()
        Me.picPat = New System.Windows.Forms.PictureBox()
        Me.diaPat = New System.Windows.Forms.CheckBox()
        Me.GroupCQCCARD = New System.Windows.Forms.Panel()
        Me.labCard = New System.Windows.Forms.Label()
        Me.CQCCARD4 = New System.Windows.Forms.CheckBox()
        Me.CQCCARD3 = New System.Windows.Forms.CheckBox()
        Me.CQCCARD2 = New System.Windows.Forms.CheckBox()
        Me.CQCCARD1 = New System.Windows.Forms.CheckBox()
        Me.LABCQCCARD3 = New System.Windows.Forms.Label()
        Me.cognocqccard = New GarbeTo.MyTextBox()
        Me.LABCQCCARD1 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.alpatcqccard = New GarbeTo.MiaData()
        Me.dalpatcqccard = New GarbeTo.MiaData()
        Me.LABCQCCARD6 = New System.Windows.Forms.Label()
        Me.LABCQCCARD5 = New System.Windows.Forms.Label()
        Me.ricstatorichcqccard = New System.Windows.Forms.ComboBox()
        Me.LABCQCCARD4 = New System.Windows.Forms.Label()
        Me.ricpatentecqccard = New GarbeTo.MyTextBox()
        Me.LABCQCCARD2 = New System.Windows.Forms.Label()
        Me.ricprotcqccard = New System.Windows.Forms.MaskedTextBox()
        Me.ricstatorichcqccardcod = New System.Windows.Forms.ComboBox()
        Me.picCard = New System.Windows.Forms.PictureBox()
        Me.diaCard = New System.Windows.Forms.CheckBox()
        Me.groupCM = New System.Windows.Forms.Panel()
        Me.ricstatorichCM2 = New System.Windows.Forms.ComboBox()
        Me.labcm5 = New System.Windows.Forms.Label()
        Me.ricidrichiesta = New GarbeTo.MyTextBox()
        Me.cm3 = New System.Windows.Forms.CheckBox()
        Me.cm2 = New System.Windows.Forms.CheckBox()
        Me.CM1 = New System.Windows.Forms.CheckBox()
        Me.labcm1 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.alCM = New GarbeTo.MiaData()
        Me.dalCM = New GarbeTo.MiaData()
        Me.labcm4 = New System.Windows.Forms.Label()
        Me.labcm3 = New System.Windows.Forms.Label()
        Me.ricstatorichCM = New System.Windows.Forms.ComboBox()
        Me.labcm2 = New System.Windows.Forms.Label()
        Me.ricstatorichCMcod = New System.Windows.Forms.ComboBox()
        Me.GroupBase = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupRinnovo = New System.Windows.Forms.Panel()
        Me.picRinn = New System.Windows.Forms.PictureBox()
        Me.labRinn = New System.Windows.Forms.Label()
        Me.diaRinn = New System.Windows.Forms.CheckBox()
        Me.RIN3 = New System.Windows.Forms.CheckBox()
        Me.RIN2 = New System.Windows.Forms.CheckBox()
        Me.RIN1 = New System.Windows.Forms.CheckBox()
        Me.cognoRinn = New GarbeTo.MyTextBox()
        Me.LABRIN1 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.AlRinn = New GarbeTo.MiaData()
        Me.DalRinn = New GarbeTo.MiaData()
        Me.LABRIN5 = New System.Windows.Forms.Label()
        Me.LABRIN4 = New System.Windows.Forms.Label()
        Me.ricstatorichrinn = New System.Windows.Forms.ComboBox()
        Me.LABRIN3 = New System.Windows.Forms.Label()
        Me.ricpatenterinn = New GarbeTo.MyTextBox()
        Me.LABRIN2 = New System.Windows.Forms.Label()
        Me.ricprotrinn = New System.Windows.Forms.MaskedTextBox()
        Me.ricstatorichrinncod = New System.Windows.Forms.ComboBox()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.GroupEsame = New System.Windows.Forms.Panel()
        Me.alesami = New GarbeTo.MiaData()
        Me.dalesami = New GarbeTo.MiaData()
        Me.labesa6 = New System.Windows.Forms.Label()
        Me.labesa5 = New System.Windows.Forms.Label()
        Me.ESAM4 = New System.Windows.Forms.CheckBox()
        Me.ESAM3 = New System.Windows.Forms.CheckBox()
        Me.ESAM2 = New System.Windows.Forms.CheckBox()
        Me.ESAM1 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.riccodfisc = New GarbeTo.MyTextBox()
        Me.ricpatente = New GarbeTo.MyTextBox()
        Me.LABESA1 = New System.Windows.Forms.Label()
        Me.ricstatorich = New System.Windows.Forms.ComboBox()
        Me.LABESA4 = New System.Windows.Forms.Label()
        Me.LABESA3 = New System.Windows.Forms.Label()
        Me.ricprot = New System.Windows.Forms.MaskedTextBox()
        Me.LABESA2 = New System.Windows.Forms.Label()
        Me.ricstatorichcod = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lRisultatiTOT = New System.Windows.Forms.Label()
        Me.eleRicerca = New System.Windows.Forms.DataGridView()
        Me.elenumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleautosc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprotocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidrichiesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELETIPOISCR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipcqc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatodata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elefirma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elefoto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleanomalia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleutente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepassword = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemctc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.base1 = New System.Windows.Forms.Panel()
        Me.REQUEST = New System.Windows.Forms.RichTextBox()
        Me.RESPONSE = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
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
        Me.GroupRicerca.SuspendLayout()
        Me.GroupCQCPAT.SuspendLayout()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPatente.SuspendLayout()
        CType(Me.picPat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupCQCCARD.SuspendLayout()
        CType(Me.picCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCM.SuspendLayout()
        Me.GroupBase.SuspendLayout()
        Me.GroupRinnovo.SuspendLayout()
        CType(Me.picRinn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupEsame.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.eleRicerca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attesa.SuspendLayout()
        Me.base1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(1039, 416)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(303, 270)
        Me.RichTextBox1.TabIndex = 37
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'GroupRicerca
        '
        Me.GroupRicerca.Controls.Add(Me.Button1)
        Me.GroupRicerca.Controls.Add(Me.BtnAnteprima)
        Me.GroupRicerca.Controls.Add(Me.btnStampa)
        Me.GroupRicerca.Controls.Add(Me.esitooperazione)
        Me.GroupRicerca.Controls.Add(Me.prefprot)
        Me.GroupRicerca.Controls.Add(Me.Label23)
        Me.GroupRicerca.Controls.Add(Me.tipoiscretichetta)
        Me.GroupRicerca.Controls.Add(Me.backCand)
        Me.GroupRicerca.Controls.Add(Me.codautos)
        Me.GroupRicerca.Controls.Add(Me.Label29)
        Me.GroupRicerca.Controls.Add(Me.Label36)
        Me.GroupRicerca.Controls.Add(Me.TIPOISCR)
        Me.GroupRicerca.Controls.Add(Me.groupCM)
        Me.GroupRicerca.Controls.Add(Me.GroupBase)
        Me.GroupRicerca.Controls.Add(Me.GroupRinnovo)
        Me.GroupRicerca.Controls.Add(Me.btmTrasm)
        Me.GroupRicerca.Controls.Add(Me.GroupEsame)
        Me.GroupRicerca.Controls.Add(Me.Panel2)
        Me.GroupRicerca.Controls.Add(Me.GroupCQCPAT)
        Me.GroupRicerca.Controls.Add(Me.GroupPatente)
        Me.GroupRicerca.Controls.Add(Me.GroupCQCCARD)
        Me.GroupRicerca.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupRicerca.ForeColor = System.Drawing.Color.Yellow
        Me.GroupRicerca.Location = New System.Drawing.Point(10, 0)
        Me.GroupRicerca.Name = "GroupRicerca"
        Me.GroupRicerca.Size = New System.Drawing.Size(982, 689)
        Me.GroupRicerca.TabIndex = 0
        Me.GroupRicerca.TabStop = False
        Me.GroupRicerca.Text = " Ricerca Pratiche Emesse On Line  "
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(677, 611)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(143, 68)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "recupera gli attuali"
        Me.ToolTip1.SetToolTip(Me.Button1, "Invio la richiesta al C.E.D. ")
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'BtnAnteprima
        '
        Me.BtnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAnteprima.FlatAppearance.BorderSize = 3
        Me.BtnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnteprima.Image = CType(resources.GetObject("BtnAnteprima.Image"), System.Drawing.Image)
        Me.BtnAnteprima.Location = New System.Drawing.Point(575, 611)
        Me.BtnAnteprima.Name = "BtnAnteprima"
        Me.BtnAnteprima.Size = New System.Drawing.Size(85, 68)
        Me.BtnAnteprima.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.BtnAnteprima, "Visualizza l'anteprima di stampa dell'elenco richieste trovate")
        Me.BtnAnteprima.UseVisualStyleBackColor = False
        '
        'btnStampa
        '
        Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStampa.Image = CType(resources.GetObject("btnStampa.Image"), System.Drawing.Image)
        Me.btnStampa.Location = New System.Drawing.Point(677, 611)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(85, 68)
        Me.btnStampa.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnStampa, "Stampa  l'elenco delle richieste trovate")
        Me.btnStampa.UseVisualStyleBackColor = False
        '
        'esitooperazione
        '
        Me.esitooperazione.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esitooperazione.ForeColor = System.Drawing.Color.Yellow
        Me.esitooperazione.Location = New System.Drawing.Point(118, 597)
        Me.esitooperazione.Name = "esitooperazione"
        Me.esitooperazione.Size = New System.Drawing.Size(421, 89)
        Me.esitooperazione.TabIndex = 58
        Me.esitooperazione.Text = "DOPPIO CLICK SULLA RICHIESTA PER VISUALIZZARLA"
        Me.esitooperazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.esitooperazione.Visible = False
        '
        'prefprot
        '
        Me.prefprot.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prefprot.Location = New System.Drawing.Point(274, 61)
        Me.prefprot.Name = "prefprot"
        Me.prefprot.Size = New System.Drawing.Size(42, 30)
        Me.prefprot.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(268, 39)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 19)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "MCTC"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipoiscretichetta
        '
        Me.tipoiscretichetta.AutoSize = True
        Me.tipoiscretichetta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoiscretichetta.ForeColor = System.Drawing.Color.White
        Me.tipoiscretichetta.Location = New System.Drawing.Point(326, 24)
        Me.tipoiscretichetta.Name = "tipoiscretichetta"
        Me.tipoiscretichetta.Size = New System.Drawing.Size(0, 19)
        Me.tipoiscretichetta.TabIndex = 46
        Me.tipoiscretichetta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'backCand
        '
        Me.backCand.AutoSize = True
        Me.backCand.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.backCand.BackgroundImage = CType(resources.GetObject("backCand.BackgroundImage"), System.Drawing.Image)
        Me.backCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.backCand.CausesValidation = False
        Me.backCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.backCand.FlatAppearance.BorderSize = 3
        Me.backCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.backCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.backCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backCand.Location = New System.Drawing.Point(12, 611)
        Me.backCand.Margin = New System.Windows.Forms.Padding(0)
        Me.backCand.Name = "backCand"
        Me.backCand.Size = New System.Drawing.Size(68, 68)
        Me.backCand.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.backCand, "Esce e torna al menù precedente")
        Me.backCand.UseVisualStyleBackColor = False
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 22
        Me.codautos.Items.AddRange(New Object() {"****"})
        Me.codautos.Location = New System.Drawing.Point(72, 61)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(81, 30)
        Me.codautos.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(37, 39)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(177, 19)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "CODICE AUTOSCUOLA"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(531, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(241, 19)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "TIPO RICHIESTA DA RICERCARE"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIPOISCR
        '
        Me.TIPOISCR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCR.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCR.FormattingEnabled = True
        Me.TIPOISCR.ItemHeight = 22
        Me.TIPOISCR.Items.AddRange(New Object() {"***** SELEZIONARE TIPO PRATICA *****", "CONSEGUIMENTO PATENTE PER ESAME", "DUPLICATO O CONVERSIONE PATENTE", "RINNOVI PATENTE", "PATENTI CQC (UTENTI ITALIANI)", "CQC CARD (UTENTI STRANIERI)", "CERTIFICATI MEDICI TELEMATICI"})
        Me.TIPOISCR.Location = New System.Drawing.Point(535, 61)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(408, 30)
        Me.TIPOISCR.TabIndex = 2
        '
        'GroupCQCPAT
        '
        Me.GroupCQCPAT.Controls.Add(Me.labDia)
        Me.GroupCQCPAT.Controls.Add(Me.CQCPAT4)
        Me.GroupCQCPAT.Controls.Add(Me.CQCPAT3)
        Me.GroupCQCPAT.Controls.Add(Me.CQCPAT2)
        Me.GroupCQCPAT.Controls.Add(Me.CQCPAT1)
        Me.GroupCQCPAT.Controls.Add(Me.LABCQCPAT3)
        Me.GroupCQCPAT.Controls.Add(Me.cognocqc)
        Me.GroupCQCPAT.Controls.Add(Me.LABCQCPAT1)
        Me.GroupCQCPAT.Controls.Add(Me.Label109)
        Me.GroupCQCPAT.Controls.Add(Me.alpatcqc)
        Me.GroupCQCPAT.Controls.Add(Me.dalpatcqc)
        Me.GroupCQCPAT.Controls.Add(Me.LABCQCPAT6)
        Me.GroupCQCPAT.Controls.Add(Me.LABCQCPAT5)
        Me.GroupCQCPAT.Controls.Add(Me.ricstatorichpatcqc)
        Me.GroupCQCPAT.Controls.Add(Me.LABCQCPAT4)
        Me.GroupCQCPAT.Controls.Add(Me.ricpatentepatcqc)
        Me.GroupCQCPAT.Controls.Add(Me.LABCQCPAT2)
        Me.GroupCQCPAT.Controls.Add(Me.ricprotpatcqc)
        Me.GroupCQCPAT.Controls.Add(Me.ricstatorichpatcqccod)
        Me.GroupCQCPAT.Controls.Add(Me.picDiacri)
        Me.GroupCQCPAT.Controls.Add(Me.diacritico)
        Me.GroupCQCPAT.Location = New System.Drawing.Point(10, 94)
        Me.GroupCQCPAT.Name = "GroupCQCPAT"
        Me.GroupCQCPAT.Size = New System.Drawing.Size(966, 166)
        Me.GroupCQCPAT.TabIndex = 2
        Me.GroupCQCPAT.Visible = False
        '
        'labDia
        '
        Me.labDia.AutoSize = True
        Me.labDia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDia.ForeColor = System.Drawing.Color.Gray
        Me.labDia.Location = New System.Drawing.Point(380, 108)
        Me.labDia.Name = "labDia"
        Me.labDia.Size = New System.Drawing.Size(89, 17)
        Me.labDia.TabIndex = 75
        Me.labDia.Text = "DIACRITICI"
        Me.labDia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CQCPAT4
        '
        Me.CQCPAT4.AutoSize = True
        Me.CQCPAT4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCPAT4.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCPAT4.Location = New System.Drawing.Point(481, 64)
        Me.CQCPAT4.Name = "CQCPAT4"
        Me.CQCPAT4.Size = New System.Drawing.Size(110, 37)
        Me.CQCPAT4.TabIndex = 3
        Me.CQCPAT4.Tag = "4"
        Me.CQCPAT4.Text = "4° CRITERIO"
        Me.CQCPAT4.UseVisualStyleBackColor = True
        '
        'CQCPAT3
        '
        Me.CQCPAT3.AutoSize = True
        Me.CQCPAT3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCPAT3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCPAT3.Location = New System.Drawing.Point(269, 64)
        Me.CQCPAT3.Name = "CQCPAT3"
        Me.CQCPAT3.Size = New System.Drawing.Size(110, 37)
        Me.CQCPAT3.TabIndex = 2
        Me.CQCPAT3.Tag = "3"
        Me.CQCPAT3.Text = "3° CRITERIO"
        Me.CQCPAT3.UseVisualStyleBackColor = True
        '
        'CQCPAT2
        '
        Me.CQCPAT2.AutoSize = True
        Me.CQCPAT2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCPAT2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCPAT2.Location = New System.Drawing.Point(136, 64)
        Me.CQCPAT2.Name = "CQCPAT2"
        Me.CQCPAT2.Size = New System.Drawing.Size(110, 37)
        Me.CQCPAT2.TabIndex = 1
        Me.CQCPAT2.Tag = "2"
        Me.CQCPAT2.Text = "2° CRITERIO"
        Me.CQCPAT2.UseVisualStyleBackColor = True
        '
        'CQCPAT1
        '
        Me.CQCPAT1.AutoSize = True
        Me.CQCPAT1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCPAT1.Checked = True
        Me.CQCPAT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CQCPAT1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCPAT1.Location = New System.Drawing.Point(9, 64)
        Me.CQCPAT1.Name = "CQCPAT1"
        Me.CQCPAT1.Size = New System.Drawing.Size(110, 37)
        Me.CQCPAT1.TabIndex = 0
        Me.CQCPAT1.Tag = "1"
        Me.CQCPAT1.Text = "1° CRITERIO"
        Me.CQCPAT1.UseVisualStyleBackColor = True
        '
        'LABCQCPAT3
        '
        Me.LABCQCPAT3.AutoSize = True
        Me.LABCQCPAT3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT3.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCPAT3.Location = New System.Drawing.Point(269, 107)
        Me.LABCQCPAT3.Name = "LABCQCPAT3"
        Me.LABCQCPAT3.Size = New System.Drawing.Size(90, 17)
        Me.LABCQCPAT3.TabIndex = 52
        Me.LABCQCPAT3.Text = "COGNOME"
        Me.LABCQCPAT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cognocqc
        '
        Me.cognocqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cognocqc.Enabled = False
        Me.cognocqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognocqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.cognocqc.Location = New System.Drawing.Point(272, 129)
        Me.cognocqc.LostFocusColor = System.Drawing.Color.White
        Me.cognocqc.MaxLength = 35
        Me.cognocqc.Name = "cognocqc"
        Me.cognocqc.Size = New System.Drawing.Size(122, 25)
        Me.cognocqc.TabIndex = 6
        '
        'LABCQCPAT1
        '
        Me.LABCQCPAT1.AutoSize = True
        Me.LABCQCPAT1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT1.ForeColor = System.Drawing.Color.White
        Me.LABCQCPAT1.Location = New System.Drawing.Point(11, 107)
        Me.LABCQCPAT1.Name = "LABCQCPAT1"
        Me.LABCQCPAT1.Size = New System.Drawing.Size(117, 17)
        Me.LABCQCPAT1.TabIndex = 46
        Me.LABCQCPAT1.Text = "PROTOCOLLO"
        Me.LABCQCPAT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Yellow
        Me.Label109.Location = New System.Drawing.Point(283, 6)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(401, 22)
        Me.Label109.TabIndex = 45
        Me.Label109.Text = "SELEZIONARE UN CRITERIO DI RICERCA"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'alpatcqc
        '
        Me.alpatcqc.BackColor = System.Drawing.Color.Transparent
        Me.alpatcqc.Enabled = False
        Me.alpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alpatcqc.Location = New System.Drawing.Point(862, 129)
        Me.alpatcqc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.alpatcqc.Name = "alpatcqc"
        Me.alpatcqc.Size = New System.Drawing.Size(100, 25)
        Me.alpatcqc.TabIndex = 9
        '
        'dalpatcqc
        '
        Me.dalpatcqc.BackColor = System.Drawing.Color.Transparent
        Me.dalpatcqc.Enabled = False
        Me.dalpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalpatcqc.Location = New System.Drawing.Point(766, 129)
        Me.dalpatcqc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dalpatcqc.Name = "dalpatcqc"
        Me.dalpatcqc.Size = New System.Drawing.Size(101, 25)
        Me.dalpatcqc.TabIndex = 8
        '
        'LABCQCPAT6
        '
        Me.LABCQCPAT6.AutoSize = True
        Me.LABCQCPAT6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT6.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCPAT6.Location = New System.Drawing.Point(859, 107)
        Me.LABCQCPAT6.Name = "LABCQCPAT6"
        Me.LABCQCPAT6.Size = New System.Drawing.Size(30, 19)
        Me.LABCQCPAT6.TabIndex = 43
        Me.LABCQCPAT6.Text = "AL"
        Me.LABCQCPAT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABCQCPAT5
        '
        Me.LABCQCPAT5.AutoSize = True
        Me.LABCQCPAT5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT5.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCPAT5.Location = New System.Drawing.Point(763, 107)
        Me.LABCQCPAT5.Name = "LABCQCPAT5"
        Me.LABCQCPAT5.Size = New System.Drawing.Size(42, 19)
        Me.LABCQCPAT5.TabIndex = 42
        Me.LABCQCPAT5.Text = "DAL"
        Me.LABCQCPAT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichpatcqc
        '
        Me.ricstatorichpatcqc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichpatcqc.DropDownWidth = 420
        Me.ricstatorichpatcqc.Enabled = False
        Me.ricstatorichpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichpatcqc.FormattingEnabled = True
        Me.ricstatorichpatcqc.ItemHeight = 17
        Me.ricstatorichpatcqc.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA DA RICERCARE**", "PATENTECQC IN ATTESA DI ESSERE STAMPATA", "PRENOTAZIONE BLOCCATA", "PRENOTAZIONE CANCELLATA", "DA RIVEDERE", "PAGATA E ANNULLATA DALL'AUTOSCUOLA", "PAGATA E ANNULLATA DALL'UFFICIO PROV.LE", "INSERITA (PRATICA DA PRESENTARE IN UFFICIO)", "PAGATA MA NON PERFEZIONABILE", "DA PAGARE", "PATENTE CQC RILASCIATA", "PRENOTAZIONE RIFIUTATA", "PRENOTAZIONE BLOCCATA DALL'UFFICIO PROV.LE", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.ricstatorichpatcqc.Location = New System.Drawing.Point(481, 129)
        Me.ricstatorichpatcqc.Name = "ricstatorichpatcqc"
        Me.ricstatorichpatcqc.Size = New System.Drawing.Size(275, 25)
        Me.ricstatorichpatcqc.TabIndex = 7
        '
        'LABCQCPAT4
        '
        Me.LABCQCPAT4.AutoSize = True
        Me.LABCQCPAT4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT4.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCPAT4.Location = New System.Drawing.Point(479, 107)
        Me.LABCQCPAT4.Name = "LABCQCPAT4"
        Me.LABCQCPAT4.Size = New System.Drawing.Size(277, 17)
        Me.LABCQCPAT4.TabIndex = 41
        Me.LABCQCPAT4.Text = "STATO RICH. E DATA INSERIMENTO"
        Me.LABCQCPAT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricpatentepatcqc
        '
        Me.ricpatentepatcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ricpatentepatcqc.Enabled = False
        Me.ricpatentepatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricpatentepatcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.ricpatentepatcqc.Location = New System.Drawing.Point(140, 129)
        Me.ricpatentepatcqc.LostFocusColor = System.Drawing.Color.White
        Me.ricpatentepatcqc.MaxLength = 10
        Me.ricpatentepatcqc.Name = "ricpatentepatcqc"
        Me.ricpatentepatcqc.Size = New System.Drawing.Size(115, 25)
        Me.ricpatentepatcqc.TabIndex = 5
        Me.ricpatentepatcqc.Tag = ""
        '
        'LABCQCPAT2
        '
        Me.LABCQCPAT2.AutoSize = True
        Me.LABCQCPAT2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT2.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCPAT2.Location = New System.Drawing.Point(138, 107)
        Me.LABCQCPAT2.Name = "LABCQCPAT2"
        Me.LABCQCPAT2.Size = New System.Drawing.Size(122, 17)
        Me.LABCQCPAT2.TabIndex = 36
        Me.LABCQCPAT2.Text = "NUM. PATENTE"
        Me.LABCQCPAT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricprotpatcqc
        '
        Me.ricprotpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricprotpatcqc.Location = New System.Drawing.Point(11, 129)
        Me.ricprotpatcqc.Mask = ">##??######"
        Me.ricprotpatcqc.Name = "ricprotpatcqc"
        Me.ricprotpatcqc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ricprotpatcqc.Size = New System.Drawing.Size(110, 25)
        Me.ricprotpatcqc.TabIndex = 4
        Me.ricprotpatcqc.Tag = ""
        '
        'ricstatorichpatcqccod
        '
        Me.ricstatorichpatcqccod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichpatcqccod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichpatcqccod.FormattingEnabled = True
        Me.ricstatorichpatcqccod.ItemHeight = 15
        Me.ricstatorichpatcqccod.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA DA RICERCARE**", "A", "B", "C", "D", "E", "F", "I", "N", "P ", "Q", "R", "U", "S", "L"})
        Me.ricstatorichpatcqccod.Location = New System.Drawing.Point(513, 49)
        Me.ricstatorichpatcqccod.Name = "ricstatorichpatcqccod"
        Me.ricstatorichpatcqccod.Size = New System.Drawing.Size(394, 23)
        Me.ricstatorichpatcqccod.TabIndex = 44
        Me.ricstatorichpatcqccod.Visible = False
        '
        'picDiacri
        '
        Me.picDiacri.BackgroundImage = My.Resources.Resources.checked
        Me.picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDiacri.Location = New System.Drawing.Point(409, 127)
        Me.picDiacri.Name = "picDiacri"
        Me.picDiacri.Size = New System.Drawing.Size(32, 27)
        Me.picDiacri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDiacri.TabIndex = 76
        Me.picDiacri.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picDiacri, "Il cognome o il nome contengono caratteri diacritici")
        Me.picDiacri.Visible = False
        '
        'diacritico
        '
        Me.diacritico.AutoSize = True
        Me.diacritico.Enabled = False
        Me.diacritico.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diacritico.ForeColor = System.Drawing.Color.White
        Me.diacritico.Location = New System.Drawing.Point(415, 139)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 74
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diacritico.UseVisualStyleBackColor = True
        '
        'GroupPatente
        '
        Me.GroupPatente.Controls.Add(Me.labPat)
        Me.GroupPatente.Controls.Add(Me.Label39)
        Me.GroupPatente.Controls.Add(Me.CHECKPAT3)
        Me.GroupPatente.Controls.Add(Me.CHECKPAT2)
        Me.GroupPatente.Controls.Add(Me.CHECKPAT1)
        Me.GroupPatente.Controls.Add(Me.cognoPat)
        Me.GroupPatente.Controls.Add(Me.AlPat)
        Me.GroupPatente.Controls.Add(Me.dalPat)
        Me.GroupPatente.Controls.Add(Me.LABPAT5)
        Me.GroupPatente.Controls.Add(Me.LABPAT4)
        Me.GroupPatente.Controls.Add(Me.ricstatorichpat)
        Me.GroupPatente.Controls.Add(Me.LABPAT3)
        Me.GroupPatente.Controls.Add(Me.ricprotpat)
        Me.GroupPatente.Controls.Add(Me.LABPAT1)
        Me.GroupPatente.Controls.Add(Me.LABPAT2)
        Me.GroupPatente.Controls.Add(Me.ricstatorichpatcod)
        Me.GroupPatente.Controls.Add(Me.picPat)
        Me.GroupPatente.Controls.Add(Me.diaPat)
        Me.GroupPatente.Location = New System.Drawing.Point(10, 94)
        Me.GroupPatente.Name = "GroupPatente"
        Me.GroupPatente.Size = New System.Drawing.Size(966, 166)
        Me.GroupPatente.TabIndex = 2
        Me.GroupPatente.Visible = False
        '
        'labPat
        '
        Me.labPat.AutoSize = True
        Me.labPat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPat.ForeColor = System.Drawing.Color.Gray
        Me.labPat.Location = New System.Drawing.Point(291, 107)
        Me.labPat.Name = "labPat"
        Me.labPat.Size = New System.Drawing.Size(89, 17)
        Me.labPat.TabIndex = 78
        Me.labPat.Text = "DIACRITICI"
        Me.labPat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Yellow
        Me.Label39.Location = New System.Drawing.Point(283, 6)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(401, 22)
        Me.Label39.TabIndex = 46
        Me.Label39.Text = "SELEZIONARE UN CRITERIO DI RICERCA"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CHECKPAT3
        '
        Me.CHECKPAT3.AutoSize = True
        Me.CHECKPAT3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CHECKPAT3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHECKPAT3.Location = New System.Drawing.Point(392, 64)
        Me.CHECKPAT3.Name = "CHECKPAT3"
        Me.CHECKPAT3.Size = New System.Drawing.Size(110, 37)
        Me.CHECKPAT3.TabIndex = 2
        Me.CHECKPAT3.Tag = "3"
        Me.CHECKPAT3.Text = "3° CRITERIO"
        Me.CHECKPAT3.UseVisualStyleBackColor = True
        '
        'CHECKPAT2
        '
        Me.CHECKPAT2.AutoSize = True
        Me.CHECKPAT2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CHECKPAT2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHECKPAT2.Location = New System.Drawing.Point(146, 64)
        Me.CHECKPAT2.Name = "CHECKPAT2"
        Me.CHECKPAT2.Size = New System.Drawing.Size(110, 37)
        Me.CHECKPAT2.TabIndex = 1
        Me.CHECKPAT2.Tag = "2"
        Me.CHECKPAT2.Text = "2° CRITERIO"
        Me.CHECKPAT2.UseVisualStyleBackColor = True
        '
        'CHECKPAT1
        '
        Me.CHECKPAT1.AutoSize = True
        Me.CHECKPAT1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CHECKPAT1.Checked = True
        Me.CHECKPAT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHECKPAT1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHECKPAT1.Location = New System.Drawing.Point(9, 64)
        Me.CHECKPAT1.Name = "CHECKPAT1"
        Me.CHECKPAT1.Size = New System.Drawing.Size(110, 37)
        Me.CHECKPAT1.TabIndex = 0
        Me.CHECKPAT1.Tag = "1"
        Me.CHECKPAT1.Text = "1° CRITERIO"
        Me.CHECKPAT1.UseVisualStyleBackColor = True
        '
        'cognoPat
        '
        Me.cognoPat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cognoPat.Enabled = False
        Me.cognoPat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognoPat.GotFocusColor = System.Drawing.Color.Yellow
        Me.cognoPat.Location = New System.Drawing.Point(148, 129)
        Me.cognoPat.LostFocusColor = System.Drawing.Color.White
        Me.cognoPat.MaxLength = 35
        Me.cognoPat.Name = "cognoPat"
        Me.cognoPat.Size = New System.Drawing.Size(162, 25)
        Me.cognoPat.TabIndex = 4
        '
        'AlPat
        '
        Me.AlPat.BackColor = System.Drawing.Color.Transparent
        Me.AlPat.Enabled = False
        Me.AlPat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlPat.Location = New System.Drawing.Point(865, 129)
        Me.AlPat.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.AlPat.Name = "AlPat"
        Me.AlPat.Size = New System.Drawing.Size(101, 33)
        Me.AlPat.TabIndex = 8
        '
        'dalPat
        '
        Me.dalPat.BackColor = System.Drawing.Color.Transparent
        Me.dalPat.Enabled = False
        Me.dalPat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalPat.Location = New System.Drawing.Point(753, 129)
        Me.dalPat.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dalPat.Name = "dalPat"
        Me.dalPat.Size = New System.Drawing.Size(104, 25)
        Me.dalPat.TabIndex = 7
        '
        'LABPAT5
        '
        Me.LABPAT5.AutoSize = True
        Me.LABPAT5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABPAT5.ForeColor = System.Drawing.Color.Gray
        Me.LABPAT5.Location = New System.Drawing.Point(863, 107)
        Me.LABPAT5.Name = "LABPAT5"
        Me.LABPAT5.Size = New System.Drawing.Size(30, 19)
        Me.LABPAT5.TabIndex = 34
        Me.LABPAT5.Text = "AL"
        Me.LABPAT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABPAT4
        '
        Me.LABPAT4.AutoSize = True
        Me.LABPAT4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABPAT4.ForeColor = System.Drawing.Color.Gray
        Me.LABPAT4.Location = New System.Drawing.Point(751, 107)
        Me.LABPAT4.Name = "LABPAT4"
        Me.LABPAT4.Size = New System.Drawing.Size(42, 19)
        Me.LABPAT4.TabIndex = 33
        Me.LABPAT4.Text = "DAL"
        Me.LABPAT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichpat
        '
        Me.ricstatorichpat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichpat.DropDownWidth = 420
        Me.ricstatorichpat.Enabled = False
        Me.ricstatorichpat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichpat.FormattingEnabled = True
        Me.ricstatorichpat.ItemHeight = 17
        Me.ricstatorichpat.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "PATENTE IN ATTESA DI ESSERE STAMPATA", "DA RIVEDERE", "INSERITA (PRATICA DA PRESENTARE IN UFFICIO)", "RIFIUTATA", "PATENTE RILASCIATA", "PRENOTAZIONE BLOCCATA", "BLOCCATA DALL'UFFICIO", "CANCELLATA", "PAGATA MA NON PRENOTABILE", "DA PAGARE", "PAGATA E CANCELLATA DALL'AUTOSC/AGENZIA", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.ricstatorichpat.Location = New System.Drawing.Point(394, 129)
        Me.ricstatorichpat.Name = "ricstatorichpat"
        Me.ricstatorichpat.Size = New System.Drawing.Size(346, 25)
        Me.ricstatorichpat.TabIndex = 6
        '
        'LABPAT3
        '
        Me.LABPAT3.AutoSize = True
        Me.LABPAT3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABPAT3.ForeColor = System.Drawing.Color.Gray
        Me.LABPAT3.Location = New System.Drawing.Point(393, 107)
        Me.LABPAT3.Name = "LABPAT3"
        Me.LABPAT3.Size = New System.Drawing.Size(208, 19)
        Me.LABPAT3.TabIndex = 30
        Me.LABPAT3.Text = "STATO RICHIESTA E DATA"
        Me.LABPAT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricprotpat
        '
        Me.ricprotpat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricprotpat.Location = New System.Drawing.Point(11, 129)
        Me.ricprotpat.Mask = ">##??######"
        Me.ricprotpat.Name = "ricprotpat"
        Me.ricprotpat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ricprotpat.Size = New System.Drawing.Size(119, 25)
        Me.ricprotpat.TabIndex = 3
        '
        'LABPAT1
        '
        Me.LABPAT1.AutoSize = True
        Me.LABPAT1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABPAT1.ForeColor = System.Drawing.Color.White
        Me.LABPAT1.Location = New System.Drawing.Point(11, 107)
        Me.LABPAT1.Name = "LABPAT1"
        Me.LABPAT1.Size = New System.Drawing.Size(119, 19)
        Me.LABPAT1.TabIndex = 26
        Me.LABPAT1.Text = "PROTOCOLLO"
        Me.LABPAT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABPAT2
        '
        Me.LABPAT2.AutoSize = True
        Me.LABPAT2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABPAT2.ForeColor = System.Drawing.Color.Gray
        Me.LABPAT2.Location = New System.Drawing.Point(145, 107)
        Me.LABPAT2.Name = "LABPAT2"
        Me.LABPAT2.Size = New System.Drawing.Size(94, 19)
        Me.LABPAT2.TabIndex = 26
        Me.LABPAT2.Text = "COGNOME"
        Me.LABPAT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichpatcod
        '
        Me.ricstatorichpatcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichpatcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichpatcod.FormattingEnabled = True
        Me.ricstatorichpatcod.ItemHeight = 15
        Me.ricstatorichpatcod.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO_AG-AU_CON_CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.ricstatorichpatcod.Location = New System.Drawing.Point(490, 14)
        Me.ricstatorichpatcod.Name = "ricstatorichpatcod"
        Me.ricstatorichpatcod.Size = New System.Drawing.Size(394, 23)
        Me.ricstatorichpatcod.TabIndex = 32
        Me.ricstatorichpatcod.Visible = False
        '
        'picPat
        '
        Me.picPat.Image = CType(resources.GetObject("picPat.Image"), System.Drawing.Image)
        Me.picPat.Location = New System.Drawing.Point(320, 126)
        Me.picPat.Name = "picPat"
        Me.picPat.Size = New System.Drawing.Size(32, 27)
        Me.picPat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPat.TabIndex = 79
        Me.picPat.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picPat, "Il cognome o il nome contengono caratteri diacritici")
        Me.picPat.Visible = False
        '
        'diaPat
        '
        Me.diaPat.AutoSize = True
        Me.diaPat.Enabled = False
        Me.diaPat.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diaPat.ForeColor = System.Drawing.Color.White
        Me.diaPat.Location = New System.Drawing.Point(326, 138)
        Me.diaPat.Name = "diaPat"
        Me.diaPat.Size = New System.Drawing.Size(15, 14)
        Me.diaPat.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.diaPat, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diaPat.UseVisualStyleBackColor = True
        '
        'GroupCQCCARD
        '
        Me.GroupCQCCARD.Controls.Add(Me.labCard)
        Me.GroupCQCCARD.Controls.Add(Me.CQCCARD4)
        Me.GroupCQCCARD.Controls.Add(Me.CQCCARD3)
        Me.GroupCQCCARD.Controls.Add(Me.CQCCARD2)
        Me.GroupCQCCARD.Controls.Add(Me.CQCCARD1)
        Me.GroupCQCCARD.Controls.Add(Me.LABCQCCARD3)
        Me.GroupCQCCARD.Controls.Add(Me.cognocqccard)
        Me.GroupCQCCARD.Controls.Add(Me.LABCQCCARD1)
        Me.GroupCQCCARD.Controls.Add(Me.Label135)
        Me.GroupCQCCARD.Controls.Add(Me.alpatcqccard)
        Me.GroupCQCCARD.Controls.Add(Me.dalpatcqccard)
        Me.GroupCQCCARD.Controls.Add(Me.LABCQCCARD6)
        Me.GroupCQCCARD.Controls.Add(Me.LABCQCCARD5)
        Me.GroupCQCCARD.Controls.Add(Me.ricstatorichcqccard)
        Me.GroupCQCCARD.Controls.Add(Me.LABCQCCARD4)
        Me.GroupCQCCARD.Controls.Add(Me.ricpatentecqccard)
        Me.GroupCQCCARD.Controls.Add(Me.LABCQCCARD2)
        Me.GroupCQCCARD.Controls.Add(Me.ricprotcqccard)
        Me.GroupCQCCARD.Controls.Add(Me.ricstatorichcqccardcod)
        Me.GroupCQCCARD.Controls.Add(Me.picCard)
        Me.GroupCQCCARD.Controls.Add(Me.diaCard)
        Me.GroupCQCCARD.Location = New System.Drawing.Point(10, 94)
        Me.GroupCQCCARD.Name = "GroupCQCCARD"
        Me.GroupCQCCARD.Size = New System.Drawing.Size(966, 166)
        Me.GroupCQCCARD.TabIndex = 2
        Me.GroupCQCCARD.Visible = False
        '
        'labCard
        '
        Me.labCard.AutoSize = True
        Me.labCard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCard.ForeColor = System.Drawing.Color.Gray
        Me.labCard.Location = New System.Drawing.Point(386, 108)
        Me.labCard.Name = "labCard"
        Me.labCard.Size = New System.Drawing.Size(89, 17)
        Me.labCard.TabIndex = 81
        Me.labCard.Text = "DIACRITICI"
        Me.labCard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CQCCARD4
        '
        Me.CQCCARD4.AutoSize = True
        Me.CQCCARD4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCCARD4.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCCARD4.Location = New System.Drawing.Point(487, 64)
        Me.CQCCARD4.Name = "CQCCARD4"
        Me.CQCCARD4.Size = New System.Drawing.Size(110, 37)
        Me.CQCCARD4.TabIndex = 3
        Me.CQCCARD4.Tag = "4"
        Me.CQCCARD4.Text = "4° CRITERIO"
        Me.CQCCARD4.UseVisualStyleBackColor = True
        '
        'CQCCARD3
        '
        Me.CQCCARD3.AutoSize = True
        Me.CQCCARD3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCCARD3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCCARD3.Location = New System.Drawing.Point(269, 64)
        Me.CQCCARD3.Name = "CQCCARD3"
        Me.CQCCARD3.Size = New System.Drawing.Size(110, 37)
        Me.CQCCARD3.TabIndex = 2
        Me.CQCCARD3.Tag = "3"
        Me.CQCCARD3.Text = "3° CRITERIO"
        Me.CQCCARD3.UseVisualStyleBackColor = True
        '
        'CQCCARD2
        '
        Me.CQCCARD2.AutoSize = True
        Me.CQCCARD2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCCARD2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCCARD2.Location = New System.Drawing.Point(136, 64)
        Me.CQCCARD2.Name = "CQCCARD2"
        Me.CQCCARD2.Size = New System.Drawing.Size(110, 37)
        Me.CQCCARD2.TabIndex = 1
        Me.CQCCARD2.Tag = "2"
        Me.CQCCARD2.Text = "2° CRITERIO"
        Me.CQCCARD2.UseVisualStyleBackColor = True
        '
        'CQCCARD1
        '
        Me.CQCCARD1.AutoSize = True
        Me.CQCCARD1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CQCCARD1.Checked = True
        Me.CQCCARD1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CQCCARD1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CQCCARD1.Location = New System.Drawing.Point(9, 64)
        Me.CQCCARD1.Name = "CQCCARD1"
        Me.CQCCARD1.Size = New System.Drawing.Size(110, 37)
        Me.CQCCARD1.TabIndex = 0
        Me.CQCCARD1.Tag = "1"
        Me.CQCCARD1.Text = "1° CRITERIO"
        Me.CQCCARD1.UseVisualStyleBackColor = True
        '
        'LABCQCCARD3
        '
        Me.LABCQCCARD3.AutoSize = True
        Me.LABCQCCARD3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCCARD3.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCCARD3.Location = New System.Drawing.Point(269, 107)
        Me.LABCQCCARD3.Name = "LABCQCCARD3"
        Me.LABCQCCARD3.Size = New System.Drawing.Size(90, 17)
        Me.LABCQCCARD3.TabIndex = 52
        Me.LABCQCCARD3.Text = "COGNOME"
        Me.LABCQCCARD3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cognocqccard
        '
        Me.cognocqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cognocqccard.Enabled = False
        Me.cognocqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognocqccard.GotFocusColor = System.Drawing.Color.Yellow
        Me.cognocqccard.Location = New System.Drawing.Point(272, 129)
        Me.cognocqccard.LostFocusColor = System.Drawing.Color.White
        Me.cognocqccard.MaxLength = 35
        Me.cognocqccard.Name = "cognocqccard"
        Me.cognocqccard.Size = New System.Drawing.Size(131, 25)
        Me.cognocqccard.TabIndex = 6
        '
        'LABCQCCARD1
        '
        Me.LABCQCCARD1.AutoSize = True
        Me.LABCQCCARD1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCCARD1.ForeColor = System.Drawing.Color.White
        Me.LABCQCCARD1.Location = New System.Drawing.Point(11, 107)
        Me.LABCQCCARD1.Name = "LABCQCCARD1"
        Me.LABCQCCARD1.Size = New System.Drawing.Size(117, 17)
        Me.LABCQCCARD1.TabIndex = 46
        Me.LABCQCCARD1.Text = "PROTOCOLLO"
        Me.LABCQCCARD1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Yellow
        Me.Label135.Location = New System.Drawing.Point(283, 6)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(401, 22)
        Me.Label135.TabIndex = 45
        Me.Label135.Text = "SELEZIONARE UN CRITERIO DI RICERCA"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'alpatcqccard
        '
        Me.alpatcqccard.BackColor = System.Drawing.Color.Transparent
        Me.alpatcqccard.Enabled = False
        Me.alpatcqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alpatcqccard.Location = New System.Drawing.Point(867, 129)
        Me.alpatcqccard.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.alpatcqccard.Name = "alpatcqccard"
        Me.alpatcqccard.Size = New System.Drawing.Size(102, 25)
        Me.alpatcqccard.TabIndex = 10
        '
        'dalpatcqccard
        '
        Me.dalpatcqccard.BackColor = System.Drawing.Color.Transparent
        Me.dalpatcqccard.Enabled = False
        Me.dalpatcqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalpatcqccard.Location = New System.Drawing.Point(771, 129)
        Me.dalpatcqccard.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dalpatcqccard.Name = "dalpatcqccard"
        Me.dalpatcqccard.Size = New System.Drawing.Size(100, 25)
        Me.dalpatcqccard.TabIndex = 9
        '
        'LABCQCCARD6
        '
        Me.LABCQCCARD6.AutoSize = True
        Me.LABCQCCARD6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCCARD6.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCCARD6.Location = New System.Drawing.Point(864, 107)
        Me.LABCQCCARD6.Name = "LABCQCCARD6"
        Me.LABCQCCARD6.Size = New System.Drawing.Size(29, 17)
        Me.LABCQCCARD6.TabIndex = 43
        Me.LABCQCCARD6.Text = "AL"
        Me.LABCQCCARD6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABCQCCARD5
        '
        Me.LABCQCCARD5.AutoSize = True
        Me.LABCQCCARD5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCCARD5.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCCARD5.Location = New System.Drawing.Point(768, 107)
        Me.LABCQCCARD5.Name = "LABCQCCARD5"
        Me.LABCQCCARD5.Size = New System.Drawing.Size(40, 17)
        Me.LABCQCCARD5.TabIndex = 42
        Me.LABCQCCARD5.Text = "DAL"
        Me.LABCQCCARD5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichcqccard
        '
        Me.ricstatorichcqccard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichcqccard.Enabled = False
        Me.ricstatorichcqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichcqccard.FormattingEnabled = True
        Me.ricstatorichcqccard.ItemHeight = 17
        Me.ricstatorichcqccard.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA DA RICERCARE**", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.ricstatorichcqccard.Location = New System.Drawing.Point(487, 129)
        Me.ricstatorichcqccard.Name = "ricstatorichcqccard"
        Me.ricstatorichcqccard.Size = New System.Drawing.Size(275, 25)
        Me.ricstatorichcqccard.TabIndex = 8
        '
        'LABCQCCARD4
        '
        Me.LABCQCCARD4.AutoSize = True
        Me.LABCQCCARD4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCCARD4.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCCARD4.Location = New System.Drawing.Point(485, 107)
        Me.LABCQCCARD4.Name = "LABCQCCARD4"
        Me.LABCQCCARD4.Size = New System.Drawing.Size(277, 17)
        Me.LABCQCCARD4.TabIndex = 41
        Me.LABCQCCARD4.Text = "STATO RICH. E DATA INSERIMENTO"
        Me.LABCQCCARD4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricpatentecqccard
        '
        Me.ricpatentecqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ricpatentecqccard.Enabled = False
        Me.ricpatentecqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricpatentecqccard.GotFocusColor = System.Drawing.Color.Yellow
        Me.ricpatentecqccard.Location = New System.Drawing.Point(140, 129)
        Me.ricpatentecqccard.LostFocusColor = System.Drawing.Color.White
        Me.ricpatentecqccard.MaxLength = 10
        Me.ricpatentecqccard.Name = "ricpatentecqccard"
        Me.ricpatentecqccard.Size = New System.Drawing.Size(116, 25)
        Me.ricpatentecqccard.TabIndex = 5
        '
        'LABCQCCARD2
        '
        Me.LABCQCCARD2.AutoSize = True
        Me.LABCQCCARD2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCCARD2.ForeColor = System.Drawing.Color.Gray
        Me.LABCQCCARD2.Location = New System.Drawing.Point(138, 107)
        Me.LABCQCCARD2.Name = "LABCQCCARD2"
        Me.LABCQCCARD2.Size = New System.Drawing.Size(122, 17)
        Me.LABCQCCARD2.TabIndex = 36
        Me.LABCQCCARD2.Text = "NUM. PATENTE"
        Me.LABCQCCARD2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricprotcqccard
        '
        Me.ricprotcqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricprotcqccard.Location = New System.Drawing.Point(11, 129)
        Me.ricprotcqccard.Mask = ">##??######"
        Me.ricprotcqccard.Name = "ricprotcqccard"
        Me.ricprotcqccard.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ricprotcqccard.Size = New System.Drawing.Size(110, 25)
        Me.ricprotcqccard.TabIndex = 4
        '
        'ricstatorichcqccardcod
        '
        Me.ricstatorichcqccardcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichcqccardcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichcqccardcod.FormattingEnabled = True
        Me.ricstatorichcqccardcod.ItemHeight = 15
        Me.ricstatorichcqccardcod.Items.AddRange(New Object() {"", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.ricstatorichcqccardcod.Location = New System.Drawing.Point(513, 31)
        Me.ricstatorichcqccardcod.Name = "ricstatorichcqccardcod"
        Me.ricstatorichcqccardcod.Size = New System.Drawing.Size(394, 23)
        Me.ricstatorichcqccardcod.TabIndex = 44
        Me.ricstatorichcqccardcod.Visible = False
        '
        'picCard
        '
        Me.picCard.Image = CType(resources.GetObject("picCard.Image"), System.Drawing.Image)
        Me.picCard.Location = New System.Drawing.Point(415, 127)
        Me.picCard.Name = "picCard"
        Me.picCard.Size = New System.Drawing.Size(32, 27)
        Me.picCard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCard.TabIndex = 82
        Me.picCard.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCard, "Il cognome o il nome contengono caratteri diacritici")
        Me.picCard.Visible = False
        '
        'diaCard
        '
        Me.diaCard.AutoSize = True
        Me.diaCard.Enabled = False
        Me.diaCard.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diaCard.ForeColor = System.Drawing.Color.White
        Me.diaCard.Location = New System.Drawing.Point(421, 139)
        Me.diaCard.Name = "diaCard"
        Me.diaCard.Size = New System.Drawing.Size(15, 14)
        Me.diaCard.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.diaCard, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diaCard.UseVisualStyleBackColor = True
        '
        'groupCM
        '
        Me.groupCM.Controls.Add(Me.ricstatorichCM2)
        Me.groupCM.Controls.Add(Me.labcm5)
        Me.groupCM.Controls.Add(Me.ricidrichiesta)
        Me.groupCM.Controls.Add(Me.cm3)
        Me.groupCM.Controls.Add(Me.cm2)
        Me.groupCM.Controls.Add(Me.CM1)
        Me.groupCM.Controls.Add(Me.labcm1)
        Me.groupCM.Controls.Add(Me.Label104)
        Me.groupCM.Controls.Add(Me.alCM)
        Me.groupCM.Controls.Add(Me.dalCM)
        Me.groupCM.Controls.Add(Me.labcm4)
        Me.groupCM.Controls.Add(Me.labcm3)
        Me.groupCM.Controls.Add(Me.ricstatorichCM)
        Me.groupCM.Controls.Add(Me.labcm2)
        Me.groupCM.Controls.Add(Me.ricstatorichCMcod)
        Me.groupCM.Location = New System.Drawing.Point(10, 94)
        Me.groupCM.Name = "groupCM"
        Me.groupCM.Size = New System.Drawing.Size(966, 166)
        Me.groupCM.TabIndex = 46
        Me.groupCM.Visible = False
        '
        'ricstatorichCM2
        '
        Me.ricstatorichCM2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichCM2.DropDownWidth = 420
        Me.ricstatorichCM2.Enabled = False
        Me.ricstatorichCM2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichCM2.FormattingEnabled = True
        Me.ricstatorichCM2.ItemHeight = 17
        Me.ricstatorichCM2.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "PRIMA FASE", "ANNULLATA", "INSERITA", "PAGAMENTO DA RIPETERE"})
        Me.ricstatorichCM2.Location = New System.Drawing.Point(502, 130)
        Me.ricstatorichCM2.Name = "ricstatorichCM2"
        Me.ricstatorichCM2.Size = New System.Drawing.Size(196, 25)
        Me.ricstatorichCM2.TabIndex = 5
        '
        'labcm5
        '
        Me.labcm5.AutoSize = True
        Me.labcm5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labcm5.ForeColor = System.Drawing.Color.Gray
        Me.labcm5.Location = New System.Drawing.Point(500, 108)
        Me.labcm5.Name = "labcm5"
        Me.labcm5.Size = New System.Drawing.Size(148, 17)
        Me.labcm5.TabIndex = 48
        Me.labcm5.Text = "STATO RICHIESTA "
        Me.labcm5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricidrichiesta
        '
        Me.ricidrichiesta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ricidrichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricidrichiesta.GotFocusColor = System.Drawing.Color.Yellow
        Me.ricidrichiesta.Location = New System.Drawing.Point(15, 130)
        Me.ricidrichiesta.LostFocusColor = System.Drawing.Color.White
        Me.ricidrichiesta.MaxLength = 10
        Me.ricidrichiesta.Name = "ricidrichiesta"
        Me.ricidrichiesta.Size = New System.Drawing.Size(149, 25)
        Me.ricidrichiesta.TabIndex = 3
        '
        'cm3
        '
        Me.cm3.AutoSize = True
        Me.cm3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cm3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cm3.Location = New System.Drawing.Point(496, 67)
        Me.cm3.Name = "cm3"
        Me.cm3.Size = New System.Drawing.Size(110, 37)
        Me.cm3.TabIndex = 2
        Me.cm3.Tag = "3"
        Me.cm3.Text = "3° CRITERIO"
        Me.cm3.UseVisualStyleBackColor = True
        '
        'cm2
        '
        Me.cm2.AutoSize = True
        Me.cm2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cm2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cm2.Location = New System.Drawing.Point(228, 64)
        Me.cm2.Name = "cm2"
        Me.cm2.Size = New System.Drawing.Size(110, 37)
        Me.cm2.TabIndex = 1
        Me.cm2.Tag = "2"
        Me.cm2.Text = "2° CRITERIO"
        Me.cm2.UseVisualStyleBackColor = True
        '
        'CM1
        '
        Me.CM1.AutoSize = True
        Me.CM1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CM1.Checked = True
        Me.CM1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CM1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM1.Location = New System.Drawing.Point(9, 64)
        Me.CM1.Name = "CM1"
        Me.CM1.Size = New System.Drawing.Size(110, 37)
        Me.CM1.TabIndex = 0
        Me.CM1.Tag = "1"
        Me.CM1.Text = "1° CRITERIO"
        Me.CM1.UseVisualStyleBackColor = True
        '
        'labcm1
        '
        Me.labcm1.AutoSize = True
        Me.labcm1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labcm1.ForeColor = System.Drawing.Color.White
        Me.labcm1.Location = New System.Drawing.Point(11, 107)
        Me.labcm1.Name = "labcm1"
        Me.labcm1.Size = New System.Drawing.Size(113, 17)
        Me.labcm1.TabIndex = 46
        Me.labcm1.Text = "ID RICHIESTA"
        Me.labcm1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Yellow
        Me.Label104.Location = New System.Drawing.Point(283, 6)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(401, 22)
        Me.Label104.TabIndex = 45
        Me.Label104.Text = "SELEZIONARE UN CRITERIO DI RICERCA"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'alCM
        '
        Me.alCM.BackColor = System.Drawing.Color.Transparent
        Me.alCM.Enabled = False
        Me.alCM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alCM.Location = New System.Drawing.Point(866, 129)
        Me.alCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.alCM.Name = "alCM"
        Me.alCM.Size = New System.Drawing.Size(100, 25)
        Me.alCM.TabIndex = 7
        '
        'dalCM
        '
        Me.dalCM.BackColor = System.Drawing.Color.Transparent
        Me.dalCM.Enabled = False
        Me.dalCM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalCM.Location = New System.Drawing.Point(724, 129)
        Me.dalCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dalCM.Name = "dalCM"
        Me.dalCM.Size = New System.Drawing.Size(101, 25)
        Me.dalCM.TabIndex = 6
        '
        'labcm4
        '
        Me.labcm4.AutoSize = True
        Me.labcm4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labcm4.ForeColor = System.Drawing.Color.Gray
        Me.labcm4.Location = New System.Drawing.Point(863, 108)
        Me.labcm4.Name = "labcm4"
        Me.labcm4.Size = New System.Drawing.Size(29, 17)
        Me.labcm4.TabIndex = 43
        Me.labcm4.Text = "AL"
        Me.labcm4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labcm3
        '
        Me.labcm3.AutoSize = True
        Me.labcm3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labcm3.ForeColor = System.Drawing.Color.Gray
        Me.labcm3.Location = New System.Drawing.Point(721, 108)
        Me.labcm3.Name = "labcm3"
        Me.labcm3.Size = New System.Drawing.Size(107, 17)
        Me.labcm3.TabIndex = 42
        Me.labcm3.Text = "EMESSO DAL"
        Me.labcm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichCM
        '
        Me.ricstatorichCM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichCM.DropDownWidth = 420
        Me.ricstatorichCM.Enabled = False
        Me.ricstatorichCM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichCM.FormattingEnabled = True
        Me.ricstatorichCM.ItemHeight = 17
        Me.ricstatorichCM.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "PRIMA FASE", "ANNULLATA", "INSERITA", "PAGAMENTO DA RIPETERE"})
        Me.ricstatorichCM.Location = New System.Drawing.Point(232, 129)
        Me.ricstatorichCM.Name = "ricstatorichCM"
        Me.ricstatorichCM.Size = New System.Drawing.Size(196, 25)
        Me.ricstatorichCM.TabIndex = 4
        '
        'labcm2
        '
        Me.labcm2.AutoSize = True
        Me.labcm2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labcm2.ForeColor = System.Drawing.Color.Gray
        Me.labcm2.Location = New System.Drawing.Point(230, 107)
        Me.labcm2.Name = "labcm2"
        Me.labcm2.Size = New System.Drawing.Size(148, 17)
        Me.labcm2.TabIndex = 41
        Me.labcm2.Text = "STATO RICHIESTA "
        Me.labcm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichCMcod
        '
        Me.ricstatorichCMcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichCMcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichCMcod.FormattingEnabled = True
        Me.ricstatorichCMcod.ItemHeight = 15
        Me.ricstatorichCMcod.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "PRIMA FASE", "ANNULLATA", "INSERITA", "PAGAMENTO DA RIPETERE"})
        Me.ricstatorichCMcod.Location = New System.Drawing.Point(513, 39)
        Me.ricstatorichCMcod.Name = "ricstatorichCMcod"
        Me.ricstatorichCMcod.Size = New System.Drawing.Size(394, 23)
        Me.ricstatorichCMcod.TabIndex = 44
        Me.ricstatorichCMcod.Visible = False
        '
        'GroupBase
        '
        Me.GroupBase.Controls.Add(Me.Label45)
        Me.GroupBase.Location = New System.Drawing.Point(10, 94)
        Me.GroupBase.Name = "GroupBase"
        Me.GroupBase.Size = New System.Drawing.Size(963, 163)
        Me.GroupBase.TabIndex = 2
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Yellow
        Me.Label45.Location = New System.Drawing.Point(83, 41)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(796, 36)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "SELEZIONARE IL TIPO RICHIESTA DA RICERCARE"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupRinnovo
        '
        Me.GroupRinnovo.Controls.Add(Me.picRinn)
        Me.GroupRinnovo.Controls.Add(Me.labRinn)
        Me.GroupRinnovo.Controls.Add(Me.diaRinn)
        Me.GroupRinnovo.Controls.Add(Me.RIN3)
        Me.GroupRinnovo.Controls.Add(Me.RIN2)
        Me.GroupRinnovo.Controls.Add(Me.RIN1)
        Me.GroupRinnovo.Controls.Add(Me.cognoRinn)
        Me.GroupRinnovo.Controls.Add(Me.LABRIN1)
        Me.GroupRinnovo.Controls.Add(Me.Label103)
        Me.GroupRinnovo.Controls.Add(Me.AlRinn)
        Me.GroupRinnovo.Controls.Add(Me.DalRinn)
        Me.GroupRinnovo.Controls.Add(Me.LABRIN5)
        Me.GroupRinnovo.Controls.Add(Me.LABRIN4)
        Me.GroupRinnovo.Controls.Add(Me.ricstatorichrinn)
        Me.GroupRinnovo.Controls.Add(Me.LABRIN3)
        Me.GroupRinnovo.Controls.Add(Me.ricpatenterinn)
        Me.GroupRinnovo.Controls.Add(Me.LABRIN2)
        Me.GroupRinnovo.Controls.Add(Me.ricprotrinn)
        Me.GroupRinnovo.Controls.Add(Me.ricstatorichrinncod)
        Me.GroupRinnovo.Location = New System.Drawing.Point(10, 94)
        Me.GroupRinnovo.Name = "GroupRinnovo"
        Me.GroupRinnovo.Size = New System.Drawing.Size(966, 166)
        Me.GroupRinnovo.TabIndex = 2
        Me.GroupRinnovo.Visible = False
        '
        'picRinn
        '
        Me.picRinn.Image = CType(resources.GetObject("picRinn.Image"), System.Drawing.Image)
        Me.picRinn.Location = New System.Drawing.Point(409, 127)
        Me.picRinn.Name = "picRinn"
        Me.picRinn.Size = New System.Drawing.Size(32, 27)
        Me.picRinn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRinn.TabIndex = 79
        Me.picRinn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRinn, "Il cognome o il nome contengono caratteri diacritici")
        Me.picRinn.Visible = False
        '
        'labRinn
        '
        Me.labRinn.AutoSize = True
        Me.labRinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labRinn.ForeColor = System.Drawing.Color.Gray
        Me.labRinn.Location = New System.Drawing.Point(380, 108)
        Me.labRinn.Name = "labRinn"
        Me.labRinn.Size = New System.Drawing.Size(89, 17)
        Me.labRinn.TabIndex = 78
        Me.labRinn.Text = "DIACRITICI"
        Me.labRinn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'diaRinn
        '
        Me.diaRinn.AutoSize = True
        Me.diaRinn.Enabled = False
        Me.diaRinn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diaRinn.ForeColor = System.Drawing.Color.White
        Me.diaRinn.Location = New System.Drawing.Point(415, 139)
        Me.diaRinn.Name = "diaRinn"
        Me.diaRinn.Size = New System.Drawing.Size(15, 14)
        Me.diaRinn.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.diaRinn, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diaRinn.UseVisualStyleBackColor = True
        '
        'RIN3
        '
        Me.RIN3.AutoSize = True
        Me.RIN3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RIN3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RIN3.Location = New System.Drawing.Point(478, 64)
        Me.RIN3.Name = "RIN3"
        Me.RIN3.Size = New System.Drawing.Size(110, 37)
        Me.RIN3.TabIndex = 2
        Me.RIN3.Tag = "3"
        Me.RIN3.Text = "3° CRITERIO"
        Me.RIN3.UseVisualStyleBackColor = True
        '
        'RIN2
        '
        Me.RIN2.AutoSize = True
        Me.RIN2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RIN2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RIN2.Location = New System.Drawing.Point(136, 64)
        Me.RIN2.Name = "RIN2"
        Me.RIN2.Size = New System.Drawing.Size(110, 37)
        Me.RIN2.TabIndex = 1
        Me.RIN2.Tag = "2"
        Me.RIN2.Text = "2° CRITERIO"
        Me.RIN2.UseVisualStyleBackColor = True
        '
        'RIN1
        '
        Me.RIN1.AutoSize = True
        Me.RIN1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RIN1.Checked = True
        Me.RIN1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RIN1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RIN1.Location = New System.Drawing.Point(9, 64)
        Me.RIN1.Name = "RIN1"
        Me.RIN1.Size = New System.Drawing.Size(110, 37)
        Me.RIN1.TabIndex = 0
        Me.RIN1.Tag = "1"
        Me.RIN1.Text = "1° CRITERIO"
        Me.RIN1.UseVisualStyleBackColor = True
        '
        'cognoRinn
        '
        Me.cognoRinn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cognoRinn.Enabled = False
        Me.cognoRinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognoRinn.GotFocusColor = System.Drawing.Color.Yellow
        Me.cognoRinn.Location = New System.Drawing.Point(259, 129)
        Me.cognoRinn.LostFocusColor = System.Drawing.Color.White
        Me.cognoRinn.MaxLength = 35
        Me.cognoRinn.Name = "cognoRinn"
        Me.cognoRinn.Size = New System.Drawing.Size(140, 25)
        Me.cognoRinn.TabIndex = 5
        '
        'LABRIN1
        '
        Me.LABRIN1.AutoSize = True
        Me.LABRIN1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABRIN1.ForeColor = System.Drawing.Color.White
        Me.LABRIN1.Location = New System.Drawing.Point(11, 107)
        Me.LABRIN1.Name = "LABRIN1"
        Me.LABRIN1.Size = New System.Drawing.Size(117, 17)
        Me.LABRIN1.TabIndex = 46
        Me.LABRIN1.Text = "PROTOCOLLO"
        Me.LABRIN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Yellow
        Me.Label103.Location = New System.Drawing.Point(283, 6)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(401, 22)
        Me.Label103.TabIndex = 45
        Me.Label103.Text = "SELEZIONARE UN CRITERIO DI RICERCA"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AlRinn
        '
        Me.AlRinn.BackColor = System.Drawing.Color.Transparent
        Me.AlRinn.Enabled = False
        Me.AlRinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlRinn.Location = New System.Drawing.Point(873, 129)
        Me.AlRinn.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.AlRinn.Name = "AlRinn"
        Me.AlRinn.Size = New System.Drawing.Size(100, 25)
        Me.AlRinn.TabIndex = 9
        '
        'DalRinn
        '
        Me.DalRinn.BackColor = System.Drawing.Color.Transparent
        Me.DalRinn.Enabled = False
        Me.DalRinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DalRinn.Location = New System.Drawing.Point(773, 129)
        Me.DalRinn.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DalRinn.Name = "DalRinn"
        Me.DalRinn.Size = New System.Drawing.Size(101, 25)
        Me.DalRinn.TabIndex = 8
        '
        'LABRIN5
        '
        Me.LABRIN5.AutoSize = True
        Me.LABRIN5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABRIN5.ForeColor = System.Drawing.Color.Gray
        Me.LABRIN5.Location = New System.Drawing.Point(870, 108)
        Me.LABRIN5.Name = "LABRIN5"
        Me.LABRIN5.Size = New System.Drawing.Size(29, 17)
        Me.LABRIN5.TabIndex = 43
        Me.LABRIN5.Text = "AL"
        Me.LABRIN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABRIN4
        '
        Me.LABRIN4.AutoSize = True
        Me.LABRIN4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABRIN4.ForeColor = System.Drawing.Color.Gray
        Me.LABRIN4.Location = New System.Drawing.Point(770, 108)
        Me.LABRIN4.Name = "LABRIN4"
        Me.LABRIN4.Size = New System.Drawing.Size(40, 17)
        Me.LABRIN4.TabIndex = 42
        Me.LABRIN4.Text = "DAL"
        Me.LABRIN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichrinn
        '
        Me.ricstatorichrinn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichrinn.DropDownWidth = 420
        Me.ricstatorichrinn.Enabled = False
        Me.ricstatorichrinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichrinn.FormattingEnabled = True
        Me.ricstatorichrinn.ItemHeight = 17
        Me.ricstatorichrinn.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA RINNOVO**", "PRIMA FASE RINNOVO COMPLETATA", "ANNULLATA DALL'AUTOSCUOLA CON CREDITO", "STATO ATTIVO (SECONDA FASE MEDICA INVIATA)", "NON RINNOVABILE", "PAGAMENTO DA RIPETERE"})
        Me.ricstatorichrinn.Location = New System.Drawing.Point(482, 129)
        Me.ricstatorichrinn.Name = "ricstatorichrinn"
        Me.ricstatorichrinn.Size = New System.Drawing.Size(279, 25)
        Me.ricstatorichrinn.TabIndex = 7
        '
        'LABRIN3
        '
        Me.LABRIN3.AutoSize = True
        Me.LABRIN3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABRIN3.ForeColor = System.Drawing.Color.Gray
        Me.LABRIN3.Location = New System.Drawing.Point(480, 107)
        Me.LABRIN3.Name = "LABRIN3"
        Me.LABRIN3.Size = New System.Drawing.Size(283, 17)
        Me.LABRIN3.TabIndex = 41
        Me.LABRIN3.Text = "STATO RICHI. E DATA INSERIMENTO"
        Me.LABRIN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricpatenterinn
        '
        Me.ricpatenterinn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ricpatenterinn.Enabled = False
        Me.ricpatenterinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricpatenterinn.GotFocusColor = System.Drawing.Color.Yellow
        Me.ricpatenterinn.Location = New System.Drawing.Point(139, 129)
        Me.ricpatenterinn.LostFocusColor = System.Drawing.Color.White
        Me.ricpatenterinn.MaxLength = 10
        Me.ricpatenterinn.Name = "ricpatenterinn"
        Me.ricpatenterinn.Size = New System.Drawing.Size(110, 25)
        Me.ricpatenterinn.TabIndex = 4
        '
        'LABRIN2
        '
        Me.LABRIN2.AutoSize = True
        Me.LABRIN2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABRIN2.ForeColor = System.Drawing.Color.Gray
        Me.LABRIN2.Location = New System.Drawing.Point(137, 107)
        Me.LABRIN2.Name = "LABRIN2"
        Me.LABRIN2.Size = New System.Drawing.Size(222, 17)
        Me.LABRIN2.TabIndex = 36
        Me.LABRIN2.Text = "NUM. PATENTE E COGNOME"
        Me.LABRIN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricprotrinn
        '
        Me.ricprotrinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricprotrinn.Location = New System.Drawing.Point(11, 129)
        Me.ricprotrinn.Mask = ">??\U\1######"
        Me.ricprotrinn.Name = "ricprotrinn"
        Me.ricprotrinn.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ricprotrinn.Size = New System.Drawing.Size(113, 25)
        Me.ricprotrinn.TabIndex = 3
        '
        'ricstatorichrinncod
        '
        Me.ricstatorichrinncod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichrinncod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichrinncod.FormattingEnabled = True
        Me.ricstatorichrinncod.ItemHeight = 15
        Me.ricstatorichrinncod.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA RINNOVO**", "PRIMA FASE RINNOVO COMPLETATA", "ANNULLATO AG-AU CON CREDITO", "ATTIVO", "NON RINNOVABILE", "PAGAMENTO DA RIPETERE"})
        Me.ricstatorichrinncod.Location = New System.Drawing.Point(513, 39)
        Me.ricstatorichrinncod.Name = "ricstatorichrinncod"
        Me.ricstatorichrinncod.Size = New System.Drawing.Size(394, 23)
        Me.ricstatorichrinncod.TabIndex = 44
        Me.ricstatorichrinncod.Visible = False
        '
        'btmTrasm
        '
        Me.btmTrasm.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmTrasm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmTrasm.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmTrasm.FlatAppearance.BorderSize = 3
        Me.btmTrasm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmTrasm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmTrasm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmTrasm.Image = CType(resources.GetObject("btmTrasm.Image"), System.Drawing.Image)
        Me.btmTrasm.Location = New System.Drawing.Point(825, 611)
        Me.btmTrasm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmTrasm.Name = "btmTrasm"
        Me.btmTrasm.Size = New System.Drawing.Size(143, 68)
        Me.btmTrasm.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btmTrasm, "Invio la richiesta al C.E.D. ")
        Me.btmTrasm.UseVisualStyleBackColor = False
        '
        'GroupEsame
        '
        Me.GroupEsame.Controls.Add(Me.alesami)
        Me.GroupEsame.Controls.Add(Me.dalesami)
        Me.GroupEsame.Controls.Add(Me.labesa6)
        Me.GroupEsame.Controls.Add(Me.labesa5)
        Me.GroupEsame.Controls.Add(Me.ESAM4)
        Me.GroupEsame.Controls.Add(Me.ESAM3)
        Me.GroupEsame.Controls.Add(Me.ESAM2)
        Me.GroupEsame.Controls.Add(Me.ESAM1)
        Me.GroupEsame.Controls.Add(Me.Label24)
        Me.GroupEsame.Controls.Add(Me.riccodfisc)
        Me.GroupEsame.Controls.Add(Me.ricpatente)
        Me.GroupEsame.Controls.Add(Me.LABESA1)
        Me.GroupEsame.Controls.Add(Me.ricstatorich)
        Me.GroupEsame.Controls.Add(Me.LABESA4)
        Me.GroupEsame.Controls.Add(Me.LABESA3)
        Me.GroupEsame.Controls.Add(Me.ricprot)
        Me.GroupEsame.Controls.Add(Me.LABESA2)
        Me.GroupEsame.Controls.Add(Me.ricstatorichcod)
        Me.GroupEsame.Location = New System.Drawing.Point(10, 94)
        Me.GroupEsame.Name = "GroupEsame"
        Me.GroupEsame.Size = New System.Drawing.Size(966, 166)
        Me.GroupEsame.TabIndex = 2
        Me.GroupEsame.Visible = False
        '
        'alesami
        '
        Me.alesami.BackColor = System.Drawing.Color.Transparent
        Me.alesami.Enabled = False
        Me.alesami.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alesami.Location = New System.Drawing.Point(867, 130)
        Me.alesami.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.alesami.Name = "alesami"
        Me.alesami.Size = New System.Drawing.Size(100, 25)
        Me.alesami.TabIndex = 48
        '
        'dalesami
        '
        Me.dalesami.BackColor = System.Drawing.Color.Transparent
        Me.dalesami.Enabled = False
        Me.dalesami.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalesami.Location = New System.Drawing.Point(761, 130)
        Me.dalesami.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dalesami.Name = "dalesami"
        Me.dalesami.Size = New System.Drawing.Size(101, 25)
        Me.dalesami.TabIndex = 47
        '
        'labesa6
        '
        Me.labesa6.AutoSize = True
        Me.labesa6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labesa6.ForeColor = System.Drawing.Color.Gray
        Me.labesa6.Location = New System.Drawing.Point(864, 108)
        Me.labesa6.Name = "labesa6"
        Me.labesa6.Size = New System.Drawing.Size(30, 19)
        Me.labesa6.TabIndex = 50
        Me.labesa6.Text = "AL"
        Me.labesa6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labesa5
        '
        Me.labesa5.AutoSize = True
        Me.labesa5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labesa5.ForeColor = System.Drawing.Color.Gray
        Me.labesa5.Location = New System.Drawing.Point(758, 108)
        Me.labesa5.Name = "labesa5"
        Me.labesa5.Size = New System.Drawing.Size(42, 19)
        Me.labesa5.TabIndex = 49
        Me.labesa5.Text = "DAL"
        Me.labesa5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ESAM4
        '
        Me.ESAM4.AutoSize = True
        Me.ESAM4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ESAM4.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESAM4.Location = New System.Drawing.Point(482, 64)
        Me.ESAM4.Name = "ESAM4"
        Me.ESAM4.Size = New System.Drawing.Size(110, 37)
        Me.ESAM4.TabIndex = 3
        Me.ESAM4.Tag = "4"
        Me.ESAM4.Text = "4° CRITERIO"
        Me.ESAM4.UseVisualStyleBackColor = True
        '
        'ESAM3
        '
        Me.ESAM3.AutoSize = True
        Me.ESAM3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ESAM3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESAM3.Location = New System.Drawing.Point(289, 64)
        Me.ESAM3.Name = "ESAM3"
        Me.ESAM3.Size = New System.Drawing.Size(110, 37)
        Me.ESAM3.TabIndex = 2
        Me.ESAM3.Tag = "3"
        Me.ESAM3.Text = "3° CRITERIO"
        Me.ESAM3.UseVisualStyleBackColor = True
        '
        'ESAM2
        '
        Me.ESAM2.AutoSize = True
        Me.ESAM2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ESAM2.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESAM2.Location = New System.Drawing.Point(144, 64)
        Me.ESAM2.Name = "ESAM2"
        Me.ESAM2.Size = New System.Drawing.Size(110, 37)
        Me.ESAM2.TabIndex = 1
        Me.ESAM2.Tag = "2"
        Me.ESAM2.Text = "2° CRITERIO"
        Me.ESAM2.UseVisualStyleBackColor = True
        '
        'ESAM1
        '
        Me.ESAM1.AutoSize = True
        Me.ESAM1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ESAM1.Checked = True
        Me.ESAM1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ESAM1.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESAM1.Location = New System.Drawing.Point(9, 64)
        Me.ESAM1.Name = "ESAM1"
        Me.ESAM1.Size = New System.Drawing.Size(110, 37)
        Me.ESAM1.TabIndex = 0
        Me.ESAM1.Tag = "1"
        Me.ESAM1.Text = "1° CRITERIO"
        Me.ESAM1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(283, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(401, 22)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "SELEZIONARE UN CRITERIO DI RICERCA"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'riccodfisc
        '
        Me.riccodfisc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.riccodfisc.Enabled = False
        Me.riccodfisc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.riccodfisc.GotFocusColor = System.Drawing.Color.Yellow
        Me.riccodfisc.Location = New System.Drawing.Point(293, 129)
        Me.riccodfisc.LostFocusColor = System.Drawing.Color.White
        Me.riccodfisc.MaxLength = 16
        Me.riccodfisc.Name = "riccodfisc"
        Me.riccodfisc.Size = New System.Drawing.Size(165, 25)
        Me.riccodfisc.TabIndex = 6
        '
        'ricpatente
        '
        Me.ricpatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ricpatente.Enabled = False
        Me.ricpatente.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricpatente.GotFocusColor = System.Drawing.Color.Yellow
        Me.ricpatente.Location = New System.Drawing.Point(148, 129)
        Me.ricpatente.LostFocusColor = System.Drawing.Color.White
        Me.ricpatente.MaxLength = 10
        Me.ricpatente.Name = "ricpatente"
        Me.ricpatente.Size = New System.Drawing.Size(117, 25)
        Me.ricpatente.TabIndex = 5
        '
        'LABESA1
        '
        Me.LABESA1.AutoSize = True
        Me.LABESA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABESA1.ForeColor = System.Drawing.Color.White
        Me.LABESA1.Location = New System.Drawing.Point(9, 107)
        Me.LABESA1.Name = "LABESA1"
        Me.LABESA1.Size = New System.Drawing.Size(117, 17)
        Me.LABESA1.TabIndex = 39
        Me.LABESA1.Text = "PROTOCOLLO"
        Me.LABESA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorich
        '
        Me.ricstatorich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorich.DropDownWidth = 420
        Me.ricstatorich.Enabled = False
        Me.ricstatorich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorich.FormattingEnabled = True
        Me.ricstatorich.ItemHeight = 17
        Me.ricstatorich.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "PAGATA NON PRENOTABILE", "DA PAGARE", "PAGATA E ANNULLATA DALL'UFF. PROV.", "PAGATA E ANNULLATA DALL'AUTOSC/AGENZIA", "PAGAMENTO DA RIPETERE", "ATTESA CERTIFICATO MEDICO"})
        Me.ricstatorich.Location = New System.Drawing.Point(486, 129)
        Me.ricstatorich.Name = "ricstatorich"
        Me.ricstatorich.Size = New System.Drawing.Size(255, 25)
        Me.ricstatorich.TabIndex = 7
        '
        'LABESA4
        '
        Me.LABESA4.AutoSize = True
        Me.LABESA4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABESA4.ForeColor = System.Drawing.Color.Gray
        Me.LABESA4.Location = New System.Drawing.Point(485, 107)
        Me.LABESA4.Name = "LABESA4"
        Me.LABESA4.Size = New System.Drawing.Size(200, 17)
        Me.LABESA4.TabIndex = 30
        Me.LABESA4.Text = "STATO DELLA RICHIESTA"
        Me.LABESA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABESA3
        '
        Me.LABESA3.AutoSize = True
        Me.LABESA3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABESA3.ForeColor = System.Drawing.Color.Gray
        Me.LABESA3.Location = New System.Drawing.Point(290, 107)
        Me.LABESA3.Name = "LABESA3"
        Me.LABESA3.Size = New System.Drawing.Size(138, 17)
        Me.LABESA3.TabIndex = 28
        Me.LABESA3.Text = "CODICE FISCALE"
        Me.LABESA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricprot
        '
        Me.ricprot.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricprot.Location = New System.Drawing.Point(11, 129)
        Me.ricprot.Mask = ">##??A#####"
        Me.ricprot.Name = "ricprot"
        Me.ricprot.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ricprot.Size = New System.Drawing.Size(110, 25)
        Me.ricprot.TabIndex = 4
        '
        'LABESA2
        '
        Me.LABESA2.AutoSize = True
        Me.LABESA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABESA2.ForeColor = System.Drawing.Color.Gray
        Me.LABESA2.Location = New System.Drawing.Point(146, 107)
        Me.LABESA2.Name = "LABESA2"
        Me.LABESA2.Size = New System.Drawing.Size(126, 17)
        Me.LABESA2.TabIndex = 26
        Me.LABESA2.Text = "NUM.  PATENTE"
        Me.LABESA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ricstatorichcod
        '
        Me.ricstatorichcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ricstatorichcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ricstatorichcod.FormattingEnabled = True
        Me.ricstatorichcod.ItemHeight = 15
        Me.ricstatorichcod.Items.AddRange(New Object() {"**SELEZIONARE LO STATO RICHIESTA**", "PAGATA_NON_PRENOTABILE", "DA_PAGARE", "ANNULLATO_UP_CON_CREDITO", "ANNULLATO_AG-AU_CON_CREDITO", "PAGAMENTO_DA_RIPETERE", "ATTESA_CERTIFICATO_MEDICO"})
        Me.ricstatorichcod.Location = New System.Drawing.Point(473, 13)
        Me.ricstatorichcod.Name = "ricstatorichcod"
        Me.ricstatorichcod.Size = New System.Drawing.Size(394, 23)
        Me.ricstatorichcod.TabIndex = 32
        Me.ricstatorichcod.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lRisultatiTOT)
        Me.Panel2.Controls.Add(Me.eleRicerca)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(8, 271)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(968, 334)
        Me.Panel2.TabIndex = 3
        '
        'lRisultatiTOT
        '
        Me.lRisultatiTOT.AutoSize = True
        Me.lRisultatiTOT.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lRisultatiTOT.ForeColor = System.Drawing.Color.Yellow
        Me.lRisultatiTOT.Location = New System.Drawing.Point(3, 6)
        Me.lRisultatiTOT.Name = "lRisultatiTOT"
        Me.lRisultatiTOT.Size = New System.Drawing.Size(224, 19)
        Me.lRisultatiTOT.TabIndex = 30
        Me.lRisultatiTOT.Text = "RISULTATI DELLA RICERCA"
        Me.lRisultatiTOT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eleRicerca
        '
        Me.eleRicerca.AllowUserToAddRows = False
        Me.eleRicerca.AllowUserToDeleteRows = False
        Me.eleRicerca.AllowUserToResizeColumns = False
        Me.eleRicerca.AllowUserToResizeRows = False
        Me.eleRicerca.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleRicerca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleRicerca.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleRicerca.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.eleRicerca.ColumnHeadersHeight = 40
        Me.eleRicerca.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleRicerca.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elenumero, Me.eleautosc, Me.elecognome, Me.elenome, Me.eleprotocollo, Me.eleidrichiesta, Me.eledata, Me.ELETIPOISCR, Me.elestato, Me.elemotivo, Me.eletipcqc, Me.elestatodata, Me.elefirma, Me.elefoto, Me.eleanomalia, Me.elepagam, Me.eleutente, Me.elepassword, Me.elemctc})
        Me.eleRicerca.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleRicerca.DefaultCellStyle = DataGridViewCellStyle2
        Me.eleRicerca.EnableHeadersVisualStyles = False
        Me.eleRicerca.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleRicerca.Location = New System.Drawing.Point(5, 33)
        Me.eleRicerca.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleRicerca.MultiSelect = False
        Me.eleRicerca.Name = "eleRicerca"
        Me.eleRicerca.ReadOnly = True
        Me.eleRicerca.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleRicerca.RowHeadersVisible = False
        Me.eleRicerca.RowHeadersWidth = 40
        Me.eleRicerca.RowTemplate.Height = 20
        Me.eleRicerca.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleRicerca.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.eleRicerca.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleRicerca.ShowCellErrors = False
        Me.eleRicerca.Size = New System.Drawing.Size(955, 288)
        Me.eleRicerca.StandardTab = True
        Me.eleRicerca.TabIndex = 29
        Me.eleRicerca.TabStop = False
        '
        'elenumero
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elenumero.DefaultCellStyle = DataGridViewCellStyle3
        Me.elenumero.HeaderText = "N°"
        Me.elenumero.Name = "elenumero"
        Me.elenumero.ReadOnly = True
        Me.elenumero.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elenumero.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenumero.Width = 27
        '
        'eleautosc
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleautosc.DefaultCellStyle = DataGridViewCellStyle4
        Me.eleautosc.HeaderText = "Aut."
        Me.eleautosc.Name = "eleautosc"
        Me.eleautosc.ReadOnly = True
        Me.eleautosc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleautosc.Visible = False
        Me.eleautosc.Width = 43
        '
        'elecognome
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.NullValue = Nothing
        Me.elecognome.DefaultCellStyle = DataGridViewCellStyle5
        Me.elecognome.HeaderText = "Cognome"
        Me.elecognome.Name = "elecognome"
        Me.elecognome.ReadOnly = True
        Me.elecognome.Width = 130
        '
        'elenome
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elenome.DefaultCellStyle = DataGridViewCellStyle6
        Me.elenome.HeaderText = "Nome"
        Me.elenome.Name = "elenome"
        Me.elenome.ReadOnly = True
        Me.elenome.Width = 130
        '
        'eleprotocollo
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleprotocollo.DefaultCellStyle = DataGridViewCellStyle7
        Me.eleprotocollo.HeaderText = "Protocollo"
        Me.eleprotocollo.Name = "eleprotocollo"
        Me.eleprotocollo.ReadOnly = True
        '
        'eleidrichiesta
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.eleidrichiesta.DefaultCellStyle = DataGridViewCellStyle8
        Me.eleidrichiesta.HeaderText = "Id Richiesta"
        Me.eleidrichiesta.Name = "eleidrichiesta"
        Me.eleidrichiesta.ReadOnly = True
        Me.eleidrichiesta.Visible = False
        '
        'eledata
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.eledata.DefaultCellStyle = DataGridViewCellStyle9
        Me.eledata.HeaderText = "Data Invio"
        Me.eledata.Name = "eledata"
        Me.eledata.ReadOnly = True
        Me.eledata.Visible = False
        Me.eledata.Width = 80
        '
        'ELETIPOISCR
        '
        Me.ELETIPOISCR.HeaderText = "TIPOISCRIZIONE"
        Me.ELETIPOISCR.Name = "ELETIPOISCR"
        Me.ELETIPOISCR.ReadOnly = True
        Me.ELETIPOISCR.Visible = False
        '
        'elestato
        '
        Me.elestato.DataPropertyName = "stato"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elestato.DefaultCellStyle = DataGridViewCellStyle10
        Me.elestato.HeaderText = "Stato Richiesta"
        Me.elestato.Name = "elestato"
        Me.elestato.ReadOnly = True
        Me.elestato.Visible = False
        Me.elestato.Width = 220
        '
        'elemotivo
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elemotivo.DefaultCellStyle = DataGridViewCellStyle11
        Me.elemotivo.HeaderText = "Motivo Richiesta"
        Me.elemotivo.Name = "elemotivo"
        Me.elemotivo.ReadOnly = True
        Me.elemotivo.Width = 160
        '
        'eletipcqc
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eletipcqc.DefaultCellStyle = DataGridViewCellStyle12
        Me.eletipcqc.HeaderText = "Tipo CQC"
        Me.eletipcqc.Name = "eletipcqc"
        Me.eletipcqc.ReadOnly = True
        Me.eletipcqc.Visible = False
        Me.eletipcqc.Width = 40
        '
        'elestatodata
        '
        Me.elestatodata.DataPropertyName = "link"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elestatodata.DefaultCellStyle = DataGridViewCellStyle13
        Me.elestatodata.HeaderText = "Stato Richiesta e Data"
        Me.elestatodata.Name = "elestatodata"
        Me.elestatodata.ReadOnly = True
        Me.elestatodata.Width = 250
        '
        'elefirma
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elefirma.DefaultCellStyle = DataGridViewCellStyle14
        Me.elefirma.HeaderText = "Firma"
        Me.elefirma.Name = "elefirma"
        Me.elefirma.ReadOnly = True
        Me.elefirma.Width = 50
        '
        'elefoto
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elefoto.DefaultCellStyle = DataGridViewCellStyle15
        Me.elefoto.HeaderText = "Foto"
        Me.elefoto.Name = "elefoto"
        Me.elefoto.ReadOnly = True
        Me.elefoto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elefoto.Width = 45
        '
        'eleanomalia
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleanomalia.DefaultCellStyle = DataGridViewCellStyle16
        Me.eleanomalia.HeaderText = "Anom."
        Me.eleanomalia.Name = "eleanomalia"
        Me.eleanomalia.ReadOnly = True
        Me.eleanomalia.Visible = False
        Me.eleanomalia.Width = 50
        '
        'elepagam
        '
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elepagam.DefaultCellStyle = DataGridViewCellStyle17
        Me.elepagam.HeaderText = "Codice Pagamento"
        Me.elepagam.Name = "elepagam"
        Me.elepagam.ReadOnly = True
        Me.elepagam.Visible = False
        Me.elepagam.Width = 130
        '
        'eleutente
        '
        Me.eleutente.HeaderText = "Column1"
        Me.eleutente.Name = "eleutente"
        Me.eleutente.ReadOnly = True
        Me.eleutente.Visible = False
        '
        'elepassword
        '
        Me.elepassword.HeaderText = "Column1"
        Me.elepassword.Name = "elepassword"
        Me.elepassword.ReadOnly = True
        Me.elepassword.Visible = False
        '
        'elemctc
        '
        Me.elemctc.HeaderText = "mctc"
        Me.elemctc.Name = "elemctc"
        Me.elemctc.ReadOnly = True
        Me.elemctc.Visible = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.Navy
        Me.attesa.Controls.Add(Me.msgattesa)
        Me.attesa.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attesa.Location = New System.Drawing.Point(278, 138)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(446, 123)
        Me.attesa.TabIndex = 41
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        '
        'msgattesa
        '
        Me.msgattesa.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgattesa.ForeColor = System.Drawing.Color.Yellow
        Me.msgattesa.Location = New System.Drawing.Point(6, 35)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(434, 24)
        Me.msgattesa.TabIndex = 25
        Me.msgattesa.Text = "Attendere Scambio Dati in Corso ......."
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'base1
        '
        Me.base1.AutoSize = True
        Me.base1.Controls.Add(Me.GroupRicerca)
        Me.base1.Location = New System.Drawing.Point(0, 7)
        Me.base1.Name = "base1"
        Me.base1.Size = New System.Drawing.Size(1000, 700)
        Me.base1.TabIndex = 42
        '
        'REQUEST
        '
        Me.REQUEST.Location = New System.Drawing.Point(1039, 11)
        Me.REQUEST.Name = "REQUEST"
        Me.REQUEST.Size = New System.Drawing.Size(284, 191)
        Me.REQUEST.TabIndex = 44
        Me.REQUEST.TabStop = False
        Me.REQUEST.Text = ""
        Me.REQUEST.Visible = False
        '
        'RESPONSE
        '
        Me.RESPONSE.Location = New System.Drawing.Point(1039, 211)
        Me.RESPONSE.Name = "RESPONSE"
        Me.RESPONSE.Size = New System.Drawing.Size(255, 191)
        Me.RESPONSE.TabIndex = 45
        Me.RESPONSE.TabStop = False
        Me.RESPONSE.Text = ""
        Me.RESPONSE.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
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
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn1.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 27
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn2.HeaderText = "Aut."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 43
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.Format = "C2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn5.HeaderText = "Protocollo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn6.HeaderText = "Data Invio"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "stato"
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn7.HeaderText = "Stato Richiesta"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 140
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "stato"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn8.HeaderText = "Foto"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "link"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn9.HeaderText = "Firma"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "link"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn10.HeaderText = "Motivo Richiesta"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "link"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn11.HeaderText = "Stato Richiesta e Data"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "link"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn12.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn13.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 110
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn14.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 110
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn15.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 110
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn16.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 130
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "mctc"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "mctc"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'visced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 706)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.RESPONSE)
        Me.Controls.Add(Me.REQUEST)
        Me.Controls.Add(Me.base1)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "visced"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "VISUALIZZAZIONE RICHIESTA C.E.D."
        Me.GroupRicerca.ResumeLayout(False)
        Me.GroupRicerca.PerformLayout()
        Me.GroupCQCPAT.ResumeLayout(False)
        Me.GroupCQCPAT.PerformLayout()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPatente.ResumeLayout(False)
        Me.GroupPatente.PerformLayout()
        CType(Me.picPat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupCQCCARD.ResumeLayout(False)
        Me.GroupCQCCARD.PerformLayout()
        CType(Me.picCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCM.ResumeLayout(False)
        Me.groupCM.PerformLayout()
        Me.GroupBase.ResumeLayout(False)
        Me.GroupBase.PerformLayout()
        Me.GroupRinnovo.ResumeLayout(False)
        Me.GroupRinnovo.PerformLayout()
        CType(Me.picRinn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupEsame.ResumeLayout(False)
        Me.GroupEsame.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.eleRicerca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.attesa.ResumeLayout(False)
        Me.base1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
