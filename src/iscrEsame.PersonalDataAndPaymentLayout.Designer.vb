Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata usando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrEsame))
        Me.Capr.Size = New System.Drawing.Size(71, 25)
        Me.Capr.TabIndex = 18
        '
        'Locr
        '
        Me.Locr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locr.Location = New System.Drawing.Point(435, 162)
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
        Me.Codf.Location = New System.Drawing.Point(14, 162)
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
        Me.Loce.Location = New System.Drawing.Point(571, 107)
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
        Me.SiglaEst.Location = New System.Drawing.Point(754, 107)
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
        Me.Locn.Location = New System.Drawing.Point(14, 107)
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
        Me.Cittadi.Location = New System.Drawing.Point(266, 162)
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
        Me.Nom.Location = New System.Drawing.Point(241, 52)
        Me.Nom.LostFocusColor = System.Drawing.Color.White
        Me.Nom.MaxLength = 35
        Me.Nom.Name = "Nom"
        Me.Nom.Size = New System.Drawing.Size(185, 25)
        Me.Nom.TabIndex = 2
        '
        'cog
        '
        Me.cog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cog.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cog.GotFocusColor = System.Drawing.Color.Yellow
        Me.cog.Location = New System.Drawing.Point(14, 52)
        Me.cog.LostFocusColor = System.Drawing.Color.White
        Me.cog.MaxLength = 35
        Me.cog.Name = "cog"
        Me.cog.Size = New System.Drawing.Size(185, 25)
        Me.cog.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(751, 90)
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
        Me.BTMRECU.Location = New System.Drawing.Point(519, 51)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(55, 28)
        Me.BTMRECU.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.BTMRECU, "Ricerca omonimi in archivio")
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
        Me.PROVR.Location = New System.Drawing.Point(666, 162)
        Me.PROVR.Name = "PROVR"
        Me.PROVR.Size = New System.Drawing.Size(56, 25)
        Me.PROVR.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(666, 145)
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
        Me.STAEST.Location = New System.Drawing.Point(266, 107)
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
        Me.PROVN.Location = New System.Drawing.Point(197, 107)
        Me.PROVN.Name = "PROVN"
        Me.PROVN.Size = New System.Drawing.Size(56, 25)
        Me.PROVN.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(747, 145)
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
        Me.Label18.Location = New System.Drawing.Point(685, 200)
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
        Me.Label17.Location = New System.Drawing.Point(123, 200)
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
        Me.Label16.Location = New System.Drawing.Point(11, 200)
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
        Me.Label15.Location = New System.Drawing.Point(568, 90)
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
        Me.Label14.Location = New System.Drawing.Point(263, 90)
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
        Me.Label13.Location = New System.Drawing.Point(432, 145)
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
        Me.Label11.Location = New System.Drawing.Point(11, 90)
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
        Me.Label10.Location = New System.Drawing.Point(198, 90)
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
        Me.Label9.Location = New System.Drawing.Point(263, 145)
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
        Me.Label8.Location = New System.Drawing.Point(11, 145)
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
        Me.Label7.Location = New System.Drawing.Point(587, 35)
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
        Me.Label6.Location = New System.Drawing.Point(688, 35)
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
        Me.Label5.Location = New System.Drawing.Point(238, 35)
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
        'tPatEli
        '
        Me.tPatEli.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatEli.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatEli.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatEli.Location = New System.Drawing.Point(677, 81)
        Me.tPatEli.LostFocusColor = System.Drawing.Color.White
        Me.tPatEli.MaxLength = 35
        Me.tPatEli.Multiline = True
        Me.tPatEli.Name = "tPatEli"
        Me.tPatEli.ReadOnly = True
        Me.tPatEli.Size = New System.Drawing.Size(220, 79)
        Me.tPatEli.TabIndex = 60
        Me.tPatEli.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Navy
        Me.TabPage4.Controls.Add(Me.GroupPag)
        Me.TabPage4.Controls.Add(Me.Abilitaz)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = " Dati Richiesta e Pagamento "
        '
        'GroupPag
        '
        Me.GroupPag.Controls.Add(Me.RitPag)
        Me.GroupPag.Controls.Add(Me.BtnRicCre)
        Me.GroupPag.Controls.Add(Me.filefirma)
        Me.GroupPag.Controls.Add(Me.BtnSalCred)
        Me.GroupPag.Controls.Add(Me.TIPPAG)
        Me.GroupPag.Controls.Add(Me.Label46)
        Me.GroupPag.Controls.Add(Me.idpagass)
        Me.GroupPag.Controls.Add(Me.Label43)
        Me.GroupPag.Controls.Add(Me.labpagpat)
        Me.GroupPag.Controls.Add(Me.panPagopa)
        Me.GroupPag.Controls.Add(Me.Pannopag)
        Me.GroupPag.Controls.Add(Me.Panrecucre)
        Me.GroupPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPag.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPag.Location = New System.Drawing.Point(6, 463)
        Me.GroupPag.Name = "GroupPag"
        Me.GroupPag.Size = New System.Drawing.Size(1041, 169)
        Me.GroupPag.TabIndex = 1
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
        Me.RitPag.Location = New System.Drawing.Point(598, 14)
        Me.RitPag.Name = "RitPag"
        Me.RitPag.Size = New System.Drawing.Size(162, 48)
        Me.RitPag.TabIndex = 1
        Me.RitPag.Text = "RITENTA PAGAMENTO"
        Me.RitPag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.RitPag, "Ritenta il pagamento per richieste in 'Pagamento da Ripetere'")
        Me.RitPag.UseVisualStyleBackColor = False
        '
        'BtnRicCre
        '
        Me.BtnRicCre.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnRicCre.BackgroundImage = My.Resources.Resources.riccre
        Me.BtnRicCre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRicCre.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnRicCre.FlatAppearance.BorderSize = 3
        Me.BtnRicCre.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnRicCre.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRicCre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRicCre.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRicCre.ForeColor = System.Drawing.Color.Black
        Me.BtnRicCre.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnRicCre.Location = New System.Drawing.Point(873, 102)
        Me.BtnRicCre.Name = "BtnRicCre"
        Me.BtnRicCre.Size = New System.Drawing.Size(78, 59)
        Me.BtnRicCre.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.BtnRicCre, "Ricerca eventuali pratiche cancellate da cui recuperare il credito")
        Me.BtnRicCre.UseVisualStyleBackColor = False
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
        Me.BtnSalCred.Location = New System.Drawing.Point(954, 102)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(78, 59)
        Me.BtnSalCred.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Visualizza i crediti residui per 'ESAME TEORIA CONSEGUIMENTO PATENTE'")
        Me.BtnSalCred.UseVisualStyleBackColor = False
        '
        'TIPPAG
        '
        Me.TIPPAG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPPAG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPPAG.FormattingEnabled = True
        Me.TIPPAG.ItemHeight = 17
        Me.TIPPAG.Items.AddRange(New Object() {"*** SELEZIONARE ***", "NESSUN PAGAMENTO", "PAGOPA", "RECUPERO CREDITO"})
        Me.TIPPAG.Location = New System.Drawing.Point(364, 19)
        Me.TIPPAG.Name = "TIPPAG"
        Me.TIPPAG.Size = New System.Drawing.Size(218, 25)
        Me.TIPPAG.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(171, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(187, 17)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "MODALITA' PAGAMENTO"
        '
        'idpagass
        '
        Me.idpagass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagass.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagass.Location = New System.Drawing.Point(873, 39)
        Me.idpagass.LostFocusColor = System.Drawing.Color.White
        Me.idpagass.MaxLength = 20
        Me.idpagass.Name = "idpagass"
        Me.idpagass.ReadOnly = True
        Me.idpagass.Size = New System.Drawing.Size(159, 25)
        Me.idpagass.TabIndex = 14
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(872, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 17)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "IDENT.  PAGAMENTO"
        '
        'labpagpat
        '
        Me.labpagpat.AutoSize = True
        Me.labpagpat.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labpagpat.ForeColor = System.Drawing.Color.Yellow
        Me.labpagpat.Location = New System.Drawing.Point(223, 75)
        Me.labpagpat.Name = "labpagpat"
        Me.labpagpat.Size = New System.Drawing.Size(550, 26)
        Me.labpagpat.TabIndex = 54
        Me.labpagpat.Text = "SELEZIONARE LA MODALITA DI PAGAMENTO"
        '
        'panPagopa
        '
        Me.panPagopa.Controls.Add(Me.Label56)
        Me.panPagopa.Controls.Add(Me.Label102)
        Me.panPagopa.Controls.Add(Me.pagopaes)
        Me.panPagopa.Controls.Add(Me.Label103)
        Me.panPagopa.Controls.Add(Me.Label101)
        Me.panPagopa.Controls.Add(Me.Button9)
        Me.panPagopa.Controls.Add(Me.IdRichpaes)
        Me.panPagopa.Controls.Add(Me.dettPAes)
        Me.panPagopa.Controls.Add(Me.Button11)
        Me.panPagopa.Controls.Add(Me.Label95)
        Me.panPagopa.Controls.Add(Me.Label96)
        Me.panPagopa.Controls.Add(Me.idRichPA)
        Me.panPagopa.Controls.Add(Me.dettPA)
        Me.panPagopa.Controls.Add(Me.btnGenIUV)
        Me.panPagopa.Controls.Add(Me.pagopa)
        Me.panPagopa.Location = New System.Drawing.Point(9, 64)
        Me.panPagopa.Name = "panPagopa"
        Me.panPagopa.Size = New System.Drawing.Size(855, 99)
        Me.panPagopa.TabIndex = 63
        Me.panPagopa.Visible = False
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(461, 27)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(137, 43)
        Me.Label56.TabIndex = 78
        Me.Label56.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(16, 27)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(137, 43)
        Me.Label102.TabIndex = 77
        Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pagopaes
        '
        Me.pagopaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopaes.Location = New System.Drawing.Point(688, 16)
        Me.pagopaes.LostFocusColor = System.Drawing.Color.White
        Me.pagopaes.MaxLength = 17
        Me.pagopaes.Name = "pagopaes"
        Me.pagopaes.Size = New System.Drawing.Size(156, 25)
        Me.pagopaes.TabIndex = 76
        Me.pagopaes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pagopaes.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Yellow
        Me.Label103.Location = New System.Drawing.Point(464, 1)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(130, 18)
        Me.Label103.TabIndex = 75
        Me.Label103.Text = "ESAME DI GUIDA"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Yellow
        Me.Label101.Location = New System.Drawing.Point(3, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(217, 18)
        Me.Label101.TabIndex = 74
        Me.Label101.Text = "CONSEGUIMENTO PATENTE"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button9.BackgroundImage = My.Resources.Resources.delfoto
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 3
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(636, 70)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 26)
        Me.Button9.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Button9, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'IdRichpaes
        '
        Me.IdRichpaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IdRichpaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdRichpaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.IdRichpaes.Location = New System.Drawing.Point(459, 71)
        Me.IdRichpaes.LostFocusColor = System.Drawing.Color.White
        Me.IdRichpaes.MaxLength = 15
        Me.IdRichpaes.Name = "IdRichpaes"
        Me.IdRichpaes.ReadOnly = True
        Me.IdRichpaes.Size = New System.Drawing.Size(139, 25)
        Me.IdRichpaes.TabIndex = 4
        Me.IdRichpaes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dettPAes
        '
        Me.dettPAes.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.dettPAes.BackgroundImage = My.Resources.Resources.bacchetta
        Me.dettPAes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.dettPAes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.dettPAes.FlatAppearance.BorderSize = 3
        Me.dettPAes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dettPAes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dettPAes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dettPAes.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dettPAes.ForeColor = System.Drawing.Color.Black
        Me.dettPAes.Location = New System.Drawing.Point(608, 70)
        Me.dettPAes.Name = "dettPAes"
        Me.dettPAes.Size = New System.Drawing.Size(22, 26)
        Me.dettPAes.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.dettPAes, "Visualizza i dati relativi della richiesta di pagamento")
        Me.dettPAes.UseVisualStyleBackColor = False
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
        Me.Button11.Location = New System.Drawing.Point(190, 70)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 26)
        Me.Button11.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button11, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(179, -7)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(0, 17)
        Me.Label95.TabIndex = 64
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(230, 30)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(174, 43)
        Me.Label96.TabIndex = 62
        Me.Label96.Text = "ESTR. DI PAGAMENTO O NUMERO IUV"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'idRichPA
        '
        Me.idRichPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichPA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichPA.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichPA.Location = New System.Drawing.Point(14, 71)
        Me.idRichPA.LostFocusColor = System.Drawing.Color.White
        Me.idRichPA.MaxLength = 15
        Me.idRichPA.Name = "idRichPA"
        Me.idRichPA.ReadOnly = True
        Me.idRichPA.Size = New System.Drawing.Size(139, 25)
        Me.idRichPA.TabIndex = 0
        Me.idRichPA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dettPA
        '
        Me.dettPA.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.dettPA.BackgroundImage = My.Resources.Resources.bacchetta
        Me.dettPA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.dettPA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.dettPA.FlatAppearance.BorderSize = 3
        Me.dettPA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dettPA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dettPA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dettPA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dettPA.ForeColor = System.Drawing.Color.Black
        Me.dettPA.Location = New System.Drawing.Point(162, 70)
        Me.dettPA.Name = "dettPA"
        Me.dettPA.Size = New System.Drawing.Size(22, 26)
        Me.dettPA.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.dettPA, "Visualizza i dati relativi della richiesta di pagamento")
        Me.dettPA.UseVisualStyleBackColor = False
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
        Me.btnGenIUV.Location = New System.Drawing.Point(665, 40)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(184, 59)
        Me.btnGenIUV.TabIndex = 7
        Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Avvia l'interfaccia di generazione e pagamento IUV")
        Me.btnGenIUV.UseVisualStyleBackColor = False
        '
        'pagopa
        '
        Me.pagopa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopa.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopa.Location = New System.Drawing.Point(237, 71)
        Me.pagopa.LostFocusColor = System.Drawing.Color.White
        Me.pagopa.MaxLength = 17
        Me.pagopa.Name = "pagopa"
        Me.pagopa.Size = New System.Drawing.Size(156, 25)
        Me.pagopa.TabIndex = 3
        Me.pagopa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pannopag
        '
        Me.Pannopag.Controls.Add(Me.Label156)
        Me.Pannopag.Location = New System.Drawing.Point(6, 65)
        Me.Pannopag.Name = "Pannopag"
        Me.Pannopag.Size = New System.Drawing.Size(861, 85)
        Me.Pannopag.TabIndex = 52
        Me.Pannopag.Visible = False
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Yellow
        Me.Label156.Location = New System.Drawing.Point(342, 25)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(306, 39)
        Me.Label156.TabIndex = 49
        Me.Label156.Text = "NESSUN PAGAMENTO"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panrecucre
        '
        Me.Panrecucre.Controls.Add(Me.Label44)
        Me.Panrecucre.Controls.Add(Me.Label147)
        Me.Panrecucre.Controls.Add(Me.Label45)
        Me.Panrecucre.Controls.Add(Me.protrecucre)
        Me.Panrecucre.Controls.Add(Me.idpagrecu)
        Me.Panrecucre.Location = New System.Drawing.Point(6, 50)
        Me.Panrecucre.Name = "Panrecucre"
        Me.Panrecucre.Size = New System.Drawing.Size(858, 108)
        Me.Panrecucre.TabIndex = 2
        Me.Panrecucre.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(431, 70)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(157, 17)
        Me.Label44.TabIndex = 52
        Me.Label44.Text = "IDENT.  PAGAMENTO"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Yellow
        Me.Label147.Location = New System.Drawing.Point(48, 30)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(766, 19)
        Me.Label147.TabIndex = 51
        Me.Label147.Text = "DIGITARE PROTOCOLLO ED ID. PAGAM. DELLA RICHIESTA DA CUI RECUPERARE IL CREDITO"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(123, 69)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(108, 17)
        Me.Label45.TabIndex = 29
        Me.Label45.Text = "PROTOCOLLO"
        '
        'protrecucre
        '
        Me.protrecucre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protrecucre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protrecucre.GotFocusColor = System.Drawing.Color.Yellow
        Me.protrecucre.Location = New System.Drawing.Point(242, 62)
        Me.protrecucre.LostFocusColor = System.Drawing.Color.White
        Me.protrecucre.MaxLength = 10
        Me.protrecucre.Name = "protrecucre"
        Me.protrecucre.Size = New System.Drawing.Size(113, 25)
        Me.protrecucre.TabIndex = 0
        '
        'idpagrecu
        '
        Me.idpagrecu.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagrecu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagrecu.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagrecu.Location = New System.Drawing.Point(589, 61)
        Me.idpagrecu.LostFocusColor = System.Drawing.Color.White
        Me.idpagrecu.MaxLength = 20
        Me.idpagrecu.Name = "idpagrecu"
        Me.idpagrecu.Size = New System.Drawing.Size(178, 25)
        Me.idpagrecu.TabIndex = 2
        '
        'Abilitaz
        '
        Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
        Me.Abilitaz.Controls.Add(Me.btnLezione)
        Me.Abilitaz.Controls.Add(Me.btnAggRich)
        Me.Abilitaz.Controls.Add(Me.Label85)
        Me.Abilitaz.Controls.Add(Me.dApproA)
        Me.Abilitaz.Controls.Add(Me.cbEsaA)
        Me.Abilitaz.Controls.Add(Me.Label82)
        Me.Abilitaz.Controls.Add(Me.Label26)
        Me.Abilitaz.Controls.Add(Me.Label88)
        Me.Abilitaz.Controls.Add(Me.AbiElim)
        Me.Abilitaz.Controls.Add(Me.siglaCia)
        Me.Abilitaz.Controls.Add(Me.Label53)
        Me.Abilitaz.Controls.Add(Me.Label52)
        Me.Abilitaz.Controls.Add(Me.Label107)
        Me.Abilitaz.Controls.Add(Me.AbiRich)
        Me.Abilitaz.Controls.Add(Me.Label77)
        Me.Abilitaz.Controls.Add(Me.abiPoss)
        Me.Abilitaz.Controls.Add(Me.provCia)
        Me.Abilitaz.Controls.Add(Me.Label76)
        Me.Abilitaz.Controls.Add(Me.PanAbilit)
        Me.Abilitaz.Controls.Add(Me.datcorcqc)
        Me.Abilitaz.Controls.Add(Me.ncqccard)
        Me.Abilitaz.Controls.Add(Me.Label33)
        Me.Abilitaz.Controls.Add(Me.Protprec)
        Me.Abilitaz.Controls.Add(Me.Label54)
        Me.Abilitaz.Controls.Add(Me.Label34)
        Me.Abilitaz.Controls.Add(Me.cambio)
        Me.Abilitaz.Controls.Add(Me.Label31)
        Me.Abilitaz.Controls.Add(Me.Label30)
        Me.Abilitaz.Controls.Add(Me.patrich)
        Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
        Me.Abilitaz.Location = New System.Drawing.Point(6, 11)
        Me.Abilitaz.Name = "Abilitaz"
        Me.Abilitaz.Size = New System.Drawing.Size(1041, 446)
        Me.Abilitaz.TabIndex = 0
        Me.Abilitaz.TabStop = False
        Me.Abilitaz.Text = "Dati Patente e Veicoli"
        '
        'btnLezione
        '
        Me.btnLezione.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnLezione.BackgroundImage = CType(resources.GetObject("btnLezione.BackgroundImage"), System.Drawing.Image)
        Me.btnLezione.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLezione.Enabled = False
        Me.btnLezione.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnLezione.FlatAppearance.BorderSize = 3
        Me.btnLezione.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLezione.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLezione.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLezione.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLezione.ForeColor = System.Drawing.Color.Black
        Me.btnLezione.Location = New System.Drawing.Point(249, 91)
        Me.btnLezione.Name = "btnLezione"
        Me.btnLezione.Size = New System.Drawing.Size(73, 45)
        Me.btnLezione.TabIndex = 80
        Me.btnLezione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLezione.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnLezione, "Avvia la gestione documentazione Patente A senza esami")
        Me.btnLezione.UseVisualStyleBackColor = False
        '
        'btnAggRich
        '
        Me.btnAggRich.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAggRich.BackgroundImage = My.Resources.Resources.aggiornastato
        Me.btnAggRich.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAggRich.Enabled = False
        Me.btnAggRich.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAggRich.FlatAppearance.BorderSize = 3
        Me.btnAggRich.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAggRich.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAggRich.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAggRich.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggRich.ForeColor = System.Drawing.Color.Black
        Me.btnAggRich.Location = New System.Drawing.Point(213, 109)
        Me.btnAggRich.Name = "btnAggRich"
        Me.btnAggRich.Size = New System.Drawing.Size(30, 26)
        Me.btnAggRich.TabIndex = 79
        Me.btnAggRich.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAggRich.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnAggRich, "Recupera la data di approvazione dei documenti")
        Me.btnAggRich.UseVisualStyleBackColor = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(120, 88)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(92, 17)
        Me.Label85.TabIndex = 78
        Me.Label85.Text = "DATA APPR."
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dApproA
        '
        Me.dApproA.BackColor = System.Drawing.Color.Transparent
        Me.dApproA.Enabled = False
        Me.dApproA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dApproA.Location = New System.Drawing.Point(122, 109)
        Me.dApproA.Margin = New System.Windows.Forms.Padding(6)
        Me.dApproA.Name = "dApproA"
        Me.dApproA.Size = New System.Drawing.Size(94, 31)
        Me.dApproA.TabIndex = 2
        Me.dApproA.TabStop = False
        '
        'cbEsaA
        '
        Me.cbEsaA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEsaA.Enabled = False
        Me.cbEsaA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEsaA.FormattingEnabled = True
        Me.cbEsaA.ItemHeight = 17
        Me.cbEsaA.Items.AddRange(New Object() {"*SELEZIONA*", "SI", "NO"})
        Me.cbEsaA.Location = New System.Drawing.Point(11, 109)
        Me.cbEsaA.Name = "cbEsaA"
        Me.cbEsaA.Size = New System.Drawing.Size(102, 25)
        Me.cbEsaA.TabIndex = 2
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(9, 88)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(110, 17)
        Me.Label82.TabIndex = 75
        Me.Label82.Text = "ESAME GUIDA"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(416, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(210, 17)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "ABILITAZIONI DA EIMINARE"
        Me.Label26.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Yellow
        Me.Label88.Location = New System.Drawing.Point(7, 368)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(333, 18)
        Me.Label88.TabIndex = 73
        Me.Label88.Text = "DATI CONFERIMENTO CENTRO ISTRUZIONE"
        '
        'AbiElim
        '
        Me.AbiElim.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiElim.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiElim.GotFocusColor = System.Drawing.Color.Yellow
        Me.AbiElim.Location = New System.Drawing.Point(632, -5)
        Me.AbiElim.LostFocusColor = System.Drawing.Color.White
        Me.AbiElim.MaxLength = 10
        Me.AbiElim.Name = "AbiElim"
        Me.AbiElim.ReadOnly = True
        Me.AbiElim.Size = New System.Drawing.Size(300, 25)
        Me.AbiElim.TabIndex = 4
        Me.AbiElim.Visible = False
        '
        'siglaCia
        '
        Me.siglaCia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.siglaCia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaCia.GotFocusColor = System.Drawing.Color.Yellow
        Me.siglaCia.Location = New System.Drawing.Point(229, 414)
        Me.siglaCia.LostFocusColor = System.Drawing.Color.White
        Me.siglaCia.MaxLength = 4
        Me.siglaCia.Name = "siglaCia"
        Me.siglaCia.Size = New System.Drawing.Size(81, 25)
        Me.siglaCia.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(11, 141)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(188, 17)
        Me.Label53.TabIndex = 57
        Me.Label53.Text = "ABILITAZIONI RICHIESTE"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(11, 193)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(197, 17)
        Me.Label52.TabIndex = 54
        Me.Label52.Text = "ABILITAZIONI POSSEDUTE"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(11, 252)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(118, 17)
        Me.Label107.TabIndex = 61
        Me.Label107.Text = "PROTOC. PREC."
        '
        'AbiRich
        '
        Me.AbiRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiRich.GotFocusColor = System.Drawing.Color.Yellow
        Me.AbiRich.Location = New System.Drawing.Point(11, 158)
        Me.AbiRich.LostFocusColor = System.Drawing.Color.White
        Me.AbiRich.MaxLength = 10
        Me.AbiRich.Name = "AbiRich"
        Me.AbiRich.ReadOnly = True
        Me.AbiRich.Size = New System.Drawing.Size(300, 25)
        Me.AbiRich.TabIndex = 2
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(226, 396)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(92, 17)
        Me.Label77.TabIndex = 69
        Me.Label77.Text = "SIGLA C.I.A."
        '
        'abiPoss
        '
        Me.abiPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiPoss.Location = New System.Drawing.Point(11, 210)
        Me.abiPoss.LostFocusColor = System.Drawing.Color.White
        Me.abiPoss.MaxLength = 10
        Me.abiPoss.Name = "abiPoss"
        Me.abiPoss.ReadOnly = True
        Me.abiPoss.Size = New System.Drawing.Size(301, 25)
        Me.abiPoss.TabIndex = 3
        '
        'provCia
        '
        Me.provCia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provCia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provCia.FormattingEnabled = True
        Me.provCia.IntegralHeight = False
        Me.provCia.ItemHeight = 17
        Me.provCia.Items.AddRange(New Object() {"***************"})
        Me.provCia.Location = New System.Drawing.Point(11, 414)
        Me.provCia.Name = "provCia"
        Me.provCia.Size = New System.Drawing.Size(204, 25)
        Me.provCia.TabIndex = 8
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(11, 396)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(207, 17)
        Me.Label76.TabIndex = 68
        Me.Label76.Text = "PROV. CENTRO ISTRUZIONE"
        '
        'PanAbilit
        '
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImage = My.Resources.Resources.abilitazioni
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanAbilit.Controls.Add(Me.CBeDE)
        Me.PanAbilit.Controls.Add(Me.CBeD1E)

    End Sub
End Class
