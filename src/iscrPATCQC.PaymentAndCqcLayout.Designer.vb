Partial Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(327, 35)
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
        Me.Label73.Location = New System.Drawing.Point(183, 34)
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
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(564, 9)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 41
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'npatposs
        '
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(14, 55)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.Size = New System.Drawing.Size(138, 25)
        Me.npatposs.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(927, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 41)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "SCADENZA PERSONE"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(780, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(91, 41)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "SCADENZA MERCI"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupPag.Controls.Add(Me.panPagopa)
        Me.GroupPag.Controls.Add(Me.Pannopag)
        Me.GroupPag.Controls.Add(Me.Panrecucre)
        Me.GroupPag.Controls.Add(Me.labpagpat)
        Me.GroupPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPag.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPag.Location = New System.Drawing.Point(6, 479)
        Me.GroupPag.Name = "GroupPag"
        Me.GroupPag.Size = New System.Drawing.Size(1041, 158)
        Me.GroupPag.TabIndex = 2
        Me.GroupPag.TabStop = False
        Me.GroupPag.Text = " Dati Pagamento "
        '
        'RitPag
        '
        Me.RitPag.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RitPag.BackgroundImage = My.Resources.Resources.ritenta
        Me.RitPag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RitPag.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RitPag.FlatAppearance.BorderSize = 3
        Me.RitPag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RitPag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RitPag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RitPag.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RitPag.ForeColor = System.Drawing.Color.Black
        Me.RitPag.Location = New System.Drawing.Point(610, 15)
        Me.RitPag.Name = "RitPag"
        Me.RitPag.Size = New System.Drawing.Size(159, 48)
        Me.RitPag.TabIndex = 1
        Me.RitPag.Text = "RITENTA PAGAMENTO"
        Me.RitPag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.BtnRicCre.Location = New System.Drawing.Point(873, 92)
        Me.BtnRicCre.Name = "BtnRicCre"
        Me.BtnRicCre.Size = New System.Drawing.Size(78, 59)
        Me.BtnRicCre.TabIndex = 4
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
        Me.BtnSalCred.Location = New System.Drawing.Point(954, 92)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(78, 59)
        Me.BtnSalCred.TabIndex = 5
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
        Me.idpagass.TabIndex = 3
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
        'panPagopa
        '
        Me.panPagopa.Controls.Add(Me.pagopaes)
        Me.panPagopa.Controls.Add(Me.Label28)
        Me.panPagopa.Controls.Add(Me.Label103)
        Me.panPagopa.Controls.Add(Me.Label56)
        Me.panPagopa.Controls.Add(Me.Button9)
        Me.panPagopa.Controls.Add(Me.IdRichpaes)
        Me.panPagopa.Controls.Add(Me.dettPAes)
        Me.panPagopa.Controls.Add(Me.Label96)
        Me.panPagopa.Controls.Add(Me.Label102)
        Me.panPagopa.Controls.Add(Me.Button11)
        Me.panPagopa.Controls.Add(Me.Label48)
        Me.panPagopa.Controls.Add(Me.idRichPA)
        Me.panPagopa.Controls.Add(Me.Button12)
        Me.panPagopa.Controls.Add(Me.pagopa)
        Me.panPagopa.Controls.Add(Me.btnGenIUV)
        Me.panPagopa.Location = New System.Drawing.Point(12, 59)
        Me.panPagopa.Name = "panPagopa"
        Me.panPagopa.Size = New System.Drawing.Size(855, 91)
        Me.panPagopa.TabIndex = 64
        Me.panPagopa.Visible = False
        '
        'pagopaes
        '
        Me.pagopaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopaes.Location = New System.Drawing.Point(605, 10)
        Me.pagopaes.LostFocusColor = System.Drawing.Color.White
        Me.pagopaes.MaxLength = 17
        Me.pagopaes.Name = "pagopaes"
        Me.pagopaes.Size = New System.Drawing.Size(156, 25)
        Me.pagopaes.TabIndex = 87
        Me.pagopaes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pagopaes.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(18, -1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(116, 18)
        Me.Label28.TabIndex = 86
        Me.Label28.Text = "TARIFFA C.Q.C."
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Yellow
        Me.Label103.Location = New System.Drawing.Point(440, 4)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(150, 18)
        Me.Label103.TabIndex = 85
        Me.Label103.Text = "IMPOSTA DI BOLLO"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(440, 24)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(137, 43)
        Me.Label56.TabIndex = 84
        Me.Label56.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button9.Location = New System.Drawing.Point(615, 67)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 26)
        Me.Button9.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button9, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'IdRichpaes
        '
        Me.IdRichpaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IdRichpaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdRichpaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.IdRichpaes.Location = New System.Drawing.Point(438, 68)
        Me.IdRichpaes.LostFocusColor = System.Drawing.Color.White
        Me.IdRichpaes.MaxLength = 15
        Me.IdRichpaes.Name = "IdRichpaes"
        Me.IdRichpaes.ReadOnly = True
        Me.IdRichpaes.Size = New System.Drawing.Size(139, 25)
        Me.IdRichpaes.TabIndex = 81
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
        Me.dettPAes.Location = New System.Drawing.Point(587, 67)
        Me.dettPAes.Name = "dettPAes"
        Me.dettPAes.Size = New System.Drawing.Size(22, 26)
        Me.dettPAes.TabIndex = 82
        Me.ToolTip1.SetToolTip(Me.dettPAes, "Visualizza i dati relativi della richiesta di pagamento")
        Me.dettPAes.UseVisualStyleBackColor = False
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(219, 21)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(174, 43)
        Me.Label96.TabIndex = 80
        Me.Label96.Text = "ESTR. DI PAGAMENTO O NUMERO IUV"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(9, 21)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(137, 43)
        Me.Label102.TabIndex = 79
        Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button11.Location = New System.Drawing.Point(177, 68)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 25)
        Me.Button11.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button11, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(179, -7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(0, 17)
        Me.Label48.TabIndex = 64
        '
        'idRichPA
        '
        Me.idRichPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichPA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichPA.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichPA.Location = New System.Drawing.Point(12, 68)
        Me.idRichPA.LostFocusColor = System.Drawing.Color.White
        Me.idRichPA.MaxLength = 15
        Me.idRichPA.Name = "idRichPA"
        Me.idRichPA.ReadOnly = True
        Me.idRichPA.Size = New System.Drawing.Size(126, 25)
        Me.idRichPA.TabIndex = 0
        Me.idRichPA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button12.BackgroundImage = My.Resources.Resources.bacchetta
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 3
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(147, 67)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(22, 26)
        Me.Button12.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button12, "Visualizza i dati relativi allo IUV")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'pagopa
        '
        Me.pagopa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopa.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopa.Location = New System.Drawing.Point(220, 68)
        Me.pagopa.LostFocusColor = System.Drawing.Color.White
        Me.pagopa.MaxLength = 17
        Me.pagopa.Name = "pagopa"
        Me.pagopa.Size = New System.Drawing.Size(171, 25)
        Me.pagopa.TabIndex = 3
        Me.pagopa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.btnGenIUV.Location = New System.Drawing.Point(658, 36)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(184, 59)
        Me.btnGenIUV.TabIndex = 4
        Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Genera IUV e la ricevuta per il pagamento a nome dell'utente")
        Me.btnGenIUV.UseVisualStyleBackColor = False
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
        Me.Panrecucre.Controls.Add(Me.Label147)
        Me.Panrecucre.Controls.Add(Me.Label45)
        Me.Panrecucre.Controls.Add(Me.protrecucre)
        Me.Panrecucre.Controls.Add(Me.Label44)
        Me.Panrecucre.Controls.Add(Me.idpagrecu)
        Me.Panrecucre.Location = New System.Drawing.Point(6, 60)
        Me.Panrecucre.Name = "Panrecucre"
        Me.Panrecucre.Size = New System.Drawing.Size(858, 92)
        Me.Panrecucre.TabIndex = 2
        Me.Panrecucre.Visible = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Yellow
        Me.Label147.Location = New System.Drawing.Point(108, 14)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(643, 19)
        Me.Label147.TabIndex = 51
        Me.Label147.Text = "DIGITARE PROTOCOLLO DELLA RICHIESTA DA CUI RECUPERARE IL CREDITO"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(336, 52)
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
        Me.protrecucre.Location = New System.Drawing.Point(455, 45)
        Me.protrecucre.LostFocusColor = System.Drawing.Color.White
        Me.protrecucre.MaxLength = 10
        Me.protrecucre.Name = "protrecucre"
        Me.protrecucre.Size = New System.Drawing.Size(113, 25)
        Me.protrecucre.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(431, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(157, 17)
        Me.Label44.TabIndex = 52
        Me.Label44.Text = "IDENT.  PAGAMENTO"
        Me.Label44.Visible = False
        '
        'idpagrecu
        '
        Me.idpagrecu.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagrecu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagrecu.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagrecu.Location = New System.Drawing.Point(589, 44)
        Me.idpagrecu.LostFocusColor = System.Drawing.Color.White
        Me.idpagrecu.MaxLength = 20
        Me.idpagrecu.Name = "idpagrecu"
        Me.idpagrecu.Size = New System.Drawing.Size(178, 25)
        Me.idpagrecu.TabIndex = 2
        Me.idpagrecu.Visible = False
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
        'GroupPatCQC
        '
        Me.GroupPatCQC.Controls.Add(Me.cbdecreto)
        Me.GroupPatCQC.Controls.Add(Me.Label47)
        Me.GroupPatCQC.Controls.Add(Me.cbModulo)
        Me.GroupPatCQC.Controls.Add(Me.Label38)
        Me.GroupPatCQC.Controls.Add(Me.dInizio)
        Me.GroupPatCQC.Controls.Add(Me.Label37)
        Me.GroupPatCQC.Controls.Add(Me.dComun)
        Me.GroupPatCQC.Controls.Add(Me.Label36)
        Me.GroupPatCQC.Controls.Add(Me.motrichCQC)
        Me.GroupPatCQC.Controls.Add(Me.cbExtraTime)
        Me.GroupPatCQC.Controls.Add(Me.Label35)
        Me.GroupPatCQC.Controls.Add(Me.siglaCia)
        Me.GroupPatCQC.Controls.Add(Me.Label77)
        Me.GroupPatCQC.Controls.Add(Me.provCia)
        Me.GroupPatCQC.Controls.Add(Me.Label76)
        Me.GroupPatCQC.Controls.Add(Me.Label2)
        Me.GroupPatCQC.Controls.Add(Me.npatest)
        Me.GroupPatCQC.Controls.Add(Me.abiposs)
        Me.GroupPatCQC.Controls.Add(Me.Label151)
        Me.GroupPatCQC.Controls.Add(Me.motrichCQCCARDcod)
        Me.GroupPatCQC.Controls.Add(Me.tipcorso)
        Me.GroupPatCQC.Controls.Add(Me.Label145)
        Me.GroupPatCQC.Controls.Add(Me.Label144)
        Me.GroupPatCQC.Controls.Add(Me.protprec)
        Me.GroupPatCQC.Controls.Add(Me.motrichCQCcod)
        Me.GroupPatCQC.Controls.Add(Me.scadEstCQCP)
        Me.GroupPatCQC.Controls.Add(Me.Label134)
        Me.GroupPatCQC.Controls.Add(Me.staestCQC)
        Me.GroupPatCQC.Controls.Add(Me.Label133)
        Me.GroupPatCQC.Controls.Add(Me.tipCQCestera)
        Me.GroupPatCQC.Controls.Add(Me.Label132)
        Me.GroupPatCQC.Controls.Add(Me.Label128)
        Me.GroupPatCQC.Controls.Add(Me.ncqccard)
        Me.GroupPatCQC.Controls.Add(Me.AbiDE)
        Me.GroupPatCQC.Controls.Add(Me.AbiD)
        Me.GroupPatCQC.Controls.Add(Me.AbiCE)
        Me.GroupPatCQC.Controls.Add(Me.AbiC)
        Me.GroupPatCQC.Controls.Add(Me.AbiD1E)
        Me.GroupPatCQC.Controls.Add(Me.AbiD1)
        Me.GroupPatCQC.Controls.Add(Me.AbiC1E)
        Me.GroupPatCQC.Controls.Add(Me.AbiC1)
        Me.GroupPatCQC.Controls.Add(Me.tipcqcrich)
        Me.GroupPatCQC.Controls.Add(Me.Label110)
        Me.GroupPatCQC.Controls.Add(Me.scadEstCQCM)
        Me.GroupPatCQC.Controls.Add(Me.Label121)
        Me.GroupPatCQC.Controls.Add(Me.provcorso)
        Me.GroupPatCQC.Controls.Add(Me.Label122)
        Me.GroupPatCQC.Controls.Add(Me.datfincorso)
        Me.GroupPatCQC.Controls.Add(Me.Label123)
        Me.GroupPatCQC.Controls.Add(Me.autcorso)
        Me.GroupPatCQC.Controls.Add(Me.protrichpat)
        Me.GroupPatCQC.Controls.Add(Me.Label127)
        Me.GroupPatCQC.Controls.Add(Me.cqcEstera)
        Me.GroupPatCQC.Controls.Add(Me.Label129)
        Me.GroupPatCQC.Controls.Add(Me.Label131)
        Me.GroupPatCQC.Controls.Add(Me.motrichCQCCARD)
        Me.GroupPatCQC.Controls.Add(Me.motirich)
        Me.GroupPatCQC.Controls.Add(Me.Label126)
        Me.GroupPatCQC.Controls.Add(Me.motirichcod)
        Me.GroupPatCQC.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPatCQC.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPatCQC.Location = New System.Drawing.Point(6, 105)
        Me.GroupPatCQC.Name = "GroupPatCQC"
        Me.GroupPatCQC.Size = New System.Drawing.Size(1041, 370)
        Me.GroupPatCQC.TabIndex = 1
        Me.GroupPatCQC.TabStop = False
        Me.GroupPatCQC.Text = " Dati Richiesta "
        '
        'cbdecreto
        '
        Me.cbdecreto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbdecreto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdecreto.FormattingEnabled = True
        Me.cbdecreto.IntegralHeight = False
        Me.cbdecreto.ItemHeight = 17
        Me.cbdecreto.Items.AddRange(New Object() {"**SELEZIONA**", "SI", "NO"})
        Me.cbdecreto.Location = New System.Drawing.Point(197, 251)
        Me.cbdecreto.Name = "cbdecreto"
        Me.cbdecreto.Size = New System.Drawing.Size(127, 25)
        Me.cbdecreto.TabIndex = 19
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(194, 231)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(136, 17)
        Me.Label47.TabIndex = 135
        Me.Label47.Text = "NUOVO DECRETO"
        '
        'cbModulo
        '
        Me.cbModulo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModulo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModulo.FormattingEnabled = True
        Me.cbModulo.IntegralHeight = False
        Me.cbModulo.ItemHeight = 17
        Me.cbModulo.Items.AddRange(New Object() {"**SELEZIONA**", "INTEGRALE"})
        Me.cbModulo.Location = New System.Drawing.Point(14, 251)
        Me.cbModulo.Name = "cbModulo"
        Me.cbModulo.Size = New System.Drawing.Size(139, 25)
        Me.cbModulo.TabIndex = 18
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(11, 231)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(112, 17)
        Me.Label38.TabIndex = 133
        Me.Label38.Text = "TIPO MODULO"
        '
        'dInizio
        '
        Me.dInizio.BackColor = System.Drawing.Color.Transparent
        Me.dInizio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dInizio.ForeColor = System.Drawing.Color.Black
        Me.dInizio.Location = New System.Drawing.Point(535, 251)
        Me.dInizio.Margin = New System.Windows.Forms.Padding(6)
        Me.dInizio.Name = "dInizio"
        Me.dInizio.Size = New System.Drawing.Size(93, 26)
        Me.dInizio.TabIndex = 21
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(532, 231)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 17)
        Me.Label37.TabIndex = 131
        Me.Label37.Text = "DATA INIZIO"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dComun
        '
        Me.dComun.BackColor = System.Drawing.Color.Transparent
        Me.dComun.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dComun.ForeColor = System.Drawing.Color.Black
        Me.dComun.Location = New System.Drawing.Point(386, 251)
        Me.dComun.Margin = New System.Windows.Forms.Padding(6)
        Me.dComun.Name = "dComun"
        Me.dComun.Size = New System.Drawing.Size(99, 37)
        Me.dComun.TabIndex = 20
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(379, 214)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 35)
        Me.Label36.TabIndex = 129
        Me.Label36.Text = "DATA COMUNICAZ."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'motrichCQC
        '
        Me.motrichCQC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motrichCQC.DropDownWidth = 320
        Me.motrichCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motrichCQC.FormattingEnabled = True
        Me.motrichCQC.IntegralHeight = False
        Me.motrichCQC.ItemHeight = 17
        Me.motrichCQC.Items.AddRange(New Object() {"*** Selezionare ***", "EMISSIONE CQC PER TITOLO", "ESAME CQC CON ATT. PROVINCIALE", "ESAMI", "RINNOVO DOCUMENTO", "ESAME DI RIPRISTINO", "REVISIONE CON EMISSIONE CQC"})
        Me.motrichCQC.Location = New System.Drawing.Point(271, 13)
        Me.motrichCQC.Name = "motrichCQC"
        Me.motrichCQC.Size = New System.Drawing.Size(237, 25)
        Me.motrichCQC.TabIndex = 0
        Me.motrichCQC.Visible = False
        '
        'cbExtraTime
        '
        Me.cbExtraTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExtraTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbExtraTime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbExtraTime.FormattingEnabled = True
        Me.cbExtraTime.Items.AddRange(New Object() {"NO", "SI"})
        Me.cbExtraTime.Location = New System.Drawing.Point(641, 64)
        Me.cbExtraTime.Name = "cbExtraTime"
        Me.cbExtraTime.Size = New System.Drawing.Size(73, 25)
        Me.cbExtraTime.TabIndex = 3
        Me.cbExtraTime.Tag = ""
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(614, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(125, 39)
        Me.Label35.TabIndex = 127
        Me.Label35.Text = "TEMPO EXTRA PROVA ESAME"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'siglaCia
        '
        Me.siglaCia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.siglaCia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaCia.GotFocusColor = System.Drawing.Color.Yellow
        Me.siglaCia.Location = New System.Drawing.Point(333, 171)
        Me.siglaCia.LostFocusColor = System.Drawing.Color.White
        Me.siglaCia.MaxLength = 4
        Me.siglaCia.Name = "siglaCia"
        Me.siglaCia.Size = New System.Drawing.Size(81, 25)
        Me.siglaCia.TabIndex = 7
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(329, 152)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(92, 17)
        Me.Label77.TabIndex = 125
        Me.Label77.Text = "SIGLA C.I.A."
        '
        'provCia
        '
        Me.provCia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provCia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provCia.FormattingEnabled = True
        Me.provCia.IntegralHeight = False
        Me.provCia.ItemHeight = 17
        Me.provCia.Items.AddRange(New Object() {"***************"})
        Me.provCia.Location = New System.Drawing.Point(209, 171)
        Me.provCia.Name = "provCia"
        Me.provCia.Size = New System.Drawing.Size(80, 25)
        Me.provCia.TabIndex = 6
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(206, 152)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(93, 17)
        Me.Label76.TabIndex = 124
        Me.Label76.Text = "PROV. C.I.A."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 309)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 17)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "N° PAT. ESTERA"
        '
        'npatest
        '
        Me.npatest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatest.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatest.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatest.Location = New System.Drawing.Point(12, 329)
        Me.npatest.LostFocusColor = System.Drawing.Color.White
        Me.npatest.MaxLength = 25
        Me.npatest.Name = "npatest"
        Me.npatest.Size = New System.Drawing.Size(144, 25)
        Me.npatest.TabIndex = 28
        '
        'abiposs
        '
        Me.abiposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiposs.Location = New System.Drawing.Point(610, 12)
        Me.abiposs.LostFocusColor = System.Drawing.Color.White
        Me.abiposs.MaxLength = 50
        Me.abiposs.Name = "abiposs"
        Me.abiposs.ReadOnly = True
        Me.abiposs.Size = New System.Drawing.Size(194, 25)
        Me.abiposs.TabIndex = 9
        Me.abiposs.Visible = False
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Yellow
        Me.Label151.Location = New System.Drawing.Point(9, 112)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(155, 19)
        Me.Label151.TabIndex = 110
        Me.Label151.Text = " DATI DEL CORSO "
        '
        'motrichCQCCARDcod
        '
        Me.motrichCQCCARDcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motrichCQCCARDcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motrichCQCCARDcod.FormattingEnabled = True
        Me.motrichCQCCARDcod.IntegralHeight = False
        Me.motrichCQCCARDcod.Items.AddRange(New Object() {"**Scegliere**", "DDETERIORAMENTO", "IEMISSIONE_CQC_PER_TITOLO", "RRINNOVO_DOCUMENTO", "NESAMI", "ZESAME_CQC_CON_ATT_PROVINCIALE", "PESAME_PER_RIPRISTINO", "UREVISIONE_CON_EMISSIONE_CQC"})
        Me.motrichCQCCARDcod.Location = New System.Drawing.Point(477, 15)
        Me.motrichCQCCARDcod.Name = "motrichCQCCARDcod"
        Me.motrichCQCCARDcod.Size = New System.Drawing.Size(237, 23)
        Me.motrichCQCCARDcod.TabIndex = 109
        Me.motrichCQCCARDcod.Visible = False
        '
        'tipcorso
        '
        Me.tipcorso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipcorso.FormattingEnabled = True
        Me.tipcorso.IntegralHeight = False
        Me.tipcorso.ItemHeight = 17
        Me.tipcorso.Items.AddRange(New Object() {"***", "LUNGO", "BREVE", "PERIODICO"})
        Me.tipcorso.Location = New System.Drawing.Point(12, 171)
        Me.tipcorso.Name = "tipcorso"
        Me.tipcorso.Size = New System.Drawing.Size(140, 25)
        Me.tipcorso.TabIndex = 5
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(11, 152)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(96, 17)
        Me.Label145.TabIndex = 107
        Me.Label145.Text = "TIPO CORSO"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(469, 23)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(126, 38)
        Me.Label144.TabIndex = 106
        Me.Label144.Text = "PROTOCOLLO PRECEDENTE"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'protprec
        '
        Me.protprec.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protprec.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protprec.GotFocusColor = System.Drawing.Color.Yellow
        Me.protprec.Location = New System.Drawing.Point(467, 64)
        Me.protprec.LostFocusColor = System.Drawing.Color.White
        Me.protprec.MaxLength = 10
        Me.protprec.Name = "protprec"
        Me.protprec.Size = New System.Drawing.Size(128, 25)
        Me.protprec.TabIndex = 2
        '
        'motrichCQCcod
        '
        Me.motrichCQCcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motrichCQCcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motrichCQCcod.FormattingEnabled = True
        Me.motrichCQCcod.IntegralHeight = False
        Me.motrichCQCcod.Items.AddRange(New Object() {"**Scegliere**", "I", "Z", "N", "R", "P", "U"})
        Me.motrichCQCcod.Location = New System.Drawing.Point(31, 14)
        Me.motrichCQCcod.Name = "motrichCQCcod"
        Me.motrichCQCcod.Size = New System.Drawing.Size(237, 23)
        Me.motrichCQCcod.TabIndex = 104
        Me.motrichCQCcod.Visible = False
        '
        'scadEstCQCP
        '
        Me.scadEstCQCP.BackColor = System.Drawing.Color.Transparent
        Me.scadEstCQCP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadEstCQCP.Location = New System.Drawing.Point(930, 329)
        Me.scadEstCQCP.Margin = New System.Windows.Forms.Padding(6)
        Me.scadEstCQCP.Name = "scadEstCQCP"
        Me.scadEstCQCP.Size = New System.Drawing.Size(93, 32)
        Me.scadEstCQCP.TabIndex = 33
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(913, 309)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(123, 17)
        Me.Label134.TabIndex = 103
        Me.Label134.Text = "SCAD. PERSONE"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'staestCQC
        '
        Me.staestCQC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.staestCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staestCQC.FormattingEnabled = True
        Me.staestCQC.IntegralHeight = False
        Me.staestCQC.ItemHeight = 17
        Me.staestCQC.Items.AddRange(New Object() {"** Selezionare **"})
        Me.staestCQC.Location = New System.Drawing.Point(472, 329)
        Me.staestCQC.Name = "staestCQC"
        Me.staestCQC.Size = New System.Drawing.Size(319, 25)
        Me.staestCQC.TabIndex = 31
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Location = New System.Drawing.Point(471, 309)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(206, 17)
        Me.Label133.TabIndex = 101
        Me.Label133.Text = "STATO ESTERO DI RILASCIO"
        '
        'tipCQCestera
        '
        Me.tipCQCestera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipCQCestera.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipCQCestera.FormattingEnabled = True
        Me.tipCQCestera.IntegralHeight = False
        Me.tipCQCestera.ItemHeight = 17
        Me.tipCQCestera.Items.AddRange(New Object() {"** Selezionare **", "MERCI", "PERSONE", "MERCI E PERSONE"})
        Me.tipCQCestera.Location = New System.Drawing.Point(298, 329)
        Me.tipCQCestera.Name = "tipCQCestera"
        Me.tipCQCestera.Size = New System.Drawing.Size(158, 25)
        Me.tipCQCestera.TabIndex = 30
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(295, 309)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(137, 17)
        Me.Label132.TabIndex = 99
        Me.Label132.Text = "TIPO CQC ESTERA"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(168, 309)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(105, 17)
        Me.Label128.TabIndex = 98
        Me.Label128.Text = "N° C.Q.C. EST."
        '
        'ncqccard
        '
        Me.ncqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqccard.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncqccard.Location = New System.Drawing.Point(913, 64)
        Me.ncqccard.LostFocusColor = System.Drawing.Color.White
        Me.ncqccard.MaxLength = 10
        Me.ncqccard.Name = "ncqccard"
        Me.ncqccard.Size = New System.Drawing.Size(113, 25)
        Me.ncqccard.TabIndex = 5
        '
        'AbiDE
        '
        Me.AbiDE.AutoSize = True
        Me.AbiDE.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiDE.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiDE.ForeColor = System.Drawing.Color.White
        Me.AbiDE.Location = New System.Drawing.Point(988, 164)
        Me.AbiDE.Name = "AbiDE"
        Me.AbiDE.Size = New System.Drawing.Size(41, 40)
        Me.AbiDE.TabIndex = 17
        Me.AbiDE.Text = "DE"
        Me.AbiDE.UseVisualStyleBackColor = True
        '
        'AbiD
        '
        Me.AbiD.AutoSize = True
        Me.AbiD.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiD.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiD.ForeColor = System.Drawing.Color.White
        Me.AbiD.Location = New System.Drawing.Point(955, 164)
        Me.AbiD.Name = "AbiD"
        Me.AbiD.Size = New System.Drawing.Size(28, 40)
        Me.AbiD.TabIndex = 16
        Me.AbiD.Text = "D"
        Me.AbiD.UseVisualStyleBackColor = True
        '
        'AbiCE
        '
        Me.AbiCE.AutoSize = True
        Me.AbiCE.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiCE.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiCE.ForeColor = System.Drawing.Color.White
        Me.AbiCE.Location = New System.Drawing.Point(909, 164)
        Me.AbiCE.Name = "AbiCE"
        Me.AbiCE.Size = New System.Drawing.Size(41, 40)
        Me.AbiCE.TabIndex = 15
        Me.AbiCE.Text = "CE"
        Me.AbiCE.UseVisualStyleBackColor = True
        '
        'AbiC
        '
        Me.AbiC.AutoSize = True
        Me.AbiC.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiC.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiC.ForeColor = System.Drawing.Color.White
        Me.AbiC.Location = New System.Drawing.Point(876, 164)
        Me.AbiC.Name = "AbiC"
        Me.AbiC.Size = New System.Drawing.Size(28, 40)
        Me.AbiC.TabIndex = 14
        Me.AbiC.Text = "C"
        Me.AbiC.UseVisualStyleBackColor = True
        '
        'AbiD1E
        '
        Me.AbiD1E.AutoSize = True
        Me.AbiD1E.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiD1E.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiD1E.ForeColor = System.Drawing.Color.White
        Me.AbiD1E.Location = New System.Drawing.Point(820, 164)
        Me.AbiD1E.Name = "AbiD1E"
        Me.AbiD1E.Size = New System.Drawing.Size(51, 40)
        Me.AbiD1E.TabIndex = 13
        Me.AbiD1E.Text = "D1E"
        Me.AbiD1E.UseVisualStyleBackColor = True
        '
        'AbiD1
        '
        Me.AbiD1.AutoSize = True
        Me.AbiD1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiD1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiD1.ForeColor = System.Drawing.Color.White
        Me.AbiD1.Location = New System.Drawing.Point(777, 164)
        Me.AbiD1.Name = "AbiD1"
        Me.AbiD1.Size = New System.Drawing.Size(38, 40)
        Me.AbiD1.TabIndex = 12
        Me.AbiD1.Text = "D1"
        Me.AbiD1.UseVisualStyleBackColor = True
        '
        'AbiC1E
        '
        Me.AbiC1E.AutoSize = True
        Me.AbiC1E.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiC1E.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiC1E.ForeColor = System.Drawing.Color.White
        Me.AbiC1E.Location = New System.Drawing.Point(721, 164)
        Me.AbiC1E.Name = "AbiC1E"
        Me.AbiC1E.Size = New System.Drawing.Size(51, 40)
        Me.AbiC1E.TabIndex = 11
        Me.AbiC1E.Text = "C1E"
        Me.AbiC1E.UseVisualStyleBackColor = True
        '
        'AbiC1
        '
        Me.AbiC1.AutoSize = True
        Me.AbiC1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AbiC1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiC1.ForeColor = System.Drawing.Color.White
        Me.AbiC1.Location = New System.Drawing.Point(678, 164)
        Me.AbiC1.Name = "AbiC1"
        Me.AbiC1.Size = New System.Drawing.Size(38, 40)
        Me.AbiC1.TabIndex = 10
        Me.AbiC1.Text = "C1"
        Me.AbiC1.UseVisualStyleBackColor = True
        '
        'tipcqcrich
        '
        Me.tipcqcrich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipcqcrich.DropDownWidth = 130
        Me.tipcqcrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipcqcrich.FormattingEnabled = True
        Me.tipcqcrich.IntegralHeight = False
        Me.tipcqcrich.ItemHeight = 17
        Me.tipcqcrich.Items.AddRange(New Object() {"** Selez. **", "MERCI", "PERSONE", "MERCI E PERSONE"})
        Me.tipcqcrich.Location = New System.Drawing.Point(278, 64)
        Me.tipcqcrich.Name = "tipcqcrich"
        Me.tipcqcrich.Size = New System.Drawing.Size(163, 25)
        Me.tipcqcrich.TabIndex = 1
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(762, 26)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(124, 36)
        Me.Label110.TabIndex = 86
        Me.Label110.Text = "PROT. RICH. PATENTE"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scadEstCQCM
        '
        Me.scadEstCQCM.BackColor = System.Drawing.Color.Transparent
        Me.scadEstCQCM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadEstCQCM.Location = New System.Drawing.Point(806, 329)
        Me.scadEstCQCM.Margin = New System.Windows.Forms.Padding(6)
        Me.scadEstCQCM.Name = "scadEstCQCM"
        Me.scadEstCQCM.Size = New System.Drawing.Size(101, 32)
        Me.scadEstCQCM.TabIndex = 32
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
