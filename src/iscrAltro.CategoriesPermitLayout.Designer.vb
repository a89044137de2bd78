Partial Class iscrAltro
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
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
        Me.ann3D.TabIndex = 67
        Me.ann3D.Tag = "9"
        Me.ann3D.Visible = False
        '
        'CBpD1
        '
        Me.CBpD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(188, 228)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(37, 20)
        Me.CBpD1.TabIndex = 56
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
        Me.ann2D.TabIndex = 66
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
        Me.ann5D1.TabIndex = 62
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
        Me.ann1D.TabIndex = 65
        Me.ann1D.Tag = "9"
        Me.ann1D.Visible = False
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
        Me.ann4D1.TabIndex = 61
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
        Me.ann3D1.TabIndex = 60
        Me.ann3D1.Tag = "8"
        Me.ann3D1.Visible = False
        '
        'CBpC
        '
        Me.CBpC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpC.BackColor = System.Drawing.Color.Transparent
        Me.CBpC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC.Location = New System.Drawing.Point(188, 204)
        Me.CBpC.Name = "CBpC"
        Me.CBpC.Size = New System.Drawing.Size(37, 20)
        Me.CBpC.TabIndex = 49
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
        Me.ann2D1.TabIndex = 59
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
        Me.ann5C.TabIndex = 55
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
        Me.ann1D1.TabIndex = 58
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
        Me.ann5B.TabIndex = 41
        Me.ann5B.Tag = "5"
        Me.ann5B.Visible = False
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
        Me.ann4C.TabIndex = 54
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
        Me.ann5C1.TabIndex = 48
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
        Me.ann3C.TabIndex = 53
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
        Me.ann2C.TabIndex = 52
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
        Me.ann4C1.TabIndex = 47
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
        Me.ann4B.TabIndex = 40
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
        Me.ann1C.Name = "ann1C"
        Me.ann1C.Size = New System.Drawing.Size(50, 21)
        Me.ann1C.TabIndex = 51
        Me.ann1C.Tag = "7"
        Me.ann1C.Visible = False
        '
        'ann3C1
        '
        Me.ann3C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3C1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1.FormattingEnabled = True
        Me.ann3C1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3C1.Location = New System.Drawing.Point(448, 179)
        Me.ann3C1.Name = "ann3C1"
        Me.ann3C1.Size = New System.Drawing.Size(50, 21)
        Me.ann3C1.TabIndex = 46
        Me.ann3C1.Tag = "6"
        Me.ann3C1.Visible = False
        '
        'ann5B1
        '
        Me.ann5B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B1.FormattingEnabled = True
        Me.ann5B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5B1.Location = New System.Drawing.Point(554, 132)
        Me.ann5B1.Name = "ann5B1"
        Me.ann5B1.Size = New System.Drawing.Size(50, 21)
        Me.ann5B1.TabIndex = 34
        Me.ann5B1.Tag = "4"
        Me.ann5B1.Visible = False
        '
        'ann2C1
        '
        Me.ann2C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2C1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1.FormattingEnabled = True
        Me.ann2C1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2C1.Location = New System.Drawing.Point(395, 179)
        Me.ann2C1.Name = "ann2C1"
        Me.ann2C1.Size = New System.Drawing.Size(50, 21)
        Me.ann2C1.TabIndex = 45
        Me.ann2C1.Tag = "6"
        Me.ann2C1.Visible = False
        '
        'ann3B
        '
        Me.ann3B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B.FormattingEnabled = True
        Me.ann3B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3B.Location = New System.Drawing.Point(448, 155)
        Me.ann3B.Name = "ann3B"
        Me.ann3B.Size = New System.Drawing.Size(50, 21)
        Me.ann3B.TabIndex = 39
        Me.ann3B.Tag = "5"
        Me.ann3B.Visible = False
        '
        'ann1C1
        '
        Me.ann1C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1C1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1.FormattingEnabled = True
        Me.ann1C1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1C1.Location = New System.Drawing.Point(342, 179)
        Me.ann1C1.Name = "ann1C1"
        Me.ann1C1.Size = New System.Drawing.Size(50, 21)
        Me.ann1C1.TabIndex = 44
        Me.ann1C1.Tag = "6"
        Me.ann1C1.Visible = False
        '
        'CBpC1
        '
        Me.CBpC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(188, 180)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(37, 20)
        Me.CBpC1.TabIndex = 42
        Me.CBpC1.Tag = "6"
        Me.CBpC1.UseVisualStyleBackColor = False
        '
        'ann2B
        '
        Me.ann2B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B.FormattingEnabled = True
        Me.ann2B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2B.Location = New System.Drawing.Point(395, 155)
        Me.ann2B.Name = "ann2B"
        Me.ann2B.Size = New System.Drawing.Size(50, 21)
        Me.ann2B.TabIndex = 38
        Me.ann2B.Tag = "5"
        Me.ann2B.Visible = False
        '
        'ann4B1
        '
        Me.ann4B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B1.FormattingEnabled = True
        Me.ann4B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4B1.Location = New System.Drawing.Point(501, 131)
        Me.ann4B1.Name = "ann4B1"
        Me.ann4B1.Size = New System.Drawing.Size(50, 21)
        Me.ann4B1.TabIndex = 33
        Me.ann4B1.Tag = "4"
        Me.ann4B1.Visible = False
        '
        'ann1B
        '
        Me.ann1B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B.FormattingEnabled = True
        Me.ann1B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1B.Location = New System.Drawing.Point(342, 155)
        Me.ann1B.Name = "ann1B"
        Me.ann1B.Size = New System.Drawing.Size(50, 21)
        Me.ann1B.TabIndex = 37
        Me.ann1B.Tag = "5"
        Me.ann1B.Visible = False
        '
        'CBpA
        '
        Me.CBpA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(188, 108)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(37, 20)
        Me.CBpA.TabIndex = 21
        Me.CBpA.Tag = "3"
        Me.CBpA.UseVisualStyleBackColor = False
        '
        'ann3B1
        '
        Me.ann3B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B1.FormattingEnabled = True
        Me.ann3B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3B1.Location = New System.Drawing.Point(448, 131)
        Me.ann3B1.Name = "ann3B1"
        Me.ann3B1.Size = New System.Drawing.Size(50, 21)
        Me.ann3B1.TabIndex = 32
        Me.ann3B1.Tag = "4"
        Me.ann3B1.Visible = False
        '
        'CBpB
        '
        Me.CBpB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(188, 156)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(37, 20)
        Me.CBpB.TabIndex = 35
        Me.CBpB.Tag = "5"
        Me.CBpB.UseVisualStyleBackColor = False
        '
        'ann2B1
        '
        Me.ann2B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B1.FormattingEnabled = True
        Me.ann2B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2B1.Location = New System.Drawing.Point(395, 131)
        Me.ann2B1.Name = "ann2B1"
        Me.ann2B1.Size = New System.Drawing.Size(50, 21)
        Me.ann2B1.TabIndex = 31
        Me.ann2B1.Tag = "4"
        Me.ann2B1.Visible = False
        '
        'ann1B1
        '
        Me.ann1B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B1.FormattingEnabled = True
        Me.ann1B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1B1.Location = New System.Drawing.Point(342, 131)
        Me.ann1B1.Name = "ann1B1"
        Me.ann1B1.Size = New System.Drawing.Size(50, 21)
        Me.ann1B1.TabIndex = 30
        Me.ann1B1.Tag = "4"
        Me.ann1B1.Visible = False
        '
        'CBpA2
        '
        Me.CBpA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpA2.BackColor = System.Drawing.Color.Transparent
        Me.CBpA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA2.Location = New System.Drawing.Point(188, 84)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(37, 20)
        Me.CBpA2.TabIndex = 14
        Me.CBpA2.Tag = "2"
        Me.CBpA2.UseVisualStyleBackColor = False
        '
        'ann5A
        '
        Me.ann5A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A.FormattingEnabled = True
        Me.ann5A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5A.Location = New System.Drawing.Point(554, 107)
        Me.ann5A.Name = "ann5A"
        Me.ann5A.Size = New System.Drawing.Size(50, 21)
        Me.ann5A.TabIndex = 27
        Me.ann5A.Tag = "3"
        Me.ann5A.Visible = False
        '
        'CBpB1
        '
        Me.CBpB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(188, 132)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(37, 20)
        Me.CBpB1.TabIndex = 28
        Me.CBpB1.Tag = "4"
        Me.CBpB1.UseVisualStyleBackColor = False
        '
        'ann4A
        '
        Me.ann4A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A.FormattingEnabled = True
        Me.ann4A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4A.Location = New System.Drawing.Point(501, 107)
        Me.ann4A.Name = "ann4A"
        Me.ann4A.Size = New System.Drawing.Size(50, 21)
        Me.ann4A.TabIndex = 26
        Me.ann4A.Tag = "3"
        Me.ann4A.Visible = False
        '
        'ann3A
        '
        Me.ann3A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A.FormattingEnabled = True
        Me.ann3A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3A.Location = New System.Drawing.Point(448, 107)
        Me.ann3A.Name = "ann3A"
        Me.ann3A.Size = New System.Drawing.Size(50, 21)
        Me.ann3A.TabIndex = 25
        Me.ann3A.Tag = "3"
        Me.ann3A.Visible = False
        '
        'ann2A
        '
        Me.ann2A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A.FormattingEnabled = True
        Me.ann2A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2A.Location = New System.Drawing.Point(395, 106)
        Me.ann2A.Name = "ann2A"
        Me.ann2A.Size = New System.Drawing.Size(50, 21)
        Me.ann2A.TabIndex = 24
        Me.ann2A.Tag = "3"
        Me.ann2A.Visible = False
        '
        'ann1A
        '
        Me.ann1A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A.FormattingEnabled = True
        Me.ann1A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1A.Location = New System.Drawing.Point(342, 106)
        Me.ann1A.Name = "ann1A"
        Me.ann1A.Size = New System.Drawing.Size(50, 21)
        Me.ann1A.TabIndex = 23
        Me.ann1A.Tag = "3"
        Me.ann1A.Visible = False
        '
        'ann5A2
        '
        Me.ann5A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A2.FormattingEnabled = True
        Me.ann5A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5A2.Location = New System.Drawing.Point(554, 83)
        Me.ann5A2.Name = "ann5A2"
        Me.ann5A2.Size = New System.Drawing.Size(50, 21)
        Me.ann5A2.TabIndex = 20
        Me.ann5A2.Tag = "2"
        Me.ann5A2.Visible = False
        '
        'ann5A1
        '
        Me.ann5A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A1.FormattingEnabled = True
        Me.ann5A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5A1.Location = New System.Drawing.Point(554, 59)
        Me.ann5A1.Name = "ann5A1"
        Me.ann5A1.Size = New System.Drawing.Size(50, 21)
        Me.ann5A1.TabIndex = 13
        Me.ann5A1.Tag = "1"
        Me.ann5A1.Visible = False
        '
        'ann4A2
        '
        Me.ann4A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A2.FormattingEnabled = True
        Me.ann4A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4A2.Location = New System.Drawing.Point(501, 83)
        Me.ann4A2.Name = "ann4A2"
        Me.ann4A2.Size = New System.Drawing.Size(50, 21)
        Me.ann4A2.TabIndex = 19
        Me.ann4A2.Tag = "2"
        Me.ann4A2.Visible = False
        '
        'ann3A2
        '
        Me.ann3A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A2.FormattingEnabled = True
        Me.ann3A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3A2.Location = New System.Drawing.Point(448, 83)
        Me.ann3A2.Name = "ann3A2"
        Me.ann3A2.Size = New System.Drawing.Size(50, 21)
        Me.ann3A2.TabIndex = 18
        Me.ann3A2.Tag = "2"
        Me.ann3A2.Visible = False
        '
        'ann4A1
        '
        Me.ann4A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A1.FormattingEnabled = True
        Me.ann4A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4A1.Location = New System.Drawing.Point(501, 59)
        Me.ann4A1.Name = "ann4A1"
        Me.ann4A1.Size = New System.Drawing.Size(50, 21)
        Me.ann4A1.TabIndex = 12
        Me.ann4A1.Tag = "1"
        Me.ann4A1.Visible = False
        '
        'ann2A2
        '
        Me.ann2A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A2.FormattingEnabled = True
        Me.ann2A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2A2.Location = New System.Drawing.Point(395, 83)
        Me.ann2A2.Name = "ann2A2"
        Me.ann2A2.Size = New System.Drawing.Size(50, 21)
        Me.ann2A2.TabIndex = 17
        Me.ann2A2.Tag = "2"
        Me.ann2A2.Visible = False
        '
        'ann5AM
        '
        Me.ann5AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5AM.FormattingEnabled = True
        Me.ann5AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5AM.Location = New System.Drawing.Point(554, 35)
        Me.ann5AM.Name = "ann5AM"
        Me.ann5AM.Size = New System.Drawing.Size(50, 21)
        Me.ann5AM.TabIndex = 6
        Me.ann5AM.Tag = "0"
        Me.ann5AM.Visible = False
        '
        'ann3A1
        '
        Me.ann3A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A1.FormattingEnabled = True
        Me.ann3A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3A1.Location = New System.Drawing.Point(448, 59)
        Me.ann3A1.Name = "ann3A1"
        Me.ann3A1.Size = New System.Drawing.Size(50, 21)
        Me.ann3A1.TabIndex = 11
        Me.ann3A1.Tag = "1"
        Me.ann3A1.Visible = False
        '
        'ann4AM
        '
        Me.ann4AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4AM.FormattingEnabled = True
        Me.ann4AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4AM.Location = New System.Drawing.Point(501, 35)
        Me.ann4AM.Name = "ann4AM"
        Me.ann4AM.Size = New System.Drawing.Size(50, 21)
        Me.ann4AM.TabIndex = 5
        Me.ann4AM.Tag = "0"
        Me.ann4AM.Visible = False
        '
        'ann2A1
        '
        Me.ann2A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A1.FormattingEnabled = True
        Me.ann2A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2A1.Location = New System.Drawing.Point(395, 59)
        Me.ann2A1.Name = "ann2A1"
        Me.ann2A1.Size = New System.Drawing.Size(50, 21)
        Me.ann2A1.TabIndex = 10
        Me.ann2A1.Tag = "1"
        Me.ann2A1.Visible = False
        '
        'ann1A1
        '
        Me.ann1A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A1.FormattingEnabled = True
        Me.ann1A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1A1.Location = New System.Drawing.Point(342, 59)
        Me.ann1A1.Name = "ann1A1"
        Me.ann1A1.Size = New System.Drawing.Size(50, 21)
        Me.ann1A1.TabIndex = 9
        Me.ann1A1.Tag = "1"
        Me.ann1A1.Visible = False
        '
        'ann1A2
        '
        Me.ann1A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A2.FormattingEnabled = True
        Me.ann1A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1A2.Location = New System.Drawing.Point(342, 83)
        Me.ann1A2.Name = "ann1A2"
        Me.ann1A2.Size = New System.Drawing.Size(50, 21)
        Me.ann1A2.TabIndex = 16
        Me.ann1A2.Tag = "2"
        Me.ann1A2.Visible = False
        '
        'ann3AM
        '
        Me.ann3AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3AM.FormattingEnabled = True
        Me.ann3AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3AM.Location = New System.Drawing.Point(448, 35)
        Me.ann3AM.Name = "ann3AM"
        Me.ann3AM.Size = New System.Drawing.Size(50, 21)
        Me.ann3AM.TabIndex = 4
        Me.ann3AM.Tag = "0"
        Me.ann3AM.Visible = False
        '
        'CBpA1
        '
        Me.CBpA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(188, 60)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(37, 20)
        Me.CBpA1.TabIndex = 7
        Me.CBpA1.Tag = "1"
        Me.CBpA1.UseVisualStyleBackColor = False
        '
        'ann2AM
        '
        Me.ann2AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2AM.FormattingEnabled = True
        Me.ann2AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2AM.Location = New System.Drawing.Point(395, 35)
        Me.ann2AM.Name = "ann2AM"
        Me.ann2AM.Size = New System.Drawing.Size(50, 21)
        Me.ann2AM.TabIndex = 3
        Me.ann2AM.Tag = "0"
        Me.ann2AM.Visible = False
        '
        'CBpAM
        '
        Me.CBpAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(188, 36)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(37, 20)
        Me.CBpAM.TabIndex = 1
        Me.CBpAM.Tag = "0"
        Me.CBpAM.UseVisualStyleBackColor = False
        '
        'ann1AM
        '
        Me.ann1AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1AM.FormattingEnabled = True
        Me.ann1AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1AM.Location = New System.Drawing.Point(342, 35)
        Me.ann1AM.Name = "ann1AM"
        Me.ann1AM.Size = New System.Drawing.Size(50, 21)
        Me.ann1AM.TabIndex = 2
        Me.ann1AM.Tag = "0"
        Me.ann1AM.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Navy
        Me.TabPage2.Controls.Add(Me.btnRistampaPPG)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.btnCancPPG)
        Me.TabPage2.Controls.Add(Me.btnVisPPG)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupPag)
        Me.TabPage2.Controls.Add(Me.picCheckppg)
        Me.TabPage2.Controls.Add(Me.cbStampaPM)
        Me.TabPage2.Controls.Add(Me.btnModppg)
        Me.TabPage2.Controls.Add(Me.picunCheckppg)
        Me.TabPage2.Controls.Add(Me.btnInviappg)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1053, 558)
        Me.TabPage2.TabIndex = 7
        Me.TabPage2.Text = " Permesso Provvisorio Guida"
        '
        'btnRistampaPPG
        '
        Me.btnRistampaPPG.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnRistampaPPG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRistampaPPG.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRistampaPPG.FlatAppearance.BorderSize = 3
        Me.btnRistampaPPG.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRistampaPPG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRistampaPPG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRistampaPPG.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRistampaPPG.ForeColor = System.Drawing.Color.Black
        Me.btnRistampaPPG.Image = My.Resources.Resources.worldconn
        Me.btnRistampaPPG.Location = New System.Drawing.Point(885, 489)
        Me.btnRistampaPPG.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnRistampaPPG.Name = "btnRistampaPPG"
        Me.btnRistampaPPG.Size = New System.Drawing.Size(158, 63)
        Me.btnRistampaPPG.TabIndex = 20
        Me.btnRistampaPPG.Text = "RISTAMPA PERMESSO"
        Me.btnRistampaPPG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRistampaPPG.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.ppStampa)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.ppBtnAgg)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.ppProt)
        Me.GroupBox3.Controls.Add(Me.ppDatins)
        Me.GroupBox3.Controls.Add(Me.ppStato)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.ppStatoCod)
        Me.GroupBox3.Controls.Add(Me.nregpp)
        Me.GroupBox3.Controls.Add(Me.datregPP)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1041, 119)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Dati Permesso Provvisorio "
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button8.BackgroundImage = My.Resources.Resources.cercaomo
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 3
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(974, 82)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(55, 28)
        Me.Button8.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button8, "Visualizza numerazione registro")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(874, 63)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 17)
        Me.Label40.TabIndex = 58
        Me.Label40.Text = "DATA REGIS."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(358, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(0, 0)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(799, 63)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(62, 17)
        Me.Label44.TabIndex = 57
        Me.Label44.Text = "N° REG."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ppBtnAgg
        '
        Me.ppBtnAgg.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ppBtnAgg.BackgroundImage = My.Resources.Resources.aggiorna
        Me.ppBtnAgg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ppBtnAgg.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ppBtnAgg.FlatAppearance.BorderSize = 3
        Me.ppBtnAgg.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ppBtnAgg.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ppBtnAgg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ppBtnAgg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppBtnAgg.ForeColor = System.Drawing.Color.Black
        Me.ppBtnAgg.Location = New System.Drawing.Point(505, 70)
        Me.ppBtnAgg.Name = "ppBtnAgg"
        Me.ppBtnAgg.Size = New System.Drawing.Size(53, 40)
        Me.ppBtnAgg.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ppBtnAgg, "Aggiorna lo Stato della Richiesta")
        Me.ppBtnAgg.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(257, 64)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(186, 17)
        Me.Label68.TabIndex = 22
        Me.Label68.Text = "STATO DELLA RICHIESTA"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(15, 64)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(108, 17)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "PROTOCOLLO"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(149, 64)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(92, 17)
        Me.Label70.TabIndex = 41
        Me.Label70.Text = "INSERITA IL"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ppProt
        '
        Me.ppProt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppProt.Location = New System.Drawing.Point(18, 85)
        Me.ppProt.Mask = ">??######AA"
        Me.ppProt.Name = "ppProt"
        Me.ppProt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppProt.Size = New System.Drawing.Size(122, 25)
        Me.ppProt.TabIndex = 0
        '
        'ppStato
        '
        Me.ppStato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ppStato.DropDownWidth = 330
        Me.ppStato.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppStato.FormattingEnabled = True
        Me.ppStato.ItemHeight = 17
        Me.ppStato.Items.AddRange(New Object() {"******************", "INSERITA", "PAGAMENTO DA RIPETERE", "ANNULLATA", "ANNULLATO DA UP"})
        Me.ppStato.Location = New System.Drawing.Point(260, 85)
        Me.ppStato.Name = "ppStato"
        Me.ppStato.Size = New System.Drawing.Size(239, 25)
        Me.ppStato.TabIndex = 2
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(594, 63)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(169, 17)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "DATA ULTIMA STAMPA"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ppStatoCod
        '
        Me.ppStatoCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ppStatoCod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppStatoCod.FormattingEnabled = True
        Me.ppStatoCod.ItemHeight = 15
        Me.ppStatoCod.Items.AddRange(New Object() {"D", "I", "R", "N", "U"})
        Me.ppStatoCod.Location = New System.Drawing.Point(579, 18)
        Me.ppStatoCod.Name = "ppStatoCod"
        Me.ppStatoCod.Size = New System.Drawing.Size(282, 23)
        Me.ppStatoCod.TabIndex = 54
        Me.ppStatoCod.Visible = False
        '
        'btnCancPPG
        '
        Me.btnCancPPG.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCancPPG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCancPPG.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCancPPG.FlatAppearance.BorderSize = 3
        Me.btnCancPPG.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancPPG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCancPPG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancPPG.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancPPG.ForeColor = System.Drawing.Color.Black
        Me.btnCancPPG.Image = My.Resources.Resources.worldconn
        Me.btnCancPPG.Location = New System.Drawing.Point(711, 489)
        Me.btnCancPPG.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnCancPPG.Name = "btnCancPPG"
        Me.btnCancPPG.Size = New System.Drawing.Size(157, 63)
        Me.btnCancPPG.TabIndex = 19
        Me.btnCancPPG.Text = "CANCELLA RICHIESTA"
        Me.btnCancPPG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnCancPPG, "Invia la richiesta di Cancellazione del 'Permesso Provvisorio' e del relativo pro" &
        "tocollo")
        Me.btnCancPPG.UseVisualStyleBackColor = False
        '
        'btnVisPPG
        '
        Me.btnVisPPG.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVisPPG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnVisPPG.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVisPPG.FlatAppearance.BorderSize = 3
        Me.btnVisPPG.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnVisPPG.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVisPPG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisPPG.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisPPG.ForeColor = System.Drawing.Color.Black
        Me.btnVisPPG.Image = My.Resources.Resources.worldconn
        Me.btnVisPPG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVisPPG.Location = New System.Drawing.Point(529, 489)
        Me.btnVisPPG.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnVisPPG.Name = "btnVisPPG"
        Me.btnVisPPG.Size = New System.Drawing.Size(165, 63)
        Me.btnVisPPG.TabIndex = 18
        Me.btnVisPPG.Text = "VISUALIZZA RICHIESTA"
        Me.btnVisPPG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnVisPPG, "Visualizza la richiesta risultante al CED")
        Me.btnVisPPG.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Navy
        Me.GroupBox4.Controls.Add(Me.ppProvVis)
        Me.GroupBox4.Controls.Add(Me.response)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.ppDescrCM)
        Me.GroupBox4.Controls.Add(Me.Label65)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.ppDatVis)
        Me.GroupBox4.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Location = New System.Drawing.Point(6, 139)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1041, 133)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dati Patente e Visita Medica "
        '
        'ppProvVis
        '
        Me.ppProvVis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ppProvVis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppProvVis.FormattingEnabled = True
        Me.ppProvVis.IntegralHeight = False
        Me.ppProvVis.ItemHeight = 17
        Me.ppProvVis.Items.AddRange(New Object() {"***"})
        Me.ppProvVis.Location = New System.Drawing.Point(209, 98)
        Me.ppProvVis.Name = "ppProvVis"
        Me.ppProvVis.Size = New System.Drawing.Size(204, 25)
        Me.ppProvVis.TabIndex = 1
        '
        'response
        '
        Me.response.Location = New System.Drawing.Point(604, 16)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(255, 60)
        Me.response.TabIndex = 95
        Me.response.Text = ""
        Me.response.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = My.Resources.Resources.veremiss
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(871, 49)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 72)
        Me.Button1.TabIndex = 3
        Me.Button1.TabStop = False
        Me.Button1.Text = "VERIFICA EMISSIONE PROTOCOLLO"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.Button1, "Verifica se per l'utente sia già stato emesso un protocollo per 'Prima Fase' o 'Da" &
        " Ripetere'")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(207, 73)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(142, 17)
        Me.Label65.TabIndex = 94
        Me.Label65.Text = "PROVINCIA VISITA"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(441, 70)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(142, 17)
        Me.Label76.TabIndex = 72
        Me.Label76.Text = "DESCRIZIONE CML"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
    End Sub

End Class
