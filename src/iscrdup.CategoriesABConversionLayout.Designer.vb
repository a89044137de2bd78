Partial Class iscrdup
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CBrC1.Tag = "6"
        Me.CBrC1.UseVisualStyleBackColor = false
        Me.dataC1.BackColor = System.Drawing.Color.Transparent
        Me.dataC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1.Location = New System.Drawing.Point(249, 179)
        Me.dataC1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1.Name = "dataC1"
        Me.dataC1.Size = New System.Drawing.Size(92, 21)
        Me.dataC1.TabIndex = 63
        Me.dataC1.Tag = "6"
        Me.dataC1.Visible = false
        Me.CBeB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBeB1.BackColor = System.Drawing.Color.Transparent
        Me.CBeB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeB1.ForeColor = System.Drawing.Color.Navy
        Me.CBeB1.Location = New System.Drawing.Point(607, 132)
        Me.CBeB1.Name = "CBeB1"
        Me.CBeB1.Size = New System.Drawing.Size(31, 20)
        Me.CBeB1.TabIndex = 49
        Me.CBeB1.Tag = "4"
        Me.CBeB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB1.UseVisualStyleBackColor = false
        Me.CBeB1.Visible = false
        Me.CBpC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(188, 180)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1.TabIndex = 61
        Me.CBpC1.Tag = "6"
        Me.CBpC1.UseVisualStyleBackColor = false
        Me.ann2B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B.FormattingEnabled = true
        Me.ann2B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2B.Location = New System.Drawing.Point(395, 155)
        Me.ann2B.Name = "ann2B"
        Me.ann2B.Size = New System.Drawing.Size(50, 21)
        Me.ann2B.TabIndex = 55
        Me.ann2B.Tag = "5"
        Me.ann2B.Visible = false
        Me.ann4B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B1.FormattingEnabled = true
        Me.ann4B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4B1.Location = New System.Drawing.Point(501, 131)
        Me.ann4B1.Name = "ann4B1"
        Me.ann4B1.Size = New System.Drawing.Size(50, 21)
        Me.ann4B1.TabIndex = 47
        Me.ann4B1.Tag = "4"
        Me.ann4B1.Visible = false
        Me.ann1B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1B.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B.FormattingEnabled = true
        Me.ann1B.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "96", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1B.Location = New System.Drawing.Point(342, 155)
        Me.ann1B.Name = "ann1B"
        Me.ann1B.Size = New System.Drawing.Size(50, 21)
        Me.ann1B.TabIndex = 54
        Me.ann1B.Tag = "5"
        Me.ann1B.Visible = false
        Me.CBpA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpA.BackColor = System.Drawing.Color.Transparent
        Me.CBpA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA.Location = New System.Drawing.Point(188, 108)
        Me.CBpA.Name = "CBpA"
        Me.CBpA.Size = New System.Drawing.Size(33, 20)
        Me.CBpA.TabIndex = 31
        Me.CBpA.Tag = "3"
        Me.CBpA.UseVisualStyleBackColor = false
        Me.dataB.BackColor = System.Drawing.Color.Transparent
        Me.dataB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB.Location = New System.Drawing.Point(249, 155)
        Me.dataB.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB.Name = "dataB"
        Me.dataB.Size = New System.Drawing.Size(92, 21)
        Me.dataB.TabIndex = 53
        Me.dataB.Tag = "5"
        Me.dataB.Visible = false
        Me.ann3B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B1.FormattingEnabled = true
        Me.ann3B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3B1.Location = New System.Drawing.Point(448, 131)
        Me.ann3B1.Name = "ann3B1"
        Me.ann3B1.Size = New System.Drawing.Size(50, 21)
        Me.ann3B1.TabIndex = 46
        Me.ann3B1.Tag = "4"
        Me.ann3B1.Visible = false
        Me.CBrB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBrB.BackColor = System.Drawing.Color.Transparent
        Me.CBrB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrB.Enabled = false
        Me.CBrB.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrB.Location = New System.Drawing.Point(126, 156)
        Me.CBrB.Name = "CBrB"
        Me.CBrB.Size = New System.Drawing.Size(34, 20)
        Me.CBrB.TabIndex = 50
        Me.CBrB.Tag = "5"
        Me.CBrB.UseVisualStyleBackColor = false
        Me.CBrA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBrA.BackColor = System.Drawing.Color.Transparent
        Me.CBrA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrA.Enabled = false
        Me.CBrA.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrA.Location = New System.Drawing.Point(126, 108)
        Me.CBrA.Name = "CBrA"
        Me.CBrA.Size = New System.Drawing.Size(34, 20)
        Me.CBrA.TabIndex = 30
        Me.CBrA.Tag = "3"
        Me.CBrA.UseVisualStyleBackColor = false
        Me.CBpB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpB.BackColor = System.Drawing.Color.Transparent
        Me.CBpB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB.Location = New System.Drawing.Point(188, 156)
        Me.CBpB.Name = "CBpB"
        Me.CBpB.Size = New System.Drawing.Size(33, 20)
        Me.CBpB.TabIndex = 51
        Me.CBpB.Tag = "5"
        Me.CBpB.UseVisualStyleBackColor = false
        Me.ann2B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B1.FormattingEnabled = true
        Me.ann2B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2B1.Location = New System.Drawing.Point(395, 131)
        Me.ann2B1.Name = "ann2B1"
        Me.ann2B1.Size = New System.Drawing.Size(50, 21)
        Me.ann2B1.TabIndex = 45
        Me.ann2B1.Tag = "4"
        Me.ann2B1.Visible = false
        Me.ann1B1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1B1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B1.FormattingEnabled = true
        Me.ann1B1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1B1.Location = New System.Drawing.Point(342, 131)
        Me.ann1B1.Name = "ann1B1"
        Me.ann1B1.Size = New System.Drawing.Size(50, 21)
        Me.ann1B1.TabIndex = 44
        Me.ann1B1.Tag = "4"
        Me.ann1B1.Visible = false
        Me.CBeA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBeA.BackColor = System.Drawing.Color.Transparent
        Me.CBeA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA.ForeColor = System.Drawing.Color.Navy
        Me.CBeA.Location = New System.Drawing.Point(607, 108)
        Me.CBeA.Name = "CBeA"
        Me.CBeA.Size = New System.Drawing.Size(31, 20)
        Me.CBeA.TabIndex = 39
        Me.CBeA.Tag = "3"
        Me.CBeA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA.UseVisualStyleBackColor = false
        Me.CBeA.Visible = false
        Me.dataB1.BackColor = System.Drawing.Color.Transparent
        Me.dataB1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB1.Location = New System.Drawing.Point(249, 131)
        Me.dataB1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB1.Name = "dataB1"
        Me.dataB1.Size = New System.Drawing.Size(92, 21)
        Me.dataB1.TabIndex = 43
        Me.dataB1.Tag = "4"
        Me.dataB1.Visible = false
        Me.CBpA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpA2.BackColor = System.Drawing.Color.Transparent
        Me.CBpA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA2.Location = New System.Drawing.Point(188, 84)
        Me.CBpA2.Name = "CBpA2"
        Me.CBpA2.Size = New System.Drawing.Size(33, 20)
        Me.CBpA2.TabIndex = 21
        Me.CBpA2.Tag = "2"
        Me.CBpA2.UseVisualStyleBackColor = false
        Me.CBrB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBrB1.BackColor = System.Drawing.Color.Transparent
        Me.CBrB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrB1.Enabled = false
        Me.CBrB1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrB1.Location = New System.Drawing.Point(126, 132)
        Me.CBrB1.Name = "CBrB1"
        Me.CBrB1.Size = New System.Drawing.Size(34, 20)
        Me.CBrB1.TabIndex = 40
        Me.CBrB1.Tag = "4"
        Me.CBrB1.UseVisualStyleBackColor = false
        Me.ann5A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A.FormattingEnabled = true
        Me.ann5A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5A.Location = New System.Drawing.Point(554, 107)
        Me.ann5A.Name = "ann5A"
        Me.ann5A.Size = New System.Drawing.Size(50, 21)
        Me.ann5A.TabIndex = 38
        Me.ann5A.Tag = "3"
        Me.ann5A.Visible = false
        Me.CBpB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpB1.BackColor = System.Drawing.Color.Transparent
        Me.CBpB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpB1.Location = New System.Drawing.Point(188, 132)
        Me.CBpB1.Name = "CBpB1"
        Me.CBpB1.Size = New System.Drawing.Size(33, 20)
        Me.CBpB1.TabIndex = 41
        Me.CBpB1.Tag = "4"
        Me.CBpB1.UseVisualStyleBackColor = false
        Me.dataA.BackColor = System.Drawing.Color.Transparent
        Me.dataA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA.Location = New System.Drawing.Point(249, 107)
        Me.dataA.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA.Name = "dataA"
        Me.dataA.Size = New System.Drawing.Size(92, 21)
        Me.dataA.TabIndex = 33
        Me.dataA.Tag = "3"
        Me.dataA.Visible = false
        Me.CBrA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBrA2.BackColor = System.Drawing.Color.Transparent
        Me.CBrA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrA2.Enabled = false
        Me.CBrA2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrA2.Location = New System.Drawing.Point(126, 84)
        Me.CBrA2.Name = "CBrA2"
        Me.CBrA2.Size = New System.Drawing.Size(34, 20)
        Me.CBrA2.TabIndex = 20
        Me.CBrA2.Tag = "2"
        Me.CBrA2.UseVisualStyleBackColor = false
        Me.ann4A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A.FormattingEnabled = true
        Me.ann4A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4A.Location = New System.Drawing.Point(501, 107)
        Me.ann4A.Name = "ann4A"
        Me.ann4A.Size = New System.Drawing.Size(50, 21)
        Me.ann4A.TabIndex = 37
        Me.ann4A.Tag = "3"
        Me.ann4A.Visible = false
        Me.ann3A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A.FormattingEnabled = true
        Me.ann3A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3A.Location = New System.Drawing.Point(448, 107)
        Me.ann3A.Name = "ann3A"
        Me.ann3A.Size = New System.Drawing.Size(50, 21)
        Me.ann3A.TabIndex = 36
        Me.ann3A.Tag = "3"
        Me.ann3A.Visible = false
        Me.CBeA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBeA2.BackColor = System.Drawing.Color.Transparent
        Me.CBeA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA2.ForeColor = System.Drawing.Color.Navy
        Me.CBeA2.Location = New System.Drawing.Point(607, 84)
        Me.CBeA2.Name = "CBeA2"
        Me.CBeA2.Size = New System.Drawing.Size(31, 20)
        Me.CBeA2.TabIndex = 29
        Me.CBeA2.Tag = "2"
        Me.CBeA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA2.UseVisualStyleBackColor = false
        Me.CBeA2.Visible = false
        Me.ann2A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A.FormattingEnabled = true
        Me.ann2A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2A.Location = New System.Drawing.Point(395, 107)
        Me.ann2A.Name = "ann2A"
        Me.ann2A.Size = New System.Drawing.Size(50, 21)
        Me.ann2A.TabIndex = 35
        Me.ann2A.Tag = "3"
        Me.ann2A.Visible = false
        Me.CBeA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBeA1.BackColor = System.Drawing.Color.Transparent
        Me.CBeA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA1.ForeColor = System.Drawing.Color.Navy
        Me.CBeA1.Location = New System.Drawing.Point(607, 60)
        Me.CBeA1.Name = "CBeA1"
        Me.CBeA1.Size = New System.Drawing.Size(31, 20)
        Me.CBeA1.TabIndex = 19
        Me.CBeA1.Tag = "1"
        Me.CBeA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA1.UseVisualStyleBackColor = false
        Me.CBeA1.Visible = false
        Me.CBeAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBeAM.BackColor = System.Drawing.Color.Transparent
        Me.CBeAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeAM.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeAM.ForeColor = System.Drawing.Color.Navy
        Me.CBeAM.Location = New System.Drawing.Point(607, 36)
        Me.CBeAM.Name = "CBeAM"
        Me.CBeAM.Size = New System.Drawing.Size(31, 20)
        Me.CBeAM.TabIndex = 9
        Me.CBeAM.Tag = "0"
        Me.CBeAM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeAM.UseVisualStyleBackColor = false
        Me.CBeAM.Visible = false
        Me.ann1A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1A.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A.FormattingEnabled = true
        Me.ann1A.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1A.Location = New System.Drawing.Point(342, 107)
        Me.ann1A.Name = "ann1A"
        Me.ann1A.Size = New System.Drawing.Size(50, 21)
        Me.ann1A.TabIndex = 34
        Me.ann1A.Tag = "3"
        Me.ann1A.Visible = false
        Me.dataA2.BackColor = System.Drawing.Color.Transparent
        Me.dataA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA2.Location = New System.Drawing.Point(249, 83)
        Me.dataA2.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA2.Name = "dataA2"
        Me.dataA2.Size = New System.Drawing.Size(92, 21)
        Me.dataA2.TabIndex = 23
        Me.dataA2.Tag = "2"
        Me.dataA2.Visible = false
        Me.ann5A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A2.FormattingEnabled = true
        Me.ann5A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5A2.Location = New System.Drawing.Point(554, 83)
        Me.ann5A2.Name = "ann5A2"
        Me.ann5A2.Size = New System.Drawing.Size(50, 21)
        Me.ann5A2.TabIndex = 28
        Me.ann5A2.Tag = "2"
        Me.ann5A2.Visible = false
        Me.ann5A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A1.FormattingEnabled = true
        Me.ann5A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5A1.Location = New System.Drawing.Point(554, 59)
        Me.ann5A1.Name = "ann5A1"
        Me.ann5A1.Size = New System.Drawing.Size(50, 21)
        Me.ann5A1.TabIndex = 18
        Me.ann5A1.Tag = "1"
        Me.ann5A1.Visible = false
        Me.ann4A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A2.FormattingEnabled = true
        Me.ann4A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4A2.Location = New System.Drawing.Point(501, 83)
        Me.ann4A2.Name = "ann4A2"
        Me.ann4A2.Size = New System.Drawing.Size(50, 21)
        Me.ann4A2.TabIndex = 27
        Me.ann4A2.Tag = "2"
        Me.ann4A2.Visible = false
        Me.ann3A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A2.FormattingEnabled = true
        Me.ann3A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3A2.Location = New System.Drawing.Point(448, 83)
        Me.ann3A2.Name = "ann3A2"
        Me.ann3A2.Size = New System.Drawing.Size(50, 21)
        Me.ann3A2.TabIndex = 26
        Me.ann3A2.Tag = "2"
        Me.ann3A2.Visible = false
        Me.ann4A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A1.FormattingEnabled = true
        Me.ann4A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4A1.Location = New System.Drawing.Point(501, 59)
        Me.ann4A1.Name = "ann4A1"
        Me.ann4A1.Size = New System.Drawing.Size(50, 21)
        Me.ann4A1.TabIndex = 17
        Me.ann4A1.Tag = "1"
        Me.ann4A1.Visible = false
        Me.ann2A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A2.FormattingEnabled = true
        Me.ann2A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2A2.Location = New System.Drawing.Point(395, 83)
        Me.ann2A2.Name = "ann2A2"
        Me.ann2A2.Size = New System.Drawing.Size(50, 21)
        Me.ann2A2.TabIndex = 25
        Me.ann2A2.Tag = "2"
        Me.ann2A2.Visible = false
        Me.ann5AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5AM.FormattingEnabled = true
        Me.ann5AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5AM.Location = New System.Drawing.Point(554, 35)
        Me.ann5AM.Name = "ann5AM"
        Me.ann5AM.Size = New System.Drawing.Size(50, 21)
        Me.ann5AM.TabIndex = 8
        Me.ann5AM.Tag = "0"
        Me.ann5AM.Visible = false
        Me.ann3A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A1.FormattingEnabled = true
        Me.ann3A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3A1.Location = New System.Drawing.Point(448, 59)
        Me.ann3A1.Name = "ann3A1"
        Me.ann3A1.Size = New System.Drawing.Size(50, 21)
        Me.ann3A1.TabIndex = 16
        Me.ann3A1.Tag = "1"
        Me.ann3A1.Visible = false
        Me.ann4AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann4AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4AM.FormattingEnabled = true
        Me.ann4AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann4AM.Location = New System.Drawing.Point(501, 35)
        Me.ann4AM.Name = "ann4AM"
        Me.ann4AM.Size = New System.Drawing.Size(50, 21)
        Me.ann4AM.TabIndex = 7
        Me.ann4AM.Tag = "0"
        Me.ann4AM.Visible = false
        Me.ann2A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A1.FormattingEnabled = true
        Me.ann2A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2A1.Location = New System.Drawing.Point(395, 59)
        Me.ann2A1.Name = "ann2A1"
        Me.ann2A1.Size = New System.Drawing.Size(50, 21)
        Me.ann2A1.TabIndex = 15
        Me.ann2A1.Tag = "1"
        Me.ann2A1.Visible = false
        Me.ann1A1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1A1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A1.FormattingEnabled = true
        Me.ann1A1.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1A1.Location = New System.Drawing.Point(342, 59)
        Me.ann1A1.Name = "ann1A1"
        Me.ann1A1.Size = New System.Drawing.Size(50, 21)
        Me.ann1A1.TabIndex = 14
        Me.ann1A1.Tag = "1"
        Me.ann1A1.Visible = false
        Me.ann1A2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1A2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A2.FormattingEnabled = true
        Me.ann1A2.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1A2.Location = New System.Drawing.Point(342, 83)
        Me.ann1A2.Name = "ann1A2"
        Me.ann1A2.Size = New System.Drawing.Size(50, 21)
        Me.ann1A2.TabIndex = 24
        Me.ann1A2.Tag = "2"
        Me.ann1A2.Visible = false
        Me.CBrA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBrA1.BackColor = System.Drawing.Color.Transparent
        Me.CBrA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrA1.Enabled = false
        Me.CBrA1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrA1.Location = New System.Drawing.Point(126, 60)
        Me.CBrA1.Name = "CBrA1"
        Me.CBrA1.Size = New System.Drawing.Size(34, 20)
        Me.CBrA1.TabIndex = 10
        Me.CBrA1.Tag = "1"
        Me.CBrA1.UseVisualStyleBackColor = false
        Me.dataA1.BackColor = System.Drawing.Color.Transparent
        Me.dataA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA1.Location = New System.Drawing.Point(249, 59)
        Me.dataA1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA1.Name = "dataA1"
        Me.dataA1.Size = New System.Drawing.Size(92, 21)
        Me.dataA1.TabIndex = 13
        Me.dataA1.Tag = "1"
        Me.dataA1.Visible = false
        Me.ann3AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3AM.FormattingEnabled = true
        Me.ann3AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3AM.Location = New System.Drawing.Point(448, 35)
        Me.ann3AM.Name = "ann3AM"
        Me.ann3AM.Size = New System.Drawing.Size(50, 21)
        Me.ann3AM.TabIndex = 6
        Me.ann3AM.Tag = "0"
        Me.ann3AM.Visible = false
        Me.CBpA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpA1.BackColor = System.Drawing.Color.Transparent
        Me.CBpA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpA1.Location = New System.Drawing.Point(188, 60)
        Me.CBpA1.Name = "CBpA1"
        Me.CBpA1.Size = New System.Drawing.Size(33, 20)
        Me.CBpA1.TabIndex = 11
        Me.CBpA1.Tag = "1"
        Me.CBpA1.UseVisualStyleBackColor = false
        Me.ann2AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2AM.FormattingEnabled = true
        Me.ann2AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2AM.Location = New System.Drawing.Point(395, 35)
        Me.ann2AM.Name = "ann2AM"
        Me.ann2AM.Size = New System.Drawing.Size(50, 21)
        Me.ann2AM.TabIndex = 5
        Me.ann2AM.Tag = "0"
        Me.ann2AM.Visible = false
        Me.CBrAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBrAM.BackColor = System.Drawing.Color.Transparent
        Me.CBrAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrAM.Enabled = false
        Me.CBrAM.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrAM.Location = New System.Drawing.Point(126, 36)
        Me.CBrAM.Name = "CBrAM"
        Me.CBrAM.Size = New System.Drawing.Size(34, 20)
        Me.CBrAM.TabIndex = 0
        Me.CBrAM.Tag = "0"
        Me.CBrAM.UseVisualStyleBackColor = false
        Me.CBpAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.CBpAM.BackColor = System.Drawing.Color.Transparent
        Me.CBpAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpAM.Location = New System.Drawing.Point(188, 36)
        Me.CBpAM.Name = "CBpAM"
        Me.CBpAM.Size = New System.Drawing.Size(33, 20)
        Me.CBpAM.TabIndex = 1
        Me.CBpAM.Tag = "0"
        Me.CBpAM.UseVisualStyleBackColor = false
        Me.ann1AM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1AM.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1AM.FormattingEnabled = true
        Me.ann1AM.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1AM.Location = New System.Drawing.Point(342, 35)
        Me.ann1AM.Name = "ann1AM"
        Me.ann1AM.Size = New System.Drawing.Size(50, 21)
        Me.ann1AM.TabIndex = 4
        Me.ann1AM.Tag = "0"
        Me.ann1AM.Visible = false
        Me.ncqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqccard.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncqccard.Location = New System.Drawing.Point(14, 56)
        Me.ncqccard.LostFocusColor = System.Drawing.Color.White
        Me.ncqccard.MaxLength = 10
        Me.ncqccard.Name = "ncqccard"
        Me.ncqccard.Size = New System.Drawing.Size(117, 25)
        Me.ncqccard.TabIndex = 0
        Me.panConv.Controls.Add(Me.Label103)
        Me.panConv.Controls.Add(Me.StaestC)
        Me.panConv.Controls.Add(Me.Label75)
        Me.panConv.Controls.Add(Me.NpatEst)
        Me.panConv.Controls.Add(Me.Label2)
        Me.panConv.Controls.Add(Me.scadPatEst)
        Me.panConv.Controls.Add(Me.Label34)
        Me.panConv.Location = New System.Drawing.Point(11, 174)
        Me.panConv.Name = "panConv"
        Me.panConv.Size = New System.Drawing.Size(349, 188)
        Me.panConv.TabIndex = 4
        Me.panConv.Visible = false
        Me.Label103.AutoSize = true
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Yellow
        Me.Label103.Location = New System.Drawing.Point(3, 12)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(268, 19)
        Me.Label103.TabIndex = 119
        Me.Label103.Text = " DATI PATENTE DA CONVERTIRE"
        Me.StaestC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StaestC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StaestC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StaestC.FormattingEnabled = true
        Me.StaestC.ItemHeight = 17
        Me.StaestC.Items.AddRange(New Object() {"*** SELEZIONARE STATO RILASCIO ***"})
        Me.StaestC.Location = New System.Drawing.Point(6, 154)
        Me.StaestC.Name = "StaestC"
        Me.StaestC.Size = New System.Drawing.Size(333, 25)
        Me.StaestC.TabIndex = 2
        Me.Label75.AutoSize = true
        Me.Label75.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(6, 134)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(206, 17)
        Me.Label75.TabIndex = 61
        Me.Label75.Text = "STATO ESTERO DI RILASCIO"
        Me.NpatEst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NpatEst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NpatEst.GotFocusColor = System.Drawing.Color.Yellow
        Me.NpatEst.Location = New System.Drawing.Point(6, 78)
        Me.NpatEst.LostFocusColor = System.Drawing.Color.White
        Me.NpatEst.MaxLength = 25
        Me.NpatEst.Name = "NpatEst"
        Me.NpatEst.Size = New System.Drawing.Size(195, 25)
        Me.NpatEst.TabIndex = 0
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(236, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 17)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "SCADENZA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.scadPatEst.BackColor = System.Drawing.Color.Transparent
        Me.scadPatEst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadPatEst.Location = New System.Drawing.Point(239, 78)
        Me.scadPatEst.Margin = New System.Windows.Forms.Padding(6)
        Me.scadPatEst.Name = "scadPatEst"
        Me.scadPatEst.Size = New System.Drawing.Size(100, 28)
        Me.scadPatEst.TabIndex = 1
        Me.Label34.AutoSize = true
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(26, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(157, 17)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "N°. PATENTE ESTERA"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pandupl.Controls.Add(Me.dInizio)
        Me.pandupl.Controls.Add(Me.Label97)
        Me.pandupl.Controls.Add(Me.dComun)
        Me.pandupl.Controls.Add(Me.Label101)
        Me.pandupl.Controls.Add(Me.cbdecreto)
        Me.pandupl.Controls.Add(Me.Label55)
        Me.pandupl.Controls.Add(Me.cbModulo)
        Me.pandupl.Controls.Add(Me.Label56)
        Me.pandupl.Controls.Add(Me.tipcqcrich)
        Me.pandupl.Controls.Add(Me.Label129)
        Me.pandupl.Controls.Add(Me.Label151)
        Me.pandupl.Controls.Add(Me.tipcorso)
        Me.pandupl.Controls.Add(Me.provcorso)
        Me.pandupl.Controls.Add(Me.Label145)
        Me.pandupl.Controls.Add(Me.datfincorso)
        Me.pandupl.Controls.Add(Me.Label123)
        Me.pandupl.Controls.Add(Me.autcorso)
        Me.pandupl.Controls.Add(Me.Label126)
        Me.pandupl.Location = New System.Drawing.Point(8, 141)
        Me.pandupl.Name = "pandupl"
        Me.pandupl.Size = New System.Drawing.Size(358, 284)
        Me.pandupl.TabIndex = 4
        Me.dInizio.BackColor = System.Drawing.Color.Transparent
        Me.dInizio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dInizio.ForeColor = System.Drawing.Color.Black
        Me.dInizio.Location = New System.Drawing.Point(130, 188)
        Me.dInizio.Margin = New System.Windows.Forms.Padding(6)
        Me.dInizio.Name = "dInizio"
        Me.dInizio.Size = New System.Drawing.Size(93, 26)
        Me.dInizio.TabIndex = 6
        Me.Label97.AutoSize = true
        Me.Label97.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(127, 171)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(96, 17)
        Me.Label97.TabIndex = 143
        Me.Label97.Text = "DATA INIZIO"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.dComun.BackColor = System.Drawing.Color.Transparent
        Me.dComun.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dComun.ForeColor = System.Drawing.Color.Black
        Me.dComun.Location = New System.Drawing.Point(6, 188)
        Me.dComun.Margin = New System.Windows.Forms.Padding(6)
        Me.dComun.Name = "dComun"
        Me.dComun.Size = New System.Drawing.Size(99, 27)
        Me.dComun.TabIndex = 5
        Me.Label101.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(0, 153)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(110, 35)
        Me.Label101.TabIndex = 142
        Me.Label101.Text = "DATA COMUNICAZ."
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cbdecreto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbdecreto.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdecreto.FormattingEnabled = true
        Me.cbdecreto.IntegralHeight = false
        Me.cbdecreto.ItemHeight = 17
        Me.cbdecreto.Items.AddRange(New Object() {"**SELEZIONA**", "SI", "NO"})
        Me.cbdecreto.Location = New System.Drawing.Point(220, 117)
        Me.cbdecreto.Name = "cbdecreto"
        Me.cbdecreto.Size = New System.Drawing.Size(127, 25)
        Me.cbdecreto.TabIndex = 4
        Me.Label55.AutoSize = true
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(217, 99)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(136, 17)
        Me.Label55.TabIndex = 139
        Me.Label55.Text = "NUOVO DECRETO"
        Me.cbModulo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModulo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModulo.FormattingEnabled = true
        Me.cbModulo.IntegralHeight = false
        Me.cbModulo.ItemHeight = 17
        Me.cbModulo.Items.AddRange(New Object() {"**SELEZIONA**", "INTEGRALE"})
        Me.cbModulo.Location = New System.Drawing.Point(8, 249)
        Me.cbModulo.Name = "cbModulo"
        Me.cbModulo.Size = New System.Drawing.Size(139, 25)
        Me.cbModulo.TabIndex = 8
        Me.Label56.AutoSize = true
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(5, 230)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(112, 17)
        Me.Label56.TabIndex = 138
        Me.Label56.Text = "TIPO MODULO"
        Me.tipcqcrich.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipcqcrich.DropDownWidth = 130
        Me.tipcqcrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipcqcrich.FormattingEnabled = true
        Me.tipcqcrich.IntegralHeight = false
        Me.tipcqcrich.ItemHeight = 17
        Me.tipcqcrich.Items.AddRange(New Object() {"** Selez. **", "MERCI", "PERSONE", "MERCI E PERSONE"})
        Me.tipcqcrich.Location = New System.Drawing.Point(8, 55)
        Me.tipcqcrich.Name = "tipcqcrich"
        Me.tipcqcrich.Size = New System.Drawing.Size(188, 25)
        Me.tipcqcrich.TabIndex = 0
        Me.Label129.AutoSize = true
        Me.Label129.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(6, 38)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(158, 17)
        Me.Label129.TabIndex = 121
        Me.Label129.Text = "TIPO CQC RICHIESTA"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label151.AutoSize = true
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Times New Roman", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Yellow
        Me.Label151.Location = New System.Drawing.Point(3, 7)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(192, 19)
        Me.Label151.TabIndex = 118
        Me.Label151.Text = " DATI DEL CORSO CQC"
        Me.tipcorso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipcorso.FormattingEnabled = true
        Me.tipcorso.IntegralHeight = false
        Me.tipcorso.ItemHeight = 17
        Me.tipcorso.Items.AddRange(New Object() {"***", "LUNGO", "BREVE", "PERIODICO"})
        Me.tipcorso.Location = New System.Drawing.Point(219, 55)
        Me.tipcorso.Name = "tipcorso"
        Me.tipcorso.Size = New System.Drawing.Size(118, 25)
        Me.tipcorso.TabIndex = 1
        Me.provcorso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provcorso.FormattingEnabled = true
        Me.provcorso.IntegralHeight = false
        Me.provcorso.ItemHeight = 17
        Me.provcorso.Location = New System.Drawing.Point(133, 117)
        Me.provcorso.Name = "provcorso"
        Me.provcorso.Size = New System.Drawing.Size(61, 25)
        Me.provcorso.TabIndex = 3
        Me.Label145.AutoSize = true
        Me.Label145.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(218, 38)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(96, 17)
        Me.Label145.TabIndex = 117
        Me.Label145.Text = "TIPO CORSO"
        Me.datfincorso.BackColor = System.Drawing.Color.Transparent
        Me.datfincorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datfincorso.ForeColor = System.Drawing.Color.Black
        Me.datfincorso.Location = New System.Drawing.Point(255, 188)
        Me.datfincorso.Margin = New System.Windows.Forms.Padding(6)
        Me.datfincorso.Name = "datfincorso"
        Me.datfincorso.Size = New System.Drawing.Size(95, 36)
        Me.datfincorso.TabIndex = 7
        Me.Label123.AutoSize = true
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(260, 170)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(83, 17)
        Me.Label123.TabIndex = 116
        Me.Label123.Text = "DATA FINE"
        Me.autcorso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.autcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autcorso.GotFocusColor = System.Drawing.Color.Yellow
        Me.autcorso.Location = New System.Drawing.Point(9, 117)
        Me.autcorso.LostFocusColor = System.Drawing.Color.White
        Me.autcorso.MaxLength = 4
        Me.autcorso.Name = "autcorso"
        Me.autcorso.Size = New System.Drawing.Size(72, 25)
        Me.autcorso.TabIndex = 2
        Me.Label126.AutoSize = true
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(5, 99)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(193, 17)
        Me.Label126.TabIndex = 115
        Me.Label126.Text = "COD. AUT. e PROV. CORSO"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage2.BackColor = System.Drawing.Color.Navy
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupProtRinn)
        Me.TabPage2.Controls.Add(Me.GroupMedico)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1053, 642)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "   Certificato Medico    "
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.btnRCM)
        Me.GroupBox4.Controls.Add(Me.btnVCM)
        Me.GroupBox4.Controls.Add(Me.btnCCM)
        Me.GroupBox4.Controls.Add(Me.btnPF)
        Me.GroupBox4.Controls.Add(Me.btnMSF)
        Me.GroupBox4.Controls.Add(Me.btnMPF)
        Me.GroupBox4.Controls.Add(Me.btnSF)
        Me.GroupBox4.Controls.Add(Me.btnMFF)
        Me.GroupBox4.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Location = New System.Drawing.Point(5, 539)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1041, 100)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = " Opzioni Trasmissione Certificato Medico "
        Me.btnRCM.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnRCM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRCM.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRCM.FlatAppearance.BorderSize = 3
        Me.btnRCM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.btnRCM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnRCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRCM.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRCM.ForeColor = System.Drawing.Color.Black
        Me.btnRCM.Image = My.Resources.Resources.worldconn
        Me.btnRCM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRCM.Location = New System.Drawing.Point(881, 36)
        Me.btnRCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnRCM.Name = "btnRCM"
        Me.btnRCM.Size = New System.Drawing.Size(154, 58)
        Me.btnRCM.TabIndex = 97
        Me.btnRCM.Text = "STAMPA RICEVUTA"
        Me.btnRCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnRCM, "Effettua la stampa della ricevuta o del 'Certificato Medico' in funzione dello 'S"& _ 
                "tato Richiesta'")
        Me.btnRCM.UseVisualStyleBackColor = false
        Me.btnVCM.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVCM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnVCM.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVCM.FlatAppearance.BorderSize = 3
        Me.btnVCM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.btnVCM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnVCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVCM.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVCM.ForeColor = System.Drawing.Color.Black
        Me.btnVCM.Image = My.Resources.Resources.worldconn
        Me.btnVCM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVCM.Location = New System.Drawing.Point(521, 36)
        Me.btnVCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnVCM.Name = "btnVCM"
        Me.btnVCM.Size = New System.Drawing.Size(165, 58)
        Me.btnVCM.TabIndex = 94
        Me.btnVCM.Text = "VISUALIZZA RICHIESTA"
        Me.btnVCM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnVCM, "Visualizza il 'Certificato Medico' come risultante al C.E.D.")
        Me.btnVCM.UseVisualStyleBackColor = false
        Me.btnCCM.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCCM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCCM.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCCM.FlatAppearance.BorderSize = 3
        Me.btnCCM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.btnCCM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnCCM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCCM.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCCM.ForeColor = System.Drawing.Color.Black
        Me.btnCCM.Image = My.Resources.Resources.worldconn
        Me.btnCCM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCCM.Location = New System.Drawing.Point(703, 36)
        Me.btnCCM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnCCM.Name = "btnCCM"
        Me.btnCCM.Size = New System.Drawing.Size(161, 58)
        Me.btnCCM.TabIndex = 95
        Me.btnCCM.Text = "CANCELLA RICHIESTA"
        Me.btnCCM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCCM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.btnCCM, "Cancella la richiesta di 'Certificato Medico' già inviata")
        Me.btnCCM.UseVisualStyleBackColor = false
        Me.btnPF.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnPF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPF.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPF.FlatAppearance.BorderSize = 3
        Me.btnPF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.btnPF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnPF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
