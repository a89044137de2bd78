Partial Class iscrCerMed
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
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupProtRinn = New System.Windows.Forms.GroupBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.TIPOISCR = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.idRichiesta = New GarbeTo.MyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.datiscr = New GarbeTo.MiaData()
        Me.AggStato = New System.Windows.Forms.Button()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.statorichiestacod = New System.Windows.Forms.ComboBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.propat = New System.Windows.Forms.MaskedTextBox()
        Me.datpatins = New GarbeTo.MiaData()
        Me.statorichiesta = New System.Windows.Forms.ComboBox()
        Me.Groupdocum = New System.Windows.Forms.GroupBox()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.scaddoc = New GarbeTo.MiaData()
        Me.npatposs = New GarbeTo.MyTextBox()
        Me.rildoc = New GarbeTo.MiaData()
        Me.luogodoc = New GarbeTo.MyTextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Ndoc = New GarbeTo.MyTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tipdoc = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.picAire = New System.Windows.Forms.PictureBox()
        Me.aire = New System.Windows.Forms.CheckBox()
        Me.nDia = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.indiemail = New GarbeTo.MyTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.azione = New System.Windows.Forms.Label()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
        Me.datn = New GarbeTo.MiaData()
        Me.Ntel1 = New GarbeTo.MyTextBox()
        Me.NCIVR = New GarbeTo.MyTextBox()
        Me.Indr = New GarbeTo.MyTextBox()
        Me.Topr = New GarbeTo.MyTextBox()
        Me.Capr = New GarbeTo.MyTextBox()
        Me.Locr = New GarbeTo.MyTextBox()
        Me.Codf = New GarbeTo.MyTextBox()
        Me.Loce = New GarbeTo.MyTextBox()
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picDiacri = New System.Windows.Forms.PictureBox()
        Me.diacritico = New System.Windows.Forms.CheckBox()
        Me.GroupScans = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupPag = New System.Windows.Forms.GroupBox()
        Me.RitPag = New System.Windows.Forms.Button()
        Me.crediti = New System.Windows.Forms.Label()
        Me.arrivo = New System.Windows.Forms.Label()
        Me.partenza = New System.Windows.Forms.Label()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.cmPagam = New System.Windows.Forms.ComboBox()
        Me.BtnSalCred = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.idpagass = New GarbeTo.MyTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.panCertpagoPA = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.cmIdRich = New GarbeTo.MyTextBox()
        Me.btnDettIUV = New System.Windows.Forms.Button()
        Me.cmpagopa = New GarbeTo.MyTextBox()
        Me.btnGenIUVmedico = New System.Windows.Forms.Button()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Pannopag = New System.Windows.Forms.Panel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.labpagpat = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanAbilit = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CBpCE = New System.Windows.Forms.CheckBox()
        Me.CBpDE = New System.Windows.Forms.CheckBox()
        Me.CBpA = New System.Windows.Forms.CheckBox()
        Me.CBpB = New System.Windows.Forms.CheckBox()
        Me.CBpD1E = New System.Windows.Forms.CheckBox()
        Me.CBpC1 = New System.Windows.Forms.CheckBox()
        Me.CBpA2 = New System.Windows.Forms.CheckBox()
        Me.CBpC = New System.Windows.Forms.CheckBox()
        Me.CBpB1 = New System.Windows.Forms.CheckBox()
        Me.CBpBE = New System.Windows.Forms.CheckBox()
        Me.CBpD1 = New System.Windows.Forms.CheckBox()
        Me.CBpD = New System.Windows.Forms.CheckBox()
        Me.CBpA1 = New System.Windows.Forms.CheckBox()
        Me.CBpAM = New System.Windows.Forms.CheckBox()
        Me.CBpC1E = New System.Windows.Forms.CheckBox()
        Me.abiPoss = New GarbeTo.MyTextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.GroupMedico = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.noteRich = New GarbeTo.MyTextBox()
        Me.cbElimA = New System.Windows.Forms.CheckBox()
        Me.btnVediAnnot = New System.Windows.Forms.Button()
        Me.patrich = New System.Windows.Forms.ComboBox()
        Me.cbElimAM = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cbReazione = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ann5B = New System.Windows.Forms.ComboBox()
        Me.cbExtraTime = New System.Windows.Forms.ComboBox()
        Me.ann3B = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ann4B = New System.Windows.Forms.ComboBox()
        Me.ann1B = New System.Windows.Forms.ComboBox()
        Me.ann2B = New System.Windows.Forms.ComboBox()
        Me.cmbRiclass = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.codmed = New GarbeTo.MyTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.datvis = New GarbeTo.MiaData()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtdistanza = New GarbeTo.MyTextBox()
        Me.txtvelocita = New GarbeTo.MyTextBox()
        Me.provv = New System.Windows.Forms.ComboBox()
        Me.Locv = New GarbeTo.MyTextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.newscad = New GarbeTo.MiaData()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.PRESTEC1 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC2 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC3 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC4 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC5 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC6 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC7 = New System.Windows.Forms.ComboBox()
        Me.PRESTEC8 = New System.Windows.Forms.ComboBox()
        Me.presteccod1 = New System.Windows.Forms.ComboBox()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.noteSani = New GarbeTo.MyTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.BtnRecuperadati = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.btmTrasm = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupProtRinn.SuspendLayout()
        Me.Groupdocum.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        CType(Me.picAire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupScans.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupPag.SuspendLayout()
        Me.panCertpagoPA.SuspendLayout()
        Me.Pannopag.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanAbilit.SuspendLayout()
        Me.GroupMedico.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'BASE
        '
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Controls.Add(Me.BtnRecuperadati)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.btmTrasm)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1183, 724)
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
        Me.btnTS.Location = New System.Drawing.Point(1110, 115)
        Me.btnTS.Name = "btnTS"
        Me.btnTS.Size = New System.Drawing.Size(68, 68)
        Me.btnTS.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnTS, "Preleva i dati dalla CIE o Tessera Sanitaria")
        Me.btnTS.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage2)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(12, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1091, 678)
        Me.schede.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.GroupProtRinn)
        Me.TabPage1.Controls.Add(Me.Groupdocum)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Controls.Add(Me.GroupScans)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1083, 645)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        '
        'GroupProtRinn
        '
        Me.GroupProtRinn.BackColor = System.Drawing.Color.Transparent
        Me.GroupProtRinn.Controls.Add(Me.codautos)
        Me.GroupProtRinn.Controls.Add(Me.TIPOISCR)
        Me.GroupProtRinn.Controls.Add(Me.Label51)
        Me.GroupProtRinn.Controls.Add(Me.idRichiesta)
        Me.GroupProtRinn.Controls.Add(Me.Label1)
        Me.GroupProtRinn.Controls.Add(Me.Label30)
        Me.GroupProtRinn.Controls.Add(Me.datiscr)
        Me.GroupProtRinn.Controls.Add(Me.AggStato)
        Me.GroupProtRinn.Controls.Add(Me.Label153)
        Me.GroupProtRinn.Controls.Add(Me.statorichiestacod)
        Me.GroupProtRinn.Controls.Add(Me.Label142)
        Me.GroupProtRinn.Controls.Add(Me.Label136)
        Me.GroupProtRinn.Controls.Add(Me.propat)
        Me.GroupProtRinn.Controls.Add(Me.datpatins)
        Me.GroupProtRinn.Controls.Add(Me.statorichiesta)
        Me.GroupProtRinn.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupProtRinn.ForeColor = System.Drawing.Color.Yellow
        Me.GroupProtRinn.Location = New System.Drawing.Point(6, 6)
        Me.GroupProtRinn.Name = "GroupProtRinn"
        Me.GroupProtRinn.Size = New System.Drawing.Size(1070, 130)
        Me.GroupProtRinn.TabIndex = 0
        Me.GroupProtRinn.TabStop = False
        Me.GroupProtRinn.Text = " Protocollo - Stato Richiesta "
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(126, 85)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(74, 25)
        Me.codautos.TabIndex = 1
        '
        'TIPOISCR
        '
        Me.TIPOISCR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCR.DropDownWidth = 240
        Me.TIPOISCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCR.FormattingEnabled = True
        Me.TIPOISCR.ItemHeight = 17
        Me.TIPOISCR.Items.AddRange(New Object() {"CERTIFICATO MEDICO"})
        Me.TIPOISCR.Location = New System.Drawing.Point(456, 22)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCR.TabIndex = 10
        Me.TIPOISCR.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(8, 65)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(95, 17)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "DATA ARCH."
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'idRichiesta
        '
        Me.idRichiesta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichiesta.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichiesta.Location = New System.Drawing.Point(225, 86)
        Me.idRichiesta.LostFocusColor = System.Drawing.Color.White
        Me.idRichiesta.MaxLength = 25
        Me.idRichiesta.Name = "idRichiesta"
        Me.idRichiesta.Size = New System.Drawing.Size(144, 25)
        Me.idRichiesta.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(124, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "AUTOSC."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(224, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 17)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "ID. RICHIESTA"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datiscr
        '
        Me.datiscr.BackColor = System.Drawing.Color.Transparent
        Me.datiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datiscr.ForeColor = System.Drawing.Color.Black
        Me.datiscr.Location = New System.Drawing.Point(11, 85)
        Me.datiscr.Margin = New System.Windows.Forms.Padding(0)
        Me.datiscr.Name = "datiscr"
        Me.datiscr.Size = New System.Drawing.Size(110, 29)
        Me.datiscr.TabIndex = 0
        '
        'AggStato
        '
        Me.AggStato.AutoSize = True
        Me.AggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.AggStato.BackgroundImage = My.Resources.Resources.aggiorna
        Me.AggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.AggStato.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AggStato.FlatAppearance.BorderSize = 3
        Me.AggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AggStato.ForeColor = System.Drawing.Color.Black
        Me.AggStato.Location = New System.Drawing.Point(1009, 72)
        Me.AggStato.Name = "AggStato"
        Me.AggStato.Size = New System.Drawing.Size(47, 37)
        Me.AggStato.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.AggStato, "Aggiorna lo Stato della Richiesta")
        Me.AggStato.UseVisualStyleBackColor = False
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(739, 64)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(186, 17)
        Me.Label153.TabIndex = 22
        Me.Label153.Text = "STATO DELLA RICHIESTA"
        '
        'statorichiestacod
        '
        Me.statorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacod.FormattingEnabled = True
        Me.statorichiestacod.ItemHeight = 15
        Me.statorichiestacod.Items.AddRange(New Object() {"DI", "PF", "AN", "IN", "RP", "ST"})
        Me.statorichiestacod.Location = New System.Drawing.Point(742, 54)
        Me.statorichiestacod.Name = "statorichiestacod"
        Me.statorichiestacod.Size = New System.Drawing.Size(282, 23)
        Me.statorichiestacod.TabIndex = 54
        Me.statorichiestacod.Visible = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(390, 65)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(206, 17)
        Me.Label142.TabIndex = 5
        Me.Label142.Text = "PROTOCOLLO CERTIFICATO"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(621, 64)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(47, 17)
        Me.Label136.TabIndex = 41
        Me.Label136.Text = "DATA"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'propat
        '
        Me.propat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.propat.Location = New System.Drawing.Point(393, 84)
        Me.propat.Mask = ">AAA###############"
        Me.propat.Name = "propat"
        Me.propat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.propat.Size = New System.Drawing.Size(203, 25)
        Me.propat.TabIndex = 3
        '
        'datpatins
        '
        Me.datpatins.BackColor = System.Drawing.Color.Transparent
        Me.datpatins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datpatins.ForeColor = System.Drawing.Color.Black
        Me.datpatins.Location = New System.Drawing.Point(623, 84)
        Me.datpatins.Margin = New System.Windows.Forms.Padding(6)
        Me.datpatins.Name = "datpatins"
        Me.datpatins.Size = New System.Drawing.Size(90, 29)
        Me.datpatins.TabIndex = 4
        '
        'statorichiesta
        '
        Me.statorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiesta.FormattingEnabled = True
        Me.statorichiesta.ItemHeight = 17
        Me.statorichiesta.Items.AddRange(New Object() {"RICHIESTA DA INVIARE ", "PRIMA FASE", "ANNULLATA", "INSERITA", "PAGAMENTO DA RIPETERE", "SOSTITUITO"})
        Me.statorichiesta.Location = New System.Drawing.Point(742, 84)
        Me.statorichiesta.Name = "statorichiesta"
        Me.statorichiesta.Size = New System.Drawing.Size(258, 25)
        Me.statorichiesta.TabIndex = 5
        '
        'Groupdocum
        '
        Me.Groupdocum.BackColor = System.Drawing.Color.Navy
        Me.Groupdocum.Controls.Add(Me.filefoto)
        Me.Groupdocum.Controls.Add(Me.scaddoc)
        Me.Groupdocum.Controls.Add(Me.npatposs)
        Me.Groupdocum.Controls.Add(Me.rildoc)
        Me.Groupdocum.Controls.Add(Me.luogodoc)
        Me.Groupdocum.Controls.Add(Me.Label74)
        Me.Groupdocum.Controls.Add(Me.Ndoc)
        Me.Groupdocum.Controls.Add(Me.Label25)
        Me.Groupdocum.Controls.Add(Me.Label24)
        Me.Groupdocum.Controls.Add(Me.Label23)
        Me.Groupdocum.Controls.Add(Me.Label22)
        Me.Groupdocum.Controls.Add(Me.tipdoc)
        Me.Groupdocum.Controls.Add(Me.Label21)
        Me.Groupdocum.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupdocum.ForeColor = System.Drawing.Color.Yellow
        Me.Groupdocum.Location = New System.Drawing.Point(6, 508)
        Me.Groupdocum.Name = "Groupdocum"
        Me.Groupdocum.Size = New System.Drawing.Size(1071, 129)
        Me.Groupdocum.TabIndex = 3
        Me.Groupdocum.TabStop = False
        Me.Groupdocum.Text = " Documento Riconoscimento e Patente "
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(209, 51)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 46
        Me.filefoto.Visible = False
        '
        'scaddoc
        '
        Me.scaddoc.BackColor = System.Drawing.Color.Transparent
        Me.scaddoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scaddoc.Location = New System.Drawing.Point(810, 86)
        Me.scaddoc.Margin = New System.Windows.Forms.Padding(6)
        Me.scaddoc.Name = "scaddoc"
        Me.scaddoc.Size = New System.Drawing.Size(99, 30)
        Me.scaddoc.TabIndex = 4
        '
        'npatposs
        '
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(935, 86)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(118, 25)
        Me.npatposs.TabIndex = 19
        '
        'rildoc
        '
        Me.rildoc.BackColor = System.Drawing.Color.Transparent
        Me.rildoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rildoc.Location = New System.Drawing.Point(392, 86)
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
        Me.luogodoc.Location = New System.Drawing.Point(519, 86)
        Me.luogodoc.LostFocusColor = System.Drawing.Color.White
        Me.luogodoc.MaxLength = 45
        Me.luogodoc.Name = "luogodoc"
        Me.luogodoc.Size = New System.Drawing.Size(261, 25)
        Me.luogodoc.TabIndex = 3
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(934, 66)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(93, 17)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "N° PATENTE"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ndoc
        '
        Me.Ndoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ndoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ndoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ndoc.Location = New System.Drawing.Point(220, 86)
        Me.Ndoc.LostFocusColor = System.Drawing.Color.White
        Me.Ndoc.MaxLength = 20
        Me.Ndoc.Name = "Ndoc"
        Me.Ndoc.Size = New System.Drawing.Size(134, 25)
        Me.Ndoc.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(807, 66)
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
        Me.Label24.Location = New System.Drawing.Point(516, 66)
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
        Me.Label23.Location = New System.Drawing.Point(391, 66)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 17)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "EMESSO IL"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(217, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(137, 17)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "NUMERO DOCUM."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipdoc
        '
        Me.tipdoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipdoc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipdoc.FormattingEnabled = True
        Me.tipdoc.ItemHeight = 17
        Me.tipdoc.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CARTA DI IDENTITA'", "PASSAPORTO", "PATENTE DI GUIDA", "MODELLI AT/BT"})
        Me.tipdoc.Location = New System.Drawing.Point(14, 86)
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.Size = New System.Drawing.Size(178, 25)
        Me.tipdoc.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(11, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(188, 17)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "DOCUMENTO RICONOSC."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.picAire)
        Me.AnaRes.Controls.Add(Me.aire)
        Me.AnaRes.Controls.Add(Me.nDia)
        Me.AnaRes.Controls.Add(Me.cDia)
        Me.AnaRes.Controls.Add(Me.Label81)
        Me.AnaRes.Controls.Add(Me.indiemail)
        Me.AnaRes.Controls.Add(Me.Label33)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.btnCF)
        Me.AnaRes.Controls.Add(Me.azione)
        Me.AnaRes.Controls.Add(Me.CODCODF)
        Me.AnaRes.Controls.Add(Me.SESSO)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.Ntel1)
        Me.AnaRes.Controls.Add(Me.NCIVR)
        Me.AnaRes.Controls.Add(Me.Indr)
        Me.AnaRes.Controls.Add(Me.Topr)
        Me.AnaRes.Controls.Add(Me.Capr)
        Me.AnaRes.Controls.Add(Me.Locr)
        Me.AnaRes.Controls.Add(Me.Codf)
        Me.AnaRes.Controls.Add(Me.Loce)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Nom)
        Me.AnaRes.Controls.Add(Me.cog)
        Me.AnaRes.Controls.Add(Me.Label42)
        Me.AnaRes.Controls.Add(Me.BTMRECU)
        Me.AnaRes.Controls.Add(Me.PROVR)
        Me.AnaRes.Controls.Add(Me.Label20)
        Me.AnaRes.Controls.Add(Me.STAEST)
        Me.AnaRes.Controls.Add(Me.PROVN)
        Me.AnaRes.Controls.Add(Me.Label19)
        Me.AnaRes.Controls.Add(Me.Label18)
        Me.AnaRes.Controls.Add(Me.Label17)
        Me.AnaRes.Controls.Add(Me.Label16)
        Me.AnaRes.Controls.Add(Me.Label15)
        Me.AnaRes.Controls.Add(Me.Label14)
        Me.AnaRes.Controls.Add(Me.Label13)
        Me.AnaRes.Controls.Add(Me.Label11)
        Me.AnaRes.Controls.Add(Me.Label10)
        Me.AnaRes.Controls.Add(Me.Label8)
        Me.AnaRes.Controls.Add(Me.Label7)
        Me.AnaRes.Controls.Add(Me.Label6)
        Me.AnaRes.Controls.Add(Me.Label5)
        Me.AnaRes.Controls.Add(Me.Label4)
        Me.AnaRes.Controls.Add(Me.picDiacri)
        Me.AnaRes.Controls.Add(Me.diacritico)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(6, 142)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(855, 360)
        Me.AnaRes.TabIndex = 1
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
        '
        'picAire
        '
        Me.picAire.BackgroundImage = My.Resources.Resources.checked
        Me.picAire.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAire.Location = New System.Drawing.Point(687, 238)
        Me.picAire.Name = "picAire"
        Me.picAire.Size = New System.Drawing.Size(35, 32)
        Me.picAire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAire.TabIndex = 77
        Me.picAire.TabStop = False
        Me.picAire.Visible = False
        '
        'aire
        '
        Me.aire.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aire.ForeColor = System.Drawing.Color.White
        Me.aire.Location = New System.Drawing.Point(699, 247)
        Me.aire.Name = "aire"
        Me.aire.Size = New System.Drawing.Size(155, 23)
        Me.aire.TabIndex = 18
        Me.aire.Text = " ISCRITTO AIRE"
        Me.ToolTip1.SetToolTip(Me.aire, "Selezionare per soggetti isritti all'AIRE, la residenza verrà ignorata")
        Me.aire.UseVisualStyleBackColor = True
        '
        'nDia
        '
        Me.nDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.nDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.nDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.nDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nDia.FlatAppearance.BorderSize = 3
        Me.nDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nDia.ForeColor = System.Drawing.Color.Black
        Me.nDia.Location = New System.Drawing.Point(465, 89)
        Me.nDia.Name = "nDia"
        Me.nDia.Size = New System.Drawing.Size(24, 24)
        Me.nDia.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.nDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.nDia.UseVisualStyleBackColor = False
        '
        'cDia
        '
        Me.cDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.cDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.cDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cDia.FlatAppearance.BorderSize = 3
        Me.cDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cDia.ForeColor = System.Drawing.Color.Black
        Me.cDia.Location = New System.Drawing.Point(220, 89)
        Me.cDia.Name = "cDia"
        Me.cDia.Size = New System.Drawing.Size(24, 24)
        Me.cDia.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.cDia.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(478, 69)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 17)
        Me.Label81.TabIndex = 74
        Me.Label81.Text = "DIACRITICI"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'indiemail
        '
        Me.indiemail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.indiemail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indiemail.GotFocusColor = System.Drawing.Color.Yellow
        Me.indiemail.Location = New System.Drawing.Point(513, 321)
        Me.indiemail.LostFocusColor = System.Drawing.Color.White
        Me.indiemail.MaxLength = 200
        Me.indiemail.Name = "indiemail"
        Me.indiemail.Size = New System.Drawing.Size(330, 25)
        Me.indiemail.TabIndex = 23
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(510, 301)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(135, 17)
        Me.Label33.TabIndex = 58
        Me.Label33.Text = "INDIRIZZO EMAIL"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(378, 301)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 17)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "RECAP. TELEF."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCF
        '
        Me.btnCF.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCF.BackgroundImage = My.Resources.Resources.calcCF
        Me.btnCF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCF.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCF.FlatAppearance.BorderSize = 3
        Me.btnCF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCF.ForeColor = System.Drawing.Color.Black
        Me.btnCF.Location = New System.Drawing.Point(195, 243)
        Me.btnCF.Name = "btnCF"
        Me.btnCF.Size = New System.Drawing.Size(33, 26)
        Me.btnCF.TabIndex = 14
        Me.btnCF.UseVisualStyleBackColor = False
        '
        'azione
        '
        Me.azione.AutoSize = True
        Me.azione.Location = New System.Drawing.Point(417, 51)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(149, 24)
        Me.azione.TabIndex = 41
        Me.azione.Text = "CERTIFICATO"
        Me.azione.Visible = False
        '
        'CODCODF
        '
        Me.CODCODF.AutoSize = True
        Me.CODCODF.Location = New System.Drawing.Point(254, 56)
        Me.CODCODF.Name = "CODCODF"
        Me.CODCODF.Size = New System.Drawing.Size(0, 24)
        Me.CODCODF.TabIndex = 46
        Me.CODCODF.Visible = False
        '
        'SESSO
        '
        Me.SESSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SESSO.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SESSO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SESSO.FormattingEnabled = True
        Me.SESSO.Items.AddRange(New Object() {"******", "UOMO", "DONNA"})
        Me.SESSO.Location = New System.Drawing.Point(647, 89)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(85, 25)
        Me.SESSO.TabIndex = 6
        '
        'datn
        '
        Me.datn.BackColor = System.Drawing.Color.Transparent
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.Location = New System.Drawing.Point(753, 89)
        Me.datn.Margin = New System.Windows.Forms.Padding(0)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(93, 27)
        Me.datn.TabIndex = 7
        '
        'Ntel1
        '
        Me.Ntel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel1.Location = New System.Drawing.Point(381, 321)
        Me.Ntel1.LostFocusColor = System.Drawing.Color.White
        Me.Ntel1.MaxLength = 15
        Me.Ntel1.Name = "Ntel1"
        Me.Ntel1.Size = New System.Drawing.Size(107, 25)
        Me.Ntel1.TabIndex = 22
        '
        'NCIVR
        '
        Me.NCIVR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NCIVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCIVR.GotFocusColor = System.Drawing.Color.Yellow
        Me.NCIVR.Location = New System.Drawing.Point(613, 245)
        Me.NCIVR.LostFocusColor = System.Drawing.Color.White
        Me.NCIVR.MaxLength = 6
        Me.NCIVR.Name = "NCIVR"
        Me.NCIVR.Size = New System.Drawing.Size(58, 25)
        Me.NCIVR.TabIndex = 17
        '
        'Indr
        '
        Me.Indr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Indr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Indr.Location = New System.Drawing.Point(312, 245)
        Me.Indr.LostFocusColor = System.Drawing.Color.White
        Me.Indr.MaxLength = 34
        Me.Indr.Name = "Indr"
        Me.Indr.Size = New System.Drawing.Size(290, 25)
        Me.Indr.TabIndex = 16
        '
        'Topr
        '
        Me.Topr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Topr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Topr.Location = New System.Drawing.Point(241, 245)
        Me.Topr.LostFocusColor = System.Drawing.Color.White
        Me.Topr.MaxLength = 6
        Me.Topr.Name = "Topr"
        Me.Topr.Size = New System.Drawing.Size(60, 25)
        Me.Topr.TabIndex = 15
        '
        'Capr
        '
        Me.Capr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Capr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Capr.Location = New System.Drawing.Point(296, 321)
        Me.Capr.LostFocusColor = System.Drawing.Color.White
        Me.Capr.MaxLength = 5
        Me.Capr.Name = "Capr"
        Me.Capr.Size = New System.Drawing.Size(62, 25)
        Me.Capr.TabIndex = 21
        '
        'Locr
        '
        Me.Locr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locr.Location = New System.Drawing.Point(15, 321)
        Me.Locr.LostFocusColor = System.Drawing.Color.White
        Me.Locr.MaxLength = 35
        Me.Locr.Name = "Locr"
        Me.Locr.Size = New System.Drawing.Size(192, 25)
        Me.Locr.TabIndex = 19
        '
        'Codf
        '
        Me.Codf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Codf.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codf.GotFocusColor = System.Drawing.Color.Yellow
        Me.Codf.Location = New System.Drawing.Point(14, 245)
        Me.Codf.LostFocusColor = System.Drawing.Color.White
        Me.Codf.MaxLength = 16
        Me.Codf.Name = "Codf"
        Me.Codf.Size = New System.Drawing.Size(173, 25)
        Me.Codf.TabIndex = 13
        '
        'Loce
        '
        Me.Loce.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Loce.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loce.GotFocusColor = System.Drawing.Color.Yellow
        Me.Loce.Location = New System.Drawing.Point(594, 165)
        Me.Loce.LostFocusColor = System.Drawing.Color.White
        Me.Loce.MaxLength = 22
        Me.Loce.Name = "Loce"
        Me.Loce.Size = New System.Drawing.Size(165, 25)
        Me.Loce.TabIndex = 11
        '
        'SiglaEst
        '
        Me.SiglaEst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SiglaEst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiglaEst.GotFocusColor = System.Drawing.Color.Yellow
        Me.SiglaEst.Location = New System.Drawing.Point(780, 165)
        Me.SiglaEst.LostFocusColor = System.Drawing.Color.White
        Me.SiglaEst.MaxLength = 3
        Me.SiglaEst.Name = "SiglaEst"
        Me.SiglaEst.Size = New System.Drawing.Size(64, 25)
        Me.SiglaEst.TabIndex = 12
        '
        'Locn
        '
        Me.Locn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locn.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locn.Location = New System.Drawing.Point(14, 165)
        Me.Locn.LostFocusColor = System.Drawing.Color.White
        Me.Locn.MaxLength = 35
        Me.Locn.Name = "Locn"
        Me.Locn.Size = New System.Drawing.Size(173, 25)
        Me.Locn.TabIndex = 8
        '
        'Nom
        '
        Me.Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom.GotFocusColor = System.Drawing.Color.Yellow
        Me.Nom.Location = New System.Drawing.Point(264, 89)
        Me.Nom.LostFocusColor = System.Drawing.Color.White
        Me.Nom.MaxLength = 35
        Me.Nom.Name = "Nom"
        Me.Nom.Size = New System.Drawing.Size(198, 25)
        Me.Nom.TabIndex = 2
        '
        'cog
        '
        Me.cog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cog.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cog.GotFocusColor = System.Drawing.Color.Yellow
        Me.cog.Location = New System.Drawing.Point(14, 89)
        Me.cog.LostFocusColor = System.Drawing.Color.White
        Me.cog.MaxLength = 35
        Me.cog.Name = "cog"
        Me.cog.Size = New System.Drawing.Size(202, 25)
        Me.cog.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(777, 145)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 17)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "SIGLA"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTMRECU
        '
        Me.BTMRECU.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BTMRECU.BackgroundImage = My.Resources.Resources.cercaomo
        Me.BTMRECU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTMRECU.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BTMRECU.FlatAppearance.BorderSize = 3
        Me.BTMRECU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTMRECU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTMRECU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTMRECU.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTMRECU.ForeColor = System.Drawing.Color.Black
        Me.BTMRECU.Location = New System.Drawing.Point(571, 86)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(55, 28)
        Me.BTMRECU.TabIndex = 5
        Me.BTMRECU.UseVisualStyleBackColor = False
        Me.BTMRECU.Visible = False
        '
        'PROVR
        '
        Me.PROVR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PROVR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PROVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROVR.FormattingEnabled = True
        Me.PROVR.IntegralHeight = False
        Me.PROVR.ItemHeight = 17
        Me.PROVR.Location = New System.Drawing.Point(220, 321)
        Me.PROVR.Name = "PROVR"
        Me.PROVR.Size = New System.Drawing.Size(56, 25)
        Me.PROVR.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(220, 301)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 17)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "PROV."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'STAEST
        '
        Me.STAEST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.STAEST.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.STAEST.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAEST.FormattingEnabled = True
        Me.STAEST.IntegralHeight = False
        Me.STAEST.ItemHeight = 17
        Me.STAEST.Location = New System.Drawing.Point(292, 165)
        Me.STAEST.Name = "STAEST"
        Me.STAEST.Size = New System.Drawing.Size(286, 25)
        Me.STAEST.TabIndex = 10
        '
        'PROVN
        '
        Me.PROVN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PROVN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PROVN.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROVN.FormattingEnabled = True
        Me.PROVN.IntegralHeight = False
        Me.PROVN.ItemHeight = 17
        Me.PROVN.Items.AddRange(New Object() {"***"})
        Me.PROVN.Location = New System.Drawing.Point(197, 165)
        Me.PROVN.Name = "PROVN"
        Me.PROVN.Size = New System.Drawing.Size(56, 25)
        Me.PROVN.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(295, 301)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "C.A.P."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(610, 225)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 17)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "N°  CIV."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(309, 225)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 17)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "INDIRIZZO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(238, 225)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 17)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "TOPON."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(591, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(169, 17)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "LOC. ESTERA NASCITA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(289, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(181, 17)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "STATO ESTERO NASCITA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(12, 301)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 17)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "LOCALITA' RESIDENZA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 17)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "LOCALITA'  NASCITA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(198, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 17)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "PROV."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(11, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 17)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "CODICE FISCALE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(645, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "SESSO"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(752, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "DATA NASC."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(261, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "NOME"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(11, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "COGNOME"
        '
        'picDiacri
        '
        Me.picDiacri.BackgroundImage = My.Resources.Resources.checked
        Me.picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDiacri.Location = New System.Drawing.Point(507, 86)
        Me.picDiacri.Name = "picDiacri"
        Me.picDiacri.Size = New System.Drawing.Size(32, 27)
        Me.picDiacri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDiacri.TabIndex = 75
        Me.picDiacri.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picDiacri, "Il cognome o il nome contengono caratteri diacritici")
        Me.picDiacri.Visible = False
        '
        'diacritico
        '
        Me.diacritico.AutoSize = True
        Me.diacritico.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diacritico.ForeColor = System.Drawing.Color.White
        Me.diacritico.Location = New System.Drawing.Point(513, 98)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri diacritici")
        Me.diacritico.UseVisualStyleBackColor = True
        '
        'GroupScans
        '
        Me.GroupScans.Controls.Add(Me.Label50)
        Me.GroupScans.Controls.Add(Me.Label49)
        Me.GroupScans.Controls.Add(Me.delfirma)
        Me.GroupScans.Controls.Add(Me.delfoto)
        Me.GroupScans.Controls.Add(Me.firma)
        Me.GroupScans.Controls.Add(Me.foto)
        Me.GroupScans.Font = New System.Drawing.Font("Times New Roman", 15.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupScans.ForeColor = System.Drawing.Color.Yellow
        Me.GroupScans.Location = New System.Drawing.Point(867, 142)
        Me.GroupScans.Name = "GroupScans"
        Me.GroupScans.Size = New System.Drawing.Size(209, 360)
        Me.GroupScans.TabIndex = 2
        Me.GroupScans.TabStop = False
        Me.GroupScans.Text = " Foto e Firma "
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(14, 320)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 17)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Doppio Click Acquisizione"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(22, 141)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(145, 56)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Doppio Click Acquisizione"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'delfirma
        '
        Me.delfirma.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.delfirma.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfirma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfirma.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.delfirma.FlatAppearance.BorderSize = 3
        Me.delfirma.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.delfirma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.delfirma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delfirma.Location = New System.Drawing.Point(181, 319)
        Me.delfirma.Name = "delfirma"
        Me.delfirma.Size = New System.Drawing.Size(23, 25)
        Me.delfirma.TabIndex = 3
        Me.delfirma.UseVisualStyleBackColor = False
        '
        'delfoto
        '
        Me.delfoto.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.delfoto.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfoto.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.delfoto.FlatAppearance.BorderSize = 3
        Me.delfoto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.delfoto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.delfoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delfoto.Location = New System.Drawing.Point(181, 243)
        Me.delfoto.Name = "delfoto"
        Me.delfoto.Size = New System.Drawing.Size(23, 25)
        Me.delfoto.TabIndex = 2
        Me.delfoto.UseVisualStyleBackColor = False
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(11, 311)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 17
        Me.firma.TabStop = False
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(14, 76)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 16
        Me.foto.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Navy
        Me.TabPage2.Controls.Add(Me.GroupPag)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupMedico)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1083, 645)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dati Medici e Pagamento"
        '
        'GroupPag
        '
        Me.GroupPag.Controls.Add(Me.RitPag)
        Me.GroupPag.Controls.Add(Me.crediti)
        Me.GroupPag.Controls.Add(Me.arrivo)
        Me.GroupPag.Controls.Add(Me.partenza)
        Me.GroupPag.Controls.Add(Me.filefirma)
        Me.GroupPag.Controls.Add(Me.cmPagam)
        Me.GroupPag.Controls.Add(Me.BtnSalCred)
        Me.GroupPag.Controls.Add(Me.Label46)
        Me.GroupPag.Controls.Add(Me.idpagass)
        Me.GroupPag.Controls.Add(Me.Label43)
        Me.GroupPag.Controls.Add(Me.panCertpagoPA)
        Me.GroupPag.Controls.Add(Me.Pannopag)
        Me.GroupPag.Controls.Add(Me.labpagpat)
        Me.GroupPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPag.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPag.Location = New System.Drawing.Point(272, 458)
        Me.GroupPag.Name = "GroupPag"
        Me.GroupPag.Size = New System.Drawing.Size(792, 171)
        Me.GroupPag.TabIndex = 6
        Me.GroupPag.TabStop = False
        Me.GroupPag.Text = " Dati Pagamento "
        '
        'RitPag
        '
        Me.RitPag.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RitPag.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RitPag.FlatAppearance.BorderSize = 3
        Me.RitPag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RitPag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RitPag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RitPag.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RitPag.ForeColor = System.Drawing.Color.Black
        Me.RitPag.Image = My.Resources.Resources.ritenta
        Me.RitPag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RitPag.Location = New System.Drawing.Point(446, 16)
        Me.RitPag.Name = "RitPag"
        Me.RitPag.Size = New System.Drawing.Size(159, 48)
        Me.RitPag.TabIndex = 2
        Me.RitPag.Text = "RITENTA PAGAMENTO"
        Me.RitPag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RitPag.UseVisualStyleBackColor = False
        Me.RitPag.Visible = False
        '
        'crediti
        '
        Me.crediti.AutoSize = True
        Me.crediti.Location = New System.Drawing.Point(605, 21)
        Me.crediti.Name = "crediti"
        Me.crediti.Size = New System.Drawing.Size(0, 24)
        Me.crediti.TabIndex = 57
        Me.crediti.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.crediti.Visible = False
        '
        'arrivo
        '
        Me.arrivo.AutoSize = True
        Me.arrivo.Location = New System.Drawing.Point(582, 26)
        Me.arrivo.Name = "arrivo"
        Me.arrivo.Size = New System.Drawing.Size(0, 24)
        Me.arrivo.TabIndex = 56
        Me.arrivo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.arrivo.Visible = False
        '
        'partenza
        '
        Me.partenza.AutoSize = True
        Me.partenza.Location = New System.Drawing.Point(542, 18)
        Me.partenza.Name = "partenza"
        Me.partenza.Size = New System.Drawing.Size(0, 24)
        Me.partenza.TabIndex = 55
        Me.partenza.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.partenza.Visible = False
        '
        'filefirma
        '
        Me.filefirma.AutoSize = True
        Me.filefirma.Location = New System.Drawing.Point(289, 10)
        Me.filefirma.Name = "filefirma"
        Me.filefirma.Size = New System.Drawing.Size(0, 24)
        Me.filefirma.TabIndex = 47
        Me.filefirma.Visible = False
        '
        'cmPagam
        '
        Me.cmPagam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmPagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmPagam.FormattingEnabled = True
        Me.cmPagam.ItemHeight = 17
        Me.cmPagam.Items.AddRange(New Object() {"*** SELEZIONARE ***", "NESSUNO", "PAGOPA"})
        Me.cmPagam.Location = New System.Drawing.Point(210, 34)
        Me.cmPagam.Name = "cmPagam"
        Me.cmPagam.Size = New System.Drawing.Size(204, 25)
        Me.cmPagam.TabIndex = 0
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
        Me.BtnSalCred.Location = New System.Drawing.Point(707, 104)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(78, 59)
        Me.BtnSalCred.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Visualizza i crediti residui per 'BOLLO'")
        Me.BtnSalCred.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(17, 43)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(187, 17)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "MODALITA' PAGAMENTO"
        '
        'idpagass
        '
        Me.idpagass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagass.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagass.Location = New System.Drawing.Point(621, 38)
        Me.idpagass.LostFocusColor = System.Drawing.Color.White
        Me.idpagass.MaxLength = 20
        Me.idpagass.Name = "idpagass"
        Me.idpagass.ReadOnly = True
        Me.idpagass.Size = New System.Drawing.Size(159, 25)
        Me.idpagass.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(620, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 17)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "IDENT.  PAGAMENTO"
        '
        'panCertpagoPA
        '
        Me.panCertpagoPA.Controls.Add(Me.Label41)
        Me.panCertpagoPA.Controls.Add(Me.Button11)
        Me.panCertpagoPA.Controls.Add(Me.Label100)
        Me.panCertpagoPA.Controls.Add(Me.cmIdRich)
        Me.panCertpagoPA.Controls.Add(Me.btnDettIUV)
        Me.panCertpagoPA.Controls.Add(Me.cmpagopa)
        Me.panCertpagoPA.Controls.Add(Me.btnGenIUVmedico)
        Me.panCertpagoPA.Controls.Add(Me.Label102)
        Me.panCertpagoPA.Location = New System.Drawing.Point(6, 70)
        Me.panCertpagoPA.Name = "panCertpagoPA"
        Me.panCertpagoPA.Size = New System.Drawing.Size(695, 93)
        Me.panCertpagoPA.TabIndex = 1
        Me.panCertpagoPA.Visible = False
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(250, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(206, 43)
        Me.Label41.TabIndex = 65
        Me.Label41.Text = "ESTREMO DI PAGAMENTO O NUMERO IUV"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button11.BackgroundImage = My.Resources.Resources.delfoto
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 3
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(184, 64)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 25)
        Me.Button11.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button11, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(179, 7)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(0, 17)
        Me.Label100.TabIndex = 64
        '
        'cmIdRich
        '
        Me.cmIdRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmIdRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmIdRich.GotFocusColor = System.Drawing.Color.Yellow
        Me.cmIdRich.Location = New System.Drawing.Point(14, 65)
        Me.cmIdRich.LostFocusColor = System.Drawing.Color.White
        Me.cmIdRich.MaxLength = 15
        Me.cmIdRich.Name = "cmIdRich"
        Me.cmIdRich.ReadOnly = True
        Me.cmIdRich.Size = New System.Drawing.Size(133, 25)
        Me.cmIdRich.TabIndex = 0
        Me.cmIdRich.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnDettIUV
        '
        Me.btnDettIUV.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnDettIUV.BackgroundImage = My.Resources.Resources.bacchetta
        Me.btnDettIUV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDettIUV.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDettIUV.FlatAppearance.BorderSize = 3
        Me.btnDettIUV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDettIUV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDettIUV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDettIUV.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDettIUV.ForeColor = System.Drawing.Color.Black
        Me.btnDettIUV.Location = New System.Drawing.Point(155, 63)
        Me.btnDettIUV.Name = "btnDettIUV"
        Me.btnDettIUV.Size = New System.Drawing.Size(22, 26)
        Me.btnDettIUV.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnDettIUV, "Visualizza i dati relativi allo IUV")
        Me.btnDettIUV.UseVisualStyleBackColor = False
        '
        'cmpagopa
        '
        Me.cmpagopa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmpagopa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmpagopa.GotFocusColor = System.Drawing.Color.Yellow
        Me.cmpagopa.Location = New System.Drawing.Point(259, 65)
        Me.cmpagopa.LostFocusColor = System.Drawing.Color.White
        Me.cmpagopa.MaxLength = 17
        Me.cmpagopa.Name = "cmpagopa"
        Me.cmpagopa.Size = New System.Drawing.Size(188, 25)
        Me.cmpagopa.TabIndex = 3
        Me.cmpagopa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGenIUVmedico
        '
        Me.btnGenIUVmedico.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnGenIUVmedico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnGenIUVmedico.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnGenIUVmedico.FlatAppearance.BorderSize = 3
        Me.btnGenIUVmedico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnGenIUVmedico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGenIUVmedico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGenIUVmedico.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenIUVmedico.ForeColor = System.Drawing.Color.Black
        Me.btnGenIUVmedico.Image = My.Resources.Resources.pagopapiccolo
        Me.btnGenIUVmedico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGenIUVmedico.Location = New System.Drawing.Point(485, 32)
        Me.btnGenIUVmedico.Name = "btnGenIUVmedico"
        Me.btnGenIUVmedico.Size = New System.Drawing.Size(184, 59)
        Me.btnGenIUVmedico.TabIndex = 4
        Me.btnGenIUVmedico.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUVmedico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUVmedico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUVmedico, "Avvia l'interfaccia di generazione e pagamento degli IUV")
        Me.btnGenIUVmedico.UseVisualStyleBackColor = False
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(13, 22)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(137, 43)
        Me.Label102.TabIndex = 66
        Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pannopag
        '
        Me.Pannopag.Controls.Add(Me.Label156)
        Me.Pannopag.Location = New System.Drawing.Point(6, 78)
        Me.Pannopag.Name = "Pannopag"
        Me.Pannopag.Size = New System.Drawing.Size(422, 85)
        Me.Pannopag.TabIndex = 1
        Me.Pannopag.Visible = False
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Yellow
        Me.Label156.Location = New System.Drawing.Point(58, 30)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(306, 39)
        Me.Label156.TabIndex = 49
        Me.Label156.Text = "NESSUN PAGAMENTO"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labpagpat
        '
        Me.labpagpat.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labpagpat.ForeColor = System.Drawing.Color.Yellow
        Me.labpagpat.Location = New System.Drawing.Point(28, 85)
        Me.labpagpat.Name = "labpagpat"
        Me.labpagpat.Size = New System.Drawing.Size(367, 54)
        Me.labpagpat.TabIndex = 1
        Me.labpagpat.Text = "SELEZIONARE LA MODALITA DI PAGAMENTO"
        Me.labpagpat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PanAbilit)
        Me.GroupBox1.Controls.Add(Me.abiPoss)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 617)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Abilitazioni Patente "
        '
        'PanAbilit
        '
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImage = My.Resources.Resources.abilitazioni
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanAbilit.Controls.Add(Me.Label26)
        Me.PanAbilit.Controls.Add(Me.CBpCE)
        Me.PanAbilit.Controls.Add(Me.CBpDE)
        Me.PanAbilit.Controls.Add(Me.CBpA)
        Me.PanAbilit.Controls.Add(Me.CBpB)
        Me.PanAbilit.Controls.Add(Me.CBpD1E)
        Me.PanAbilit.Controls.Add(Me.CBpC1)
        Me.PanAbilit.Controls.Add(Me.CBpA2)
        Me.PanAbilit.Controls.Add(Me.CBpC)
        Me.PanAbilit.Controls.Add(Me.CBpB1)
        Me.PanAbilit.Controls.Add(Me.CBpBE)
        Me.PanAbilit.Controls.Add(Me.CBpD1)
        Me.PanAbilit.Controls.Add(Me.CBpD)
        Me.PanAbilit.Controls.Add(Me.CBpA1)
        Me.PanAbilit.Controls.Add(Me.CBpAM)
        Me.PanAbilit.Controls.Add(Me.CBpC1E)
        Me.PanAbilit.Location = New System.Drawing.Point(16, 34)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(226, 408)
        Me.PanAbilit.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(124, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 401)
        Me.Label26.TabIndex = 0
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBpCE
        '
        Me.CBpCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(191, 325)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(28, 20)
        Me.CBpCE.TabIndex = 13
        Me.CBpCE.Tag = "12"
        Me.CBpCE.UseVisualStyleBackColor = False
        '
        'CBpDE
        '
        Me.CBpDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(191, 373)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(28, 20)
        Me.CBpDE.TabIndex = 15
        Me.CBpDE.Tag = "14"
        Me.CBpDE.UseVisualStyleBackColor = False
        '
        'CBpA
        '
        Me.CBpA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(191, 109)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(28, 20)
        Me.CBpA.TabIndex = 4
        Me.CBpA.Tag = "3"
        Me.CBpA.UseVisualStyleBackColor = False
        '
        'CBpB
        '
        Me.CBpB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(191, 157)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(28, 20)
        Me.CBpB.TabIndex = 6
        Me.CBpB.Tag = "5"
        Me.CBpB.UseVisualStyleBackColor = False
        '
        'CBpD1E
        '
        Me.CBpD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(191, 349)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(28, 20)
        Me.CBpD1E.TabIndex = 14
        Me.CBpD1E.Tag = "13"
        Me.CBpD1E.UseVisualStyleBackColor = False
        '
        'CBpC1
        '
        Me.CBpC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(191, 181)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(28, 20)
        Me.CBpC1.TabIndex = 7
        Me.CBpC1.Tag = "6"
        Me.CBpC1.UseVisualStyleBackColor = False
        '
        'CBpA2
        '
        Me.CBpA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA2.BackColor = System.Drawing.Color.Transparent
        Me.CBpA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA2.Location = New System.Drawing.Point(191, 85)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(28, 20)
        Me.CBpA2.TabIndex = 3
        Me.CBpA2.Tag = "2"
        Me.CBpA2.UseVisualStyleBackColor = False
        '
        'CBpC
        '
        Me.CBpC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC.BackColor = System.Drawing.Color.Transparent
        Me.CBpC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC.Location = New System.Drawing.Point(191, 205)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(28, 20)
        Me.CBpC.TabIndex = 8
        Me.CBpC.Tag = "7"
        Me.CBpC.UseVisualStyleBackColor = False
        '
        'CBpB1
        '
        Me.CBpB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(191, 133)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(28, 20)
        Me.CBpB1.TabIndex = 5
        Me.CBpB1.Tag = "4"
        Me.CBpB1.UseVisualStyleBackColor = False
        '
        'CBpBE
        '
        Me.CBpBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpBE.BackColor = System.Drawing.Color.Transparent
        Me.CBpBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpBE.Location = New System.Drawing.Point(191, 277)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(28, 20)
        Me.CBpBE.TabIndex = 11
        Me.CBpBE.Tag = "10"
        Me.CBpBE.UseVisualStyleBackColor = False
        '
        'CBpD1
        '
        Me.CBpD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(191, 229)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(28, 20)
        Me.CBpD1.TabIndex = 9
        Me.CBpD1.Tag = "8"
        Me.CBpD1.UseVisualStyleBackColor = False
        '
        'CBpD
        '
        Me.CBpD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(191, 253)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(28, 20)
        Me.CBpD.TabIndex = 10
        Me.CBpD.Tag = "9"
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'CBpA1
        '
        Me.CBpA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(191, 61)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(28, 20)
        Me.CBpA1.TabIndex = 2
        Me.CBpA1.Tag = "1"
        Me.CBpA1.UseVisualStyleBackColor = False
        '
        'CBpAM
        '
        Me.CBpAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(191, 37)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(28, 20)
        Me.CBpAM.TabIndex = 1
        Me.CBpAM.Tag = "0"
        Me.CBpAM.UseVisualStyleBackColor = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CBpC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1E.Location = New System.Drawing.Point(191, 301)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(28, 20)
        Me.CBpC1E.TabIndex = 12
        Me.CBpC1E.Tag = "11"
        Me.CBpC1E.UseVisualStyleBackColor = False
        '
        'abiPoss
        '
        Me.abiPoss.BackColor = System.Drawing.Color.White
        Me.abiPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiPoss.Location = New System.Drawing.Point(20, 502)
        Me.abiPoss.LostFocusColor = System.Drawing.Color.White
        Me.abiPoss.MaxLength = 50
        Me.abiPoss.Multiline = True
        Me.abiPoss.Name = "abiPoss"
        Me.abiPoss.ReadOnly = True
        Me.abiPoss.Size = New System.Drawing.Size(221, 106)
        Me.abiPoss.TabIndex = 10
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(32, 482)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(197, 17)
        Me.Label98.TabIndex = 54
        Me.Label98.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupMedico
        '
        Me.GroupMedico.BackColor = System.Drawing.Color.Transparent
        Me.GroupMedico.Controls.Add(Me.Label27)
        Me.GroupMedico.Controls.Add(Me.noteRich)
        Me.GroupMedico.Controls.Add(Me.cbElimA)
        Me.GroupMedico.Controls.Add(Me.btnVediAnnot)
        Me.GroupMedico.Controls.Add(Me.patrich)
        Me.GroupMedico.Controls.Add(Me.cbElimAM)
        Me.GroupMedico.Controls.Add(Me.Label34)
        Me.GroupMedico.Controls.Add(Me.Label36)
        Me.GroupMedico.Controls.Add(Me.cbReazione)
        Me.GroupMedico.Controls.Add(Me.Label47)
        Me.GroupMedico.Controls.Add(Me.ann5B)
        Me.GroupMedico.Controls.Add(Me.cbExtraTime)
        Me.GroupMedico.Controls.Add(Me.ann3B)
        Me.GroupMedico.Controls.Add(Me.Label35)
        Me.GroupMedico.Controls.Add(Me.ann4B)
        Me.GroupMedico.Controls.Add(Me.ann1B)
        Me.GroupMedico.Controls.Add(Me.ann2B)
        Me.GroupMedico.Controls.Add(Me.cmbRiclass)
        Me.GroupMedico.Controls.Add(Me.Label31)
        Me.GroupMedico.Controls.Add(Me.codmed)
        Me.GroupMedico.Controls.Add(Me.Label32)
        Me.GroupMedico.Controls.Add(Me.datvis)
        Me.GroupMedico.Controls.Add(Me.Label2)
        Me.GroupMedico.Controls.Add(Me.Label28)
        Me.GroupMedico.Controls.Add(Me.Label9)
        Me.GroupMedico.Controls.Add(Me.Label3)
        Me.GroupMedico.Controls.Add(Me.txtdistanza)
        Me.GroupMedico.Controls.Add(Me.txtvelocita)
        Me.GroupMedico.Controls.Add(Me.provv)
        Me.GroupMedico.Controls.Add(Me.Locv)
        Me.GroupMedico.Controls.Add(Me.Label99)
        Me.GroupMedico.Controls.Add(Me.newscad)
        Me.GroupMedico.Controls.Add(Me.Label96)
        Me.GroupMedico.Controls.Add(Me.PRESTEC1)
        Me.GroupMedico.Controls.Add(Me.PRESTEC2)
        Me.GroupMedico.Controls.Add(Me.PRESTEC3)
        Me.GroupMedico.Controls.Add(Me.PRESTEC4)
        Me.GroupMedico.Controls.Add(Me.PRESTEC5)
        Me.GroupMedico.Controls.Add(Me.PRESTEC6)
        Me.GroupMedico.Controls.Add(Me.PRESTEC7)
        Me.GroupMedico.Controls.Add(Me.PRESTEC8)
        Me.GroupMedico.Controls.Add(Me.presteccod1)
        Me.GroupMedico.Controls.Add(Me.codicecandidato)
        Me.GroupMedico.Controls.Add(Me.Label174)
        Me.GroupMedico.Controls.Add(Me.Label173)
        Me.GroupMedico.Controls.Add(Me.Label172)
        Me.GroupMedico.Controls.Add(Me.Label171)
        Me.GroupMedico.Controls.Add(Me.Label170)
        Me.GroupMedico.Controls.Add(Me.Label169)
        Me.GroupMedico.Controls.Add(Me.Label168)
        Me.GroupMedico.Controls.Add(Me.Label167)
        Me.GroupMedico.Controls.Add(Me.Label29)
        Me.GroupMedico.Controls.Add(Me.noteSani)
        Me.GroupMedico.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupMedico.ForeColor = System.Drawing.Color.Yellow
        Me.GroupMedico.Location = New System.Drawing.Point(272, 12)
        Me.GroupMedico.Name = "GroupMedico"
        Me.GroupMedico.Size = New System.Drawing.Size(792, 440)
        Me.GroupMedico.TabIndex = 4
        Me.GroupMedico.TabStop = False
        Me.GroupMedico.Text = " Dati Medici "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(525, 325)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(224, 17)
        Me.Label27.TabIndex = 124
        Me.Label27.Text = "NOTE AGGIUNTIVE RICHIESTA"
        '
        'noteRich
        '
        Me.noteRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noteRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteRich.GotFocusColor = System.Drawing.Color.Yellow
        Me.noteRich.Location = New System.Drawing.Point(524, 344)
        Me.noteRich.LostFocusColor = System.Drawing.Color.White
        Me.noteRich.MaxLength = 80
        Me.noteRich.Multiline = True
        Me.noteRich.Name = "noteRich"
        Me.noteRich.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noteRich.Size = New System.Drawing.Size(254, 83)
        Me.noteRich.TabIndex = 27
        '
        'cbElimA
        '
        Me.cbElimA.AutoSize = True
        Me.cbElimA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbElimA.ForeColor = System.Drawing.Color.White
        Me.cbElimA.Location = New System.Drawing.Point(473, 287)
        Me.cbElimA.Name = "cbElimA"
        Me.cbElimA.Size = New System.Drawing.Size(282, 23)
        Me.cbElimA.TabIndex = 26
        Me.cbElimA.Text = "ELIMINA ABILITAZIONI A1 - A2- A"
        Me.cbElimA.UseVisualStyleBackColor = True
        '
        'btnVediAnnot
        '
        Me.btnVediAnnot.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVediAnnot.BackgroundImage = My.Resources.Resources.info
        Me.btnVediAnnot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVediAnnot.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVediAnnot.ForeColor = System.Drawing.Color.Black
        Me.btnVediAnnot.Location = New System.Drawing.Point(425, 51)
        Me.btnVediAnnot.Name = "btnVediAnnot"
        Me.btnVediAnnot.Size = New System.Drawing.Size(42, 40)
        Me.btnVediAnnot.TabIndex = 104
        Me.ToolTip1.SetToolTip(Me.btnVediAnnot, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
        Me.btnVediAnnot.UseVisualStyleBackColor = False
        '
        'patrich
        '
        Me.patrich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.patrich.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.patrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patrich.FormattingEnabled = True
        Me.patrich.ItemHeight = 17
        Me.patrich.Items.AddRange(New Object() {"****", "AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "BE", "C1E", "CE", "D1E", "DE"})
        Me.patrich.Location = New System.Drawing.Point(32, 100)
        Me.patrich.Name = "patrich"
        Me.patrich.Size = New System.Drawing.Size(71, 25)
        Me.patrich.TabIndex = 0
        '
        'cbElimAM
        '
        Me.cbElimAM.AutoSize = True
        Me.cbElimAM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbElimAM.ForeColor = System.Drawing.Color.White
        Me.cbElimAM.Location = New System.Drawing.Point(473, 250)
        Me.cbElimAM.Name = "cbElimAM"
        Me.cbElimAM.Size = New System.Drawing.Size(240, 23)
        Me.cbElimAM.TabIndex = 25
        Me.cbElimAM.Text = "ELIMINA ABILITAZIONI AM"
        Me.cbElimAM.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(208, 76)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(211, 17)
        Me.Label34.TabIndex = 111
        Me.Label34.Text = "ANNOTAZIONI / DISPOSITIVI"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(6, 60)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(127, 36)
        Me.Label36.TabIndex = 110
        Me.Label36.Text = "ABILITAZ. VISITA MEDICA"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbReazione
        '
        Me.cbReazione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReazione.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbReazione.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbReazione.FormattingEnabled = True
        Me.cbReazione.Items.AddRange(New Object() {"NO", "SI"})
        Me.cbReazione.Location = New System.Drawing.Point(572, 195)
        Me.cbReazione.Name = "cbReazione"
        Me.cbReazione.Size = New System.Drawing.Size(73, 25)
        Me.cbReazione.TabIndex = 12
        Me.cbReazione.Tag = "2"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(567, 156)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(84, 39)
        Me.Label47.TabIndex = 122
        Me.Label47.Text = "TEMPI DI REAZIONE"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ann5B
        '
        Me.ann5B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ann5B.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B.FormattingEnabled = True
        Me.ann5B.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann5B.Location = New System.Drawing.Point(455, 100)
        Me.ann5B.Name = "ann5B"
        Me.ann5B.Size = New System.Drawing.Size(50, 25)
        Me.ann5B.TabIndex = 5
        Me.ann5B.Tag = "5"
        '
        'cbExtraTime
        '
        Me.cbExtraTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExtraTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbExtraTime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbExtraTime.FormattingEnabled = True
        Me.cbExtraTime.Items.AddRange(New Object() {"NO", "SI"})
        Me.cbExtraTime.Location = New System.Drawing.Point(444, 195)
        Me.cbExtraTime.Name = "cbExtraTime"
        Me.cbExtraTime.Size = New System.Drawing.Size(73, 25)
        Me.cbExtraTime.TabIndex = 11
        Me.cbExtraTime.Tag = "2"
        '
        'ann3B
        '
        Me.ann3B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ann3B.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B.FormattingEnabled = True
        Me.ann3B.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann3B.Location = New System.Drawing.Point(307, 100)
        Me.ann3B.Name = "ann3B"
        Me.ann3B.Size = New System.Drawing.Size(50, 25)
        Me.ann3B.TabIndex = 3
        Me.ann3B.Tag = "5"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(420, 156)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(125, 39)
        Me.Label35.TabIndex = 121
        Me.Label35.Text = "TEMPO EXTRA PROVA TEORIA"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ann4B
        '
        Me.ann4B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ann4B.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B.FormattingEnabled = True
        Me.ann4B.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann4B.Location = New System.Drawing.Point(381, 100)
        Me.ann4B.Name = "ann4B"
        Me.ann4B.Size = New System.Drawing.Size(50, 25)
        Me.ann4B.TabIndex = 4
        Me.ann4B.Tag = "5"
        '
        'ann1B
        '
        Me.ann1B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ann1B.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B.FormattingEnabled = True
        Me.ann1B.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann1B.Location = New System.Drawing.Point(159, 100)
        Me.ann1B.Name = "ann1B"
        Me.ann1B.Size = New System.Drawing.Size(50, 25)
        Me.ann1B.TabIndex = 1
        Me.ann1B.Tag = "5"
        '
        'ann2B
        '
        Me.ann2B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2B.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ann2B.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B.FormattingEnabled = True
        Me.ann2B.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann2B.Location = New System.Drawing.Point(233, 100)
        Me.ann2B.Name = "ann2B"
        Me.ann2B.Size = New System.Drawing.Size(50, 25)
        Me.ann2B.TabIndex = 2
        Me.ann2B.Tag = "5"
        '
        'cmbRiclass
        '
        Me.cmbRiclass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRiclass.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbRiclass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRiclass.FormattingEnabled = True
        Me.cmbRiclass.Items.AddRange(New Object() {"NO", "SI"})
        Me.cmbRiclass.Location = New System.Drawing.Point(307, 195)
        Me.cmbRiclass.Name = "cmbRiclass"
        Me.cmbRiclass.Size = New System.Drawing.Size(73, 25)
        Me.cmbRiclass.TabIndex = 10
        Me.cmbRiclass.Tag = "2"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(277, 156)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(134, 39)
        Me.Label31.TabIndex = 99
        Me.Label31.Text = "RICLASSIFICAZ. VOLONTARIA"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'codmed
        '
        Me.codmed.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codmed.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codmed.GotFocusColor = System.Drawing.Color.Yellow
        Me.codmed.Location = New System.Drawing.Point(691, 195)
        Me.codmed.LostFocusColor = System.Drawing.Color.White
        Me.codmed.MaxLength = 6
        Me.codmed.Name = "codmed"
        Me.codmed.ReadOnly = True
        Me.codmed.Size = New System.Drawing.Size(89, 25)
        Me.codmed.TabIndex = 13
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(693, 175)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 17)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "COD. MED."
        '
        'datvis
        '
        Me.datvis.BackColor = System.Drawing.Color.Transparent
        Me.datvis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datvis.Location = New System.Drawing.Point(549, 100)
        Me.datvis.Margin = New System.Windows.Forms.Padding(6)
        Me.datvis.Name = "datvis"
        Me.datvis.Size = New System.Drawing.Size(96, 30)
        Me.datvis.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(546, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 17)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "DATA VISITA"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(230, 325)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(232, 17)
        Me.Label28.TabIndex = 91
        Me.Label28.Text = "NOTE PRESCRIZIONI TECNICHE"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(355, 247)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 35)
        Me.Label9.TabIndex = 90
        Me.Label9.Text = "LIMITE DISTANZA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(233, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 35)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "LIMITE VELOCITA'"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtdistanza
        '
        Me.txtdistanza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdistanza.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdistanza.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtdistanza.Location = New System.Drawing.Point(362, 283)
        Me.txtdistanza.LostFocusColor = System.Drawing.Color.White
        Me.txtdistanza.MaxLength = 3
        Me.txtdistanza.Name = "txtdistanza"
        Me.txtdistanza.Size = New System.Drawing.Size(69, 25)
        Me.txtdistanza.TabIndex = 23
        '
        'txtvelocita
        '
        Me.txtvelocita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtvelocita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvelocita.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtvelocita.Location = New System.Drawing.Point(242, 283)
        Me.txtvelocita.LostFocusColor = System.Drawing.Color.White
        Me.txtvelocita.MaxLength = 3
        Me.txtvelocita.Name = "txtvelocita"
        Me.txtvelocita.Size = New System.Drawing.Size(69, 25)
        Me.txtvelocita.TabIndex = 22
        '
        'provv
        '
        Me.provv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provv.Enabled = False
        Me.provv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provv.FormattingEnabled = True
        Me.provv.IntegralHeight = False
        Me.provv.ItemHeight = 17
        Me.provv.Location = New System.Drawing.Point(185, 195)
        Me.provv.Name = "provv"
        Me.provv.Size = New System.Drawing.Size(61, 25)
        Me.provv.TabIndex = 9
        Me.provv.Visible = False
        '
        'Locv
        '
        Me.Locv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locv.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locv.Location = New System.Drawing.Point(16, 195)
        Me.Locv.LostFocusColor = System.Drawing.Color.White
        Me.Locv.MaxLength = 35
        Me.Locv.Name = "Locv"
        Me.Locv.ReadOnly = True
        Me.Locv.Size = New System.Drawing.Size(160, 25)
        Me.Locv.TabIndex = 8
        Me.Locv.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(11, 175)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(236, 17)
        Me.Label99.TabIndex = 85
        Me.Label99.Text = "LOCAL. E PROV. VISITA MEDICA"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label99.Visible = False
        '
        'newscad
        '
        Me.newscad.BackColor = System.Drawing.Color.Transparent
        Me.newscad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newscad.Location = New System.Drawing.Point(688, 100)
        Me.newscad.Margin = New System.Windows.Forms.Padding(6)
        Me.newscad.Name = "newscad"
        Me.newscad.Size = New System.Drawing.Size(97, 31)
        Me.newscad.TabIndex = 7
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(678, 60)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(110, 36)
        Me.Label96.TabIndex = 82
        Me.Label96.Text = "SCADENZA (SE RIDOTTA)"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRESTEC1
        '
        Me.PRESTEC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC1.DropDownWidth = 500
        Me.PRESTEC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC1.FormattingEnabled = True
        Me.PRESTEC1.ItemHeight = 17
        Me.PRESTEC1.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC1.Location = New System.Drawing.Point(29, 283)
        Me.PRESTEC1.Name = "PRESTEC1"
        Me.PRESTEC1.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC1.TabIndex = 14
        Me.PRESTEC1.Tag = "0"
        '
        'PRESTEC2
        '
        Me.PRESTEC2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC2.DropDownWidth = 500
        Me.PRESTEC2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC2.FormattingEnabled = True
        Me.PRESTEC2.ItemHeight = 17
        Me.PRESTEC2.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC2.Location = New System.Drawing.Point(29, 322)
        Me.PRESTEC2.Name = "PRESTEC2"
        Me.PRESTEC2.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC2.TabIndex = 15
        Me.PRESTEC2.Tag = "1"
        '
        'PRESTEC3
        '
        Me.PRESTEC3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC3.DropDownWidth = 500
        Me.PRESTEC3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC3.FormattingEnabled = True
        Me.PRESTEC3.ItemHeight = 17
        Me.PRESTEC3.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC3.Location = New System.Drawing.Point(29, 361)
        Me.PRESTEC3.Name = "PRESTEC3"
        Me.PRESTEC3.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC3.TabIndex = 16
        Me.PRESTEC3.Tag = "2"
        '
        'PRESTEC4
        '
        Me.PRESTEC4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC4.DropDownWidth = 500
        Me.PRESTEC4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC4.FormattingEnabled = True
        Me.PRESTEC4.ItemHeight = 17
        Me.PRESTEC4.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC4.Location = New System.Drawing.Point(29, 400)
        Me.PRESTEC4.Name = "PRESTEC4"
        Me.PRESTEC4.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC4.TabIndex = 17
        Me.PRESTEC4.Tag = "3"
        '
        'PRESTEC5
        '
        Me.PRESTEC5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC5.DropDownWidth = 500
        Me.PRESTEC5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC5.FormattingEnabled = True
        Me.PRESTEC5.ItemHeight = 17
        Me.PRESTEC5.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC5.Location = New System.Drawing.Point(139, 283)
        Me.PRESTEC5.Name = "PRESTEC5"
        Me.PRESTEC5.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC5.TabIndex = 18
        Me.PRESTEC5.Tag = "4"
        '
        'PRESTEC6
        '
        Me.PRESTEC6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC6.DropDownWidth = 500
        Me.PRESTEC6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC6.FormattingEnabled = True
        Me.PRESTEC6.ItemHeight = 17
        Me.PRESTEC6.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC6.Location = New System.Drawing.Point(139, 322)
        Me.PRESTEC6.Name = "PRESTEC6"
        Me.PRESTEC6.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC6.TabIndex = 19
        Me.PRESTEC6.Tag = "5"
        '
        'PRESTEC7
        '
        Me.PRESTEC7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC7.DropDownWidth = 500
        Me.PRESTEC7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC7.FormattingEnabled = True
        Me.PRESTEC7.ItemHeight = 17
        Me.PRESTEC7.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC7.Location = New System.Drawing.Point(139, 361)
        Me.PRESTEC7.Name = "PRESTEC7"
        Me.PRESTEC7.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC7.TabIndex = 20
        Me.PRESTEC7.Tag = "6"
        '
        'PRESTEC8
        '
        Me.PRESTEC8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC8.DropDownWidth = 500
        Me.PRESTEC8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC8.FormattingEnabled = True
        Me.PRESTEC8.ItemHeight = 17
        Me.PRESTEC8.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC8.Location = New System.Drawing.Point(139, 400)
        Me.PRESTEC8.Name = "PRESTEC8"
        Me.PRESTEC8.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC8.TabIndex = 21
        Me.PRESTEC8.Tag = "7"
        '
        'presteccod1
        '
        Me.presteccod1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presteccod1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presteccod1.FormattingEnabled = True
        Me.presteccod1.Items.AddRange(New Object() {"99|99|", "00|00|", "00|01|", "01|00|", "01|01|", "02|01|", "03|01|", "04|01|", "05|01|", "06|01|", "07|01|", "00|02|", "01|02|", "02|02|", "00|03|", "01|03|", "02|03|", "01|P5|", "02|P5|", "03|P5|", "04|P5|", "05|P5|", "06|P5|", "07|P5|", "08|P5|", "00|61|", "00|62|", "00|63|", "00|64|", "00|65|", "00|66|", "00|67|", "00|68|", "00|69|"})
        Me.presteccod1.Location = New System.Drawing.Point(722, 67)
        Me.presteccod1.Name = "presteccod1"
        Me.presteccod1.Size = New System.Drawing.Size(58, 27)
        Me.presteccod1.TabIndex = 62
        Me.presteccod1.Tag = "0"
        Me.presteccod1.Visible = False
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(443, 234)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(24, 28)
        Me.codicecandidato.TabIndex = 41
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Yellow
        Me.Label174.Location = New System.Drawing.Point(114, 404)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(26, 22)
        Me.Label174.TabIndex = 53
        Me.Label174.Text = "8)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Yellow
        Me.Label173.Location = New System.Drawing.Point(114, 362)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(26, 22)
        Me.Label173.TabIndex = 52
        Me.Label173.Text = "7)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Yellow
        Me.Label172.Location = New System.Drawing.Point(114, 322)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(26, 22)
        Me.Label172.TabIndex = 51
        Me.Label172.Text = "6)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Yellow
        Me.Label171.Location = New System.Drawing.Point(114, 284)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(26, 22)
        Me.Label171.TabIndex = 50
        Me.Label171.Text = "5)"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Yellow
        Me.Label170.Location = New System.Drawing.Point(4, 401)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(26, 22)
        Me.Label170.TabIndex = 49
        Me.Label170.Text = "4)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Yellow
        Me.Label169.Location = New System.Drawing.Point(4, 363)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(26, 22)
        Me.Label169.TabIndex = 48
        Me.Label169.Text = "3)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Yellow
        Me.Label168.Location = New System.Drawing.Point(4, 323)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(26, 22)
        Me.Label168.TabIndex = 47
        Me.Label168.Text = "2)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Yellow
        Me.Label167.Location = New System.Drawing.Point(4, 285)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(26, 22)
        Me.Label167.TabIndex = 46
        Me.Label167.Text = "1)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(9, 252)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(172, 17)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "PRESCRIZ. TECNICHE"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'noteSani
        '
        Me.noteSani.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noteSani.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteSani.GotFocusColor = System.Drawing.Color.Yellow
        Me.noteSani.Location = New System.Drawing.Point(230, 344)
        Me.noteSani.LostFocusColor = System.Drawing.Color.White
        Me.noteSani.MaxLength = 80
        Me.noteSani.Multiline = True
        Me.noteSani.Name = "noteSani"
        Me.noteSani.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noteSani.Size = New System.Drawing.Size(254, 83)
        Me.noteSani.TabIndex = 24
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Navy
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1083, 645)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Privacy"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnNotaInf)
        Me.GroupBox3.Controls.Add(Me.privCb2no)
        Me.GroupBox3.Controls.Add(Me.privCb2ok)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.privCb1no)
        Me.GroupBox3.Controls.Add(Me.privCb1ok)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1041, 539)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Gestione Privacy "
        '
        'BtnNotaInf
        '
        Me.BtnNotaInf.AutoSize = True
        Me.BtnNotaInf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnNotaInf.BackgroundImage = My.Resources.Resources.privacy
        Me.BtnNotaInf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnNotaInf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnNotaInf.FlatAppearance.BorderSize = 3
        Me.BtnNotaInf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnNotaInf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNotaInf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaInf.Location = New System.Drawing.Point(465, 455)
        Me.BtnNotaInf.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnNotaInf.Name = "BtnNotaInf"
        Me.BtnNotaInf.Size = New System.Drawing.Size(180, 74)
        Me.BtnNotaInf.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.BtnNotaInf, "Stampa l'informativa privacy prevista dal 'GDPR'")
        Me.BtnNotaInf.UseVisualStyleBackColor = False
        '
        'privCb2no
        '
        Me.privCb2no.AutoSize = True
        Me.privCb2no.Location = New System.Drawing.Point(445, 308)
        Me.privCb2no.Name = "privCb2no"
        Me.privCb2no.Size = New System.Drawing.Size(217, 32)
        Me.privCb2no.TabIndex = 3
        Me.privCb2no.Text = "Rifiuta il consenso"
        Me.privCb2no.UseVisualStyleBackColor = True
        '
        'privCb2ok
        '
        Me.privCb2ok.AutoSize = True
        Me.privCb2ok.Checked = True
        Me.privCb2ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb2ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb2ok.Location = New System.Drawing.Point(46, 300)
        Me.privCb2ok.Name = "privCb2ok"
        Me.privCb2ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb2ok.TabIndex = 2
        Me.privCb2ok.Text = "Conferisce il consenso"
        Me.privCb2ok.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(42, 240)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(591, 57)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Acconsente all'utillizzo della propria immagine su foto o video da utilizzare su " & _
            "siti o pagine internet di competenza dell'autoscuola"
        '
        'privCb1no
        '
        Me.privCb1no.AutoSize = True
        Me.privCb1no.Location = New System.Drawing.Point(445, 168)
        Me.privCb1no.Name = "privCb1no"
        Me.privCb1no.Size = New System.Drawing.Size(217, 32)
        Me.privCb1no.TabIndex = 1
        Me.privCb1no.Text = "Rifiuta il consenso"
        Me.privCb1no.UseVisualStyleBackColor = True
        '
        'privCb1ok
        '
        Me.privCb1ok.AutoSize = True
        Me.privCb1ok.Checked = True
        Me.privCb1ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb1ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb1ok.Location = New System.Drawing.Point(46, 160)
        Me.privCb1ok.Name = "privCb1ok"
        Me.privCb1ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb1ok.TabIndex = 0
        Me.privCb1ok.Text = "Conferisce il consenso"
        Me.privCb1ok.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(42, 62)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(448, 26)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "CONSENSO AL TRATTAMENTO DEI DATI"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(42, 105)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(591, 56)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Acconsente di ricevere messaggi di cortesia (ad es. avviso scadenza patente, comu" & _
            "nicazioni riguardo servizi dell'autoscuola o la propria iscrizione)"
        '
        'BtnRecuperadati
        '
        Me.BtnRecuperadati.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnRecuperadati.BackgroundImage = My.Resources.Resources.cercaportale
        Me.BtnRecuperadati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnRecuperadati.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnRecuperadati.FlatAppearance.BorderSize = 3
        Me.BtnRecuperadati.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnRecuperadati.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRecuperadati.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRecuperadati.Location = New System.Drawing.Point(1110, 38)
        Me.BtnRecuperadati.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnRecuperadati.Name = "BtnRecuperadati"
        Me.BtnRecuperadati.Size = New System.Drawing.Size(68, 68)
        Me.BtnRecuperadati.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.BtnRecuperadati, "Recupera dati anagrafici e patente dal C.E.D.  per soggetti patentati")
        Me.BtnRecuperadati.UseVisualStyleBackColor = False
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
        Me.btmback.Location = New System.Drawing.Point(1110, 621)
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
        Me.btmconf.Location = New System.Drawing.Point(1110, 530)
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
        Me.btmStampe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmStampe.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmStampe.FlatAppearance.BorderSize = 3
        Me.btmStampe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmStampe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmStampe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmStampe.Location = New System.Drawing.Point(1110, 269)
        Me.btmStampe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmStampe.Name = "btmStampe"
        Me.btmStampe.Size = New System.Drawing.Size(68, 68)
        Me.btmStampe.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btmStampe, "Mostra le opzioni e modelli di stampa")
        Me.btmStampe.UseVisualStyleBackColor = False
        '
        'btmNote
        '
        Me.btmNote.BackColor = System.Drawing.Color.Silver
        Me.btmNote.BackgroundImage = My.Resources.Resources.noteana
        Me.btmNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmNote.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmNote.FlatAppearance.BorderSize = 3
        Me.btmNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmNote.Location = New System.Drawing.Point(1110, 192)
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
        Me.btmTrasm.Location = New System.Drawing.Point(1110, 346)
        Me.btmTrasm.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmTrasm.Name = "btmTrasm"
        Me.btmTrasm.Size = New System.Drawing.Size(68, 68)
        Me.btmTrasm.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btmTrasm, "Visualizza opzioni e servizi di comunicazione con il C.E.D. di Motorizzazione")
        Me.btmTrasm.UseVisualStyleBackColor = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.attesa.Controls.Add(Me.Label148)
        Me.attesa.Location = New System.Drawing.Point(357, 176)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(448, 91)
        Me.attesa.TabIndex = 21
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Yellow
        Me.Label148.Location = New System.Drawing.Point(4, 29)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(441, 50)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Attendere ... invio richiesta in corso ..."
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'request
        '
        Me.request.Location = New System.Drawing.Point(1249, 12)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(446, 229)
        Me.request.TabIndex = 46
        Me.request.Text = ""
        Me.request.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'response
        '
        Me.response.Location = New System.Drawing.Point(1249, 247)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(446, 368)
        Me.response.TabIndex = 47
        Me.response.Text = ""
        Me.response.Visible = False
        '
        'txtNote
        '
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(1200, 278)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1015, 50)
        Me.txtNote.TabIndex = 20
        Me.txtNote.Visible = False
        '
        'iscrCerMed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1188, 701)
        Me.Controls.Add(Me.response)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.BASE)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "iscrCerMed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Richieste Certificato Medico"
        Me.BASE.ResumeLayout(False)
        Me.schede.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupProtRinn.ResumeLayout(False)
        Me.GroupProtRinn.PerformLayout()
        Me.Groupdocum.ResumeLayout(False)
        Me.Groupdocum.PerformLayout()
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        CType(Me.picAire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupScans.ResumeLayout(False)
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupPag.ResumeLayout(False)
        Me.GroupPag.PerformLayout()
        Me.panCertpagoPA.ResumeLayout(False)
        Me.panCertpagoPA.PerformLayout()
        Me.Pannopag.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanAbilit.ResumeLayout(False)
        Me.GroupMedico.ResumeLayout(False)
        Me.GroupMedico.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
