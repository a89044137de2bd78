Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.PanAbilit.Controls.Add(Me.CBeCE)
        Me.PanAbilit.Controls.Add(Me.CBeC1E)
        Me.PanAbilit.Controls.Add(Me.CBeBE)
        Me.PanAbilit.Controls.Add(Me.CBeD)
        Me.PanAbilit.Controls.Add(Me.CBeD1)
        Me.PanAbilit.Controls.Add(Me.CBeC)
        Me.PanAbilit.Controls.Add(Me.CBeC1)
        Me.PanAbilit.Controls.Add(Me.CBeB)
        Me.PanAbilit.Controls.Add(Me.CBeB1)
        Me.PanAbilit.Controls.Add(Me.CBeA)
        Me.PanAbilit.Controls.Add(Me.CBeA2)
        Me.PanAbilit.Controls.Add(Me.CBeA1)
        Me.PanAbilit.Controls.Add(Me.CBeAM)
        Me.PanAbilit.Controls.Add(Me.Label92)
        Me.PanAbilit.Controls.Add(Me.Label91)
        Me.PanAbilit.Controls.Add(Me.btnVediAnnot)
        Me.PanAbilit.Controls.Add(Me.dataAM)
        Me.PanAbilit.Controls.Add(Me.CBtBE)
        Me.PanAbilit.Controls.Add(Me.CBtDE)
        Me.PanAbilit.Controls.Add(Me.CBtD1E)
        Me.PanAbilit.Controls.Add(Me.CBtCE)
        Me.PanAbilit.Controls.Add(Me.CBtC1E)
        Me.PanAbilit.Controls.Add(Me.ann5DE)
        Me.PanAbilit.Controls.Add(Me.ann4DE)
        Me.PanAbilit.Controls.Add(Me.ann5D1E)
        Me.PanAbilit.Controls.Add(Me.ann3DE)
        Me.PanAbilit.Controls.Add(Me.ann2DE)
        Me.PanAbilit.Controls.Add(Me.ann4D1E)
        Me.PanAbilit.Controls.Add(Me.ann1DE)
        Me.PanAbilit.Controls.Add(Me.CBrDE)
        Me.PanAbilit.Controls.Add(Me.dataDE)
        Me.PanAbilit.Controls.Add(Me.ann5CE)
        Me.PanAbilit.Controls.Add(Me.CBpDE)
        Me.PanAbilit.Controls.Add(Me.ann3D1E)
        Me.PanAbilit.Controls.Add(Me.ann2D1E)
        Me.PanAbilit.Controls.Add(Me.ann4CE)
        Me.PanAbilit.Controls.Add(Me.ann1D1E)
        Me.PanAbilit.Controls.Add(Me.CBrD1E)
        Me.PanAbilit.Controls.Add(Me.dataD1E)
        Me.PanAbilit.Controls.Add(Me.ann5C1E)
        Me.PanAbilit.Controls.Add(Me.CBpD1E)
        Me.PanAbilit.Controls.Add(Me.ann3CE)
        Me.PanAbilit.Controls.Add(Me.CBrBE)
        Me.PanAbilit.Controls.Add(Me.ann2CE)
        Me.PanAbilit.Controls.Add(Me.ann4C1E)
        Me.PanAbilit.Controls.Add(Me.ann1CE)
        Me.PanAbilit.Controls.Add(Me.CBrCE)
        Me.PanAbilit.Controls.Add(Me.dataCE)
        Me.PanAbilit.Controls.Add(Me.CBpCE)
        Me.PanAbilit.Controls.Add(Me.ann3C1E)
        Me.PanAbilit.Controls.Add(Me.CBpBE)
        Me.PanAbilit.Controls.Add(Me.ann2C1E)
        Me.PanAbilit.Controls.Add(Me.CBpD)
        Me.PanAbilit.Controls.Add(Me.ann1C1E)
        Me.PanAbilit.Controls.Add(Me.CBrC1E)
        Me.PanAbilit.Controls.Add(Me.CBpC1E)
        Me.PanAbilit.Controls.Add(Me.ann5BE)
        Me.PanAbilit.Controls.Add(Me.CBrD)
        Me.PanAbilit.Controls.Add(Me.dataC1E)
        Me.PanAbilit.Controls.Add(Me.ann4BE)
        Me.PanAbilit.Controls.Add(Me.ann3BE)
        Me.PanAbilit.Controls.Add(Me.ann2BE)
        Me.PanAbilit.Controls.Add(Me.CBrD1)
        Me.PanAbilit.Controls.Add(Me.ann5D)
        Me.PanAbilit.Controls.Add(Me.ann1BE)
        Me.PanAbilit.Controls.Add(Me.dataBE)
        Me.PanAbilit.Controls.Add(Me.ann4D)
        Me.PanAbilit.Controls.Add(Me.ann3D)
        Me.PanAbilit.Controls.Add(Me.CBpD1)
        Me.PanAbilit.Controls.Add(Me.ann2D)
        Me.PanAbilit.Controls.Add(Me.CBrC)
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
        Me.PanAbilit.Controls.Add(Me.CBrC1)
        Me.PanAbilit.Controls.Add(Me.dataC1)
        Me.PanAbilit.Controls.Add(Me.CBpC1)
        Me.PanAbilit.Controls.Add(Me.ann2B)
        Me.PanAbilit.Controls.Add(Me.ann4B1)
        Me.PanAbilit.Controls.Add(Me.ann1B)
        Me.PanAbilit.Controls.Add(Me.CBpA)
        Me.PanAbilit.Controls.Add(Me.dataB)
        Me.PanAbilit.Controls.Add(Me.ann3B1)
        Me.PanAbilit.Controls.Add(Me.CBrB)
        Me.PanAbilit.Controls.Add(Me.CBrA)
        Me.PanAbilit.Controls.Add(Me.CBpB)
        Me.PanAbilit.Controls.Add(Me.ann2B1)
        Me.PanAbilit.Controls.Add(Me.ann1B1)
        Me.PanAbilit.Controls.Add(Me.dataB1)
        Me.PanAbilit.Controls.Add(Me.CBpA2)
        Me.PanAbilit.Controls.Add(Me.CBrB1)
        Me.PanAbilit.Controls.Add(Me.ann5A)
        Me.PanAbilit.Controls.Add(Me.CBpB1)
        Me.PanAbilit.Controls.Add(Me.dataA)
        Me.PanAbilit.Controls.Add(Me.CBrA2)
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
        Me.PanAbilit.Controls.Add(Me.CBrA1)
        Me.PanAbilit.Controls.Add(Me.dataA1)
        Me.PanAbilit.Controls.Add(Me.ann3AM)
        Me.PanAbilit.Controls.Add(Me.CBpA1)
        Me.PanAbilit.Controls.Add(Me.ann2AM)
        Me.PanAbilit.Controls.Add(Me.CBrAM)
        Me.PanAbilit.Controls.Add(Me.CBpAM)
        Me.PanAbilit.Controls.Add(Me.ann1AM)
        Me.PanAbilit.Location = New System.Drawing.Point(344, 31)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(688, 408)
        Me.PanAbilit.TabIndex = 10
        '
        'CBeDE
        '
        Me.CBeDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeDE.BackColor = System.Drawing.Color.Transparent
        Me.CBeDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeDE.ForeColor = System.Drawing.Color.Navy
        Me.CBeDE.Location = New System.Drawing.Point(608, 371)
        Me.CBeDE.Name = "CBeDE"
        Me.CBeDE.Size = New System.Drawing.Size(31, 20)
        Me.CBeDE.TabIndex = 154
        Me.CBeDE.Tag = "14"
        Me.CBeDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeDE.UseVisualStyleBackColor = False
        Me.CBeDE.Visible = False
        '
        'CBeD1E
        '
        Me.CBeD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBeD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1E.Location = New System.Drawing.Point(608, 347)
        Me.CBeD1E.Name = "CBeD1E"
        Me.CBeD1E.Size = New System.Drawing.Size(31, 20)
        Me.CBeD1E.TabIndex = 143
        Me.CBeD1E.Tag = "13"
        Me.CBeD1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1E.UseVisualStyleBackColor = False
        Me.CBeD1E.Visible = False
        '
        'CBeCE
        '
        Me.CBeCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeCE.BackColor = System.Drawing.Color.Transparent
        Me.CBeCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeCE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeCE.ForeColor = System.Drawing.Color.Navy
        Me.CBeCE.Location = New System.Drawing.Point(608, 323)
        Me.CBeCE.Name = "CBeCE"
        Me.CBeCE.Size = New System.Drawing.Size(31, 20)
        Me.CBeCE.TabIndex = 132
        Me.CBeCE.Tag = "12"
        Me.CBeCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeCE.UseVisualStyleBackColor = False
        Me.CBeCE.Visible = False
        '
        'CBeC1E
        '
        Me.CBeC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBeC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeC1E.Location = New System.Drawing.Point(608, 299)
        Me.CBeC1E.Name = "CBeC1E"
        Me.CBeC1E.Size = New System.Drawing.Size(31, 20)
        Me.CBeC1E.TabIndex = 121
        Me.CBeC1E.Tag = "11"
        Me.CBeC1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1E.UseVisualStyleBackColor = False
        Me.CBeC1E.Visible = False
        '
        'CBeBE
        '
        Me.CBeBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeBE.BackColor = System.Drawing.Color.Transparent
        Me.CBeBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeBE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeBE.ForeColor = System.Drawing.Color.Navy
        Me.CBeBE.Location = New System.Drawing.Point(608, 275)
        Me.CBeBE.Name = "CBeBE"
        Me.CBeBE.Size = New System.Drawing.Size(31, 20)
        Me.CBeBE.TabIndex = 110
        Me.CBeBE.Tag = "10"
        Me.CBeBE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeBE.UseVisualStyleBackColor = False
        Me.CBeBE.Visible = False
        '
        'CBeD
        '
        Me.CBeD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeD.BackColor = System.Drawing.Color.Transparent
        Me.CBeD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD.ForeColor = System.Drawing.Color.Navy
        Me.CBeD.Location = New System.Drawing.Point(608, 251)
        Me.CBeD.Name = "CBeD"
        Me.CBeD.Size = New System.Drawing.Size(31, 20)
        Me.CBeD.TabIndex = 99
        Me.CBeD.Tag = "9"
        Me.CBeD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD.UseVisualStyleBackColor = False
        Me.CBeD.Visible = False
        '
        'CBeD1
        '
        Me.CBeD1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeD1.BackColor = System.Drawing.Color.Transparent
        Me.CBeD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1.Location = New System.Drawing.Point(608, 227)
        Me.CBeD1.Name = "CBeD1"
        Me.CBeD1.Size = New System.Drawing.Size(31, 20)
        Me.CBeD1.TabIndex = 89
        Me.CBeD1.Tag = "8"
        Me.CBeD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1.UseVisualStyleBackColor = False
        Me.CBeD1.Visible = False
        '
        'CBeC
        '
        Me.CBeC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeC.BackColor = System.Drawing.Color.Transparent
        Me.CBeC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC.ForeColor = System.Drawing.Color.Navy
        Me.CBeC.Location = New System.Drawing.Point(608, 203)
        Me.CBeC.Name = "CBeC"
        Me.CBeC.Size = New System.Drawing.Size(31, 20)
        Me.CBeC.TabIndex = 79
        Me.CBeC.Tag = "7"
        Me.CBeC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC.UseVisualStyleBackColor = False
        Me.CBeC.Visible = False
        '
        'CBeC1
        '
        Me.CBeC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeC1.BackColor = System.Drawing.Color.Transparent
        Me.CBeC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC1.ForeColor = System.Drawing.Color.Navy
        Me.CBeC1.Location = New System.Drawing.Point(608, 179)
        Me.CBeC1.Name = "CBeC1"
        Me.CBeC1.Size = New System.Drawing.Size(31, 20)
        Me.CBeC1.TabIndex = 69
        Me.CBeC1.Tag = "6"
        Me.CBeC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1.UseVisualStyleBackColor = False
        Me.CBeC1.Visible = False
        '
        'CBeB
        '
        Me.CBeB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeB.BackColor = System.Drawing.Color.Transparent
        Me.CBeB.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeB.ForeColor = System.Drawing.Color.Navy
        Me.CBeB.Location = New System.Drawing.Point(608, 155)
        Me.CBeB.Name = "CBeB"
        Me.CBeB.Size = New System.Drawing.Size(31, 20)
        Me.CBeB.TabIndex = 59
        Me.CBeB.Tag = "5"
        Me.CBeB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB.UseVisualStyleBackColor = False
        Me.CBeB.Visible = False
        '
        'CBeB1
        '
        Me.CBeB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeB1.BackColor = System.Drawing.Color.Transparent
        Me.CBeB1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeB1.ForeColor = System.Drawing.Color.Navy
        Me.CBeB1.Location = New System.Drawing.Point(608, 131)
        Me.CBeB1.Name = "CBeB1"
        Me.CBeB1.Size = New System.Drawing.Size(31, 20)
        Me.CBeB1.TabIndex = 49
        Me.CBeB1.Tag = "4"
        Me.CBeB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeB1.UseVisualStyleBackColor = False
        Me.CBeB1.Visible = False
        '
        'CBeA
        '
        Me.CBeA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeA.BackColor = System.Drawing.Color.Transparent
        Me.CBeA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA.ForeColor = System.Drawing.Color.Navy
        Me.CBeA.Location = New System.Drawing.Point(608, 107)
        Me.CBeA.Name = "CBeA"
        Me.CBeA.Size = New System.Drawing.Size(31, 20)
        Me.CBeA.TabIndex = 39
        Me.CBeA.Tag = "3"
        Me.CBeA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA.UseVisualStyleBackColor = False
        Me.CBeA.Visible = False
        '
        'CBeA2
        '
        Me.CBeA2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeA2.BackColor = System.Drawing.Color.Transparent
        Me.CBeA2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA2.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA2.ForeColor = System.Drawing.Color.Navy
        Me.CBeA2.Location = New System.Drawing.Point(608, 83)
        Me.CBeA2.Name = "CBeA2"
        Me.CBeA2.Size = New System.Drawing.Size(31, 20)
        Me.CBeA2.TabIndex = 29
        Me.CBeA2.Tag = "2"
        Me.CBeA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA2.UseVisualStyleBackColor = False
        Me.CBeA2.Visible = False
        '
        'CBeA1
        '
        Me.CBeA1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeA1.BackColor = System.Drawing.Color.Transparent
        Me.CBeA1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeA1.ForeColor = System.Drawing.Color.Navy
        Me.CBeA1.Location = New System.Drawing.Point(608, 59)
        Me.CBeA1.Name = "CBeA1"
        Me.CBeA1.Size = New System.Drawing.Size(31, 20)
        Me.CBeA1.TabIndex = 19
        Me.CBeA1.Tag = "1"
        Me.CBeA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeA1.UseVisualStyleBackColor = False
        Me.CBeA1.Visible = False
        '
        'CBeAM
        '
        Me.CBeAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBeAM.BackColor = System.Drawing.Color.Transparent
        Me.CBeAM.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeAM.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeAM.ForeColor = System.Drawing.Color.Navy
        Me.CBeAM.Location = New System.Drawing.Point(608, 35)
        Me.CBeAM.Name = "CBeAM"
        Me.CBeAM.Size = New System.Drawing.Size(31, 20)
        Me.CBeAM.TabIndex = 9
        Me.CBeAM.Tag = "0"
        Me.CBeAM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeAM.UseVisualStyleBackColor = False
        Me.CBeAM.Visible = False
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(224, 3)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(37, 28)
        Me.Label92.TabIndex = 157
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(224, 35)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(22, 357)
        Me.Label91.TabIndex = 156
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnVediAnnot.Location = New System.Drawing.Point(531, 4)
        Me.btnVediAnnot.Name = "btnVediAnnot"
        Me.btnVediAnnot.Size = New System.Drawing.Size(28, 28)
        Me.btnVediAnnot.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnVediAnnot, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
        Me.btnVediAnnot.UseVisualStyleBackColor = False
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
        'CBtBE
        '
        Me.CBtBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBtBE.BackColor = System.Drawing.Color.Transparent
        Me.CBtBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtBE.Location = New System.Drawing.Point(164, 276)
        Me.CBtBE.Name = "CBtBE"
        Me.CBtBE.Size = New System.Drawing.Size(24, 20)
        Me.CBtBE.TabIndex = 101
        Me.CBtBE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtBE, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" &
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " &
        "più alta")
        Me.CBtBE.UseVisualStyleBackColor = False
        Me.CBtBE.Visible = False
        '
        'CBtDE
        '
        Me.CBtDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBtDE.BackColor = System.Drawing.Color.Transparent
        Me.CBtDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtDE.Location = New System.Drawing.Point(164, 372)
        Me.CBtDE.Name = "CBtDE"
        Me.CBtDE.Size = New System.Drawing.Size(24, 20)
        Me.CBtDE.TabIndex = 145
        Me.CBtDE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtDE, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" &
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " &
        "più alta")
        Me.CBtDE.UseVisualStyleBackColor = False
        Me.CBtDE.Visible = False
        '
        'CBtD1E
        '
        Me.CBtD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBtD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBtD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtD1E.Location = New System.Drawing.Point(164, 348)
        Me.CBtD1E.Name = "CBtD1E"
        Me.CBtD1E.Size = New System.Drawing.Size(24, 20)
        Me.CBtD1E.TabIndex = 134
        Me.CBtD1E.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtD1E, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" &
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " &
        "più alta")
        Me.CBtD1E.UseVisualStyleBackColor = False
        Me.CBtD1E.Visible = False
        '
        'CBtCE
        '
        Me.CBtCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBtCE.BackColor = System.Drawing.Color.Transparent
        Me.CBtCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtCE.Location = New System.Drawing.Point(164, 324)
        Me.CBtCE.Name = "CBtCE"
        Me.CBtCE.Size = New System.Drawing.Size(24, 20)
        Me.CBtCE.TabIndex = 123
        Me.CBtCE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtCE, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" &
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " &
        "più alta")
        Me.CBtCE.UseVisualStyleBackColor = False
        Me.CBtCE.Visible = False
        '
        'CBtC1E
        '
        Me.CBtC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBtC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBtC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtC1E.Location = New System.Drawing.Point(164, 300)
        Me.CBtC1E.Name = "CBtC1E"
        Me.CBtC1E.Size = New System.Drawing.Size(24, 20)
        Me.CBtC1E.TabIndex = 112
        Me.CBtC1E.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtC1E, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" &
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " &
        "più alta")
        Me.CBtC1E.UseVisualStyleBackColor = False
        Me.CBtC1E.Visible = False
        '
        'ann5DE
        '
        Me.ann5DE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5DE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5DE.FormattingEnabled = True
        Me.ann5DE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann5DE.Location = New System.Drawing.Point(554, 371)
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
        Me.ann4DE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann5D1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann5D1E.Location = New System.Drawing.Point(554, 347)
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
        Me.ann3DE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann2DE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann4D1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann1DE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrDE.BackColor = System.Drawing.Color.Transparent
        Me.CBrDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrDE.Enabled = False
        Me.CBrDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrDE.Location = New System.Drawing.Point(126, 372)
        Me.CBrDE.Name = "CBrDE"
        Me.CBrDE.Size = New System.Drawing.Size(34, 20)
        Me.CBrDE.TabIndex = 144
        Me.CBrDE.Tag = "14"
        Me.ToolTip1.SetToolTip(Me.CBrDE, "Le caselle selezionate corrispondono alle abilitazioni richieste")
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
        Me.ann5CE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann5CE.Location = New System.Drawing.Point(554, 323)
        Me.ann5CE.Name = "ann5CE"
        Me.ann5CE.Size = New System.Drawing.Size(50, 21)
        Me.ann5CE.TabIndex = 131
        Me.ann5CE.Tag = "12"
        Me.ann5CE.Visible = False
        '
        'CBpDE
        '
        Me.CBpDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(188, 372)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(33, 20)
        Me.CBpDE.TabIndex = 146
        Me.CBpDE.Tag = "14"
        Me.ToolTip1.SetToolTip(Me.CBpDE, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpDE.UseVisualStyleBackColor = False
        '
        'ann3D1E
        '
        Me.ann3D1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3D1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D1E.FormattingEnabled = True
        Me.ann3D1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann2D1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann4CE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann1D1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD1E.Enabled = False
        Me.CBrD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD1E.Location = New System.Drawing.Point(126, 348)
        Me.CBrD1E.Name = "CBrD1E"
        Me.CBrD1E.Size = New System.Drawing.Size(34, 20)
        Me.CBrD1E.TabIndex = 133
        Me.CBrD1E.Tag = "13"
        Me.ToolTip1.SetToolTip(Me.CBrD1E, "Le caselle selezionate corrispondono alle abilitazioni richieste")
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
        Me.ann5C1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann5C1E.Location = New System.Drawing.Point(554, 299)
        Me.ann5C1E.Name = "ann5C1E"
        Me.ann5C1E.Size = New System.Drawing.Size(50, 21)
        Me.ann5C1E.TabIndex = 120
        Me.ann5C1E.Tag = "11"
        Me.ann5C1E.Visible = False
        '
        'CBpD1E
        '
        Me.CBpD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(188, 348)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(33, 20)
        Me.CBpD1E.TabIndex = 135
        Me.CBpD1E.Tag = "13"
        Me.ToolTip1.SetToolTip(Me.CBpD1E, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpD1E.UseVisualStyleBackColor = False
        '
        'ann3CE
        '
        Me.ann3CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3CE.FormattingEnabled = True
        Me.ann3CE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrBE.BackColor = System.Drawing.Color.Transparent
        Me.CBrBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrBE.Enabled = False
        Me.CBrBE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrBE.Location = New System.Drawing.Point(126, 276)
        Me.CBrBE.Name = "CBrBE"
        Me.CBrBE.Size = New System.Drawing.Size(34, 20)
        Me.CBrBE.TabIndex = 100
        Me.CBrBE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBrBE, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrBE.UseVisualStyleBackColor = False
        '
        'ann2CE
        '
        Me.ann2CE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2CE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2CE.FormattingEnabled = True
        Me.ann2CE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann4C1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
        Me.ann1CE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrCE.BackColor = System.Drawing.Color.Transparent
        Me.CBrCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrCE.Enabled = False
        Me.CBrCE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrCE.Location = New System.Drawing.Point(126, 324)
        Me.CBrCE.Name = "CBrCE"
        Me.CBrCE.Size = New System.Drawing.Size(34, 20)
        Me.CBrCE.TabIndex = 122
        Me.CBrCE.Tag = "12"
        Me.ToolTip1.SetToolTip(Me.CBrCE, "Le caselle selezionate corrispondono alle abilitazioni richieste")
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
        'CBpCE
        '
        Me.CBpCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(188, 324)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(33, 20)
        Me.CBpCE.TabIndex = 124
        Me.CBpCE.Tag = "12"
        Me.ToolTip1.SetToolTip(Me.CBpCE, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpCE.UseVisualStyleBackColor = False
        '
        'ann3C1E
        '
        Me.ann3C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann3C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1E.FormattingEnabled = True
        Me.ann3C1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpBE.BackColor = System.Drawing.Color.Transparent
        Me.CBpBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpBE.Location = New System.Drawing.Point(188, 276)
        Me.CBpBE.Name = "CBpBE"
        Me.CBpBE.Size = New System.Drawing.Size(33, 20)
        Me.CBpBE.TabIndex = 102
        Me.CBpBE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBpBE, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpBE.UseVisualStyleBackColor = False
        '
        'ann2C1E
        '
        Me.ann2C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann2C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1E.FormattingEnabled = True
        Me.ann2C1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(188, 252)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(33, 20)
        Me.CBpD.TabIndex = 91
        Me.CBpD.Tag = "9"
        Me.ToolTip1.SetToolTip(Me.CBpD, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'ann1C1E
        '
        Me.ann1C1E.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann1C1E.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1E.FormattingEnabled = True
        Me.ann1C1E.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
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
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC1E.Enabled = False
        Me.CBrC1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC1E.Location = New System.Drawing.Point(126, 300)
        Me.CBrC1E.Name = "CBrC1E"
        Me.CBrC1E.Size = New System.Drawing.Size(34, 20)
        Me.CBrC1E.TabIndex = 111
        Me.CBrC1E.Tag = "11"
        Me.ToolTip1.SetToolTip(Me.CBrC1E, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrC1E.UseVisualStyleBackColor = False
        '
        'CBpC1E
        '
        Me.CBpC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBpC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1E.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CBpC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1E.Location = New System.Drawing.Point(188, 300)
        Me.CBpC1E.Name = "CBpC1E"
        Me.CBpC1E.Size = New System.Drawing.Size(33, 20)
        Me.CBpC1E.TabIndex = 113
        Me.CBpC1E.Tag = "11"
        Me.ToolTip1.SetToolTip(Me.CBpC1E, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpC1E.UseVisualStyleBackColor = False
        '
        'ann5BE
        '
        Me.ann5BE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ann5BE.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5BE.FormattingEnabled = True
        Me.ann5BE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann5BE.Location = New System.Drawing.Point(554, 275)
        Me.ann5BE.Name = "ann5BE"
        Me.ann5BE.Size = New System.Drawing.Size(50, 21)
        Me.ann5BE.TabIndex = 109
        Me.ann5BE.Tag = "10"
        Me.ann5BE.Visible = False
        '
        'CBrD
        '
        Me.CBrD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.CBrD.BackColor = System.Drawing.Color.Transparent
        Me.CBrD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD.Enabled = False
        Me.CBrD.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD.Location = New System.Drawing.Point(126, 252)
        Me.CBrD.Name = "CBrD"
        Me.CBrD.Size = New System.Drawing.Size(34, 20)
        Me.CBrD.TabIndex = 90
        Me.CBrD.Tag = "9"
        Me.ToolTip1.SetToolTip(Me.CBrD, "Le caselle selezionate corrispondono alle abilitazioni richieste")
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
        Me.ann4BE.Items.AddRange(New Object() {"----", "05", "78", "80", "81", "97", "101", "102", "103", "104", "105", "106", "108", "109", "7901", "7902", "7903", "7904", "7905", "7906"})
        Me.ann4BE.Location = New System.Drawing.Point(501, 275)
        Me.ann4BE.Name = "ann4BE"
    End Sub

End Class
