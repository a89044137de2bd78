Partial Class iscrRinnovo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.PRESTEC5.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC5.Location = New System.Drawing.Point(34, 204)
        Me.PRESTEC5.Name = "PRESTEC5"
        Me.PRESTEC5.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC5.TabIndex = 11
        Me.PRESTEC5.Tag = "4"
        '
        'PRESTEC6
        '
        Me.PRESTEC6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC6.DropDownWidth = 500
        Me.PRESTEC6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC6.FormattingEnabled = True
        Me.PRESTEC6.ItemHeight = 17
        Me.PRESTEC6.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC6.Location = New System.Drawing.Point(140, 204)
        Me.PRESTEC6.Name = "PRESTEC6"
        Me.PRESTEC6.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC6.TabIndex = 12
        Me.PRESTEC6.Tag = "5"
        '
        'PRESTEC7
        '
        Me.PRESTEC7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC7.DropDownWidth = 500
        Me.PRESTEC7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC7.FormattingEnabled = True
        Me.PRESTEC7.ItemHeight = 17
        Me.PRESTEC7.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC7.Location = New System.Drawing.Point(246, 204)
        Me.PRESTEC7.Name = "PRESTEC7"
        Me.PRESTEC7.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC7.TabIndex = 13
        Me.PRESTEC7.Tag = "6"
        '
        'PRESTEC8
        '
        Me.PRESTEC8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC8.DropDownWidth = 500
        Me.PRESTEC8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC8.FormattingEnabled = True
        Me.PRESTEC8.ItemHeight = 17
        Me.PRESTEC8.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC8.Location = New System.Drawing.Point(352, 204)
        Me.PRESTEC8.Name = "PRESTEC8"
        Me.PRESTEC8.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC8.TabIndex = 14
        Me.PRESTEC8.Tag = "7"
        '
        'presteccod1
        '
        Me.presteccod1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presteccod1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presteccod1.FormattingEnabled = True
        Me.presteccod1.Items.AddRange(New Object() {"99|99|", "00|00|", "01|00|", "00|01|", "01|01|", "02|01|", "03|01|", "04|01|", "05|01|", "06|01|", "07|01|", "00|02|", "01|02|", "02|02|", "00|03|", "01|03|", "02|03|", "01|P5|", "02|P5|", "03|P5|", "04|P5|", "05|P5|", "06|P5|", "07|P5|", "08|P5|", "00|61|", "00|62|", "00|63|", "00|64|", "00|65|", "00|66|", "00|67|", "00|68|", "00|69|"})
        Me.presteccod1.Location = New System.Drawing.Point(294, 120)
        Me.presteccod1.Name = "presteccod1"
        Me.presteccod1.Size = New System.Drawing.Size(58, 27)
        Me.presteccod1.TabIndex = 62
        Me.presteccod1.Tag = "0"
        Me.presteccod1.Visible = False
        '
        'datvis
        '
        Me.datvis.BackColor = System.Drawing.Color.Transparent
        Me.datvis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datvis.Location = New System.Drawing.Point(16, 71)
        Me.datvis.Margin = New System.Windows.Forms.Padding(6)
        Me.datvis.Name = "datvis"
        Me.datvis.Size = New System.Drawing.Size(96, 30)
        Me.datvis.TabIndex = 0
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(411, -2)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 41
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'codmed
        '
        Me.codmed.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codmed.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codmed.GotFocusColor = System.Drawing.Color.Yellow
        Me.codmed.Location = New System.Drawing.Point(647, 71)
        Me.codmed.LostFocusColor = System.Drawing.Color.White
        Me.codmed.MaxLength = 6
        Me.codmed.Name = "codmed"
        Me.codmed.Size = New System.Drawing.Size(89, 25)
        Me.codmed.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(647, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 17)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "COD. MED."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(14, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 17)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "DATA VISITA"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Yellow
        Me.Label174.Location = New System.Drawing.Point(328, 206)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(26, 22)
        Me.Label174.TabIndex = 53
        Me.Label174.Text = "8)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Yellow
        Me.Label173.Location = New System.Drawing.Point(222, 206)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(26, 22)
        Me.Label173.TabIndex = 52
        Me.Label173.Text = "7)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Yellow
        Me.Label172.Location = New System.Drawing.Point(116, 206)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(26, 22)
        Me.Label172.TabIndex = 51
        Me.Label172.Text = "6)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Yellow
        Me.Label171.Location = New System.Drawing.Point(10, 206)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(26, 22)
        Me.Label171.TabIndex = 50
        Me.Label171.Text = "5)"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Yellow
        Me.Label170.Location = New System.Drawing.Point(330, 163)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(26, 22)
        Me.Label170.TabIndex = 49
        Me.Label170.Text = "4)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Yellow
        Me.Label169.Location = New System.Drawing.Point(224, 165)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(26, 22)
        Me.Label169.TabIndex = 48
        Me.Label169.Text = "3)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Yellow
        Me.Label168.Location = New System.Drawing.Point(118, 163)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(26, 22)
        Me.Label168.TabIndex = 47
        Me.Label168.Text = "2)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Yellow
        Me.Label167.Location = New System.Drawing.Point(9, 163)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(26, 22)
        Me.Label167.TabIndex = 46
        Me.Label167.Text = "1)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(10, 130)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(172, 17)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "PRESCRIZ. TECNICHE"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(450, 33)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 35)
        Me.Label39.TabIndex = 96
        Me.Label39.Text = "LIMITE VELOCITA'"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(338, 32)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(110, 36)
        Me.Label96.TabIndex = 82
        Me.Label96.Text = "SCADENZA (SE RIDOTTA)"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GroupPag.Controls.Add(Me.Panrecucre)
        Me.GroupPag.Controls.Add(Me.labpagpat)
        Me.GroupPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPag.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPag.Location = New System.Drawing.Point(6, 475)
        Me.GroupPag.Name = "GroupPag"
        Me.GroupPag.Size = New System.Drawing.Size(1041, 158)
        Me.GroupPag.TabIndex = 3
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
        Me.RitPag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RitPag.Location = New System.Drawing.Point(609, 14)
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
        Me.BtnSalCred.Location = New System.Drawing.Point(954, 92)
        Me.BtnSalCred.Name = "BtnSalCred"
        Me.BtnSalCred.Size = New System.Drawing.Size(78, 59)
        Me.BtnSalCred.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Mostra i crediti residui per il tipo di iscrizione")
        Me.BtnSalCred.UseVisualStyleBackColor = False
        '
        'TIPPAG
        '
        Me.TIPPAG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPPAG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPPAG.FormattingEnabled = True
        Me.TIPPAG.ItemHeight = 17
        Me.TIPPAG.Items.AddRange(New Object() {"*** SELEZIONARE ***", "PAGOPA", "RECUPERO CREDITO"})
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
        Me.idpagass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.panPagopa.Controls.Add(Me.Label53)
        Me.panPagopa.Controls.Add(Me.Button13)
        Me.panPagopa.Controls.Add(Me.Label52)
        Me.panPagopa.Controls.Add(Me.idRichPA)
        Me.panPagopa.Controls.Add(Me.Button12)
        Me.panPagopa.Controls.Add(Me.Label102)
        Me.panPagopa.Controls.Add(Me.pagopa)
        Me.panPagopa.Controls.Add(Me.btnGenIUV)
        Me.panPagopa.Location = New System.Drawing.Point(9, 62)
        Me.panPagopa.Name = "panPagopa"
        Me.panPagopa.Size = New System.Drawing.Size(858, 91)
        Me.panPagopa.TabIndex = 65
        Me.panPagopa.Visible = False
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(294, 25)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(206, 36)
        Me.Label53.TabIndex = 65
        Me.Label53.Text = "ESTREMO DI PAGAMENTO O NUMERO IUV"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button13.BackgroundImage = My.Resources.Resources.delfoto
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 3
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(199, 62)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 25)
        Me.Button13.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button13, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(179, -7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(0, 17)
        Me.Label52.TabIndex = 64
        '
        'idRichPA
        '
        Me.idRichPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichPA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichPA.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichPA.Location = New System.Drawing.Point(29, 61)
        Me.idRichPA.LostFocusColor = System.Drawing.Color.White
        Me.idRichPA.MaxLength = 15
        Me.idRichPA.Name = "idRichPA"
        Me.idRichPA.ReadOnly = True
        Me.idRichPA.Size = New System.Drawing.Size(133, 25)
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
        Me.Button12.Location = New System.Drawing.Point(171, 61)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(22, 26)
        Me.Button12.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button12, "Visualizza i dati relativi allo IUV")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(29, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(137, 43)
        Me.Label102.TabIndex = 58
        Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pagopa
        '
        Me.pagopa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopa.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopa.Location = New System.Drawing.Point(301, 62)
        Me.pagopa.LostFocusColor = System.Drawing.Color.White
        Me.pagopa.MaxLength = 17
        Me.pagopa.Name = "pagopa"
        Me.pagopa.Size = New System.Drawing.Size(188, 25)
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
        Me.btnGenIUV.Location = New System.Drawing.Point(590, 34)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(184, 59)
        Me.btnGenIUV.TabIndex = 4
        Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Avvia l'interfaccia di generazione e pagamento degli IUV")
        Me.btnGenIUV.UseVisualStyleBackColor = False
        '
        'Panrecucre
        '
        Me.Panrecucre.Controls.Add(Me.Label147)
        Me.Panrecucre.Controls.Add(Me.Label45)
        Me.Panrecucre.Controls.Add(Me.protrecucre)
        Me.Panrecucre.Location = New System.Drawing.Point(6, 64)
        Me.Panrecucre.Name = "Panrecucre"
        Me.Panrecucre.Size = New System.Drawing.Size(858, 83)
        Me.Panrecucre.TabIndex = 2
        Me.Panrecucre.Visible = False
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Yellow
        Me.Label147.Location = New System.Drawing.Point(48, 14)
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
        Me.Label45.Location = New System.Drawing.Point(284, 52)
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
        Me.protrecucre.Location = New System.Drawing.Point(403, 45)
        Me.protrecucre.LostFocusColor = System.Drawing.Color.White
        Me.protrecucre.MaxLength = 10
        Me.protrecucre.Name = "protrecucre"
        Me.protrecucre.Size = New System.Drawing.Size(113, 25)
        Me.protrecucre.TabIndex = 0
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
        'Abilitaz
        '
        Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
        Me.Abilitaz.Controls.Add(Me.PanAbilit)
        Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
        Me.Abilitaz.Location = New System.Drawing.Point(6, 13)
        Me.Abilitaz.Name = "Abilitaz"
        Me.Abilitaz.Size = New System.Drawing.Size(282, 448)
        Me.Abilitaz.TabIndex = 13
        Me.Abilitaz.TabStop = False
        Me.Abilitaz.Text = "Abilitazioni Patente "
        '
        'PanAbilit
        '
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImage = My.Resources.Resources.abirinn
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanAbilit.Controls.Add(Me.dataAM)
        Me.PanAbilit.Controls.Add(Me.dataDE)
        Me.PanAbilit.Controls.Add(Me.CBpDE)
        Me.PanAbilit.Controls.Add(Me.dataD1E)
        Me.PanAbilit.Controls.Add(Me.CBpD1E)
        Me.PanAbilit.Controls.Add(Me.dataCE)
        Me.PanAbilit.Controls.Add(Me.CBpCE)
        Me.PanAbilit.Controls.Add(Me.CBpBE)
        Me.PanAbilit.Controls.Add(Me.CBpD)
        Me.PanAbilit.Controls.Add(Me.CBpC1E)
        Me.PanAbilit.Controls.Add(Me.dataC1E)
        Me.PanAbilit.Controls.Add(Me.dataBE)
        Me.PanAbilit.Controls.Add(Me.CBpD1)
        Me.PanAbilit.Controls.Add(Me.dataD)
        Me.PanAbilit.Controls.Add(Me.CBpC)
        Me.PanAbilit.Controls.Add(Me.dataD1)
        Me.PanAbilit.Controls.Add(Me.dataC)
        Me.PanAbilit.Controls.Add(Me.dataC1)
        Me.PanAbilit.Controls.Add(Me.CBpC1)
        Me.PanAbilit.Controls.Add(Me.CBpA)
        Me.PanAbilit.Controls.Add(Me.dataB)
        Me.PanAbilit.Controls.Add(Me.CBpB)
        Me.PanAbilit.Controls.Add(Me.dataB1)
        Me.PanAbilit.Controls.Add(Me.CBpA2)
        Me.PanAbilit.Controls.Add(Me.CBpB1)
        Me.PanAbilit.Controls.Add(Me.dataA)
        Me.PanAbilit.Controls.Add(Me.dataA2)
        Me.PanAbilit.Controls.Add(Me.dataA1)
        Me.PanAbilit.Controls.Add(Me.CBpA1)
        Me.PanAbilit.Controls.Add(Me.CBpAM)
        Me.PanAbilit.Location = New System.Drawing.Point(16, 33)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(257, 408)
        Me.PanAbilit.TabIndex = 82
        '
        'dataAM
        '
        Me.dataAM.BackColor = System.Drawing.Color.Transparent
        Me.dataAM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataAM.ForeColor = System.Drawing.Color.Black
        Me.dataAM.Location = New System.Drawing.Point(158, 34)
        Me.dataAM.Margin = New System.Windows.Forms.Padding(0)
        Me.dataAM.Name = "dataAM"
        Me.dataAM.Size = New System.Drawing.Size(92, 21)
        Me.dataAM.TabIndex = 150
        Me.dataAM.Tag = "0"
        Me.dataAM.Visible = False
        '
        'dataDE
        '
        Me.dataDE.BackColor = System.Drawing.Color.Transparent
        Me.dataDE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataDE.Location = New System.Drawing.Point(158, 370)
        Me.dataDE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataDE.Name = "dataDE"
        Me.dataDE.Size = New System.Drawing.Size(92, 21)
        Me.dataDE.TabIndex = 178
        Me.dataDE.Tag = "14"
        Me.dataDE.Visible = False
        '
        'CBpDE
        '
        Me.CBpDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(122, 371)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(33, 20)
        Me.CBpDE.TabIndex = 177
        Me.CBpDE.Tag = "14"
        Me.CBpDE.UseVisualStyleBackColor = False
        '
        'dataD1E
        '
        Me.dataD1E.BackColor = System.Drawing.Color.Transparent
        Me.dataD1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1E.Location = New System.Drawing.Point(158, 346)
        Me.dataD1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD1E.Name = "dataD1E"
        Me.dataD1E.Size = New System.Drawing.Size(92, 21)
        Me.dataD1E.TabIndex = 176
        Me.dataD1E.Tag = "13"
        Me.dataD1E.Visible = False
        '
        'CBpD1E
        '
        Me.CBpD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(122, 347)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(33, 20)
        Me.CBpD1E.TabIndex = 175
        Me.CBpD1E.Tag = "13"
        Me.CBpD1E.UseVisualStyleBackColor = False
        '
        'dataCE
        '
        Me.dataCE.BackColor = System.Drawing.Color.Transparent
        Me.dataCE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataCE.Location = New System.Drawing.Point(158, 322)
        Me.dataCE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataCE.Name = "dataCE"
        Me.dataCE.Size = New System.Drawing.Size(92, 21)
        Me.dataCE.TabIndex = 174
        Me.dataCE.Tag = "12"
        Me.dataCE.Visible = False
        '
        'CBpCE
        '
        Me.CBpCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(122, 323)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(33, 20)
        Me.CBpCE.TabIndex = 173
        Me.CBpCE.Tag = "12"
        Me.CBpCE.UseVisualStyleBackColor = False
        '
        'CBpBE
        '
        Me.CBpBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpBE.BackColor = System.Drawing.Color.Transparent
        Me.CBpBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpBE.Location = New System.Drawing.Point(122, 275)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(33, 20)
        Me.CBpBE.TabIndex = 169
        Me.CBpBE.Tag = "10"
        Me.CBpBE.UseVisualStyleBackColor = False
        '
        'CBpD
        '
        Me.CBpD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(122, 251)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(33, 20)
        Me.CBpD.TabIndex = 167
        Me.CBpD.Tag = "9"
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CBpC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1E.Location = New System.Drawing.Point(122, 299)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1E.TabIndex = 171
        Me.CBpC1E.Tag = "11"
        Me.CBpC1E.UseVisualStyleBackColor = False
        '
        'dataC1E
        '
        Me.dataC1E.BackColor = System.Drawing.Color.Transparent
        Me.dataC1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1E.Location = New System.Drawing.Point(158, 298)
        Me.dataC1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1E.Name = "dataC1E"
        Me.dataC1E.Size = New System.Drawing.Size(92, 21)
        Me.dataC1E.TabIndex = 172
        Me.dataC1E.Tag = "11"
        Me.dataC1E.Visible = False
        '
        'dataBE
        '
        Me.dataBE.BackColor = System.Drawing.Color.Transparent
        Me.dataBE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataBE.Location = New System.Drawing.Point(158, 274)
        Me.dataBE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataBE.Name = "dataBE"
        Me.dataBE.Size = New System.Drawing.Size(92, 21)
        Me.dataBE.TabIndex = 170
        Me.dataBE.Tag = "10"
        Me.dataBE.Visible = False
        '
        'CBpD1
        '
        Me.CBpD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(122, 227)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(33, 20)
        Me.CBpD1.TabIndex = 165
        Me.CBpD1.Tag = "8"
        Me.CBpD1.UseVisualStyleBackColor = False
        '
        'dataD
        '
        Me.dataD.BackColor = System.Drawing.Color.Transparent
        Me.dataD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD.Location = New System.Drawing.Point(158, 250)
        Me.dataD.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD.Name = "dataD"
        Me.dataD.Size = New System.Drawing.Size(92, 21)
        Me.dataD.TabIndex = 168
        Me.dataD.Tag = "9"
        Me.dataD.Visible = False
        '
        'CBpC
        '
        Me.CBpC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC.BackColor = System.Drawing.Color.Transparent
        Me.CBpC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC.Location = New System.Drawing.Point(122, 203)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(33, 20)
        Me.CBpC.TabIndex = 163
        Me.CBpC.Tag = "7"
        Me.CBpC.UseVisualStyleBackColor = False
        '
        'dataD1
        '
        Me.dataD1.BackColor = System.Drawing.Color.Transparent
        Me.dataD1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1.Location = New System.Drawing.Point(158, 226)
        Me.dataD1.Margin = New System.Windows.Forms.Padding(0)
        Me.dataD1.Name = "dataD1"
        Me.dataD1.Size = New System.Drawing.Size(92, 21)
        Me.dataD1.TabIndex = 166
        Me.dataD1.Tag = "8"
        Me.dataD1.Visible = False
        '
        'dataC
        '
        Me.dataC.BackColor = System.Drawing.Color.Transparent
        Me.dataC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC.Location = New System.Drawing.Point(158, 202)
        Me.dataC.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC.Name = "dataC"
        Me.dataC.Size = New System.Drawing.Size(92, 21)
        Me.dataC.TabIndex = 164
        Me.dataC.Tag = "7"
        Me.dataC.Visible = False
        '
        'dataC1
        '
        Me.dataC1.BackColor = System.Drawing.Color.Transparent
        Me.dataC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1.Location = New System.Drawing.Point(158, 178)
        Me.dataC1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1.Name = "dataC1"
        Me.dataC1.Size = New System.Drawing.Size(92, 21)
        Me.dataC1.TabIndex = 162
        Me.dataC1.Tag = "6"
        Me.dataC1.Visible = False
        '
        'CBpC1
        '
        Me.CBpC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(122, 179)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1.TabIndex = 161
        Me.CBpC1.Tag = "6"
        Me.CBpC1.UseVisualStyleBackColor = False
        '
        'CBpA
        '
        Me.CBpA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(122, 107)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(33, 20)
        Me.CBpA.TabIndex = 155
        Me.CBpA.Tag = "3"
        Me.CBpA.UseVisualStyleBackColor = False
        '
        'dataB
        '
        Me.dataB.BackColor = System.Drawing.Color.Transparent
        Me.dataB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB.Location = New System.Drawing.Point(158, 154)
        Me.dataB.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB.Name = "dataB"
        Me.dataB.Size = New System.Drawing.Size(92, 21)
        Me.dataB.TabIndex = 160
        Me.dataB.Tag = "5"
        Me.dataB.Visible = False
        '
        'CBpB
        '
        Me.CBpB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(122, 155)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(33, 20)
        Me.CBpB.TabIndex = 159
        Me.CBpB.Tag = "5"
        Me.CBpB.UseVisualStyleBackColor = False
        '
        'dataB1
        '
        Me.dataB1.BackColor = System.Drawing.Color.Transparent
        Me.dataB1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB1.Location = New System.Drawing.Point(158, 130)
        Me.dataB1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB1.Name = "dataB1"
        Me.dataB1.Size = New System.Drawing.Size(92, 21)
        Me.dataB1.TabIndex = 158
        Me.dataB1.Tag = "4"
        Me.dataB1.Visible = False
        '
        'CBpA2
        '
        Me.CBpA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA2.BackColor = System.Drawing.Color.Transparent
        Me.CBpA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA2.Location = New System.Drawing.Point(122, 83)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(33, 20)
        Me.CBpA2.TabIndex = 153
        Me.CBpA2.Tag = "2"
        Me.CBpA2.UseVisualStyleBackColor = False
        '
        'CBpB1
        '
        Me.CBpB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(122, 131)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(33, 20)
        Me.CBpB1.TabIndex = 157
        Me.CBpB1.Tag = "4"
        Me.CBpB1.UseVisualStyleBackColor = False
        '
        'dataA
        '
        Me.dataA.BackColor = System.Drawing.Color.Transparent
        Me.dataA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA.Location = New System.Drawing.Point(158, 106)
        Me.dataA.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA.Name = "dataA"
        Me.dataA.Size = New System.Drawing.Size(92, 21)
        Me.dataA.TabIndex = 156
        Me.dataA.Tag = "3"
        Me.dataA.Visible = False
        '
        'dataA2
        '
        Me.dataA2.BackColor = System.Drawing.Color.Transparent
        Me.dataA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA2.Location = New System.Drawing.Point(158, 82)
        Me.dataA2.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA2.Name = "dataA2"
        Me.dataA2.Size = New System.Drawing.Size(92, 21)
        Me.dataA2.TabIndex = 154
        Me.dataA2.Tag = "2"
        Me.dataA2.Visible = False
        '
        'dataA1
        '
        Me.dataA1.BackColor = System.Drawing.Color.Transparent
        Me.dataA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA1.Location = New System.Drawing.Point(158, 58)
        Me.dataA1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA1.Name = "dataA1"
        Me.dataA1.Size = New System.Drawing.Size(92, 21)
        Me.dataA1.TabIndex = 152
        Me.dataA1.Tag = "1"
        Me.dataA1.Visible = False
        '
        'CBpA1
        '
        Me.CBpA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(122, 59)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(33, 20)
        Me.CBpA1.TabIndex = 151
        Me.CBpA1.Tag = "1"
        Me.CBpA1.UseVisualStyleBackColor = False
        '
        'CBpAM
        '
        Me.CBpAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(122, 35)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(33, 20)
        Me.CBpAM.TabIndex = 149
        Me.CBpAM.Tag = "0"
        Me.CBpAM.UseVisualStyleBackColor = False
        '
        'groupRIN
        '
        Me.groupRIN.BackColor = System.Drawing.Color.Navy
        Me.groupRIN.Controls.Add(Me.spedpat3)
        Me.groupRIN.Controls.Add(Me.spedpat1)
        Me.groupRIN.Controls.Add(Me.Label88)
        Me.groupRIN.Controls.Add(Me.spedpat2)
        Me.groupRIN.Controls.Add(Me.Label85)
        Me.groupRIN.Controls.Add(Me.Label86)
        Me.groupRIN.Controls.Add(Me.Label81)
        Me.groupRIN.Controls.Add(Me.ncivSped)
        Me.groupRIN.Controls.Add(Me.Label82)
        Me.groupRIN.Controls.Add(Me.Label87)
        Me.groupRIN.Controls.Add(Me.topoSped)
        Me.groupRIN.Controls.Add(Me.indiSped)
        Me.groupRIN.Controls.Add(Me.LocSped)
        Me.groupRIN.Controls.Add(Me.ProvSped)
        Me.groupRIN.Controls.Add(Me.CapSped)
        Me.groupRIN.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupRIN.ForeColor = System.Drawing.Color.Yellow
        Me.groupRIN.Location = New System.Drawing.Point(294, 264)
        Me.groupRIN.Name = "groupRIN"
        Me.groupRIN.Size = New System.Drawing.Size(753, 197)
        Me.groupRIN.TabIndex = 1
        Me.groupRIN.TabStop = False
        Me.groupRIN.Text = " Dati Recapito Patente "
        '
        'spedpat3
        '
        Me.spedpat3.AutoSize = True
        Me.spedpat3.BackColor = System.Drawing.Color.Transparent
        Me.spedpat3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spedpat3.ForeColor = System.Drawing.Color.White
        Me.spedpat3.Location = New System.Drawing.Point(367, 40)
        Me.spedpat3.Name = "spedpat3"
        Me.spedpat3.Size = New System.Drawing.Size(75, 21)
        Me.spedpat3.TabIndex = 7
        Me.spedpat3.Text = "ALTRO"
        Me.spedpat3.UseVisualStyleBackColor = False
        '
        'spedpat1
        '
        Me.spedpat1.AutoSize = True
        Me.spedpat1.BackColor = System.Drawing.Color.Transparent
        Me.spedpat1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spedpat1.ForeColor = System.Drawing.Color.White
        Me.spedpat1.Location = New System.Drawing.Point(17, 40)
        Me.spedpat1.Name = "spedpat1"
        Me.spedpat1.Size = New System.Drawing.Size(109, 21)
        Me.spedpat1.TabIndex = 5
        Me.spedpat1.Text = "RESIDENZA"
        Me.spedpat1.UseVisualStyleBackColor = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(15, 143)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(163, 17)
        Me.Label88.TabIndex = 66
        Me.Label88.Text = "LOCALITA' RECAPITO"
        '
        'spedpat2
        '
        Me.spedpat2.AutoSize = True
        Me.spedpat2.BackColor = System.Drawing.Color.Transparent
        Me.spedpat2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spedpat2.ForeColor = System.Drawing.Color.White
        Me.spedpat2.Location = New System.Drawing.Point(178, 40)
        Me.spedpat2.Name = "spedpat2"
        Me.spedpat2.Size = New System.Drawing.Size(128, 21)
        Me.spedpat2.TabIndex = 6
        Me.spedpat2.TabStop = True
        Me.spedpat2.Text = "AUTOSCUOLA"
        Me.spedpat2.UseVisualStyleBackColor = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(606, 78)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(81, 17)
        Me.Label85.TabIndex = 74
        Me.Label85.Text = "N° CIVICO"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(123, 78)
        Me.Label86.Name = "Label86"
    End Sub

End Class
