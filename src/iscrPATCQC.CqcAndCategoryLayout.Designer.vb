Partial Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label121.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Yellow
        Me.Label121.Location = New System.Drawing.Point(684, 134)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(339, 19)
        Me.Label121.TabIndex = 82
        Me.Label121.Text = "     ABILITAZIONI PATENTE POSSEDUTA     "
        '
        'provcorso
        '
        Me.provcorso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provcorso.FormattingEnabled = True
        Me.provcorso.IntegralHeight = False
        Me.provcorso.ItemHeight = 17
        Me.provcorso.Location = New System.Drawing.Point(564, 171)
        Me.provcorso.Name = "provcorso"
        Me.provcorso.Size = New System.Drawing.Size(61, 25)
        Me.provcorso.TabIndex = 9
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(800, 309)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(103, 17)
        Me.Label122.TabIndex = 80
        Me.Label122.Text = "SCAD. MERCI"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'datfincorso
        '
        Me.datfincorso.BackColor = System.Drawing.Color.Transparent
        Me.datfincorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datfincorso.ForeColor = System.Drawing.Color.Black
        Me.datfincorso.Location = New System.Drawing.Point(674, 251)
        Me.datfincorso.Margin = New System.Windows.Forms.Padding(6)
        Me.datfincorso.Name = "datfincorso"
        Me.datfincorso.Size = New System.Drawing.Size(99, 26)
        Me.datfincorso.TabIndex = 22
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(671, 231)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(83, 17)
        Me.Label123.TabIndex = 77
        Me.Label123.Text = "DATA FINE"
        '
        'autcorso
        '
        Me.autcorso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.autcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autcorso.GotFocusColor = System.Drawing.Color.Yellow
        Me.autcorso.Location = New System.Drawing.Point(470, 171)
        Me.autcorso.LostFocusColor = System.Drawing.Color.White
        Me.autcorso.MaxLength = 4
        Me.autcorso.Name = "autcorso"
        Me.autcorso.Size = New System.Drawing.Size(72, 25)
        Me.autcorso.TabIndex = 8
        '
        'protrichpat
        '
        Me.protrichpat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protrichpat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protrichpat.GotFocusColor = System.Drawing.Color.Yellow
        Me.protrichpat.Location = New System.Drawing.Point(759, 64)
        Me.protrichpat.LostFocusColor = System.Drawing.Color.White
        Me.protrichpat.MaxLength = 10
        Me.protrichpat.Name = "protrichpat"
        Me.protrichpat.Size = New System.Drawing.Size(128, 25)
        Me.protrichpat.TabIndex = 4
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(910, 44)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(116, 17)
        Me.Label127.TabIndex = 66
        Me.Label127.Text = "N. C.Q.C. CARD"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cqcEstera
        '
        Me.cqcEstera.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cqcEstera.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cqcEstera.GotFocusColor = System.Drawing.Color.Yellow
        Me.cqcEstera.Location = New System.Drawing.Point(169, 329)
        Me.cqcEstera.LostFocusColor = System.Drawing.Color.White
        Me.cqcEstera.MaxLength = 12
        Me.cqcEstera.Name = "cqcEstera"
        Me.cqcEstera.Size = New System.Drawing.Size(117, 25)
        Me.cqcEstera.TabIndex = 29
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(279, 44)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(77, 17)
        Me.Label129.TabIndex = 54
        Me.Label129.Text = "TIPO CQC"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(11, 44)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(201, 17)
        Me.Label131.TabIndex = 87
        Me.Label131.Text = "MOTIVO DELLA RICHIESTA"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'motrichCQCCARD
        '
        Me.motrichCQCCARD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motrichCQCCARD.DropDownWidth = 320
        Me.motrichCQCCARD.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motrichCQCCARD.FormattingEnabled = True
        Me.motrichCQCCARD.IntegralHeight = False
        Me.motrichCQCCARD.ItemHeight = 15
        Me.motrichCQCCARD.Items.AddRange(New Object() {"*** SELEZIONARE ***", "DETERIORAMENTO", "EMISSIONE CQC PER TITOLO", "ESAME CQC CON ATT. PROVINCIALE", "ESAMI", "RINNOVO DOCUMENTO", "ESAME DI RIPRISTINO", "REVISIONE CON EMISSIONE CQC"})
        Me.motrichCQCCARD.Location = New System.Drawing.Point(204, 14)
        Me.motrichCQCCARD.Name = "motrichCQCCARD"
        Me.motrichCQCCARD.Size = New System.Drawing.Size(237, 23)
        Me.motrichCQCCARD.TabIndex = 0
        Me.motrichCQCCARD.Visible = False
        '
        'motirich
        '
        Me.motirich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motirich.DropDownWidth = 320
        Me.motirich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motirich.FormattingEnabled = True
        Me.motirich.IntegralHeight = False
        Me.motirich.ItemHeight = 17
        Me.motirich.Location = New System.Drawing.Point(14, 64)
        Me.motirich.Name = "motirich"
        Me.motirich.Size = New System.Drawing.Size(237, 25)
        Me.motirich.TabIndex = 0
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(470, 134)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(155, 36)
        Me.Label126.TabIndex = 70
        Me.Label126.Text = "AUTOSCUOLA E PROV.  CORSO"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'motirichcod
        '
        Me.motirichcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.motirichcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.motirichcod.FormattingEnabled = True
        Me.motirichcod.IntegralHeight = False
        Me.motirichcod.Location = New System.Drawing.Point(804, 13)
        Me.motirichcod.Name = "motirichcod"
        Me.motirichcod.Size = New System.Drawing.Size(237, 23)
        Me.motirichcod.TabIndex = 119
        Me.motirichcod.Visible = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Navy
        Me.TabPage4.Controls.Add(Me.Abilitaz)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   Abilitazioni Patente   "
        '
        'Abilitaz
        '
        Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
        Me.Abilitaz.Controls.Add(Me.btnVediAnnot)
        Me.Abilitaz.Controls.Add(Me.PanAbilit)
        Me.Abilitaz.Controls.Add(Me.riccodtarga)
        Me.Abilitaz.Controls.Add(Me.Label59)
        Me.Abilitaz.Controls.Add(Me.tPatPoss)
        Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
        Me.Abilitaz.Location = New System.Drawing.Point(6, 13)
        Me.Abilitaz.Name = "Abilitaz"
        Me.Abilitaz.Size = New System.Drawing.Size(1041, 614)
        Me.Abilitaz.TabIndex = 13
        Me.Abilitaz.TabStop = False
        Me.Abilitaz.Text = "Dati Patente e Veicoli"
        '
        'btnVediAnnot
        '
        Me.btnVediAnnot.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVediAnnot.BackgroundImage = My.Resources.Resources.info
        Me.btnVediAnnot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVediAnnot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVediAnnot.FlatAppearance.BorderSize = 3
        Me.btnVediAnnot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnVediAnnot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVediAnnot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVediAnnot.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVediAnnot.ForeColor = System.Drawing.Color.Black
        Me.btnVediAnnot.Location = New System.Drawing.Point(685, 34)
        Me.btnVediAnnot.Name = "btnVediAnnot"
        Me.btnVediAnnot.Size = New System.Drawing.Size(56, 56)
        Me.btnVediAnnot.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnVediAnnot, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
        Me.btnVediAnnot.UseVisualStyleBackColor = False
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
        Me.PanAbilit.Location = New System.Drawing.Point(16, 34)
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
        Me.ann5BE.TabIndex = 109
        Me.ann5BE.Tag = "10"
        Me.ann5BE.Visible = False
        '
        'dataC1E
        '
        Me.dataC1E.BackColor = System.Drawing.Color.Transparent
        Me.dataC1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1E.Location = New System.Drawing.Point(249, 299)
        Me.dataC1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1E.Name = "dataC1E"
        Me.dataC1E.Size = New System.Drawing.Size(92, 21)
        Me.dataC1E.TabIndex = 115
        Me.dataC1E.Tag = "11"
        Me.dataC1E.Visible = False
        '
        'ann4BE
        '
        Me.ann4BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4BE.FormattingEnabled = True
        Me.ann4BE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4BE.Location = New System.Drawing.Point(501, 275)
        Me.ann4BE.Name = "ann4BE"
        Me.ann4BE.Size = New System.Drawing.Size(50, 21)
        Me.ann4BE.TabIndex = 108
        Me.ann4BE.Tag = "10"
        Me.ann4BE.Visible = False
        '
        'ann3BE
        '
        Me.ann3BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3BE.FormattingEnabled = True
        Me.ann3BE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3BE.Location = New System.Drawing.Point(448, 275)
        Me.ann3BE.Name = "ann3BE"
        Me.ann3BE.Size = New System.Drawing.Size(50, 21)
        Me.ann3BE.TabIndex = 107
        Me.ann3BE.Tag = "10"
        Me.ann3BE.Visible = False
        '
        'ann2BE
        '
        Me.ann2BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2BE.FormattingEnabled = True
        Me.ann2BE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2BE.Location = New System.Drawing.Point(395, 275)
        Me.ann2BE.Name = "ann2BE"
        Me.ann2BE.Size = New System.Drawing.Size(50, 21)
        Me.ann2BE.TabIndex = 106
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
        Me.ann5D.TabIndex = 98
        Me.ann5D.Tag = "9"
        Me.ann5D.Visible = False
        '
        'ann1BE
        '
        Me.ann1BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1BE.FormattingEnabled = True
        Me.ann1BE.Items.AddRange(New Object() {"----", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1BE.Location = New System.Drawing.Point(342, 275)
        Me.ann1BE.Name = "ann1BE"
        Me.ann1BE.Size = New System.Drawing.Size(50, 21)
        Me.ann1BE.TabIndex = 105
        Me.ann1BE.Tag = "10"
        Me.ann1BE.Visible = False
        '
        'dataBE
        '
        Me.dataBE.BackColor = System.Drawing.Color.Transparent
        Me.dataBE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataBE.Location = New System.Drawing.Point(249, 275)
        Me.dataBE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataBE.Name = "dataBE"
        Me.dataBE.Size = New System.Drawing.Size(92, 21)
        Me.dataBE.TabIndex = 104
        Me.dataBE.Tag = "10"
        Me.dataBE.Visible = False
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
        Me.ann4D.TabIndex = 97
        Me.ann4D.Tag = "9"
        Me.ann4D.Visible = False
        '
        'ann3D
        '
        Me.ann3D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3D.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D.FormattingEnabled = True
        Me.ann3D.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3D.Location = New System.Drawing.Point(448, 251)
        Me.ann3D.Name = "ann3D"
        Me.ann3D.Size = New System.Drawing.Size(50, 21)
        Me.ann3D.TabIndex = 96
        Me.ann3D.Tag = "9"
        Me.ann3D.Visible = False
        '
        'CBpD1
        '
        Me.CBpD1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(188, 228)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(33, 20)
        Me.CBpD1.TabIndex = 81
        Me.CBpD1.Tag = "8"
        Me.CBpD1.UseVisualStyleBackColor = False
        '
        'ann2D
        '
        Me.ann2D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2D.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D.FormattingEnabled = True
        Me.ann2D.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2D.Location = New System.Drawing.Point(395, 251)
        Me.ann2D.Name = "ann2D"
        Me.ann2D.Size = New System.Drawing.Size(50, 21)
        Me.ann2D.TabIndex = 95
        Me.ann2D.Tag = "9"
        Me.ann2D.Visible = False
        '
        'ann5D1
        '
        Me.ann5D1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5D1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D1.FormattingEnabled = True
        Me.ann5D1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5D1.Location = New System.Drawing.Point(554, 228)
        Me.ann5D1.Name = "ann5D1"
        Me.ann5D1.Size = New System.Drawing.Size(50, 21)
        Me.ann5D1.TabIndex = 88
        Me.ann5D1.Tag = "8"
        Me.ann5D1.Visible = False
        '
        'ann1D
        '
        Me.ann1D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1D.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D.FormattingEnabled = True
        Me.ann1D.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1D.Location = New System.Drawing.Point(342, 251)
        Me.ann1D.Name = "ann1D"
        Me.ann1D.Size = New System.Drawing.Size(50, 21)
        Me.ann1D.TabIndex = 94
        Me.ann1D.Tag = "9"
        Me.ann1D.Visible = False
        '
        'dataD
        '
        Me.dataD.BackColor = System.Drawing.Color.Transparent
        Me.dataD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD.Location = New System.Drawing.Point(249, 251)
        Me.dataD.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD.Name = "dataD"
        Me.dataD.Size = New System.Drawing.Size(92, 21)
        Me.dataD.TabIndex = 93
        Me.dataD.Tag = "9"
        Me.dataD.Visible = False
        '
        'ann4D1
        '
        Me.ann4D1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4D1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D1.FormattingEnabled = True
        Me.ann4D1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4D1.Location = New System.Drawing.Point(501, 227)
        Me.ann4D1.Name = "ann4D1"
        Me.ann4D1.Size = New System.Drawing.Size(50, 21)
        Me.ann4D1.TabIndex = 87
        Me.ann4D1.Tag = "8"
        Me.ann4D1.Visible = False
        '
        'ann3D1
        '
        Me.ann3D1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3D1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D1.FormattingEnabled = True
        Me.ann3D1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3D1.Location = New System.Drawing.Point(448, 227)
        Me.ann3D1.Name = "ann3D1"
        Me.ann3D1.Size = New System.Drawing.Size(50, 21)
        Me.ann3D1.TabIndex = 86
        Me.ann3D1.Tag = "8"
        Me.ann3D1.Visible = False
        '
        'CBpC
        '
        Me.CBpC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBpC.BackColor = System.Drawing.Color.Transparent
        Me.CBpC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC.Location = New System.Drawing.Point(188, 204)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(33, 20)
        Me.CBpC.TabIndex = 71
        Me.CBpC.Tag = "7"
        Me.CBpC.UseVisualStyleBackColor = False
        '
        'ann2D1
        '
        Me.ann2D1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2D1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D1.FormattingEnabled = True
        Me.ann2D1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2D1.Location = New System.Drawing.Point(395, 227)
        Me.ann2D1.Name = "ann2D1"
        Me.ann2D1.Size = New System.Drawing.Size(50, 21)
        Me.ann2D1.TabIndex = 85
        Me.ann2D1.Tag = "8"
        Me.ann2D1.Visible = False
        '
        'ann5C
        '
        Me.ann5C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5C.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C.FormattingEnabled = True
        Me.ann5C.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5C.Location = New System.Drawing.Point(554, 204)
        Me.ann5C.Name = "ann5C"
        Me.ann5C.Size = New System.Drawing.Size(50, 21)
        Me.ann5C.TabIndex = 78
        Me.ann5C.Tag = "7"
        Me.ann5C.Visible = False
        '
        'ann1D1
        '
        Me.ann1D1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1D1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D1.FormattingEnabled = True
        Me.ann1D1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1D1.Location = New System.Drawing.Point(342, 227)
        Me.ann1D1.Name = "ann1D1"
        Me.ann1D1.Size = New System.Drawing.Size(50, 21)
        Me.ann1D1.TabIndex = 84
        Me.ann1D1.Tag = "8"
        Me.ann1D1.Visible = False
        '
        'ann5B
        '
        Me.ann5B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B.FormattingEnabled = True
        Me.ann5B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5B.Location = New System.Drawing.Point(554, 156)
        Me.ann5B.Name = "ann5B"
        Me.ann5B.Size = New System.Drawing.Size(50, 21)
        Me.ann5B.TabIndex = 58
        Me.ann5B.Tag = "5"
        Me.ann5B.Visible = False
        '
        'dataD1
        '
        Me.dataD1.BackColor = System.Drawing.Color.Transparent
        Me.dataD1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1.Location = New System.Drawing.Point(249, 227)
        Me.dataD1.Margin = New System.Windows.Forms.Padding(0)
        Me.dataD1.Name = "dataD1"
        Me.dataD1.Size = New System.Drawing.Size(92, 21)
        Me.dataD1.TabIndex = 83
        Me.dataD1.Tag = "8"
        Me.dataD1.Visible = False
        '
        'ann4C
        '
        Me.ann4C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4C.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C.FormattingEnabled = True
        Me.ann4C.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4C.Location = New System.Drawing.Point(501, 203)
        Me.ann4C.Name = "ann4C"
        Me.ann4C.Size = New System.Drawing.Size(50, 21)
        Me.ann4C.TabIndex = 77
        Me.ann4C.Tag = "7"
        Me.ann4C.Visible = False
        '
        'ann5C1
        '
        Me.ann5C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5C1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C1.FormattingEnabled = True
        Me.ann5C1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5C1.Location = New System.Drawing.Point(554, 180)
        Me.ann5C1.Name = "ann5C1"
        Me.ann5C1.Size = New System.Drawing.Size(50, 21)
        Me.ann5C1.TabIndex = 68
        Me.ann5C1.Tag = "6"
        Me.ann5C1.Visible = False
        '
        'ann3C
        '
        Me.ann3C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3C.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C.FormattingEnabled = True
        Me.ann3C.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3C.Location = New System.Drawing.Point(448, 203)
        Me.ann3C.Name = "ann3C"
        Me.ann3C.Size = New System.Drawing.Size(50, 21)
        Me.ann3C.TabIndex = 76
        Me.ann3C.Tag = "7"
        Me.ann3C.Visible = False
        '
        'ann2C
        '
        Me.ann2C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2C.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C.FormattingEnabled = True
        Me.ann2C.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2C.Location = New System.Drawing.Point(395, 203)
        Me.ann2C.Name = "ann2C"
        Me.ann2C.Size = New System.Drawing.Size(49, 21)
        Me.ann2C.TabIndex = 75
        Me.ann2C.Tag = "7"
        Me.ann2C.Visible = False
        '
        'ann4C1
        '
        Me.ann4C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4C1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C1.FormattingEnabled = True
        Me.ann4C1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4C1.Location = New System.Drawing.Point(501, 179)
        Me.ann4C1.Name = "ann4C1"
        Me.ann4C1.Size = New System.Drawing.Size(50, 21)
        Me.ann4C1.TabIndex = 67
        Me.ann4C1.Tag = "6"
        Me.ann4C1.Visible = False
        '
        'ann4B
        '
        Me.ann4B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B.FormattingEnabled = True
        Me.ann4B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4B.Location = New System.Drawing.Point(501, 155)
        Me.ann4B.Name = "ann4B"
        Me.ann4B.Size = New System.Drawing.Size(50, 21)
        Me.ann4B.TabIndex = 57
        Me.ann4B.Tag = "5"
        Me.ann4B.Visible = False
        '
        'ann1C
        '
        Me.ann1C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1C.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C.FormattingEnabled = True
        Me.ann1C.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1C.Location = New System.Drawing.Point(342, 203)
    End Sub

End Class
