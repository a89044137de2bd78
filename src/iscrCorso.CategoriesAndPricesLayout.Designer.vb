Partial Class iscrCorso
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.CBpD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.CBpC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.ann1C.Name = "ann1C"
        Me.ann1C.Size = New System.Drawing.Size(50, 21)
        Me.ann1C.TabIndex = 74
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
        Me.ann3C1.TabIndex = 66
        Me.ann3C1.Tag = "6"
        Me.ann3C1.Visible = False
        '
        'dataC
        '
        Me.dataC.BackColor = System.Drawing.Color.Transparent
        Me.dataC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC.Location = New System.Drawing.Point(249, 203)
        Me.dataC.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC.Name = "dataC"
        Me.dataC.Size = New System.Drawing.Size(92, 21)
        Me.dataC.TabIndex = 73
        Me.dataC.Tag = "7"
        Me.dataC.Visible = False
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
        Me.ann5B1.TabIndex = 48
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
        Me.ann2C1.TabIndex = 65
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
        Me.ann3B.TabIndex = 56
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
        Me.ann1C1.TabIndex = 64
        Me.ann1C1.Tag = "6"
        Me.ann1C1.Visible = False
        '
        'dataC1
        '
        Me.dataC1.BackColor = System.Drawing.Color.Transparent
        Me.dataC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1.Location = New System.Drawing.Point(249, 179)
        Me.dataC1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1.Name = "dataC1"
        Me.dataC1.Size = New System.Drawing.Size(92, 21)
        Me.dataC1.TabIndex = 63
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
        Me.CBpC1.Location = New System.Drawing.Point(188, 180)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1.TabIndex = 61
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
        Me.ann2B.TabIndex = 55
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
        Me.ann4B1.TabIndex = 47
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
        Me.ann1B.TabIndex = 54
        Me.ann1B.Tag = "5"
        Me.ann1B.Visible = False
        '
        'CBpA
        '
        Me.CBpA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(188, 108)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(33, 20)
        Me.CBpA.TabIndex = 31
        Me.CBpA.Tag = "3"
        Me.CBpA.UseVisualStyleBackColor = False
        '
        'dataB
        '
        Me.dataB.BackColor = System.Drawing.Color.Transparent
        Me.dataB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB.Location = New System.Drawing.Point(249, 155)
        Me.dataB.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB.Name = "dataB"
        Me.dataB.Size = New System.Drawing.Size(92, 21)
        Me.dataB.TabIndex = 53
        Me.dataB.Tag = "5"
        Me.dataB.Visible = False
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
        Me.ann3B1.TabIndex = 46
        Me.ann3B1.Tag = "4"
        Me.ann3B1.Visible = False
        '
        'CBpB
        '
        Me.CBpB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(188, 156)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(33, 20)
        Me.CBpB.TabIndex = 51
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
        Me.ann2B1.TabIndex = 45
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
        Me.ann1B1.TabIndex = 44
        Me.ann1B1.Tag = "4"
        Me.ann1B1.Visible = False
        '
        'dataB1
        '
        Me.dataB1.BackColor = System.Drawing.Color.Transparent
        Me.dataB1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB1.Location = New System.Drawing.Point(249, 131)
        Me.dataB1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB1.Name = "dataB1"
        Me.dataB1.Size = New System.Drawing.Size(92, 21)
        Me.dataB1.TabIndex = 43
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
        Me.CBpA2.Location = New System.Drawing.Point(188, 84)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(33, 20)
        Me.CBpA2.TabIndex = 21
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
        Me.ann5A.TabIndex = 38
        Me.ann5A.Tag = "3"
        Me.ann5A.Visible = False
        '
        'CBpB1
        '
        Me.CBpB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(188, 132)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(33, 20)
        Me.CBpB1.TabIndex = 41
        Me.CBpB1.Tag = "4"
        Me.CBpB1.UseVisualStyleBackColor = False
        '
        'dataA
        '
        Me.dataA.BackColor = System.Drawing.Color.Transparent
        Me.dataA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA.Location = New System.Drawing.Point(249, 107)
        Me.dataA.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA.Name = "dataA"
        Me.dataA.Size = New System.Drawing.Size(92, 21)
        Me.dataA.TabIndex = 33
        Me.dataA.Tag = "3"
        Me.dataA.Visible = False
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
        Me.ann4A.TabIndex = 37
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
        Me.ann3A.TabIndex = 36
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
        Me.ann2A.TabIndex = 35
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
        Me.ann1A.TabIndex = 34
        Me.ann1A.Tag = "3"
        Me.ann1A.Visible = False
        '
        'dataA2
        '
        Me.dataA2.BackColor = System.Drawing.Color.Transparent
        Me.dataA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA2.Location = New System.Drawing.Point(249, 83)
        Me.dataA2.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA2.Name = "dataA2"
        Me.dataA2.Size = New System.Drawing.Size(92, 21)
        Me.dataA2.TabIndex = 23
        Me.dataA2.Tag = "2"
        Me.dataA2.Visible = False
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
        Me.ann5A2.TabIndex = 28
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
        Me.ann5A1.TabIndex = 18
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
        Me.ann4A2.TabIndex = 27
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
        Me.ann3A2.TabIndex = 26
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
        Me.ann4A1.TabIndex = 17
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
        Me.ann2A2.TabIndex = 25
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
        Me.ann5AM.TabIndex = 8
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
        Me.ann3A1.TabIndex = 16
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
        Me.ann4AM.TabIndex = 7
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
        Me.ann2A1.TabIndex = 15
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
        Me.ann1A1.TabIndex = 14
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
        Me.ann1A2.TabIndex = 24
        Me.ann1A2.Tag = "2"
        Me.ann1A2.Visible = False
        '
        'dataA1
        '
        Me.dataA1.BackColor = System.Drawing.Color.Transparent
        Me.dataA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA1.Location = New System.Drawing.Point(249, 59)
        Me.dataA1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA1.Name = "dataA1"
        Me.dataA1.Size = New System.Drawing.Size(92, 21)
        Me.dataA1.TabIndex = 13
        Me.dataA1.Tag = "1"
        Me.dataA1.Visible = False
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
        Me.ann3AM.TabIndex = 6
        Me.ann3AM.Tag = "0"
        Me.ann3AM.Visible = False
        '
        'CBpA1
        '
        Me.CBpA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(188, 60)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(33, 20)
        Me.CBpA1.TabIndex = 11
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
        Me.ann2AM.TabIndex = 5
        Me.ann2AM.Tag = "0"
        Me.ann2AM.Visible = False
        '
        'CBpAM
        '
        Me.CBpAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(188, 36)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(33, 20)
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
        Me.ann1AM.TabIndex = 4
        Me.ann1AM.Tag = "0"
        Me.ann1AM.Visible = False
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Yellow
        Me.Label59.Location = New System.Drawing.Point(733, 156)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(283, 46)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tPatPoss
        '
        Me.tPatPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatPoss.Location = New System.Drawing.Point(733, 202)
        Me.tPatPoss.LostFocusColor = System.Drawing.Color.White
        Me.tPatPoss.MaxLength = 35
        Me.tPatPoss.Multiline = True
        Me.tPatPoss.Name = "tPatPoss"
        Me.tPatPoss.ReadOnly = True
        Me.tPatPoss.Size = New System.Drawing.Size(283, 56)
        Me.tPatPoss.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Navy
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1053, 642)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "   Scheda Contabile   "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnImpPrezzi)
        Me.GroupBox1.Controls.Add(Me.txtidvariaz)
        Me.GroupBox1.Controls.Add(Me.btnAddPr)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btnModPr)
        Me.GroupBox1.Controls.Add(Me.btnDelPr)
        Me.GroupBox1.Controls.Add(Me.cmbCausaliCod)
        Me.GroupBox1.Controls.Add(Me.impoold)
        Me.GroupBox1.Controls.Add(Me.txtCausale)
        Me.GroupBox1.Controls.Add(Me.Label190)
        Me.GroupBox1.Controls.Add(Me.dataaccold)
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
        'btnImpPrezzi
        '
        Me.btnImpPrezzi.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnImpPrezzi.BackgroundImage = My.Resources.Resources.impprezzi
        Me.btnImpPrezzi.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnImpPrezzi.FlatAppearance.BorderSize = 3
        Me.btnImpPrezzi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnImpPrezzi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnImpPrezzi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImpPrezzi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImpPrezzi.ForeColor = System.Drawing.Color.Black
        Me.btnImpPrezzi.Location = New System.Drawing.Point(937, 533)
        Me.btnImpPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnImpPrezzi.Name = "btnImpPrezzi"
        Me.btnImpPrezzi.Size = New System.Drawing.Size(93, 81)
        Me.btnImpPrezzi.TabIndex = 6
        Me.btnImpPrezzi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnImpPrezzi.UseVisualStyleBackColor = False
        '
        'txtidvariaz
        '
        Me.txtidvariaz.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidvariaz.Location = New System.Drawing.Point(131, 468)
        Me.txtidvariaz.MaxLength = 10
        Me.txtidvariaz.Name = "txtidvariaz"
        Me.txtidvariaz.Size = New System.Drawing.Size(94, 26)
        Me.txtidvariaz.TabIndex = 310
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
        Me.btnAddPr.Location = New System.Drawing.Point(733, 378)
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
        Me.Panel2.Location = New System.Drawing.Point(10, 59)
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
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPrezzi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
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
    End Sub

End Class
