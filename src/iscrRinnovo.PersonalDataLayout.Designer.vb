Partial Class iscrRinnovo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(11, 90)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(129, 17)
        Label3.TabIndex = 4
        Label3.Text = "TIPO ISCRIZIONE"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(173, 35)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(72, 17)
        Label1.TabIndex = 1
        Label1.Text = "AUTOSC."
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datiscr
        '
        datiscr.BackColor = System.Drawing.Color.Transparent
        datiscr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datiscr.ForeColor = System.Drawing.Color.Black
        datiscr.Location = New System.Drawing.Point(14, 52)
        datiscr.Margin = New System.Windows.Forms.Padding(0)
        datiscr.Name = "datiscr"
        datiscr.Size = New System.Drawing.Size(110, 29)
        datiscr.TabIndex = 0
        '
        'AnaRes
        '
        AnaRes.BackColor = System.Drawing.Color.Transparent
        AnaRes.Controls.Add(txtEta)
        AnaRes.Controls.Add(Label55)
        AnaRes.Controls.Add(nDia)
        AnaRes.Controls.Add(cDia)
        AnaRes.Controls.Add(Label54)
        AnaRes.Controls.Add(Label50)
        AnaRes.Controls.Add(Label49)
        AnaRes.Controls.Add(delfirma)
        AnaRes.Controls.Add(Label12)
        AnaRes.Controls.Add(delfoto)
        AnaRes.Controls.Add(Label30)
        AnaRes.Controls.Add(firma)
        AnaRes.Controls.Add(INDIEMAIL)
        AnaRes.Controls.Add(foto)
        AnaRes.Controls.Add(btnCF)
        AnaRes.Controls.Add(azione)
        AnaRes.Controls.Add(CODCODF)
        AnaRes.Controls.Add(SESSO)
        AnaRes.Controls.Add(datn)
        AnaRes.Controls.Add(Ntel2)
        AnaRes.Controls.Add(Ntel1)
        AnaRes.Controls.Add(Dtel2)
        AnaRes.Controls.Add(Dtel1)
        AnaRes.Controls.Add(NCIVR)
        AnaRes.Controls.Add(Indr)
        AnaRes.Controls.Add(Topr)
        AnaRes.Controls.Add(Capr)
        AnaRes.Controls.Add(Locr)
        AnaRes.Controls.Add(Codf)
        AnaRes.Controls.Add(Loce)
        AnaRes.Controls.Add(SiglaEst)
        AnaRes.Controls.Add(Locn)
        AnaRes.Controls.Add(Cittadi)
        AnaRes.Controls.Add(Nom)
        AnaRes.Controls.Add(cog)
        AnaRes.Controls.Add(Label42)
        AnaRes.Controls.Add(BTMRECU)
        AnaRes.Controls.Add(PROVR)
        AnaRes.Controls.Add(Label20)
        AnaRes.Controls.Add(STAEST)
        AnaRes.Controls.Add(PROVN)
        AnaRes.Controls.Add(Label19)
        AnaRes.Controls.Add(Label18)
        AnaRes.Controls.Add(Label17)
        AnaRes.Controls.Add(Label16)
        AnaRes.Controls.Add(Label15)
        AnaRes.Controls.Add(Label14)
        AnaRes.Controls.Add(Label13)
        AnaRes.Controls.Add(Label11)
        AnaRes.Controls.Add(Label10)
        AnaRes.Controls.Add(Label9)
        AnaRes.Controls.Add(Label8)
        AnaRes.Controls.Add(Label7)
        AnaRes.Controls.Add(Label6)
        AnaRes.Controls.Add(Label5)
        AnaRes.Controls.Add(Label4)
        AnaRes.Controls.Add(picDiacri)
        AnaRes.Controls.Add(diacritico)
        AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnaRes.ForeColor = System.Drawing.Color.Yellow
        AnaRes.Location = New System.Drawing.Point(6, 165)
        AnaRes.Name = "AnaRes"
        AnaRes.Size = New System.Drawing.Size(1041, 303)
        AnaRes.TabIndex = 2
        AnaRes.TabStop = False
        AnaRes.Text = " Dati Anagrafici e Residenza "
        '
        'txtEta
        '
        txtEta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtEta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtEta.GotFocusColor = System.Drawing.Color.Yellow
        txtEta.Location = New System.Drawing.Point(796, 52)
        txtEta.LostFocusColor = System.Drawing.Color.White
        txtEta.MaxLength = 3
        txtEta.Name = "txtEta"
        txtEta.ReadOnly = True
        txtEta.Size = New System.Drawing.Size(37, 26)
        txtEta.TabIndex = 81
        txtEta.TabStop = False
        txtEta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.White
        Label55.Location = New System.Drawing.Point(796, 36)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(39, 17)
        Label55.TabIndex = 80
        Label55.Text = "ETA'"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nDia
        '
        nDia.BackColor = System.Drawing.SystemColors.ScrollBar
        nDia.BackgroundImage = My.Resources.Resources.diacritico
        nDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        nDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        nDia.FlatAppearance.BorderSize = 3
        nDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        nDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        nDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        nDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        nDia.ForeColor = System.Drawing.Color.Black
        nDia.Location = New System.Drawing.Point(428, 53)
        nDia.Name = "nDia"
        nDia.Size = New System.Drawing.Size(24, 24)
        nDia.TabIndex = 3
        ToolTip1.SetToolTip(nDia, "Mostra e consente la selezione dei caratteri diacritici")
        nDia.UseVisualStyleBackColor = False
        '
        'cDia
        '
        cDia.BackColor = System.Drawing.SystemColors.ScrollBar
        cDia.BackgroundImage = My.Resources.Resources.diacritico
        cDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        cDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        cDia.FlatAppearance.BorderSize = 3
        cDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        cDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cDia.ForeColor = System.Drawing.Color.Black
        cDia.Location = New System.Drawing.Point(202, 53)
        cDia.Name = "cDia"
        cDia.Size = New System.Drawing.Size(24, 24)
        cDia.TabIndex = 1
        ToolTip1.SetToolTip(cDia, "Mostra e consente la selezione dei caratteri diacritici")
        cDia.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.White
        Label54.Location = New System.Drawing.Point(439, 33)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(89, 17)
        Label54.TabIndex = 78
        Label54.Text = "DIACRITICI"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Label50.BackColor = System.Drawing.Color.White
        Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.Color.Navy
        Label50.Location = New System.Drawing.Point(845, 229)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(160, 17)
        Label50.TabIndex = 26
        Label50.Text = "Doppio Click Acquisizione"
        Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Label49.BackColor = System.Drawing.Color.White
        Label49.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.Color.Navy
        Label49.Location = New System.Drawing.Point(853, 83)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(145, 56)
        Label49.TabIndex = 24
        Label49.Text = "Doppio Click Acquisizione"
        Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'delfirma
        '
        delfirma.BackColor = System.Drawing.SystemColors.ScrollBar
        delfirma.BackgroundImage = My.Resources.Resources.delfoto
        delfirma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        delfirma.FlatAppearance.BorderColor = System.Drawing.Color.White
        delfirma.FlatAppearance.BorderSize = 3
        delfirma.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        delfirma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        delfirma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        delfirma.Location = New System.Drawing.Point(1012, 229)
        delfirma.Name = "delfirma"
        delfirma.Size = New System.Drawing.Size(23, 25)
        delfirma.TabIndex = 27
        delfirma.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.ForeColor = System.Drawing.Color.White
        Label12.Location = New System.Drawing.Point(11, 255)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(275, 17)
        Label12.TabIndex = 53
        Label12.Text = "UBICAZIONE E RECAPITI TELEFONICI"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'delfoto
        '
        delfoto.BackColor = System.Drawing.SystemColors.ScrollBar
        delfoto.BackgroundImage = My.Resources.Resources.delfoto
        delfoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        delfoto.FlatAppearance.BorderColor = System.Drawing.Color.White
        delfoto.FlatAppearance.BorderSize = 3
        delfoto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        delfoto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        delfoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        delfoto.Location = New System.Drawing.Point(1012, 187)
        delfoto.Name = "delfoto"
        delfoto.Size = New System.Drawing.Size(23, 25)
        delfoto.TabIndex = 25
        delfoto.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.White
        Label30.Location = New System.Drawing.Point(563, 255)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(135, 17)
        Label30.TabIndex = 52
        Label30.Text = "INDIRIZZO EMAIL"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'firma
        '
        firma.BackColor = System.Drawing.Color.White
        firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        firma.Location = New System.Drawing.Point(842, 220)
        firma.Name = "firma"
        firma.Size = New System.Drawing.Size(165, 33)
        firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        firma.TabIndex = 17
        firma.TabStop = False
        '
        'INDIEMAIL
        '
        INDIEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        INDIEMAIL.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        INDIEMAIL.GotFocusColor = System.Drawing.Color.Yellow
        INDIEMAIL.Location = New System.Drawing.Point(566, 273)
        INDIEMAIL.LostFocusColor = System.Drawing.Color.White
        INDIEMAIL.MaxLength = 200
        INDIEMAIL.Name = "INDIEMAIL"
        INDIEMAIL.Size = New System.Drawing.Size(470, 25)
        INDIEMAIL.TabIndex = 26
        '
        'foto
        '
        foto.BackColor = System.Drawing.Color.White
        foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        foto.Location = New System.Drawing.Point(845, 18)
        foto.Name = "foto"
        foto.Size = New System.Drawing.Size(160, 192)
        foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        foto.TabIndex = 16
        foto.TabStop = False
        '
        'btnCF
        '
        btnCF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnCF.BackgroundImage = My.Resources.Resources.calcCF
        btnCF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnCF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnCF.FlatAppearance.BorderSize = 3
        btnCF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnCF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnCF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCF.ForeColor = System.Drawing.Color.Black
        btnCF.Location = New System.Drawing.Point(213, 162)
        btnCF.Name = "btnCF"
        btnCF.Size = New System.Drawing.Size(33, 26)
        btnCF.TabIndex = 14
        btnCF.UseVisualStyleBackColor = False
        '
        'azione
        '
        azione.AutoSize = True
        azione.Location = New System.Drawing.Point(394, 151)
        azione.Name = "azione"
        azione.Size = New System.Drawing.Size(106, 24)
        azione.TabIndex = 41
        azione.Text = "RINNOVO"
        azione.Visible = False
        '
        'CODCODF
        '
        CODCODF.AutoSize = True
        CODCODF.Location = New System.Drawing.Point(248, 22)
        CODCODF.Name = "CODCODF"
        CODCODF.Size = New System.Drawing.Size(0, 24)
        CODCODF.TabIndex = 46
        CODCODF.Visible = False
        '
        'SESSO
        '
        SESSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        SESSO.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        SESSO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SESSO.FormattingEnabled = True
        SESSO.Items.AddRange(New Object() {"******", "UOMO", "DONNA"})
        SESSO.Location = New System.Drawing.Point(590, 52)
        SESSO.Name = "SESSO"
        SESSO.Size = New System.Drawing.Size(85, 25)
        SESSO.TabIndex = 6
        '
        'datn
        '
        datn.BackColor = System.Drawing.Color.Transparent
        datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datn.Location = New System.Drawing.Point(692, 52)
        datn.Margin = New System.Windows.Forms.Padding(0)
        datn.Name = "datn"
        datn.Size = New System.Drawing.Size(95, 27)
        datn.TabIndex = 7
        '
        'Ntel2
        '
        Ntel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Ntel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ntel2.GotFocusColor = System.Drawing.Color.Yellow
        Ntel2.Location = New System.Drawing.Point(437, 273)
        Ntel2.LostFocusColor = System.Drawing.Color.White
        Ntel2.MaxLength = 15
        Ntel2.Name = "Ntel2"
        Ntel2.Size = New System.Drawing.Size(110, 25)
        Ntel2.TabIndex = 25
        '
        'Ntel1
        '
        Ntel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Ntel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ntel1.GotFocusColor = System.Drawing.Color.Yellow
        Ntel1.Location = New System.Drawing.Point(158, 273)
        Ntel1.LostFocusColor = System.Drawing.Color.White
        Ntel1.MaxLength = 15
        Ntel1.Name = "Ntel1"
        Ntel1.Size = New System.Drawing.Size(110, 25)
        Ntel1.TabIndex = 23
        '
        'Dtel2
        '
        Dtel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Dtel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dtel2.GotFocusColor = System.Drawing.Color.Yellow
        Dtel2.Location = New System.Drawing.Point(293, 273)
        Dtel2.LostFocusColor = System.Drawing.Color.White
        Dtel2.MaxLength = 20
        Dtel2.Name = "Dtel2"
        Dtel2.Size = New System.Drawing.Size(128, 25)
        Dtel2.TabIndex = 24
        Dtel2.Text = "RECAPITO DUE"
        '
        'Dtel1
        '
        Dtel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Dtel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dtel1.GotFocusColor = System.Drawing.Color.Yellow
        Dtel1.Location = New System.Drawing.Point(13, 273)
        Dtel1.LostFocusColor = System.Drawing.Color.White
        Dtel1.MaxLength = 20
        Dtel1.Name = "Dtel1"
        Dtel1.Size = New System.Drawing.Size(128, 25)
        Dtel1.TabIndex = 22
        Dtel1.Text = "RECAPITO UNO"
        '
        'NCIVR
        '
        NCIVR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        NCIVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NCIVR.GotFocusColor = System.Drawing.Color.Yellow
        NCIVR.Location = New System.Drawing.Point(710, 217)
        NCIVR.LostFocusColor = System.Drawing.Color.White
        NCIVR.MaxLength = 6
        NCIVR.Name = "NCIVR"
        NCIVR.Size = New System.Drawing.Size(76, 25)
        NCIVR.TabIndex = 21
        '
        'Indr
        '
        Indr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Indr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Indr.GotFocusColor = System.Drawing.Color.Yellow
        Indr.Location = New System.Drawing.Point(126, 217)
        Indr.LostFocusColor = System.Drawing.Color.White
        Indr.MaxLength = 34
        Indr.Name = "Indr"
        Indr.Size = New System.Drawing.Size(555, 25)
        Indr.TabIndex = 20
        '
        'Topr
        '
        Topr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Topr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Topr.GotFocusColor = System.Drawing.Color.Yellow
        Topr.Location = New System.Drawing.Point(14, 217)
        Topr.LostFocusColor = System.Drawing.Color.White
        Topr.MaxLength = 6
        Topr.Name = "Topr"
        Topr.Size = New System.Drawing.Size(85, 25)
        Topr.TabIndex = 19
        '
        'Capr
        '
        Capr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Capr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Capr.GotFocusColor = System.Drawing.Color.Yellow
        Capr.Location = New System.Drawing.Point(764, 162)
        Capr.LostFocusColor = System.Drawing.Color.White
        Capr.MaxLength = 5
        Capr.Name = "Capr"
        Capr.Size = New System.Drawing.Size(71, 25)
        Capr.TabIndex = 18
        '
        'Locr
        '
        Locr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Locr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Locr.GotFocusColor = System.Drawing.Color.Yellow
        Locr.Location = New System.Drawing.Point(435, 162)
        Locr.LostFocusColor = System.Drawing.Color.White
        Locr.MaxLength = 35
        Locr.Name = "Locr"
        Locr.Size = New System.Drawing.Size(218, 25)
        Locr.TabIndex = 16
        '
        'Codf
        '
        Codf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Codf.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Codf.GotFocusColor = System.Drawing.Color.Yellow
        Codf.Location = New System.Drawing.Point(14, 162)
        Codf.LostFocusColor = System.Drawing.Color.White
        Codf.MaxLength = 16
        Codf.Name = "Codf"
        Codf.Size = New System.Drawing.Size(193, 25)
        Codf.TabIndex = 13
        '
        'Loce
        '
        Loce.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Loce.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Loce.GotFocusColor = System.Drawing.Color.Yellow
        Loce.Location = New System.Drawing.Point(580, 107)
        Loce.LostFocusColor = System.Drawing.Color.White
        Loce.MaxLength = 22
        Loce.Name = "Loce"
        Loce.Size = New System.Drawing.Size(165, 25)
        Loce.TabIndex = 11
        '
        'SiglaEst
        '
        SiglaEst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        SiglaEst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SiglaEst.GotFocusColor = System.Drawing.Color.Yellow
        SiglaEst.Location = New System.Drawing.Point(766, 107)
        SiglaEst.LostFocusColor = System.Drawing.Color.White
        SiglaEst.MaxLength = 3
        SiglaEst.Name = "SiglaEst"
        SiglaEst.Size = New System.Drawing.Size(64, 25)
        SiglaEst.TabIndex = 12
        '
        'Locn
        '
        Locn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Locn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Locn.GotFocusColor = System.Drawing.Color.Yellow
        Locn.Location = New System.Drawing.Point(14, 107)
        Locn.LostFocusColor = System.Drawing.Color.White
        Locn.MaxLength = 35
        Locn.Name = "Locn"
        Locn.Size = New System.Drawing.Size(173, 25)
        Locn.TabIndex = 8
        '
        'Cittadi
        '
        Cittadi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Cittadi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cittadi.GotFocusColor = System.Drawing.Color.Yellow
        Cittadi.Location = New System.Drawing.Point(266, 162)
        Cittadi.LostFocusColor = System.Drawing.Color.White
        Cittadi.MaxLength = 20
        Cittadi.Name = "Cittadi"
        Cittadi.Size = New System.Drawing.Size(141, 25)
        Cittadi.TabIndex = 15
        '
        'Nom
        '
        Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Nom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Nom.GotFocusColor = System.Drawing.Color.Yellow
        Nom.Location = New System.Drawing.Point(240, 52)
        Nom.LostFocusColor = System.Drawing.Color.White
        Nom.MaxLength = 35
        Nom.Name = "Nom"
        Nom.Size = New System.Drawing.Size(185, 25)
        Nom.TabIndex = 2
        '
        'cog
        '
        cog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cog.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cog.GotFocusColor = System.Drawing.Color.Yellow
        cog.Location = New System.Drawing.Point(14, 52)
        cog.LostFocusColor = System.Drawing.Color.White
        cog.MaxLength = 35
        cog.Name = "cog"
        cog.Size = New System.Drawing.Size(185, 25)
        cog.TabIndex = 0
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.White
        Label42.Location = New System.Drawing.Point(763, 90)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(51, 17)
        Label42.TabIndex = 45
        Label42.Text = "SIGLA"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTMRECU
        '
        BTMRECU.BackColor = System.Drawing.SystemColors.ScrollBar
        BTMRECU.BackgroundImage = My.Resources.Resources.cercaomo
        BTMRECU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        BTMRECU.FlatAppearance.BorderColor = System.Drawing.Color.White
        BTMRECU.FlatAppearance.BorderSize = 3
        BTMRECU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        BTMRECU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        BTMRECU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BTMRECU.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BTMRECU.ForeColor = System.Drawing.Color.Black
        BTMRECU.Location = New System.Drawing.Point(517, 51)
        BTMRECU.Name = "BTMRECU"
        BTMRECU.Size = New System.Drawing.Size(55, 28)
        BTMRECU.TabIndex = 5
        BTMRECU.UseVisualStyleBackColor = False
        BTMRECU.Visible = False
        '
        'PROVR
        '
        PROVR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PROVR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        PROVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PROVR.FormattingEnabled = True
        PROVR.IntegralHeight = False
        PROVR.ItemHeight = 17
        PROVR.Location = New System.Drawing.Point(685, 162)
        PROVR.Name = "PROVR"
        PROVR.Size = New System.Drawing.Size(56, 25)
        PROVR.TabIndex = 17
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.White
        Label20.Location = New System.Drawing.Point(685, 145)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(51, 17)
        Label20.TabIndex = 30
        Label20.Text = "PROV."
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'STAEST
        '
        STAEST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        STAEST.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        STAEST.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        STAEST.FormattingEnabled = True
        STAEST.IntegralHeight = False
        STAEST.ItemHeight = 17
        STAEST.Location = New System.Drawing.Point(266, 107)
        STAEST.Name = "STAEST"
        STAEST.Size = New System.Drawing.Size(286, 25)
        STAEST.TabIndex = 10
        '
        'PROVN
        '
        PROVN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PROVN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        PROVN.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PROVN.FormattingEnabled = True
        PROVN.IntegralHeight = False
        PROVN.ItemHeight = 17
        PROVN.Items.AddRange(New Object() {"***"})
        PROVN.Location = New System.Drawing.Point(197, 107)
        PROVN.Name = "PROVN"
        PROVN.Size = New System.Drawing.Size(56, 25)
        PROVN.TabIndex = 9
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.White
        Label19.Location = New System.Drawing.Point(763, 145)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(48, 17)
        Label19.TabIndex = 18
        Label19.Text = "C.A.P."
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.White
        Label18.Location = New System.Drawing.Point(707, 200)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(85, 17)
        Label18.TabIndex = 17
        Label18.Text = "N°  CIVICO"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(123, 200)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(84, 17)
        Label17.TabIndex = 16
        Label17.Text = "INDIRIZZO"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.White
        Label16.Location = New System.Drawing.Point(11, 200)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(88, 17)
        Label16.TabIndex = 15
        Label16.Text = "TOPONIMO"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.White
        Label15.Location = New System.Drawing.Point(577, 90)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(169, 17)
        Label15.TabIndex = 14
        Label15.Text = "LOC. ESTERA NASCITA"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.White
        Label14.Location = New System.Drawing.Point(266, 90)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(181, 17)
        Label14.TabIndex = 13
        Label14.Text = "STATO ESTERO NASCITA"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.White
        Label13.Location = New System.Drawing.Point(432, 145)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(172, 17)
        Label13.TabIndex = 12
        Label13.Text = "LOCALITA' RESIDENZA"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.White
        Label11.Location = New System.Drawing.Point(11, 90)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(157, 17)
        Label11.TabIndex = 10
        Label11.Text = "LOCALITA'  NASCITA"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.White
        Label10.Location = New System.Drawing.Point(198, 90)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(51, 17)
        Label10.TabIndex = 9
        Label10.Text = "PROV."
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.White
        Label9.Location = New System.Drawing.Point(263, 145)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(120, 17)
        Label9.TabIndex = 8
        Label9.Text = "CITTADINANZA"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.White
        Label8.Location = New System.Drawing.Point(11, 145)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(128, 17)
        Label8.TabIndex = 7
        Label8.Text = "CODICE FISCALE"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.White
        Label7.Location = New System.Drawing.Point(588, 35)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(52, 17)
        Label7.TabIndex = 6
        Label7.Text = "SESSO"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(690, 35)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(94, 17)
        Label6.TabIndex = 5
        Label6.Text = "DATA NASC."
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.White
        Label5.Location = New System.Drawing.Point(237, 35)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(52, 17)
        Label5.TabIndex = 4
        Label5.Text = "NOME"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(11, 35)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(83, 17)
        Label4.TabIndex = 3
        Label4.Text = "COGNOME"
        '
        'picDiacri
        '
        picDiacri.BackgroundImage = My.Resources.Resources.checked
        picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        picDiacri.Location = New System.Drawing.Point(468, 50)
        picDiacri.Name = "picDiacri"
        picDiacri.Size = New System.Drawing.Size(32, 27)
        picDiacri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picDiacri.TabIndex = 79
        picDiacri.TabStop = False
        ToolTip1.SetToolTip(picDiacri, "Il cognome o il nome contengono caratteri diacritici")
        picDiacri.Visible = False
        '
        'diacritico
        '
        diacritico.AutoSize = True
        diacritico.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        diacritico.ForeColor = System.Drawing.Color.White
        diacritico.Location = New System.Drawing.Point(475, 63)
        diacritico.Name = "diacritico"
        diacritico.Size = New System.Drawing.Size(15, 14)
        diacritico.TabIndex = 4
        ToolTip1.SetToolTip(diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        diacritico.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        TabPage2.BackColor = System.Drawing.Color.Navy
        TabPage2.Controls.Add(GroupMedico)
        TabPage2.Controls.Add(GroupPag)
        TabPage2.Controls.Add(Abilitaz)
        TabPage2.Controls.Add(groupRIN)
        TabPage2.Location = New System.Drawing.Point(4, 29)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(1053, 639)
        TabPage2.TabIndex = 3
        TabPage2.Text = "Mod. Pagamento e Dati Medici   "
        '
        'GroupMedico
        '
        GroupMedico.BackColor = System.Drawing.Color.Transparent
        GroupMedico.Controls.Add(Label48)
        GroupMedico.Controls.Add(provv)
        GroupMedico.Controls.Add(Label47)
        GroupMedico.Controls.Add(Label38)
        GroupMedico.Controls.Add(txtdistanza)
        GroupMedico.Controls.Add(txtvelocita)
        GroupMedico.Controls.Add(noteSani)
        GroupMedico.Controls.Add(Locv)
        GroupMedico.Controls.Add(Label33)
        GroupMedico.Controls.Add(PRESTEC1)
        GroupMedico.Controls.Add(newscad)
        GroupMedico.Controls.Add(PRESTEC2)
        GroupMedico.Controls.Add(PRESTEC3)
        GroupMedico.Controls.Add(PRESTEC4)
        GroupMedico.Controls.Add(PRESTEC5)
        GroupMedico.Controls.Add(PRESTEC6)
        GroupMedico.Controls.Add(PRESTEC7)
        GroupMedico.Controls.Add(PRESTEC8)
        GroupMedico.Controls.Add(presteccod1)
        GroupMedico.Controls.Add(datvis)
        GroupMedico.Controls.Add(codicecandidato)
        GroupMedico.Controls.Add(codmed)
        GroupMedico.Controls.Add(Label27)
        GroupMedico.Controls.Add(Label28)
        GroupMedico.Controls.Add(Label174)
        GroupMedico.Controls.Add(Label173)
        GroupMedico.Controls.Add(Label172)
        GroupMedico.Controls.Add(Label171)
        GroupMedico.Controls.Add(Label170)
        GroupMedico.Controls.Add(Label169)
        GroupMedico.Controls.Add(Label168)
        GroupMedico.Controls.Add(Label167)
        GroupMedico.Controls.Add(Label29)
        GroupMedico.Controls.Add(Label39)
        GroupMedico.Controls.Add(Label96)
        GroupMedico.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupMedico.ForeColor = System.Drawing.Color.Yellow
        GroupMedico.Location = New System.Drawing.Point(294, 16)
        GroupMedico.Name = "GroupMedico"
        GroupMedico.Size = New System.Drawing.Size(753, 238)
        GroupMedico.TabIndex = 2
        GroupMedico.TabStop = False
        GroupMedico.Text = " Dati Medici "
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.White
        Label48.Location = New System.Drawing.Point(271, 51)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(51, 17)
        Label48.TabIndex = 99
        Label48.Text = "PROV."
        '
        'provv
        '
        provv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        provv.Enabled = False
        provv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        provv.FormattingEnabled = True
        provv.IntegralHeight = False
        provv.ItemHeight = 17
        provv.Location = New System.Drawing.Point(271, 71)
        provv.Name = "provv"
        provv.Size = New System.Drawing.Size(51, 25)
        provv.TabIndex = 2
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.White
        Label47.Location = New System.Drawing.Point(120, 51)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(137, 17)
        Label47.TabIndex = 98
        Label47.Text = "LOCALITA' VISITA"
        '
        'Label38
        '
        Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.White
        Label38.Location = New System.Drawing.Point(542, 33)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(85, 35)
        Label38.TabIndex = 97
        Label38.Text = "LIMITE DISTANZA"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtdistanza
        '
        txtdistanza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtdistanza.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdistanza.GotFocusColor = System.Drawing.Color.Yellow
        txtdistanza.Location = New System.Drawing.Point(549, 71)
        txtdistanza.LostFocusColor = System.Drawing.Color.White
        txtdistanza.MaxLength = 3
        txtdistanza.Name = "txtdistanza"
        txtdistanza.Size = New System.Drawing.Size(69, 25)
        txtdistanza.TabIndex = 5
        '
        'txtvelocita
        '
        txtvelocita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtvelocita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtvelocita.GotFocusColor = System.Drawing.Color.Yellow
        txtvelocita.Location = New System.Drawing.Point(459, 71)
        txtvelocita.LostFocusColor = System.Drawing.Color.White
        txtvelocita.MaxLength = 3
        txtvelocita.Name = "txtvelocita"
        txtvelocita.Size = New System.Drawing.Size(69, 25)
        txtvelocita.TabIndex = 4
        '
        'noteSani
        '
        noteSani.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        noteSani.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        noteSani.GotFocusColor = System.Drawing.Color.Yellow
        noteSani.Location = New System.Drawing.Point(450, 160)
        noteSani.LostFocusColor = System.Drawing.Color.White
        noteSani.MaxLength = 80
        noteSani.Multiline = True
        noteSani.Name = "noteSani"
        noteSani.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        noteSani.Size = New System.Drawing.Size(290, 72)
        noteSani.TabIndex = 15
        '
        'Locv
        '
        Locv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Locv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Locv.GotFocusColor = System.Drawing.Color.Yellow
        Locv.Location = New System.Drawing.Point(121, 71)
        Locv.LostFocusColor = System.Drawing.Color.White
        Locv.MaxLength = 35
        Locv.Name = "Locv"
        Locv.ReadOnly = True
        Locv.Size = New System.Drawing.Size(141, 25)
        Locv.TabIndex = 1
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.White
        Label33.Location = New System.Drawing.Point(448, 139)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(211, 17)
        Label33.TabIndex = 93
        Label33.Text = "NOTE DESCRITTIVE MEDICO"
        '
        'PRESTEC1
        '
        PRESTEC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PRESTEC1.DropDownWidth = 500
        PRESTEC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PRESTEC1.FormattingEnabled = True
        PRESTEC1.ItemHeight = 17
        PRESTEC1.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        PRESTEC1.Location = New System.Drawing.Point(35, 161)
        PRESTEC1.Name = "PRESTEC1"
        PRESTEC1.Size = New System.Drawing.Size(70, 25)
        PRESTEC1.TabIndex = 7
        PRESTEC1.Tag = "0"
        '
        'newscad
        '
        newscad.BackColor = System.Drawing.Color.Transparent
        newscad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        newscad.Location = New System.Drawing.Point(348, 71)
        newscad.Margin = New System.Windows.Forms.Padding(6)
        newscad.Name = "newscad"
        newscad.Size = New System.Drawing.Size(97, 31)
        newscad.TabIndex = 3
        '
        'PRESTEC2
        '
        PRESTEC2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PRESTEC2.DropDownWidth = 500
        PRESTEC2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PRESTEC2.FormattingEnabled = True
        PRESTEC2.ItemHeight = 17
        PRESTEC2.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        PRESTEC2.Location = New System.Drawing.Point(141, 161)
        PRESTEC2.Name = "PRESTEC2"
        PRESTEC2.Size = New System.Drawing.Size(70, 25)
        PRESTEC2.TabIndex = 8
        PRESTEC2.Tag = "1"
        '
        'PRESTEC3
        '
        PRESTEC3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PRESTEC3.DropDownWidth = 500
        PRESTEC3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PRESTEC3.FormattingEnabled = True
        PRESTEC3.ItemHeight = 17
        PRESTEC3.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        PRESTEC3.Location = New System.Drawing.Point(247, 161)
        PRESTEC3.Name = "PRESTEC3"
        PRESTEC3.Size = New System.Drawing.Size(70, 25)
        PRESTEC3.TabIndex = 9
        PRESTEC3.Tag = "2"
        '
        'PRESTEC4
        '
        PRESTEC4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PRESTEC4.DropDownWidth = 500
        PRESTEC4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PRESTEC4.FormattingEnabled = True
        PRESTEC4.ItemHeight = 17
        PRESTEC4.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        PRESTEC4.Location = New System.Drawing.Point(353, 161)
        PRESTEC4.Name = "PRESTEC4"
        PRESTEC4.Size = New System.Drawing.Size(70, 25)
        PRESTEC4.TabIndex = 10
        PRESTEC4.Tag = "3"
        '
        'PRESTEC5
        '
        PRESTEC5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PRESTEC5.DropDownWidth = 500
        PRESTEC5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PRESTEC5.FormattingEnabled = True
        PRESTEC5.ItemHeight = 17
    End Sub

End Class
