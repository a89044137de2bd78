Partial Class iscrCorso
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'lPunti
        '
        Me.lPunti.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPunti.ForeColor = System.Drawing.Color.White
        Me.lPunti.Location = New System.Drawing.Point(235, 8)
        Me.lPunti.Name = "lPunti"
        Me.lPunti.Size = New System.Drawing.Size(53, 17)
        Me.lPunti.TabIndex = 67
        Me.lPunti.Text = "PUNTI"
        Me.lPunti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'orecorso
        '
        Me.orecorso.BackColor = System.Drawing.Color.White
        Me.orecorso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.orecorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orecorso.ForeColor = System.Drawing.Color.Black
        Me.orecorso.Location = New System.Drawing.Point(485, 91)
        Me.orecorso.Name = "orecorso"
        Me.orecorso.Size = New System.Drawing.Size(89, 25)
        Me.orecorso.TabIndex = 66
        Me.orecorso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(482, 71)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 17)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "ORE CORSO"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'oresvolte
        '
        Me.oresvolte.BackColor = System.Drawing.Color.White
        Me.oresvolte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oresvolte.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oresvolte.ForeColor = System.Drawing.Color.Black
        Me.oresvolte.Location = New System.Drawing.Point(628, 91)
        Me.oresvolte.Name = "oresvolte"
        Me.oresvolte.Size = New System.Drawing.Size(89, 25)
        Me.oresvolte.TabIndex = 62
        Me.oresvolte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(625, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 17)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "ORE SVOLTE"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MostraRegistri
        '
        Me.MostraRegistri.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MostraRegistri.BackgroundImage = My.Resources.Resources.cercaomo
        Me.MostraRegistri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MostraRegistri.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MostraRegistri.FlatAppearance.BorderSize = 3
        Me.MostraRegistri.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MostraRegistri.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MostraRegistri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MostraRegistri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostraRegistri.ForeColor = System.Drawing.Color.Black
        Me.MostraRegistri.Location = New System.Drawing.Point(692, 25)
        Me.MostraRegistri.Name = "MostraRegistri"
        Me.MostraRegistri.Size = New System.Drawing.Size(55, 28)
        Me.MostraRegistri.TabIndex = 5
        Me.MostraRegistri.UseVisualStyleBackColor = False
        '
        'nCorso
        '
        Me.nCorso.BackColor = System.Drawing.Color.White
        Me.nCorso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nCorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nCorso.ForeColor = System.Drawing.Color.Black
        Me.nCorso.Location = New System.Drawing.Point(31, 91)
        Me.nCorso.Name = "nCorso"
        Me.nCorso.Size = New System.Drawing.Size(80, 25)
        Me.nCorso.TabIndex = 5
        Me.nCorso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIPCORSO
        '
        Me.TIPCORSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPCORSO.DropDownWidth = 240
        Me.TIPCORSO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPCORSO.FormattingEnabled = True
        Me.TIPCORSO.ItemHeight = 17
        Me.TIPCORSO.Items.AddRange(New Object() {"** SELEZIONARE **", "PATENTE BASE", "PATENTE SUPERIORE", "C.Q.C. MERCI", "C.Q.C. PERSONE", "C.A.P. 'A'/'B'"})
        Me.TIPCORSO.Location = New System.Drawing.Point(3, 28)
        Me.TIPCORSO.Name = "TIPCORSO"
        Me.TIPCORSO.Size = New System.Drawing.Size(199, 25)
        Me.TIPCORSO.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(0, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(178, 17)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "TIPO CORSO RICHIESTO"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(28, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(83, 17)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "N°  CORSO"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(171, 71)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(96, 17)
        Me.Label146.TabIndex = 54
        Me.Label146.Text = "DATA INIZIO"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(590, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 17)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "DATA REGIS."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(514, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 17)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "N° REG."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(327, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "DATA  FINE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datreg
        '
        Me.datreg.BackColor = System.Drawing.Color.Transparent
        Me.datreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datreg.Location = New System.Drawing.Point(592, 28)
        Me.datreg.Margin = New System.Windows.Forms.Padding(0)
        Me.datreg.Name = "datreg"
        Me.datreg.Size = New System.Drawing.Size(95, 29)
        Me.datreg.TabIndex = 4
        '
        'dIniCorso
        '
        Me.dIniCorso.BackColor = System.Drawing.Color.White
        Me.dIniCorso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dIniCorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dIniCorso.ForeColor = System.Drawing.Color.Black
        Me.dIniCorso.Location = New System.Drawing.Point(174, 91)
        Me.dIniCorso.Name = "dIniCorso"
        Me.dIniCorso.Size = New System.Drawing.Size(90, 25)
        Me.dIniCorso.TabIndex = 6
        Me.dIniCorso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dFineCorso
        '
        Me.dFineCorso.BackColor = System.Drawing.Color.White
        Me.dFineCorso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dFineCorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dFineCorso.ForeColor = System.Drawing.Color.Black
        Me.dFineCorso.Location = New System.Drawing.Point(327, 91)
        Me.dFineCorso.Name = "dFineCorso"
        Me.dFineCorso.Size = New System.Drawing.Size(90, 25)
        Me.dFineCorso.TabIndex = 58
        Me.dFineCorso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nreg
        '
        Me.nreg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nreg.GotFocusColor = System.Drawing.Color.Yellow
        Me.nreg.Location = New System.Drawing.Point(513, 28)
        Me.nreg.LostFocusColor = System.Drawing.Color.White
        Me.nreg.Margin = New System.Windows.Forms.Padding(0)
        Me.nreg.MaxLength = 6
        Me.nreg.Name = "nreg"
        Me.nreg.Size = New System.Drawing.Size(61, 25)
        Me.nreg.TabIndex = 3
        Me.nreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tipocorsosigle
        '
        Me.tipocorsosigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipocorsosigle.DropDownWidth = 240
        Me.tipocorsosigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipocorsosigle.FormattingEnabled = True
        Me.tipocorsosigle.ItemHeight = 17
        Me.tipocorsosigle.Items.AddRange(New Object() {"", "A", "B", "M", "P", "K"})
        Me.tipocorsosigle.Location = New System.Drawing.Point(342, 59)
        Me.tipocorsosigle.Name = "tipocorsosigle"
        Me.tipocorsosigle.Size = New System.Drawing.Size(175, 25)
        Me.tipocorsosigle.TabIndex = 59
        Me.tipocorsosigle.Visible = False
        '
        'tipcap
        '
        Me.tipcap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipcap.DropDownWidth = 190
        Me.tipcap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipcap.FormattingEnabled = True
        Me.tipcap.ItemHeight = 17
        Me.tipcap.Items.AddRange(New Object() {"C.A.P. TIPO 'A'", "C.A.P. TIPO 'B'"})
        Me.tipcap.Location = New System.Drawing.Point(312, 28)
        Me.tipcap.Name = "tipcap"
        Me.tipcap.Size = New System.Drawing.Size(179, 25)
        Me.tipcap.TabIndex = 2
        Me.tipcap.Visible = False
        '
        'tipcqc
        '
        Me.tipcqc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipcqc.DropDownWidth = 240
        Me.tipcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipcqc.FormattingEnabled = True
        Me.tipcqc.ItemHeight = 17
        Me.tipcqc.Items.AddRange(New Object() {"NESSUNA", "MERCI", "PERSONE", "MERCI E PERSONE"})
        Me.tipcqc.Location = New System.Drawing.Point(312, 28)
        Me.tipcqc.Name = "tipcqc"
        Me.tipcqc.Size = New System.Drawing.Size(179, 25)
        Me.tipcqc.TabIndex = 2
        '
        'labcqccap
        '
        Me.labcqccap.AutoSize = True
        Me.labcqccap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labcqccap.ForeColor = System.Drawing.Color.White
        Me.labcqccap.Location = New System.Drawing.Point(312, 8)
        Me.labcqccap.Name = "labcqccap"
        Me.labcqccap.Size = New System.Drawing.Size(179, 17)
        Me.labcqccap.TabIndex = 68
        Me.labcqccap.Text = "TIPO C.Q.C. POSSEDUTA"
        Me.labcqccap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Navy
        Me.TabPage4.Controls.Add(Me.Abilitaz)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1053, 642)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   Abilitazioni Patente   "
        '
        'Abilitaz
        '
        Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
        Me.Abilitaz.Controls.Add(Me.GroupPag)
        Me.Abilitaz.Controls.Add(Me.PanAbilit)
        Me.Abilitaz.Controls.Add(Me.Label59)
        Me.Abilitaz.Controls.Add(Me.tPatPoss)
        Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
        Me.Abilitaz.Location = New System.Drawing.Point(6, 13)
        Me.Abilitaz.Name = "Abilitaz"
        Me.Abilitaz.Size = New System.Drawing.Size(1041, 626)
        Me.Abilitaz.TabIndex = 13
        Me.Abilitaz.TabStop = False
        Me.Abilitaz.Text = "Dati Patente e Veicoli"
        '
        'GroupPag
        '
        Me.GroupPag.Controls.Add(Me.panPagopa)
        Me.GroupPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPag.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPag.Location = New System.Drawing.Point(6, 463)
        Me.GroupPag.Name = "GroupPag"
        Me.GroupPag.Size = New System.Drawing.Size(1041, 160)
        Me.GroupPag.TabIndex = 60
        Me.GroupPag.TabStop = False
        Me.GroupPag.Text = " Generazione PagoPa  "
        Me.GroupPag.Visible = False
        '
        'panPagopa
        '
        Me.panPagopa.Controls.Add(Me.BtnSalCred)
        Me.panPagopa.Controls.Add(Me.Label28)
        Me.panPagopa.Controls.Add(Me.Label56)
        Me.panPagopa.Controls.Add(Me.Label102)
        Me.panPagopa.Controls.Add(Me.pagopaes)
        Me.panPagopa.Controls.Add(Me.Label103)
        Me.panPagopa.Controls.Add(Me.Label101)
        Me.panPagopa.Controls.Add(Me.elipages)
        Me.panPagopa.Controls.Add(Me.IdRichpaes)
        Me.panPagopa.Controls.Add(Me.dettPAes)
        Me.panPagopa.Controls.Add(Me.elipag)
        Me.panPagopa.Controls.Add(Me.Label95)
        Me.panPagopa.Controls.Add(Me.Label96)
        Me.panPagopa.Controls.Add(Me.idRichPA)
        Me.panPagopa.Controls.Add(Me.dettPA)
        Me.panPagopa.Controls.Add(Me.btnGenIUV)
        Me.panPagopa.Controls.Add(Me.pagopa)
        Me.panPagopa.Location = New System.Drawing.Point(9, 15)
        Me.panPagopa.Name = "panPagopa"
        Me.panPagopa.Size = New System.Drawing.Size(1023, 148)
        Me.panPagopa.TabIndex = 63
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
        Me.BtnSalCred.Location = New System.Drawing.Point(945, 3)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(78, 59)
        Me.BtnSalCred.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Visualizza i crediti residui per 'ESAME TEORIA CONSEGUIMENTO PATENTE'")
        Me.BtnSalCred.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(624, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(174, 43)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "ESTR. DI PAGAMENTO O NUMERO IUV"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(418, 70)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(146, 43)
        Me.Label56.TabIndex = 78
        Me.Label56.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(16, 70)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(140, 43)
        Me.Label102.TabIndex = 77
        Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pagopaes
        '
        Me.pagopaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopaes.Location = New System.Drawing.Point(633, 114)
        Me.pagopaes.LostFocusColor = System.Drawing.Color.White
        Me.pagopaes.MaxLength = 17
        Me.pagopaes.Name = "pagopaes"
        Me.pagopaes.Size = New System.Drawing.Size(156, 25)
        Me.pagopaes.TabIndex = 76
        Me.pagopaes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Yellow
        Me.Label103.Location = New System.Drawing.Point(423, 44)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(303, 18)
        Me.Label103.TabIndex = 75
        Me.Label103.Text = "RILASCIO CFP BASE O SPCIALIZZAZIONE"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Yellow
        Me.Label101.Location = New System.Drawing.Point(16, 44)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(265, 18)
        Me.Label101.TabIndex = 74
        Me.Label101.Text = "CORSO BASE O SPECIALIZZAZIONE"
        '
        'elipages
        '
        Me.elipages.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.elipages.BackgroundImage = My.Resources.Resources.delfoto
        Me.elipages.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.elipages.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.elipages.FlatAppearance.BorderSize = 3
        Me.elipages.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.elipages.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.elipages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.elipages.Location = New System.Drawing.Point(598, 113)
        Me.elipages.Name = "elipages"
        Me.elipages.Size = New System.Drawing.Size(23, 26)
        Me.elipages.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.elipages, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.elipages.UseVisualStyleBackColor = False
        '
        'IdRichpaes
        '
        Me.IdRichpaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IdRichpaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdRichpaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.IdRichpaes.Location = New System.Drawing.Point(421, 114)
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
        Me.dettPAes.Location = New System.Drawing.Point(570, 113)
        Me.dettPAes.Name = "dettPAes"
        Me.dettPAes.Size = New System.Drawing.Size(22, 26)
        Me.dettPAes.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.dettPAes, "Visualizza i dati relativi della richiesta di pagamento")
        Me.dettPAes.UseVisualStyleBackColor = False
        '
        'elipag
        '
        Me.elipag.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.elipag.BackgroundImage = My.Resources.Resources.delfoto
        Me.elipag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.elipag.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.elipag.FlatAppearance.BorderSize = 3
        Me.elipag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.elipag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.elipag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.elipag.Location = New System.Drawing.Point(190, 113)
        Me.elipag.Name = "elipag"
        Me.elipag.Size = New System.Drawing.Size(23, 26)
        Me.elipag.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.elipag, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.elipag.UseVisualStyleBackColor = False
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
        Me.Label96.Location = New System.Drawing.Point(221, 70)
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
        Me.idRichPA.Location = New System.Drawing.Point(14, 114)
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
        Me.dettPA.Location = New System.Drawing.Point(162, 113)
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
        Me.btnGenIUV.Location = New System.Drawing.Point(836, 82)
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
        Me.pagopa.Location = New System.Drawing.Point(228, 114)
        Me.pagopa.LostFocusColor = System.Drawing.Color.White
        Me.pagopa.MaxLength = 17
        Me.pagopa.Name = "pagopa"
        Me.pagopa.Size = New System.Drawing.Size(156, 25)
        Me.pagopa.TabIndex = 3
        Me.pagopa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanAbilit
        '
        Me.PanAbilit.AutoSize = True
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImage = My.Resources.Resources.abilitazioni
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanAbilit.Controls.Add(Me.dataAM)
        Me.PanAbilit.Controls.Add(Me.ann5DE)
        Me.PanAbilit.Controls.Add(Me.ann4DE)
        Me.PanAbilit.Controls.Add(Me.ann5D1E)
        Me.PanAbilit.Controls.Add(Me.ann3DE)
        Me.PanAbilit.Controls.Add(Me.ann2DE)
        Me.PanAbilit.Controls.Add(Me.ann4D1E)
        Me.PanAbilit.Controls.Add(Me.ann1DE)
        Me.PanAbilit.Controls.Add(Me.dataDE)
        Me.PanAbilit.Controls.Add(Me.ann5CE)
        Me.PanAbilit.Controls.Add(Me.CBpDE)
        Me.PanAbilit.Controls.Add(Me.ann3D1E)
        Me.PanAbilit.Controls.Add(Me.ann2D1E)
        Me.PanAbilit.Controls.Add(Me.ann4CE)
        Me.PanAbilit.Controls.Add(Me.ann1D1E)
        Me.PanAbilit.Controls.Add(Me.dataD1E)
        Me.PanAbilit.Controls.Add(Me.ann5C1E)
        Me.PanAbilit.Controls.Add(Me.CBpD1E)
        Me.PanAbilit.Controls.Add(Me.ann3CE)
        Me.PanAbilit.Controls.Add(Me.ann2CE)
        Me.PanAbilit.Controls.Add(Me.ann4C1E)
        Me.PanAbilit.Controls.Add(Me.ann1CE)
        Me.PanAbilit.Controls.Add(Me.dataCE)
        Me.PanAbilit.Controls.Add(Me.CBpCE)
        Me.PanAbilit.Controls.Add(Me.ann3C1E)
        Me.PanAbilit.Controls.Add(Me.CBpBE)
        Me.PanAbilit.Controls.Add(Me.ann2C1E)
        Me.PanAbilit.Controls.Add(Me.CBpD)
        Me.PanAbilit.Controls.Add(Me.ann1C1E)
        Me.PanAbilit.Controls.Add(Me.CBpC1E)
        Me.PanAbilit.Controls.Add(Me.ann5BE)
        Me.PanAbilit.Controls.Add(Me.dataC1E)
        Me.PanAbilit.Controls.Add(Me.ann4BE)
        Me.PanAbilit.Controls.Add(Me.ann3BE)
        Me.PanAbilit.Controls.Add(Me.ann2BE)
        Me.PanAbilit.Controls.Add(Me.ann5D)
        Me.PanAbilit.Controls.Add(Me.ann1BE)
        Me.PanAbilit.Controls.Add(Me.dataBE)
        Me.PanAbilit.Controls.Add(Me.ann4D)
        Me.PanAbilit.Controls.Add(Me.ann3D)
        Me.PanAbilit.Controls.Add(Me.CBpD1)
        Me.PanAbilit.Controls.Add(Me.ann2D)
        Me.PanAbilit.Controls.Add(Me.ann5D1)
        Me.PanAbilit.Controls.Add(Me.ann1D)
        Me.PanAbilit.Controls.Add(Me.dataD)
        Me.PanAbilit.Controls.Add(Me.ann4D1)
        Me.PanAbilit.Controls.Add(Me.ann3D1)
        Me.PanAbilit.Controls.Add(Me.CBpC)
        Me.PanAbilit.Controls.Add(Me.ann2D1)
        Me.PanAbilit.Controls.Add(Me.ann5C)
        Me.PanAbilit.Controls.Add(Me.ann1D1)
        Me.PanAbilit.Controls.Add(Me.ann5B)
        Me.PanAbilit.Controls.Add(Me.dataD1)
        Me.PanAbilit.Controls.Add(Me.ann4C)
        Me.PanAbilit.Controls.Add(Me.ann5C1)
        Me.PanAbilit.Controls.Add(Me.ann3C)
        Me.PanAbilit.Controls.Add(Me.ann2C)
        Me.PanAbilit.Controls.Add(Me.ann4C1)
        Me.PanAbilit.Controls.Add(Me.ann4B)
        Me.PanAbilit.Controls.Add(Me.ann1C)
        Me.PanAbilit.Controls.Add(Me.ann3C1)
        Me.PanAbilit.Controls.Add(Me.dataC)
        Me.PanAbilit.Controls.Add(Me.ann5B1)
        Me.PanAbilit.Controls.Add(Me.ann2C1)
        Me.PanAbilit.Controls.Add(Me.ann3B)
        Me.PanAbilit.Controls.Add(Me.ann1C1)
        Me.PanAbilit.Controls.Add(Me.dataC1)
        Me.PanAbilit.Controls.Add(Me.CBpC1)
        Me.PanAbilit.Controls.Add(Me.ann2B)
        Me.PanAbilit.Controls.Add(Me.ann4B1)
        Me.PanAbilit.Controls.Add(Me.ann1B)
        Me.PanAbilit.Controls.Add(Me.CBpA)
        Me.PanAbilit.Controls.Add(Me.dataB)
        Me.PanAbilit.Controls.Add(Me.ann3B1)
        Me.PanAbilit.Controls.Add(Me.CBpB)
        Me.PanAbilit.Controls.Add(Me.ann2B1)
        Me.PanAbilit.Controls.Add(Me.ann1B1)
        Me.PanAbilit.Controls.Add(Me.dataB1)
        Me.PanAbilit.Controls.Add(Me.CBpA2)
        Me.PanAbilit.Controls.Add(Me.ann5A)
        Me.PanAbilit.Controls.Add(Me.CBpB1)
        Me.PanAbilit.Controls.Add(Me.dataA)
        Me.PanAbilit.Controls.Add(Me.ann4A)
        Me.PanAbilit.Controls.Add(Me.ann3A)
        Me.PanAbilit.Controls.Add(Me.ann2A)
        Me.PanAbilit.Controls.Add(Me.ann1A)
        Me.PanAbilit.Controls.Add(Me.dataA2)
        Me.PanAbilit.Controls.Add(Me.ann5A2)
        Me.PanAbilit.Controls.Add(Me.ann5A1)
        Me.PanAbilit.Controls.Add(Me.ann4A2)
        Me.PanAbilit.Controls.Add(Me.ann3A2)
        Me.PanAbilit.Controls.Add(Me.ann4A1)
        Me.PanAbilit.Controls.Add(Me.ann2A2)
        Me.PanAbilit.Controls.Add(Me.ann5AM)
        Me.PanAbilit.Controls.Add(Me.ann3A1)
        Me.PanAbilit.Controls.Add(Me.ann4AM)
        Me.PanAbilit.Controls.Add(Me.ann2A1)
        Me.PanAbilit.Controls.Add(Me.ann1A1)
        Me.PanAbilit.Controls.Add(Me.ann1A2)
        Me.PanAbilit.Controls.Add(Me.dataA1)
        Me.PanAbilit.Controls.Add(Me.ann3AM)
        Me.PanAbilit.Controls.Add(Me.CBpA1)
        Me.PanAbilit.Controls.Add(Me.ann2AM)
        Me.PanAbilit.Controls.Add(Me.CBpAM)
        Me.PanAbilit.Controls.Add(Me.ann1AM)
        Me.PanAbilit.Location = New System.Drawing.Point(22, 40)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(663, 408)
        Me.PanAbilit.TabIndex = 0
        '
        'dataAM
        '
        Me.dataAM.BackColor = System.Drawing.Color.Transparent
        Me.dataAM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataAM.ForeColor = System.Drawing.Color.Black
        Me.dataAM.Location = New System.Drawing.Point(249, 35)
        Me.dataAM.Margin = New System.Windows.Forms.Padding(0)
        Me.dataAM.Name = "dataAM"
        Me.dataAM.Size = New System.Drawing.Size(92, 21)
        Me.dataAM.TabIndex = 3
        Me.dataAM.Tag = "0"
        Me.dataAM.Visible = False
        '
        'ann5DE
        '
        Me.ann5DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5DE.FormattingEnabled = True
        Me.ann5DE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5DE.Location = New System.Drawing.Point(554, 372)
        Me.ann5DE.Name = "ann5DE"
        Me.ann5DE.Size = New System.Drawing.Size(50, 21)
        Me.ann5DE.TabIndex = 153
        Me.ann5DE.Tag = "14"
        Me.ann5DE.Visible = False
        '
        'ann4DE
        '
        Me.ann4DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4DE.FormattingEnabled = True
        Me.ann4DE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4DE.Location = New System.Drawing.Point(501, 371)
        Me.ann4DE.Name = "ann4DE"
        Me.ann4DE.Size = New System.Drawing.Size(50, 21)
        Me.ann4DE.TabIndex = 152
        Me.ann4DE.Tag = "14"
        Me.ann4DE.Visible = False
        '
        'ann5D1E
        '
        Me.ann5D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D1E.FormattingEnabled = True
        Me.ann5D1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5D1E.Location = New System.Drawing.Point(554, 348)
        Me.ann5D1E.Name = "ann5D1E"
        Me.ann5D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann5D1E.TabIndex = 142
        Me.ann5D1E.Tag = "13"
        Me.ann5D1E.Visible = False
        '
        'ann3DE
        '
        Me.ann3DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3DE.FormattingEnabled = True
        Me.ann3DE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3DE.Location = New System.Drawing.Point(448, 371)
        Me.ann3DE.Name = "ann3DE"
        Me.ann3DE.Size = New System.Drawing.Size(50, 21)
        Me.ann3DE.TabIndex = 151
        Me.ann3DE.Tag = "14"
        Me.ann3DE.Visible = False
        '
        'ann2DE
        '
        Me.ann2DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2DE.FormattingEnabled = True
        Me.ann2DE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2DE.Location = New System.Drawing.Point(395, 371)
        Me.ann2DE.Name = "ann2DE"
        Me.ann2DE.Size = New System.Drawing.Size(50, 21)
        Me.ann2DE.TabIndex = 150
        Me.ann2DE.Tag = "14"
        Me.ann2DE.Visible = False
        '
        'ann4D1E
        '
        Me.ann4D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D1E.FormattingEnabled = True
        Me.ann4D1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4D1E.Location = New System.Drawing.Point(501, 347)
        Me.ann4D1E.Name = "ann4D1E"
        Me.ann4D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann4D1E.TabIndex = 141
        Me.ann4D1E.Tag = "13"
        Me.ann4D1E.Visible = False
        '
        'ann1DE
        '
        Me.ann1DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1DE.FormattingEnabled = True
        Me.ann1DE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1DE.Location = New System.Drawing.Point(342, 371)
        Me.ann1DE.Name = "ann1DE"
        Me.ann1DE.Size = New System.Drawing.Size(50, 21)
        Me.ann1DE.TabIndex = 149
        Me.ann1DE.Tag = "14"
        Me.ann1DE.Visible = False
        '
        'dataDE
        '
        Me.dataDE.BackColor = System.Drawing.Color.Transparent
        Me.dataDE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataDE.Location = New System.Drawing.Point(249, 371)
        Me.dataDE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataDE.Name = "dataDE"
        Me.dataDE.Size = New System.Drawing.Size(92, 21)
        Me.dataDE.TabIndex = 148
        Me.dataDE.Tag = "14"
        Me.dataDE.Visible = False
        '
        'ann5CE
        '
        Me.ann5CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5CE.FormattingEnabled = True
        Me.ann5CE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5CE.Location = New System.Drawing.Point(554, 324)
        Me.ann5CE.Name = "ann5CE"
        Me.ann5CE.Size = New System.Drawing.Size(50, 21)
        Me.ann5CE.TabIndex = 131
        Me.ann5CE.Tag = "12"
        Me.ann5CE.Visible = False
        '
        'CBpDE
        '
        Me.CBpDE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(188, 372)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(33, 20)
        Me.CBpDE.TabIndex = 146
        Me.CBpDE.Tag = "14"
        Me.CBpDE.UseVisualStyleBackColor = False
        '
        'ann3D1E
        '
        Me.ann3D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D1E.FormattingEnabled = True
        Me.ann3D1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3D1E.Location = New System.Drawing.Point(448, 347)
        Me.ann3D1E.Name = "ann3D1E"
        Me.ann3D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann3D1E.TabIndex = 140
        Me.ann3D1E.Tag = "13"
        Me.ann3D1E.Visible = False
        '
        'ann2D1E
        '
        Me.ann2D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D1E.FormattingEnabled = True
        Me.ann2D1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2D1E.Location = New System.Drawing.Point(395, 347)
        Me.ann2D1E.Name = "ann2D1E"
        Me.ann2D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann2D1E.TabIndex = 139
        Me.ann2D1E.Tag = "13"
        Me.ann2D1E.Visible = False
        '
        'ann4CE
        '
        Me.ann4CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4CE.FormattingEnabled = True
        Me.ann4CE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4CE.Location = New System.Drawing.Point(501, 323)
        Me.ann4CE.Name = "ann4CE"
        Me.ann4CE.Size = New System.Drawing.Size(50, 21)
        Me.ann4CE.TabIndex = 130
        Me.ann4CE.Tag = "12"
        Me.ann4CE.Visible = False
        '
        'ann1D1E
        '
        Me.ann1D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D1E.FormattingEnabled = True
        Me.ann1D1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1D1E.Location = New System.Drawing.Point(342, 347)
        Me.ann1D1E.Name = "ann1D1E"
        Me.ann1D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann1D1E.TabIndex = 138
        Me.ann1D1E.Tag = "13"
        Me.ann1D1E.Visible = False
        '
        'dataD1E
        '
        Me.dataD1E.BackColor = System.Drawing.Color.Transparent
        Me.dataD1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1E.Location = New System.Drawing.Point(249, 347)
        Me.dataD1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD1E.Name = "dataD1E"
        Me.dataD1E.Size = New System.Drawing.Size(92, 21)
        Me.dataD1E.TabIndex = 137
        Me.dataD1E.Tag = "13"
        Me.dataD1E.Visible = False
        '
        'ann5C1E
        '
        Me.ann5C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C1E.FormattingEnabled = True
        Me.ann5C1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5C1E.Location = New System.Drawing.Point(554, 300)
        Me.ann5C1E.Name = "ann5C1E"
        Me.ann5C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann5C1E.TabIndex = 120
        Me.ann5C1E.Tag = "11"
        Me.ann5C1E.Visible = False
        '
        'CBpD1E
        '
        Me.CBpD1E.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(188, 348)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(33, 20)
        Me.CBpD1E.TabIndex = 135
        Me.CBpD1E.Tag = "13"
        Me.CBpD1E.UseVisualStyleBackColor = False
        '
        'ann3CE
        '
        Me.ann3CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3CE.FormattingEnabled = True
        Me.ann3CE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3CE.Location = New System.Drawing.Point(448, 323)
        Me.ann3CE.Name = "ann3CE"
        Me.ann3CE.Size = New System.Drawing.Size(50, 21)
        Me.ann3CE.TabIndex = 129
        Me.ann3CE.Tag = "12"
        Me.ann3CE.Visible = False
        '
        'ann2CE
        '
        Me.ann2CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2CE.FormattingEnabled = True
        Me.ann2CE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2CE.Location = New System.Drawing.Point(395, 323)
        Me.ann2CE.Name = "ann2CE"
        Me.ann2CE.Size = New System.Drawing.Size(50, 21)
        Me.ann2CE.TabIndex = 128
        Me.ann2CE.Tag = "12"
        Me.ann2CE.Visible = False
        '
        'ann4C1E
        '
        Me.ann4C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C1E.FormattingEnabled = True
        Me.ann4C1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4C1E.Location = New System.Drawing.Point(501, 299)
        Me.ann4C1E.Name = "ann4C1E"
        Me.ann4C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann4C1E.TabIndex = 119
        Me.ann4C1E.Tag = "11"
        Me.ann4C1E.Visible = False
        '
        'ann1CE
        '
        Me.ann1CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1CE.FormattingEnabled = True
        Me.ann1CE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1CE.Location = New System.Drawing.Point(342, 323)
        Me.ann1CE.Name = "ann1CE"
        Me.ann1CE.Size = New System.Drawing.Size(50, 21)
        Me.ann1CE.TabIndex = 127
        Me.ann1CE.Tag = "12"
        Me.ann1CE.Visible = False
        '
        'dataCE
        '
        Me.dataCE.BackColor = System.Drawing.Color.Transparent
        Me.dataCE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataCE.Location = New System.Drawing.Point(249, 323)
        Me.dataCE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataCE.Name = "dataCE"
        Me.dataCE.Size = New System.Drawing.Size(92, 21)
        Me.dataCE.TabIndex = 126
        Me.dataCE.Tag = "12"
        Me.dataCE.Visible = False
        '
        'CBpCE
        '
        Me.CBpCE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(188, 324)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(33, 20)
        Me.CBpCE.TabIndex = 124
        Me.CBpCE.Tag = "12"
        Me.CBpCE.UseVisualStyleBackColor = False
        '
        'ann3C1E
        '
        Me.ann3C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1E.FormattingEnabled = True
        Me.ann3C1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3C1E.Location = New System.Drawing.Point(448, 299)
        Me.ann3C1E.Name = "ann3C1E"
        Me.ann3C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann3C1E.TabIndex = 118
        Me.ann3C1E.Tag = "11"
        Me.ann3C1E.Visible = False
        '
        'CBpBE
        '
        Me.CBpBE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpBE.BackColor = System.Drawing.Color.Transparent
        Me.CBpBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpBE.Location = New System.Drawing.Point(188, 276)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(33, 20)
        Me.CBpBE.TabIndex = 102
        Me.CBpBE.Tag = "10"
        Me.CBpBE.UseVisualStyleBackColor = False
        '
        'ann2C1E
        '
        Me.ann2C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1E.FormattingEnabled = True
        Me.ann2C1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2C1E.Location = New System.Drawing.Point(395, 299)
        Me.ann2C1E.Name = "ann2C1E"
        Me.ann2C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann2C1E.TabIndex = 117
        Me.ann2C1E.Tag = "11"
        Me.ann2C1E.Visible = False
        '
        'CBpD
        '
        Me.CBpD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(188, 252)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(33, 20)
        Me.CBpD.TabIndex = 91
        Me.CBpD.Tag = "9"
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'ann1C1E
        '
        Me.ann1C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1E.FormattingEnabled = True
        Me.ann1C1E.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1C1E.Location = New System.Drawing.Point(342, 299)
        Me.ann1C1E.Name = "ann1C1E"
        Me.ann1C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann1C1E.TabIndex = 116
        Me.ann1C1E.Tag = "11"
        Me.ann1C1E.Visible = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CBpC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1E.Location = New System.Drawing.Point(188, 300)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1E.TabIndex = 113
        Me.CBpC1E.Tag = "11"
        Me.CBpC1E.UseVisualStyleBackColor = False
        '
        'ann5BE
        '
        Me.ann5BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5BE.FormattingEnabled = True
        Me.ann5BE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5BE.Location = New System.Drawing.Point(554, 276)
        Me.ann5BE.Name = "ann5BE"
        Me.ann5BE.Size = New System.Drawing.Size(50, 21)
    End Sub

End Class
