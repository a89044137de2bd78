Partial Class guiobb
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

    'NOTE: il codice che segue è richiesto dalla Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(guiobb))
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
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.eleGuide = New System.Windows.Forms.DataGridView()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.btnMod = New System.Windows.Forms.Button()
        Me.btninviaguide = New System.Windows.Forms.Button()
        Me.btnStaAtt = New System.Windows.Forms.Button()
        Me.btnvisguiobb = New System.Windows.Forms.Button()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.totC = New System.Windows.Forms.Label()
        Me.totB = New System.Windows.Forms.Label()
        Me.totA = New System.Windows.Forms.Label()
        Me.lmancanti = New System.Windows.Forms.Label()
        Me.llmancanti = New System.Windows.Forms.Label()
        Me.Targa = New GarbeTo.MyTextBox()
        Me.ldescrveicolo = New System.Windows.Forms.Label()
        Me.eleistruttori = New System.Windows.Forms.ComboBox()
        Me.veicolo = New System.Windows.Forms.CheckBox()
        Me.istruttore = New System.Windows.Forms.CheckBox()
        Me.BtnEsci = New System.Windows.Forms.Button()
        Me.groupCandidato = New System.Windows.Forms.GroupBox()
        Me.lnome = New GarbeTo.MyTextBox()
        Me.eledatan = New System.Windows.Forms.Label()
        Me.lcognome = New GarbeTo.MyTextBox()
        Me.elenciv = New System.Windows.Forms.Label()
        Me.eleindi = New System.Windows.Forms.Label()
        Me.eletopo = New System.Windows.Forms.Label()
        Me.eleprovr = New System.Windows.Forms.Label()
        Me.elecittar = New System.Windows.Forms.Label()
        Me.eleprovn = New System.Windows.Forms.Label()
        Me.elelocalitaest = New System.Windows.Forms.Label()
        Me.elestato = New System.Windows.Forms.Label()
        Me.elecittan = New System.Windows.Forms.Label()
        Me.lSesso = New System.Windows.Forms.Label()
        Me.lcodaut = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ldatastatino = New System.Windows.Forms.Label()
        Me.lstatino = New System.Windows.Forms.Label()
        Me.ldatareg = New System.Windows.Forms.Label()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.lnreg = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgGBpro = New System.Windows.Forms.DataGridView()
        Me.dgGBproid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBpromOD = New System.Windows.Forms.DataGridViewImageColumn()
        Me.dgGBproOra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproDurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproIstr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproTarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproCog = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproSeq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGBproModgui = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupGuide = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.labgiorno = New System.Windows.Forms.Label()
        Me.cogistrgui = New System.Windows.Forms.TextBox()
        Me.oraprima = New System.Windows.Forms.Label()
        Me.rigoguida = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.duratagui = New System.Windows.Forms.ComboBox()
        Me.datagui = New GarbeTo.MiaData()
        Me.oraigui = New System.Windows.Forms.MaskedTextBox()
        Me.Modgui = New System.Windows.Forms.ComboBox()
        Me.nomistrgui = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.targagui = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnAnnOsp = New System.Windows.Forms.Button()
        Me.btnConfOsp = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnbackAtt = New System.Windows.Forms.Button()
        Me.btnStamAtt = New System.Windows.Forms.Button()
        Me.btnattestato = New System.Windows.Forms.Button()
        Me.btnrecupera = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnStampa2 = New System.Windows.Forms.Button()
        Me.btncancella = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaskedEditColumn1 = New GarbeTo.MaskedEditColumn()
        Me.MaskedEditColumn2 = New GarbeTo.MaskedEditColumn()
        Me.MaskedEditColumn3 = New GarbeTo.MaskedEditColumn()
        Me.MaskedEditColumn4 = New GarbeTo.MaskedEditColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupStaatt = New System.Windows.Forms.GroupBox()
        Me.optAttCed = New System.Windows.Forms.RadioButton()
        Me.optAttGarbeto = New System.Windows.Forms.RadioButton()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.impostapagina = New System.Windows.Forms.PageSetupDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.GroupCed = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lCedNreg = New System.Windows.Forms.Label()
        Me.lCedStatino = New System.Windows.Forms.Label()
        Me.lCedNominativo = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sentenza = New System.Windows.Forms.Label()
        Me.minutiC = New System.Windows.Forms.Label()
        Me.minutiB = New System.Windows.Forms.Label()
        Me.pictextra = New System.Windows.Forms.PictureBox()
        Me.pictauto = New System.Windows.Forms.PictureBox()
        Me.pictNott = New System.Windows.Forms.PictureBox()
        Me.minutiA = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.msgesitoinvio2 = New System.Windows.Forms.Label()
        Me.msgesitoinvio = New System.Windows.Forms.Label()
        Me.eleguideced = New System.Windows.Forms.DataGridView()
        Me.elemoduloc = New System.Windows.Forms.DataGridViewImageColumn()
        Me.eleprogrc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleupc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodautc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatac = New GarbeTo.MaskedEditColumn()
        Me.eleorainic = New GarbeTo.MaskedEditColumn()
        Me.eleduratac = New GarbeTo.MaskedEditColumn()
        Me.eleorafinec = New GarbeTo.MaskedEditColumn()
        Me.eletargac = New GarbeTo.MaskedEditColumn()
        Me.elecognomec = New GarbeTo.MaskedEditColumn()
        Me.elenomec = New GarbeTo.MaskedEditColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletterac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.eleIstrut = New System.Windows.Forms.DataGridView()
        Me.istrCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrTarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrDescrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.istrIdIstr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemodulo = New System.Windows.Forms.DataGridViewImageColumn()
        Me.eleprogr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledata = New GarbeTo.MaskedEditColumn()
        Me.eleoraini = New GarbeTo.MaskedEditColumn()
        Me.eledurata = New GarbeTo.MaskedEditColumn()
        Me.eleorafine = New GarbeTo.MaskedEditColumn()
        Me.eletarga = New GarbeTo.MaskedEditColumn()
        Me.elecognome = New GarbeTo.MaskedEditColumn()
        Me.elenome = New GarbeTo.MaskedEditColumn()
        Me.idguida = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elelettera = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleregistrato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.eleGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCandidato.SuspendLayout()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgGBpro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupGuide.SuspendLayout()
        Me.attesa.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupStaatt.SuspendLayout()
        Me.GroupCed.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pictextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictauto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictNott, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleguideced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleIstrut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.Navy
        Me.base.Controls.Add(Me.Panel2)
        Me.base.Controls.Add(Me.btninviaguide)
        Me.base.Controls.Add(Me.btnStaAtt)
        Me.base.Controls.Add(Me.btnvisguiobb)
        Me.base.Controls.Add(Me.btnStampa)
        Me.base.Controls.Add(Me.totC)
        Me.base.Controls.Add(Me.totB)
        Me.base.Controls.Add(Me.totA)
        Me.base.Controls.Add(Me.lmancanti)
        Me.base.Controls.Add(Me.llmancanti)
        Me.base.Controls.Add(Me.Targa)
        Me.base.Controls.Add(Me.ldescrveicolo)
        Me.base.Controls.Add(Me.eleistruttori)
        Me.base.Controls.Add(Me.veicolo)
        Me.base.Controls.Add(Me.istruttore)
        Me.base.Controls.Add(Me.BtnEsci)
        Me.base.Controls.Add(Me.groupCandidato)
        Me.base.Location = New System.Drawing.Point(4, 4)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(970, 687)
        Me.base.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.eleGuide)
        Me.Panel2.Controls.Add(Me.btmadd)
        Me.Panel2.Controls.Add(Me.btmdel)
        Me.Panel2.Controls.Add(Me.btnMod)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(12, 236)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(951, 360)
        Me.Panel2.TabIndex = 72
        '
        'eleGuide
        '
        Me.eleGuide.AllowUserToAddRows = False
        Me.eleGuide.AllowUserToDeleteRows = False
        Me.eleGuide.AllowUserToResizeColumns = False
        Me.eleGuide.AllowUserToResizeRows = False
        Me.eleGuide.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleGuide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleGuide.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleGuide.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.eleGuide.ColumnHeadersHeight = 40
        Me.eleGuide.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleGuide.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elemodulo, Me.eleprogr, Me.eleup, Me.elecodaut, Me.eledata, Me.eleoraini, Me.eledurata, Me.eleorafine, Me.eletarga, Me.elecognome, Me.elenome, Me.idguida, Me.elelettera, Me.eleregistrato})
        Me.eleGuide.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleGuide.DefaultCellStyle = DataGridViewCellStyle2
        Me.eleGuide.EnableHeadersVisualStyles = False
        Me.eleGuide.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleGuide.Location = New System.Drawing.Point(11, 10)
        Me.eleGuide.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleGuide.MultiSelect = False
        Me.eleGuide.Name = "eleGuide"
        Me.eleGuide.ReadOnly = True
        Me.eleGuide.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleGuide.RowHeadersVisible = False
        Me.eleGuide.RowHeadersWidth = 40
        Me.eleGuide.RowTemplate.Height = 20
        Me.eleGuide.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleGuide.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.eleGuide.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleGuide.ShowCellErrors = False
        Me.eleGuide.Size = New System.Drawing.Size(936, 286)
        Me.eleGuide.StandardTab = True
        Me.eleGuide.TabIndex = 0
        '
        'btmadd
        '
        Me.btmadd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmadd.BackgroundImage = My.Resources.Resources.add
        Me.btmadd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmadd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmadd.FlatAppearance.BorderSize = 3
        Me.btmadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmadd.Location = New System.Drawing.Point(732, 298)
        Me.btmadd.Margin = New System.Windows.Forms.Padding(0)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(60, 60)
        Me.btmadd.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btmadd, "Aggiunge una nuova guida certificata nell'archivio di Ge.C.A.")
        Me.btmadd.UseVisualStyleBackColor = False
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
        Me.btmdel.Location = New System.Drawing.Point(886, 298)
        Me.btmdel.Margin = New System.Windows.Forms.Padding(0)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(60, 60)
        Me.btmdel.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmdel, "Elimina la guida selezionata dall'archivio di Ge.C.A.")
        Me.btmdel.UseVisualStyleBackColor = False
        '
        'btnMod
        '
        Me.btnMod.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnMod.BackgroundImage = My.Resources.Resources.modifica
        Me.btnMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnMod.FlatAppearance.BorderSize = 3
        Me.btnMod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnMod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMod.Location = New System.Drawing.Point(809, 298)
        Me.btnMod.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod.Name = "btnMod"
        Me.btnMod.Size = New System.Drawing.Size(60, 60)
        Me.btnMod.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnMod, "Modifica i dati della guida selezionata")
        Me.btnMod.UseVisualStyleBackColor = False
        '
        'btninviaguide
        '
        Me.btninviaguide.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btninviaguide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btninviaguide.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btninviaguide.FlatAppearance.BorderSize = 3
        Me.btninviaguide.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btninviaguide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btninviaguide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btninviaguide.Image = CType(resources.GetObject("btninviaguide.Image"), System.Drawing.Image)
        Me.btninviaguide.Location = New System.Drawing.Point(624, 609)
        Me.btninviaguide.Margin = New System.Windows.Forms.Padding(0)
        Me.btninviaguide.Name = "btninviaguide"
        Me.btninviaguide.Size = New System.Drawing.Size(77, 77)
        Me.btninviaguide.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.btninviaguide, "Invia guide al C.E.D.")
        Me.btninviaguide.UseVisualStyleBackColor = False
        '
        'btnStaAtt
        '
        Me.btnStaAtt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStaAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStaAtt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStaAtt.FlatAppearance.BorderSize = 3
        Me.btnStaAtt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStaAtt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStaAtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStaAtt.Image = CType(resources.GetObject("btnStaAtt.Image"), System.Drawing.Image)
        Me.btnStaAtt.Location = New System.Drawing.Point(311, 608)
        Me.btnStaAtt.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStaAtt.Name = "btnStaAtt"
        Me.btnStaAtt.Size = New System.Drawing.Size(77, 77)
        Me.btnStaAtt.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.btnStaAtt, "Stampa Attestato")
        Me.btnStaAtt.UseVisualStyleBackColor = False
        '
        'btnvisguiobb
        '
        Me.btnvisguiobb.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnvisguiobb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnvisguiobb.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnvisguiobb.FlatAppearance.BorderSize = 3
        Me.btnvisguiobb.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnvisguiobb.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnvisguiobb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnvisguiobb.Image = CType(resources.GetObject("btnvisguiobb.Image"), System.Drawing.Image)
        Me.btnvisguiobb.Location = New System.Drawing.Point(532, 609)
        Me.btnvisguiobb.Margin = New System.Windows.Forms.Padding(0)
        Me.btnvisguiobb.Name = "btnvisguiobb"
        Me.btnvisguiobb.Size = New System.Drawing.Size(77, 77)
        Me.btnvisguiobb.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.btnvisguiobb, "Visualizza e gestisce guide inviate al C.E.D.")
        Me.btnvisguiobb.UseVisualStyleBackColor = False
        '
        'btnStampa
        '
        Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa.BackgroundImage = My.Resources.Resources.stampante
        Me.btnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStampa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStampa.FlatAppearance.BorderSize = 3
        Me.btnStampa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStampa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStampa.Location = New System.Drawing.Point(206, 608)
        Me.btnStampa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(77, 77)
        Me.btnStampa.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.btnStampa, "Stampa griglia guide in archivio Ge.C.A.")
        Me.btnStampa.UseVisualStyleBackColor = False
        '
        'totC
        '
        Me.totC.BackColor = System.Drawing.Color.LightCoral
        Me.totC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.totC.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totC.ForeColor = System.Drawing.Color.Black
        Me.totC.Location = New System.Drawing.Point(726, 186)
        Me.totC.Name = "totC"
        Me.totC.Size = New System.Drawing.Size(45, 22)
        Me.totC.TabIndex = 60
        Me.totC.Visible = False
        '
        'totB
        '
        Me.totB.BackColor = System.Drawing.Color.LightCoral
        Me.totB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totB.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.totB.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totB.ForeColor = System.Drawing.Color.Black
        Me.totB.Location = New System.Drawing.Point(660, 186)
        Me.totB.Name = "totB"
        Me.totB.Size = New System.Drawing.Size(48, 22)
        Me.totB.TabIndex = 59
        Me.totB.Visible = False
        '
        'totA
        '
        Me.totA.BackColor = System.Drawing.Color.LightCoral
        Me.totA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.totA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totA.ForeColor = System.Drawing.Color.Black
        Me.totA.Location = New System.Drawing.Point(605, 187)
        Me.totA.Name = "totA"
        Me.totA.Size = New System.Drawing.Size(44, 22)
        Me.totA.TabIndex = 58
        Me.totA.Visible = False
        '
        'lmancanti
        '
        Me.lmancanti.BackColor = System.Drawing.Color.Navy
        Me.lmancanti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lmancanti.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lmancanti.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lmancanti.ForeColor = System.Drawing.Color.White
        Me.lmancanti.Location = New System.Drawing.Point(679, 157)
        Me.lmancanti.Name = "lmancanti"
        Me.lmancanti.Size = New System.Drawing.Size(148, 22)
        Me.lmancanti.TabIndex = 57
        Me.lmancanti.Text = " = Dati mancanti"
        Me.lmancanti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lmancanti.Visible = False
        '
        'llmancanti
        '
        Me.llmancanti.BackColor = System.Drawing.Color.LightCoral
        Me.llmancanti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.llmancanti.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.llmancanti.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llmancanti.ForeColor = System.Drawing.Color.Black
        Me.llmancanti.Location = New System.Drawing.Point(644, 157)
        Me.llmancanti.Name = "llmancanti"
        Me.llmancanti.Size = New System.Drawing.Size(29, 22)
        Me.llmancanti.TabIndex = 56
        Me.llmancanti.Visible = False
        '
        'Targa
        '
        Me.Targa.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Targa.GotFocusColor = System.Drawing.Color.Yellow
        Me.Targa.Location = New System.Drawing.Point(384, 183)
        Me.Targa.LostFocusColor = System.Drawing.Color.White
        Me.Targa.Name = "Targa"
        Me.Targa.Size = New System.Drawing.Size(128, 26)
        Me.Targa.TabIndex = 50
        '
        'ldescrveicolo
        '
        Me.ldescrveicolo.AutoSize = True
        Me.ldescrveicolo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldescrveicolo.ForeColor = System.Drawing.Color.White
        Me.ldescrveicolo.Location = New System.Drawing.Point(522, 187)
        Me.ldescrveicolo.Name = "ldescrveicolo"
        Me.ldescrveicolo.Size = New System.Drawing.Size(0, 19)
        Me.ldescrveicolo.TabIndex = 48
        '
        'eleistruttori
        '
        Me.eleistruttori.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.eleistruttori.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleistruttori.FormattingEnabled = True
        Me.eleistruttori.ItemHeight = 19
        Me.eleistruttori.Items.AddRange(New Object() {"*SELEZIONA*"})
        Me.eleistruttori.Location = New System.Drawing.Point(50, 183)
        Me.eleistruttori.Name = "eleistruttori"
        Me.eleistruttori.Size = New System.Drawing.Size(279, 27)
        Me.eleistruttori.TabIndex = 46
        '
        'veicolo
        '
        Me.veicolo.AutoSize = True
        Me.veicolo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.veicolo.ForeColor = System.Drawing.Color.Yellow
        Me.veicolo.Location = New System.Drawing.Point(366, 159)
        Me.veicolo.Name = "veicolo"
        Me.veicolo.Size = New System.Drawing.Size(156, 23)
        Me.veicolo.TabIndex = 45
        Me.veicolo.Text = "VEICOLO UNICO"
        Me.veicolo.UseVisualStyleBackColor = True
        '
        'istruttore
        '
        Me.istruttore.AutoSize = True
        Me.istruttore.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.istruttore.ForeColor = System.Drawing.Color.Yellow
        Me.istruttore.Location = New System.Drawing.Point(31, 159)
        Me.istruttore.Name = "istruttore"
        Me.istruttore.Size = New System.Drawing.Size(186, 23)
        Me.istruttore.TabIndex = 44
        Me.istruttore.Text = "ISTRUTTORE UNICO"
        Me.istruttore.UseVisualStyleBackColor = True
        '
        'BtnEsci
        '
        Me.BtnEsci.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnEsci.BackgroundImage = My.Resources.Resources.back
        Me.BtnEsci.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEsci.CausesValidation = False
        Me.BtnEsci.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnEsci.FlatAppearance.BorderSize = 3
        Me.BtnEsci.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnEsci.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnEsci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEsci.Location = New System.Drawing.Point(11, 607)
        Me.BtnEsci.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnEsci.Name = "BtnEsci"
        Me.BtnEsci.Size = New System.Drawing.Size(77, 77)
        Me.BtnEsci.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.BtnEsci, "Torna indietro senza salvare")
        Me.BtnEsci.UseVisualStyleBackColor = False
        '
        'groupCandidato
        '
        Me.groupCandidato.Controls.Add(Me.lnome)
        Me.groupCandidato.Controls.Add(Me.eledatan)
        Me.groupCandidato.Controls.Add(Me.lcognome)
        Me.groupCandidato.Controls.Add(Me.elenciv)
        Me.groupCandidato.Controls.Add(Me.eleindi)
        Me.groupCandidato.Controls.Add(Me.eletopo)
        Me.groupCandidato.Controls.Add(Me.eleprovr)
        Me.groupCandidato.Controls.Add(Me.elecittar)
        Me.groupCandidato.Controls.Add(Me.eleprovn)
        Me.groupCandidato.Controls.Add(Me.elelocalitaest)
        Me.groupCandidato.Controls.Add(Me.elestato)
        Me.groupCandidato.Controls.Add(Me.elecittan)
        Me.groupCandidato.Controls.Add(Me.lSesso)
        Me.groupCandidato.Controls.Add(Me.lcodaut)
        Me.groupCandidato.Controls.Add(Me.Label14)
        Me.groupCandidato.Controls.Add(Me.ldatastatino)
        Me.groupCandidato.Controls.Add(Me.lstatino)
        Me.groupCandidato.Controls.Add(Me.ldatareg)
        Me.groupCandidato.Controls.Add(Me.foto)
        Me.groupCandidato.Controls.Add(Me.lnreg)
        Me.groupCandidato.Controls.Add(Me.Label6)
        Me.groupCandidato.Controls.Add(Me.Label5)
        Me.groupCandidato.Controls.Add(Me.Label4)
        Me.groupCandidato.Controls.Add(Me.Label3)
        Me.groupCandidato.Controls.Add(Me.Label2)
        Me.groupCandidato.Controls.Add(Me.Label1)
        Me.groupCandidato.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupCandidato.ForeColor = System.Drawing.Color.Yellow
        Me.groupCandidato.Location = New System.Drawing.Point(12, 1)
        Me.groupCandidato.Name = "groupCandidato"
        Me.groupCandidato.Size = New System.Drawing.Size(951, 148)
        Me.groupCandidato.TabIndex = 0
        Me.groupCandidato.TabStop = False
        Me.groupCandidato.Text = " Dati Iscritto "
        '
        'lnome
        '
        Me.lnome.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnome.GotFocusColor = System.Drawing.Color.Yellow
        Me.lnome.Location = New System.Drawing.Point(464, 63)
        Me.lnome.LostFocusColor = System.Drawing.Color.White
        Me.lnome.Name = "lnome"
        Me.lnome.ReadOnly = True
        Me.lnome.Size = New System.Drawing.Size(310, 26)
        Me.lnome.TabIndex = 1
        '
        'eledatan
        '
        Me.eledatan.BackColor = System.Drawing.Color.White
        Me.eledatan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eledatan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.eledatan.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eledatan.ForeColor = System.Drawing.Color.Black
        Me.eledatan.Location = New System.Drawing.Point(637, 76)
        Me.eledatan.Name = "eledatan"
        Me.eledatan.Size = New System.Drawing.Size(170, 22)
        Me.eledatan.TabIndex = 71
        Me.eledatan.Visible = False
        '
        'lcognome
        '
        Me.lcognome.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcognome.GotFocusColor = System.Drawing.Color.Yellow
        Me.lcognome.Location = New System.Drawing.Point(23, 63)
        Me.lcognome.LostFocusColor = System.Drawing.Color.White
        Me.lcognome.Name = "lcognome"
        Me.lcognome.ReadOnly = True
        Me.lcognome.Size = New System.Drawing.Size(310, 26)
        Me.lcognome.TabIndex = 0
        '
        'elenciv
        '
        Me.elenciv.BackColor = System.Drawing.Color.White
        Me.elenciv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elenciv.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.elenciv.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elenciv.ForeColor = System.Drawing.Color.Black
        Me.elenciv.Location = New System.Drawing.Point(751, 86)
        Me.elenciv.Name = "elenciv"
        Me.elenciv.Size = New System.Drawing.Size(78, 22)
        Me.elenciv.TabIndex = 72
        Me.elenciv.Visible = False
        '
        'eleindi
        '
        Me.eleindi.BackColor = System.Drawing.Color.White
        Me.eleindi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eleindi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.eleindi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleindi.ForeColor = System.Drawing.Color.Black
        Me.eleindi.Location = New System.Drawing.Point(674, 44)
        Me.eleindi.Name = "eleindi"
        Me.eleindi.Size = New System.Drawing.Size(78, 22)
        Me.eleindi.TabIndex = 70
        Me.eleindi.Visible = False
        '
        'eletopo
        '
        Me.eletopo.BackColor = System.Drawing.Color.White
        Me.eletopo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eletopo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.eletopo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eletopo.ForeColor = System.Drawing.Color.Black
        Me.eletopo.Location = New System.Drawing.Point(588, 44)
        Me.eletopo.Name = "eletopo"
        Me.eletopo.Size = New System.Drawing.Size(78, 22)
        Me.eletopo.TabIndex = 69
        Me.eletopo.Visible = False
        '
        'eleprovr
        '
        Me.eleprovr.BackColor = System.Drawing.Color.White
        Me.eleprovr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eleprovr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.eleprovr.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleprovr.ForeColor = System.Drawing.Color.Black
        Me.eleprovr.Location = New System.Drawing.Point(489, 44)
        Me.eleprovr.Name = "eleprovr"
        Me.eleprovr.Size = New System.Drawing.Size(78, 22)
        Me.eleprovr.TabIndex = 68
        Me.eleprovr.Visible = False
        '
        'elecittar
        '
        Me.elecittar.BackColor = System.Drawing.Color.White
        Me.elecittar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elecittar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.elecittar.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elecittar.ForeColor = System.Drawing.Color.Black
        Me.elecittar.Location = New System.Drawing.Point(674, 22)
        Me.elecittar.Name = "elecittar"
        Me.elecittar.Size = New System.Drawing.Size(78, 22)
        Me.elecittar.TabIndex = 67
        Me.elecittar.Visible = False
        '
        'eleprovn
        '
        Me.eleprovn.BackColor = System.Drawing.Color.White
        Me.eleprovn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.eleprovn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.eleprovn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleprovn.ForeColor = System.Drawing.Color.Black
        Me.eleprovn.Location = New System.Drawing.Point(588, 22)
        Me.eleprovn.Name = "eleprovn"
        Me.eleprovn.Size = New System.Drawing.Size(78, 22)
        Me.eleprovn.TabIndex = 66
        Me.eleprovn.Visible = False
        '
        'elelocalitaest
        '
        Me.elelocalitaest.BackColor = System.Drawing.Color.White
        Me.elelocalitaest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elelocalitaest.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.elelocalitaest.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elelocalitaest.ForeColor = System.Drawing.Color.Black
        Me.elelocalitaest.Location = New System.Drawing.Point(489, 22)
        Me.elelocalitaest.Name = "elelocalitaest"
        Me.elelocalitaest.Size = New System.Drawing.Size(78, 22)
        Me.elelocalitaest.TabIndex = 65
        Me.elelocalitaest.Visible = False
        '
        'elestato
        '
        Me.elestato.BackColor = System.Drawing.Color.White
        Me.elestato.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elestato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.elestato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elestato.ForeColor = System.Drawing.Color.Black
        Me.elestato.Location = New System.Drawing.Point(490, 22)
        Me.elestato.Name = "elestato"
        Me.elestato.Size = New System.Drawing.Size(78, 22)
        Me.elestato.TabIndex = 64
        Me.elestato.Visible = False
        '
        'elecittan
        '
        Me.elecittan.BackColor = System.Drawing.Color.White
        Me.elecittan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elecittan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.elecittan.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elecittan.ForeColor = System.Drawing.Color.Black
        Me.elecittan.Location = New System.Drawing.Point(298, 35)
        Me.elecittan.Name = "elecittan"
        Me.elecittan.Size = New System.Drawing.Size(78, 22)
        Me.elecittan.TabIndex = 63
        Me.elecittan.Visible = False
        '
        'lSesso
        '
        Me.lSesso.BackColor = System.Drawing.Color.White
        Me.lSesso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lSesso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lSesso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSesso.ForeColor = System.Drawing.Color.Black
        Me.lSesso.Location = New System.Drawing.Point(190, 35)
        Me.lSesso.Name = "lSesso"
        Me.lSesso.Size = New System.Drawing.Size(78, 22)
        Me.lSesso.TabIndex = 62
        Me.lSesso.Visible = False
        '
        'lcodaut
        '
        Me.lcodaut.BackColor = System.Drawing.Color.White
        Me.lcodaut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lcodaut.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lcodaut.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcodaut.ForeColor = System.Drawing.Color.Black
        Me.lcodaut.Location = New System.Drawing.Point(23, 117)
        Me.lcodaut.Name = "lcodaut"
        Me.lcodaut.Size = New System.Drawing.Size(78, 26)
        Me.lcodaut.TabIndex = 61
        Me.lcodaut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(19, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 19)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "COD. AUT."
        '
        'ldatastatino
        '
        Me.ldatastatino.BackColor = System.Drawing.Color.White
        Me.ldatastatino.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ldatastatino.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ldatastatino.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatastatino.ForeColor = System.Drawing.Color.Black
        Me.ldatastatino.Location = New System.Drawing.Point(651, 117)
        Me.ldatastatino.Name = "ldatastatino"
        Me.ldatastatino.Size = New System.Drawing.Size(110, 26)
        Me.ldatastatino.TabIndex = 26
        Me.ldatastatino.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstatino
        '
        Me.lstatino.BackColor = System.Drawing.Color.White
        Me.lstatino.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstatino.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lstatino.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatino.ForeColor = System.Drawing.Color.Black
        Me.lstatino.Location = New System.Drawing.Point(483, 117)
        Me.lstatino.Name = "lstatino"
        Me.lstatino.Size = New System.Drawing.Size(111, 26)
        Me.lstatino.TabIndex = 25
        Me.lstatino.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ldatareg
        '
        Me.ldatareg.BackColor = System.Drawing.Color.White
        Me.ldatareg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ldatareg.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ldatareg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatareg.ForeColor = System.Drawing.Color.Black
        Me.ldatareg.Location = New System.Drawing.Point(296, 117)
        Me.ldatareg.Name = "ldatareg"
        Me.ldatareg.Size = New System.Drawing.Size(100, 26)
        Me.ldatareg.TabIndex = 24
        Me.ldatareg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(840, 22)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(100, 120)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 18
        Me.foto.TabStop = False
        '
        'lnreg
        '
        Me.lnreg.BackColor = System.Drawing.Color.White
        Me.lnreg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lnreg.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lnreg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnreg.ForeColor = System.Drawing.Color.Black
        Me.lnreg.Location = New System.Drawing.Point(170, 117)
        Me.lnreg.Name = "lnreg"
        Me.lnreg.Size = New System.Drawing.Size(85, 26)
        Me.lnreg.TabIndex = 23
        Me.lnreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(647, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 19)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "EMISSIONE"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(482, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 19)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "PROTOCOLLO"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(292, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "DATA REGIS."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(166, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "N° REG."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(460, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "NOME"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(19, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "COGNOME"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(447, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(338, 368)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Elenco Proposte "
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.dgGBpro)
        Me.Panel3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(7, 34)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(325, 329)
        Me.Panel3.TabIndex = 73
        '
        'dgGBpro
        '
        Me.dgGBpro.AllowUserToAddRows = False
        Me.dgGBpro.AllowUserToDeleteRows = False
        Me.dgGBpro.AllowUserToResizeColumns = False
        Me.dgGBpro.AllowUserToResizeRows = False
        Me.dgGBpro.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgGBpro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGBpro.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGBpro.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgGBpro.ColumnHeadersHeight = 40
        Me.dgGBpro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgGBpro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgGBproid, Me.dgGBproData, Me.dgGBpromOD, Me.dgGBproOra, Me.dgGBproIni, Me.dgGBproDurata, Me.dgGBproIstr, Me.dgGBproTarga, Me.dgGBproCog, Me.dgGBproNom, Me.dgGBproSeq, Me.dgGBproModgui})
        Me.dgGBpro.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgGBpro.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgGBpro.EnableHeadersVisualStyles = False
        Me.dgGBpro.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgGBpro.Location = New System.Drawing.Point(2, 3)
        Me.dgGBpro.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgGBpro.MultiSelect = False
        Me.dgGBpro.Name = "dgGBpro"
        Me.dgGBpro.ReadOnly = True
        Me.dgGBpro.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgGBpro.RowHeadersVisible = False
        Me.dgGBpro.RowHeadersWidth = 45
        Me.dgGBpro.RowTemplate.Height = 30
        Me.dgGBpro.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgGBpro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgGBpro.ShowCellErrors = False
        Me.dgGBpro.Size = New System.Drawing.Size(319, 314)
        Me.dgGBpro.StandardTab = True
        Me.dgGBpro.TabIndex = 0
        '
        'dgGBproid
        '
        Me.dgGBproid.DataPropertyName = "idcandguide"
        Me.dgGBproid.HeaderText = "idguida"
        Me.dgGBproid.Name = "dgGBproid"
        Me.dgGBproid.ReadOnly = True
        Me.dgGBproid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgGBproid.Visible = False
        '
        'dgGBproData
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgGBproData.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgGBproData.HeaderText = "DATA GUIDA"
        Me.dgGBproData.Name = "dgGBproData"
        Me.dgGBproData.ReadOnly = True
        Me.dgGBproData.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgGBproData.Width = 70
        '
        'dgGBpromOD
        '
        Me.dgGBpromOD.HeaderText = "MOD."
        Me.dgGBpromOD.Name = "dgGBpromOD"
        Me.dgGBpromOD.ReadOnly = True
        Me.dgGBpromOD.Width = 50
        '
        'dgGBproOra
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.Format = "t"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.dgGBproOra.DefaultCellStyle = DataGridViewCellStyle21
        Me.dgGBproOra.HeaderText = "ORA INIZIO"
        Me.dgGBproOra.Name = "dgGBproOra"
        Me.dgGBproOra.ReadOnly = True
        Me.dgGBproOra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgGBproOra.Width = 50
        '
        'dgGBproIni
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.Format = "t"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.dgGBproIni.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgGBproIni.HeaderText = "INIZIO"
        Me.dgGBproIni.Name = "dgGBproIni"
        Me.dgGBproIni.ReadOnly = True
        Me.dgGBproIni.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgGBproIni.Visible = False
        Me.dgGBproIni.Width = 48
        '
        'dgGBproDurata
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgGBproDurata.DefaultCellStyle = DataGridViewCellStyle23
        Me.dgGBproDurata.HeaderText = "DURATA MINUTI"
        Me.dgGBproDurata.Name = "dgGBproDurata"
        Me.dgGBproDurata.ReadOnly = True
        Me.dgGBproDurata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgGBproDurata.Width = 60
        '
        'dgGBproIstr
        '
        Me.dgGBproIstr.HeaderText = "ISTRUTTORE"
        Me.dgGBproIstr.Name = "dgGBproIstr"
        Me.dgGBproIstr.ReadOnly = True
        Me.dgGBproIstr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgGBproTarga
        '
        Me.dgGBproTarga.HeaderText = "TARGA"
        Me.dgGBproTarga.Name = "dgGBproTarga"
        Me.dgGBproTarga.ReadOnly = True
        Me.dgGBproTarga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgGBproCog
        '
        Me.dgGBproCog.HeaderText = "congome"
        Me.dgGBproCog.Name = "dgGBproCog"
        Me.dgGBproCog.ReadOnly = True
        Me.dgGBproCog.Visible = False
        '
        'dgGBproNom
        '
        Me.dgGBproNom.HeaderText = "Nome"
        Me.dgGBproNom.Name = "dgGBproNom"
        Me.dgGBproNom.ReadOnly = True
        Me.dgGBproNom.Visible = False
        '
        'dgGBproSeq
        '
        Me.dgGBproSeq.HeaderText = "SEQUENZA"
        Me.dgGBproSeq.Name = "dgGBproSeq"
        Me.dgGBproSeq.ReadOnly = True
        Me.dgGBproSeq.Visible = False
        '
        'dgGBproModgui
        '
        Me.dgGBproModgui.HeaderText = "Modulo"
        Me.dgGBproModgui.Name = "dgGBproModgui"
        Me.dgGBproModgui.ReadOnly = True
        Me.dgGBproModgui.Visible = False
        '
        'GroupGuide
        '
        Me.GroupGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupGuide.Controls.Add(Me.Label19)
        Me.GroupGuide.Controls.Add(Me.GroupBox1)
        Me.GroupGuide.Controls.Add(Me.labgiorno)
        Me.GroupGuide.Controls.Add(Me.cogistrgui)
        Me.GroupGuide.Controls.Add(Me.oraprima)
        Me.GroupGuide.Controls.Add(Me.rigoguida)
        Me.GroupGuide.Controls.Add(Me.Label12)
        Me.GroupGuide.Controls.Add(Me.duratagui)
        Me.GroupGuide.Controls.Add(Me.datagui)
        Me.GroupGuide.Controls.Add(Me.oraigui)
        Me.GroupGuide.Controls.Add(Me.Modgui)
        Me.GroupGuide.Controls.Add(Me.nomistrgui)
        Me.GroupGuide.Controls.Add(Me.Label13)
        Me.GroupGuide.Controls.Add(Me.Label7)
        Me.GroupGuide.Controls.Add(Me.Label11)
        Me.GroupGuide.Controls.Add(Me.Label8)
        Me.GroupGuide.Controls.Add(Me.Label9)
        Me.GroupGuide.Controls.Add(Me.targagui)
        Me.GroupGuide.Controls.Add(Me.Label10)
        Me.GroupGuide.Controls.Add(Me.btnAnnOsp)
        Me.GroupGuide.Controls.Add(Me.btnConfOsp)
        Me.GroupGuide.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGuide.ForeColor = System.Drawing.Color.Yellow
        Me.GroupGuide.Location = New System.Drawing.Point(89, 111)
        Me.GroupGuide.Name = "GroupGuide"
        Me.GroupGuide.Size = New System.Drawing.Size(801, 489)
        Me.GroupGuide.TabIndex = 6
        Me.GroupGuide.TabStop = False
        Me.GroupGuide.Text = " Inserimento Nuova Guida "
        Me.GroupGuide.Visible = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(119, 426)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(575, 58)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "DOPPIO CLICK SULL'ELENCO PROPOSTE PER IMPOSTARE LA GUIDA SELEZIONATA COME 'CERTIFI" &
    "CATA'"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labgiorno
        '
        Me.labgiorno.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labgiorno.ForeColor = System.Drawing.Color.White
        Me.labgiorno.Location = New System.Drawing.Point(308, 119)
        Me.labgiorno.Name = "labgiorno"
        Me.labgiorno.Size = New System.Drawing.Size(199, 27)
        Me.labgiorno.TabIndex = 61
        Me.labgiorno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cogistrgui
        '
        Me.cogistrgui.BackColor = System.Drawing.Color.White
        Me.cogistrgui.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cogistrgui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cogistrgui.Location = New System.Drawing.Point(198, 322)
        Me.cogistrgui.MaxLength = 35
        Me.cogistrgui.Name = "cogistrgui"
        Me.cogistrgui.Size = New System.Drawing.Size(207, 26)
        Me.cogistrgui.TabIndex = 5
        '
        'oraprima
        '
        Me.oraprima.BackColor = System.Drawing.Color.LightCoral
        Me.oraprima.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oraprima.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.oraprima.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oraprima.ForeColor = System.Drawing.Color.Black
        Me.oraprima.Location = New System.Drawing.Point(315, 200)
        Me.oraprima.Name = "oraprima"
        Me.oraprima.Size = New System.Drawing.Size(44, 22)
        Me.oraprima.TabIndex = 59
        Me.oraprima.Visible = False
        '
        'rigoguida
        '
        Me.rigoguida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rigoguida.ForeColor = System.Drawing.Color.White
        Me.rigoguida.Location = New System.Drawing.Point(159, 408)
        Me.rigoguida.Name = "rigoguida"
        Me.rigoguida.Size = New System.Drawing.Size(117, 24)
        Me.rigoguida.TabIndex = 58
        Me.rigoguida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rigoguida.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(15, 326)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(169, 22)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "COGNOME ISTR."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'duratagui
        '
        Me.duratagui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.duratagui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duratagui.FormattingEnabled = True
        Me.duratagui.ItemHeight = 19
        Me.duratagui.Items.AddRange(New Object() {"****", "30   MINUTI", "60   MINUTI", "90   MINUTI", "120 MINUTI"})
        Me.duratagui.Location = New System.Drawing.Point(198, 223)
        Me.duratagui.Name = "duratagui"
        Me.duratagui.Size = New System.Drawing.Size(138, 27)
        Me.duratagui.TabIndex = 3
        '
        'datagui
        '
        Me.datagui.BackColor = System.Drawing.Color.Transparent
        Me.datagui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datagui.Location = New System.Drawing.Point(199, 127)
        Me.datagui.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.datagui.Name = "datagui"
        Me.datagui.Size = New System.Drawing.Size(111, 30)
        Me.datagui.TabIndex = 1
        '
        'oraigui
        '
        Me.oraigui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oraigui.Location = New System.Drawing.Point(197, 176)
        Me.oraigui.Name = "oraigui"
        Me.oraigui.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.oraigui.Size = New System.Drawing.Size(73, 26)
        Me.oraigui.TabIndex = 2
        Me.oraigui.ValidatingType = GetType(Date)
        '
        'Modgui
        '
        Me.Modgui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Modgui.DropDownWidth = 230
        Me.Modgui.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Modgui.FormattingEnabled = True
        Me.Modgui.ItemHeight = 17
        Me.Modgui.Items.AddRange(New Object() {"****", "'A'    (GUIDA NOTTURNA)", "'B'    (GUIDA EXTRAURBANA)", "'C'    (GUIDA AUTOSTRADA)"})
        Me.Modgui.Location = New System.Drawing.Point(199, 78)
        Me.Modgui.Name = "Modgui"
        Me.Modgui.Size = New System.Drawing.Size(206, 25)
        Me.Modgui.TabIndex = 0
        '
        'nomistrgui
        '
        Me.nomistrgui.BackColor = System.Drawing.Color.White
        Me.nomistrgui.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nomistrgui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomistrgui.Location = New System.Drawing.Point(197, 369)
        Me.nomistrgui.MaxLength = 35
        Me.nomistrgui.Name = "nomistrgui"
        Me.nomistrgui.Size = New System.Drawing.Size(208, 26)
        Me.nomistrgui.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(66, 179)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 22)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "ORA INIZIO"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(96, 228)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 22)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "DURATA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(59, 375)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 22)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "NOME ISTR."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(123, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 22)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "DATA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(87, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 22)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "MODULO"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'targagui
        '
        Me.targagui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.targagui.Location = New System.Drawing.Point(199, 272)
        Me.targagui.Mask = ">AAAAAAAA"
        Me.targagui.Name = "targagui"
        Me.targagui.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.targagui.Size = New System.Drawing.Size(111, 26)
        Me.targagui.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(107, 277)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 22)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "TARGA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAnnOsp
        '
        Me.btnAnnOsp.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnnOsp.BackgroundImage = My.Resources.Resources.annulla
        Me.btnAnnOsp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnOsp.CausesValidation = False
        Me.btnAnnOsp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnnOsp.FlatAppearance.BorderSize = 3
        Me.btnAnnOsp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnnOsp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnnOsp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnOsp.Location = New System.Drawing.Point(5, 416)
        Me.btnAnnOsp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAnnOsp.Name = "btnAnnOsp"
        Me.btnAnnOsp.Size = New System.Drawing.Size(68, 68)
        Me.btnAnnOsp.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnAnnOsp, "Annulla e torna indietro")
        Me.btnAnnOsp.UseVisualStyleBackColor = False
        '
        'btnConfOsp
        '
        Me.btnConfOsp.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnConfOsp.BackgroundImage = My.Resources.Resources.conferma
        Me.btnConfOsp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConfOsp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnConfOsp.FlatAppearance.BorderSize = 3
        Me.btnConfOsp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnConfOsp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnConfOsp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfOsp.Location = New System.Drawing.Point(728, 416)
        Me.btnConfOsp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnConfOsp.Name = "btnConfOsp"
        Me.btnConfOsp.Size = New System.Drawing.Size(68, 68)
        Me.btnConfOsp.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btnConfOsp, "Conferma i dati del candidato ospite")
        Me.btnConfOsp.UseVisualStyleBackColor = False
        '
        'btnbackAtt
        '
        Me.btnbackAtt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnbackAtt.BackgroundImage = My.Resources.Resources.BackP
        Me.btnbackAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnbackAtt.CausesValidation = False
        Me.btnbackAtt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnbackAtt.FlatAppearance.BorderSize = 3
        Me.btnbackAtt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnbackAtt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnbackAtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbackAtt.Location = New System.Drawing.Point(4, 211)
        Me.btnbackAtt.Margin = New System.Windows.Forms.Padding(0)
        Me.btnbackAtt.Name = "btnbackAtt"
        Me.btnbackAtt.Size = New System.Drawing.Size(68, 68)
        Me.btnbackAtt.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnbackAtt, "Torna indietro")
        Me.btnbackAtt.UseVisualStyleBackColor = False
        '
        'btnStamAtt
        '
        Me.btnStamAtt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStamAtt.BackgroundImage = My.Resources.Resources.stampante
        Me.btnStamAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStamAtt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStamAtt.FlatAppearance.BorderSize = 3
        Me.btnStamAtt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStamAtt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStamAtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStamAtt.Location = New System.Drawing.Point(381, 211)
        Me.btnStamAtt.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStamAtt.Name = "btnStamAtt"
        Me.btnStamAtt.Size = New System.Drawing.Size(68, 68)
        Me.btnStamAtt.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnStamAtt, "Stampa attesto guide certificate compilato da Ge.C.A.")
        Me.btnStamAtt.UseVisualStyleBackColor = False
        '
        'btnattestato
        '
        Me.btnattestato.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnattestato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnattestato.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnattestato.FlatAppearance.BorderSize = 0
        Me.btnattestato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btnattestato.Image = CType(resources.GetObject("btnattestato.Image"), System.Drawing.Image)
        Me.btnattestato.Location = New System.Drawing.Point(569, 499)
        Me.btnattestato.Margin = New System.Windows.Forms.Padding(0)
        Me.btnattestato.Name = "btnattestato"
        Me.btnattestato.Size = New System.Drawing.Size(77, 77)
        Me.btnattestato.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.btnattestato, "Stampa l'attestato compilato dal C.E.D.")
        Me.btnattestato.UseVisualStyleBackColor = False
        '
        'btnrecupera
        '
        Me.btnrecupera.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnrecupera.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnrecupera.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnrecupera.FlatAppearance.BorderSize = 0
        Me.btnrecupera.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btnrecupera.Image = CType(resources.GetObject("btnrecupera.Image"), System.Drawing.Image)
        Me.btnrecupera.Location = New System.Drawing.Point(361, 498)
        Me.btnrecupera.Margin = New System.Windows.Forms.Padding(0)
        Me.btnrecupera.Name = "btnrecupera"
        Me.btnrecupera.Size = New System.Drawing.Size(77, 77)
        Me.btnrecupera.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.btnrecupera, "Acquisisce le guide dal C.E.D. e le salva in archivio")
        Me.btnrecupera.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.CausesValidation = False
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(0, 496)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(77, 77)
        Me.Button3.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.Button3, "Torna indietro senza salvare")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btnStampa2
        '
        Me.btnStampa2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnStampa2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStampa2.FlatAppearance.BorderSize = 0
        Me.btnStampa2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btnStampa2.Image = CType(resources.GetObject("btnStampa2.Image"), System.Drawing.Image)
        Me.btnStampa2.Location = New System.Drawing.Point(257, 496)
        Me.btnStampa2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStampa2.Name = "btnStampa2"
        Me.btnStampa2.Size = New System.Drawing.Size(77, 77)
        Me.btnStampa2.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.btnStampa2, "Stampa griglia guide inviate")
        Me.btnStampa2.UseVisualStyleBackColor = False
        '
        'btncancella
        '
        Me.btncancella.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btncancella.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btncancella.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btncancella.FlatAppearance.BorderSize = 0
        Me.btncancella.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btncancella.Image = CType(resources.GetObject("btncancella.Image"), System.Drawing.Image)
        Me.btncancella.Location = New System.Drawing.Point(465, 498)
        Me.btncancella.Margin = New System.Windows.Forms.Padding(0)
        Me.btncancella.Name = "btncancella"
        Me.btncancella.Size = New System.Drawing.Size(77, 77)
        Me.btncancella.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.btncancella, "Cancella tutte le guide inviate al C.E.D.")
        Me.btncancella.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "d"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn1.HeaderText = "Modulo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn2.HeaderText = "Progr."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn3.HeaderText = "U.P."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 35
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn4.HeaderText = "Codice Autosc."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'MaskedEditColumn1
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.MaskedEditColumn1.DefaultCellStyle = DataGridViewCellStyle28
        Me.MaskedEditColumn1.HeaderText = "Data"
        Me.MaskedEditColumn1.Mask = Nothing
        Me.MaskedEditColumn1.Name = "MaskedEditColumn1"
        Me.MaskedEditColumn1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MaskedEditColumn1.ReadOnly = True
        Me.MaskedEditColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MaskedEditColumn1.ValidatingType = Nothing
        Me.MaskedEditColumn1.Width = 80
        '
        'MaskedEditColumn2
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.MaskedEditColumn2.DefaultCellStyle = DataGridViewCellStyle29
        Me.MaskedEditColumn2.HeaderText = "Ora Inizio"
        Me.MaskedEditColumn2.Mask = Nothing
        Me.MaskedEditColumn2.Name = "MaskedEditColumn2"
        Me.MaskedEditColumn2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MaskedEditColumn2.ReadOnly = True
        Me.MaskedEditColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MaskedEditColumn2.ValidatingType = Nothing
        Me.MaskedEditColumn2.Width = 60
        '
        'MaskedEditColumn3
        '
        Me.MaskedEditColumn3.HeaderText = "Durata"
        Me.MaskedEditColumn3.Mask = Nothing
        Me.MaskedEditColumn3.Name = "MaskedEditColumn3"
        Me.MaskedEditColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MaskedEditColumn3.ReadOnly = True
        Me.MaskedEditColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MaskedEditColumn3.ValidatingType = Nothing
        Me.MaskedEditColumn3.Width = 40
        '
        'MaskedEditColumn4
        '
        Me.MaskedEditColumn4.HeaderText = "Ora Fine"
        Me.MaskedEditColumn4.Mask = Nothing
        Me.MaskedEditColumn4.Name = "MaskedEditColumn4"
        Me.MaskedEditColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.MaskedEditColumn4.ReadOnly = True
        Me.MaskedEditColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MaskedEditColumn4.ValidatingType = Nothing
        Me.MaskedEditColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn5.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ora Inizio"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Durata"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ora Fine"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Targa Veicolo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 90
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Cognome Istruttore"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 210
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nome Istruttore"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 210
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.attesa.Controls.Add(Me.msgattesa)
        Me.attesa.Controls.Add(Me.PictureBox1)
        Me.attesa.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attesa.Location = New System.Drawing.Point(255, 71)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(468, 163)
        Me.attesa.TabIndex = 25
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        '
        'msgattesa
        '
        Me.msgattesa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgattesa.ForeColor = System.Drawing.Color.White
        Me.msgattesa.Location = New System.Drawing.Point(6, 117)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(456, 24)
        Me.msgattesa.TabIndex = 25
        Me.msgattesa.Text = "Attendere Caricamento in Corso ......."
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(197, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'GroupStaatt
        '
        Me.GroupStaatt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupStaatt.Controls.Add(Me.optAttCed)
        Me.GroupStaatt.Controls.Add(Me.optAttGarbeto)
        Me.GroupStaatt.Controls.Add(Me.btnbackAtt)
        Me.GroupStaatt.Controls.Add(Me.btnStamAtt)
        Me.GroupStaatt.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupStaatt.ForeColor = System.Drawing.Color.Yellow
        Me.GroupStaatt.Location = New System.Drawing.Point(263, 208)
        Me.GroupStaatt.Name = "GroupStaatt"
        Me.GroupStaatt.Size = New System.Drawing.Size(452, 281)
        Me.GroupStaatt.TabIndex = 26
        Me.GroupStaatt.TabStop = False
        Me.GroupStaatt.Text = " Stampa Attestato Guide Certificate "
        Me.GroupStaatt.Visible = False
        '
        'optAttCed
        '
        Me.optAttCed.AutoSize = True
        Me.optAttCed.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAttCed.ForeColor = System.Drawing.Color.White
        Me.optAttCed.Location = New System.Drawing.Point(103, 135)
        Me.optAttCed.Name = "optAttCed"
        Me.optAttCed.Size = New System.Drawing.Size(211, 28)
        Me.optAttCed.TabIndex = 3
        Me.optAttCed.Text = "Attestato del C.E.D. "
        Me.optAttCed.UseVisualStyleBackColor = True
        '
        'optAttGarbeto
        '
        Me.optAttGarbeto.AutoSize = True
        Me.optAttGarbeto.Checked = True
        Me.optAttGarbeto.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAttGarbeto.ForeColor = System.Drawing.Color.White
        Me.optAttGarbeto.Location = New System.Drawing.Point(102, 95)
        Me.optAttGarbeto.Name = "optAttGarbeto"
        Me.optAttGarbeto.Size = New System.Drawing.Size(276, 28)
        Me.optAttGarbeto.TabIndex = 2
        Me.optAttGarbeto.TabStop = True
        Me.optAttGarbeto.Text = "Attestato creato da Ge.C.A."
        Me.optAttGarbeto.UseVisualStyleBackColor = True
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
        'GroupCed
        '
        Me.GroupCed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupCed.Controls.Add(Me.Panel1)
        Me.GroupCed.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCed.ForeColor = System.Drawing.Color.Yellow
        Me.GroupCed.Location = New System.Drawing.Point(57, 63)
        Me.GroupCed.Name = "GroupCed"
        Me.GroupCed.Size = New System.Drawing.Size(865, 614)
        Me.GroupCed.TabIndex = 27
        Me.GroupCed.TabStop = False
        Me.GroupCed.Text = " Guide Certificate Registrate C.E.D. "
        Me.GroupCed.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lCedNreg)
        Me.Panel1.Controls.Add(Me.lCedStatino)
        Me.Panel1.Controls.Add(Me.lCedNominativo)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.btncancella)
        Me.Panel1.Controls.Add(Me.btnStampa2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.btnrecupera)
        Me.Panel1.Controls.Add(Me.btnattestato)
        Me.Panel1.Controls.Add(Me.sentenza)
        Me.Panel1.Controls.Add(Me.minutiC)
        Me.Panel1.Controls.Add(Me.minutiB)
        Me.Panel1.Controls.Add(Me.pictextra)
        Me.Panel1.Controls.Add(Me.pictauto)
        Me.Panel1.Controls.Add(Me.pictNott)
        Me.Panel1.Controls.Add(Me.minutiA)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.msgesitoinvio2)
        Me.Panel1.Controls.Add(Me.msgesitoinvio)
        Me.Panel1.Controls.Add(Me.eleguideced)
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(11, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(843, 575)
        Me.Panel1.TabIndex = 0
        '
        'lCedNreg
        '
        Me.lCedNreg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCedNreg.ForeColor = System.Drawing.Color.White
        Me.lCedNreg.Location = New System.Drawing.Point(790, 46)
        Me.lCedNreg.Name = "lCedNreg"
        Me.lCedNreg.Size = New System.Drawing.Size(58, 28)
        Me.lCedNreg.TabIndex = 75
        Me.lCedNreg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCedStatino
        '
        Me.lCedStatino.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCedStatino.ForeColor = System.Drawing.Color.White
        Me.lCedStatino.Location = New System.Drawing.Point(594, 46)
        Me.lCedStatino.Name = "lCedStatino"
        Me.lCedStatino.Size = New System.Drawing.Size(104, 28)
        Me.lCedStatino.TabIndex = 74
        Me.lCedStatino.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCedNominativo
        '
        Me.lCedNominativo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCedNominativo.ForeColor = System.Drawing.Color.White
        Me.lCedNominativo.Location = New System.Drawing.Point(99, 46)
        Me.lCedNominativo.Name = "lCedNominativo"
        Me.lCedNominativo.Size = New System.Drawing.Size(369, 28)
        Me.lCedNominativo.TabIndex = 73
        Me.lCedNominativo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(710, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 28)
        Me.Label18.TabIndex = 72
        Me.Label18.Text = "N° Reg."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(497, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 28)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Foglio Rosa"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(10, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 28)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Candidato"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sentenza
        '
        Me.sentenza.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sentenza.ForeColor = System.Drawing.Color.White
        Me.sentenza.Location = New System.Drawing.Point(5, 446)
        Me.sentenza.Name = "sentenza"
        Me.sentenza.Size = New System.Drawing.Size(835, 28)
        Me.sentenza.TabIndex = 54
        Me.sentenza.Text = "Per tanto non è possibile effettuare la stampa dell'Attestato ed il candidato non " &
    "verrà inserito nel verbale d'esame !!"
        Me.sentenza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'minutiC
        '
        Me.minutiC.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minutiC.ForeColor = System.Drawing.Color.Yellow
        Me.minutiC.Location = New System.Drawing.Point(634, 415)
        Me.minutiC.Name = "minutiC"
        Me.minutiC.Size = New System.Drawing.Size(200, 28)
        Me.minutiC.TabIndex = 53
        Me.minutiC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'minutiB
        '
        Me.minutiB.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minutiB.ForeColor = System.Drawing.Color.Yellow
        Me.minutiB.Location = New System.Drawing.Point(345, 413)
        Me.minutiB.Name = "minutiB"
        Me.minutiB.Size = New System.Drawing.Size(200, 28)
        Me.minutiB.TabIndex = 52
        Me.minutiB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictextra
        '
        Me.pictextra.BackColor = System.Drawing.Color.White
        Me.pictextra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictextra.Image = CType(resources.GetObject("pictextra.Image"), System.Drawing.Image)
        Me.pictextra.Location = New System.Drawing.Point(300, 414)
        Me.pictextra.Name = "pictextra"
        Me.pictextra.Size = New System.Drawing.Size(44, 27)
        Me.pictextra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictextra.TabIndex = 51
        Me.pictextra.TabStop = False
        '
        'pictauto
        '
        Me.pictauto.BackColor = System.Drawing.Color.White
        Me.pictauto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictauto.Image = CType(resources.GetObject("pictauto.Image"), System.Drawing.Image)
        Me.pictauto.Location = New System.Drawing.Point(589, 414)
        Me.pictauto.Name = "pictauto"
        Me.pictauto.Size = New System.Drawing.Size(44, 27)
        Me.pictauto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictauto.TabIndex = 50
        Me.pictauto.TabStop = False
        '
        'pictNott
        '
        Me.pictNott.BackColor = System.Drawing.Color.White
        Me.pictNott.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictNott.Image = CType(resources.GetObject("pictNott.Image"), System.Drawing.Image)
        Me.pictNott.Location = New System.Drawing.Point(10, 414)
        Me.pictNott.Name = "pictNott"
        Me.pictNott.Size = New System.Drawing.Size(44, 27)
        Me.pictNott.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictNott.TabIndex = 49
        Me.pictNott.TabStop = False
        '
        'minutiA
        '
        Me.minutiA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minutiA.ForeColor = System.Drawing.Color.Yellow
        Me.minutiA.Location = New System.Drawing.Point(56, 413)
        Me.minutiA.Name = "minutiA"
        Me.minutiA.Size = New System.Drawing.Size(200, 28)
        Me.minutiA.TabIndex = 48
        Me.minutiA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(5, 385)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(599, 28)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Il totale dei minuti di guida registrati al C.E.D. per ogni singolo modulo sono :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'msgesitoinvio2
        '
        Me.msgesitoinvio2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgesitoinvio2.ForeColor = System.Drawing.Color.White
        Me.msgesitoinvio2.Location = New System.Drawing.Point(5, 78)
        Me.msgesitoinvio2.Name = "msgesitoinvio2"
        Me.msgesitoinvio2.Size = New System.Drawing.Size(934, 28)
        Me.msgesitoinvio2.TabIndex = 46
        Me.msgesitoinvio2.Text = "L'elenco delle guide presenti negli archivi del C.E.D. è il seguente :"
        Me.msgesitoinvio2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'msgesitoinvio
        '
        Me.msgesitoinvio.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgesitoinvio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.msgesitoinvio.Location = New System.Drawing.Point(1, 14)
        Me.msgesitoinvio.Name = "msgesitoinvio"
        Me.msgesitoinvio.Size = New System.Drawing.Size(862, 28)
        Me.msgesitoinvio.TabIndex = 45
        Me.msgesitoinvio.Text = "L'inserimento delle Guide Certificate negli archivi del C.E.D.  è stato effettuat" &
    "o con successo."
        Me.msgesitoinvio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'eleguideced
        '
        Me.eleguideced.AllowUserToAddRows = False
        Me.eleguideced.AllowUserToDeleteRows = False
        Me.eleguideced.AllowUserToResizeColumns = False
        Me.eleguideced.AllowUserToResizeRows = False
        Me.eleguideced.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleguideced.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleguideced.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleguideced.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.eleguideced.ColumnHeadersHeight = 40
        Me.eleguideced.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleguideced.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elemoduloc, Me.eleprogrc, Me.eleupc, Me.elecodautc, Me.eledatac, Me.eleorainic, Me.eleduratac, Me.eleorafinec, Me.eletargac, Me.elecognomec, Me.elenomec, Me.Column1, Me.eletterac})
        Me.eleguideced.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleguideced.DefaultCellStyle = DataGridViewCellStyle48
        Me.eleguideced.EnableHeadersVisualStyles = False
        Me.eleguideced.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleguideced.Location = New System.Drawing.Point(5, 99)
        Me.eleguideced.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleguideced.MultiSelect = False
        Me.eleguideced.Name = "eleguideced"
        Me.eleguideced.ReadOnly = True
        Me.eleguideced.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleguideced.RowHeadersVisible = False
        Me.eleguideced.RowHeadersWidth = 40
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        Me.eleguideced.RowsDefaultCellStyle = DataGridViewCellStyle49
        Me.eleguideced.RowTemplate.Height = 20
        Me.eleguideced.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleguideced.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleguideced.ShowCellErrors = False
        Me.eleguideced.Size = New System.Drawing.Size(831, 286)
        Me.eleguideced.StandardTab = True
        Me.eleguideced.TabIndex = 44
        '
        'elemoduloc
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.NullValue = Nothing
        Me.elemoduloc.DefaultCellStyle = DataGridViewCellStyle50
        Me.elemoduloc.HeaderText = "Modulo"
        Me.elemoduloc.Name = "elemoduloc"
        Me.elemoduloc.ReadOnly = True
        Me.elemoduloc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elemoduloc.Width = 50
        '
        'eleprogrc
        '
        Me.eleprogrc.HeaderText = "Progr."
        Me.eleprogrc.Name = "eleprogrc"
        Me.eleprogrc.ReadOnly = True
        Me.eleprogrc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleprogrc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleprogrc.Width = 40
        '
        'eleupc
        '
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle51.NullValue = Nothing
        Me.eleupc.DefaultCellStyle = DataGridViewCellStyle51
        Me.eleupc.HeaderText = "U.P."
        Me.eleupc.Name = "eleupc"
        Me.eleupc.ReadOnly = True
        Me.eleupc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleupc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleupc.Width = 35
        '
        'elecodautc
        '
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.elecodautc.DefaultCellStyle = DataGridViewCellStyle52
        Me.elecodautc.HeaderText = "Codice Autosc."
        Me.elecodautc.Name = "elecodautc"
        Me.elecodautc.ReadOnly = True
        Me.elecodautc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elecodautc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecodautc.Width = 50
        '
        'eledatac
        '
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eledatac.DefaultCellStyle = DataGridViewCellStyle53
        Me.eledatac.HeaderText = "Data"
        Me.eledatac.Mask = Nothing
        Me.eledatac.Name = "eledatac"
        Me.eledatac.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eledatac.ReadOnly = True
        Me.eledatac.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eledatac.ValidatingType = Nothing
        Me.eledatac.Width = 80
        '
        'eleorainic
        '
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.Format = "t"
        DataGridViewCellStyle54.NullValue = Nothing
        Me.eleorainic.DefaultCellStyle = DataGridViewCellStyle54
        Me.eleorainic.HeaderText = "Ora Inizio"
        Me.eleorainic.Mask = Nothing
        Me.eleorainic.Name = "eleorainic"
        Me.eleorainic.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eleorainic.ReadOnly = True
        Me.eleorainic.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleorainic.ValidatingType = Nothing
        Me.eleorainic.Width = 55
        '
        'eleduratac
        '
        DataGridViewCellStyle55.NullValue = Nothing
        Me.eleduratac.DefaultCellStyle = DataGridViewCellStyle55
        Me.eleduratac.HeaderText = "Durata"
        Me.eleduratac.Mask = Nothing
        Me.eleduratac.Name = "eleduratac"
        Me.eleduratac.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eleduratac.ReadOnly = True
        Me.eleduratac.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleduratac.ValidatingType = Nothing
        Me.eleduratac.Width = 40
        '
        'eleorafinec
        '
        DataGridViewCellStyle56.Format = "t"
        DataGridViewCellStyle56.NullValue = Nothing
        Me.eleorafinec.DefaultCellStyle = DataGridViewCellStyle56
        Me.eleorafinec.HeaderText = "Ora Fine"
        Me.eleorafinec.Mask = Nothing
        Me.eleorafinec.Name = "eleorafinec"
        Me.eleorafinec.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eleorafinec.ReadOnly = True
        Me.eleorafinec.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleorafinec.ValidatingType = Nothing
        Me.eleorafinec.Width = 55
        '
        'eletargac
        '
        Me.eletargac.HeaderText = "Targa Veicolo"
        Me.eletargac.Mask = Nothing
        Me.eletargac.Name = "eletargac"
        Me.eletargac.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eletargac.ReadOnly = True
        Me.eletargac.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eletargac.ValidatingType = Nothing
        Me.eletargac.Width = 80
        '
        'elecognomec
        '
        Me.elecognomec.HeaderText = "Cognome Istruttore"
        Me.elecognomec.Mask = Nothing
        Me.elecognomec.Name = "elecognomec"
        Me.elecognomec.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.elecognomec.ReadOnly = True
        Me.elecognomec.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elecognomec.ValidatingType = Nothing
        Me.elecognomec.Width = 170
        '
        'elenomec
        '
        Me.elenomec.HeaderText = "Nome Istruttore"
        Me.elenomec.Mask = Nothing
        Me.elenomec.Name = "elenomec"
        Me.elenomec.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.elenomec.ReadOnly = True
        Me.elenomec.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elenomec.ValidatingType = Nothing
        Me.elenomec.Width = 170
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'eletterac
        '
        Me.eletterac.HeaderText = "Column1"
        Me.eletterac.Name = "eletterac"
        Me.eletterac.ReadOnly = True
        Me.eletterac.Visible = False
        '
        'request
        '
        Me.request.Location = New System.Drawing.Point(1007, 12)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(499, 301)
        Me.request.TabIndex = 28
        Me.request.Text = ""
        Me.request.Visible = False
        '
        'response
        '
        Me.response.Location = New System.Drawing.Point(1007, 319)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(499, 301)
        Me.response.TabIndex = 29
        Me.response.Text = ""
        Me.response.Visible = False
        '
        'eleIstrut
        '
        Me.eleIstrut.AllowUserToAddRows = False
        Me.eleIstrut.AllowUserToDeleteRows = False
        Me.eleIstrut.AllowUserToResizeColumns = False
        Me.eleIstrut.AllowUserToResizeRows = False
        Me.eleIstrut.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.eleIstrut.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIstrut.ColumnHeadersHeight = 45
        Me.eleIstrut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleIstrut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.istrCognome, Me.istrNome, Me.istrTarga, Me.istrDescrizione, Me.istrIdIstr})
        Me.eleIstrut.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleIstrut.Location = New System.Drawing.Point(979, 71)
        Me.eleIstrut.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleIstrut.MultiSelect = False
        Me.eleIstrut.Name = "eleIstrut"
        Me.eleIstrut.ReadOnly = True
        Me.eleIstrut.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIstrut.RowHeadersVisible = False
        Me.eleIstrut.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIstrut.Size = New System.Drawing.Size(696, 211)
        Me.eleIstrut.TabIndex = 72
        Me.eleIstrut.Visible = False
        '
        'istrCognome
        '
        Me.istrCognome.DataPropertyName = "cognome"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.istrCognome.DefaultCellStyle = DataGridViewCellStyle57
        Me.istrCognome.HeaderText = "COGNOME"
        Me.istrCognome.Name = "istrCognome"
        Me.istrCognome.ReadOnly = True
        Me.istrCognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.istrCognome.Width = 170
        '
        'istrNome
        '
        Me.istrNome.DataPropertyName = "nome"
        Me.istrNome.HeaderText = "Nome"
        Me.istrNome.Name = "istrNome"
        Me.istrNome.ReadOnly = True
        '
        'istrTarga
        '
        Me.istrTarga.DataPropertyName = "targa"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.istrTarga.DefaultCellStyle = DataGridViewCellStyle58
        Me.istrTarga.HeaderText = "TARGA"
        Me.istrTarga.Name = "istrTarga"
        Me.istrTarga.ReadOnly = True
        '
        'istrDescrizione
        '
        Me.istrDescrizione.DataPropertyName = "descrizione"
        Me.istrDescrizione.HeaderText = "descrizione"
        Me.istrDescrizione.Name = "istrDescrizione"
        Me.istrDescrizione.ReadOnly = True
        '
        'istrIdIstr
        '
        Me.istrIdIstr.DataPropertyName = "idIstruttori"
        Me.istrIdIstr.HeaderText = "codice istrut"
        Me.istrIdIstr.Name = "istrIdIstr"
        Me.istrIdIstr.ReadOnly = True
        Me.istrIdIstr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.istrIdIstr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.istrIdIstr.Width = 40
        '
        'elemodulo
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.NullValue = Nothing
        Me.elemodulo.DefaultCellStyle = DataGridViewCellStyle9
        Me.elemodulo.HeaderText = "MOD."
        Me.elemodulo.Name = "elemodulo"
        Me.elemodulo.ReadOnly = True
        Me.elemodulo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elemodulo.Width = 50
        '
        'eleprogr
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleprogr.DefaultCellStyle = DataGridViewCellStyle10
        Me.eleprogr.HeaderText = "Progr."
        Me.eleprogr.Name = "eleprogr"
        Me.eleprogr.ReadOnly = True
        Me.eleprogr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleprogr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleprogr.Visible = False
        Me.eleprogr.Width = 40
        '
        'eleup
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.NullValue = Nothing
        Me.eleup.DefaultCellStyle = DataGridViewCellStyle11
        Me.eleup.HeaderText = "U.P."
        Me.eleup.Name = "eleup"
        Me.eleup.ReadOnly = True
        Me.eleup.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleup.Width = 40
        '
        'elecodaut
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elecodaut.DefaultCellStyle = DataGridViewCellStyle12
        Me.elecodaut.HeaderText = "COD. AUT."
        Me.elecodaut.Name = "elecodaut"
        Me.elecodaut.ReadOnly = True
        Me.elecodaut.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elecodaut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecodaut.Width = 60
        '
        'eledata
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eledata.DefaultCellStyle = DataGridViewCellStyle13
        Me.eledata.HeaderText = "DATA GUIDA"
        Me.eledata.Mask = Nothing
        Me.eledata.Name = "eledata"
        Me.eledata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eledata.ReadOnly = True
        Me.eledata.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eledata.ValidatingType = Nothing
        Me.eledata.Width = 90
        '
        'eleoraini
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.Format = "t"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.eleoraini.DefaultCellStyle = DataGridViewCellStyle14
        Me.eleoraini.HeaderText = "ORA INIZIO"
        Me.eleoraini.Mask = Nothing
        Me.eleoraini.Name = "eleoraini"
        Me.eleoraini.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eleoraini.ReadOnly = True
        Me.eleoraini.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleoraini.ValidatingType = Nothing
        Me.eleoraini.Width = 60
        '
        'eledurata
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.NullValue = Nothing
        Me.eledurata.DefaultCellStyle = DataGridViewCellStyle15
        Me.eledurata.HeaderText = "DURATA"
        Me.eledurata.Mask = Nothing
        Me.eledurata.Name = "eledurata"
        Me.eledurata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eledurata.ReadOnly = True
        Me.eledurata.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eledurata.ValidatingType = Nothing
        Me.eledurata.Width = 60
        '
        'eleorafine
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "t"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.eleorafine.DefaultCellStyle = DataGridViewCellStyle16
        Me.eleorafine.HeaderText = "ORA FINE"
        Me.eleorafine.Mask = Nothing
        Me.eleorafine.Name = "eleorafine"
        Me.eleorafine.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eleorafine.ReadOnly = True
        Me.eleorafine.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleorafine.ValidatingType = Nothing
        Me.eleorafine.Width = 60
        '
        'eletarga
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eletarga.DefaultCellStyle = DataGridViewCellStyle17
        Me.eletarga.HeaderText = "TARGA VEICOLO"
        Me.eletarga.Mask = Nothing
        Me.eletarga.Name = "eletarga"
        Me.eletarga.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.eletarga.ReadOnly = True
        Me.eletarga.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eletarga.ValidatingType = Nothing
        '
        'elecognome
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elecognome.DefaultCellStyle = DataGridViewCellStyle32
        Me.elecognome.HeaderText = "COGNOME ISTRUTTORE"
        Me.elecognome.Mask = Nothing
        Me.elecognome.Name = "elecognome"
        Me.elecognome.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.elecognome.ReadOnly = True
        Me.elecognome.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elecognome.ValidatingType = Nothing
        Me.elecognome.Width = 200
        '
        'elenome
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elenome.DefaultCellStyle = DataGridViewCellStyle33
        Me.elenome.HeaderText = "NOME ISTRUTTORE"
        Me.elenome.Mask = Nothing
        Me.elenome.Name = "elenome"
        Me.elenome.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.elenome.ReadOnly = True
        Me.elenome.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elenome.ValidatingType = Nothing
        Me.elenome.Width = 200
        '
        'idguida
        '
        Me.idguida.HeaderText = "idguida"
        Me.idguida.Name = "idguida"
        Me.idguida.ReadOnly = True
        Me.idguida.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.idguida.Visible = False
        '
        'elelettera
        '
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Black
        Me.elelettera.DefaultCellStyle = DataGridViewCellStyle59
        Me.elelettera.HeaderText = "Column1"
        Me.elelettera.Name = "elelettera"
        Me.elelettera.ReadOnly = True
        Me.elelettera.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elelettera.Visible = False
        '
        'eleregistrato
        '
        Me.eleregistrato.HeaderText = "Column2"
        Me.eleregistrato.Name = "eleregistrato"
        Me.eleregistrato.ReadOnly = True
        Me.eleregistrato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleregistrato.Visible = False
        '
        'guiobb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(979, 691)
        Me.Controls.Add(Me.eleIstrut)
        Me.Controls.Add(Me.response)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.GroupCed)
        Me.Controls.Add(Me.GroupGuide)
        Me.Controls.Add(Me.GroupStaatt)
        Me.Controls.Add(Me.attesa)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "guiobb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Guide Certificate"
        Me.base.ResumeLayout(False)
        Me.base.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.eleGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCandidato.ResumeLayout(False)
        Me.groupCandidato.PerformLayout()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.dgGBpro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupGuide.ResumeLayout(False)
        Me.GroupGuide.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.attesa.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupStaatt.ResumeLayout(False)
        Me.GroupStaatt.PerformLayout()
        Me.GroupCed.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pictextra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictauto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictNott, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleguideced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleIstrut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
