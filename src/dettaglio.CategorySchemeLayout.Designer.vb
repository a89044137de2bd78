Partial Class dettaglio
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ann3D1
        '
        Me.ann3D1.LostFocusColor = System.Drawing.Color.White
        Me.ann3D1.MaxLength = 15
        Me.ann3D1.Name = "ann3D1"
        Me.ann3D1.ReadOnly = True
        Me.ann3D1.Size = New System.Drawing.Size(49, 22)
        Me.ann3D1.TabIndex = 86
        Me.ann3D1.Tag = "8"
        '
        'ann4D1
        '
        Me.ann4D1.BackColor = System.Drawing.Color.White
        Me.ann4D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4D1.Location = New System.Drawing.Point(482, 226)
        Me.ann4D1.LostFocusColor = System.Drawing.Color.White
        Me.ann4D1.MaxLength = 15
        Me.ann4D1.Name = "ann4D1"
        Me.ann4D1.ReadOnly = True
        Me.ann4D1.Size = New System.Drawing.Size(49, 22)
        Me.ann4D1.TabIndex = 87
        Me.ann4D1.Tag = "8"
        '
        'ann5D1
        '
        Me.ann5D1.BackColor = System.Drawing.Color.White
        Me.ann5D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5D1.Location = New System.Drawing.Point(532, 226)
        Me.ann5D1.LostFocusColor = System.Drawing.Color.White
        Me.ann5D1.MaxLength = 15
        Me.ann5D1.Name = "ann5D1"
        Me.ann5D1.ReadOnly = True
        Me.ann5D1.Size = New System.Drawing.Size(49, 22)
        Me.ann5D1.TabIndex = 88
        Me.ann5D1.Tag = "8"
        '
        'ann1C
        '
        Me.ann1C.BackColor = System.Drawing.Color.White
        Me.ann1C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1C.Location = New System.Drawing.Point(329, 202)
        Me.ann1C.LostFocusColor = System.Drawing.Color.White
        Me.ann1C.MaxLength = 15
        Me.ann1C.Name = "ann1C"
        Me.ann1C.ReadOnly = True
        Me.ann1C.Size = New System.Drawing.Size(49, 22)
        Me.ann1C.TabIndex = 74
        Me.ann1C.Tag = "7"
        '
        'ann2C
        '
        Me.ann2C.BackColor = System.Drawing.Color.White
        Me.ann2C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2C.Location = New System.Drawing.Point(380, 202)
        Me.ann2C.LostFocusColor = System.Drawing.Color.White
        Me.ann2C.MaxLength = 15
        Me.ann2C.Name = "ann2C"
        Me.ann2C.ReadOnly = True
        Me.ann2C.Size = New System.Drawing.Size(49, 22)
        Me.ann2C.TabIndex = 75
        Me.ann2C.Tag = "7"
        '
        'ann3C
        '
        Me.ann3C.BackColor = System.Drawing.Color.White
        Me.ann3C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3C.Location = New System.Drawing.Point(431, 202)
        Me.ann3C.LostFocusColor = System.Drawing.Color.White
        Me.ann3C.MaxLength = 15
        Me.ann3C.Name = "ann3C"
        Me.ann3C.ReadOnly = True
        Me.ann3C.Size = New System.Drawing.Size(49, 22)
        Me.ann3C.TabIndex = 76
        Me.ann3C.Tag = "7"
        '
        'ann4C
        '
        Me.ann4C.BackColor = System.Drawing.Color.White
        Me.ann4C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4C.Location = New System.Drawing.Point(482, 202)
        Me.ann4C.LostFocusColor = System.Drawing.Color.White
        Me.ann4C.MaxLength = 15
        Me.ann4C.Name = "ann4C"
        Me.ann4C.ReadOnly = True
        Me.ann4C.Size = New System.Drawing.Size(49, 22)
        Me.ann4C.TabIndex = 77
        Me.ann4C.Tag = "7"
        '
        'ann5C
        '
        Me.ann5C.BackColor = System.Drawing.Color.White
        Me.ann5C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5C.Location = New System.Drawing.Point(532, 202)
        Me.ann5C.LostFocusColor = System.Drawing.Color.White
        Me.ann5C.MaxLength = 15
        Me.ann5C.Name = "ann5C"
        Me.ann5C.ReadOnly = True
        Me.ann5C.Size = New System.Drawing.Size(49, 22)
        Me.ann5C.TabIndex = 78
        Me.ann5C.Tag = "7"
        '
        'ann1C1
        '
        Me.ann1C1.BackColor = System.Drawing.Color.White
        Me.ann1C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1C1.Location = New System.Drawing.Point(329, 178)
        Me.ann1C1.LostFocusColor = System.Drawing.Color.White
        Me.ann1C1.MaxLength = 15
        Me.ann1C1.Name = "ann1C1"
        Me.ann1C1.ReadOnly = True
        Me.ann1C1.Size = New System.Drawing.Size(49, 22)
        Me.ann1C1.TabIndex = 64
        Me.ann1C1.Tag = "6"
        '
        'ann2C1
        '
        Me.ann2C1.BackColor = System.Drawing.Color.White
        Me.ann2C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2C1.Location = New System.Drawing.Point(380, 178)
        Me.ann2C1.LostFocusColor = System.Drawing.Color.White
        Me.ann2C1.MaxLength = 15
        Me.ann2C1.Name = "ann2C1"
        Me.ann2C1.ReadOnly = True
        Me.ann2C1.Size = New System.Drawing.Size(49, 22)
        Me.ann2C1.TabIndex = 65
        Me.ann2C1.Tag = "6"
        '
        'ann3C1
        '
        Me.ann3C1.BackColor = System.Drawing.Color.White
        Me.ann3C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3C1.Location = New System.Drawing.Point(431, 178)
        Me.ann3C1.LostFocusColor = System.Drawing.Color.White
        Me.ann3C1.MaxLength = 15
        Me.ann3C1.Name = "ann3C1"
        Me.ann3C1.ReadOnly = True
        Me.ann3C1.Size = New System.Drawing.Size(49, 22)
        Me.ann3C1.TabIndex = 66
        Me.ann3C1.Tag = "6"
        '
        'ann4C1
        '
        Me.ann4C1.BackColor = System.Drawing.Color.White
        Me.ann4C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4C1.Location = New System.Drawing.Point(482, 178)
        Me.ann4C1.LostFocusColor = System.Drawing.Color.White
        Me.ann4C1.MaxLength = 15
        Me.ann4C1.Name = "ann4C1"
        Me.ann4C1.ReadOnly = True
        Me.ann4C1.Size = New System.Drawing.Size(49, 22)
        Me.ann4C1.TabIndex = 67
        Me.ann4C1.Tag = "6"
        '
        'ann5C1
        '
        Me.ann5C1.BackColor = System.Drawing.Color.White
        Me.ann5C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5C1.Location = New System.Drawing.Point(532, 178)
        Me.ann5C1.LostFocusColor = System.Drawing.Color.White
        Me.ann5C1.MaxLength = 15
        Me.ann5C1.Name = "ann5C1"
        Me.ann5C1.ReadOnly = True
        Me.ann5C1.Size = New System.Drawing.Size(49, 22)
        Me.ann5C1.TabIndex = 68
        Me.ann5C1.Tag = "6"
        '
        'ann1B
        '
        Me.ann1B.BackColor = System.Drawing.Color.White
        Me.ann1B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1B.Location = New System.Drawing.Point(329, 154)
        Me.ann1B.LostFocusColor = System.Drawing.Color.White
        Me.ann1B.MaxLength = 15
        Me.ann1B.Name = "ann1B"
        Me.ann1B.ReadOnly = True
        Me.ann1B.Size = New System.Drawing.Size(49, 22)
        Me.ann1B.TabIndex = 54
        Me.ann1B.Tag = "5"
        '
        'ann2B
        '
        Me.ann2B.BackColor = System.Drawing.Color.White
        Me.ann2B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2B.Location = New System.Drawing.Point(380, 154)
        Me.ann2B.LostFocusColor = System.Drawing.Color.White
        Me.ann2B.MaxLength = 15
        Me.ann2B.Name = "ann2B"
        Me.ann2B.ReadOnly = True
        Me.ann2B.Size = New System.Drawing.Size(49, 22)
        Me.ann2B.TabIndex = 55
        Me.ann2B.Tag = "5"
        '
        'ann3B
        '
        Me.ann3B.BackColor = System.Drawing.Color.White
        Me.ann3B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3B.Location = New System.Drawing.Point(431, 154)
        Me.ann3B.LostFocusColor = System.Drawing.Color.White
        Me.ann3B.MaxLength = 15
        Me.ann3B.Name = "ann3B"
        Me.ann3B.ReadOnly = True
        Me.ann3B.Size = New System.Drawing.Size(49, 22)
        Me.ann3B.TabIndex = 56
        Me.ann3B.Tag = "5"
        '
        'ann4B
        '
        Me.ann4B.BackColor = System.Drawing.Color.White
        Me.ann4B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4B.Location = New System.Drawing.Point(482, 154)
        Me.ann4B.LostFocusColor = System.Drawing.Color.White
        Me.ann4B.MaxLength = 15
        Me.ann4B.Name = "ann4B"
        Me.ann4B.ReadOnly = True
        Me.ann4B.Size = New System.Drawing.Size(49, 22)
        Me.ann4B.TabIndex = 57
        Me.ann4B.Tag = "5"
        '
        'ann5B
        '
        Me.ann5B.BackColor = System.Drawing.Color.White
        Me.ann5B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5B.Location = New System.Drawing.Point(532, 154)
        Me.ann5B.LostFocusColor = System.Drawing.Color.White
        Me.ann5B.MaxLength = 15
        Me.ann5B.Name = "ann5B"
        Me.ann5B.ReadOnly = True
        Me.ann5B.Size = New System.Drawing.Size(49, 22)
        Me.ann5B.TabIndex = 58
        Me.ann5B.Tag = "5"
        '
        'ann1B1
        '
        Me.ann1B1.BackColor = System.Drawing.Color.White
        Me.ann1B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1B1.Location = New System.Drawing.Point(329, 130)
        Me.ann1B1.LostFocusColor = System.Drawing.Color.White
        Me.ann1B1.MaxLength = 15
        Me.ann1B1.Name = "ann1B1"
        Me.ann1B1.ReadOnly = True
        Me.ann1B1.Size = New System.Drawing.Size(49, 22)
        Me.ann1B1.TabIndex = 44
        Me.ann1B1.Tag = "4"
        '
        'ann2B1
        '
        Me.ann2B1.BackColor = System.Drawing.Color.White
        Me.ann2B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2B1.Location = New System.Drawing.Point(380, 130)
        Me.ann2B1.LostFocusColor = System.Drawing.Color.White
        Me.ann2B1.MaxLength = 15
        Me.ann2B1.Name = "ann2B1"
        Me.ann2B1.ReadOnly = True
        Me.ann2B1.Size = New System.Drawing.Size(49, 22)
        Me.ann2B1.TabIndex = 45
        Me.ann2B1.Tag = "4"
        '
        'ann3B1
        '
        Me.ann3B1.BackColor = System.Drawing.Color.White
        Me.ann3B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3B1.Location = New System.Drawing.Point(431, 130)
        Me.ann3B1.LostFocusColor = System.Drawing.Color.White
        Me.ann3B1.MaxLength = 15
        Me.ann3B1.Name = "ann3B1"
        Me.ann3B1.ReadOnly = True
        Me.ann3B1.Size = New System.Drawing.Size(49, 22)
        Me.ann3B1.TabIndex = 46
        Me.ann3B1.Tag = "4"
        '
        'ann4B1
        '
        Me.ann4B1.BackColor = System.Drawing.Color.White
        Me.ann4B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4B1.Location = New System.Drawing.Point(482, 130)
        Me.ann4B1.LostFocusColor = System.Drawing.Color.White
        Me.ann4B1.MaxLength = 15
        Me.ann4B1.Name = "ann4B1"
        Me.ann4B1.ReadOnly = True
        Me.ann4B1.Size = New System.Drawing.Size(49, 22)
        Me.ann4B1.TabIndex = 47
        Me.ann4B1.Tag = "4"
        '
        'ann5B1
        '
        Me.ann5B1.BackColor = System.Drawing.Color.White
        Me.ann5B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5B1.Location = New System.Drawing.Point(532, 130)
        Me.ann5B1.LostFocusColor = System.Drawing.Color.White
        Me.ann5B1.MaxLength = 15
        Me.ann5B1.Name = "ann5B1"
        Me.ann5B1.ReadOnly = True
        Me.ann5B1.Size = New System.Drawing.Size(49, 22)
        Me.ann5B1.TabIndex = 48
        Me.ann5B1.Tag = "4"
        '
        'ann1A
        '
        Me.ann1A.BackColor = System.Drawing.Color.White
        Me.ann1A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1A.Location = New System.Drawing.Point(329, 106)
        Me.ann1A.LostFocusColor = System.Drawing.Color.White
        Me.ann1A.MaxLength = 15
        Me.ann1A.Name = "ann1A"
        Me.ann1A.ReadOnly = True
        Me.ann1A.Size = New System.Drawing.Size(49, 22)
        Me.ann1A.TabIndex = 34
        Me.ann1A.Tag = "3"
        '
        'ann2A
        '
        Me.ann2A.BackColor = System.Drawing.Color.White
        Me.ann2A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2A.Location = New System.Drawing.Point(380, 106)
        Me.ann2A.LostFocusColor = System.Drawing.Color.White
        Me.ann2A.MaxLength = 15
        Me.ann2A.Name = "ann2A"
        Me.ann2A.ReadOnly = True
        Me.ann2A.Size = New System.Drawing.Size(49, 22)
        Me.ann2A.TabIndex = 35
        Me.ann2A.Tag = "3"
        '
        'ann3A
        '
        Me.ann3A.BackColor = System.Drawing.Color.White
        Me.ann3A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3A.Location = New System.Drawing.Point(431, 106)
        Me.ann3A.LostFocusColor = System.Drawing.Color.White
        Me.ann3A.MaxLength = 15
        Me.ann3A.Name = "ann3A"
        Me.ann3A.ReadOnly = True
        Me.ann3A.Size = New System.Drawing.Size(49, 22)
        Me.ann3A.TabIndex = 36
        Me.ann3A.Tag = "3"
        '
        'ann4A
        '
        Me.ann4A.BackColor = System.Drawing.Color.White
        Me.ann4A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4A.Location = New System.Drawing.Point(482, 106)
        Me.ann4A.LostFocusColor = System.Drawing.Color.White
        Me.ann4A.MaxLength = 15
        Me.ann4A.Name = "ann4A"
        Me.ann4A.ReadOnly = True
        Me.ann4A.Size = New System.Drawing.Size(49, 22)
        Me.ann4A.TabIndex = 37
        Me.ann4A.Tag = "3"
        '
        'ann5A
        '
        Me.ann5A.BackColor = System.Drawing.Color.White
        Me.ann5A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5A.Location = New System.Drawing.Point(532, 106)
        Me.ann5A.LostFocusColor = System.Drawing.Color.White
        Me.ann5A.MaxLength = 15
        Me.ann5A.Name = "ann5A"
        Me.ann5A.ReadOnly = True
        Me.ann5A.Size = New System.Drawing.Size(49, 22)
        Me.ann5A.TabIndex = 38
        Me.ann5A.Tag = "3"
        '
        'ann1A2
        '
        Me.ann1A2.BackColor = System.Drawing.Color.White
        Me.ann1A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1A2.Location = New System.Drawing.Point(329, 82)
        Me.ann1A2.LostFocusColor = System.Drawing.Color.White
        Me.ann1A2.MaxLength = 15
        Me.ann1A2.Name = "ann1A2"
        Me.ann1A2.ReadOnly = True
        Me.ann1A2.Size = New System.Drawing.Size(49, 22)
        Me.ann1A2.TabIndex = 24
        Me.ann1A2.Tag = "2"
        '
        'ann2A2
        '
        Me.ann2A2.BackColor = System.Drawing.Color.White
        Me.ann2A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2A2.Location = New System.Drawing.Point(380, 82)
        Me.ann2A2.LostFocusColor = System.Drawing.Color.White
        Me.ann2A2.MaxLength = 15
        Me.ann2A2.Name = "ann2A2"
        Me.ann2A2.ReadOnly = True
        Me.ann2A2.Size = New System.Drawing.Size(49, 22)
        Me.ann2A2.TabIndex = 25
        Me.ann2A2.Tag = "2"
        '
        'ann3A2
        '
        Me.ann3A2.BackColor = System.Drawing.Color.White
        Me.ann3A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3A2.Location = New System.Drawing.Point(431, 82)
        Me.ann3A2.LostFocusColor = System.Drawing.Color.White
        Me.ann3A2.MaxLength = 15
        Me.ann3A2.Name = "ann3A2"
        Me.ann3A2.ReadOnly = True
        Me.ann3A2.Size = New System.Drawing.Size(49, 22)
        Me.ann3A2.TabIndex = 26
        Me.ann3A2.Tag = "2"
        '
        'ann4A2
        '
        Me.ann4A2.BackColor = System.Drawing.Color.White
        Me.ann4A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4A2.Location = New System.Drawing.Point(482, 82)
        Me.ann4A2.LostFocusColor = System.Drawing.Color.White
        Me.ann4A2.MaxLength = 15
        Me.ann4A2.Name = "ann4A2"
        Me.ann4A2.ReadOnly = True
        Me.ann4A2.Size = New System.Drawing.Size(49, 22)
        Me.ann4A2.TabIndex = 27
        Me.ann4A2.Tag = "2"
        '
        'ann5A2
        '
        Me.ann5A2.BackColor = System.Drawing.Color.White
        Me.ann5A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5A2.Location = New System.Drawing.Point(532, 82)
        Me.ann5A2.LostFocusColor = System.Drawing.Color.White
        Me.ann5A2.MaxLength = 15
        Me.ann5A2.Name = "ann5A2"
        Me.ann5A2.ReadOnly = True
        Me.ann5A2.Size = New System.Drawing.Size(49, 22)
        Me.ann5A2.TabIndex = 28
        Me.ann5A2.Tag = "2"
        '
        'ann1A1
        '
        Me.ann1A1.BackColor = System.Drawing.Color.White
        Me.ann1A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1A1.Location = New System.Drawing.Point(329, 58)
        Me.ann1A1.LostFocusColor = System.Drawing.Color.White
        Me.ann1A1.MaxLength = 15
        Me.ann1A1.Name = "ann1A1"
        Me.ann1A1.ReadOnly = True
        Me.ann1A1.Size = New System.Drawing.Size(49, 22)
        Me.ann1A1.TabIndex = 14
        Me.ann1A1.Tag = "1"
        '
        'ann2A1
        '
        Me.ann2A1.BackColor = System.Drawing.Color.White
        Me.ann2A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2A1.Location = New System.Drawing.Point(380, 58)
        Me.ann2A1.LostFocusColor = System.Drawing.Color.White
        Me.ann2A1.MaxLength = 15
        Me.ann2A1.Name = "ann2A1"
        Me.ann2A1.ReadOnly = True
        Me.ann2A1.Size = New System.Drawing.Size(49, 22)
        Me.ann2A1.TabIndex = 15
        Me.ann2A1.Tag = "1"
        '
        'ann3A1
        '
        Me.ann3A1.BackColor = System.Drawing.Color.White
        Me.ann3A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3A1.Location = New System.Drawing.Point(431, 58)
        Me.ann3A1.LostFocusColor = System.Drawing.Color.White
        Me.ann3A1.MaxLength = 15
        Me.ann3A1.Name = "ann3A1"
        Me.ann3A1.ReadOnly = True
        Me.ann3A1.Size = New System.Drawing.Size(49, 22)
        Me.ann3A1.TabIndex = 16
        Me.ann3A1.Tag = "1"
        '
        'ann4A1
        '
        Me.ann4A1.BackColor = System.Drawing.Color.White
        Me.ann4A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4A1.Location = New System.Drawing.Point(482, 58)
        Me.ann4A1.LostFocusColor = System.Drawing.Color.White
        Me.ann4A1.MaxLength = 15
        Me.ann4A1.Name = "ann4A1"
        Me.ann4A1.ReadOnly = True
        Me.ann4A1.Size = New System.Drawing.Size(49, 22)
        Me.ann4A1.TabIndex = 17
        Me.ann4A1.Tag = "1"
        '
        'ann5A1
        '
        Me.ann5A1.BackColor = System.Drawing.Color.White
        Me.ann5A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5A1.Location = New System.Drawing.Point(532, 58)
        Me.ann5A1.LostFocusColor = System.Drawing.Color.White
        Me.ann5A1.MaxLength = 15
        Me.ann5A1.Name = "ann5A1"
        Me.ann5A1.ReadOnly = True
        Me.ann5A1.Size = New System.Drawing.Size(49, 22)
        Me.ann5A1.TabIndex = 18
        Me.ann5A1.Tag = "1"
        '
        'ann1AM
        '
        Me.ann1AM.BackColor = System.Drawing.Color.White
        Me.ann1AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1AM.Location = New System.Drawing.Point(329, 34)
        Me.ann1AM.LostFocusColor = System.Drawing.Color.White
        Me.ann1AM.MaxLength = 15
        Me.ann1AM.Name = "ann1AM"
        Me.ann1AM.ReadOnly = True
        Me.ann1AM.Size = New System.Drawing.Size(49, 22)
        Me.ann1AM.TabIndex = 4
        Me.ann1AM.Tag = "0"
        '
        'ann2AM
        '
        Me.ann2AM.BackColor = System.Drawing.Color.White
        Me.ann2AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2AM.Location = New System.Drawing.Point(380, 34)
        Me.ann2AM.LostFocusColor = System.Drawing.Color.White
        Me.ann2AM.MaxLength = 15
        Me.ann2AM.Name = "ann2AM"
        Me.ann2AM.ReadOnly = True
        Me.ann2AM.Size = New System.Drawing.Size(49, 22)
        Me.ann2AM.TabIndex = 5
        Me.ann2AM.Tag = "0"
        '
        'ann3AM
        '
        Me.ann3AM.BackColor = System.Drawing.Color.White
        Me.ann3AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3AM.Location = New System.Drawing.Point(431, 34)
        Me.ann3AM.LostFocusColor = System.Drawing.Color.White
        Me.ann3AM.MaxLength = 15
        Me.ann3AM.Name = "ann3AM"
        Me.ann3AM.ReadOnly = True
        Me.ann3AM.Size = New System.Drawing.Size(49, 22)
        Me.ann3AM.TabIndex = 6
        Me.ann3AM.Tag = "0"
        '
        'ann4AM
        '
        Me.ann4AM.BackColor = System.Drawing.Color.White
        Me.ann4AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4AM.Location = New System.Drawing.Point(482, 34)
        Me.ann4AM.LostFocusColor = System.Drawing.Color.White
        Me.ann4AM.MaxLength = 15
        Me.ann4AM.Name = "ann4AM"
        Me.ann4AM.ReadOnly = True
        Me.ann4AM.Size = New System.Drawing.Size(49, 22)
        Me.ann4AM.TabIndex = 7
        Me.ann4AM.Tag = "0"
        '
        'ann5AM
        '
        Me.ann5AM.BackColor = System.Drawing.Color.White
        Me.ann5AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5AM.Location = New System.Drawing.Point(532, 34)
        Me.ann5AM.LostFocusColor = System.Drawing.Color.White
        Me.ann5AM.MaxLength = 15
        Me.ann5AM.Name = "ann5AM"
        Me.ann5AM.ReadOnly = True
        Me.ann5AM.Size = New System.Drawing.Size(49, 22)
        Me.ann5AM.TabIndex = 8
        Me.ann5AM.Tag = "0"
        '
        'GAbilitazioni
        '
        Me.GAbilitazioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GAbilitazioni.Controls.Add(Me.Button5)
        Me.GAbilitazioni.Controls.Add(Me.Label139)
        Me.GAbilitazioni.Controls.Add(Me.PanAbilit)
        Me.GAbilitazioni.Controls.Add(Me.tPatEli)
        Me.GAbilitazioni.Controls.Add(Me.tPatrich)
        Me.GAbilitazioni.Controls.Add(Me.Label59)
        Me.GAbilitazioni.Controls.Add(Me.tPatPoss)
        Me.GAbilitazioni.Controls.Add(Me.Label58)
        Me.GAbilitazioni.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GAbilitazioni.ForeColor = System.Drawing.Color.Yellow
        Me.GAbilitazioni.Location = New System.Drawing.Point(153, 22)
        Me.GAbilitazioni.Name = "GAbilitazioni"
        Me.GAbilitazioni.Size = New System.Drawing.Size(845, 571)
        Me.GAbilitazioni.TabIndex = 47
        Me.GAbilitazioni.TabStop = False
        Me.GAbilitazioni.Text = " Schema Abilitazioni "
        Me.GAbilitazioni.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button5.BackgroundImage = My.Resources.Resources.BackP
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.CausesValidation = False
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 3
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(16, 493)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 68)
        Me.Button5.TabIndex = 84
        Me.Button5.UseVisualStyleBackColor = False
        '
        'tPatEli
        '
        Me.tPatEli.BackColor = System.Drawing.Color.White
        Me.tPatEli.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatEli.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatEli.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatEli.Location = New System.Drawing.Point(677, 287)
        Me.tPatEli.LostFocusColor = System.Drawing.Color.White
        Me.tPatEli.MaxLength = 35
        Me.tPatEli.Multiline = True
        Me.tPatEli.Name = "tPatEli"
        Me.tPatEli.ReadOnly = True
        Me.tPatEli.Size = New System.Drawing.Size(155, 56)
        Me.tPatEli.TabIndex = 79
        '
        'tPatrich
        '
        Me.tPatrich.BackColor = System.Drawing.Color.White
        Me.tPatrich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatrich.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatrich.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatrich.Location = New System.Drawing.Point(675, 100)
        Me.tPatrich.LostFocusColor = System.Drawing.Color.White
        Me.tPatrich.MaxLength = 35
        Me.tPatrich.Multiline = True
        Me.tPatrich.Name = "tPatrich"
        Me.tPatrich.ReadOnly = True
        Me.tPatrich.Size = New System.Drawing.Size(155, 56)
        Me.tPatrich.TabIndex = 1
        '
        'tPatPoss
        '
        Me.tPatPoss.BackColor = System.Drawing.Color.White
        Me.tPatPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatPoss.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatPoss.Location = New System.Drawing.Point(677, 193)
        Me.tPatPoss.LostFocusColor = System.Drawing.Color.White
        Me.tPatPoss.MaxLength = 35
        Me.tPatPoss.Multiline = True
        Me.tPatPoss.Name = "tPatPoss"
        Me.tPatPoss.ReadOnly = True
        Me.tPatPoss.Size = New System.Drawing.Size(155, 56)
        Me.tPatPoss.TabIndex = 2
        '
        'provspedcqc
        '
        Me.provspedcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provspedcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provspedcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.provspedcqc.Location = New System.Drawing.Point(1354, 530)
        Me.provspedcqc.LostFocusColor = System.Drawing.Color.White
        Me.provspedcqc.MaxLength = 5
        Me.provspedcqc.Name = "provspedcqc"
        Me.provspedcqc.ReadOnly = True
        Me.provspedcqc.Size = New System.Drawing.Size(174, 25)
        Me.provspedcqc.TabIndex = 27
        '
        'ncivspedcqc
        '
        Me.ncivspedcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncivspedcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncivspedcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncivspedcqc.Location = New System.Drawing.Point(2187, 530)
        Me.ncivspedcqc.LostFocusColor = System.Drawing.Color.White
        Me.ncivspedcqc.MaxLength = 6
        Me.ncivspedcqc.Name = "ncivspedcqc"
        Me.ncivspedcqc.ReadOnly = True
        Me.ncivspedcqc.Size = New System.Drawing.Size(79, 25)
        Me.ncivspedcqc.TabIndex = 31
        '
        'indispedcqc
        '
        Me.indispedcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.indispedcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indispedcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.indispedcqc.Location = New System.Drawing.Point(1750, 530)
        Me.indispedcqc.LostFocusColor = System.Drawing.Color.White
        Me.indispedcqc.MaxLength = 60
        Me.indispedcqc.Name = "indispedcqc"
        Me.indispedcqc.ReadOnly = True
        Me.indispedcqc.Size = New System.Drawing.Size(420, 25)
        Me.indispedcqc.TabIndex = 30
        '
        'topospedcqc
        '
        Me.topospedcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.topospedcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topospedcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.topospedcqc.Location = New System.Drawing.Point(1651, 530)
        Me.topospedcqc.LostFocusColor = System.Drawing.Color.White
        Me.topospedcqc.MaxLength = 6
        Me.topospedcqc.Name = "topospedcqc"
        Me.topospedcqc.ReadOnly = True
        Me.topospedcqc.Size = New System.Drawing.Size(84, 25)
        Me.topospedcqc.TabIndex = 29
        '
        'capspedcqc
        '
        Me.capspedcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.capspedcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capspedcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.capspedcqc.Location = New System.Drawing.Point(1553, 530)
        Me.capspedcqc.LostFocusColor = System.Drawing.Color.White
        Me.capspedcqc.MaxLength = 5
        Me.capspedcqc.Name = "capspedcqc"
        Me.capspedcqc.ReadOnly = True
        Me.capspedcqc.Size = New System.Drawing.Size(70, 25)
        Me.capspedcqc.TabIndex = 28
        '
        'locspedcqc
        '
        Me.locspedcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.locspedcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locspedcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.locspedcqc.Location = New System.Drawing.Point(1179, 530)
        Me.locspedcqc.LostFocusColor = System.Drawing.Color.White
        Me.locspedcqc.MaxLength = 35
        Me.locspedcqc.Name = "locspedcqc"
        Me.locspedcqc.ReadOnly = True
        Me.locspedcqc.Size = New System.Drawing.Size(161, 25)
        Me.locspedcqc.TabIndex = 26
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 27
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn2.HeaderText = "Aut."
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 43
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.HeaderText = "Protocollo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "Data Invio"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "stato"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Stato Richiesta"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 140
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "stato"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn8.HeaderText = "Foto"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "link"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn10.HeaderText = "Motivo Richiesta"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "link"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn11.HeaderText = "Stato Richiesta e Data"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "link"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn12.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn13.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 110
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn14.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 110
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn15.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 110
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn16.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 130
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "link"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn9.HeaderText = "Firma"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "mctc"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "mctc"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'dettaglio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1150, 711)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.provspedcqc)
        Me.Controls.Add(Me.ncivspedcqc)
        Me.Controls.Add(Me.indispedcqc)
        Me.Controls.Add(Me.topospedcqc)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.capspedcqc)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.locspedcqc)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.REQUEST)
        Me.Controls.Add(Me.RESPONSE)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.GAbilitazioni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "dettaglio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dettaglio Richiesta"
        Me.GroupPatCQC.ResumeLayout(False)
        Me.GroupPatCQC.PerformLayout()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupInt.ResumeLayout(False)
        Me.GroupInt.PerformLayout()
        Me.gMedico.ResumeLayout(False)
        Me.gMedico.PerformLayout()
        Me.gAutProt.ResumeLayout(False)
        Me.gAutProt.PerformLayout()
        Me.gAnagr.ResumeLayout(False)
        Me.gAnagr.PerformLayout()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAnomalie.ResumeLayout(False)
        Me.base.ResumeLayout(False)
        Me.GroupCert.ResumeLayout(False)
        Me.GroupCert.PerformLayout()
        Me.groupRIN.ResumeLayout(False)
        Me.groupRIN.PerformLayout()
        Me.GroupDup.ResumeLayout(False)
        Me.GroupDup.PerformLayout()
        Me.panconv.ResumeLayout(False)
        Me.panconv.PerformLayout()
        Me.pandup.ResumeLayout(False)
        Me.pandup.PerformLayout()
        Me.PanAbilit.ResumeLayout(False)
        Me.PanAbilit.PerformLayout()
        Me.GAbilitazioni.ResumeLayout(False)
        Me.GAbilitazioni.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
