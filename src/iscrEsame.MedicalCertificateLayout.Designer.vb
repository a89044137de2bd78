Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'ncqccard
        '
        ncqccard.MaxLength = 10
        ncqccard.Name = "ncqccard"
        ncqccard.Size = New System.Drawing.Size(114, 25)
        ncqccard.TabIndex = 6
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.White
        Label33.Location = New System.Drawing.Point(11, 314)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(116, 17)
        Label33.TabIndex = 45
        Label33.Text = "N. C.Q.C. CARD"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Protprec
        '
        Protprec.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Protprec.Location = New System.Drawing.Point(11, 270)
        Protprec.Mask = ">##??A#####"
        Protprec.Name = "Protprec"
        Protprec.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Protprec.Size = New System.Drawing.Size(115, 25)
        Protprec.TabIndex = 5
        '
        'Label54
        '
        Label54.BackColor = System.Drawing.Color.Transparent
        Label54.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.Yellow
        Label54.Location = New System.Drawing.Point(127, 244)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(162, 46)
        Label54.TabIndex = 62
        Label54.Text = "da indicare per il 'RIPORTO TEORIA'"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Label34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.White
        Label34.Location = New System.Drawing.Point(143, 297)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(146, 36)
        Label34.TabIndex = 46
        Label34.Text = "DATA INIZIO CORSO C.Q.C."
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cambio
        '
        cambio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cambio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cambio.FormattingEnabled = True
        cambio.ItemHeight = 17
        cambio.Items.AddRange(New Object() {"**SELEZIONA**", "MECCANICO", "AUTOMATICO"})
        cambio.Location = New System.Drawing.Point(109, 54)
        cambio.Name = "cambio"
        cambio.Size = New System.Drawing.Size(174, 25)
        cambio.TabIndex = 1
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.White
        Label31.Location = New System.Drawing.Point(107, 36)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(176, 17)
        Label31.TabIndex = 33
        Label31.Text = "TIPO CAMBIO VEICOLO"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.White
        Label30.Location = New System.Drawing.Point(11, 36)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(81, 17)
        Label30.TabIndex = 14
        Label30.Text = "PAT. RICH."
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'patrich
        '
        patrich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        patrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        patrich.FormattingEnabled = True
        patrich.ItemHeight = 17
        patrich.Items.AddRange(New Object() {"****", "AM", "A1", "A2", "A ", "B1", "B ", "C1", "C ", "D1", "D ", "BE", "C1E", "CE", "D1E", "DE", "KA", "KB"})
        patrich.Location = New System.Drawing.Point(11, 54)
        patrich.Name = "patrich"
        patrich.Size = New System.Drawing.Size(75, 25)
        patrich.TabIndex = 0
        '
        'TabPage2
        '
        TabPage2.BackColor = System.Drawing.Color.Navy
        TabPage2.Controls.Add(GroupBox4)
        TabPage2.Controls.Add(GroupBox6)
        TabPage2.Controls.Add(GroupProtRinn)
        TabPage2.Controls.Add(GroupMedico)
        TabPage2.Location = New System.Drawing.Point(4, 29)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(1053, 639)
        TabPage2.TabIndex = 1
        TabPage2.Text = "   Certificato Medico "
        '
        'GroupBox4
        '
        GroupBox4.BackColor = System.Drawing.Color.Transparent
        GroupBox4.Controls.Add(btnVCM)
        GroupBox4.Controls.Add(btnCCM)
        GroupBox4.Controls.Add(btnRCM)
        GroupBox4.Controls.Add(btnMFF)
        GroupBox4.Controls.Add(btnMPF)
        GroupBox4.Controls.Add(btnPF)
        GroupBox4.Controls.Add(btnSF)
        GroupBox4.Controls.Add(btnMSF)
        GroupBox4.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox4.ForeColor = System.Drawing.Color.Yellow
        GroupBox4.Location = New System.Drawing.Point(6, 536)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(1041, 100)
        GroupBox4.TabIndex = 3
        GroupBox4.TabStop = False
        GroupBox4.Text = " Opzioni Trasmissione Certificato Medico "
        '
        'btnVCM
        '
        btnVCM.BackColor = System.Drawing.SystemColors.ScrollBar
        btnVCM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnVCM.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnVCM.FlatAppearance.BorderSize = 3
        btnVCM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnVCM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnVCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnVCM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnVCM.ForeColor = System.Drawing.Color.Black
        btnVCM.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnVCM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnVCM.Location = New System.Drawing.Point(521, 36)
        btnVCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnVCM.Name = "btnVCM"
        btnVCM.Size = New System.Drawing.Size(165, 58)
        btnVCM.TabIndex = 94
        btnVCM.Text = "VISUALIZZA RICHIESTA"
        btnVCM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnVCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnVCM, "Visualizza il 'Certificato Medico' come risultante al C.E.D.")
        btnVCM.UseVisualStyleBackColor = False
        '
        'btnCCM
        '
        btnCCM.BackColor = System.Drawing.SystemColors.ScrollBar
        btnCCM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnCCM.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnCCM.FlatAppearance.BorderSize = 3
        btnCCM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnCCM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnCCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCCM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCCM.ForeColor = System.Drawing.Color.Black
        btnCCM.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnCCM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnCCM.Location = New System.Drawing.Point(703, 36)
        btnCCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnCCM.Name = "btnCCM"
        btnCCM.Size = New System.Drawing.Size(161, 58)
        btnCCM.TabIndex = 95
        btnCCM.Text = "CANCELLA RICHIESTA"
        btnCCM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnCCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        ToolTip1.SetToolTip(btnCCM, "Cancella la richiesta di 'Certificato Medico' già inviata")
        btnCCM.UseVisualStyleBackColor = False
        '
        'btnRCM
        '
        btnRCM.BackColor = System.Drawing.SystemColors.ScrollBar
        btnRCM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnRCM.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnRCM.FlatAppearance.BorderSize = 3
        btnRCM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnRCM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnRCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnRCM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnRCM.ForeColor = System.Drawing.Color.Black
        btnRCM.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnRCM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnRCM.Location = New System.Drawing.Point(881, 36)
        btnRCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnRCM.Name = "btnRCM"
        btnRCM.Size = New System.Drawing.Size(154, 58)
        btnRCM.TabIndex = 97
        btnRCM.Text = "STAMPA RICEVUTA"
        btnRCM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnRCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnRCM, "Effettua la stampa della ricevuta o del 'Certificato Medico' in funzione dello 'St" &
        "ato Richiesta'")
        btnRCM.UseVisualStyleBackColor = False
        '
        'btnMSF
        '
        btnMSF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnMSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnMSF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnMSF.FlatAppearance.BorderSize = 3
        btnMSF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnMSF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnMSF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMSF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMSF.ForeColor = System.Drawing.Color.Black
        btnMSF.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnMSF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMSF.Location = New System.Drawing.Point(180, 36)
        btnMSF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnMSF.Name = "btnMSF"
        btnMSF.Size = New System.Drawing.Size(154, 58)
        btnMSF.TabIndex = 98
        btnMSF.Text = "MODIFICA II FASE"
        btnMSF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnMSF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnMSF, "Modifica la 'SECONDA FASE' inviata, relativamente ai dati sanitari e di abilitazio" &
        "ni patente")
        btnMSF.UseVisualStyleBackColor = False
        '
        'btnMFF
        '
        btnMFF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnMFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnMFF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnMFF.FlatAppearance.BorderSize = 3
        btnMFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnMFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnMFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMFF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMFF.ForeColor = System.Drawing.Color.Black
        btnMFF.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnMFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMFF.Location = New System.Drawing.Point(350, 36)
        btnMFF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnMFF.Name = "btnMFF"
        btnMFF.Size = New System.Drawing.Size(154, 58)
        btnMFF.TabIndex = 100
        btnMFF.Text = "MODIFICA FOTO"
        btnMFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnMFF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnMFF, "Invia la richiesta di 'Modifica Foto e Firma' già inviate")
        btnMFF.UseVisualStyleBackColor = False
        '
        'btnMPF
        '
        btnMPF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnMPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnMPF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnMPF.FlatAppearance.BorderSize = 3
        btnMPF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnMPF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnMPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMPF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMPF.ForeColor = System.Drawing.Color.Black
        btnMPF.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnMPF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMPF.Location = New System.Drawing.Point(8, 37)
        btnMPF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnMPF.Name = "btnMPF"
        btnMPF.Size = New System.Drawing.Size(154, 58)
        btnMPF.TabIndex = 99
        btnMPF.Text = "MODIFICA I FASE"
        btnMPF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnMPF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnMPF, "Modifica la 'Prima Fase Inviata' relativamente ai dati del documento e di residen" &
        "za ")
        btnMPF.UseVisualStyleBackColor = False
        '
        'btnPF
        '
        btnPF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnPF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnPF.FlatAppearance.BorderSize = 3
        btnPF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnPF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnPF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPF.ForeColor = System.Drawing.Color.Black
        btnPF.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnPF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnPF.Location = New System.Drawing.Point(7, 36)
        btnPF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnPF.Name = "btnPF"
        btnPF.Size = New System.Drawing.Size(154, 58)
        btnPF.TabIndex = 93
        btnPF.Text = "INVIO I FASE"
        btnPF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnPF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnPF.UseVisualStyleBackColor = False
        '
        'btnSF
        '
        btnSF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnSF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnSF.FlatAppearance.BorderSize = 3
        btnSF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnSF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnSF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSF.ForeColor = System.Drawing.Color.Black
        btnSF.Image = CType(My.Resources.Resources.worldconn, System.Drawing.Image)
        btnSF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnSF.Location = New System.Drawing.Point(179, 37)
        btnSF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnSF.Name = "btnSF"
        btnSF.Size = New System.Drawing.Size(154, 58)
        btnSF.TabIndex = 96
        btnSF.Text = "INVIO II FASE"
        btnSF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnSF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnSF, "Invia la 'Seconda Fase' ovvero i dati sanitari e conferma i dati inviati in 'Prima" &
        " Fase'")
        btnSF.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Button8)
        GroupBox6.Controls.Add(cmRitPag)
        GroupBox6.Controls.Add(Label64)
        GroupBox6.Controls.Add(Label66)
        GroupBox6.Controls.Add(Label78)
        GroupBox6.Controls.Add(cmPagam)
        GroupBox6.Controls.Add(Label79)
        GroupBox6.Controls.Add(cmIdPagam)
        GroupBox6.Controls.Add(Label80)
        GroupBox6.Controls.Add(panCertpagoPA)
        GroupBox6.Controls.Add(panCMselPag)
        GroupBox6.Controls.Add(panCMnopag)
        GroupBox6.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox6.ForeColor = System.Drawing.Color.Yellow
        GroupBox6.Location = New System.Drawing.Point(6, 394)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(1041, 138)
        GroupBox6.TabIndex = 2
        GroupBox6.TabStop = False
        GroupBox6.Text = " Dati Pagamento Certificato Medico "
        '
        'Button8
        '
        Button8.BackColor = System.Drawing.SystemColors.ScrollBar
        Button8.BackgroundImage = CType(My.Resources.Resources.saldoana, System.Drawing.Image)
        Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button8.FlatAppearance.BorderSize = 3
        Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button8.ForeColor = System.Drawing.Color.Black
        Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Button8.Location = New System.Drawing.Point(949, 74)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(78, 59)
        Button8.TabIndex = 4
        ToolTip1.SetToolTip(Button8, "Visualizza i crediti residui per 'BOLLO'")
        Button8.UseVisualStyleBackColor = False
        '
        'cmRitPag
        '
        cmRitPag.BackColor = System.Drawing.SystemColors.ScrollBar
        cmRitPag.BackgroundImage = CType(My.Resources.Resources.ritenta, System.Drawing.Image)
        cmRitPag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        cmRitPag.FlatAppearance.BorderColor = System.Drawing.Color.White
        cmRitPag.FlatAppearance.BorderSize = 3
        cmRitPag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        cmRitPag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cmRitPag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmRitPag.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmRitPag.ForeColor = System.Drawing.Color.Black
        cmRitPag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        cmRitPag.Location = New System.Drawing.Point(30, 88)
        cmRitPag.Name = "cmRitPag"
        cmRitPag.Size = New System.Drawing.Size(128, 44)
        cmRitPag.TabIndex = 1
        cmRitPag.Text = "RITENTA PAGAMENTO"
        cmRitPag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        cmRitPag.UseVisualStyleBackColor = False
        cmRitPag.Visible = False
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(430, 21)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(0, 24)
        Label64.TabIndex = 57
        Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label64.Visible = False
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(230, 68)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(0, 24)
        Label66.TabIndex = 56
        Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label66.Visible = False
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Location = New System.Drawing.Point(437, 22)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(0, 24)
        Label78.TabIndex = 55
        Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label78.Visible = False
        '
        'cmPagam
        '
        cmPagam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmPagam.DropDownWidth = 170
        cmPagam.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmPagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmPagam.FormattingEnabled = True
        cmPagam.ItemHeight = 17
        cmPagam.Items.AddRange(New Object() {"* SELEZIONARE *", "NESSUNO", "PAGOPA"})
        cmPagam.Location = New System.Drawing.Point(18, 57)
        cmPagam.Name = "cmPagam"
        cmPagam.Size = New System.Drawing.Size(142, 25)
        cmPagam.TabIndex = 0
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.ForeColor = System.Drawing.Color.White
        Label79.Location = New System.Drawing.Point(15, 37)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(144, 17)
        Label79.TabIndex = 14
        Label79.Text = "MOD. PAGAMENTO"
        '
        'cmIdPagam
        '
        cmIdPagam.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cmIdPagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmIdPagam.GotFocusColor = System.Drawing.Color.Yellow
        cmIdPagam.Location = New System.Drawing.Point(910, 41)
        cmIdPagam.LostFocusColor = System.Drawing.Color.White
        cmIdPagam.MaxLength = 20
        cmIdPagam.Name = "cmIdPagam"
        cmIdPagam.ReadOnly = True
        cmIdPagam.Size = New System.Drawing.Size(119, 25)
        cmIdPagam.TabIndex = 3
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.ForeColor = System.Drawing.Color.White
        Label80.Location = New System.Drawing.Point(907, 19)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(129, 17)
        Label80.TabIndex = 51
        Label80.Text = "ID.  PAGAMENTO"
        '
        'panCertpagoPA
        '
        panCertpagoPA.Controls.Add(Label55)
        panCertpagoPA.Controls.Add(Button13)
        panCertpagoPA.Controls.Add(Label100)
        panCertpagoPA.Controls.Add(cmIdRich)
        panCertpagoPA.Controls.Add(btnDettIUV)
        panCertpagoPA.Controls.Add(cmpagopa)
        panCertpagoPA.Controls.Add(btnGenIUVmedico)
        panCertpagoPA.Controls.Add(Label48)
        panCertpagoPA.Location = New System.Drawing.Point(236, 31)
        panCertpagoPA.Name = "panCertpagoPA"
        panCertpagoPA.Size = New System.Drawing.Size(636, 98)
        panCertpagoPA.TabIndex = 2
        panCertpagoPA.Visible = False
        '
        'Label55
        '
        Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.White
        Label55.Location = New System.Drawing.Point(24, 29)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(137, 43)
        Label55.TabIndex = 70
        Label55.Text = "IDENT. RICHIESTA PAGOPA"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Button13.BackColor = System.Drawing.SystemColors.ScrollBar
        Button13.BackgroundImage = CType(My.Resources.Resources.delfoto, System.Drawing.Image)
        Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button13.FlatAppearance.BorderSize = 3
        Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button13.Location = New System.Drawing.Point(198, 71)
        Button13.Name = "Button13"
        Button13.Size = New System.Drawing.Size(23, 25)
        Button13.TabIndex = 2
        ToolTip1.SetToolTip(Button13, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Button13.UseVisualStyleBackColor = False
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.ForeColor = System.Drawing.Color.White
        Label100.Location = New System.Drawing.Point(179, 3)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(0, 17)
        Label100.TabIndex = 64
        '
        'cmIdRich
        '
        cmIdRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cmIdRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmIdRich.GotFocusColor = System.Drawing.Color.Yellow
        cmIdRich.Location = New System.Drawing.Point(26, 71)
        cmIdRich.LostFocusColor = System.Drawing.Color.White
        cmIdRich.MaxLength = 15
        cmIdRich.Name = "cmIdRich"
        cmIdRich.ReadOnly = True
        cmIdRich.Size = New System.Drawing.Size(131, 25)
        cmIdRich.TabIndex = 0
        cmIdRich.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnDettIUV
        '
        btnDettIUV.BackColor = System.Drawing.SystemColors.ScrollBar
        btnDettIUV.BackgroundImage = CType(My.Resources.Resources.bacchetta, System.Drawing.Image)
        btnDettIUV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnDettIUV.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnDettIUV.FlatAppearance.BorderSize = 3
        btnDettIUV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnDettIUV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnDettIUV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnDettIUV.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnDettIUV.ForeColor = System.Drawing.Color.Black
        btnDettIUV.Location = New System.Drawing.Point(168, 70)
        btnDettIUV.Name = "btnDettIUV"
        btnDettIUV.Size = New System.Drawing.Size(22, 26)
        btnDettIUV.TabIndex = 1
        ToolTip1.SetToolTip(btnDettIUV, "Visualizza i dati relativi allo IUV")
        btnDettIUV.UseVisualStyleBackColor = False
        '
        'cmpagopa
        '
        cmpagopa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cmpagopa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmpagopa.GotFocusColor = System.Drawing.Color.Yellow
        cmpagopa.Location = New System.Drawing.Point(238, 71)
        cmpagopa.LostFocusColor = System.Drawing.Color.White
        cmpagopa.MaxLength = 17
        cmpagopa.Name = "cmpagopa"
        cmpagopa.Size = New System.Drawing.Size(188, 25)
        cmpagopa.TabIndex = 3
        cmpagopa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGenIUVmedico
        '
        btnGenIUVmedico.BackColor = System.Drawing.SystemColors.ScrollBar
        btnGenIUVmedico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btnGenIUVmedico.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnGenIUVmedico.FlatAppearance.BorderSize = 3
        btnGenIUVmedico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnGenIUVmedico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnGenIUVmedico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnGenIUVmedico.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnGenIUVmedico.ForeColor = System.Drawing.Color.Black
        btnGenIUVmedico.Image = CType(My.Resources.Resources.pagopapiccolo, System.Drawing.Image)
        btnGenIUVmedico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnGenIUVmedico.Location = New System.Drawing.Point(456, 39)
        btnGenIUVmedico.Name = "btnGenIUVmedico"
        btnGenIUVmedico.Size = New System.Drawing.Size(184, 59)
        btnGenIUVmedico.TabIndex = 4
        btnGenIUVmedico.Text = "GENERAZIONE E PAGAMENTO IUV"
        btnGenIUVmedico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnGenIUVmedico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnGenIUVmedico, "Avvia l'interfaccia di generazione e pagamento IUV")
        btnGenIUVmedico.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Label48.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.White
        Label48.Location = New System.Drawing.Point(230, 29)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(202, 43)
        Label48.TabIndex = 69
        Label48.Text = "ESTREMO DI PAGAMENTO O NUMERO IUV"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panCMselPag
        '
        panCMselPag.Controls.Add(Label90)
        panCMselPag.Location = New System.Drawing.Point(250, 65)
        panCMselPag.Name = "panCMselPag"
        panCMselPag.Size = New System.Drawing.Size(606, 57)
        panCMselPag.TabIndex = 2
        panCMselPag.Visible = False
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.ForeColor = System.Drawing.Color.Yellow
        Label90.Location = New System.Drawing.Point(36, 19)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(558, 26)
        Label90.TabIndex = 49
        Label90.Text = "SELEZIONARE LA MODALITA' DI PAGAMENTO"
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panCMnopag
        '
        panCMnopag.Controls.Add(Label89)
        panCMnopag.Location = New System.Drawing.Point(248, 68)
        panCMnopag.Name = "panCMnopag"
        panCMnopag.Size = New System.Drawing.Size(613, 54)
        panCMnopag.TabIndex = 2
        panCMnopag.Visible = False
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.ForeColor = System.Drawing.Color.Yellow
        Label89.Location = New System.Drawing.Point(173, 13)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(266, 26)
        Label89.TabIndex = 49
        Label89.Text = "NESSUN PAGAMENTO"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupProtRinn
        '
        GroupProtRinn.BackColor = System.Drawing.Color.Transparent
        GroupProtRinn.Controls.Add(cmCodautos)
        GroupProtRinn.Controls.Add(idRichiesta)
        GroupProtRinn.Controls.Add(Label60)
        GroupProtRinn.Controls.Add(Label62)
        GroupProtRinn.Controls.Add(cmAggStato)
        GroupProtRinn.Controls.Add(Label153)
        GroupProtRinn.Controls.Add(cmStatorichCod)
        GroupProtRinn.Controls.Add(Label142)
        GroupProtRinn.Controls.Add(protmedico)
        GroupProtRinn.Controls.Add(Label136)
        GroupProtRinn.Controls.Add(cmdatid)
        GroupProtRinn.Controls.Add(cmStatorich)
        GroupProtRinn.Controls.Add(provv)
        GroupProtRinn.Controls.Add(Label99)
        GroupProtRinn.Controls.Add(Locv)
        GroupProtRinn.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupProtRinn.ForeColor = System.Drawing.Color.Yellow
        GroupProtRinn.Location = New System.Drawing.Point(6, 2)
        GroupProtRinn.Name = "GroupProtRinn"
        GroupProtRinn.Size = New System.Drawing.Size(1044, 100)
        GroupProtRinn.TabIndex = 0
        GroupProtRinn.TabStop = False
        GroupProtRinn.Text = " Protocollo - Stato Richiesta "
        '
        'cmCodautos
        '
        cmCodautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmCodautos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmCodautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmCodautos.FormattingEnabled = True
        cmCodautos.ItemHeight = 17
        cmCodautos.Items.AddRange(New Object() {"****"})
        cmCodautos.Location = New System.Drawing.Point(11, 65)
        cmCodautos.Name = "cmCodautos"
        cmCodautos.Size = New System.Drawing.Size(69, 25)
        cmCodautos.TabIndex = 0
        '
        'idRichiesta
        '
        idRichiesta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        idRichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        idRichiesta.GotFocusColor = System.Drawing.Color.Yellow
        idRichiesta.Location = New System.Drawing.Point(351, 65)
        idRichiesta.LostFocusColor = System.Drawing.Color.White
        idRichiesta.MaxLength = 25
        idRichiesta.Name = "idRichiesta"
        idRichiesta.Size = New System.Drawing.Size(109, 25)
        idRichiesta.TabIndex = 3
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.White
        Label60.Location = New System.Drawing.Point(8, 45)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(72, 17)
        Label60.TabIndex = 1
        Label60.Text = "AUTOSC."
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.BackColor = System.Drawing.Color.Transparent
        Label62.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.White
        Label62.Location = New System.Drawing.Point(351, 45)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(109, 17)
        Label62.TabIndex = 64
        Label62.Text = "ID. RICHIESTA"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmAggStato
        '
        cmAggStato.AutoSize = True
        cmAggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        cmAggStato.BackgroundImage = CType(My.Resources.Resources.aggiorna, System.Drawing.Image)
        cmAggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        cmAggStato.FlatAppearance.BorderColor = System.Drawing.Color.White
        cmAggStato.FlatAppearance.BorderSize = 3
        cmAggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        cmAggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cmAggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmAggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAggStato.ForeColor = System.Drawing.Color.Black
        cmAggStato.Location = New System.Drawing.Point(988, 51)
        cmAggStato.Name = "cmAggStato"
        cmAggStato.Size = New System.Drawing.Size(48, 39)
        cmAggStato.TabIndex = 7
        cmAggStato.UseVisualStyleBackColor = False
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.BackColor = System.Drawing.Color.Transparent
        Label153.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label153.ForeColor = System.Drawing.Color.White
        Label153.Location = New System.Drawing.Point(761, 46)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(186, 17)
        Label153.TabIndex = 22
        Label153.Text = "STATO DELLA RICHIESTA"
        '
        'cmStatorichCod
        '
        cmStatorichCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmStatorichCod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmStatorichCod.FormattingEnabled = True
        cmStatorichCod.ItemHeight = 15
        cmStatorichCod.Items.AddRange(New Object() {"DI", "PF", "AN", "IN", "RP", "ST"})
        cmStatorichCod.Location = New System.Drawing.Point(764, 36)
        cmStatorichCod.Name = "cmStatorichCod"
        cmStatorichCod.Size = New System.Drawing.Size(282, 23)
        cmStatorichCod.TabIndex = 54
        cmStatorichCod.Visible = False
        '
        'Label142
        '
        Label142.AutoSize = True
        Label142.BackColor = System.Drawing.Color.Transparent
        Label142.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label142.ForeColor = System.Drawing.Color.White
        Label142.Location = New System.Drawing.Point(593, 45)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(148, 17)
        Label142.TabIndex = 5
        Label142.Text = "PROT. CERTIFICATO"
        Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'protmedico
        '
        protmedico.BackColor = System.Drawing.Color.White
        protmedico.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        protmedico.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        protmedico.GotFocusColor = System.Drawing.Color.Yellow
        protmedico.Location = New System.Drawing.Point(596, 65)
        protmedico.LostFocusColor = System.Drawing.Color.White
        protmedico.MaxLength = 25
        protmedico.Name = "protmedico"
        protmedico.Size = New System.Drawing.Size(152, 25)
        protmedico.TabIndex = 5
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.BackColor = System.Drawing.Color.Transparent
        Label136.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label136.ForeColor = System.Drawing.Color.White
        Label136.Location = New System.Drawing.Point(487, 45)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(47, 17)
        Label136.TabIndex = 41
        Label136.Text = "DATA"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdatid
        '
        cmdatid.BackColor = System.Drawing.Color.Transparent
        cmdatid.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdatid.ForeColor = System.Drawing.Color.Black
        cmdatid.Location = New System.Drawing.Point(488, 65)
        cmdatid.Margin = New System.Windows.Forms.Padding(6)
        cmdatid.Name = "cmdatid"
        cmdatid.Size = New System.Drawing.Size(90, 29)
        cmdatid.TabIndex = 4
        '
        'cmStatorich
        '
        cmStatorich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmStatorich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmStatorich.FormattingEnabled = True
        cmStatorich.ItemHeight = 17
        cmStatorich.Items.AddRange(New Object() {"RICHIESTA DA INVIARE ", "PRIMA FASE", "ANNULLATA", "INSERITA", "PAGAMENTO DA RIPETERE", "SOSTITUITO"})
        cmStatorich.Location = New System.Drawing.Point(764, 65)
        cmStatorich.Name = "cmStatorich"
        cmStatorich.Size = New System.Drawing.Size(218, 25)
        cmStatorich.TabIndex = 6
        '
        'provv
        '
        provv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        provv.Enabled = False
        provv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        provv.FormattingEnabled = True
        provv.IntegralHeight = False
        provv.ItemHeight = 17
        provv.Location = New System.Drawing.Point(260, 65)
        provv.Name = "provv"
        provv.Size = New System.Drawing.Size(61, 25)
        provv.TabIndex = 2
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.ForeColor = System.Drawing.Color.White
        Label99.Location = New System.Drawing.Point(101, 45)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(236, 17)
        Label99.TabIndex = 85
        Label99.Text = "LOCAL. E PROV. VISITA MEDICA"
        Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Locv
        '
        Locv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Locv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Locv.GotFocusColor = System.Drawing.Color.Yellow
        Locv.Location = New System.Drawing.Point(103, 65)
        Locv.LostFocusColor = System.Drawing.Color.White
        Locv.MaxLength = 35
        Locv.Name = "Locv"
        Locv.ReadOnly = True
        Locv.Size = New System.Drawing.Size(134, 25)
        Locv.TabIndex = 1
        '
        'GroupMedico
        '
        GroupMedico.BackColor = System.Drawing.Color.Transparent
        GroupMedico.Controls.Add(Button10)
        GroupMedico.Controls.Add(Label83)
        GroupMedico.Controls.Add(cmAnn5)
        GroupMedico.Controls.Add(cmAnn3)
        GroupMedico.Controls.Add(cmAnn4)
        GroupMedico.Controls.Add(cmAnn1)
        GroupMedico.Controls.Add(cmAnn2)
        GroupMedico.Controls.Add(oCml)
        GroupMedico.Controls.Add(Label84)
        GroupMedico.Controls.Add(Label94)
        GroupMedico.Controls.Add(noteRich)
        GroupMedico.Controls.Add(patCerMed)
        GroupMedico.Controls.Add(cbObbEG)
        GroupMedico.Controls.Add(cbElimA)
        GroupMedico.Controls.Add(cbElimAM)
        GroupMedico.Controls.Add(cbReazione)
        GroupMedico.Controls.Add(Label47)
        GroupMedico.Controls.Add(cbExtraTime)
        GroupMedico.Controls.Add(Label35)
        GroupMedico.Controls.Add(cmbRiclass)
        GroupMedico.Controls.Add(Label63)
        GroupMedico.Controls.Add(Label68)
        GroupMedico.Controls.Add(txtdistanza)
        GroupMedico.Controls.Add(presteccod1)
        GroupMedico.Controls.Add(txtvelocita)
        GroupMedico.Controls.Add(Label61)
        GroupMedico.Controls.Add(noteSani)
        GroupMedico.Controls.Add(Label67)
        GroupMedico.Controls.Add(PRESTEC1)
        GroupMedico.Controls.Add(Label65)
        GroupMedico.Controls.Add(newscad)
        GroupMedico.Controls.Add(PRESTEC2)
        GroupMedico.Controls.Add(PRESTEC3)
        GroupMedico.Controls.Add(Label28)
        GroupMedico.Controls.Add(PRESTEC4)
        GroupMedico.Controls.Add(datvis)
        GroupMedico.Controls.Add(codicecandidato)
        GroupMedico.Controls.Add(Label27)
        GroupMedico.Controls.Add(codmed)
        GroupMedico.Controls.Add(PRESTEC5)
        GroupMedico.Controls.Add(PRESTEC6)
        GroupMedico.Controls.Add(PRESTEC7)
        GroupMedico.Controls.Add(PRESTEC8)
        GroupMedico.Controls.Add(Label174)
        GroupMedico.Controls.Add(Label173)
        GroupMedico.Controls.Add(Label172)
        GroupMedico.Controls.Add(Label171)
        GroupMedico.Controls.Add(Label170)
        GroupMedico.Controls.Add(Label169)
        GroupMedico.Controls.Add(Label168)
        GroupMedico.Controls.Add(Label167)
        GroupMedico.Controls.Add(Label29)
        GroupMedico.Controls.Add(Label93)
        GroupMedico.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupMedico.ForeColor = System.Drawing.Color.Yellow
        GroupMedico.Location = New System.Drawing.Point(6, 106)
        GroupMedico.Name = "GroupMedico"
        GroupMedico.Size = New System.Drawing.Size(1041, 282)
        GroupMedico.TabIndex = 1
        GroupMedico.TabStop = False
        GroupMedico.Text = " Dati Medici "
        '
        'Button10
        '
        Button10.BackColor = System.Drawing.SystemColors.ScrollBar
        Button10.BackgroundImage = CType(My.Resources.Resources.info, System.Drawing.Image)
        Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button10.FlatAppearance.BorderSize = 3
        Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button10.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button10.ForeColor = System.Drawing.Color.Black
        Button10.Location = New System.Drawing.Point(520, 22)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(28, 28)
        Button10.TabIndex = 142
        ToolTip1.SetToolTip(Button10, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
        Button10.UseVisualStyleBackColor = False
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.ForeColor = System.Drawing.Color.White
        Label83.Location = New System.Drawing.Point(303, 34)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(211, 17)
        Label83.TabIndex = 143
        Label83.Text = "ANNOTAZIONI / DISPOSITIVI"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmAnn5
        '
        cmAnn5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmAnn5.Enabled = False
        cmAnn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmAnn5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAnn5.FormattingEnabled = True
        cmAnn5.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        cmAnn5.Location = New System.Drawing.Point(550, 59)
        cmAnn5.Name = "cmAnn5"
        cmAnn5.Size = New System.Drawing.Size(50, 25)
        cmAnn5.TabIndex = 6
        cmAnn5.Tag = "5"
        '
        'cmAnn3
        '
        cmAnn3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmAnn3.Enabled = False
        cmAnn3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmAnn3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAnn3.FormattingEnabled = True
        cmAnn3.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        cmAnn3.Location = New System.Drawing.Point(402, 59)
        cmAnn3.Name = "cmAnn3"
        cmAnn3.Size = New System.Drawing.Size(50, 25)
        cmAnn3.TabIndex = 4
        cmAnn3.Tag = "5"
        '
        'cmAnn4
        '
        cmAnn4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmAnn4.Enabled = False
        cmAnn4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmAnn4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAnn4.FormattingEnabled = True
        cmAnn4.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        cmAnn4.Location = New System.Drawing.Point(476, 59)
        cmAnn4.Name = "cmAnn4"
        cmAnn4.Size = New System.Drawing.Size(50, 25)
        cmAnn4.TabIndex = 5
        cmAnn4.Tag = "5"
        '
        'cmAnn1
        '
        cmAnn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmAnn1.Enabled = False
        cmAnn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmAnn1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAnn1.FormattingEnabled = True
        cmAnn1.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        cmAnn1.Location = New System.Drawing.Point(254, 59)
        cmAnn1.Name = "cmAnn1"
        cmAnn1.Size = New System.Drawing.Size(50, 25)
        cmAnn1.TabIndex = 2
        cmAnn1.Tag = "5"
        '
        'cmAnn2
        '
        cmAnn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmAnn2.Enabled = False
        cmAnn2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmAnn2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAnn2.FormattingEnabled = True
        cmAnn2.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        cmAnn2.Location = New System.Drawing.Point(328, 59)
        cmAnn2.Name = "cmAnn2"
        cmAnn2.Size = New System.Drawing.Size(50, 25)
        cmAnn2.TabIndex = 3
        cmAnn2.Tag = "5"
        '
        'oCml
        '
        oCml.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        oCml.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        oCml.GotFocusColor = System.Drawing.Color.Yellow
        oCml.Location = New System.Drawing.Point(431, 133)
        oCml.LostFocusColor = System.Drawing.Color.White
        oCml.MaxLength = 2
        oCml.Name = "oCml"
        oCml.ReadOnly = True
        oCml.Size = New System.Drawing.Size(51, 25)
        oCml.TabIndex = 14
        '
        'Label84
        '
        Label84.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.ForeColor = System.Drawing.Color.White
        Label84.Location = New System.Drawing.Point(417, 94)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(84, 39)
        Label84.TabIndex = 136
        Label84.Text = "OBBLIGO C.M.L."
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
