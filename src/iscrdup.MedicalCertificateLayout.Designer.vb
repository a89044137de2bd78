Partial Class iscrdup
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        btnPF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnPF.ForeColor = System.Drawing.Color.Black
        btnPF.Image = My.Resources.Resources.worldconn
        btnPF.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        btnPF.Location = New System.Drawing.Point(8, 36)
        btnPF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnPF.Name = "btnPF"
        btnPF.Size = New System.Drawing.Size(154, 58)
        btnPF.TabIndex = 93
        btnPF.Text = "INVIO I FASE"
        btnPF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnPF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        btnPF.UseVisualStyleBackColor = False
        '
        'btnMSF
        '
        btnMSF.BackColor = System.Drawing.SystemColors.ScrollBar
        btnMSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnMSF.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnMSF.FlatAppearance.BorderSize = 3
        btnMSF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnMSF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnMSF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnMSF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnMSF.ForeColor = System.Drawing.Color.Black
        btnMSF.Image = My.Resources.Resources.worldconn
        btnMSF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMSF.Location = New System.Drawing.Point(180, 36)
        btnMSF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnMSF.Name = "btnMSF"
        btnMSF.Size = New System.Drawing.Size(154, 58)
        btnMSF.TabIndex = 98
        btnMSF.Text = "MODIFICA II FASE"
        btnMSF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnMSF, "Modifica la 'SECONDA FASE' inviata, relativamente ai dati sanitari e di abilitazio" &
        "ni patente")
        btnMSF.UseVisualStyleBackColor = False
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
        btnMPF.Image = My.Resources.Resources.worldconn
        btnMPF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMPF.Location = New System.Drawing.Point(8, 36)
        btnMPF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnMPF.Name = "btnMPF"
        btnMPF.Size = New System.Drawing.Size(154, 58)
        btnMPF.TabIndex = 99
        btnMPF.Text = "MODIFICA I FASE"
        btnMPF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnMPF, "Modifica la 'Prima Fase Inviata' relativamente ai dati del documento e di residen" &
        "za ")
        btnMPF.UseVisualStyleBackColor = False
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
        btnSF.Image = My.Resources.Resources.worldconn
        btnSF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnSF.Location = New System.Drawing.Point(179, 36)
        btnSF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnSF.Name = "btnSF"
        btnSF.Size = New System.Drawing.Size(154, 58)
        btnSF.TabIndex = 96
        btnSF.Text = "INVIO II FASE"
        btnSF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnSF, "Invia la 'Seconda Fase' ovvero i dati sanitari e conferma i dati inviati in 'Prim" &
        "a Fase'")
        btnSF.UseVisualStyleBackColor = False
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
        btnMFF.Image = My.Resources.Resources.worldconn
        btnMFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnMFF.Location = New System.Drawing.Point(350, 36)
        btnMFF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnMFF.Name = "btnMFF"
        btnMFF.Size = New System.Drawing.Size(154, 58)
        btnMFF.TabIndex = 100
        btnMFF.Text = "MODIFICA FOTO"
        btnMFF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnMFF, "Invia la richiesta di 'Modifica Foto e Firma' già inviate")
        btnMFF.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Button1)
        GroupBox6.Controls.Add(cmRitPag)
        GroupBox6.Controls.Add(Label64)
        GroupBox6.Controls.Add(Label66)
        GroupBox6.Controls.Add(Label36)
        GroupBox6.Controls.Add(cmPagam)
        GroupBox6.Controls.Add(Label65)
        GroupBox6.Controls.Add(cmIdPagam)
        GroupBox6.Controls.Add(Label68)
        GroupBox6.Controls.Add(panCertpagoPA)
        GroupBox6.Controls.Add(panCMselPag)
        GroupBox6.Controls.Add(panCMnopag)
        GroupBox6.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox6.ForeColor = System.Drawing.Color.Yellow
        GroupBox6.Location = New System.Drawing.Point(5, 395)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(1041, 138)
        GroupBox6.TabIndex = 2
        GroupBox6.TabStop = False
        GroupBox6.Text = " Dati Pagamento Certificato Medico "
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Button1.BackgroundImage = My.Resources.Resources.saldoana
        Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button1.FlatAppearance.BorderSize = 3
        Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.ForeColor = System.Drawing.Color.Black
        Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Button1.Location = New System.Drawing.Point(955, 73)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(78, 59)
        Button1.TabIndex = 4
        ToolTip1.SetToolTip(Button1, "Visualizza i crediti residui per 'BOLLO'")
        Button1.UseVisualStyleBackColor = False
        '
        'cmRitPag
        '
        cmRitPag.BackColor = System.Drawing.SystemColors.ScrollBar
        cmRitPag.BackgroundImage = My.Resources.Resources.ritenta
        cmRitPag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        cmRitPag.FlatAppearance.BorderColor = System.Drawing.Color.White
        cmRitPag.FlatAppearance.BorderSize = 3
        cmRitPag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        cmRitPag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cmRitPag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmRitPag.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmRitPag.ForeColor = System.Drawing.Color.Black
        cmRitPag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        cmRitPag.Location = New System.Drawing.Point(39, 88)
        cmRitPag.Name = "cmRitPag"
        cmRitPag.Size = New System.Drawing.Size(119, 43)
        cmRitPag.TabIndex = 1
        cmRitPag.Text = "RITENTA PAGAMENTO"
        cmRitPag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        cmRitPag.UseVisualStyleBackColor = False
        cmRitPag.Visible = False
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(430, 45)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(0, 24)
        Label64.TabIndex = 57
        Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label64.Visible = False
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(230, 76)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(0, 24)
        Label66.TabIndex = 56
        Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label66.Visible = False
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(437, 46)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(0, 24)
        Label36.TabIndex = 55
        Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label36.Visible = False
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
        cmPagam.Location = New System.Drawing.Point(17, 56)
        cmPagam.Name = "cmPagam"
        cmPagam.Size = New System.Drawing.Size(142, 25)
        cmPagam.TabIndex = 0
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.ForeColor = System.Drawing.Color.White
        Label65.Location = New System.Drawing.Point(15, 37)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(144, 17)
        Label65.TabIndex = 14
        Label65.Text = "MOD. PAGAMENTO"
        '
        'cmIdPagam
        '
        cmIdPagam.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cmIdPagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmIdPagam.GotFocusColor = System.Drawing.Color.Yellow
        cmIdPagam.Location = New System.Drawing.Point(914, 41)
        cmIdPagam.LostFocusColor = System.Drawing.Color.White
        cmIdPagam.MaxLength = 20
        cmIdPagam.Name = "cmIdPagam"
        cmIdPagam.ReadOnly = True
        cmIdPagam.Size = New System.Drawing.Size(119, 25)
        cmIdPagam.TabIndex = 3
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.ForeColor = System.Drawing.Color.White
        Label68.Location = New System.Drawing.Point(911, 19)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(129, 17)
        Label68.TabIndex = 51
        Label68.Text = "ID.  PAGAMENTO"
        '
        'panCertpagoPA
        '
        panCertpagoPA.Controls.Add(Label69)
        panCertpagoPA.Controls.Add(Label70)
        panCertpagoPA.Controls.Add(Button13)
        panCertpagoPA.Controls.Add(Label100)
        panCertpagoPA.Controls.Add(cmIdRich)
        panCertpagoPA.Controls.Add(btnDettIUV)
        panCertpagoPA.Controls.Add(cmpagopa)
        panCertpagoPA.Controls.Add(btnGenIUVmedico)
        panCertpagoPA.Location = New System.Drawing.Point(208, 38)
        panCertpagoPA.Name = "panCertpagoPA"
        panCertpagoPA.Size = New System.Drawing.Size(663, 93)
        panCertpagoPA.TabIndex = 2
        panCertpagoPA.Visible = False
        '
        'Label69
        '
        Label69.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.ForeColor = System.Drawing.Color.White
        Label69.Location = New System.Drawing.Point(6, 25)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(137, 43)
        Label69.TabIndex = 72
        Label69.Text = "IDENT. RICHIESTA PAGOPA"
        Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Label70.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.ForeColor = System.Drawing.Color.White
        Label70.Location = New System.Drawing.Point(246, 25)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(202, 43)
        Label70.TabIndex = 71
        Label70.Text = "ESTREMO DI PAGAMENTO O NUMERO IUV"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Button13.BackColor = System.Drawing.SystemColors.ScrollBar
        Button13.BackgroundImage = My.Resources.Resources.delfoto
        Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button13.FlatAppearance.BorderSize = 3
        Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button13.Location = New System.Drawing.Point(180, 69)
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
        Label100.Location = New System.Drawing.Point(179, 7)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(0, 17)
        Label100.TabIndex = 64
        '
        'cmIdRich
        '
        cmIdRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        cmIdRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmIdRich.GotFocusColor = System.Drawing.Color.Yellow
        cmIdRich.Location = New System.Drawing.Point(6, 67)
        cmIdRich.LostFocusColor = System.Drawing.Color.White
        cmIdRich.MaxLength = 15
        cmIdRich.Name = "cmIdRich"
        cmIdRich.ReadOnly = True
        cmIdRich.Size = New System.Drawing.Size(137, 25)
        cmIdRich.TabIndex = 0
        cmIdRich.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnDettIUV
        '
        btnDettIUV.BackColor = System.Drawing.SystemColors.ScrollBar
        btnDettIUV.BackgroundImage = My.Resources.Resources.bacchetta
        btnDettIUV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnDettIUV.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnDettIUV.FlatAppearance.BorderSize = 3
        btnDettIUV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnDettIUV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnDettIUV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnDettIUV.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnDettIUV.ForeColor = System.Drawing.Color.Black
        btnDettIUV.Location = New System.Drawing.Point(149, 68)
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
        cmpagopa.Location = New System.Drawing.Point(251, 71)
        cmpagopa.LostFocusColor = System.Drawing.Color.White
        cmpagopa.MaxLength = 17
        cmpagopa.Name = "cmpagopa"
        cmpagopa.Size = New System.Drawing.Size(190, 25)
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
        btnGenIUVmedico.Image = My.Resources.Resources.pagopapiccolo
        btnGenIUVmedico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnGenIUVmedico.Location = New System.Drawing.Point(466, 35)
        btnGenIUVmedico.Name = "btnGenIUVmedico"
        btnGenIUVmedico.Size = New System.Drawing.Size(184, 59)
        btnGenIUVmedico.TabIndex = 4
        btnGenIUVmedico.Text = "GENERAZIONE E PAGAMENTO IUV"
        btnGenIUVmedico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnGenIUVmedico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnGenIUVmedico, "Avvia l'interfaccia di generazione e pagamento IUV")
        btnGenIUVmedico.UseVisualStyleBackColor = False
        '
        'panCMselPag
        '
        panCMselPag.Controls.Add(Label92)
        panCMselPag.Location = New System.Drawing.Point(218, 73)
        panCMselPag.Name = "panCMselPag"
        panCMselPag.Size = New System.Drawing.Size(606, 57)
        panCMselPag.TabIndex = 2
        panCMselPag.Visible = False
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.ForeColor = System.Drawing.Color.Yellow
        Label92.Location = New System.Drawing.Point(36, 19)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(558, 26)
        Label92.TabIndex = 49
        Label92.Text = "SELEZIONARE LA MODALITA' DI PAGAMENTO"
        Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panCMnopag
        '
        panCMnopag.Controls.Add(Label91)
        panCMnopag.Location = New System.Drawing.Point(214, 76)
        panCMnopag.Name = "panCMnopag"
        panCMnopag.Size = New System.Drawing.Size(613, 54)
        panCMnopag.TabIndex = 2
        panCMnopag.Visible = False
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.ForeColor = System.Drawing.Color.Yellow
        Label91.Location = New System.Drawing.Point(188, 13)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(266, 26)
        Label91.TabIndex = 49
        Label91.Text = "NESSUN PAGAMENTO"
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        GroupProtRinn.Controls.Add(Label57)
        GroupProtRinn.Controls.Add(protmedico)
        GroupProtRinn.Controls.Add(Label61)
        GroupProtRinn.Controls.Add(cmdatid)
        GroupProtRinn.Controls.Add(cmStatorich)
        GroupProtRinn.Controls.Add(provv)
        GroupProtRinn.Controls.Add(Label99)
        GroupProtRinn.Controls.Add(Locv)
        GroupProtRinn.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupProtRinn.ForeColor = System.Drawing.Color.Yellow
        GroupProtRinn.Location = New System.Drawing.Point(6, 3)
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
        cmCodautos.Location = New System.Drawing.Point(13, 65)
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
        Label60.Location = New System.Drawing.Point(10, 45)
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
        cmAggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        cmAggStato.BackgroundImage = My.Resources.Resources.aggiorna
        cmAggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        cmAggStato.FlatAppearance.BorderColor = System.Drawing.Color.White
        cmAggStato.FlatAppearance.BorderSize = 3
        cmAggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        cmAggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cmAggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmAggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmAggStato.ForeColor = System.Drawing.Color.Black
        cmAggStato.Location = New System.Drawing.Point(988, 55)
        cmAggStato.Name = "cmAggStato"
        cmAggStato.Size = New System.Drawing.Size(47, 37)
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
        'Label57
        '
        Label57.AutoSize = True
        Label57.BackColor = System.Drawing.Color.Transparent
        Label57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.ForeColor = System.Drawing.Color.White
        Label57.Location = New System.Drawing.Point(593, 45)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(148, 17)
        Label57.TabIndex = 5
        Label57.Text = "PROT. CERTIFICATO"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        protmedico.Size = New System.Drawing.Size(155, 25)
        protmedico.TabIndex = 5
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.BackColor = System.Drawing.Color.Transparent
        Label61.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.ForeColor = System.Drawing.Color.White
        Label61.Location = New System.Drawing.Point(487, 45)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(47, 17)
        Label61.TabIndex = 41
        Label61.Text = "DATA"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        cmStatorich.Location = New System.Drawing.Point(764, 66)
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
        GroupMedico.Controls.Add(oCml)
        GroupMedico.Controls.Add(Label84)
        GroupMedico.Controls.Add(Button4)
        GroupMedico.Controls.Add(Label83)
        GroupMedico.Controls.Add(cmAnn5)
        GroupMedico.Controls.Add(cmAnn3)
        GroupMedico.Controls.Add(cmAnn4)
        GroupMedico.Controls.Add(cmAnn1)
        GroupMedico.Controls.Add(cmAnn2)
        GroupMedico.Controls.Add(Label79)
        GroupMedico.Controls.Add(noteRich)
        GroupMedico.Controls.Add(patCerMed)
        GroupMedico.Controls.Add(Label93)
        GroupMedico.Controls.Add(cbObbEG)
        GroupMedico.Controls.Add(Label27)
        GroupMedico.Controls.Add(cbElimA)
        GroupMedico.Controls.Add(cbElimAM)
        GroupMedico.Controls.Add(cbReazione)
        GroupMedico.Controls.Add(Label47)
        GroupMedico.Controls.Add(cbExtraTime)
        GroupMedico.Controls.Add(Label35)
        GroupMedico.Controls.Add(cmbRiclass)
        GroupMedico.Controls.Add(Label63)
        GroupMedico.Controls.Add(Label52)
        GroupMedico.Controls.Add(Label28)
        GroupMedico.Controls.Add(Label53)
        GroupMedico.Controls.Add(noteSani)
        GroupMedico.Controls.Add(txtdistanza)
        GroupMedico.Controls.Add(txtvelocita)
        GroupMedico.Controls.Add(Label54)
        GroupMedico.Controls.Add(PRESTEC1)
        GroupMedico.Controls.Add(PRESTEC2)
        GroupMedico.Controls.Add(newscad)
        GroupMedico.Controls.Add(PRESTEC3)
        GroupMedico.Controls.Add(codmed)
        GroupMedico.Controls.Add(PRESTEC4)
        GroupMedico.Controls.Add(PRESTEC5)
        GroupMedico.Controls.Add(datvis)
        GroupMedico.Controls.Add(PRESTEC6)
        GroupMedico.Controls.Add(presteccod1)
        GroupMedico.Controls.Add(PRESTEC7)
        GroupMedico.Controls.Add(PRESTEC8)
        GroupMedico.Controls.Add(codicecandidato)
        GroupMedico.Controls.Add(Label174)
        GroupMedico.Controls.Add(Label173)
        GroupMedico.Controls.Add(Label172)
        GroupMedico.Controls.Add(Label171)
        GroupMedico.Controls.Add(Label170)
        GroupMedico.Controls.Add(Label169)
        GroupMedico.Controls.Add(Label168)
        GroupMedico.Controls.Add(Label167)
        GroupMedico.Controls.Add(Label29)
        GroupMedico.Controls.Add(Label67)
        GroupMedico.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupMedico.ForeColor = System.Drawing.Color.Yellow
        GroupMedico.Location = New System.Drawing.Point(6, 108)
        GroupMedico.Name = "GroupMedico"
        GroupMedico.Size = New System.Drawing.Size(1041, 282)
        GroupMedico.TabIndex = 1
        GroupMedico.TabStop = False
        GroupMedico.Text = " Dati Medici "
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
        oCml.TabIndex = 15
        '
        'Label84
        '
        Label84.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.ForeColor = System.Drawing.Color.White
        Label84.Location = New System.Drawing.Point(417, 94)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(84, 39)
        Label84.TabIndex = 134
        Label84.Text = "OBBLIGO C.M.L."
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Button4.BackColor = System.Drawing.SystemColors.ScrollBar
        Button4.BackgroundImage = My.Resources.Resources.info
        Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button4.FlatAppearance.BorderSize = 3
        Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button4.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button4.ForeColor = System.Drawing.Color.Black
        Button4.Location = New System.Drawing.Point(508, 21)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(28, 28)
        Button4.TabIndex = 7
        ToolTip1.SetToolTip(Button4, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
        Button4.UseVisualStyleBackColor = False
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.ForeColor = System.Drawing.Color.White
        Label83.Location = New System.Drawing.Point(291, 34)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(211, 17)
        Label83.TabIndex = 133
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
        cmAnn5.Location = New System.Drawing.Point(538, 58)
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
        cmAnn3.Location = New System.Drawing.Point(390, 58)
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
        cmAnn4.Location = New System.Drawing.Point(464, 58)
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
        cmAnn1.Location = New System.Drawing.Point(242, 58)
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
        cmAnn2.Location = New System.Drawing.Point(316, 58)
        cmAnn2.Name = "cmAnn2"
        cmAnn2.Size = New System.Drawing.Size(50, 25)
        cmAnn2.TabIndex = 3
        cmAnn2.Tag = "5"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.ForeColor = System.Drawing.Color.White
        Label79.Location = New System.Drawing.Point(833, 126)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(202, 17)
        Label79.TabIndex = 126
        Label79.Text = "NOTE AGGIUNT. RICHIESTA"
        '
        'noteRich
        '
        noteRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        noteRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        noteRich.GotFocusColor = System.Drawing.Color.Yellow
        noteRich.Location = New System.Drawing.Point(836, 146)
        noteRich.LostFocusColor = System.Drawing.Color.White
        noteRich.MaxLength = 80
        noteRich.Multiline = True
        noteRich.Name = "noteRich"
        noteRich.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        noteRich.Size = New System.Drawing.Size(197, 131)
        noteRich.TabIndex = 28
        '
        'patCerMed
        '
        patCerMed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        patCerMed.Enabled = False
        patCerMed.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        patCerMed.FormattingEnabled = True
        patCerMed.ItemHeight = 17
        patCerMed.Items.AddRange(New Object() {"****", "AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "BE", "C1E", "CE", "D1E", "DE"})
        patCerMed.Location = New System.Drawing.Point(139, 58)
        patCerMed.Name = "patCerMed"
        patCerMed.Size = New System.Drawing.Size(74, 25)
        patCerMed.TabIndex = 1
        '
        'Label93
        '
        Label93.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.ForeColor = System.Drawing.Color.White
        Label93.Location = New System.Drawing.Point(131, 20)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(97, 42)
        Label93.TabIndex = 122
        Label93.Text = "ABILITAZ. CERT. MED."
        Label93.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cbObbEG
        '
        cbObbEG.AutoSize = True
        cbObbEG.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbObbEG.ForeColor = System.Drawing.Color.White
        cbObbEG.Location = New System.Drawing.Point(755, 69)
        cbObbEG.Name = "cbObbEG"
        cbObbEG.Size = New System.Drawing.Size(278, 23)
        cbObbEG.TabIndex = 11
        cbObbEG.TabStop = False
        cbObbEG.Text = "OBBLIGO ESPERIMENTO GUIDA"
        cbObbEG.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.White
        Label27.Location = New System.Drawing.Point(518, 94)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(85, 36)
        Label27.TabIndex = 119
        Label27.Text = "CODICE MEDICO"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbElimA
        '
        cbElimA.AutoSize = True
        cbElimA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbElimA.ForeColor = System.Drawing.Color.White
        cbElimA.Location = New System.Drawing.Point(756, 46)
        cbElimA.Name = "cbElimA"
        cbElimA.Size = New System.Drawing.Size(282, 23)
        cbElimA.TabIndex = 10
        cbElimA.Text = "ELIMINA ABILITAZIONI A1 - A2- A"
        cbElimA.UseVisualStyleBackColor = True
        '
        'cbElimAM
        '
        cbElimAM.AutoSize = True
        cbElimAM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbElimAM.ForeColor = System.Drawing.Color.White
        cbElimAM.Location = New System.Drawing.Point(756, 20)
        cbElimAM.Name = "cbElimAM"
        cbElimAM.Size = New System.Drawing.Size(240, 23)
        cbElimAM.TabIndex = 9
        cbElimAM.Text = "ELIMINA ABILITAZIONI AM"
        cbElimAM.UseVisualStyleBackColor = True
        '
        'cbReazione
        '
        cbReazione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbReazione.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cbReazione.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbReazione.FormattingEnabled = True
        cbReazione.Items.AddRange(New Object() {"NO", "SI"})
        cbReazione.Location = New System.Drawing.Point(305, 133)
        cbReazione.Name = "cbReazione"
        cbReazione.Size = New System.Drawing.Size(73, 25)
        cbReazione.TabIndex = 14
        cbReazione.Tag = "2"
        '
        'Label47
        '
        Label47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.White
        Label47.Location = New System.Drawing.Point(300, 94)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(84, 39)
        Label47.TabIndex = 116
        Label47.Text = "TEMPI DI REAZIONE"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbExtraTime
        '
        cbExtraTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbExtraTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cbExtraTime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbExtraTime.FormattingEnabled = True
        cbExtraTime.Items.AddRange(New Object() {"NO", "SI"})
        cbExtraTime.Location = New System.Drawing.Point(179, 133)
        cbExtraTime.Name = "cbExtraTime"
        cbExtraTime.Size = New System.Drawing.Size(73, 25)
        cbExtraTime.TabIndex = 13
        cbExtraTime.Tag = "2"
        '
        'Label35
        '
        Label35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.White
        Label35.Location = New System.Drawing.Point(152, 94)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(125, 39)
        Label35.TabIndex = 115
        Label35.Text = "TEMPO EXTRA PROVA TEORIA"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbRiclass
        '
        cmbRiclass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbRiclass.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbRiclass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbRiclass.FormattingEnabled = True
        cmbRiclass.Items.AddRange(New Object() {"NO", "SI"})
        cmbRiclass.Location = New System.Drawing.Point(29, 133)
        cmbRiclass.Name = "cmbRiclass"
        cmbRiclass.Size = New System.Drawing.Size(73, 25)
        cmbRiclass.TabIndex = 12
        cmbRiclass.Tag = ""
        '
        'Label63
        '
        Label63.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.White
        Label63.Location = New System.Drawing.Point(6, 94)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(125, 39)
        Label63.TabIndex = 111
        Label63.Text = "RICLASSIFICAZ. VOLONTARIA"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.ForeColor = System.Drawing.Color.White
        Label52.Location = New System.Drawing.Point(525, 211)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(85, 35)
        Label52.TabIndex = 103
        Label52.Text = "LIMITE DISTANZA"
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.White
        Label28.Location = New System.Drawing.Point(13, 37)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(98, 17)
        Label28.TabIndex = 32
        Label28.Text = "DATA VISITA"
        '
        'Label53
        '
        Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.Color.White
        Label53.Location = New System.Drawing.Point(430, 210)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(85, 35)
        Label53.TabIndex = 102
        Label53.Text = "LIMITE VELOCITA'"
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'noteSani
        '
        noteSani.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        noteSani.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        noteSani.GotFocusColor = System.Drawing.Color.Yellow
        noteSani.Location = New System.Drawing.Point(630, 146)
        noteSani.LostFocusColor = System.Drawing.Color.White
        noteSani.MaxLength = 80
        noteSani.Multiline = True
        noteSani.Name = "noteSani"
        noteSani.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        noteSani.Size = New System.Drawing.Size(197, 131)
        noteSani.TabIndex = 27
        '
        'txtdistanza
        '
        txtdistanza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtdistanza.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdistanza.GotFocusColor = System.Drawing.Color.Yellow
        txtdistanza.Location = New System.Drawing.Point(530, 246)
        txtdistanza.LostFocusColor = System.Drawing.Color.White
        txtdistanza.MaxLength = 3
        txtdistanza.Name = "txtdistanza"
        txtdistanza.Size = New System.Drawing.Size(69, 25)
        txtdistanza.TabIndex = 26
        '
        'txtvelocita
        '
        txtvelocita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtvelocita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtvelocita.GotFocusColor = System.Drawing.Color.Yellow
        txtvelocita.Location = New System.Drawing.Point(436, 245)
        txtvelocita.LostFocusColor = System.Drawing.Color.White
        txtvelocita.MaxLength = 3
        txtvelocita.Name = "txtvelocita"
        txtvelocita.Size = New System.Drawing.Size(69, 25)
        txtvelocita.TabIndex = 25
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.White
        Label54.Location = New System.Drawing.Point(633, 126)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(190, 17)
        Label54.TabIndex = 101
        Label54.Text = "NOTE PRESCR. TECNICHE"
        '
        'PRESTEC1
        '
        PRESTEC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        PRESTEC1.DropDownWidth = 500
    End Sub

End Class
