Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(836, 126)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(202, 17)
        Me.Label94.TabIndex = 128
        Me.Label94.Text = "NOTE AGGIUNT. RICHIESTA"
        '
        'noteRich
        '
        Me.noteRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noteRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteRich.GotFocusColor = System.Drawing.Color.Yellow
        Me.noteRich.Location = New System.Drawing.Point(839, 146)
        Me.noteRich.LostFocusColor = System.Drawing.Color.White
        Me.noteRich.MaxLength = 80
        Me.noteRich.Multiline = True
        Me.noteRich.Name = "noteRich"
        Me.noteRich.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noteRich.Size = New System.Drawing.Size(197, 131)
        Me.noteRich.TabIndex = 27
        '
        'patCerMed
        '
        Me.patCerMed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.patCerMed.Enabled = False
        Me.patCerMed.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patCerMed.FormattingEnabled = True
        Me.patCerMed.ItemHeight = 17
        Me.patCerMed.Items.AddRange(New Object() {"****", "AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "BE", "C1E", "CE", "D1E", "DE"})
        Me.patCerMed.Location = New System.Drawing.Point(141, 58)
        Me.patCerMed.Name = "patCerMed"
        Me.patCerMed.Size = New System.Drawing.Size(74, 25)
        Me.patCerMed.TabIndex = 1
        '
        'cbObbEG
        '
        Me.cbObbEG.AutoSize = True
        Me.cbObbEG.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbObbEG.ForeColor = System.Drawing.Color.White
        Me.cbObbEG.Location = New System.Drawing.Point(754, 78)
        Me.cbObbEG.Name = "cbObbEG"
        Me.cbObbEG.Size = New System.Drawing.Size(278, 23)
        Me.cbObbEG.TabIndex = 10
        Me.cbObbEG.TabStop = False
        Me.cbObbEG.Text = "OBBLIGO ESPERIMENTO GUIDA"
        Me.cbObbEG.UseVisualStyleBackColor = True
        '
        'cbElimA
        '
        Me.cbElimA.AutoSize = True
        Me.cbElimA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbElimA.ForeColor = System.Drawing.Color.White
        Me.cbElimA.Location = New System.Drawing.Point(754, 49)
        Me.cbElimA.Name = "cbElimA"
        Me.cbElimA.Size = New System.Drawing.Size(282, 23)
        Me.cbElimA.TabIndex = 9
        Me.cbElimA.Text = "ELIMINA ABILITAZIONI A1 - A2- A"
        Me.cbElimA.UseVisualStyleBackColor = True
        '
        'cbElimAM
        '
        Me.cbElimAM.AutoSize = True
        Me.cbElimAM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbElimAM.ForeColor = System.Drawing.Color.White
        Me.cbElimAM.Location = New System.Drawing.Point(754, 20)
        Me.cbElimAM.Name = "cbElimAM"
        Me.cbElimAM.Size = New System.Drawing.Size(240, 23)
        Me.cbElimAM.TabIndex = 8
        Me.cbElimAM.Text = "ELIMINA ABILITAZIONI AM"
        Me.cbElimAM.UseVisualStyleBackColor = True
        '
        'cbReazione
        '
        Me.cbReazione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReazione.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbReazione.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbReazione.FormattingEnabled = True
        Me.cbReazione.Items.AddRange(New Object() {"NO", "SI"})
        Me.cbReazione.Location = New System.Drawing.Point(305, 133)
        Me.cbReazione.Name = "cbReazione"
        Me.cbReazione.Size = New System.Drawing.Size(73, 25)
        Me.cbReazione.TabIndex = 13
        Me.cbReazione.Tag = "2"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(300, 94)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(84, 39)
        Me.Label47.TabIndex = 112
        Me.Label47.Text = "TEMPI DI REAZIONE"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbExtraTime
        '
        Me.cbExtraTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExtraTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cbExtraTime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbExtraTime.FormattingEnabled = True
        Me.cbExtraTime.Items.AddRange(New Object() {"NO", "SI"})
        Me.cbExtraTime.Location = New System.Drawing.Point(179, 133)
        Me.cbExtraTime.Name = "cbExtraTime"
        Me.cbExtraTime.Size = New System.Drawing.Size(73, 25)
        Me.cbExtraTime.TabIndex = 12
        Me.cbExtraTime.Tag = "2"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(152, 94)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(125, 39)
        Me.Label35.TabIndex = 110
        Me.Label35.Text = "TEMPO EXTRA PROVA TEORIA"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbRiclass
        '
        Me.cmbRiclass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRiclass.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbRiclass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRiclass.FormattingEnabled = True
        Me.cmbRiclass.Items.AddRange(New Object() {"NO", "SI"})
        Me.cmbRiclass.Location = New System.Drawing.Point(27, 133)
        Me.cmbRiclass.Name = "cmbRiclass"
        Me.cmbRiclass.Size = New System.Drawing.Size(73, 25)
        Me.cmbRiclass.TabIndex = 11
        Me.cmbRiclass.Tag = "2"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(4, 94)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(125, 39)
        Me.Label63.TabIndex = 109
        Me.Label63.Text = "RICLASSIFICAZ. VOLONTARIA"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(617, 126)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(190, 17)
        Me.Label68.TabIndex = 103
        Me.Label68.Text = "NOTE PRESCR. TECNICHE"
        '
        'txtdistanza
        '
        Me.txtdistanza.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtdistanza.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdistanza.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtdistanza.Location = New System.Drawing.Point(519, 250)
        Me.txtdistanza.LostFocusColor = System.Drawing.Color.White
        Me.txtdistanza.MaxLength = 3
        Me.txtdistanza.Name = "txtdistanza"
        Me.txtdistanza.Size = New System.Drawing.Size(69, 25)
        Me.txtdistanza.TabIndex = 25
        '
        'presteccod1
        '
        Me.presteccod1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presteccod1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presteccod1.FormattingEnabled = True
        Me.presteccod1.Items.AddRange(New Object() {"99|99|", "00|00|", "01|00|", "00|01|", "01|01|", "02|01|", "03|01|", "04|01|", "05|01|", "06|01|", "07|01|", "00|02|", "01|02|", "02|02|", "00|03|", "01|03|", "02|03|", "01|P5|", "02|P5|", "03|P5|", "04|P5|", "05|P5|", "06|P5|", "07|P5|", "08|P5|", "00|61|", "00|62|", "00|63|", "00|64|", "00|65|", "00|66|", "00|67|", "00|68|", "00|69|"})
        Me.presteccod1.Location = New System.Drawing.Point(42, 164)
        Me.presteccod1.Name = "presteccod1"
        Me.presteccod1.Size = New System.Drawing.Size(58, 27)
        Me.presteccod1.TabIndex = 68
        Me.presteccod1.Tag = "6"
        Me.presteccod1.Visible = False
        '
        'txtvelocita
        '
        Me.txtvelocita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtvelocita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvelocita.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtvelocita.Location = New System.Drawing.Point(427, 250)
        Me.txtvelocita.LostFocusColor = System.Drawing.Color.White
        Me.txtvelocita.MaxLength = 3
        Me.txtvelocita.Name = "txtvelocita"
        Me.txtvelocita.Size = New System.Drawing.Size(69, 25)
        Me.txtvelocita.TabIndex = 24
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(512, 213)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 35)
        Me.Label61.TabIndex = 101
        Me.Label61.Text = "LIMITE DISTANZA"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'noteSani
        '
        Me.noteSani.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noteSani.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteSani.GotFocusColor = System.Drawing.Color.Yellow
        Me.noteSani.Location = New System.Drawing.Point(618, 146)
        Me.noteSani.LostFocusColor = System.Drawing.Color.White
        Me.noteSani.MaxLength = 80
        Me.noteSani.Multiline = True
        Me.noteSani.Name = "noteSani"
        Me.noteSani.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.noteSani.Size = New System.Drawing.Size(197, 131)
        Me.noteSani.TabIndex = 26
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(625, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(107, 41)
        Me.Label67.TabIndex = 73
        Me.Label67.Text = "SCADENZA (SE RIDOTTA)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRESTEC1
        '
        Me.PRESTEC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC1.DropDownWidth = 500
        Me.PRESTEC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC1.FormattingEnabled = True
        Me.PRESTEC1.ItemHeight = 17
        Me.PRESTEC1.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC1.Location = New System.Drawing.Point(30, 204)
        Me.PRESTEC1.Name = "PRESTEC1"
        Me.PRESTEC1.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC1.TabIndex = 16
        Me.PRESTEC1.Tag = "0"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(420, 213)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(85, 35)
        Me.Label65.TabIndex = 100
        Me.Label65.Text = "LIMITE VELOCITA'"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'newscad
        '
        Me.newscad.BackColor = System.Drawing.Color.Transparent
        Me.newscad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newscad.Location = New System.Drawing.Point(632, 58)
        Me.newscad.Margin = New System.Windows.Forms.Padding(6)
        Me.newscad.Name = "newscad"
        Me.newscad.Size = New System.Drawing.Size(96, 30)
        Me.newscad.TabIndex = 7
        '
        'PRESTEC2
        '
        Me.PRESTEC2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC2.DropDownWidth = 500
        Me.PRESTEC2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC2.FormattingEnabled = True
        Me.PRESTEC2.ItemHeight = 17
        Me.PRESTEC2.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC2.Location = New System.Drawing.Point(132, 204)
        Me.PRESTEC2.Name = "PRESTEC2"
        Me.PRESTEC2.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC2.TabIndex = 17
        Me.PRESTEC2.Tag = "1"
        '
        'PRESTEC3
        '
        Me.PRESTEC3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC3.DropDownWidth = 500
        Me.PRESTEC3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC3.FormattingEnabled = True
        Me.PRESTEC3.ItemHeight = 17
        Me.PRESTEC3.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC3.Location = New System.Drawing.Point(233, 204)
        Me.PRESTEC3.Name = "PRESTEC3"
        Me.PRESTEC3.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC3.TabIndex = 18
        Me.PRESTEC3.Tag = "2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(13, 37)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 17)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "DATA VISITA"
        '
        'PRESTEC4
        '
        Me.PRESTEC4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC4.DropDownWidth = 500
        Me.PRESTEC4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC4.FormattingEnabled = True
        Me.PRESTEC4.ItemHeight = 17
        Me.PRESTEC4.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC4.Location = New System.Drawing.Point(333, 204)
        Me.PRESTEC4.Name = "PRESTEC4"
        Me.PRESTEC4.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC4.TabIndex = 19
        Me.PRESTEC4.Tag = "3"
        '
        'datvis
        '
        Me.datvis.BackColor = System.Drawing.Color.Transparent
        Me.datvis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datvis.Location = New System.Drawing.Point(15, 58)
        Me.datvis.Margin = New System.Windows.Forms.Padding(6)
        Me.datvis.Name = "datvis"
        Me.datvis.Size = New System.Drawing.Size(96, 30)
        Me.datvis.TabIndex = 0
        '
        'codicecandidato
        '
        Me.codicecandidato.AutoSize = True
        Me.codicecandidato.Location = New System.Drawing.Point(611, 18)
        Me.codicecandidato.Name = "codicecandidato"
        Me.codicecandidato.Size = New System.Drawing.Size(21, 24)
        Me.codicecandidato.TabIndex = 41
        Me.codicecandidato.Text = "0"
        Me.codicecandidato.Visible = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(516, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 41)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "CODICE MEDICO"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'codmed
        '
        Me.codmed.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codmed.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codmed.GotFocusColor = System.Drawing.Color.Yellow
        Me.codmed.Location = New System.Drawing.Point(516, 133)
        Me.codmed.LostFocusColor = System.Drawing.Color.White
        Me.codmed.MaxLength = 6
        Me.codmed.Name = "codmed"
        Me.codmed.ReadOnly = True
        Me.codmed.Size = New System.Drawing.Size(81, 25)
        Me.codmed.TabIndex = 15
        '
        'PRESTEC5
        '
        Me.PRESTEC5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC5.DropDownWidth = 500
        Me.PRESTEC5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC5.FormattingEnabled = True
        Me.PRESTEC5.ItemHeight = 17
        Me.PRESTEC5.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC5.Location = New System.Drawing.Point(30, 249)
        Me.PRESTEC5.Name = "PRESTEC5"
        Me.PRESTEC5.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC5.TabIndex = 20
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
        Me.PRESTEC6.Location = New System.Drawing.Point(132, 249)
        Me.PRESTEC6.Name = "PRESTEC6"
        Me.PRESTEC6.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC6.TabIndex = 21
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
        Me.PRESTEC7.Location = New System.Drawing.Point(233, 249)
        Me.PRESTEC7.Name = "PRESTEC7"
        Me.PRESTEC7.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC7.TabIndex = 22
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
        Me.PRESTEC8.Location = New System.Drawing.Point(333, 249)
        Me.PRESTEC8.Name = "PRESTEC8"
        Me.PRESTEC8.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC8.TabIndex = 23
        Me.PRESTEC8.Tag = "7"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Yellow
        Me.Label174.Location = New System.Drawing.Point(309, 251)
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
        Me.Label173.Location = New System.Drawing.Point(209, 251)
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
        Me.Label172.Location = New System.Drawing.Point(108, 251)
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
        Me.Label171.Location = New System.Drawing.Point(6, 251)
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
        Me.Label170.Location = New System.Drawing.Point(310, 206)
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
        Me.Label169.Location = New System.Drawing.Point(210, 208)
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
        Me.Label168.Location = New System.Drawing.Point(109, 206)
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
        Me.Label167.Location = New System.Drawing.Point(6, 205)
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
        Me.Label29.Location = New System.Drawing.Point(9, 171)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(172, 17)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "PRESCRIZ. TECNICHE"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(133, 20)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(97, 42)
        Me.Label93.TabIndex = 114
        Me.Label93.Text = "ABILITAZ. CERT. MED."
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Navy
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "   Scheda Contabile   "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtidvariaz)
        Me.GroupBox1.Controls.Add(Me.btnAddPr)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btnModPr)
        Me.GroupBox1.Controls.Add(Me.btnDelPr)
        Me.GroupBox1.Controls.Add(Me.impoold)
        Me.GroupBox1.Controls.Add(Me.btnImpPrezzi)
        Me.GroupBox1.Controls.Add(Me.dataaccold)
        Me.GroupBox1.Controls.Add(Me.txtCausale)
        Me.GroupBox1.Controls.Add(Me.cmbCausaliCod)
        Me.GroupBox1.Controls.Add(Me.Label190)
        Me.GroupBox1.Controls.Add(Me.moti11)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.Label189)
        Me.GroupBox1.Controls.Add(Me.cost11)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1041, 620)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Impostazione Prezzi "
        '
        'txtidvariaz
        '
        Me.txtidvariaz.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidvariaz.Location = New System.Drawing.Point(131, 464)
        Me.txtidvariaz.MaxLength = 10
        Me.txtidvariaz.Name = "txtidvariaz"
        Me.txtidvariaz.Size = New System.Drawing.Size(94, 26)
        Me.txtidvariaz.TabIndex = 320
        Me.txtidvariaz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtidvariaz.Visible = False
        '
        'btnAddPr
        '
        Me.btnAddPr.AutoSize = True
        Me.btnAddPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddPr.BackgroundImage = My.Resources.Resources.add
        Me.btnAddPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAddPr.FlatAppearance.BorderSize = 3
        Me.btnAddPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPr.Location = New System.Drawing.Point(733, 374)
        Me.btnAddPr.Name = "btnAddPr"
        Me.btnAddPr.Size = New System.Drawing.Size(81, 81)
        Me.btnAddPr.TabIndex = 1
        Me.btnAddPr.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.cmbcostrem)
        Me.Panel2.Controls.Add(Me.labTitolo)
        Me.Panel2.Controls.Add(Me.dgPrezzi)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(10, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1020, 313)
        Me.Panel2.TabIndex = 0
        '
        'cmbcostrem
        '
        Me.cmbcostrem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcostrem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcostrem.FormattingEnabled = True
        Me.cmbcostrem.Location = New System.Drawing.Point(26, 201)
        Me.cmbcostrem.Name = "cmbcostrem"
        Me.cmbcostrem.Size = New System.Drawing.Size(145, 27)
        Me.cmbcostrem.TabIndex = 305
        Me.cmbcostrem.Visible = False
        '
        'labTitolo
        '
        Me.labTitolo.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.Color.White
        Me.labTitolo.Location = New System.Drawing.Point(9, 28)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.Size = New System.Drawing.Size(1008, 22)
        Me.labTitolo.TabIndex = 80
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgPrezzi
        '
        Me.dgPrezzi.AllowUserToAddRows = False
        Me.dgPrezzi.AllowUserToDeleteRows = False
        Me.dgPrezzi.AllowUserToResizeColumns = False
        Me.dgPrezzi.AllowUserToResizeRows = False
        Me.dgPrezzi.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgPrezzi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgPrezzi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPrezzi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgPrezzi.ColumnHeadersHeight = 35
        Me.dgPrezzi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgPrezzi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgDescr, Me.dgModi, Me.dgImp, Me.dgMulti, Me.dgCompr, Me.dgIdDett})
        Me.dgPrezzi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgPrezzi.EnableHeadersVisualStyles = False
        Me.dgPrezzi.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgPrezzi.Location = New System.Drawing.Point(10, 69)
        Me.dgPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgPrezzi.MultiSelect = False
        Me.dgPrezzi.Name = "dgPrezzi"
        Me.dgPrezzi.ReadOnly = True
        Me.dgPrezzi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgPrezzi.RowHeadersVisible = False
        Me.dgPrezzi.RowTemplate.Height = 20
        Me.dgPrezzi.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPrezzi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPrezzi.ShowCellErrors = False
        Me.dgPrezzi.Size = New System.Drawing.Size(1000, 239)
        Me.dgPrezzi.StandardTab = True
        Me.dgPrezzi.TabIndex = 0
        '
        'dgDescr
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDescr.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgDescr.HeaderText = "DESCRIZIONE COSTO"
        Me.dgDescr.Name = "dgDescr"
        Me.dgDescr.ReadOnly = True
        Me.dgDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgDescr.Width = 310
        '
        'dgModi
        '
        Me.dgModi.HeaderText = "modificata"
        Me.dgModi.Name = "dgModi"
        Me.dgModi.ReadOnly = True
        Me.dgModi.Visible = False
        '
        'dgImp
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.dgImp.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgImp.HeaderText = "IMPORTO"
        Me.dgImp.Name = "dgImp"
        Me.dgImp.ReadOnly = True
        Me.dgImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgImp.Width = 110
        '
        'dgMulti
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMulti.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgMulti.HeaderText = "TIPO DI ADDEBITO"
        Me.dgMulti.Name = "dgMulti"
        Me.dgMulti.ReadOnly = True
        Me.dgMulti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgMulti.Width = 310
        '
        'dgCompr
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCompr.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgCompr.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.dgCompr.Name = "dgCompr"
        Me.dgCompr.ReadOnly = True
        Me.dgCompr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgCompr.Width = 260
        '
        'dgIdDett
        '
        Me.dgIdDett.HeaderText = "iddett"
        Me.dgIdDett.Name = "dgIdDett"
        Me.dgIdDett.ReadOnly = True
        Me.dgIdDett.Visible = False
        '
        'btnModPr
        '
        Me.btnModPr.AutoSize = True
        Me.btnModPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnModPr.BackgroundImage = My.Resources.Resources.modifica
        Me.btnModPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnModPr.FlatAppearance.BorderSize = 3
        Me.btnModPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnModPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnModPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModPr.Location = New System.Drawing.Point(838, 374)
        Me.btnModPr.Name = "btnModPr"
        Me.btnModPr.Size = New System.Drawing.Size(81, 81)
        Me.btnModPr.TabIndex = 2
        Me.btnModPr.TabStop = False
        Me.btnModPr.Text = " "
        Me.btnModPr.UseVisualStyleBackColor = False
        '
        'btnDelPr
        '
        Me.btnDelPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnDelPr.BackgroundImage = My.Resources.Resources.divieto
        Me.btnDelPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDelPr.FlatAppearance.BorderSize = 3
        Me.btnDelPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelPr.Location = New System.Drawing.Point(943, 374)
        Me.btnDelPr.Name = "btnDelPr"
        Me.btnDelPr.Size = New System.Drawing.Size(81, 81)
        Me.btnDelPr.TabIndex = 3
        Me.btnDelPr.TabStop = False
        Me.btnDelPr.UseVisualStyleBackColor = False
        '
        'impoold
        '
        Me.impoold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.impoold.Location = New System.Drawing.Point(699, 589)
        Me.impoold.Name = "impoold"
        Me.impoold.Size = New System.Drawing.Size(94, 26)
        Me.impoold.TabIndex = 307
        Me.impoold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.impoold.Visible = False
        '
        'btnImpPrezzi
        '
        Me.btnImpPrezzi.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnImpPrezzi.BackgroundImage = My.Resources.Resources.impprezzi
        Me.btnImpPrezzi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImpPrezzi.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnImpPrezzi.FlatAppearance.BorderSize = 3
        Me.btnImpPrezzi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImpPrezzi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnImpPrezzi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpPrezzi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpPrezzi.ForeColor = System.Drawing.Color.Black
        Me.btnImpPrezzi.Location = New System.Drawing.Point(934, 534)
        Me.btnImpPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnImpPrezzi.Name = "btnImpPrezzi"
        Me.btnImpPrezzi.Size = New System.Drawing.Size(93, 81)
        Me.btnImpPrezzi.TabIndex = 25
        Me.btnImpPrezzi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnImpPrezzi.UseVisualStyleBackColor = False
        '
        'dataaccold
        '
        Me.dataaccold.BackColor = System.Drawing.Color.Transparent
        Me.dataaccold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataaccold.Location = New System.Drawing.Point(699, 541)
        Me.dataaccold.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dataaccold.Name = "dataaccold"
        Me.dataaccold.Size = New System.Drawing.Size(109, 33)
        Me.dataaccold.TabIndex = 62
        Me.dataaccold.Visible = False
        '
        'txtCausale
        '
        Me.txtCausale.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCausale.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausale.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCausale.Location = New System.Drawing.Point(272, 531)
        Me.txtCausale.LostFocusColor = System.Drawing.Color.White
        Me.txtCausale.MaxLength = 100
        Me.txtCausale.Multiline = True
        Me.txtCausale.Name = "txtCausale"
        Me.txtCausale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCausale.Size = New System.Drawing.Size(395, 83)
        Me.txtCausale.TabIndex = 3
        Me.txtCausale.Visible = False
        '
        'cmbCausaliCod
        '
        Me.cmbCausaliCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausaliCod.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCausaliCod.FormattingEnabled = True
        Me.cmbCausaliCod.Items.AddRange(New Object() {"", "AI", "AG", "CS", "AD", "AC", "AV", "AS"})
        Me.cmbCausaliCod.Location = New System.Drawing.Point(508, 531)
        Me.cmbCausaliCod.Name = "cmbCausaliCod"
        Me.cmbCausaliCod.Size = New System.Drawing.Size(395, 27)
        Me.cmbCausaliCod.TabIndex = 2
        Me.cmbCausaliCod.Visible = False
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Yellow
        Me.Label190.Location = New System.Drawing.Point(42, 489)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(345, 26)
        Me.Label190.TabIndex = 21
        Me.Label190.Text = "EVENTUALI VARIAZIONI"
        '
        'moti11
        '
        Me.moti11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.moti11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moti11.GotFocusColor = System.Drawing.Color.Yellow
        Me.moti11.Location = New System.Drawing.Point(217, 564)
        Me.moti11.LostFocusColor = System.Drawing.Color.White
        Me.moti11.MaxLength = 60
        Me.moti11.Name = "moti11"
        Me.moti11.Size = New System.Drawing.Size(620, 26)
        Me.moti11.TabIndex = 13
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(42, 536)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(116, 26)
        Me.Label188.TabIndex = 18
        Me.Label188.Text = "IMPORTO "
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(213, 536)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(624, 26)
        Me.Label189.TabIndex = 17
        Me.Label189.Text = "MOTIVO DELLA VARIAZIONE                                                                     "
        '
        'cost11
        '
        Me.cost11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cost11.Location = New System.Drawing.Point(45, 564)
        Me.cost11.MaxLength = 10
        Me.cost11.Name = "cost11"
        Me.cost11.Size = New System.Drawing.Size(103, 26)
        Me.cost11.TabIndex = 12
        Me.cost11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabPrivacy
        '
        Me.tabPrivacy.BackColor = System.Drawing.Color.Navy
        Me.tabPrivacy.Controls.Add(Me.GroupBox3)
        Me.tabPrivacy.Location = New System.Drawing.Point(4, 29)
        Me.tabPrivacy.Name = "tabPrivacy"
        Me.tabPrivacy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrivacy.Size = New System.Drawing.Size(1053, 639)
        Me.tabPrivacy.TabIndex = 8
        Me.tabPrivacy.Text = " Privacy "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnNotaInf)
        Me.GroupBox3.Controls.Add(Me.privCb2no)
        Me.GroupBox3.Controls.Add(Me.privCb2ok)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.privCb1no)
        Me.GroupBox3.Controls.Add(Me.privCb1ok)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1041, 539)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Gestione Privacy "
        '
        'BtnNotaInf
        '
        Me.BtnNotaInf.AutoSize = True
        Me.BtnNotaInf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnNotaInf.BackgroundImage = My.Resources.Resources.privacy
        Me.BtnNotaInf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNotaInf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnNotaInf.FlatAppearance.BorderSize = 3
        Me.BtnNotaInf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnNotaInf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNotaInf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaInf.Location = New System.Drawing.Point(466, 457)
        Me.BtnNotaInf.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnNotaInf.Name = "BtnNotaInf"
        Me.BtnNotaInf.Size = New System.Drawing.Size(180, 74)
        Me.BtnNotaInf.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.BtnNotaInf, "Stampa l'informativa privacy prevista dal 'GDPR'")
        Me.BtnNotaInf.UseVisualStyleBackColor = False
        '
        'privCb2no
        '
        Me.privCb2no.AutoSize = True
    End Sub

End Class
