Partial Class iscrCorso
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Label49.TextAlign = ContentAlignment.TopCenter
        delfirma.BackColor = SystemColors.ScrollBar
        delfirma.BackgroundImage = My.Resources.Resources.delfoto
        delfirma.BackgroundImageLayout = ImageLayout.Stretch
        delfirma.FlatAppearance.BorderColor = Color.White
        delfirma.FlatAppearance.BorderSize = 3
        delfirma.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        delfirma.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        delfirma.FlatStyle = FlatStyle.Flat
        delfirma.Location = New Point(181, 241)
        delfirma.Name = "delfirma"
        delfirma.Size = New Size(23, 25)
        delfirma.TabIndex = 3
        delfirma.UseVisualStyleBackColor = False
        delfoto.BackColor = SystemColors.ScrollBar
        delfoto.BackgroundImage = My.Resources.Resources.delfoto
        delfoto.BackgroundImageLayout = ImageLayout.Stretch
        delfoto.FlatAppearance.BorderColor = Color.White
        delfoto.FlatAppearance.BorderSize = 3
        delfoto.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        delfoto.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        delfoto.FlatStyle = FlatStyle.Flat
        delfoto.Location = New Point(181, 199)
        delfoto.Name = "delfoto"
        delfoto.Size = New Size(23, 25)
        delfoto.TabIndex = 2
        delfoto.UseVisualStyleBackColor = False
        firma.BackColor = Color.White
        firma.BorderStyle = BorderStyle.Fixed3D
        firma.Location = New Point(11, 234)
        firma.Name = "firma"
        firma.Size = New Size(165, 33)
        firma.SizeMode = PictureBoxSizeMode.StretchImage
        firma.TabIndex = 17
        firma.TabStop = False
        foto.BackColor = Color.White
        foto.BorderStyle = BorderStyle.Fixed3D
        foto.Location = New Point(14, 32)
        foto.Name = "foto"
        foto.Size = New Size(160, 192)
        foto.SizeMode = PictureBoxSizeMode.StretchImage
        foto.TabIndex = 16
        foto.TabStop = False
        Ntel1.CharacterCasing = CharacterCasing.Upper
        Ntel1.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Ntel1.GotFocusColor = Color.Yellow
        Ntel1.Location = New Point(156, 308)
        Ntel1.LostFocusColor = Color.White
        Ntel1.MaxLength = 15
        Ntel1.Name = "Ntel1"
        Ntel1.Size = New Size(110, 25)
        Ntel1.TabIndex = 23
        Dtel2.CharacterCasing = CharacterCasing.Upper
        Dtel2.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dtel2.GotFocusColor = Color.Yellow
        Dtel2.Location = New Point(292, 308)
        Dtel2.LostFocusColor = Color.White
        Dtel2.MaxLength = 20
        Dtel2.Name = "Dtel2"
        Dtel2.Size = New Size(128, 25)
        Dtel2.TabIndex = 24
        Dtel2.Text = "RECAPITO DUE"
        Dtel1.CharacterCasing = CharacterCasing.Upper
        Dtel1.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dtel1.GotFocusColor = Color.Yellow
        Dtel1.Location = New Point(14, 308)
        Dtel1.LostFocusColor = Color.White
        Dtel1.MaxLength = 20
        Dtel1.Name = "Dtel1"
        Dtel1.Size = New Size(128, 25)
        Dtel1.TabIndex = 22
        Dtel1.Text = "RECAPITO UNO"
        NCIVR.CharacterCasing = CharacterCasing.Upper
        NCIVR.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        NCIVR.GotFocusColor = Color.Yellow
        NCIVR.Location = New Point(614, 241)
        NCIVR.LostFocusColor = Color.White
        NCIVR.MaxLength = 6
        NCIVR.Name = "NCIVR"
        NCIVR.Size = New Size(76, 25)
        NCIVR.TabIndex = 21
        Indr.CharacterCasing = CharacterCasing.Upper
        Indr.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Indr.GotFocusColor = Color.Yellow
        Indr.Location = New Point(126, 241)
        Indr.LostFocusColor = Color.White
        Indr.MaxLength = 34
        Indr.Name = "Indr"
        Indr.Size = New Size(464, 25)
        Indr.TabIndex = 20
        Topr.CharacterCasing = CharacterCasing.Upper
        Topr.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Topr.GotFocusColor = Color.Yellow
        Topr.Location = New Point(14, 241)
        Topr.LostFocusColor = Color.White
        Topr.MaxLength = 6
        Topr.Name = "Topr"
        Topr.Size = New Size(85, 25)
        Topr.TabIndex = 19
        Capr.CharacterCasing = CharacterCasing.Upper
        Capr.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Capr.GotFocusColor = Color.Yellow
        Capr.Location = New Point(739, 179)
        Capr.LostFocusColor = Color.White
        Capr.MaxLength = 5
        Capr.Name = "Capr"
        Capr.Size = New Size(71, 25)
        Capr.TabIndex = 18
        Locr.CharacterCasing = CharacterCasing.Upper
        Locr.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Locr.GotFocusColor = Color.Yellow
        Locr.Location = New Point(435, 179)
        Locr.LostFocusColor = Color.White
        Locr.MaxLength = 35
        Locr.Name = "Locr"
        Locr.Size = New Size(218, 25)
        Locr.TabIndex = 16
        Codf.CharacterCasing = CharacterCasing.Upper
        Codf.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Codf.GotFocusColor = Color.Yellow
        Codf.Location = New Point(14, 179)
        Codf.LostFocusColor = Color.White
        Codf.MaxLength = 16
        Codf.Name = "Codf"
        Codf.Size = New Size(193, 25)
        Codf.TabIndex = 13
        Loce.CharacterCasing = CharacterCasing.Upper
        Loce.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Loce.GotFocusColor = Color.Yellow
        Loce.Location = New Point(565, 117)
        Loce.LostFocusColor = Color.White
        Loce.MaxLength = 22
        Loce.Name = "Loce"
        Loce.Size = New Size(165, 25)
        Loce.TabIndex = 11
        SiglaEst.CharacterCasing = CharacterCasing.Upper
        SiglaEst.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        SiglaEst.GotFocusColor = Color.Yellow
        SiglaEst.Location = New Point(741, 117)
        SiglaEst.LostFocusColor = Color.White
        SiglaEst.MaxLength = 3
        SiglaEst.Name = "SiglaEst"
        SiglaEst.Size = New Size(64, 25)
        SiglaEst.TabIndex = 12
        Locn.CharacterCasing = CharacterCasing.Upper
        Locn.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Locn.GotFocusColor = Color.Yellow
        Locn.Location = New Point(14, 117)
        Locn.LostFocusColor = Color.White
        Locn.MaxLength = 35
        Locn.Name = "Locn"
        Locn.Size = New Size(173, 25)
        Locn.TabIndex = 8
        Cittadi.CharacterCasing = CharacterCasing.Upper
        Cittadi.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cittadi.GotFocusColor = Color.Yellow
        Cittadi.Location = New Point(266, 179)
        Cittadi.LostFocusColor = Color.White
        Cittadi.MaxLength = 20
        Cittadi.Name = "Cittadi"
        Cittadi.Size = New Size(141, 25)
        Cittadi.TabIndex = 15
        Nom.CharacterCasing = CharacterCasing.Upper
        Nom.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Nom.GotFocusColor = Color.Yellow
        Nom.Location = New Point(261, 55)
        Nom.LostFocusColor = Color.White
        Nom.MaxLength = 35
        Nom.Name = "Nom"
        Nom.Size = New Size(198, 25)
        Nom.TabIndex = 2
        cog.CharacterCasing = CharacterCasing.Upper
        cog.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        cog.GotFocusColor = Color.Yellow
        cog.Location = New Point(14, 55)
        cog.LostFocusColor = Color.White
        cog.MaxLength = 35
        cog.Name = "cog"
        cog.Size = New Size(202, 25)
        cog.TabIndex = 0
        Label42.AutoSize = True
        Label42.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = Color.White
        Label42.Location = New Point(738, 97)
        Label42.Name = "Label42"
        Label42.Size = New Size(51, 17)
        Label42.TabIndex = 45
        Label42.Text = "SIGLA"
        Label42.TextAlign = ContentAlignment.MiddleLeft
        BTMRECU.BackColor = SystemColors.ScrollBar
        BTMRECU.BackgroundImage = My.Resources.Resources.cercaomo
        BTMRECU.BackgroundImageLayout = ImageLayout.Stretch
        BTMRECU.FlatAppearance.BorderColor = Color.White
        BTMRECU.FlatAppearance.BorderSize = 3
        BTMRECU.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        BTMRECU.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        BTMRECU.FlatStyle = FlatStyle.Flat
        BTMRECU.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        BTMRECU.ForeColor = Color.Black
        BTMRECU.Location = New Point(550, 52)
        BTMRECU.Name = "BTMRECU"
        BTMRECU.Size = New Size(55, 28)
        BTMRECU.TabIndex = 5
        BTMRECU.UseVisualStyleBackColor = False
        BTMRECU.Visible = False
        PROVR.DropDownStyle = ComboBoxStyle.DropDownList
        PROVR.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        PROVR.FormattingEnabled = True
        PROVR.IntegralHeight = False
        PROVR.ItemHeight = 17
        PROVR.Location = New Point(666, 179)
        PROVR.Name = "PROVR"
        PROVR.Size = New Size(56, 25)
        PROVR.TabIndex = 17
        Label20.AutoSize = True
        Label20.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = Color.White
        Label20.Location = New Point(666, 159)
        Label20.Name = "Label20"
        Label20.Size = New Size(51, 17)
        Label20.TabIndex = 30
        Label20.Text = "PROV."
        Label20.TextAlign = ContentAlignment.MiddleLeft
        STAEST.DropDownStyle = ComboBoxStyle.DropDownList
        STAEST.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        STAEST.FormattingEnabled = True
        STAEST.IntegralHeight = False
        STAEST.ItemHeight = 17
        STAEST.Location = New Point(266, 117)
        STAEST.Name = "STAEST"
        STAEST.Size = New Size(286, 25)
        STAEST.TabIndex = 10
        PROVN.DropDownStyle = ComboBoxStyle.DropDownList
        PROVN.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        PROVN.FormattingEnabled = True
        PROVN.IntegralHeight = False
        PROVN.ItemHeight = 17
        PROVN.Items.AddRange(New Object() {"***"})
        PROVN.Location = New Point(197, 117)
        PROVN.Name = "PROVN"
        PROVN.Size = New Size(56, 25)
        PROVN.TabIndex = 9
        Label19.AutoSize = True
        Label19.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = Color.White
        Label19.Location = New Point(738, 159)
        Label19.Name = "Label19"
        Label19.Size = New Size(48, 17)
        Label19.TabIndex = 18
        Label19.Text = "C.A.P."
        Label19.TextAlign = ContentAlignment.MiddleLeft
        Label18.AutoSize = True
        Label18.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = Color.White
        Label18.Location = New Point(611, 221)
        Label18.Name = "Label18"
        Label18.Size = New Size(85, 17)
        Label18.TabIndex = 17
        Label18.Text = "N°  CIVICO"
        Label18.TextAlign = ContentAlignment.MiddleLeft
        Label17.AutoSize = True
        Label17.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = Color.White
        Label17.Location = New Point(123, 221)
        Label17.Name = "Label17"
        Label17.Size = New Size(84, 17)
        Label17.TabIndex = 16
        Label17.Text = "INDIRIZZO"
        Label17.TextAlign = ContentAlignment.MiddleLeft
        Label16.AutoSize = True
        Label16.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = Color.White
        Label16.Location = New Point(11, 221)
        Label16.Name = "Label16"
        Label16.Size = New Size(88, 17)
        Label16.TabIndex = 15
        Label16.Text = "TOPONIMO"
        Label16.TextAlign = ContentAlignment.MiddleLeft
        Label15.AutoSize = True
        Label15.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = Color.White
        Label15.Location = New Point(562, 97)
        Label15.Name = "Label15"
        Label15.Size = New Size(169, 17)
        Label15.TabIndex = 14
        Label15.Text = "LOC. ESTERA NASCITA"
        Label15.TextAlign = ContentAlignment.MiddleLeft
        Label14.AutoSize = True
        Label14.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = Color.White
        Label14.Location = New Point(263, 97)
        Label14.Name = "Label14"
        Label14.Size = New Size(181, 17)
        Label14.TabIndex = 13
        Label14.Text = "STATO ESTERO NASCITA"
        Label14.TextAlign = ContentAlignment.MiddleLeft
        Label13.AutoSize = True
        Label13.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = Color.White
        Label13.Location = New Point(432, 159)
        Label13.Name = "Label13"
        Label13.Size = New Size(172, 17)
        Label13.TabIndex = 12
        Label13.Text = "LOCALITA' RESIDENZA"
        Label13.TextAlign = ContentAlignment.MiddleLeft
        Label11.AutoSize = True
        Label11.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = Color.White
        Label11.Location = New Point(11, 97)
        Label11.Name = "Label11"
        Label11.Size = New Size(157, 17)
        Label11.TabIndex = 10
        Label11.Text = "LOCALITA'  NASCITA"
        Label11.TextAlign = ContentAlignment.MiddleLeft
        Label10.AutoSize = True
        Label10.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = Color.White
        Label10.Location = New Point(198, 97)
        Label10.Name = "Label10"
        Label10.Size = New Size(51, 17)
        Label10.TabIndex = 9
        Label10.Text = "PROV."
        Label10.TextAlign = ContentAlignment.MiddleLeft
        Label9.AutoSize = True
        Label9.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = Color.White
        Label9.Location = New Point(263, 159)
        Label9.Name = "Label9"
        Label9.Size = New Size(120, 17)
        Label9.TabIndex = 8
        Label9.Text = "CITTADINANZA"
        Label9.TextAlign = ContentAlignment.MiddleLeft
        Label8.AutoSize = True
        Label8.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = Color.White
        Label8.Location = New Point(11, 159)
        Label8.Name = "Label8"
        Label8.Size = New Size(128, 17)
        Label8.TabIndex = 7
        Label8.Text = "CODICE FISCALE"
        Label8.TextAlign = ContentAlignment.MiddleLeft
        Label7.AutoSize = True
        Label7.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = Color.White
        Label7.Location = New Point(616, 35)
        Label7.Name = "Label7"
        Label7.Size = New Size(52, 17)
        Label7.TabIndex = 6
        Label7.Text = "SESSO"
        Label7.TextAlign = ContentAlignment.MiddleLeft
        Label6.AutoSize = True
        Label6.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = Color.White
        Label6.Location = New Point(715, 35)
        Label6.Name = "Label6"
        Label6.Size = New Size(94, 17)
        Label6.TabIndex = 5
        Label6.Text = "DATA NASC."
        Label6.TextAlign = ContentAlignment.MiddleLeft
        Label5.AutoSize = True
        Label5.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = Color.White
        Label5.Location = New Point(258, 35)
        Label5.Name = "Label5"
        Label5.Size = New Size(52, 17)
        Label5.TabIndex = 4
        Label5.Text = "NOME"
        Label5.TextAlign = ContentAlignment.MiddleLeft
        Label4.AutoSize = True
        Label4.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = Color.White
        Label4.Location = New Point(11, 35)
        Label4.Name = "Label4"
        Label4.Size = New Size(83, 17)
        Label4.TabIndex = 3
        Label4.Text = "COGNOME"
        picDiacri.BackgroundImage = My.Resources.Resources.checked
        picDiacri.BackgroundImageLayout = ImageLayout.Stretch
        picDiacri.Location = New Point(505, 53)
        picDiacri.Name = "picDiacri"
        picDiacri.Size = New Size(32, 27)
        picDiacri.SizeMode = PictureBoxSizeMode.StretchImage
        picDiacri.TabIndex = 75
        picDiacri.TabStop = False
        ToolTip1.SetToolTip(picDiacri, "Il cognome o il nome contengono caratteri diacritici")
        picDiacri.Visible = False
        diacritico.AutoSize = True
        diacritico.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        diacritico.ForeColor = Color.White
        diacritico.Location = New Point(511, 65)
        diacritico.Name = "diacritico"
        diacritico.Size = New Size(15, 14)
        diacritico.TabIndex = 4
        ToolTip1.SetToolTip(diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri di" & "acritici")
        diacritico.UseVisualStyleBackColor = True
        Label81.AutoSize = True
        Label81.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label81.ForeColor = Color.White
        Label81.Location = New Point(476, 35)
        Label81.Name = "Label81"
        Label81.Size = New Size(89, 17)
        Label81.TabIndex = 74
        Label81.Text = "DIACRITICI"
        Label81.TextAlign = ContentAlignment.MiddleLeft
        GroupProint.Controls.Add(PanADR)
        GroupProint.Controls.Add(panCQC)
        GroupProint.Controls.Add(PanRecupero)
        GroupProint.Font = New Font("Times New Roman", 15.75!, CType((FontStyle.Bold Or FontStyle.Italic), FontStyle), GraphicsUnit.Point, CType(0, Byte))
        GroupProint.ForeColor = Color.Yellow
        GroupProint.Location = New Point(280, 13)
        GroupProint.Name = "GroupProint"
        GroupProint.Size = New Size(767, 149)
        GroupProint.TabIndex = 1
        GroupProint.TabStop = False
        GroupProint.Text = "Tipo e Dati Corso "
        PanADR.Controls.Add(picRC)
        PanADR.Controls.Add(picRE)
        PanADR.Controls.Add(picRR)
        PanADR.Controls.Add(picRb)
        PanADR.Controls.Add(abiRR)
        PanADR.Controls.Add(abiRE)
        PanADR.Controls.Add(abiRC)
        PanADR.Controls.Add(abiRb)
        PanADR.Controls.Add(Label22)
        PanADR.Controls.Add(picC)
        PanADR.Controls.Add(picE)
        PanADR.Controls.Add(picR)
        PanADR.Controls.Add(picB)
        PanADR.Controls.Add(abipR)
        PanADR.Controls.Add(abipE)
        PanADR.Controls.Add(abipC)
        PanADR.Controls.Add(abipB)
        PanADR.Controls.Add(Label121)
        PanADR.Controls.Add(cbAdrcorso)
        PanADR.Controls.Add(Label60)
        PanADR.Location = New Point(7, 26)
        PanADR.Name = "PanADR"
        PanADR.Size = New Size(753, 116)
        PanADR.TabIndex = 75
        PanADR.Visible = False
        picRC.BackgroundImage = My.Resources.Resources.checked
        picRC.BackgroundImageLayout = ImageLayout.Stretch
        picRC.Location = New Point(548, 69)
        picRC.Name = "picRC"
        picRC.Size = New Size(29, 24)
        picRC.SizeMode = PictureBoxSizeMode.StretchImage
        picRC.TabIndex = 104
        picRC.TabStop = False
        ToolTip1.SetToolTip(picRC, "Il cognome o il nome contengono caratteri diacritici")
        picRC.Visible = False
        picRE.BackgroundImage = My.Resources.Resources.checked
        picRE.BackgroundImageLayout = ImageLayout.Stretch
        picRE.Location = New Point(618, 70)
        picRE.Name = "picRE"
        picRE.Size = New Size(29, 24)
        picRE.SizeMode = PictureBoxSizeMode.StretchImage
        picRE.TabIndex = 103
        picRE.TabStop = False
        ToolTip1.SetToolTip(picRE, "Il cognome o il nome contengono caratteri diacritici")
        picRE.Visible = False
        picRR.BackgroundImage = My.Resources.Resources.checked
        picRR.BackgroundImageLayout = ImageLayout.Stretch
        picRR.Location = New Point(689, 69)
        picRR.Name = "picRR"
        picRR.Size = New Size(29, 24)
        picRR.SizeMode = PictureBoxSizeMode.StretchImage
        picRR.TabIndex = 102
        picRR.TabStop = False
        ToolTip1.SetToolTip(picRR, "Il cognome o il nome contengono caratteri diacritici")
        picRR.Visible = False
        picRb.BackgroundImage = My.Resources.Resources.checked
        picRb.BackgroundImageLayout = ImageLayout.Stretch
        picRb.Location = New Point(488, 69)
        picRb.Name = "picRb"
        picRb.Size = New Size(29, 24)
        picRb.SizeMode = PictureBoxSizeMode.StretchImage
        picRb.TabIndex = 101
        picRb.TabStop = False
        ToolTip1.SetToolTip(picRb, "Il cognome o il nome contengono caratteri diacritici")
        picRb.Visible = False
        abiRR.AutoSize = True
        abiRR.CheckAlign = ContentAlignment.TopCenter
        abiRR.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abiRR.ForeColor = Color.White
        abiRR.Location = New Point(664, 78)
        abiRR.Name = "abiRR"
        abiRR.Size = New Size(79, 37)
        abiRR.TabIndex = 8
        abiRR.Text = "Radiottivi"
        abiRR.UseVisualStyleBackColor = True
        abiRE.AutoSize = True
        abiRE.CheckAlign = ContentAlignment.TopCenter
        abiRE.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abiRE.ForeColor = Color.White
        abiRE.Location = New Point(593, 78)
        abiRE.Name = "abiRE"
        abiRE.Size = New Size(73, 37)
        abiRE.TabIndex = 7
        abiRE.Text = "Esplosivi"
        abiRE.UseVisualStyleBackColor = True
        abiRC.AutoSize = True
        abiRC.CheckAlign = ContentAlignment.TopCenter
        abiRC.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abiRC.ForeColor = Color.White
        abiRC.Location = New Point(525, 78)
        abiRC.Name = "abiRC"
        abiRC.Size = New Size(70, 37)
        abiRC.TabIndex = 6
        abiRC.Text = "Cisterna"
        abiRC.UseVisualStyleBackColor = True
        abiRb.AutoSize = True
        abiRb.CheckAlign = ContentAlignment.TopCenter
        abiRb.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abiRb.ForeColor = Color.White
        abiRb.Location = New Point(477, 78)
        abiRb.Name = "abiRb"
        abiRb.Size = New Size(47, 37)
        abiRb.TabIndex = 5
        abiRb.Text = "Base"
        abiRb.UseVisualStyleBackColor = True
        Label22.AutoSize = True
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Times New Roman", 12.0!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = Color.Yellow
        Label22.Location = New Point(484, 44)
        Label22.Name = "Label22"
        Label22.Size = New Size(247, 19)
        Label22.TabIndex = 100
        Label22.Text = "    ABILITAZIONI    RICHIESTE   "
        picC.BackgroundImage = My.Resources.Resources.checked
        picC.BackgroundImageLayout = ImageLayout.Stretch
        picC.Location = New Point(75, 69)
        picC.Name = "picC"
        picC.Size = New Size(29, 24)
        picC.SizeMode = PictureBoxSizeMode.StretchImage
        picC.TabIndex = 95
        picC.TabStop = False
        ToolTip1.SetToolTip(picC, "Il cognome o il nome contengono caratteri diacritici")
        picC.Visible = False
        picE.BackgroundImage = My.Resources.Resources.checked
        picE.BackgroundImageLayout = ImageLayout.Stretch
        picE.Location = New Point(139, 69)
        picE.Name = "picE"
        picE.Size = New Size(29, 24)
        picE.SizeMode = PictureBoxSizeMode.StretchImage
        picE.TabIndex = 94
        picE.TabStop = False
        ToolTip1.SetToolTip(picE, "Il cognome o il nome contengono caratteri diacritici")
        picE.Visible = False
        picR.BackgroundImage = My.Resources.Resources.checked
        picR.BackgroundImageLayout = ImageLayout.Stretch
        picR.Location = New Point(212, 70)
        picR.Name = "picR"
        picR.Size = New Size(29, 24)
        picR.SizeMode = PictureBoxSizeMode.StretchImage
        picR.TabIndex = 93
        picR.TabStop = False
        ToolTip1.SetToolTip(picR, "Il cognome o il nome contengono caratteri diacritici")
        picR.Visible = False
        picB.BackgroundImage = My.Resources.Resources.checked
        picB.BackgroundImageLayout = ImageLayout.Stretch
        picB.Location = New Point(16, 69)
        picB.Name = "picB"
        picB.Size = New Size(29, 24)
        picB.SizeMode = PictureBoxSizeMode.StretchImage
        picB.TabIndex = 92
        picB.TabStop = False
        ToolTip1.SetToolTip(picB, "Il cognome o il nome contengono caratteri diacritici")
        picB.Visible = False
        abipR.AutoSize = True
        abipR.CheckAlign = ContentAlignment.TopCenter
        abipR.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abipR.ForeColor = Color.White
        abipR.Location = New Point(188, 78)
        abipR.Name = "abipR"
        abipR.Size = New Size(79, 37)
        abipR.TabIndex = 3
        abipR.Text = "Radiottivi"
        abipR.UseVisualStyleBackColor = True
        abipE.AutoSize = True
        abipE.CheckAlign = ContentAlignment.TopCenter
        abipE.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abipE.ForeColor = Color.White
        abipE.Location = New Point(119, 78)
        abipE.Name = "abipE"
        abipE.Size = New Size(73, 37)
        abipE.TabIndex = 2
        abipE.Text = "Esplosivi"
        abipE.UseVisualStyleBackColor = True
        abipC.AutoSize = True
        abipC.CheckAlign = ContentAlignment.TopCenter
        abipC.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abipC.ForeColor = Color.White
        abipC.Location = New Point(53, 78)
        abipC.Name = "abipC"
        abipC.Size = New Size(70, 37)
        abipC.TabIndex = 1
        abipC.Text = "Cisterna"
        abipC.UseVisualStyleBackColor = True
        abipB.AutoSize = True
        abipB.CheckAlign = ContentAlignment.TopCenter
        abipB.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        abipB.ForeColor = Color.White
        abipB.Location = New Point(5, 78)
        abipB.Name = "abipB"
        abipB.Size = New Size(47, 37)
        abipB.TabIndex = 0
        abipB.Text = "Base"
        abipB.UseVisualStyleBackColor = True
        Label121.AutoSize = True
        Label121.BackColor = Color.Transparent
        Label121.Font = New Font("Times New Roman", 12.0!, CType((FontStyle.Bold Or FontStyle.Underline), FontStyle), GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = Color.Yellow
        Label121.Location = New Point(11, 42)
        Label121.Name = "Label121"
        Label121.Size = New Size(241, 19)
        Label121.TabIndex = 91
        Label121.Text = "  ABILITAZIONI   POSSEDUTE   "
        cbAdrcorso.DropDownStyle = ComboBoxStyle.DropDownList
        cbAdrcorso.DropDownWidth = 140
        cbAdrcorso.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        cbAdrcorso.FormattingEnabled = True
        cbAdrcorso.ItemHeight = 17
        cbAdrcorso.Items.AddRange(New Object() {"** SELEZIONARE **", "CONSEGUIMENTO", "RINNOVO"})
        cbAdrcorso.Location = New Point(289, 64)
        cbAdrcorso.Name = "cbAdrcorso"
        cbAdrcorso.Size = New Size(161, 25)
        cbAdrcorso.TabIndex = 4
        Label60.AutoSize = True
        Label60.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = Color.White
        Label60.Location = New Point(299, 44)
        Label60.Name = "Label60"
        Label60.Size = New Size(140, 17)
        Label60.TabIndex = 73
        Label60.Text = "CORSO RICHIESTO"
        Label60.TextAlign = ContentAlignment.MiddleLeft
        panCQC.Controls.Add(scadM)
        panCQC.Controls.Add(scadP)
        panCQC.Controls.Add(ltipocorsoassociato)
        panCQC.Controls.Add(protRichPat)
        panCQC.Controls.Add(Label31)
        panCQC.Controls.Add(Label43)
        panCQC.Controls.Add(cmbCQCrich)
        panCQC.Controls.Add(corsCQCposs)
        panCQC.Controls.Add(Label30)
        panCQC.Controls.Add(lorecqc)
        panCQC.Controls.Add(Label34)
        panCQC.Controls.Add(Button1)
        panCQC.Controls.Add(Label44)
        panCQC.Controls.Add(Label45)
        panCQC.Controls.Add(Label46)
        panCQC.Controls.Add(Label47)
        panCQC.Controls.Add(dataregCQC)
        panCQC.Controls.Add(ldatainiziocqc)
        panCQC.Controls.Add(nregCQC)
        panCQC.Controls.Add(Label48)
        panCQC.Controls.Add(cmbCorsi)
        panCQC.Controls.Add(Label27)
        panCQC.Controls.Add(lncorsocqc)
        panCQC.Controls.Add(ldatafinecqc)
        panCQC.Location = New Point(7, 26)
        panCQC.Name = "panCQC"
        panCQC.Size = New Size(753, 116)
        panCQC.TabIndex = 59
        panCQC.Visible = False
        scadM.BackColor = Color.Transparent
        scadM.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        scadM.Location = New Point(181, 42)
        scadM.Margin = New Padding(6)
        scadM.Name = "scadM"
        scadM.Size = New Size(101, 32)
        scadM.TabIndex = 76
        scadM.Visible = False
        scadP.BackColor = Color.Transparent
        scadP.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        scadP.Location = New Point(478, 42)
        scadP.Margin = New Padding(6)
        scadP.Name = "scadP"
        scadP.Size = New Size(93, 32)
        scadP.TabIndex = 77
        scadP.Visible = False
        ltipocorsoassociato.BackColor = Color.White
        ltipocorsoassociato.BorderStyle = BorderStyle.Fixed3D
        ltipocorsoassociato.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ltipocorsoassociato.ForeColor = Color.Black
        ltipocorsoassociato.Location = New Point(227, 56)
        ltipocorsoassociato.Name = "ltipocorsoassociato"
        ltipocorsoassociato.Size = New Size(80, 25)
        ltipocorsoassociato.TabIndex = 75
        ltipocorsoassociato.TextAlign = ContentAlignment.MiddleLeft
        ltipocorsoassociato.Visible = False
        protRichPat.CharacterCasing = CharacterCasing.Upper
        protRichPat.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        protRichPat.GotFocusColor = Color.Yellow
        protRichPat.Location = New Point(629, 28)
        protRichPat.LostFocusColor = Color.White
        protRichPat.MaxLength = 10
        protRichPat.Name = "protRichPat"
        protRichPat.Size = New Size(118, 25)
        protRichPat.TabIndex = 3
        Label31.AutoSize = True
        Label31.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = Color.White
        Label31.Location = New Point(626, 8)
        Label31.Name = "Label31"
        Label31.Size = New Size(118, 17)
        Label31.TabIndex = 74
        Label31.Text = "PROT. PATENTE"
        Label31.TextAlign = ContentAlignment.MiddleLeft
        Label43.AutoSize = True
        Label43.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = Color.White
        Label43.Location = New Point(499, 8)
        Label43.Name = "Label43"
        Label43.Size = New Size(99, 17)
        Label43.TabIndex = 5
        Label43.Text = " C.Q.C. RICH."
        Label43.TextAlign = ContentAlignment.MiddleLeft
        cmbCQCrich.DropDownStyle = ComboBoxStyle.DropDownList
        cmbCQCrich.DropDownWidth = 100
        cmbCQCrich.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        cmbCQCrich.FormattingEnabled = True
        cmbCQCrich.ItemHeight = 17
        cmbCQCrich.Items.AddRange(New Object() {"** SELEZ. **", "MERCI", "PERSONE"})
        cmbCQCrich.Location = New Point(501, 28)
        cmbCQCrich.Name = "cmbCQCrich"
        cmbCQCrich.Size = New Size(100, 25)
        cmbCQCrich.TabIndex = 2
        corsCQCposs.DropDownStyle = ComboBoxStyle.DropDownList
        corsCQCposs.DropDownWidth = 160
        corsCQCposs.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        corsCQCposs.FormattingEnabled = True
        corsCQCposs.ItemHeight = 17
        corsCQCposs.Items.AddRange(New Object() {"NESSUNA", "MERCI", "PERSONE", "MERCI E PERSONE"})
        corsCQCposs.Location = New Point(5, 28)
        corsCQCposs.Name = "corsCQCposs"
        corsCQCposs.Size = New Size(158, 25)
        corsCQCposs.TabIndex = 0
        Label30.AutoSize = True
        Label30.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = Color.White
        Label30.Location = New Point(5, 8)
        Label30.Name = "Label30"
        Label30.Size = New Size(153, 17)
        Label30.TabIndex = 68
        Label30.Text = "TIPO C.Q.C. POSSED."
        Label30.TextAlign = ContentAlignment.MiddleLeft
        lorecqc.BackColor = Color.White
        lorecqc.BorderStyle = BorderStyle.Fixed3D
        lorecqc.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lorecqc.ForeColor = Color.Black
        lorecqc.Location = New Point(653, 91)
        lorecqc.Name = "lorecqc"
        lorecqc.Size = New Size(89, 25)
        lorecqc.TabIndex = 66
        lorecqc.TextAlign = ContentAlignment.MiddleLeft
        Label34.AutoSize = True
        Label34.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = Color.White
        Label34.Location = New Point(651, 74)
        Label34.Name = "Label34"
        Label34.Size = New Size(92, 17)
        Label34.TabIndex = 65
        Label34.Text = "ORE CORSO"
        Label34.TextAlign = ContentAlignment.MiddleLeft
        Button1.BackColor = SystemColors.ScrollBar
        Button1.BackgroundImage = My.Resources.Resources.cercaomo
        Button1.BackgroundImageLayout = ImageLayout.Stretch
        Button1.FlatAppearance.BorderColor = Color.White
        Button1.FlatAppearance.BorderSize = 3
        Button1.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Button1.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Button1.FlatStyle = FlatStyle.Flat
        Button1.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Button1.ForeColor = Color.Black
        Button1.Location = New Point(184, 88)
        Button1.Name = "Button1"
        Button1.Size = New Size(55, 28)
        Button1.TabIndex = 5
        Button1.UseVisualStyleBackColor = False
        Label44.AutoSize = True
        Label44.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = Color.White
        Label44.Location = New Point(300, 74)
        Label44.Name = "Label44"
        Label44.Size = New Size(83, 17)
        Label44.TabIndex = 22
        Label44.Text = "N°  CORSO"
        Label44.TextAlign = ContentAlignment.MiddleLeft
        Label45.AutoSize = True
        Label45.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = Color.White
        Label45.Location = New Point(410, 74)
        Label45.Name = "Label45"
        Label45.Size = New Size(96, 17)
        Label45.TabIndex = 54
        Label45.Text = "DATA INIZIO"
        Label45.TextAlign = ContentAlignment.MiddleLeft
        Label46.AutoSize = True
        Label46.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = Color.White
        Label46.Location = New Point(82, 71)
        Label46.Name = "Label46"
        Label46.Size = New Size(96, 17)
        Label46.TabIndex = 38
        Label46.Text = "DATA REGIS."
        Label46.TextAlign = ContentAlignment.MiddleLeft
        Label47.AutoSize = True
        Label47.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = Color.White
        Label47.Location = New Point(5, 71)
        Label47.Name = "Label47"
        Label47.Size = New Size(62, 17)
        Label47.TabIndex = 28
        Label47.Text = "N° REG."
        Label47.TextAlign = ContentAlignment.MiddleLeft
        dataregCQC.BackColor = Color.Transparent
        dataregCQC.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataregCQC.Location = New Point(84, 91)
        dataregCQC.Margin = New Padding(0)
        dataregCQC.Name = "dataregCQC"
        dataregCQC.Size = New Size(95, 29)
        dataregCQC.TabIndex = 4
        ldatainiziocqc.BackColor = Color.White
        ldatainiziocqc.BorderStyle = BorderStyle.Fixed3D
        ldatainiziocqc.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ldatainiziocqc.ForeColor = Color.Black
        ldatainiziocqc.Location = New Point(413, 91)
        ldatainiziocqc.Name = "ldatainiziocqc"
        ldatainiziocqc.Size = New Size(90, 25)
        ldatainiziocqc.TabIndex = 6
        ldatainiziocqc.TextAlign = ContentAlignment.MiddleLeft
        nregCQC.CharacterCasing = CharacterCasing.Upper
        nregCQC.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        nregCQC.GotFocusColor = Color.Yellow
        nregCQC.Location = New Point(4, 91)
        nregCQC.LostFocusColor = Color.White
        nregCQC.Margin = New Padding(0)
        nregCQC.MaxLength = 6
        nregCQC.Name = "nregCQC"
        nregCQC.Size = New Size(61, 25)
        nregCQC.TabIndex = 3
        nregCQC.TextAlign = HorizontalAlignment.Right
        Label48.AutoSize = True
        Label48.BackColor = Color.Transparent
        Label48.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = Color.White
        Label48.ImageAlign = ContentAlignment.MiddleLeft
        Label48.Location = New Point(533, 74)
        Label48.Name = "Label48"
        Label48.Size = New Size(87, 17)
        Label48.TabIndex = 41
        Label48.Text = "DATA  FINE"
        Label48.TextAlign = ContentAlignment.MiddleLeft
        cmbCorsi.DropDownStyle = ComboBoxStyle.DropDownList
        cmbCorsi.DropDownWidth = 380
        cmbCorsi.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        cmbCorsi.FormattingEnabled = True
        cmbCorsi.ItemHeight = 17
        cmbCorsi.Items.AddRange(New Object() {"** SELEZIONARE **", "FORMAZIONE INIZIALE ACCELERATO", "FORMAZIONE INIZIALE ORDINARIO", "ESTENSIONE ACCELERATO", "ESTENSIONE ORDINARIO", "RINNOVO C.Q.C."})
        cmbCorsi.Location = New Point(182, 28)
        cmbCorsi.Name = "cmbCorsi"
        cmbCorsi.Size = New Size(300, 25)
        cmbCorsi.TabIndex = 1
        Label27.AutoSize = True
        Label27.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = Color.White
        Label27.Location = New Point(182, 8)
        Label27.Name = "Label27"
        Label27.Size = New Size(178, 17)
        Label27.TabIndex = 73
        Label27.Text = "TIPO CORSO RICHIESTO"
        Label27.TextAlign = ContentAlignment.MiddleLeft
        lncorsocqc.BackColor = Color.White
        lncorsocqc.BorderStyle = BorderStyle.Fixed3D
        lncorsocqc.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lncorsocqc.ForeColor = Color.Black
        lncorsocqc.Location = New Point(303, 91)
        lncorsocqc.Name = "lncorsocqc"
        lncorsocqc.Size = New Size(80, 25)
        lncorsocqc.TabIndex = 5
        lncorsocqc.TextAlign = ContentAlignment.MiddleLeft
        ldatafinecqc.BackColor = Color.White
        ldatafinecqc.BorderStyle = BorderStyle.Fixed3D
        ldatafinecqc.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ldatafinecqc.ForeColor = Color.Black
        ldatafinecqc.Location = New Point(533, 91)
        ldatafinecqc.Name = "ldatafinecqc"
        ldatafinecqc.Size = New Size(90, 25)
        ldatafinecqc.TabIndex = 58
        ldatafinecqc.TextAlign = ContentAlignment.MiddleLeft
        PanRecupero.Controls.Add(lidcorso)
        PanRecupero.Controls.Add(PUNTI)
        PanRecupero.Controls.Add(lPunti)
        PanRecupero.Controls.Add(orecorso)
        PanRecupero.Controls.Add(Label26)
        PanRecupero.Controls.Add(oresvolte)
        PanRecupero.Controls.Add(Label21)
        PanRecupero.Controls.Add(MostraRegistri)
        PanRecupero.Controls.Add(nCorso)
        PanRecupero.Controls.Add(TIPCORSO)
        PanRecupero.Controls.Add(Label36)
        PanRecupero.Controls.Add(Label37)
        PanRecupero.Controls.Add(Label146)
        PanRecupero.Controls.Add(Label41)
        PanRecupero.Controls.Add(Label39)
        PanRecupero.Controls.Add(Label2)
        PanRecupero.Controls.Add(datreg)
        PanRecupero.Controls.Add(dIniCorso)
        PanRecupero.Controls.Add(dFineCorso)
        PanRecupero.Controls.Add(nreg)
        PanRecupero.Controls.Add(tipocorsosigle)
        PanRecupero.Controls.Add(tipcap)
        PanRecupero.Controls.Add(tipcqc)
        PanRecupero.Controls.Add(labcqccap)
        PanRecupero.Location = New Point(7, 25)
        PanRecupero.Name = "PanRecupero"
        PanRecupero.Size = New Size(753, 116)
        PanRecupero.TabIndex = 58
        PanRecupero.Visible = False
        lidcorso.BackColor = Color.White
        lidcorso.BorderStyle = BorderStyle.Fixed3D
        lidcorso.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        lidcorso.ForeColor = Color.Black
        lidcorso.Location = New Point(106, 66)
        lidcorso.Name = "lidcorso"
        lidcorso.Size = New Size(80, 25)
        lidcorso.TabIndex = 69
        lidcorso.TextAlign = ContentAlignment.MiddleLeft
        lidcorso.Visible = False
        PUNTI.CharacterCasing = CharacterCasing.Upper
        PUNTI.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        PUNTI.GotFocusColor = Color.Yellow
        PUNTI.Location = New Point(236, 28)
        PUNTI.LostFocusColor = Color.White
        PUNTI.Margin = New Padding(0)
        PUNTI.MaxLength = 2
        PUNTI.Name = "PUNTI"
        PUNTI.Size = New Size(52, 25)
        PUNTI.TabIndex = 1
        PUNTI.TextAlign = HorizontalAlignment.Right
        lPunti.AutoSize = True

    End Sub


End Class
