Partial Class iscrNaut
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrNaut))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BASE = New System.Windows.Forms.Panel()
        Me.btnTS = New System.Windows.Forms.Button()
        Me.btnAcc = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmStampe = New System.Windows.Forms.Button()
        Me.btmNote = New System.Windows.Forms.Button()
        Me.schede = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.groupPatente = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Groupdocum = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tipdoc = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.autoscuola = New System.Windows.Forms.GroupBox()
        Me.TIPOISCRSIGLE = New System.Windows.Forms.ComboBox()
        Me.codicecandidato = New System.Windows.Forms.Label()
        Me.TIPOISCR = New System.Windows.Forms.ComboBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AnaRes = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.delfirma = New System.Windows.Forms.Button()
        Me.nDia = New System.Windows.Forms.Button()
        Me.delfoto = New System.Windows.Forms.Button()
        Me.cDia = New System.Windows.Forms.Button()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.btnApp = New System.Windows.Forms.Button()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.filefoto = New System.Windows.Forms.Label()
        Me.filefirma = New System.Windows.Forms.Label()
        Me.btnCF = New System.Windows.Forms.Button()
        Me.azione = New System.Windows.Forms.Label()
        Me.CODCODF = New System.Windows.Forms.Label()
        Me.SESSO = New System.Windows.Forms.ComboBox()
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.picDiacri = New System.Windows.Forms.PictureBox()
        Me.diacritico = New System.Windows.Forms.CheckBox()
        Me.GroupProint = New System.Windows.Forms.GroupBox()
        Me.PanRecupero = New System.Windows.Forms.Panel()
        Me.btnGenIUV = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tipUR = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tipR = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tipUP = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tipP = New System.Windows.Forms.ComboBox()
        Me.motRich = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.catp = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.catr = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnImpPrezzi = New System.Windows.Forms.Button()
        Me.txtidvariaz = New System.Windows.Forms.TextBox()
        Me.btnAddPr = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbcostrem = New System.Windows.Forms.ComboBox()
        Me.labTitolo = New System.Windows.Forms.Label()
        Me.dgPrezzi = New System.Windows.Forms.DataGridView()
        Me.btnModPr = New System.Windows.Forms.Button()
        Me.btnDelPr = New System.Windows.Forms.Button()
        Me.cmbCausaliCod = New System.Windows.Forms.ComboBox()
        Me.impoold = New System.Windows.Forms.TextBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.cost11 = New System.Windows.Forms.TextBox()
        Me.tabPrivacy = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnNotaInf = New System.Windows.Forms.Button()
        Me.privCb2no = New System.Windows.Forms.CheckBox()
        Me.privCb2ok = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.privCb1no = New System.Windows.Forms.CheckBox()
        Me.privCb1ok = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.request = New System.Windows.Forms.RichTextBox()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNote = New GarbeTo.MyTextBox()
        Me.emissn = New GarbeTo.MiaData()
        Me.scadn = New GarbeTo.MiaData()
        Me.luogon = New GarbeTo.MyTextBox()
        Me.npatpossn = New GarbeTo.MyTextBox()
        Me.scaddoc = New GarbeTo.MiaData()
        Me.rildoc = New GarbeTo.MiaData()
        Me.luogodoc = New GarbeTo.MyTextBox()
        Me.Ndoc = New GarbeTo.MyTextBox()
        Me.datiscr = New GarbeTo.MiaData()
        Me.patApp = New GarbeTo.MyTextBox()
        Me.INDIEMAIL = New GarbeTo.MyTextBox()
        Me.datn = New GarbeTo.MiaData()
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
        Me.Loce = New GarbeTo.MyTextBox()
        Me.SiglaEst = New GarbeTo.MyTextBox()
        Me.Locn = New GarbeTo.MyTextBox()
        Me.Cittadi = New GarbeTo.MyTextBox()
        Me.Nom = New GarbeTo.MyTextBox()
        Me.cog = New GarbeTo.MyTextBox()
        Me.dgDescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgModi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgImp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgMulti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgCompr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgIdDett = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCausale = New GarbeTo.MyTextBox()
        Me.dataaccold = New GarbeTo.MiaData()
        Me.moti11 = New GarbeTo.MyTextBox()
        Me.BASE.SuspendLayout()
        Me.schede.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.groupPatente.SuspendLayout()
        Me.Groupdocum.SuspendLayout()
        Me.autoscuola.SuspendLayout()
        Me.AnaRes.SuspendLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupProint.SuspendLayout()
        Me.PanRecupero.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrivacy.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'BASE
        '
        Me.BASE.BackColor = System.Drawing.Color.Navy
        Me.BASE.Controls.Add(Me.btnTS)
        Me.BASE.Controls.Add(Me.btnAcc)
        Me.BASE.Controls.Add(Me.Button3)
        Me.BASE.Controls.Add(Me.btmback)
        Me.BASE.Controls.Add(Me.btmconf)
        Me.BASE.Controls.Add(Me.btmStampe)
        Me.BASE.Controls.Add(Me.btmNote)
        Me.BASE.Controls.Add(Me.schede)
        Me.BASE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BASE.Location = New System.Drawing.Point(0, 0)
        Me.BASE.Name = "BASE"
        Me.BASE.Size = New System.Drawing.Size(1157, 687)
        Me.BASE.TabIndex = 46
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
        Me.btnTS.Location = New System.Drawing.Point(1080, 122)
        Me.btnTS.Name = "btnTS"
        Me.btnTS.Size = New System.Drawing.Size(68, 68)
        Me.btnTS.TabIndex = 47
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
        Me.btnAcc.Location = New System.Drawing.Point(1080, 374)
        Me.btnAcc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAcc.Name = "btnAcc"
        Me.btnAcc.Size = New System.Drawing.Size(68, 68)
        Me.btnAcc.TabIndex = 8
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
        Me.Button3.TabIndex = 45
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
        Me.btmback.Location = New System.Drawing.Point(1080, 613)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.btmback, "Annulla scartando le eventuali modifche apportate")
        Me.btmback.UseVisualStyleBackColor = False
        '
        'btmconf
        '
        Me.btmconf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmconf.BackgroundImage = My.Resources.Resources.conferma
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmconf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmconf.FlatAppearance.BorderSize = 3
        Me.btmconf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmconf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmconf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmconf.Location = New System.Drawing.Point(1080, 523)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 9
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
        Me.btmStampe.Location = New System.Drawing.Point(1080, 290)
        Me.btmStampe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmStampe.Name = "btmStampe"
        Me.btmStampe.Size = New System.Drawing.Size(68, 68)
        Me.btmStampe.TabIndex = 7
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
        Me.btmNote.Location = New System.Drawing.Point(1080, 206)
        Me.btmNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmNote.Name = "btmNote"
        Me.btmNote.Size = New System.Drawing.Size(68, 68)
        Me.btmNote.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btmNote, "Mostra taccuino note per questo iscritto")
        Me.btmNote.UseVisualStyleBackColor = False
        '
        'schede
        '
        Me.schede.Controls.Add(Me.TabPage1)
        Me.schede.Controls.Add(Me.TabPage3)
        Me.schede.Controls.Add(Me.tabPrivacy)
        Me.schede.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schede.Location = New System.Drawing.Point(10, 12)
        Me.schede.Name = "schede"
        Me.schede.SelectedIndex = 0
        Me.schede.Size = New System.Drawing.Size(1061, 672)
        Me.schede.TabIndex = 46
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Navy
        Me.TabPage1.Controls.Add(Me.groupPatente)
        Me.TabPage1.Controls.Add(Me.Groupdocum)
        Me.TabPage1.Controls.Add(Me.autoscuola)
        Me.TabPage1.Controls.Add(Me.AnaRes)
        Me.TabPage1.Controls.Add(Me.GroupProint)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Dati Iscrizione e Anagrafici   "
        '
        'groupPatente
        '
        Me.groupPatente.BackColor = System.Drawing.Color.Navy
        Me.groupPatente.Controls.Add(Me.emissn)
        Me.groupPatente.Controls.Add(Me.scadn)
        Me.groupPatente.Controls.Add(Me.luogon)
        Me.groupPatente.Controls.Add(Me.Label71)
        Me.groupPatente.Controls.Add(Me.Label72)
        Me.groupPatente.Controls.Add(Me.Label73)
        Me.groupPatente.Controls.Add(Me.Label74)
        Me.groupPatente.Controls.Add(Me.npatpossn)
        Me.groupPatente.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupPatente.ForeColor = System.Drawing.Color.Yellow
        Me.groupPatente.Location = New System.Drawing.Point(534, 484)
        Me.groupPatente.Name = "groupPatente"
        Me.groupPatente.Size = New System.Drawing.Size(510, 149)
        Me.groupPatente.TabIndex = 4
        Me.groupPatente.TabStop = False
        Me.groupPatente.Text = " Patente Nautica Posseduta "
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(385, 35)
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
        Me.Label72.Location = New System.Drawing.Point(11, 90)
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
        Me.Label73.Location = New System.Drawing.Point(231, 35)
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
        'Groupdocum
        '
        Me.Groupdocum.BackColor = System.Drawing.Color.Navy
        Me.Groupdocum.Controls.Add(Me.Label37)
        Me.Groupdocum.Controls.Add(Me.Label2)
        Me.Groupdocum.Controls.Add(Me.scaddoc)
        Me.Groupdocum.Controls.Add(Me.rildoc)
        Me.Groupdocum.Controls.Add(Me.luogodoc)
        Me.Groupdocum.Controls.Add(Me.Ndoc)
        Me.Groupdocum.Controls.Add(Me.Label21)
        Me.Groupdocum.Controls.Add(Me.Label22)
        Me.Groupdocum.Controls.Add(Me.Label26)
        Me.Groupdocum.Controls.Add(Me.tipdoc)
        Me.Groupdocum.Controls.Add(Me.Label27)
        Me.Groupdocum.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupdocum.ForeColor = System.Drawing.Color.Yellow
        Me.Groupdocum.Location = New System.Drawing.Point(6, 484)
        Me.Groupdocum.Name = "Groupdocum"
        Me.Groupdocum.Size = New System.Drawing.Size(510, 149)
        Me.Groupdocum.TabIndex = 3
        Me.Groupdocum.TabStop = False
        Me.Groupdocum.Text = " Documento Riconoscimento "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(384, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 17)
        Me.Label37.TabIndex = 47
        Me.Label37.Text = "EMESSO IL"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 24)
        Me.Label2.TabIndex = 46
        Me.Label2.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(382, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 17)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "SCADE IL"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(11, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(139, 17)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "ENTE DI RILASCIO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(188, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(173, 17)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "NUMERO DOCUMENTO"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipdoc
        '
        Me.tipdoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipdoc.DropDownWidth = 180
        Me.tipdoc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipdoc.FormattingEnabled = True
        Me.tipdoc.ItemHeight = 17
        Me.tipdoc.Items.AddRange(New Object() {"* SELEZIONARE *", "CARTA DI IDENTITA'", "PASSAPORTO", "PATENTE DI GUIDA", "MODELLI AT/BT"})
        Me.tipdoc.Location = New System.Drawing.Point(14, 52)
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.Size = New System.Drawing.Size(154, 25)
        Me.tipdoc.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(11, 35)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 17)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "TIPO DOCUMENTO"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'autoscuola
        '
        Me.autoscuola.BackColor = System.Drawing.Color.Transparent
        Me.autoscuola.Controls.Add(Me.TIPOISCRSIGLE)
        Me.autoscuola.Controls.Add(Me.codicecandidato)
        Me.autoscuola.Controls.Add(Me.TIPOISCR)
        Me.autoscuola.Controls.Add(Me.codautos)
        Me.autoscuola.Controls.Add(Me.Label51)
        Me.autoscuola.Controls.Add(Me.Label3)
        Me.autoscuola.Controls.Add(Me.Label1)
        Me.autoscuola.Controls.Add(Me.datiscr)
        Me.autoscuola.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoscuola.ForeColor = System.Drawing.Color.Yellow
        Me.autoscuola.Location = New System.Drawing.Point(6, 6)
        Me.autoscuola.Name = "autoscuola"
        Me.autoscuola.Size = New System.Drawing.Size(266, 149)
        Me.autoscuola.TabIndex = 0
        Me.autoscuola.TabStop = False
        Me.autoscuola.Text = " Autoscuola e Iscrizione"
        '
        'TIPOISCRSIGLE
        '
        Me.TIPOISCRSIGLE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCRSIGLE.DropDownWidth = 240
        Me.TIPOISCRSIGLE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCRSIGLE.FormattingEnabled = True
        Me.TIPOISCRSIGLE.ItemHeight = 17
        Me.TIPOISCRSIGLE.Items.AddRange(New Object() {"PN"})
        Me.TIPOISCRSIGLE.Location = New System.Drawing.Point(14, 84)
        Me.TIPOISCRSIGLE.Name = "TIPOISCRSIGLE"
        Me.TIPOISCRSIGLE.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCRSIGLE.TabIndex = 43
        Me.TIPOISCRSIGLE.Visible = False
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(123, 62)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 42
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'TIPOISCR
        '
        Me.TIPOISCR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCR.DropDownWidth = 240
        Me.TIPOISCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCR.FormattingEnabled = True
        Me.TIPOISCR.ItemHeight = 17
        Me.TIPOISCR.Items.AddRange(New Object() {"PATENTI NAUTICHE"})
        Me.TIPOISCR.Location = New System.Drawing.Point(14, 115)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCR.TabIndex = 2
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.ItemHeight = 17
        Me.codautos.Location = New System.Drawing.Point(183, 55)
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
        Me.Label3.Location = New System.Drawing.Point(11, 95)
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
        Me.Label1.Location = New System.Drawing.Point(181, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "AUTOSC."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.Label50)
        Me.AnaRes.Controls.Add(Me.patApp)
        Me.AnaRes.Controls.Add(Me.Label49)
        Me.AnaRes.Controls.Add(Me.delfirma)
        Me.AnaRes.Controls.Add(Me.nDia)
        Me.AnaRes.Controls.Add(Me.delfoto)
        Me.AnaRes.Controls.Add(Me.cDia)
        Me.AnaRes.Controls.Add(Me.firma)
        Me.AnaRes.Controls.Add(Me.btnApp)
        Me.AnaRes.Controls.Add(Me.foto)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.Label25)
        Me.AnaRes.Controls.Add(Me.INDIEMAIL)
        Me.AnaRes.Controls.Add(Me.filefoto)
        Me.AnaRes.Controls.Add(Me.filefirma)
        Me.AnaRes.Controls.Add(Me.btnCF)
        Me.AnaRes.Controls.Add(Me.azione)
        Me.AnaRes.Controls.Add(Me.CODCODF)
        Me.AnaRes.Controls.Add(Me.SESSO)
        Me.AnaRes.Controls.Add(Me.datn)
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
        Me.AnaRes.Controls.Add(Me.Loce)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Cittadi)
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
        Me.AnaRes.Controls.Add(Me.Label9)
        Me.AnaRes.Controls.Add(Me.Label8)
        Me.AnaRes.Controls.Add(Me.Label7)
        Me.AnaRes.Controls.Add(Me.Label6)
        Me.AnaRes.Controls.Add(Me.Label5)
        Me.AnaRes.Controls.Add(Me.Label4)
        Me.AnaRes.Controls.Add(Me.Label81)
        Me.AnaRes.Controls.Add(Me.picDiacri)
        Me.AnaRes.Controls.Add(Me.diacritico)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(6, 158)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1041, 320)
        Me.AnaRes.TabIndex = 2
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(841, 235)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 17)
        Me.Label50.TabIndex = 30
        Me.Label50.Text = "Doppio Click Acquisizione"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(849, 89)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(145, 56)
        Me.Label49.TabIndex = 28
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
        Me.delfirma.Location = New System.Drawing.Point(1008, 233)
        Me.delfirma.Name = "delfirma"
        Me.delfirma.Size = New System.Drawing.Size(23, 25)
        Me.delfirma.TabIndex = 31
        Me.delfirma.UseVisualStyleBackColor = False
        '
        'nDia
        '
        Me.nDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.nDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.nDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nDia.FlatAppearance.BorderSize = 3
        Me.nDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nDia.ForeColor = System.Drawing.Color.Black
        Me.nDia.Location = New System.Drawing.Point(462, 55)
        Me.nDia.Name = "nDia"
        Me.nDia.Size = New System.Drawing.Size(24, 24)
        Me.nDia.TabIndex = 3
        Me.nDia.TabStop = False
        Me.ToolTip1.SetToolTip(Me.nDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.nDia.UseVisualStyleBackColor = False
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
        Me.delfoto.Location = New System.Drawing.Point(1008, 191)
        Me.delfoto.Name = "delfoto"
        Me.delfoto.Size = New System.Drawing.Size(23, 25)
        Me.delfoto.TabIndex = 29
        Me.delfoto.UseVisualStyleBackColor = False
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
        Me.cDia.Location = New System.Drawing.Point(220, 55)
        Me.cDia.Name = "cDia"
        Me.cDia.Size = New System.Drawing.Size(24, 24)
        Me.cDia.TabIndex = 1
        Me.cDia.TabStop = False
        Me.ToolTip1.SetToolTip(Me.cDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.cDia.UseVisualStyleBackColor = False
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(838, 226)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 17
        Me.firma.TabStop = False
        '
        'btnApp
        '
        Me.btnApp.AutoSize = True
        Me.btnApp.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnApp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnApp.FlatAppearance.BorderSize = 3
        Me.btnApp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnApp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApp.Image = CType(resources.GetObject("btnApp.Image"), System.Drawing.Image)
        Me.btnApp.Location = New System.Drawing.Point(580, 267)
        Me.btnApp.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnApp.Name = "btnApp"
        Me.btnApp.Size = New System.Drawing.Size(42, 48)
        Me.btnApp.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btnApp, "Gestisci utenza App Mobile")
        Me.btnApp.UseVisualStyleBackColor = False
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(841, 24)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 16
        Me.foto.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 268)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 17)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "RECAPITI TELEFONICI"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(626, 268)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(135, 17)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "INDIRIZZO EMAIL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(528, 164)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 49
        Me.filefoto.Visible = False
        '
        'filefirma
        '
        Me.filefirma.AutoSize = True
        Me.filefirma.Location = New System.Drawing.Point(520, 156)
        Me.filefirma.Name = "filefirma"
        Me.filefirma.Size = New System.Drawing.Size(0, 24)
        Me.filefirma.TabIndex = 48
        Me.filefirma.Visible = False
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
        Me.btnCF.Location = New System.Drawing.Point(213, 172)
        Me.btnCF.Name = "btnCF"
        Me.btnCF.Size = New System.Drawing.Size(33, 26)
        Me.btnCF.TabIndex = 14
        Me.btnCF.UseVisualStyleBackColor = False
        '
        'azione
        '
        Me.azione.AutoSize = True
        Me.azione.Location = New System.Drawing.Point(707, 229)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(103, 24)
        Me.azione.TabIndex = 41
        Me.azione.Text = "NAUTICA"
        Me.azione.Visible = False
        '
        'CODCODF
        '
        Me.CODCODF.AutoSize = True
        Me.CODCODF.Location = New System.Drawing.Point(269, 22)
        Me.CODCODF.Name = "CODCODF"
        Me.CODCODF.Size = New System.Drawing.Size(0, 24)
        Me.CODCODF.TabIndex = 46
        Me.CODCODF.Visible = False
        '
        'SESSO
        '
        Me.SESSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SESSO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SESSO.FormattingEnabled = True
        Me.SESSO.Items.AddRange(New Object() {"******", "UOMO", "DONNA"})
        Me.SESSO.Location = New System.Drawing.Point(618, 55)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(85, 25)
        Me.SESSO.TabIndex = 6
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(738, 93)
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
        Me.BTMRECU.Location = New System.Drawing.Point(550, 52)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(55, 28)
        Me.BTMRECU.TabIndex = 5
        Me.BTMRECU.UseVisualStyleBackColor = False
        Me.BTMRECU.Visible = False
        '
        'PROVR
        '
        Me.PROVR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PROVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROVR.FormattingEnabled = True
        Me.PROVR.IntegralHeight = False
        Me.PROVR.ItemHeight = 17
        Me.PROVR.Location = New System.Drawing.Point(666, 174)
        Me.PROVR.Name = "PROVR"
        Me.PROVR.Size = New System.Drawing.Size(56, 25)
        Me.PROVR.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(666, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 17)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "PROV."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'STAEST
        '
        Me.STAEST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.STAEST.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAEST.FormattingEnabled = True
        Me.STAEST.IntegralHeight = False
        Me.STAEST.ItemHeight = 17
        Me.STAEST.Location = New System.Drawing.Point(266, 113)
        Me.STAEST.Name = "STAEST"
        Me.STAEST.Size = New System.Drawing.Size(286, 25)
        Me.STAEST.TabIndex = 10
        '
        'PROVN
        '
        Me.PROVN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PROVN.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROVN.FormattingEnabled = True
        Me.PROVN.IntegralHeight = False
        Me.PROVN.ItemHeight = 17
        Me.PROVN.Items.AddRange(New Object() {"***"})
        Me.PROVN.Location = New System.Drawing.Point(197, 113)
        Me.PROVN.Name = "PROVN"
        Me.PROVN.Size = New System.Drawing.Size(56, 25)
        Me.PROVN.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(738, 154)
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
        Me.Label18.Location = New System.Drawing.Point(611, 211)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "N°  CIVICO"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(123, 211)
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
        Me.Label16.Location = New System.Drawing.Point(11, 211)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 17)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "TOPONIMO"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(562, 93)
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
        Me.Label14.Location = New System.Drawing.Point(263, 93)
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
        Me.Label13.Location = New System.Drawing.Point(432, 154)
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
        Me.Label11.Location = New System.Drawing.Point(11, 93)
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
        Me.Label10.Location = New System.Drawing.Point(198, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 17)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "PROV."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(263, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "CITTADINANZA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(11, 154)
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
        Me.Label7.Location = New System.Drawing.Point(616, 35)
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
        Me.Label6.Location = New System.Drawing.Point(715, 35)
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
        Me.Label5.Location = New System.Drawing.Point(258, 35)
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
        Me.Label4.Location = New System.Drawing.Point(11, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "COGNOME"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(476, 35)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 17)
        Me.Label81.TabIndex = 74
        Me.Label81.Text = "DIACRITICI"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picDiacri
        '
        Me.picDiacri.BackgroundImage = My.Resources.Resources.checked
        Me.picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDiacri.Location = New System.Drawing.Point(505, 53)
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
        Me.diacritico.Location = New System.Drawing.Point(511, 65)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 4
        Me.diacritico.TabStop = False
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" & _
                "critici")
        Me.diacritico.UseVisualStyleBackColor = True
        '
        'GroupProint
        '
        Me.GroupProint.Controls.Add(Me.PanRecupero)
        Me.GroupProint.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupProint.ForeColor = System.Drawing.Color.Yellow
        Me.GroupProint.Location = New System.Drawing.Point(280, 6)
        Me.GroupProint.Name = "GroupProint"
        Me.GroupProint.Size = New System.Drawing.Size(767, 149)
        Me.GroupProint.TabIndex = 1
        Me.GroupProint.TabStop = False
        Me.GroupProint.Text = "Tipo e Dati Corso "
        '
        'PanRecupero
        '
        Me.PanRecupero.Controls.Add(Me.btnGenIUV)
        Me.PanRecupero.Controls.Add(Me.Label32)
        Me.PanRecupero.Controls.Add(Me.tipUR)
        Me.PanRecupero.Controls.Add(Me.Label34)
        Me.PanRecupero.Controls.Add(Me.tipR)
        Me.PanRecupero.Controls.Add(Me.Label31)
        Me.PanRecupero.Controls.Add(Me.tipUP)
        Me.PanRecupero.Controls.Add(Me.Label30)
        Me.PanRecupero.Controls.Add(Me.tipP)
        Me.PanRecupero.Controls.Add(Me.motRich)
        Me.PanRecupero.Controls.Add(Me.Label29)
        Me.PanRecupero.Controls.Add(Me.catp)
        Me.PanRecupero.Controls.Add(Me.Label28)
        Me.PanRecupero.Controls.Add(Me.catr)
        Me.PanRecupero.Controls.Add(Me.Label36)
        Me.PanRecupero.Location = New System.Drawing.Point(7, 23)
        Me.PanRecupero.Name = "PanRecupero"
        Me.PanRecupero.Size = New System.Drawing.Size(753, 116)
        Me.PanRecupero.TabIndex = 58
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
        Me.btnGenIUV.Image = My.Resources.Resources.pagopapiccolo
        Me.btnGenIUV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGenIUV.Location = New System.Drawing.Point(569, 71)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(176, 46)
        Me.btnGenIUV.TabIndex = 93
        Me.btnGenIUV.Text = "GESTIONE PAGAMENTI"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Avvia l'interfaccia di generazione e pagamento IUV")
        Me.btnGenIUV.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(370, 71)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(95, 17)
        Me.Label32.TabIndex = 92
        Me.Label32.Text = "TIPO UNITA'"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipUR
        '
        Me.tipUR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipUR.DropDownWidth = 176
        Me.tipUR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipUR.FormattingEnabled = True
        Me.tipUR.ItemHeight = 17
        Me.tipUR.Items.AddRange(New Object() {"****", "SOLO MOTORE", "MOTORE E VELA"})
        Me.tipUR.Location = New System.Drawing.Point(371, 91)
        Me.tipUR.Name = "tipUR"
        Me.tipUR.Size = New System.Drawing.Size(176, 25)
        Me.tipUR.TabIndex = 6
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(179, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(168, 17)
        Me.Label34.TabIndex = 90
        Me.Label34.Text = "TIPOLOGIA RICHIESTA"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipR
        '
        Me.tipR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipR.DropDownWidth = 176
        Me.tipR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipR.FormattingEnabled = True
        Me.tipR.ItemHeight = 17
        Me.tipR.Items.AddRange(New Object() {"****", "ENTRO 12 MIGLIA", "SENZA LIMITI"})
        Me.tipR.Location = New System.Drawing.Point(181, 92)
        Me.tipR.Name = "tipR"
        Me.tipR.Size = New System.Drawing.Size(176, 25)
        Me.tipR.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(571, 15)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(95, 17)
        Me.Label31.TabIndex = 88
        Me.Label31.Text = "TIPO UNITA'"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipUP
        '
        Me.tipUP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipUP.DropDownWidth = 176
        Me.tipUP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipUP.FormattingEnabled = True
        Me.tipUP.ItemHeight = 17
        Me.tipUP.Items.AddRange(New Object() {"****", "SOLO MOTORE", "MOTORE E VELA"})
        Me.tipUP.Location = New System.Drawing.Point(569, 35)
        Me.tipUP.Name = "tipUP"
        Me.tipUP.Size = New System.Drawing.Size(176, 25)
        Me.tipUP.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(368, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(177, 17)
        Me.Label30.TabIndex = 86
        Me.Label30.Text = "TIPOLOGIA POSSEDUTA"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipP
        '
        Me.tipP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipP.DropDownWidth = 176
        Me.tipP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipP.FormattingEnabled = True
        Me.tipP.ItemHeight = 17
        Me.tipP.Items.AddRange(New Object() {"****", "ENTRO 12 MIGLIA", "SENZA LIMITI"})
        Me.tipP.Location = New System.Drawing.Point(370, 35)
        Me.tipP.Name = "tipP"
        Me.tipP.Size = New System.Drawing.Size(176, 25)
        Me.tipP.TabIndex = 2
        '
        'motRich
        '
        Me.motRich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motRich.DropDownWidth = 173
        Me.motRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motRich.FormattingEnabled = True
        Me.motRich.ItemHeight = 17
        Me.motRich.Items.AddRange(New Object() {"* SELEZIONARE *", "CONSEGUIMENTO", "RINNOVO", "DUPLICATO"})
        Me.motRich.Location = New System.Drawing.Point(3, 35)
        Me.motRich.Name = "motRich"
        Me.motRich.Size = New System.Drawing.Size(173, 25)
        Me.motRich.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(3, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(149, 17)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "MOTIVO RICHIESTA"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'catp
        '
        Me.catp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.catp.DropDownWidth = 146
        Me.catp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catp.FormattingEnabled = True
        Me.catp.ItemHeight = 17
        Me.catp.Items.AddRange(New Object() {"****", "CATEGORIA A", "CATEGORIA B", "CATEGORIA C", "CATEGORIA D"})
        Me.catp.Location = New System.Drawing.Point(197, 35)
        Me.catp.Name = "catp"
        Me.catp.Size = New System.Drawing.Size(146, 25)
        Me.catp.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(3, 72)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(140, 17)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "CATEG. RICHIESTA"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'catr
        '
        Me.catr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.catr.DropDownWidth = 160
        Me.catr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catr.FormattingEnabled = True
        Me.catr.ItemHeight = 17
        Me.catr.Items.AddRange(New Object() {"****", "CATEGORIA A", "CATEGORIA B", "CATEGORIA C", "CATEGORIA D"})
        Me.catr.Location = New System.Drawing.Point(3, 92)
        Me.catr.Name = "catr"
        Me.catr.Size = New System.Drawing.Size(160, 25)
        Me.catr.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(196, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(149, 17)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "CATEG. POSSEDUTA"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Navy
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "   Scheda Contabile   "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnImpPrezzi)
        Me.GroupBox1.Controls.Add(Me.txtidvariaz)
        Me.GroupBox1.Controls.Add(Me.btnAddPr)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btnModPr)
        Me.GroupBox1.Controls.Add(Me.btnDelPr)
        Me.GroupBox1.Controls.Add(Me.cmbCausaliCod)
        Me.GroupBox1.Controls.Add(Me.impoold)
        Me.GroupBox1.Controls.Add(Me.txtCausale)
        Me.GroupBox1.Controls.Add(Me.Label190)
        Me.GroupBox1.Controls.Add(Me.dataaccold)
        Me.GroupBox1.Controls.Add(Me.moti11)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.Label189)
        Me.GroupBox1.Controls.Add(Me.cost11)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1041, 620)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Impostazione Prezzi "
        '
        'btnImpPrezzi
        '
        Me.btnImpPrezzi.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnImpPrezzi.BackgroundImage = My.Resources.Resources.impprezzi
        Me.btnImpPrezzi.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnImpPrezzi.FlatAppearance.BorderSize = 3
        Me.btnImpPrezzi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImpPrezzi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnImpPrezzi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpPrezzi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpPrezzi.ForeColor = System.Drawing.Color.Black
        Me.btnImpPrezzi.Location = New System.Drawing.Point(937, 533)
        Me.btnImpPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnImpPrezzi.Name = "btnImpPrezzi"
        Me.btnImpPrezzi.Size = New System.Drawing.Size(93, 81)
        Me.btnImpPrezzi.TabIndex = 6
        Me.btnImpPrezzi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnImpPrezzi.UseVisualStyleBackColor = False
        Me.btnImpPrezzi.Visible = False
        '
        'txtidvariaz
        '
        Me.txtidvariaz.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidvariaz.Location = New System.Drawing.Point(131, 468)
        Me.txtidvariaz.MaxLength = 10
        Me.txtidvariaz.Name = "txtidvariaz"
        Me.txtidvariaz.Size = New System.Drawing.Size(94, 26)
        Me.txtidvariaz.TabIndex = 310
        Me.txtidvariaz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtidvariaz.Visible = False
        '
        'btnAddPr
        '
        Me.btnAddPr.AutoSize = True
        Me.btnAddPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddPr.BackgroundImage = My.Resources.Resources.add
        Me.btnAddPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAddPr.FlatAppearance.BorderSize = 3
        Me.btnAddPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPr.Location = New System.Drawing.Point(733, 378)
        Me.btnAddPr.Name = "btnAddPr"
        Me.btnAddPr.Size = New System.Drawing.Size(81, 81)
        Me.btnAddPr.TabIndex = 1
        Me.btnAddPr.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.cmbcostrem)
        Me.Panel2.Controls.Add(Me.labTitolo)
        Me.Panel2.Controls.Add(Me.dgPrezzi)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(10, 59)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1020, 313)
        Me.Panel2.TabIndex = 0
        '
        'cmbcostrem
        '
        Me.cmbcostrem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcostrem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcostrem.FormattingEnabled = True
        Me.cmbcostrem.Location = New System.Drawing.Point(26, 201)
        Me.cmbcostrem.Name = "cmbcostrem"
        Me.cmbcostrem.Size = New System.Drawing.Size(145, 27)
        Me.cmbcostrem.TabIndex = 305
        Me.cmbcostrem.Visible = False
        '
        'labTitolo
        '
        Me.labTitolo.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.Color.White
        Me.labTitolo.Location = New System.Drawing.Point(9, 28)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.Size = New System.Drawing.Size(1008, 22)
        Me.labTitolo.TabIndex = 80
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgPrezzi
        '
        Me.dgPrezzi.AllowUserToAddRows = False
        Me.dgPrezzi.AllowUserToDeleteRows = False
        Me.dgPrezzi.AllowUserToResizeColumns = False
        Me.dgPrezzi.AllowUserToResizeRows = False
        Me.dgPrezzi.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgPrezzi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgPrezzi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPrezzi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPrezzi.ColumnHeadersHeight = 35
        Me.dgPrezzi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgPrezzi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgDescr, Me.dgModi, Me.dgImp, Me.dgMulti, Me.dgCompr, Me.dgIdDett})
        Me.dgPrezzi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgPrezzi.EnableHeadersVisualStyles = False
        Me.dgPrezzi.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgPrezzi.Location = New System.Drawing.Point(10, 69)
        Me.dgPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgPrezzi.MultiSelect = False
        Me.dgPrezzi.Name = "dgPrezzi"
        Me.dgPrezzi.ReadOnly = True
        Me.dgPrezzi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgPrezzi.RowHeadersVisible = False
        Me.dgPrezzi.RowTemplate.Height = 20
        Me.dgPrezzi.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPrezzi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPrezzi.ShowCellErrors = False
        Me.dgPrezzi.Size = New System.Drawing.Size(1000, 239)
        Me.dgPrezzi.StandardTab = True
        Me.dgPrezzi.TabIndex = 0
        '
        'btnModPr
        '
        Me.btnModPr.AutoSize = True
        Me.btnModPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnModPr.BackgroundImage = My.Resources.Resources.modifica
        Me.btnModPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnModPr.FlatAppearance.BorderSize = 3
        Me.btnModPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnModPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnModPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModPr.Location = New System.Drawing.Point(838, 378)
        Me.btnModPr.Name = "btnModPr"
        Me.btnModPr.Size = New System.Drawing.Size(81, 81)
        Me.btnModPr.TabIndex = 2
        Me.btnModPr.TabStop = False
        Me.btnModPr.Text = " "
        Me.btnModPr.UseVisualStyleBackColor = False
        '
        'btnDelPr
        '
        Me.btnDelPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnDelPr.BackgroundImage = My.Resources.Resources.divieto
        Me.btnDelPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDelPr.FlatAppearance.BorderSize = 3
        Me.btnDelPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelPr.Location = New System.Drawing.Point(943, 378)
        Me.btnDelPr.Name = "btnDelPr"
        Me.btnDelPr.Size = New System.Drawing.Size(81, 81)
        Me.btnDelPr.TabIndex = 3
        Me.btnDelPr.TabStop = False
        Me.btnDelPr.UseVisualStyleBackColor = False
        '
        'cmbCausaliCod
        '
        Me.cmbCausaliCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausaliCod.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCausaliCod.FormattingEnabled = True
        Me.cmbCausaliCod.Items.AddRange(New Object() {"", "AI", "AG", "CS", "AD", "AC", "AV", "AS"})
        Me.cmbCausaliCod.Location = New System.Drawing.Point(254, 555)
        Me.cmbCausaliCod.Name = "cmbCausaliCod"
        Me.cmbCausaliCod.Size = New System.Drawing.Size(395, 27)
        Me.cmbCausaliCod.TabIndex = 2
        Me.cmbCausaliCod.Visible = False
        '
        'impoold
        '
        Me.impoold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.impoold.Location = New System.Drawing.Point(790, 556)
        Me.impoold.MaxLength = 10
        Me.impoold.Name = "impoold"
        Me.impoold.Size = New System.Drawing.Size(94, 26)
        Me.impoold.TabIndex = 304
        Me.impoold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.impoold.Visible = False
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Yellow
        Me.Label190.Location = New System.Drawing.Point(42, 503)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(345, 26)
        Me.Label190.TabIndex = 21
        Me.Label190.Text = "EVENTUALI VARIAZIONI"
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(42, 550)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(116, 26)
        Me.Label188.TabIndex = 18
        Me.Label188.Text = "IMPORTO "
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(213, 549)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(624, 26)
        Me.Label189.TabIndex = 17
        Me.Label189.Text = "MOTIVO DELLA VARIAZIONE                                                                     "
        '
        'cost11
        '
        Me.cost11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cost11.Location = New System.Drawing.Point(45, 578)
        Me.cost11.MaxLength = 10
        Me.cost11.Name = "cost11"
        Me.cost11.Size = New System.Drawing.Size(103, 26)
        Me.cost11.TabIndex = 4
        Me.cost11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabPrivacy
        '
        Me.tabPrivacy.BackColor = System.Drawing.Color.Navy
        Me.tabPrivacy.Controls.Add(Me.GroupBox3)
        Me.tabPrivacy.Location = New System.Drawing.Point(4, 29)
        Me.tabPrivacy.Name = "tabPrivacy"
        Me.tabPrivacy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrivacy.Size = New System.Drawing.Size(1053, 639)
        Me.tabPrivacy.TabIndex = 8
        Me.tabPrivacy.Text = " Privacy "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnNotaInf)
        Me.GroupBox3.Controls.Add(Me.privCb2no)
        Me.GroupBox3.Controls.Add(Me.privCb2ok)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.privCb1no)
        Me.GroupBox3.Controls.Add(Me.privCb1ok)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1041, 539)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Gestione Privacy "
        '
        'BtnNotaInf
        '
        Me.BtnNotaInf.AutoSize = True
        Me.BtnNotaInf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnNotaInf.BackgroundImage = My.Resources.Resources.privacy
        Me.BtnNotaInf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNotaInf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnNotaInf.FlatAppearance.BorderSize = 3
        Me.BtnNotaInf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnNotaInf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNotaInf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaInf.Location = New System.Drawing.Point(463, 455)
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
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(42, 240)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(591, 57)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Acconsente all'utillizzo della propria immagine su foto o video da utilizzare su " & _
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
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(42, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(448, 26)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "CONSENSO AL TRATTAMENTO DEI DATI"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(42, 105)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(591, 56)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Acconsente di ricevere messaggi di cortesia (ad es. avviso scadenza patente, comu" & _
    "nicazioni riguardo servizi dell'autoscuola o la propria iscrizione)"
        '
        'request
        '
        Me.request.Location = New System.Drawing.Point(706, 30)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(447, 229)
        Me.request.TabIndex = 49
        Me.request.Text = ""
        Me.request.Visible = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.attesa.Controls.Add(Me.Label148)
        Me.attesa.Location = New System.Drawing.Point(355, 127)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(449, 90)
        Me.attesa.TabIndex = 47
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
        'response
        '
        Me.response.Location = New System.Drawing.Point(713, 335)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(447, 368)
        Me.response.TabIndex = 48
        Me.response.Text = ""
        Me.response.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = "DESCRIZIONE COSTO"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 310
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "modificata"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "IMPORTO"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "TIPO DI ADDEBITO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 310
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 260
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "iddett"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'txtNote
        '
        Me.txtNote.BackColor = System.Drawing.Color.White
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(1163, 266)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1016, 50)
        Me.txtNote.TabIndex = 45
        Me.txtNote.Visible = False
        '
        'emissn
        '
        Me.emissn.BackColor = System.Drawing.Color.Transparent
        Me.emissn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emissn.Location = New System.Drawing.Point(239, 52)
        Me.emissn.Margin = New System.Windows.Forms.Padding(4)
        Me.emissn.Name = "emissn"
        Me.emissn.Size = New System.Drawing.Size(105, 30)
        Me.emissn.TabIndex = 1
        '
        'scadn
        '
        Me.scadn.BackColor = System.Drawing.Color.Transparent
        Me.scadn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadn.Location = New System.Drawing.Point(385, 52)
        Me.scadn.Margin = New System.Windows.Forms.Padding(6)
        Me.scadn.Name = "scadn"
        Me.scadn.Size = New System.Drawing.Size(99, 30)
        Me.scadn.TabIndex = 2
        '
        'luogon
        '
        Me.luogon.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogon.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogon.Location = New System.Drawing.Point(14, 107)
        Me.luogon.LostFocusColor = System.Drawing.Color.White
        Me.luogon.MaxLength = 45
        Me.luogon.Name = "luogon"
        Me.luogon.Size = New System.Drawing.Size(461, 25)
        Me.luogon.TabIndex = 3
        '
        'npatpossn
        '
        Me.npatpossn.BackColor = System.Drawing.Color.White
        Me.npatpossn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatpossn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatpossn.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatpossn.Location = New System.Drawing.Point(14, 52)
        Me.npatpossn.LostFocusColor = System.Drawing.Color.White
        Me.npatpossn.MaxLength = 10
        Me.npatpossn.Name = "npatpossn"
        Me.npatpossn.Size = New System.Drawing.Size(170, 25)
        Me.npatpossn.TabIndex = 0
        '
        'scaddoc
        '
        Me.scaddoc.BackColor = System.Drawing.Color.Transparent
        Me.scaddoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scaddoc.Location = New System.Drawing.Point(385, 107)
        Me.scaddoc.Margin = New System.Windows.Forms.Padding(6)
        Me.scaddoc.Name = "scaddoc"
        Me.scaddoc.Size = New System.Drawing.Size(99, 30)
        Me.scaddoc.TabIndex = 4
        '
        'rildoc
        '
        Me.rildoc.BackColor = System.Drawing.Color.Transparent
        Me.rildoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rildoc.Location = New System.Drawing.Point(385, 52)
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
        Me.luogodoc.Location = New System.Drawing.Point(14, 107)
        Me.luogodoc.LostFocusColor = System.Drawing.Color.White
        Me.luogodoc.MaxLength = 45
        Me.luogodoc.Name = "luogodoc"
        Me.luogodoc.Size = New System.Drawing.Size(347, 25)
        Me.luogodoc.TabIndex = 3
        '
        'Ndoc
        '
        Me.Ndoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ndoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ndoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ndoc.Location = New System.Drawing.Point(191, 52)
        Me.Ndoc.LostFocusColor = System.Drawing.Color.White
        Me.Ndoc.MaxLength = 10
        Me.Ndoc.Name = "Ndoc"
        Me.Ndoc.Size = New System.Drawing.Size(169, 25)
        Me.Ndoc.TabIndex = 1
        '
        'datiscr
        '
        Me.datiscr.BackColor = System.Drawing.Color.Transparent
        Me.datiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datiscr.ForeColor = System.Drawing.Color.Black
        Me.datiscr.Location = New System.Drawing.Point(14, 55)
        Me.datiscr.Margin = New System.Windows.Forms.Padding(0)
        Me.datiscr.Name = "datiscr"
        Me.datiscr.Size = New System.Drawing.Size(110, 29)
        Me.datiscr.TabIndex = 0
        '
        'patApp
        '
        Me.patApp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patApp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patApp.GotFocusColor = System.Drawing.Color.Yellow
        Me.patApp.Location = New System.Drawing.Point(357, 20)
        Me.patApp.LostFocusColor = System.Drawing.Color.White
        Me.patApp.MaxLength = 10
        Me.patApp.Name = "patApp"
        Me.patApp.Size = New System.Drawing.Size(63, 25)
        Me.patApp.TabIndex = 83
        Me.patApp.Visible = False
        '
        'INDIEMAIL
        '
        Me.INDIEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.INDIEMAIL.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INDIEMAIL.GotFocusColor = System.Drawing.Color.Yellow
        Me.INDIEMAIL.Location = New System.Drawing.Point(627, 288)
        Me.INDIEMAIL.LostFocusColor = System.Drawing.Color.White
        Me.INDIEMAIL.MaxLength = 200
        Me.INDIEMAIL.Name = "INDIEMAIL"
        Me.INDIEMAIL.Size = New System.Drawing.Size(403, 25)
        Me.INDIEMAIL.TabIndex = 27
        '
        'datn
        '
        Me.datn.BackColor = System.Drawing.Color.Transparent
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.Location = New System.Drawing.Point(720, 55)
        Me.datn.Margin = New System.Windows.Forms.Padding(0)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(90, 27)
        Me.datn.TabIndex = 7
        '
        'Ntel2
        '
        Me.Ntel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel2.Location = New System.Drawing.Point(432, 288)
        Me.Ntel2.LostFocusColor = System.Drawing.Color.White
        Me.Ntel2.MaxLength = 15
        Me.Ntel2.Name = "Ntel2"
        Me.Ntel2.Size = New System.Drawing.Size(110, 25)
        Me.Ntel2.TabIndex = 25
        '
        'Ntel1
        '
        Me.Ntel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel1.Location = New System.Drawing.Point(153, 288)
        Me.Ntel1.LostFocusColor = System.Drawing.Color.White
        Me.Ntel1.MaxLength = 15
        Me.Ntel1.Name = "Ntel1"
        Me.Ntel1.Size = New System.Drawing.Size(110, 25)
        Me.Ntel1.TabIndex = 23
        '
        'Dtel2
        '
        Me.Dtel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Dtel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Dtel2.Location = New System.Drawing.Point(289, 288)
        Me.Dtel2.LostFocusColor = System.Drawing.Color.White
        Me.Dtel2.MaxLength = 20
        Me.Dtel2.Name = "Dtel2"
        Me.Dtel2.Size = New System.Drawing.Size(128, 25)
        Me.Dtel2.TabIndex = 24
        Me.Dtel2.Text = "RECAPITO DUE"
        '
        'Dtel1
        '
        Me.Dtel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Dtel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Dtel1.Location = New System.Drawing.Point(11, 288)
        Me.Dtel1.LostFocusColor = System.Drawing.Color.White
        Me.Dtel1.MaxLength = 20
        Me.Dtel1.Name = "Dtel1"
        Me.Dtel1.Size = New System.Drawing.Size(128, 25)
        Me.Dtel1.TabIndex = 22
        Me.Dtel1.Text = "RECAPITO UNO"
        '
        'NCIVR
        '
        Me.NCIVR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NCIVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCIVR.GotFocusColor = System.Drawing.Color.Yellow
        Me.NCIVR.Location = New System.Drawing.Point(614, 231)
        Me.NCIVR.LostFocusColor = System.Drawing.Color.White
        Me.NCIVR.MaxLength = 6
        Me.NCIVR.Name = "NCIVR"
        Me.NCIVR.Size = New System.Drawing.Size(76, 25)
        Me.NCIVR.TabIndex = 21
        '
        'Indr
        '
        Me.Indr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Indr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Indr.Location = New System.Drawing.Point(126, 231)
        Me.Indr.LostFocusColor = System.Drawing.Color.White
        Me.Indr.MaxLength = 34
        Me.Indr.Name = "Indr"
        Me.Indr.Size = New System.Drawing.Size(464, 25)
        Me.Indr.TabIndex = 20
        '
        'Topr
        '
        Me.Topr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Topr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Topr.Location = New System.Drawing.Point(14, 231)
        Me.Topr.LostFocusColor = System.Drawing.Color.White
        Me.Topr.MaxLength = 6
        Me.Topr.Name = "Topr"
        Me.Topr.Size = New System.Drawing.Size(85, 25)
        Me.Topr.TabIndex = 19
        '
        'Capr
        '
        Me.Capr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Capr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Capr.Location = New System.Drawing.Point(739, 174)
        Me.Capr.LostFocusColor = System.Drawing.Color.White
        Me.Capr.MaxLength = 5
        Me.Capr.Name = "Capr"
        Me.Capr.Size = New System.Drawing.Size(71, 25)
        Me.Capr.TabIndex = 18
        '
        'Locr
        '
        Me.Locr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locr.Location = New System.Drawing.Point(435, 174)
        Me.Locr.LostFocusColor = System.Drawing.Color.White
        Me.Locr.MaxLength = 35
        Me.Locr.Name = "Locr"
        Me.Locr.Size = New System.Drawing.Size(218, 25)
        Me.Locr.TabIndex = 16
        '
        'Codf
        '
        Me.Codf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Codf.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codf.GotFocusColor = System.Drawing.Color.Yellow
        Me.Codf.Location = New System.Drawing.Point(14, 174)
        Me.Codf.LostFocusColor = System.Drawing.Color.White
        Me.Codf.MaxLength = 16
        Me.Codf.Name = "Codf"
        Me.Codf.Size = New System.Drawing.Size(193, 25)
        Me.Codf.TabIndex = 13
        '
        'Loce
        '
        Me.Loce.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Loce.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loce.GotFocusColor = System.Drawing.Color.Yellow
        Me.Loce.Location = New System.Drawing.Point(565, 113)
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
        Me.SiglaEst.Location = New System.Drawing.Point(741, 113)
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
        Me.Locn.Location = New System.Drawing.Point(14, 113)
        Me.Locn.LostFocusColor = System.Drawing.Color.White
        Me.Locn.MaxLength = 35
        Me.Locn.Name = "Locn"
        Me.Locn.Size = New System.Drawing.Size(173, 25)
        Me.Locn.TabIndex = 8
        '
        'Cittadi
        '
        Me.Cittadi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cittadi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cittadi.GotFocusColor = System.Drawing.Color.Yellow
        Me.Cittadi.Location = New System.Drawing.Point(266, 174)
        Me.Cittadi.LostFocusColor = System.Drawing.Color.White
        Me.Cittadi.MaxLength = 20
        Me.Cittadi.Name = "Cittadi"
        Me.Cittadi.Size = New System.Drawing.Size(141, 25)
        Me.Cittadi.TabIndex = 15
        '
        'Nom
        '
        Me.Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom.GotFocusColor = System.Drawing.Color.Yellow
        Me.Nom.Location = New System.Drawing.Point(261, 55)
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
        Me.cog.Location = New System.Drawing.Point(14, 55)
        Me.cog.LostFocusColor = System.Drawing.Color.White
        Me.cog.MaxLength = 35
        Me.cog.Name = "cog"
        Me.cog.Size = New System.Drawing.Size(202, 25)
        Me.cog.TabIndex = 0
        '
        'dgDescr
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDescr.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgDescr.HeaderText = "DESCRIZIONE COSTO"
        Me.dgDescr.Name = "dgDescr"
        Me.dgDescr.ReadOnly = True
        Me.dgDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgDescr.Width = 310
        '
        'dgModi
        '
        Me.dgModi.HeaderText = "modificata"
        Me.dgModi.Name = "dgModi"
        Me.dgModi.ReadOnly = True
        Me.dgModi.Visible = False
        '
        'dgImp
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.dgImp.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgImp.HeaderText = "IMPORTO"
        Me.dgImp.Name = "dgImp"
        Me.dgImp.ReadOnly = True
        Me.dgImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgImp.Width = 110
        '
        'dgMulti
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMulti.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgMulti.HeaderText = "TIPO DI ADDEBITO"
        Me.dgMulti.Name = "dgMulti"
        Me.dgMulti.ReadOnly = True
        Me.dgMulti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgMulti.Width = 310
        '
        'dgCompr
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCompr.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgCompr.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.dgCompr.Name = "dgCompr"
        Me.dgCompr.ReadOnly = True
        Me.dgCompr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgCompr.Width = 260
        '
        'dgIdDett
        '
        Me.dgIdDett.HeaderText = "iddett"
        Me.dgIdDett.Name = "dgIdDett"
        Me.dgIdDett.ReadOnly = True
        Me.dgIdDett.Visible = False
        '
        'txtCausale
        '
        Me.txtCausale.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCausale.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausale.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCausale.Location = New System.Drawing.Point(348, 531)
        Me.txtCausale.LostFocusColor = System.Drawing.Color.White
        Me.txtCausale.MaxLength = 100
        Me.txtCausale.Multiline = True
        Me.txtCausale.Name = "txtCausale"
        Me.txtCausale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCausale.Size = New System.Drawing.Size(395, 83)
        Me.txtCausale.TabIndex = 3
        Me.txtCausale.Visible = False
        '
        'dataaccold
        '
        Me.dataaccold.BackColor = System.Drawing.Color.Transparent
        Me.dataaccold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataaccold.Location = New System.Drawing.Point(790, 514)
        Me.dataaccold.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dataaccold.Name = "dataaccold"
        Me.dataaccold.Size = New System.Drawing.Size(109, 33)
        Me.dataaccold.TabIndex = 62
        Me.dataaccold.Visible = False
        '
        'moti11
        '
        Me.moti11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.moti11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moti11.GotFocusColor = System.Drawing.Color.Yellow
        Me.moti11.Location = New System.Drawing.Point(217, 578)
        Me.moti11.LostFocusColor = System.Drawing.Color.White
        Me.moti11.MaxLength = 60
        Me.moti11.Name = "moti11"
        Me.moti11.Size = New System.Drawing.Size(620, 26)
        Me.moti11.TabIndex = 5
        '
        'iscrNaut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1158, 694)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.BASE)
        Me.Controls.Add(Me.response)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "iscrNaut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Patente Nautica"
        Me.BASE.ResumeLayout(False)
        Me.schede.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.groupPatente.ResumeLayout(False)
        Me.groupPatente.PerformLayout()
        Me.Groupdocum.ResumeLayout(False)
        Me.Groupdocum.PerformLayout()
        Me.autoscuola.ResumeLayout(False)
        Me.autoscuola.PerformLayout()
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupProint.ResumeLayout(False)
        Me.PanRecupero.ResumeLayout(False)
        Me.PanRecupero.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrivacy.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
