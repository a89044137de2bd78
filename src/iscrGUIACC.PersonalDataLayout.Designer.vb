Partial Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.AnaRes.Controls.Add(Me.Label13)
        Me.AnaRes.Controls.Add(Me.Label11)
        Me.AnaRes.Controls.Add(Me.Label10)
        Me.AnaRes.Controls.Add(Me.Label9)
        Me.AnaRes.Controls.Add(Me.Label8)
        Me.AnaRes.Controls.Add(Me.Label7)
        Me.AnaRes.Controls.Add(Me.Label6)
        Me.AnaRes.Controls.Add(Me.Label5)
        Me.AnaRes.Controls.Add(Me.Label4)
        Me.AnaRes.Controls.Add(Me.picDiacri)
        Me.AnaRes.Controls.Add(Me.diacritico)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(6, 173)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1041, 346)
        Me.AnaRes.TabIndex = 2
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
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
        Me.nDia.Location = New System.Drawing.Point(461, 56)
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
        Me.cDia.Location = New System.Drawing.Point(219, 56)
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
        Me.Label81.Location = New System.Drawing.Point(474, 34)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 17)
        Me.Label81.TabIndex = 74
        Me.Label81.Text = "DIACRITICI"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(11, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 17)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "RECAPITI TELEFONICI"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(563, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 17)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "INDIRIZZO EMAIL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'INDIEMAIL
        '
        Me.INDIEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.INDIEMAIL.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INDIEMAIL.GotFocusColor = System.Drawing.Color.Yellow
        Me.INDIEMAIL.Location = New System.Drawing.Point(565, 308)
        Me.INDIEMAIL.LostFocusColor = System.Drawing.Color.White
        Me.INDIEMAIL.MaxLength = 200
        Me.INDIEMAIL.Name = "INDIEMAIL"
        Me.INDIEMAIL.Size = New System.Drawing.Size(470, 25)
        Me.INDIEMAIL.TabIndex = 26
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
        Me.btnCF.Location = New System.Drawing.Point(213, 177)
        Me.btnCF.Name = "btnCF"
        Me.btnCF.Size = New System.Drawing.Size(30, 26)
        Me.btnCF.TabIndex = 14
        Me.btnCF.UseVisualStyleBackColor = False
        '
        'azione
        '
        Me.azione.AutoSize = True
        Me.azione.Location = New System.Drawing.Point(394, 151)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(180, 24)
        Me.azione.TabIndex = 41
        Me.azione.Text = "ACCOMPAGNATA"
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
        Me.SESSO.Location = New System.Drawing.Point(625, 55)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(85, 25)
        Me.SESSO.TabIndex = 6
        '
        'datn
        '
        Me.datn.BackColor = System.Drawing.Color.Transparent
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.Location = New System.Drawing.Point(724, 55)
        Me.datn.Margin = New System.Windows.Forms.Padding(0)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(94, 27)
        Me.datn.TabIndex = 7
        '
        'Ntel2
        '
        Me.Ntel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel2.Location = New System.Drawing.Point(436, 308)
        Me.Ntel2.LostFocusColor = System.Drawing.Color.White
        Me.Ntel2.MaxLength = 15
        Me.Ntel2.Name = "Ntel2"
        Me.Ntel2.Size = New System.Drawing.Size(110, 25)
        Me.Ntel2.TabIndex = 25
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
        Me.GroupScans.Location = New System.Drawing.Point(826, 21)
        Me.GroupScans.Name = "GroupScans"
        Me.GroupScans.Size = New System.Drawing.Size(209, 273)
        Me.GroupScans.TabIndex = 26
        Me.GroupScans.TabStop = False
        Me.GroupScans.Text = " Foto e Firma "
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(14, 243)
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
        Me.Label49.Location = New System.Drawing.Point(22, 97)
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
        Me.delfirma.Location = New System.Drawing.Point(181, 243)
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
        Me.delfoto.Location = New System.Drawing.Point(181, 201)
        Me.delfoto.Name = "delfoto"
        Me.delfoto.Size = New System.Drawing.Size(23, 25)
        Me.delfoto.TabIndex = 2
        Me.delfoto.UseVisualStyleBackColor = False
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(11, 234)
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
        Me.foto.Location = New System.Drawing.Point(14, 32)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 16
        Me.foto.TabStop = False
        '
        'Ntel1
        '
        Me.Ntel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel1.Location = New System.Drawing.Point(155, 308)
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
        Me.Dtel2.Location = New System.Drawing.Point(292, 308)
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
        Me.Dtel1.Location = New System.Drawing.Point(14, 308)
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
        Me.NCIVR.Location = New System.Drawing.Point(614, 241)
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
        Me.Indr.Location = New System.Drawing.Point(126, 241)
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
        Me.Topr.Location = New System.Drawing.Point(14, 241)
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
        Me.Capr.Location = New System.Drawing.Point(747, 179)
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
        Me.Locr.Location = New System.Drawing.Point(435, 179)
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
        Me.Codf.Location = New System.Drawing.Point(14, 179)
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
        Me.Loce.Location = New System.Drawing.Point(571, 117)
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
        Me.SiglaEst.Location = New System.Drawing.Point(749, 117)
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
        Me.Locn.Location = New System.Drawing.Point(14, 117)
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
        Me.Cittadi.Location = New System.Drawing.Point(266, 179)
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
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(746, 97)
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
        Me.BTMRECU.Location = New System.Drawing.Point(556, 52)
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
        Me.PROVR.Location = New System.Drawing.Point(672, 179)
        Me.PROVR.Name = "PROVR"
        Me.PROVR.Size = New System.Drawing.Size(56, 25)
        Me.PROVR.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(672, 159)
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
        Me.STAEST.Location = New System.Drawing.Point(266, 117)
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
        Me.PROVN.Location = New System.Drawing.Point(197, 117)
        Me.PROVN.Name = "PROVN"
        Me.PROVN.Size = New System.Drawing.Size(56, 25)
        Me.PROVN.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(746, 159)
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
        Me.Label18.Location = New System.Drawing.Point(611, 221)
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
        Me.Label17.Location = New System.Drawing.Point(123, 221)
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
        Me.Label16.Location = New System.Drawing.Point(11, 221)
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
        Me.Label15.Location = New System.Drawing.Point(568, 97)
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
        Me.Label14.Location = New System.Drawing.Point(263, 97)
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
        Me.Label13.Location = New System.Drawing.Point(432, 159)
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
        Me.Label11.Location = New System.Drawing.Point(11, 97)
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
        Me.Label10.Location = New System.Drawing.Point(198, 97)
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
        Me.Label9.Location = New System.Drawing.Point(263, 159)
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
        Me.Label8.Location = New System.Drawing.Point(11, 159)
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
        Me.Label7.Location = New System.Drawing.Point(623, 35)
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
        Me.Label6.Location = New System.Drawing.Point(719, 35)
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
        'picDiacri
        '
        Me.picDiacri.BackgroundImage = My.Resources.Resources.checked
        Me.picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDiacri.Location = New System.Drawing.Point(503, 53)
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
        Me.diacritico.Location = New System.Drawing.Point(509, 65)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diacritico.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Navy
        Me.TabPage2.Controls.Add(Me.GroupGuiAcc)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Dati Patente e Accompagnatori"
        '
        'GroupGuiAcc
        '
        Me.GroupGuiAcc.Controls.Add(Me.EMISSA3)
        Me.GroupGuiAcc.Controls.Add(Me.Label210)
        Me.GroupGuiAcc.Controls.Add(Me.NPATPOSSA3)
        Me.GroupGuiAcc.Controls.Add(Me.Label211)
        Me.GroupGuiAcc.Controls.Add(Me.EMISSA2)
        Me.GroupGuiAcc.Controls.Add(Me.Label208)
        Me.GroupGuiAcc.Controls.Add(Me.NPATPOSSA2)
        Me.GroupGuiAcc.Controls.Add(Me.Label209)
        Me.GroupGuiAcc.Controls.Add(Me.EMISSA1)
        Me.GroupGuiAcc.Controls.Add(Me.NPATPOSSA1)
        Me.GroupGuiAcc.Controls.Add(Me.Label206)
        Me.GroupGuiAcc.Controls.Add(Me.Label199)
        Me.GroupGuiAcc.Controls.Add(Me.Label200)
        Me.GroupGuiAcc.Controls.Add(Me.locea3)
        Me.GroupGuiAcc.Controls.Add(Me.siglaesta3)
        Me.GroupGuiAcc.Controls.Add(Me.locna3)
        Me.GroupGuiAcc.Controls.Add(Me.Label201)
        Me.GroupGuiAcc.Controls.Add(Me.staesta3)
        Me.GroupGuiAcc.Controls.Add(Me.provna3)
        Me.GroupGuiAcc.Controls.Add(Me.Label202)
        Me.GroupGuiAcc.Controls.Add(Me.Label203)
        Me.GroupGuiAcc.Controls.Add(Me.Label204)
        Me.GroupGuiAcc.Controls.Add(Me.Label205)
        Me.GroupGuiAcc.Controls.Add(Me.natoila3)
        Me.GroupGuiAcc.Controls.Add(Me.noma3)
        Me.GroupGuiAcc.Controls.Add(Me.Label192)
        Me.GroupGuiAcc.Controls.Add(Me.Label193)
        Me.GroupGuiAcc.Controls.Add(Me.locea2)
        Me.GroupGuiAcc.Controls.Add(Me.siglaesta2)
        Me.GroupGuiAcc.Controls.Add(Me.locna2)
        Me.GroupGuiAcc.Controls.Add(Me.Label194)
        Me.GroupGuiAcc.Controls.Add(Me.staesta2)
        Me.GroupGuiAcc.Controls.Add(Me.provna2)
        Me.GroupGuiAcc.Controls.Add(Me.Label195)
        Me.GroupGuiAcc.Controls.Add(Me.Label196)
        Me.GroupGuiAcc.Controls.Add(Me.Label197)
        Me.GroupGuiAcc.Controls.Add(Me.Label198)
        Me.GroupGuiAcc.Controls.Add(Me.natoila2)
        Me.GroupGuiAcc.Controls.Add(Me.noma2)
        Me.GroupGuiAcc.Controls.Add(Me.Label191)
        Me.GroupGuiAcc.Controls.Add(Me.Label183)
        Me.GroupGuiAcc.Controls.Add(Me.locea1)
        Me.GroupGuiAcc.Controls.Add(Me.siglaesta1)
        Me.GroupGuiAcc.Controls.Add(Me.locna1)
        Me.GroupGuiAcc.Controls.Add(Me.Label178)
        Me.GroupGuiAcc.Controls.Add(Me.staesta1)
        Me.GroupGuiAcc.Controls.Add(Me.provna1)
        Me.GroupGuiAcc.Controls.Add(Me.Label179)
        Me.GroupGuiAcc.Controls.Add(Me.Label180)
        Me.GroupGuiAcc.Controls.Add(Me.Label181)
        Me.GroupGuiAcc.Controls.Add(Me.Label182)
        Me.GroupGuiAcc.Controls.Add(Me.natoila1)
        Me.GroupGuiAcc.Controls.Add(Me.noma1)
        Me.GroupGuiAcc.Controls.Add(Me.Label177)
        Me.GroupGuiAcc.Controls.Add(Me.gentut2)
        Me.GroupGuiAcc.Controls.Add(Me.gentut1)
        Me.GroupGuiAcc.Controls.Add(Me.loceT)
        Me.GroupGuiAcc.Controls.Add(Me.siglaestT)
        Me.GroupGuiAcc.Controls.Add(Me.locnT)
        Me.GroupGuiAcc.Controls.Add(Me.Label57)
        Me.GroupGuiAcc.Controls.Add(Me.staestT)
        Me.GroupGuiAcc.Controls.Add(Me.provnT)
        Me.GroupGuiAcc.Controls.Add(Me.Label109)
        Me.GroupGuiAcc.Controls.Add(Me.Label138)
        Me.GroupGuiAcc.Controls.Add(Me.Label164)
        Me.GroupGuiAcc.Controls.Add(Me.Label165)
        Me.GroupGuiAcc.Controls.Add(Me.Tnatoil)
        Me.GroupGuiAcc.Controls.Add(Me.Label56)
        Me.GroupGuiAcc.Controls.Add(Me.nomgen)
        Me.GroupGuiAcc.Controls.Add(Me.Label55)
        Me.GroupGuiAcc.Controls.Add(Me.Label207)
        Me.GroupGuiAcc.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGuiAcc.ForeColor = System.Drawing.Color.Yellow
        Me.GroupGuiAcc.Location = New System.Drawing.Point(6, 116)
        Me.GroupGuiAcc.Name = "GroupGuiAcc"
        Me.GroupGuiAcc.Size = New System.Drawing.Size(1041, 531)
        Me.GroupGuiAcc.TabIndex = 1
        Me.GroupGuiAcc.TabStop = False
        Me.GroupGuiAcc.Text = " Dati Richiesta "
        '
        'EMISSA3
        '
        Me.EMISSA3.BackColor = System.Drawing.Color.Transparent
        Me.EMISSA3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMISSA3.Location = New System.Drawing.Point(905, 471)
        Me.EMISSA3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EMISSA3.Name = "EMISSA3"
        Me.EMISSA3.Size = New System.Drawing.Size(89, 24)
        Me.EMISSA3.TabIndex = 35
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(904, 453)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(83, 17)
        Me.Label210.TabIndex = 118
        Me.Label210.Text = "RILASC. IL"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NPATPOSSA3
        '
        Me.NPATPOSSA3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NPATPOSSA3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPATPOSSA3.GotFocusColor = System.Drawing.Color.Yellow
        Me.NPATPOSSA3.Location = New System.Drawing.Point(726, 471)
        Me.NPATPOSSA3.LostFocusColor = System.Drawing.Color.White
        Me.NPATPOSSA3.MaxLength = 10
        Me.NPATPOSSA3.Name = "NPATPOSSA3"
        Me.NPATPOSSA3.Size = New System.Drawing.Size(123, 25)
        Me.NPATPOSSA3.TabIndex = 34
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.White
        Me.Label211.Location = New System.Drawing.Point(724, 453)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(93, 17)
        Me.Label211.TabIndex = 117
        Me.Label211.Text = "N° PATENTE"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EMISSA2
        '
        Me.EMISSA2.BackColor = System.Drawing.Color.Transparent
        Me.EMISSA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMISSA2.Location = New System.Drawing.Point(905, 356)
        Me.EMISSA2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EMISSA2.Name = "EMISSA2"
        Me.EMISSA2.Size = New System.Drawing.Size(89, 30)
        Me.EMISSA2.TabIndex = 26
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(904, 338)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(83, 17)
        Me.Label208.TabIndex = 114
        Me.Label208.Text = "RILASC. IL"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NPATPOSSA2
        '
        Me.NPATPOSSA2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NPATPOSSA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPATPOSSA2.GotFocusColor = System.Drawing.Color.Yellow
        Me.NPATPOSSA2.Location = New System.Drawing.Point(727, 356)
        Me.NPATPOSSA2.LostFocusColor = System.Drawing.Color.White
        Me.NPATPOSSA2.MaxLength = 10
        Me.NPATPOSSA2.Name = "NPATPOSSA2"
        Me.NPATPOSSA2.Size = New System.Drawing.Size(123, 25)
        Me.NPATPOSSA2.TabIndex = 25
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.White
        Me.Label209.Location = New System.Drawing.Point(725, 338)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(93, 17)
        Me.Label209.TabIndex = 113
        Me.Label209.Text = "N° PATENTE"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EMISSA1
        '
        Me.EMISSA1.BackColor = System.Drawing.Color.Transparent
        Me.EMISSA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMISSA1.Location = New System.Drawing.Point(905, 243)
        Me.EMISSA1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EMISSA1.Name = "EMISSA1"
        Me.EMISSA1.Size = New System.Drawing.Size(111, 36)
        Me.EMISSA1.TabIndex = 17
        '
        'NPATPOSSA1
        '
        Me.NPATPOSSA1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NPATPOSSA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPATPOSSA1.GotFocusColor = System.Drawing.Color.Yellow
        Me.NPATPOSSA1.Location = New System.Drawing.Point(726, 241)
        Me.NPATPOSSA1.LostFocusColor = System.Drawing.Color.White
        Me.NPATPOSSA1.MaxLength = 10
        Me.NPATPOSSA1.Name = "NPATPOSSA1"
        Me.NPATPOSSA1.Size = New System.Drawing.Size(123, 25)
        Me.NPATPOSSA1.TabIndex = 16
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.White
        Me.Label206.Location = New System.Drawing.Point(724, 223)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(93, 17)
        Me.Label206.TabIndex = 109
        Me.Label206.Text = "N° PATENTE"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.White
        Me.Label199.Location = New System.Drawing.Point(533, 400)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(66, 17)
        Me.Label199.TabIndex = 107
        Me.Label199.Text = "NATO IL"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.White
        Me.Label200.Location = New System.Drawing.Point(18, 400)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(104, 17)
        Me.Label200.TabIndex = 106
        Me.Label200.Text = "NOMINATIVO"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'locea3
        '
        Me.locea3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locea3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locea3.GotFocusColor = System.Drawing.Color.Yellow
        Me.locea3.Location = New System.Drawing.Point(475, 471)
        Me.locea3.LostFocusColor = System.Drawing.Color.White
        Me.locea3.MaxLength = 22
        Me.locea3.Name = "locea3"
        Me.locea3.Size = New System.Drawing.Size(198, 25)
        Me.locea3.TabIndex = 33
        '
        'siglaesta3
        '
        Me.siglaesta3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.siglaesta3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaesta3.GotFocusColor = System.Drawing.Color.Yellow
        Me.siglaesta3.Location = New System.Drawing.Point(394, 471)
        Me.siglaesta3.LostFocusColor = System.Drawing.Color.White
        Me.siglaesta3.MaxLength = 3
        Me.siglaesta3.Name = "siglaesta3"
        Me.siglaesta3.Size = New System.Drawing.Size(64, 25)
        Me.siglaesta3.TabIndex = 32
        '
        'locna3
        '
        Me.locna3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locna3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locna3.GotFocusColor = System.Drawing.Color.Yellow
        Me.locna3.Location = New System.Drawing.Point(695, 418)
        Me.locna3.LostFocusColor = System.Drawing.Color.White
        Me.locna3.MaxLength = 35
        Me.locna3.Name = "locna3"
        Me.locna3.Size = New System.Drawing.Size(216, 25)
        Me.locna3.TabIndex = 29
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.Location = New System.Drawing.Point(391, 453)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(51, 17)
        Me.Label201.TabIndex = 105
        Me.Label201.Text = "SIGLA"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staesta3
        '
        Me.staesta3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.staesta3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staesta3.FormattingEnabled = True
        Me.staesta3.IntegralHeight = False
        Me.staesta3.ItemHeight = 17
        Me.staesta3.Location = New System.Drawing.Point(18, 471)
        Me.staesta3.Name = "staesta3"
        Me.staesta3.Size = New System.Drawing.Size(347, 25)
        Me.staesta3.TabIndex = 31
        '
        'provna3
        '
        Me.provna3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provna3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provna3.FormattingEnabled = True
        Me.provna3.IntegralHeight = False
        Me.provna3.ItemHeight = 17
        Me.provna3.Location = New System.Drawing.Point(930, 418)
        Me.provna3.Name = "provna3"
        Me.provna3.Size = New System.Drawing.Size(64, 25)
        Me.provna3.TabIndex = 30
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(472, 453)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(212, 17)
        Me.Label202.TabIndex = 104
        Me.Label202.Text = "LOCALITA' ESTERA NASCITA"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(18, 453)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(181, 17)
        Me.Label203.TabIndex = 103
        Me.Label203.Text = "STATO ESTERO NASCITA"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(691, 400)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(157, 17)
        Me.Label204.TabIndex = 102
        Me.Label204.Text = "LOCALITA'  NASCITA"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Location = New System.Drawing.Point(927, 400)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(51, 17)
        Me.Label205.TabIndex = 101
        Me.Label205.Text = "PROV."
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'natoila3
        '
        Me.natoila3.BackColor = System.Drawing.Color.Transparent
        Me.natoila3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoila3.Location = New System.Drawing.Point(536, 418)
        Me.natoila3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.natoila3.Name = "natoila3"
        Me.natoila3.Size = New System.Drawing.Size(103, 30)
        Me.natoila3.TabIndex = 28
        '
        'noma3
        '
        Me.noma3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noma3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noma3.GotFocusColor = System.Drawing.Color.Yellow
        Me.noma3.Location = New System.Drawing.Point(18, 418)
        Me.noma3.LostFocusColor = System.Drawing.Color.White
        Me.noma3.MaxLength = 70
        Me.noma3.Name = "noma3"
        Me.noma3.Size = New System.Drawing.Size(458, 25)
        Me.noma3.TabIndex = 27
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.White
        Me.Label192.Location = New System.Drawing.Point(533, 285)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(66, 17)
        Me.Label192.TabIndex = 93
        Me.Label192.Text = "NATO IL"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(18, 285)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(104, 17)
        Me.Label193.TabIndex = 92
        Me.Label193.Text = "NOMINATIVO"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'locea2
        '
        Me.locea2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locea2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locea2.GotFocusColor = System.Drawing.Color.Yellow
        Me.locea2.Location = New System.Drawing.Point(475, 356)
        Me.locea2.LostFocusColor = System.Drawing.Color.White
        Me.locea2.MaxLength = 22
        Me.locea2.Name = "locea2"
        Me.locea2.Size = New System.Drawing.Size(208, 25)
        Me.locea2.TabIndex = 24
        '
        'siglaesta2
        '
        Me.siglaesta2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.siglaesta2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaesta2.GotFocusColor = System.Drawing.Color.Yellow
        Me.siglaesta2.Location = New System.Drawing.Point(394, 356)
        Me.siglaesta2.LostFocusColor = System.Drawing.Color.White
        Me.siglaesta2.MaxLength = 3
        Me.siglaesta2.Name = "siglaesta2"
        Me.siglaesta2.Size = New System.Drawing.Size(64, 25)
        Me.siglaesta2.TabIndex = 23
        '
        'locna2
        '
        Me.locna2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locna2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locna2.GotFocusColor = System.Drawing.Color.Yellow
        Me.locna2.Location = New System.Drawing.Point(695, 303)
        Me.locna2.LostFocusColor = System.Drawing.Color.White
        Me.locna2.MaxLength = 35
        Me.locna2.Name = "locna2"
        Me.locna2.Size = New System.Drawing.Size(216, 25)
        Me.locna2.TabIndex = 20
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(391, 338)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(51, 17)
        Me.Label194.TabIndex = 91
        Me.Label194.Text = "SIGLA"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staesta2
        '
        Me.staesta2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.staesta2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staesta2.FormattingEnabled = True
        Me.staesta2.IntegralHeight = False
        Me.staesta2.ItemHeight = 17
        Me.staesta2.Location = New System.Drawing.Point(18, 356)
        Me.staesta2.Name = "staesta2"
        Me.staesta2.Size = New System.Drawing.Size(347, 25)
        Me.staesta2.TabIndex = 22
    End Sub
End Class
