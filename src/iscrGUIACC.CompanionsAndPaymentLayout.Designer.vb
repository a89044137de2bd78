Partial Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.provna2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provna2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provna2.FormattingEnabled = True
        Me.provna2.IntegralHeight = False
        Me.provna2.ItemHeight = 17
        Me.provna2.Location = New System.Drawing.Point(930, 303)
        Me.provna2.Name = "provna2"
        Me.provna2.Size = New System.Drawing.Size(64, 25)
        Me.provna2.TabIndex = 21
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(472, 338)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(212, 17)
        Me.Label195.TabIndex = 90
        Me.Label195.Text = "LOCALITA' ESTERA NASCITA"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(18, 338)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(181, 17)
        Me.Label196.TabIndex = 89
        Me.Label196.Text = "STATO ESTERO NASCITA"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(693, 285)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(157, 17)
        Me.Label197.TabIndex = 88
        Me.Label197.Text = "LOCALITA'  NASCITA"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(929, 285)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(51, 17)
        Me.Label198.TabIndex = 87
        Me.Label198.Text = "PROV."
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'natoila2
        '
        Me.natoila2.BackColor = System.Drawing.Color.Transparent
        Me.natoila2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoila2.Location = New System.Drawing.Point(536, 303)
        Me.natoila2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.natoila2.Name = "natoila2"
        Me.natoila2.Size = New System.Drawing.Size(103, 30)
        Me.natoila2.TabIndex = 19
        '
        'noma2
        '
        Me.noma2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noma2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noma2.GotFocusColor = System.Drawing.Color.Yellow
        Me.noma2.Location = New System.Drawing.Point(18, 303)
        Me.noma2.LostFocusColor = System.Drawing.Color.White
        Me.noma2.MaxLength = 70
        Me.noma2.Name = "noma2"
        Me.noma2.Size = New System.Drawing.Size(458, 25)
        Me.noma2.TabIndex = 18
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(533, 170)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(66, 17)
        Me.Label191.TabIndex = 79
        Me.Label191.Text = "NATO IL"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.White
        Me.Label183.Location = New System.Drawing.Point(18, 170)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(104, 17)
        Me.Label183.TabIndex = 78
        Me.Label183.Text = "NOMINATIVO"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'locea1
        '
        Me.locea1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locea1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locea1.GotFocusColor = System.Drawing.Color.Yellow
        Me.locea1.Location = New System.Drawing.Point(475, 241)
        Me.locea1.LostFocusColor = System.Drawing.Color.White
        Me.locea1.MaxLength = 22
        Me.locea1.Name = "locea1"
        Me.locea1.Size = New System.Drawing.Size(208, 25)
        Me.locea1.TabIndex = 15
        '
        'siglaesta1
        '
        Me.siglaesta1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.siglaesta1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaesta1.GotFocusColor = System.Drawing.Color.Yellow
        Me.siglaesta1.Location = New System.Drawing.Point(394, 241)
        Me.siglaesta1.LostFocusColor = System.Drawing.Color.White
        Me.siglaesta1.MaxLength = 3
        Me.siglaesta1.Name = "siglaesta1"
        Me.siglaesta1.Size = New System.Drawing.Size(64, 25)
        Me.siglaesta1.TabIndex = 14
        '
        'locna1
        '
        Me.locna1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locna1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locna1.GotFocusColor = System.Drawing.Color.Yellow
        Me.locna1.Location = New System.Drawing.Point(694, 188)
        Me.locna1.LostFocusColor = System.Drawing.Color.White
        Me.locna1.MaxLength = 35
        Me.locna1.Name = "locna1"
        Me.locna1.Size = New System.Drawing.Size(216, 25)
        Me.locna1.TabIndex = 11
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Location = New System.Drawing.Point(391, 223)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(51, 17)
        Me.Label178.TabIndex = 77
        Me.Label178.Text = "SIGLA"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staesta1
        '
        Me.staesta1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.staesta1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staesta1.FormattingEnabled = True
        Me.staesta1.IntegralHeight = False
        Me.staesta1.ItemHeight = 17
        Me.staesta1.Location = New System.Drawing.Point(18, 241)
        Me.staesta1.Name = "staesta1"
        Me.staesta1.Size = New System.Drawing.Size(347, 25)
        Me.staesta1.TabIndex = 13
        '
        'provna1
        '
        Me.provna1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provna1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provna1.FormattingEnabled = True
        Me.provna1.IntegralHeight = False
        Me.provna1.ItemHeight = 17
        Me.provna1.Location = New System.Drawing.Point(930, 188)
        Me.provna1.Name = "provna1"
        Me.provna1.Size = New System.Drawing.Size(64, 25)
        Me.provna1.TabIndex = 12
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(471, 223)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(212, 17)
        Me.Label179.TabIndex = 76
        Me.Label179.Text = "LOCALITA' ESTERA NASCITA"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(18, 223)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(181, 17)
        Me.Label180.TabIndex = 75
        Me.Label180.Text = "STATO ESTERO NASCITA"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Location = New System.Drawing.Point(692, 170)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(157, 17)
        Me.Label181.TabIndex = 74
        Me.Label181.Text = "LOCALITA'  NASCITA"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(929, 170)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(51, 17)
        Me.Label182.TabIndex = 73
        Me.Label182.Text = "PROV."
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'natoila1
        '
        Me.natoila1.BackColor = System.Drawing.Color.Transparent
        Me.natoila1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natoila1.Location = New System.Drawing.Point(536, 187)
        Me.natoila1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.natoila1.Name = "natoila1"
        Me.natoila1.Size = New System.Drawing.Size(103, 26)
        Me.natoila1.TabIndex = 10
        '
        'noma1
        '
        Me.noma1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.noma1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noma1.GotFocusColor = System.Drawing.Color.Yellow
        Me.noma1.Location = New System.Drawing.Point(18, 188)
        Me.noma1.LostFocusColor = System.Drawing.Color.White
        Me.noma1.MaxLength = 70
        Me.noma1.Name = "noma1"
        Me.noma1.Size = New System.Drawing.Size(458, 25)
        Me.noma1.TabIndex = 9
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Yellow
        Me.Label177.Location = New System.Drawing.Point(15, 138)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(163, 19)
        Me.Label177.TabIndex = 65
        Me.Label177.Text = "ACCOMPAGNATORI"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gentut2
        '
        Me.gentut2.AutoSize = True
        Me.gentut2.BackColor = System.Drawing.Color.Transparent
        Me.gentut2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gentut2.ForeColor = System.Drawing.Color.Yellow
        Me.gentut2.Location = New System.Drawing.Point(162, 42)
        Me.gentut2.Name = "gentut2"
        Me.gentut2.Size = New System.Drawing.Size(92, 23)
        Me.gentut2.TabIndex = 1
        Me.gentut2.Text = "TUTORE"
        Me.gentut2.UseVisualStyleBackColor = False
        '
        'gentut1
        '
        Me.gentut1.AutoSize = True
        Me.gentut1.BackColor = System.Drawing.Color.Transparent
        Me.gentut1.Checked = True
        Me.gentut1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gentut1.ForeColor = System.Drawing.Color.Yellow
        Me.gentut1.Location = New System.Drawing.Point(14, 42)
        Me.gentut1.Name = "gentut1"
        Me.gentut1.Size = New System.Drawing.Size(111, 23)
        Me.gentut1.TabIndex = 0
        Me.gentut1.TabStop = True
        Me.gentut1.Text = "GENITORE"
        Me.gentut1.UseVisualStyleBackColor = False
        '
        'loceT
        '
        Me.loceT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.loceT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loceT.GotFocusColor = System.Drawing.Color.Yellow
        Me.loceT.Location = New System.Drawing.Point(812, 97)
        Me.loceT.LostFocusColor = System.Drawing.Color.White
        Me.loceT.MaxLength = 22
        Me.loceT.Name = "loceT"
        Me.loceT.Size = New System.Drawing.Size(182, 25)
        Me.loceT.TabIndex = 8
        '
        'siglaestT
        '
        Me.siglaestT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.siglaestT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siglaestT.GotFocusColor = System.Drawing.Color.Yellow
        Me.siglaestT.Location = New System.Drawing.Point(718, 97)
        Me.siglaestT.LostFocusColor = System.Drawing.Color.White
        Me.siglaestT.MaxLength = 3
        Me.siglaestT.Name = "siglaestT"
        Me.siglaestT.Size = New System.Drawing.Size(64, 25)
        Me.siglaestT.TabIndex = 7
        '
        'locnT
        '
        Me.locnT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locnT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locnT.GotFocusColor = System.Drawing.Color.Yellow
        Me.locnT.Location = New System.Drawing.Point(18, 97)
        Me.locnT.LostFocusColor = System.Drawing.Color.White
        Me.locnT.MaxLength = 35
        Me.locnT.Name = "locnT"
        Me.locnT.Size = New System.Drawing.Size(216, 25)
        Me.locnT.TabIndex = 4
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(715, 78)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 17)
        Me.Label57.TabIndex = 55
        Me.Label57.Text = "SIGLA"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'staestT
        '
        Me.staestT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.staestT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staestT.FormattingEnabled = True
        Me.staestT.IntegralHeight = False
        Me.staestT.ItemHeight = 17
        Me.staestT.Location = New System.Drawing.Point(339, 97)
        Me.staestT.Name = "staestT"
        Me.staestT.Size = New System.Drawing.Size(358, 25)
        Me.staestT.TabIndex = 6
        '
        'provnT
        '
        Me.provnT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provnT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provnT.FormattingEnabled = True
        Me.provnT.IntegralHeight = False
        Me.provnT.ItemHeight = 17
        Me.provnT.Location = New System.Drawing.Point(249, 97)
        Me.provnT.Name = "provnT"
        Me.provnT.Size = New System.Drawing.Size(64, 25)
        Me.provnT.TabIndex = 5
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(809, 78)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(169, 17)
        Me.Label109.TabIndex = 54
        Me.Label109.Text = "LOC. ESTERA NASCITA"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(339, 78)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(181, 17)
        Me.Label138.TabIndex = 53
        Me.Label138.Text = "STATO ESTERO NASCITA"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(16, 78)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(157, 17)
        Me.Label164.TabIndex = 52
        Me.Label164.Text = "LOCALITA'  NASCITA"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(246, 78)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(51, 17)
        Me.Label165.TabIndex = 51
        Me.Label165.Text = "PROV."
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tnatoil
        '
        Me.Tnatoil.BackColor = System.Drawing.Color.Transparent
        Me.Tnatoil.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tnatoil.Location = New System.Drawing.Point(904, 42)
        Me.Tnatoil.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Tnatoil.Name = "Tnatoil"
        Me.Tnatoil.Size = New System.Drawing.Size(91, 26)
        Me.Tnatoil.TabIndex = 3
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(902, 26)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(66, 17)
        Me.Label56.TabIndex = 16
        Me.Label56.Text = "NATO IL"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nomgen
        '
        Me.nomgen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nomgen.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomgen.GotFocusColor = System.Drawing.Color.Yellow
        Me.nomgen.Location = New System.Drawing.Point(394, 40)
        Me.nomgen.LostFocusColor = System.Drawing.Color.White
        Me.nomgen.MaxLength = 70
        Me.nomgen.Name = "nomgen"
        Me.nomgen.Size = New System.Drawing.Size(460, 25)
        Me.nomgen.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(286, 48)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(104, 17)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "NOMINATIVO"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(904, 223)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(83, 17)
        Me.Label207.TabIndex = 110
        Me.Label207.Text = "RILASC. IL"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Navy
        Me.GroupBox2.Controls.Add(Me.abiposs)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.emiss)
        Me.GroupBox2.Controls.Add(Me.scad)
        Me.GroupBox2.Controls.Add(Me.luogo)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.npatposs)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 15.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1041, 94)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Patente Posseduta "
        '
        'abiposs
        '
        Me.abiposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiposs.Location = New System.Drawing.Point(831, 54)
        Me.abiposs.LostFocusColor = System.Drawing.Color.White
        Me.abiposs.MaxLength = 0
        Me.abiposs.Name = "abiposs"
        Me.abiposs.ReadOnly = True
        Me.abiposs.Size = New System.Drawing.Size(194, 25)
        Me.abiposs.TabIndex = 4
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(828, 34)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(197, 17)
        Me.Label79.TabIndex = 117
        Me.Label79.Text = "ABILITAZIONI POSSEDUTE"
        '
        'emiss
        '
        Me.emiss.BackColor = System.Drawing.Color.Transparent
        Me.emiss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emiss.Location = New System.Drawing.Point(192, 55)
        Me.emiss.Margin = New System.Windows.Forms.Padding(4)
        Me.emiss.Name = "emiss"
        Me.emiss.Size = New System.Drawing.Size(105, 30)
        Me.emiss.TabIndex = 1
        '
        'scad
        '
        Me.scad.BackColor = System.Drawing.Color.Transparent
        Me.scad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scad.Location = New System.Drawing.Point(694, 55)
        Me.scad.Margin = New System.Windows.Forms.Padding(6)
        Me.scad.Name = "scad"
        Me.scad.Size = New System.Drawing.Size(99, 30)
        Me.scad.TabIndex = 3
        '
        'luogo
        '
        Me.luogo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogo.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogo.Location = New System.Drawing.Point(322, 55)
        Me.luogo.LostFocusColor = System.Drawing.Color.White
        Me.luogo.MaxLength = 45
        Me.luogo.Name = "luogo"
        Me.luogo.Size = New System.Drawing.Size(341, 25)
        Me.luogo.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(691, 35)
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
        Me.Label72.Location = New System.Drawing.Point(319, 35)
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
        Me.Label73.Location = New System.Drawing.Point(189, 34)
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
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Navy
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.Abilitaz)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   Abilitazioni e pagoPA"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.panPagopa)
        Me.GroupBox4.Font = New System.Drawing.Font("Times New Roman", 18.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Location = New System.Drawing.Point(6, 485)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1041, 148)
        Me.GroupBox4.TabIndex = 108
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " pagoPA"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button8.BackgroundImage = Global.GarbeTo.My.Resources.Resources.saldoana
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 3
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button8.Location = New System.Drawing.Point(938, 67)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(78, 59)
        Me.Button8.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button8, "Visualizza i crediti residui per 'GUIDA ACCOMPAGNATA'")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'panPagopa
        '
        Me.panPagopa.Controls.Add(Me.Label102)
        Me.panPagopa.Controls.Add(Me.Label98)
        Me.panPagopa.Controls.Add(Me.Button11)
        Me.panPagopa.Controls.Add(Me.Label96)
        Me.panPagopa.Controls.Add(Me.idRichPA)
        Me.panPagopa.Controls.Add(Me.Button12)
        Me.panPagopa.Controls.Add(Me.pagopa)
        Me.panPagopa.Controls.Add(Me.btnGenIUV)
        Me.panPagopa.Location = New System.Drawing.Point(121, 42)
        Me.panPagopa.Name = "panPagopa"
        Me.panPagopa.Size = New System.Drawing.Size(800, 84)
        Me.panPagopa.TabIndex = 0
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
        Me.Button11.BackgroundImage = Global.GarbeTo.My.Resources.Resources.delfoto
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 3
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        'idRichPA
        '
        Me.idRichPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichPA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichPA.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichPA.Location = New System.Drawing.Point(16, 52)
        Me.idRichPA.LostFocusColor = System.Drawing.Color.White
        Me.idRichPA.MaxLength = 15
        Me.idRichPA.Name = "idRichPA"
        Me.idRichPA.Size = New System.Drawing.Size(132, 25)
        Me.idRichPA.TabIndex = 0
        Me.idRichPA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button12.BackgroundImage = Global.GarbeTo.My.Resources.Resources.bacchetta
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 3
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(159, 51)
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
        Me.pagopa.Location = New System.Drawing.Point(259, 52)
        Me.pagopa.LostFocusColor = System.Drawing.Color.White
        Me.pagopa.MaxLength = 17
        Me.pagopa.Name = "pagopa"
        Me.pagopa.Size = New System.Drawing.Size(173, 25)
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
        Me.btnGenIUV.Image = Global.GarbeTo.My.Resources.Resources.pagopapiccolo
        Me.btnGenIUV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGenIUV.Location = New System.Drawing.Point(558, 20)
        Me.btnGenIUV.Name = "btnGenIUV"
        Me.btnGenIUV.Size = New System.Drawing.Size(184, 59)
        Me.btnGenIUV.TabIndex = 4
        Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
        Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Avvia l'interfaccia di generazione e pagamento IUV")
        Me.btnGenIUV.UseVisualStyleBackColor = False
        '
        'Abilitaz
        '
        Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
        Me.Abilitaz.Controls.Add(Me.btnVediAnnot)
        Me.Abilitaz.Controls.Add(Me.PanAbilit)
        Me.Abilitaz.Controls.Add(Me.riccodtarga)
        Me.Abilitaz.Controls.Add(Me.Label59)
        Me.Abilitaz.Controls.Add(Me.tPatPoss)
        Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
        Me.Abilitaz.Location = New System.Drawing.Point(6, 13)
        Me.Abilitaz.Name = "Abilitaz"
        Me.Abilitaz.Size = New System.Drawing.Size(1041, 466)
        Me.Abilitaz.TabIndex = 13
        Me.Abilitaz.TabStop = False
        Me.Abilitaz.Text = "Dati Patente e Veicoli"
        '
        'btnVediAnnot
        '
        Me.btnVediAnnot.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVediAnnot.BackgroundImage = Global.GarbeTo.My.Resources.Resources.info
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
        Me.PanAbilit.BackgroundImage = Global.GarbeTo.My.Resources.Resources.abilitazioni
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
        Me.CBpDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
    End Sub


End Class
