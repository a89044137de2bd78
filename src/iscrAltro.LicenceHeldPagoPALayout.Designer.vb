Partial Class iscrAltro
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label7
        '
        Label7.Text = "SESSO"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(719, 35)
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
        Label5.Location = New System.Drawing.Point(252, 35)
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
        Me.picDiacri.Image = My.Resources.Resources.checked
        Me.picDiacri.Location = New System.Drawing.Point(502, 52)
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
        Me.diacritico.Location = New System.Drawing.Point(508, 63)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diacritico.UseVisualStyleBackColor = True
        '
        'GroupArchivio
        '
        Me.GroupArchivio.BackColor = System.Drawing.Color.Navy
        Me.GroupArchivio.Controls.Add(Me.btnPunti)
        Me.GroupArchivio.Controls.Add(Me.emiss)
        Me.GroupArchivio.Controls.Add(Me.scad)
        Me.GroupArchivio.Controls.Add(Me.luogo)
        Me.GroupArchivio.Controls.Add(Me.Label71)
        Me.GroupArchivio.Controls.Add(Me.Label72)
        Me.GroupArchivio.Controls.Add(Me.Label73)
        Me.GroupArchivio.Controls.Add(Me.Label74)
        Me.GroupArchivio.Controls.Add(Me.npatposs)
        Me.GroupArchivio.Controls.Add(Me.PanArchivio)
        Me.GroupArchivio.Controls.Add(Me.PanPermesso)
        Me.GroupArchivio.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupArchivio.ForeColor = System.Drawing.Color.Yellow
        Me.GroupArchivio.Location = New System.Drawing.Point(279, 17)
        Me.GroupArchivio.Name = "GroupArchivio"
        Me.GroupArchivio.Size = New System.Drawing.Size(768, 157)
        Me.GroupArchivio.TabIndex = 1
        Me.GroupArchivio.TabStop = False
        Me.GroupArchivio.Text = " Patente - C.Q.C. Posseduta "
        '
        'btnPunti
        '
        Me.btnPunti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnPunti.BackgroundImage = My.Resources.Resources.patente
        Me.btnPunti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPunti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPunti.FlatAppearance.BorderSize = 3
        Me.btnPunti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPunti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPunti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPunti.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPunti.ForeColor = System.Drawing.Color.Black
        Me.btnPunti.Location = New System.Drawing.Point(678, 24)
        Me.btnPunti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnPunti.Name = "btnPunti"
        Me.btnPunti.Size = New System.Drawing.Size(82, 56)
        Me.btnPunti.TabIndex = 37
        Me.btnPunti.Text = "?"
        Me.ToolTip1.SetToolTip(Me.btnPunti, "Saldo Punti Patente")
        Me.btnPunti.UseVisualStyleBackColor = False
        Me.btnPunti.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(569, 35)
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
        Me.Label72.Location = New System.Drawing.Point(287, 35)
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
        Me.Label73.Location = New System.Drawing.Point(169, 34)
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
        'PanArchivio
        '
        Me.PanArchivio.Controls.Add(Me.emissP)
        Me.PanArchivio.Controls.Add(Me.Label2)
        Me.PanArchivio.Controls.Add(Me.scadM)
        Me.PanArchivio.Controls.Add(Me.emissM)
        Me.PanArchivio.Controls.Add(Me.Label22)
        Me.PanArchivio.Controls.Add(Me.scadP)
        Me.PanArchivio.Controls.Add(Me.tipCQC)
        Me.PanArchivio.Controls.Add(Me.Label21)
        Me.PanArchivio.Controls.Add(Me.Label134)
        Me.PanArchivio.Controls.Add(Me.Label122)
        Me.PanArchivio.Location = New System.Drawing.Point(4, 94)
        Me.PanArchivio.Name = "PanArchivio"
        Me.PanArchivio.Size = New System.Drawing.Size(757, 56)
        Me.PanArchivio.TabIndex = 4
        Me.PanArchivio.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(10, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "TIPO CQC"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(482, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(126, 17)
        Me.Label22.TabIndex = 111
        Me.Label22.Text = "EMISS. PERSONE"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tipCQC
        '
        Me.tipCQC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipCQC.FormattingEnabled = True
        Me.tipCQC.IntegralHeight = False
        Me.tipCQC.ItemHeight = 17
        Me.tipCQC.Items.AddRange(New Object() {"** Selezionare **", "MERCI", "PERSONE", "MERCI E PERSONE"})
        Me.tipCQC.Location = New System.Drawing.Point(10, 29)
        Me.tipCQC.Name = "tipCQC"
        Me.tipCQC.Size = New System.Drawing.Size(189, 25)
        Me.tipCQC.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(220, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 17)
        Me.Label21.TabIndex = 109
        Me.Label21.Text = "EMISS. MERCI"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(635, 9)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(123, 17)
        Me.Label134.TabIndex = 107
        Me.Label134.Text = "SCAD. PERSONE"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(350, 9)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(103, 17)
        Me.Label122.TabIndex = 106
        Me.Label122.Text = "SCAD. MERCI"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanPermesso
        '
        Me.PanPermesso.Controls.Add(Me.MostraRegistri)
        Me.PanPermesso.Controls.Add(Me.Label41)
        Me.PanPermesso.Controls.Add(Me.staestPerm)
        Me.PanPermesso.Controls.Add(Me.Label39)
        Me.PanPermesso.Controls.Add(Me.Label23)
        Me.PanPermesso.Controls.Add(Me.nreg)
        Me.PanPermesso.Controls.Add(Me.datreg)
        Me.PanPermesso.Location = New System.Drawing.Point(5, 95)
        Me.PanPermesso.Name = "PanPermesso"
        Me.PanPermesso.Size = New System.Drawing.Size(757, 56)
        Me.PanPermesso.TabIndex = 4
        Me.PanPermesso.Visible = False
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
        Me.MostraRegistri.Location = New System.Drawing.Point(688, 25)
        Me.MostraRegistri.Name = "MostraRegistri"
        Me.MostraRegistri.Size = New System.Drawing.Size(55, 28)
        Me.MostraRegistri.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.MostraRegistri, "Visualizza numerazione registro")
        Me.MostraRegistri.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(588, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 17)
        Me.Label41.TabIndex = 58
        Me.Label41.Text = "DATA REGIS."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staestPerm
        '
        Me.staestPerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.staestPerm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staestPerm.FormattingEnabled = True
        Me.staestPerm.IntegralHeight = False
        Me.staestPerm.ItemHeight = 17
        Me.staestPerm.Location = New System.Drawing.Point(10, 29)
        Me.staestPerm.Name = "staestPerm"
        Me.staestPerm.Size = New System.Drawing.Size(446, 25)
        Me.staestPerm.TabIndex = 0
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(513, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 17)
        Me.Label39.TabIndex = 57
        Me.Label39.Text = "N° REG."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(10, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(446, 17)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "NAZIONE PER CUI SI CHIEDE IL PERMESSO INTERNAZIONALE"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Navy
        Me.TabPage4.Controls.Add(Me.Abilitaz)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1053, 558)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   Abilitazioni e pagoPa"
        '
        'Abilitaz
        '
        Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
        Me.Abilitaz.Controls.Add(Me.BtnSalCred)
        Me.Abilitaz.Controls.Add(Me.panPagopa)
        Me.Abilitaz.Controls.Add(Me.Label59)
        Me.Abilitaz.Controls.Add(Me.tPatPoss)
        Me.Abilitaz.Controls.Add(Me.PanAbilit)
        Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
        Me.Abilitaz.Location = New System.Drawing.Point(6, 6)
        Me.Abilitaz.Name = "Abilitaz"
        Me.Abilitaz.Size = New System.Drawing.Size(1041, 546)
        Me.Abilitaz.TabIndex = 13
        Me.Abilitaz.TabStop = False
        Me.Abilitaz.Text = "Dati Patente"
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
        Me.BtnSalCred.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalCred.ForeColor = System.Drawing.Color.Black
        Me.BtnSalCred.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSalCred.Location = New System.Drawing.Point(898, 483)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(78, 59)
        Me.BtnSalCred.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Mostra i crediti residui per il tipo di iscrizione selezionato")
        Me.BtnSalCred.UseVisualStyleBackColor = False
        Me.BtnSalCred.Visible = False
        '
        'panPagopa
        '
        Me.panPagopa.Controls.Add(Me.Label102)
        Me.panPagopa.Controls.Add(Me.Label98)
        Me.panPagopa.Controls.Add(Me.Button11)
        Me.panPagopa.Controls.Add(Me.Label96)
        Me.panPagopa.Controls.Add(Me.idRichPA)
        Me.panPagopa.Controls.Add(Me.btnShowPa)
        Me.panPagopa.Controls.Add(Me.pagopa)
        Me.panPagopa.Controls.Add(Me.btnGenIUV)
        Me.panPagopa.Location = New System.Drawing.Point(75, 460)
        Me.panPagopa.Name = "panPagopa"
        Me.panPagopa.Size = New System.Drawing.Size(800, 84)
        Me.panPagopa.TabIndex = 1
        Me.panPagopa.Visible = False
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(13, 8)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(137, 43)
        Me.Label102.TabIndex = 78
        Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(242, 8)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(206, 43)
        Me.Label98.TabIndex = 65
        Me.Label98.Text = "ESTREMO DI PAGAMENTO O NUMERO IUV"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button11.Location = New System.Drawing.Point(190, 52)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 25)
        Me.Button11.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button11, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(179, -7)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(0, 17)
        Me.Label96.TabIndex = 64
        '
        'btnShowPa
        '
        Me.btnShowPa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnShowPa.BackgroundImage = My.Resources.Resources.bacchetta
        Me.btnShowPa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowPa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnShowPa.FlatAppearance.BorderSize = 3
        Me.btnShowPa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnShowPa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnShowPa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowPa.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowPa.ForeColor = System.Drawing.Color.Black
        Me.btnShowPa.Location = New System.Drawing.Point(159, 51)
        Me.btnShowPa.Name = "btnShowPa"
        Me.btnShowPa.Size = New System.Drawing.Size(22, 26)
        Me.btnShowPa.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnShowPa, "Visualizza i dati relativi allo IUV")
        Me.btnShowPa.UseVisualStyleBackColor = False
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
        Me.btnGenIUV.Location = New System.Drawing.Point(558, 19)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(185, 59)
        Me.btnGenIUV.TabIndex = 4
        Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Avvia l'interfaccia di generazione e pagamento IUV")
        Me.btnGenIUV.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Yellow
        Me.Label59.Location = New System.Drawing.Point(701, 202)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(316, 46)
        Me.Label59.TabIndex = 84
        Me.Label59.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanAbilit
        '
        Me.PanAbilit.AutoSize = True
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImage = My.Resources.Resources.abilitazioni
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanAbilit.Controls.Add(Me.Label31)
        Me.PanAbilit.Controls.Add(Me.Label30)
        Me.PanAbilit.Controls.Add(Me.Label29)
        Me.PanAbilit.Controls.Add(Me.Label27)
        Me.PanAbilit.Controls.Add(Me.Label26)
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
        Me.PanAbilit.Location = New System.Drawing.Point(15, 42)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(667, 408)
        Me.PanAbilit.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(605, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 369)
        Me.Label31.TabIndex = 110
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Yellow
        Me.Label30.Location = New System.Drawing.Point(126, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 358)
        Me.Label30.TabIndex = 109
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(226, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 27)
        Me.Label29.TabIndex = 108
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(117, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 27)
        Me.Label27.TabIndex = 107
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(532, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 27)
        Me.Label26.TabIndex = 106
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ann5DE
        '
        Me.ann5DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5DE.FormattingEnabled = True
        Me.ann5DE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5DE.Location = New System.Drawing.Point(554, 372)
        Me.ann5DE.Name = "ann5DE"
        Me.ann5DE.Size = New System.Drawing.Size(50, 21)
        Me.ann5DE.TabIndex = 104
        Me.ann5DE.Tag = "14"
        Me.ann5DE.Visible = False
        '
        'ann4DE
        '
        Me.ann4DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4DE.FormattingEnabled = True
        Me.ann4DE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4DE.Location = New System.Drawing.Point(501, 371)
        Me.ann4DE.Name = "ann4DE"
        Me.ann4DE.Size = New System.Drawing.Size(50, 21)
        Me.ann4DE.TabIndex = 103
        Me.ann4DE.Tag = "14"
        Me.ann4DE.Visible = False
        '
        'ann5D1E
        '
        Me.ann5D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D1E.FormattingEnabled = True
        Me.ann5D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5D1E.Location = New System.Drawing.Point(554, 348)
        Me.ann5D1E.Name = "ann5D1E"
        Me.ann5D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann5D1E.TabIndex = 97
        Me.ann5D1E.Tag = "13"
        Me.ann5D1E.Visible = False
        '
        'ann3DE
        '
        Me.ann3DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3DE.FormattingEnabled = True
        Me.ann3DE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3DE.Location = New System.Drawing.Point(448, 371)
        Me.ann3DE.Name = "ann3DE"
        Me.ann3DE.Size = New System.Drawing.Size(50, 21)
        Me.ann3DE.TabIndex = 102
        Me.ann3DE.Tag = "14"
        Me.ann3DE.Visible = False
        '
        'ann2DE
        '
        Me.ann2DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2DE.FormattingEnabled = True
        Me.ann2DE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2DE.Location = New System.Drawing.Point(395, 371)
        Me.ann2DE.Name = "ann2DE"
        Me.ann2DE.Size = New System.Drawing.Size(50, 21)
        Me.ann2DE.TabIndex = 101
        Me.ann2DE.Tag = "14"
        Me.ann2DE.Visible = False
        '
        'ann4D1E
        '
        Me.ann4D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D1E.FormattingEnabled = True
        Me.ann4D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4D1E.Location = New System.Drawing.Point(501, 347)
        Me.ann4D1E.Name = "ann4D1E"
        Me.ann4D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann4D1E.TabIndex = 96
        Me.ann4D1E.Tag = "13"
        Me.ann4D1E.Visible = False
        '
        'ann1DE
        '
        Me.ann1DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1DE.FormattingEnabled = True
        Me.ann1DE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1DE.Location = New System.Drawing.Point(342, 371)
        Me.ann1DE.Name = "ann1DE"
        Me.ann1DE.Size = New System.Drawing.Size(50, 21)
        Me.ann1DE.TabIndex = 100
        Me.ann1DE.Tag = "14"
        Me.ann1DE.Visible = False
        '
        'ann5CE
        '
        Me.ann5CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5CE.FormattingEnabled = True
        Me.ann5CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5CE.Location = New System.Drawing.Point(554, 324)
        Me.ann5CE.Name = "ann5CE"
        Me.ann5CE.Size = New System.Drawing.Size(50, 21)
        Me.ann5CE.TabIndex = 90
        Me.ann5CE.Tag = "12"
        Me.ann5CE.Visible = False
        '
        'CBpDE
        '
        Me.CBpDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(188, 372)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(37, 20)
        Me.CBpDE.TabIndex = 98
        Me.CBpDE.Tag = "14"
        Me.CBpDE.UseVisualStyleBackColor = False
        '
        'ann3D1E
        '
        Me.ann3D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D1E.FormattingEnabled = True
        Me.ann3D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3D1E.Location = New System.Drawing.Point(448, 347)
        Me.ann3D1E.Name = "ann3D1E"
        Me.ann3D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann3D1E.TabIndex = 95
        Me.ann3D1E.Tag = "13"
        Me.ann3D1E.Visible = False
        '
        'ann2D1E
        '
        Me.ann2D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D1E.FormattingEnabled = True
        Me.ann2D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2D1E.Location = New System.Drawing.Point(395, 347)
        Me.ann2D1E.Name = "ann2D1E"
        Me.ann2D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann2D1E.TabIndex = 94
        Me.ann2D1E.Tag = "13"
        Me.ann2D1E.Visible = False
        '
        'ann4CE
        '
        Me.ann4CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4CE.FormattingEnabled = True
        Me.ann4CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4CE.Location = New System.Drawing.Point(501, 323)
        Me.ann4CE.Name = "ann4CE"
        Me.ann4CE.Size = New System.Drawing.Size(50, 21)
        Me.ann4CE.TabIndex = 89
        Me.ann4CE.Tag = "12"
        Me.ann4CE.Visible = False
        '
        'ann1D1E
        '
        Me.ann1D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D1E.FormattingEnabled = True
        Me.ann1D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1D1E.Location = New System.Drawing.Point(342, 347)
        Me.ann1D1E.Name = "ann1D1E"
        Me.ann1D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann1D1E.TabIndex = 93
        Me.ann1D1E.Tag = "13"
        Me.ann1D1E.Visible = False
        '
        'ann5C1E
        '
        Me.ann5C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C1E.FormattingEnabled = True
        Me.ann5C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5C1E.Location = New System.Drawing.Point(554, 300)
        Me.ann5C1E.Name = "ann5C1E"
        Me.ann5C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann5C1E.TabIndex = 83
        Me.ann5C1E.Tag = "11"
        Me.ann5C1E.Visible = False
        '
        'CBpD1E
        '
        Me.CBpD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(188, 348)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(37, 20)
        Me.CBpD1E.TabIndex = 91
        Me.CBpD1E.Tag = "13"
        Me.CBpD1E.UseVisualStyleBackColor = False
        '
        'ann3CE
        '
        Me.ann3CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3CE.FormattingEnabled = True
        Me.ann3CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3CE.Location = New System.Drawing.Point(448, 323)
        Me.ann3CE.Name = "ann3CE"
        Me.ann3CE.Size = New System.Drawing.Size(50, 21)
        Me.ann3CE.TabIndex = 88
        Me.ann3CE.Tag = "12"
        Me.ann3CE.Visible = False
        '
        'ann2CE
        '
        Me.ann2CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2CE.FormattingEnabled = True
        Me.ann2CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2CE.Location = New System.Drawing.Point(395, 323)
        Me.ann2CE.Name = "ann2CE"
        Me.ann2CE.Size = New System.Drawing.Size(50, 21)
        Me.ann2CE.TabIndex = 87
        Me.ann2CE.Tag = "12"
        Me.ann2CE.Visible = False
        '
        'ann4C1E
        '
        Me.ann4C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C1E.FormattingEnabled = True
        Me.ann4C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4C1E.Location = New System.Drawing.Point(501, 299)
        Me.ann4C1E.Name = "ann4C1E"
        Me.ann4C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann4C1E.TabIndex = 82
        Me.ann4C1E.Tag = "11"
        Me.ann4C1E.Visible = False
        '
        'ann1CE
        '
        Me.ann1CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1CE.FormattingEnabled = True
        Me.ann1CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1CE.Location = New System.Drawing.Point(342, 323)
        Me.ann1CE.Name = "ann1CE"
        Me.ann1CE.Size = New System.Drawing.Size(50, 21)
        Me.ann1CE.TabIndex = 86
        Me.ann1CE.Tag = "12"
        Me.ann1CE.Visible = False
        '
        'CBpCE
        '
        Me.CBpCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(188, 324)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(37, 20)
        Me.CBpCE.TabIndex = 84
        Me.CBpCE.Tag = "12"
        Me.CBpCE.UseVisualStyleBackColor = False
        '
        'ann3C1E
        '
        Me.ann3C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1E.FormattingEnabled = True
        Me.ann3C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3C1E.Location = New System.Drawing.Point(448, 299)
        Me.ann3C1E.Name = "ann3C1E"
        Me.ann3C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann3C1E.TabIndex = 81
        Me.ann3C1E.Tag = "11"
        Me.ann3C1E.Visible = False
        '
        'CBpBE
        '
        Me.CBpBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpBE.BackColor = System.Drawing.Color.Transparent
        Me.CBpBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpBE.Location = New System.Drawing.Point(188, 276)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(37, 20)
        Me.CBpBE.TabIndex = 70
        Me.CBpBE.Tag = "10"
        Me.CBpBE.UseVisualStyleBackColor = False
        '
        'ann2C1E
        '
        Me.ann2C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1E.FormattingEnabled = True
        Me.ann2C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2C1E.Location = New System.Drawing.Point(395, 299)
        Me.ann2C1E.Name = "ann2C1E"
        Me.ann2C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann2C1E.TabIndex = 80
        Me.ann2C1E.Tag = "11"
        Me.ann2C1E.Visible = False
        '
        'CBpD
        '
        Me.CBpD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(188, 252)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(37, 20)
        Me.CBpD.TabIndex = 63
        Me.CBpD.Tag = "9"
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'ann1C1E
        '
        Me.ann1C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1E.FormattingEnabled = True
        Me.ann1C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1C1E.Location = New System.Drawing.Point(342, 299)
        Me.ann1C1E.Name = "ann1C1E"
        Me.ann1C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann1C1E.TabIndex = 79
        Me.ann1C1E.Tag = "11"
        Me.ann1C1E.Visible = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CBpC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1E.Location = New System.Drawing.Point(188, 300)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(37, 20)
        Me.CBpC1E.TabIndex = 77
        Me.CBpC1E.Tag = "11"
        Me.CBpC1E.UseVisualStyleBackColor = False
        '
        'ann5BE
        '
        Me.ann5BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5BE.FormattingEnabled = True
        Me.ann5BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5BE.Location = New System.Drawing.Point(554, 276)
        Me.ann5BE.Name = "ann5BE"
        Me.ann5BE.Size = New System.Drawing.Size(50, 21)
        Me.ann5BE.TabIndex = 76
        Me.ann5BE.Tag = "10"
        Me.ann5BE.Visible = False
        '
        'ann4BE
        '
        Me.ann4BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4BE.FormattingEnabled = True
        Me.ann4BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4BE.Location = New System.Drawing.Point(501, 275)
        Me.ann4BE.Name = "ann4BE"
        Me.ann4BE.Size = New System.Drawing.Size(50, 21)
        Me.ann4BE.TabIndex = 75
        Me.ann4BE.Tag = "10"
        Me.ann4BE.Visible = False
        '
        'ann3BE
        '
        Me.ann3BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3BE.FormattingEnabled = True
        Me.ann3BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3BE.Location = New System.Drawing.Point(448, 275)
        Me.ann3BE.Name = "ann3BE"
        Me.ann3BE.Size = New System.Drawing.Size(50, 21)
        Me.ann3BE.TabIndex = 74
        Me.ann3BE.Tag = "10"
        Me.ann3BE.Visible = False
        '
        'ann2BE
        '
        Me.ann2BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2BE.FormattingEnabled = True
        Me.ann2BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2BE.Location = New System.Drawing.Point(395, 275)
        Me.ann2BE.Name = "ann2BE"
        Me.ann2BE.Size = New System.Drawing.Size(50, 21)
        Me.ann2BE.TabIndex = 73
        Me.ann2BE.Tag = "10"
        Me.ann2BE.Visible = False
        '
        'ann5D
        '
        Me.ann5D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5D.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D.FormattingEnabled = True
        Me.ann5D.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5D.Location = New System.Drawing.Point(554, 252)
        Me.ann5D.Name = "ann5D"
        Me.ann5D.Size = New System.Drawing.Size(50, 21)
        Me.ann5D.TabIndex = 69
        Me.ann5D.Tag = "9"
        Me.ann5D.Visible = False
        '
        'ann1BE
        '
        Me.ann1BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1BE.FormattingEnabled = True
        Me.ann1BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1BE.Location = New System.Drawing.Point(342, 275)
        Me.ann1BE.Name = "ann1BE"
        Me.ann1BE.Size = New System.Drawing.Size(50, 21)
        Me.ann1BE.TabIndex = 72
        Me.ann1BE.Tag = "10"
        Me.ann1BE.Visible = False
        '
        'ann4D
        '
        Me.ann4D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4D.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D.FormattingEnabled = True
        Me.ann4D.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4D.Location = New System.Drawing.Point(501, 251)
        Me.ann4D.Name = "ann4D"
        Me.ann4D.Size = New System.Drawing.Size(50, 21)
        Me.ann4D.TabIndex = 68
        Me.ann4D.Tag = "9"
    End Sub

End Class
