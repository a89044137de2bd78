Partial Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        'riccodtarga
        '
        Me.riccodtarga.AutoSize = True
        Me.riccodtarga.Location = New System.Drawing.Point(308, 575)
        Me.riccodtarga.Name = "riccodtarga"
        Me.riccodtarga.Size = New System.Drawing.Size(24, 28)
        Me.riccodtarga.TabIndex = 75
        Me.riccodtarga.Text = "0"
        Me.riccodtarga.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.riccodtarga.Visible = False
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Yellow
        Me.Label59.Location = New System.Drawing.Point(710, 156)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(306, 46)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tPatPoss
        '
        Me.tPatPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatPoss.Location = New System.Drawing.Point(710, 202)
        Me.tPatPoss.LostFocusColor = System.Drawing.Color.White
        Me.tPatPoss.MaxLength = 35
        Me.tPatPoss.Multiline = True
        Me.tPatPoss.Name = "tPatPoss"
        Me.tPatPoss.ReadOnly = True
        Me.tPatPoss.Size = New System.Drawing.Size(306, 56)
        Me.tPatPoss.TabIndex = 3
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
        Me.TabPage3.TabIndex = 2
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
        Me.GroupBox1.Controls.Add(Me.cmbCausaliCod)
        Me.GroupBox1.Controls.Add(Me.dataaccold)
        Me.GroupBox1.Controls.Add(Me.btnImpPrezzi)
        Me.GroupBox1.Controls.Add(Me.txtCausale)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label190)
        Me.GroupBox1.Controls.Add(Me.moti11)
        Me.GroupBox1.Controls.Add(Me.Label188)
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
        Me.txtidvariaz.Location = New System.Drawing.Point(131, 462)
        Me.txtidvariaz.MaxLength = 10
        Me.txtidvariaz.Name = "txtidvariaz"
        Me.txtidvariaz.Size = New System.Drawing.Size(94, 26)
        Me.txtidvariaz.TabIndex = 311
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
        Me.btnAddPr.Location = New System.Drawing.Point(733, 372)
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
        Me.Panel2.Location = New System.Drawing.Point(10, 53)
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPrezzi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDescr.DefaultCellStyle = DataGridViewCellStyle7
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.dgImp.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgImp.HeaderText = "IMPORTO"
        Me.dgImp.Name = "dgImp"
        Me.dgImp.ReadOnly = True
        Me.dgImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgImp.Width = 110
        '
        'dgMulti
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMulti.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgMulti.HeaderText = "TIPO DI ADDEBITO"
        Me.dgMulti.Name = "dgMulti"
        Me.dgMulti.ReadOnly = True
        Me.dgMulti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgMulti.Width = 310
        '
        'dgCompr
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCompr.DefaultCellStyle = DataGridViewCellStyle9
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
        Me.btnModPr.Location = New System.Drawing.Point(838, 372)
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
        Me.btnDelPr.Location = New System.Drawing.Point(943, 372)
        Me.btnDelPr.Name = "btnDelPr"
        Me.btnDelPr.Size = New System.Drawing.Size(81, 81)
        Me.btnDelPr.TabIndex = 3
        Me.btnDelPr.TabStop = False
        Me.btnDelPr.UseVisualStyleBackColor = False
        '
        'impoold
        '
        Me.impoold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.impoold.Location = New System.Drawing.Point(673, 540)
        Me.impoold.Name = "impoold"
        Me.impoold.Size = New System.Drawing.Size(94, 26)
        Me.impoold.TabIndex = 306
        Me.impoold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.impoold.Visible = False
        '
        'cmbCausaliCod
        '
        Me.cmbCausaliCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausaliCod.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCausaliCod.FormattingEnabled = True
        Me.cmbCausaliCod.Items.AddRange(New Object() {"", "AI", "AG", "CS", "AD", "AC", "AV", "AS"})
        Me.cmbCausaliCod.Location = New System.Drawing.Point(393, 583)
        Me.cmbCausaliCod.Name = "cmbCausaliCod"
        Me.cmbCausaliCod.Size = New System.Drawing.Size(395, 27)
        Me.cmbCausaliCod.TabIndex = 306
        Me.cmbCausaliCod.Visible = False
        '
        'dataaccold
        '
        Me.dataaccold.BackColor = System.Drawing.Color.Transparent
        Me.dataaccold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataaccold.Location = New System.Drawing.Point(777, 541)
        Me.dataaccold.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dataaccold.Name = "dataaccold"
        Me.dataaccold.Size = New System.Drawing.Size(109, 33)
        Me.dataaccold.TabIndex = 62
        Me.dataaccold.Visible = False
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
        Me.btnImpPrezzi.Location = New System.Drawing.Point(941, 530)
        Me.btnImpPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnImpPrezzi.Name = "btnImpPrezzi"
        Me.btnImpPrezzi.Size = New System.Drawing.Size(93, 81)
        Me.btnImpPrezzi.TabIndex = 28
        Me.btnImpPrezzi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnImpPrezzi.UseVisualStyleBackColor = False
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
        Me.txtCausale.TabIndex = 304
        Me.txtCausale.Visible = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(213, 537)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(624, 26)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "MOTIVO DELLA VARIAZIONE                                                                     "
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Yellow
        Me.Label190.Location = New System.Drawing.Point(42, 490)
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
        Me.moti11.Location = New System.Drawing.Point(217, 565)
        Me.moti11.LostFocusColor = System.Drawing.Color.White
        Me.moti11.MaxLength = 60
        Me.moti11.Name = "moti11"
        Me.moti11.Size = New System.Drawing.Size(620, 26)
        Me.moti11.TabIndex = 5
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(42, 537)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(116, 26)
        Me.Label188.TabIndex = 18
        Me.Label188.Text = "IMPORTO "
        '
        'cost11
        '
        Me.cost11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cost11.Location = New System.Drawing.Point(45, 565)
        Me.cost11.MaxLength = 10
        Me.cost11.Name = "cost11"
        Me.cost11.Size = New System.Drawing.Size(103, 26)
        Me.cost11.TabIndex = 4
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
        Me.tabPrivacy.TabIndex = 7
        Me.tabPrivacy.Text = " Privacy "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnNotaInf)
        Me.GroupBox3.Controls.Add(Me.privCb2no)
        Me.GroupBox3.Controls.Add(Me.privCb2ok)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.privCb1no)
        Me.GroupBox3.Controls.Add(Me.privCb1ok)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label30)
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
        Me.BtnNotaInf.Location = New System.Drawing.Point(465, 457)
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
        Me.privCb2no.Location = New System.Drawing.Point(445, 308)
        Me.privCb2no.Name = "privCb2no"
        Me.privCb2no.Size = New System.Drawing.Size(217, 32)
        Me.privCb2no.TabIndex = 3
        Me.privCb2no.Text = "Rifiuta il consenso"
        Me.privCb2no.UseVisualStyleBackColor = True
        '
        'privCb2ok
        '
        Me.privCb2ok.AutoSize = True
        Me.privCb2ok.Checked = True
        Me.privCb2ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb2ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb2ok.Location = New System.Drawing.Point(46, 300)
        Me.privCb2ok.Name = "privCb2ok"
        Me.privCb2ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb2ok.TabIndex = 2
        Me.privCb2ok.Text = "Conferisce il consenso"
        Me.privCb2ok.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(42, 240)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(591, 57)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Acconsente all'utillizzo della propria immagine su foto o video da utilizzare su s" &
    "iti o pagine internet di competenza dell'autoscuola"
        '
        'privCb1no
        '
        Me.privCb1no.AutoSize = True
        Me.privCb1no.Location = New System.Drawing.Point(445, 168)
        Me.privCb1no.Name = "privCb1no"
        Me.privCb1no.Size = New System.Drawing.Size(217, 32)
        Me.privCb1no.TabIndex = 1
        Me.privCb1no.Text = "Rifiuta il consenso"
        Me.privCb1no.UseVisualStyleBackColor = True
        '
        'privCb1ok
        '
        Me.privCb1ok.AutoSize = True
        Me.privCb1ok.Checked = True
        Me.privCb1ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb1ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb1ok.Location = New System.Drawing.Point(46, 160)
        Me.privCb1ok.Name = "privCb1ok"
        Me.privCb1ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb1ok.TabIndex = 0
        Me.privCb1ok.Text = "Conferisce il consenso"
        Me.privCb1ok.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(42, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(448, 26)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "CONSENSO AL TRATTAMENTO DEI DATI"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(42, 105)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(591, 56)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Acconsente di ricevere messaggi di cortesia (ad es. avviso scadenza patente, comu" &
    "nicazioni riguardo servizi dell'autoscuola o la propria iscrizione)"
        '
        'btmacconti
        '
        Me.btmacconti.Location = New System.Drawing.Point(832, 372)
        Me.btmacconti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btmacconti.Name = "btmacconti"
        Me.btmacconti.Size = New System.Drawing.Size(68, 68)
        Me.btmacconti.TabIndex = 12
        Me.btmacconti.Text = "ACCONTI"
        Me.btmacconti.UseVisualStyleBackColor = True
        Me.btmacconti.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Enabled = False
        Me.Label92.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(1683, 368)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(84, 17)
        Me.Label92.TabIndex = 72
        Me.Label92.Text = "INDIRIZZO"
        Me.Label92.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Enabled = False
        Me.Label91.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(2110, 368)
    End Sub

End Class
