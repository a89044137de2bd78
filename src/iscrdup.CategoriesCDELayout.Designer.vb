Partial Class iscrdup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.CBeD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1E.Location = New System.Drawing.Point(607, 348)
        Me.CBeD1E.Name = "CBeD1E"
        Me.CBeD1E.Size = New System.Drawing.Size(31, 20)
        Me.CBeD1E.TabIndex = 143
        Me.CBeD1E.Tag = "13"
        Me.CBeD1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1E.UseVisualStyleBackColor = False
        Me.CBeD1E.Visible = False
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
        Me.ann5DE.TabIndex = 153
        Me.ann5DE.Tag = "14"
        Me.ann5DE.Visible = False
        '
        'CBeCE
        '
        Me.CBeCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeCE.BackColor = System.Drawing.Color.Transparent
        Me.CBeCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeCE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeCE.ForeColor = System.Drawing.Color.Navy
        Me.CBeCE.Location = New System.Drawing.Point(607, 324)
        Me.CBeCE.Name = "CBeCE"
        Me.CBeCE.Size = New System.Drawing.Size(31, 20)
        Me.CBeCE.TabIndex = 132
        Me.CBeCE.Tag = "12"
        Me.CBeCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeCE.UseVisualStyleBackColor = False
        Me.CBeCE.Visible = False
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
        Me.ann4DE.TabIndex = 152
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
        Me.ann5D1E.TabIndex = 142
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
        Me.ann3DE.TabIndex = 151
        Me.ann3DE.Tag = "14"
        Me.ann3DE.Visible = False
        '
        'CBeC1E
        '
        Me.CBeC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBeC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeC1E.Location = New System.Drawing.Point(607, 300)
        Me.CBeC1E.Name = "CBeC1E"
        Me.CBeC1E.Size = New System.Drawing.Size(31, 20)
        Me.CBeC1E.TabIndex = 121
        Me.CBeC1E.Tag = "11"
        Me.CBeC1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1E.UseVisualStyleBackColor = False
        Me.CBeC1E.Visible = False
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
        Me.ann2DE.TabIndex = 150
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
        Me.ann4D1E.TabIndex = 141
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
        Me.ann1DE.TabIndex = 149
        Me.ann1DE.Tag = "14"
        Me.ann1DE.Visible = False
        '
        'CBrDE
        '
        Me.CBrDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrDE.BackColor = System.Drawing.Color.Transparent
        Me.CBrDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrDE.Enabled = False
        Me.CBrDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrDE.Location = New System.Drawing.Point(126, 372)
        Me.CBrDE.Name = "CBrDE"
        Me.CBrDE.Size = New System.Drawing.Size(34, 20)
        Me.CBrDE.TabIndex = 144
        Me.CBrDE.Tag = "14"
        Me.CBrDE.UseVisualStyleBackColor = False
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
        Me.ann5CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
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
        Me.ann3D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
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
        Me.ann2D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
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
        Me.ann4CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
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
        Me.ann1D1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1D1E.Location = New System.Drawing.Point(342, 347)
        Me.ann1D1E.Name = "ann1D1E"
        Me.ann1D1E.Size = New System.Drawing.Size(50, 21)
        Me.ann1D1E.TabIndex = 138
        Me.ann1D1E.Tag = "13"
        Me.ann1D1E.Visible = False
        '
        'CBrD1E
        '
        Me.CBrD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD1E.Enabled = False
        Me.CBrD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD1E.Location = New System.Drawing.Point(126, 348)
        Me.CBrD1E.Name = "CBrD1E"
        Me.CBrD1E.Size = New System.Drawing.Size(34, 20)
        Me.CBrD1E.TabIndex = 133
        Me.CBrD1E.Tag = "13"
        Me.CBrD1E.UseVisualStyleBackColor = False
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
        Me.ann5C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5C1E.Location = New System.Drawing.Point(554, 300)
        Me.ann5C1E.Name = "ann5C1E"
        Me.ann5C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann5C1E.TabIndex = 120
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
        Me.ann3CE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3CE.Location = New System.Drawing.Point(448, 323)
        Me.ann3CE.Name = "ann3CE"
        Me.ann3CE.Size = New System.Drawing.Size(50, 21)
        Me.ann3CE.TabIndex = 129
        Me.ann3CE.Tag = "12"
        Me.ann3CE.Visible = False
        '
        'CBrBE
        '
        Me.CBrBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrBE.BackColor = System.Drawing.Color.Transparent
        Me.CBrBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrBE.Enabled = False
        Me.CBrBE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrBE.Location = New System.Drawing.Point(126, 276)
        Me.CBrBE.Name = "CBrBE"
        Me.CBrBE.Size = New System.Drawing.Size(34, 20)
        Me.CBrBE.TabIndex = 100
        Me.CBrBE.Tag = "10"
        Me.CBrBE.UseVisualStyleBackColor = False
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
        Me.ann2CE.TabIndex = 128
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
        Me.ann4C1E.TabIndex = 119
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
        Me.ann1CE.TabIndex = 127
        Me.ann1CE.Tag = "12"
        Me.ann1CE.Visible = False
        '
        'CBrCE
        '
        Me.CBrCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrCE.BackColor = System.Drawing.Color.Transparent
        Me.CBrCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrCE.Enabled = False
        Me.CBrCE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrCE.Location = New System.Drawing.Point(126, 324)
        Me.CBrCE.Name = "CBrCE"
        Me.CBrCE.Size = New System.Drawing.Size(34, 20)
        Me.CBrCE.TabIndex = 122
        Me.CBrCE.Tag = "12"
        Me.CBrCE.UseVisualStyleBackColor = False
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
        'CBeBE
        '
        Me.CBeBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeBE.BackColor = System.Drawing.Color.Transparent
        Me.CBeBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeBE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeBE.ForeColor = System.Drawing.Color.Navy
        Me.CBeBE.Location = New System.Drawing.Point(607, 276)
        Me.CBeBE.Name = "CBeBE"
        Me.CBeBE.Size = New System.Drawing.Size(31, 20)
        Me.CBeBE.TabIndex = 110
        Me.CBeBE.Tag = "10"
        Me.CBeBE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeBE.UseVisualStyleBackColor = False
        Me.CBeBE.Visible = False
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
        Me.ann3C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3C1E.Location = New System.Drawing.Point(448, 299)
        Me.ann3C1E.Name = "ann3C1E"
        Me.ann3C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann3C1E.TabIndex = 118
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
        Me.ann2C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann2C1E.Location = New System.Drawing.Point(395, 299)
        Me.ann2C1E.Name = "ann2C1E"
        Me.ann2C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann2C1E.TabIndex = 117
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
        Me.ann1C1E.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1C1E.Location = New System.Drawing.Point(342, 299)
        Me.ann1C1E.Name = "ann1C1E"
        Me.ann1C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann1C1E.TabIndex = 116
        Me.ann1C1E.Tag = "11"
        Me.ann1C1E.Visible = False
        '
        'CBrC1E
        '
        Me.CBrC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC1E.Enabled = False
        Me.CBrC1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC1E.Location = New System.Drawing.Point(126, 300)
        Me.CBrC1E.Name = "CBrC1E"
        Me.CBrC1E.Size = New System.Drawing.Size(34, 20)
        Me.CBrC1E.TabIndex = 111
        Me.CBrC1E.Tag = "11"
        Me.CBrC1E.UseVisualStyleBackColor = False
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
        Me.ann5BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann5BE.Location = New System.Drawing.Point(554, 276)
        Me.ann5BE.Name = "ann5BE"
        Me.ann5BE.Size = New System.Drawing.Size(50, 21)
        Me.ann5BE.TabIndex = 109
        Me.ann5BE.Tag = "10"
        Me.ann5BE.Visible = False
        '
        'CBrD
        '
        Me.CBrD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrD.BackColor = System.Drawing.Color.Transparent
        Me.CBrD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD.Enabled = False
        Me.CBrD.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD.Location = New System.Drawing.Point(126, 252)
        Me.CBrD.Name = "CBrD"
        Me.CBrD.Size = New System.Drawing.Size(34, 20)
        Me.CBrD.TabIndex = 90
        Me.CBrD.Tag = "9"
        Me.CBrD.UseVisualStyleBackColor = False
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
        Me.ann4BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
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
        Me.ann3BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann3BE.Location = New System.Drawing.Point(448, 275)
        Me.ann3BE.Name = "ann3BE"
        Me.ann3BE.Size = New System.Drawing.Size(50, 21)
        Me.ann3BE.TabIndex = 107
        Me.ann3BE.Tag = "10"
        Me.ann3BE.Visible = False
        '
        'CBeD
        '
        Me.CBeD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeD.BackColor = System.Drawing.Color.Transparent
        Me.CBeD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD.ForeColor = System.Drawing.Color.Navy
        Me.CBeD.Location = New System.Drawing.Point(607, 252)
        Me.CBeD.Name = "CBeD"
        Me.CBeD.Size = New System.Drawing.Size(31, 20)
        Me.CBeD.TabIndex = 99
        Me.CBeD.Tag = "9"
        Me.CBeD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD.UseVisualStyleBackColor = False
        Me.CBeD.Visible = False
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
        Me.ann2BE.TabIndex = 106
        Me.ann2BE.Tag = "10"
        Me.ann2BE.Visible = False
        '
        'CBrD1
        '
        Me.CBrD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrD1.BackColor = System.Drawing.Color.Transparent
        Me.CBrD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD1.Enabled = False
        Me.CBrD1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD1.Location = New System.Drawing.Point(126, 228)
        Me.CBrD1.Name = "CBrD1"
        Me.CBrD1.Size = New System.Drawing.Size(34, 20)
        Me.CBrD1.TabIndex = 80
        Me.CBrD1.Tag = "8"
        Me.CBrD1.UseVisualStyleBackColor = False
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
        Me.ann1BE.Items.AddRange(New Object() {"----", "05", "78", "7901", "7902", "7903", "7904", "7905", "7906", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109"})
        Me.ann1BE.Location = New System.Drawing.Point(342, 275)
        Me.ann1BE.Name = "ann1BE"
        Me.ann1BE.Size = New System.Drawing.Size(50, 21)
        Me.ann1BE.TabIndex = 105
        Me.ann1BE.Tag = "10"
        Me.ann1BE.Visible = False
        '
        'CBeD1
        '
        Me.CBeD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeD1.BackColor = System.Drawing.Color.Transparent
        Me.CBeD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1.Location = New System.Drawing.Point(607, 228)
        Me.CBeD1.Name = "CBeD1"
        Me.CBeD1.Size = New System.Drawing.Size(31, 20)
        Me.CBeD1.TabIndex = 89
        Me.CBeD1.Tag = "8"
        Me.CBeD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1.UseVisualStyleBackColor = False
        Me.CBeD1.Visible = False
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
        'CBrC
        '
        Me.CBrC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrC.BackColor = System.Drawing.Color.Transparent
        Me.CBrC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC.Enabled = False
        Me.CBrC.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC.Location = New System.Drawing.Point(126, 204)
        Me.CBrC.Name = "CBrC"
        Me.CBrC.Size = New System.Drawing.Size(34, 20)
        Me.CBrC.TabIndex = 70
        Me.CBrC.Tag = "7"
        Me.CBrC.UseVisualStyleBackColor = False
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
        'CBeC
        '
        Me.CBeC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeC.BackColor = System.Drawing.Color.Transparent
        Me.CBeC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC.ForeColor = System.Drawing.Color.Navy
        Me.CBeC.Location = New System.Drawing.Point(607, 204)
        Me.CBeC.Name = "CBeC"
        Me.CBeC.Size = New System.Drawing.Size(31, 20)
        Me.CBeC.TabIndex = 79
        Me.CBeC.Tag = "7"
        Me.CBeC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC.UseVisualStyleBackColor = False
        Me.CBeC.Visible = False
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
        'CBeC1
        '
        Me.CBeC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeC1.BackColor = System.Drawing.Color.Transparent
        Me.CBeC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC1.ForeColor = System.Drawing.Color.Navy
        Me.CBeC1.Location = New System.Drawing.Point(607, 180)
        Me.CBeC1.Name = "CBeC1"
        Me.CBeC1.Size = New System.Drawing.Size(31, 20)
        Me.CBeC1.TabIndex = 69
        Me.CBeC1.Tag = "6"
        Me.CBeC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1.UseVisualStyleBackColor = False
        Me.CBeC1.Visible = False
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
        'CBeB
        '
        Me.CBeB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeB.BackColor = System.Drawing.Color.Transparent
        Me.CBeB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeB.ForeColor = System.Drawing.Color.Navy
        Me.CBeB.Location = New System.Drawing.Point(607, 156)
        Me.CBeB.Name = "CBeB"
        Me.CBeB.Size = New System.Drawing.Size(31, 20)
        Me.CBeB.TabIndex = 59
        Me.CBeB.Tag = "5"
        Me.CBeB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB.UseVisualStyleBackColor = False
        Me.CBeB.Visible = False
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
        'CBrC1
        '
        Me.CBrC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrC1.BackColor = System.Drawing.Color.Transparent
        Me.CBrC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC1.Enabled = False
        Me.CBrC1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC1.Location = New System.Drawing.Point(126, 180)
        Me.CBrC1.Name = "CBrC1"
        Me.CBrC1.Size = New System.Drawing.Size(34, 20)
        Me.CBrC1.TabIndex = 60
    End Sub

End Class
