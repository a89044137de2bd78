Partial Class dettaglio
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        abipossD.Size = New Size(196, 25)
        abipossD.TabIndex = 2
        ncqccardD.CharacterCasing = CharacterCasing.Upper
        ncqccardD.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ncqccardD.GotFocusColor = Color.Yellow
        ncqccardD.Location = New Point(139, 31)
        ncqccardD.LostFocusColor = Color.White
        ncqccardD.MaxLength = 10
        ncqccardD.Name = "ncqccardD"
        ncqccardD.ReadOnly = True
        ncqccardD.Size = New Size(106, 25)
        ncqccardD.TabIndex = 1
        npatpossD.CharacterCasing = CharacterCasing.Upper
        npatpossD.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        npatpossD.GotFocusColor = Color.Yellow
        npatpossD.Location = New Point(17, 31)
        npatpossD.LostFocusColor = Color.White
        npatpossD.MaxLength = 10
        npatpossD.Name = "npatpossD"
        npatpossD.ReadOnly = True
        npatpossD.Size = New Size(106, 25)
        npatpossD.TabIndex = 0
        Label83.AutoSize = True
        Label83.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label83.ForeColor = Color.White
        Label83.Location = New Point(137, 14)
        Label83.Name = "Label83"
        Label83.Size = New Size(104, 17)
        Label83.TabIndex = 45
        Label83.Text = "N. CQC CARD"
        Label84.AutoSize = True
        Label84.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label84.ForeColor = Color.White
        Label84.Location = New Point(18, 14)
        Label84.Name = "Label84"
        Label84.Size = New Size(106, 17)
        Label84.TabIndex = 44
        Label84.Text = "N°  PAT. POSS."
        corsmoddup.CharacterCasing = CharacterCasing.Upper
        corsmoddup.Font = New Font("Times New Roman", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        corsmoddup.GotFocusColor = Color.Yellow
        corsmoddup.Location = New Point(520, 28)
        corsmoddup.LostFocusColor = Color.White
        corsmoddup.MaxLength = 10
        corsmoddup.Name = "corsmoddup"
        corsmoddup.ReadOnly = True
        corsmoddup.Size = New Size(98, 25)
        corsmoddup.TabIndex = 124
        corsmoddup.Visible = False
        Label139.AutoSize = True
        Label139.Font = New Font("Times New Roman", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label139.ForeColor = Color.Yellow
        Label139.Location = New Point(667, 271)
        Label139.Name = "Label139"
        Label139.Size = New Size(179, 15)
        Label139.TabIndex = 80
        Label139.Text = "ABILITAZIONI DA ELMINARE"
        Label59.AutoSize = True
        Label59.Font = New Font("Times New Roman", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = Color.Yellow
        Label59.Location = New Point(673, 177)
        Label59.Name = "Label59"
        Label59.Size = New Size(164, 15)
        Label59.TabIndex = 59
        Label59.Text = "ABILITAZIONI POSSEDUTE"
        Label58.AutoSize = True
        Label58.Font = New Font("Times New Roman", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = Color.Yellow
        Label58.Location = New Point(674, 84)
        Label58.Name = "Label58"
        Label58.Size = New Size(156, 15)
        Label58.TabIndex = 58
        Label58.Text = "ABILITAZIONI RICHIESTE"
        CBpA.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpA.BackColor = Color.Transparent
        CBpA.CheckAlign = ContentAlignment.MiddleCenter
        CBpA.Location = New Point(180, 105)
        CBpA.Name = "CBpA"
        CBpA.Size = New Size(33, 22)
        CBpA.TabIndex = 31
        CBpA.Tag = "3"
        CBpA.UseVisualStyleBackColor = False
        CBrB.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBrB.BackColor = Color.Transparent
        CBrB.CheckAlign = ContentAlignment.MiddleCenter
        CBrB.Location = New Point(121, 153)
        CBrB.Name = "CBrB"
        CBrB.Size = New Size(34, 22)
        CBrB.TabIndex = 50
        CBrB.Tag = "5"
        CBrB.UseVisualStyleBackColor = False
        CBrA.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBrA.BackColor = Color.Transparent
        CBrA.CheckAlign = ContentAlignment.MiddleCenter
        CBrA.Location = New Point(121, 105)
        CBrA.Name = "CBrA"
        CBrA.Size = New Size(34, 22)
        CBrA.TabIndex = 30
        CBrA.Tag = "3"
        CBrA.UseVisualStyleBackColor = False
        CBpB.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpB.BackColor = Color.Transparent
        CBpB.CheckAlign = ContentAlignment.MiddleCenter
        CBpB.Location = New Point(180, 153)
        CBpB.Name = "CBpB"
        CBpB.Size = New Size(33, 22)
        CBpB.TabIndex = 51
        CBpB.Tag = "5"
        CBpB.UseVisualStyleBackColor = False
        CBeA.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBeA.BackColor = Color.Transparent
        CBeA.CheckAlign = ContentAlignment.MiddleCenter
        CBeA.Font = New Font("Times New Roman", 12.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        CBeA.ForeColor = Color.Navy
        CBeA.Location = New Point(582, 105)
        CBeA.Name = "CBeA"
        CBeA.Size = New Size(33, 22)
        CBeA.TabIndex = 39
        CBeA.Tag = "3"
        CBeA.TextAlign = ContentAlignment.MiddleCenter
        CBeA.UseVisualStyleBackColor = False
        CBpA2.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpA2.BackColor = Color.Transparent
        CBpA2.CheckAlign = ContentAlignment.MiddleCenter
        CBpA2.Location = New Point(180, 81)
        CBpA2.Name = "CBpA2"
        CBpA2.Size = New Size(33, 22)
        CBpA2.TabIndex = 21
        CBpA2.Tag = "2"
        CBpA2.UseVisualStyleBackColor = False
        CBrB1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBrB1.BackColor = Color.Transparent
        CBrB1.CheckAlign = ContentAlignment.MiddleCenter
        CBrB1.Location = New Point(121, 129)
        CBrB1.Name = "CBrB1"
        CBrB1.Size = New Size(34, 22)
        CBrB1.TabIndex = 40
        CBrB1.Tag = "4"
        CBrB1.UseVisualStyleBackColor = False
        CBpB1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpB1.BackColor = Color.Transparent
        CBpB1.CheckAlign = ContentAlignment.MiddleCenter
        CBpB1.Location = New Point(180, 129)
        CBpB1.Name = "CBpB1"
        CBpB1.Size = New Size(33, 22)
        CBpB1.TabIndex = 41
        CBpB1.Tag = "4"
        CBpB1.UseVisualStyleBackColor = False
        CBrA2.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBrA2.BackColor = Color.Transparent
        CBrA2.CheckAlign = ContentAlignment.MiddleCenter
        CBrA2.Location = New Point(121, 81)
        CBrA2.Name = "CBrA2"
        CBrA2.Size = New Size(34, 22)
        CBrA2.TabIndex = 20
        CBrA2.Tag = "2"
        CBrA2.UseVisualStyleBackColor = False
        CBeA2.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBeA2.BackColor = Color.Transparent
        CBeA2.CheckAlign = ContentAlignment.MiddleCenter
        CBeA2.Font = New Font("Times New Roman", 12.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        CBeA2.ForeColor = Color.Navy
        CBeA2.Location = New Point(582, 81)
        CBeA2.Name = "CBeA2"
        CBeA2.Size = New Size(33, 22)
        CBeA2.TabIndex = 29
        CBeA2.Tag = "2"
        CBeA2.TextAlign = ContentAlignment.MiddleCenter
        CBeA2.UseVisualStyleBackColor = False
        CBeA1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBeA1.BackColor = Color.Transparent
        CBeA1.CheckAlign = ContentAlignment.MiddleCenter
        CBeA1.Font = New Font("Times New Roman", 12.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        CBeA1.ForeColor = Color.Navy
        CBeA1.Location = New Point(582, 57)
        CBeA1.Name = "CBeA1"
        CBeA1.Size = New Size(33, 22)
        CBeA1.TabIndex = 19
        CBeA1.Tag = "1"
        CBeA1.TextAlign = ContentAlignment.MiddleCenter
        CBeA1.UseVisualStyleBackColor = False
        CBeAM.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBeAM.BackColor = Color.Transparent
        CBeAM.CheckAlign = ContentAlignment.MiddleCenter
        CBeAM.Font = New Font("Times New Roman", 12.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        CBeAM.ForeColor = Color.Navy
        CBeAM.Location = New Point(582, 33)
        CBeAM.Name = "CBeAM"
        CBeAM.Size = New Size(33, 22)
        CBeAM.TabIndex = 9
        CBeAM.Tag = "0"
        CBeAM.TextAlign = ContentAlignment.MiddleCenter
        CBeAM.UseVisualStyleBackColor = False
        CBrA1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBrA1.BackColor = Color.Transparent
        CBrA1.CheckAlign = ContentAlignment.MiddleCenter
        CBrA1.Location = New Point(121, 57)
        CBrA1.Name = "CBrA1"
        CBrA1.Size = New Size(34, 22)
        CBrA1.TabIndex = 10
        CBrA1.Tag = "1"
        CBrA1.UseVisualStyleBackColor = False
        CBpA1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpA1.BackColor = Color.Transparent
        CBpA1.CheckAlign = ContentAlignment.MiddleCenter
        CBpA1.Location = New Point(180, 57)
        CBpA1.Name = "CBpA1"
        CBpA1.Size = New Size(33, 22)
        CBpA1.TabIndex = 11
        CBpA1.Tag = "1"
        CBpA1.UseVisualStyleBackColor = False
        CBrAM.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBrAM.BackColor = Color.Transparent
        CBrAM.CheckAlign = ContentAlignment.MiddleCenter
        CBrAM.Location = New Point(121, 33)
        CBrAM.Name = "CBrAM"
        CBrAM.Size = New Size(34, 22)
        CBrAM.TabIndex = 0
        CBrAM.Tag = "0"
        CBrAM.UseVisualStyleBackColor = False
        CBpAM.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpAM.BackColor = Color.Transparent
        CBpAM.CheckAlign = ContentAlignment.MiddleCenter
        CBpAM.Location = New Point(180, 33)
        CBpAM.Name = "CBpAM"
        CBpAM.Size = New Size(33, 22)
        CBpAM.TabIndex = 1
        CBpAM.Tag = "0"
        CBpAM.UseVisualStyleBackColor = False
        CBpBE.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Bottom) _
            Or AnchorStyles.Left) _
            Or AnchorStyles.Right, AnchorStyles)
        CBpBE.BackColor = Color.Transparent
        CBpBE.CheckAlign = ContentAlignment.MiddleCenter
        CBpBE.Location = New Point(180, 273)
        CBpBE.Name = "CBpBE"
        CBpBE.Size = New Size(33, 22)
        CBpBE.TabIndex = 102
        CBpBE.Tag = "10"
        CBpBE.UseVisualStyleBackColor = False
        PanAbilit.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        PanAbilit.BackgroundImage = My.Resources.Resources.abilitazioni
        PanAbilit.BackgroundImageLayout = ImageLayout.Stretch
        PanAbilit.Controls.Add(Label60)
        PanAbilit.Controls.Add(Label62)
        PanAbilit.Controls.Add(dataDE)
        PanAbilit.Controls.Add(dataD1E)
        PanAbilit.Controls.Add(dataCE)
        PanAbilit.Controls.Add(dataC1E)
        PanAbilit.Controls.Add(dataBE)
        PanAbilit.Controls.Add(dataD)
        PanAbilit.Controls.Add(dataD1)
        PanAbilit.Controls.Add(dataC)
        PanAbilit.Controls.Add(dataC1)
        PanAbilit.Controls.Add(dataB)
        PanAbilit.Controls.Add(dataB1)
        PanAbilit.Controls.Add(dataA)
        PanAbilit.Controls.Add(dataA2)
        PanAbilit.Controls.Add(dataA1)
        PanAbilit.Controls.Add(dataAM)
        PanAbilit.Controls.Add(ann1DE)
        PanAbilit.Controls.Add(ann2DE)
        PanAbilit.Controls.Add(ann3DE)
        PanAbilit.Controls.Add(ann4DE)
        PanAbilit.Controls.Add(ann5DE)
        PanAbilit.Controls.Add(ann1D1E)
        PanAbilit.Controls.Add(ann2D1E)
        PanAbilit.Controls.Add(ann3D1E)
        PanAbilit.Controls.Add(ann4D1E)
        PanAbilit.Controls.Add(ann5D1E)
        PanAbilit.Controls.Add(ann1CE)
        PanAbilit.Controls.Add(ann2CE)
        PanAbilit.Controls.Add(ann3CE)
        PanAbilit.Controls.Add(ann4CE)
        PanAbilit.Controls.Add(ann5CE)
        PanAbilit.Controls.Add(ann1C1E)
        PanAbilit.Controls.Add(ann2C1E)
        PanAbilit.Controls.Add(ann3C1E)
        PanAbilit.Controls.Add(ann4C1E)
        PanAbilit.Controls.Add(ann5C1E)
        PanAbilit.Controls.Add(ann1BE)
        PanAbilit.Controls.Add(ann2BE)
        PanAbilit.Controls.Add(ann3BE)
        PanAbilit.Controls.Add(ann4BE)
        PanAbilit.Controls.Add(ann5BE)
        PanAbilit.Controls.Add(ann1D)
        PanAbilit.Controls.Add(ann2D)
        PanAbilit.Controls.Add(ann3D)
        PanAbilit.Controls.Add(ann4D)
        PanAbilit.Controls.Add(ann5D)
        PanAbilit.Controls.Add(ann1D1)
        PanAbilit.Controls.Add(ann2D1)
        PanAbilit.Controls.Add(ann3D1)
        PanAbilit.Controls.Add(ann4D1)
        PanAbilit.Controls.Add(ann5D1)
        PanAbilit.Controls.Add(ann1C)
        PanAbilit.Controls.Add(ann2C)
        PanAbilit.Controls.Add(ann3C)
        PanAbilit.Controls.Add(ann4C)
        PanAbilit.Controls.Add(ann5C)
        PanAbilit.Controls.Add(ann1C1)
        PanAbilit.Controls.Add(ann2C1)
        PanAbilit.Controls.Add(ann3C1)
        PanAbilit.Controls.Add(ann4C1)
        PanAbilit.Controls.Add(ann5C1)
        PanAbilit.Controls.Add(ann1B)
        PanAbilit.Controls.Add(ann2B)
        PanAbilit.Controls.Add(ann3B)
        PanAbilit.Controls.Add(ann4B)
        PanAbilit.Controls.Add(ann5B)
        PanAbilit.Controls.Add(ann1B1)
        PanAbilit.Controls.Add(ann2B1)
        PanAbilit.Controls.Add(ann3B1)
        PanAbilit.Controls.Add(ann4B1)
        PanAbilit.Controls.Add(ann5B1)
        PanAbilit.Controls.Add(ann1A)
        PanAbilit.Controls.Add(ann2A)
        PanAbilit.Controls.Add(ann3A)
        PanAbilit.Controls.Add(ann4A)
        PanAbilit.Controls.Add(ann5A)
        PanAbilit.Controls.Add(ann1A2)
        PanAbilit.Controls.Add(ann2A2)
        PanAbilit.Controls.Add(ann3A2)
        PanAbilit.Controls.Add(ann4A2)
        PanAbilit.Controls.Add(ann5A2)
        PanAbilit.Controls.Add(ann1A1)
        PanAbilit.Controls.Add(ann2A1)
        PanAbilit.Controls.Add(ann3A1)
        PanAbilit.Controls.Add(ann4A1)
        PanAbilit.Controls.Add(ann5A1)
        PanAbilit.Controls.Add(CBtBE)
        PanAbilit.Controls.Add(CBtDE)
        PanAbilit.Controls.Add(CBtD1E)
        PanAbilit.Controls.Add(CBtCE)
        PanAbilit.Controls.Add(CBtC1E)
        PanAbilit.Controls.Add(CBeDE)
        PanAbilit.Controls.Add(CBeD1E)
        PanAbilit.Controls.Add(CBeCE)
        PanAbilit.Controls.Add(CBeC1E)
        PanAbilit.Controls.Add(CBrDE)
        PanAbilit.Controls.Add(CBpDE)
        PanAbilit.Controls.Add(CBrD1E)
        PanAbilit.Controls.Add(CBpD1E)
        PanAbilit.Controls.Add(CBrBE)
        PanAbilit.Controls.Add(CBrCE)
        PanAbilit.Controls.Add(CBeBE)
        PanAbilit.Controls.Add(CBpCE)
        PanAbilit.Controls.Add(CBpBE)
        PanAbilit.Controls.Add(CBpD)
        PanAbilit.Controls.Add(CBrC1E)
        PanAbilit.Controls.Add(CBpC1E)
        PanAbilit.Controls.Add(CBrD)
        PanAbilit.Controls.Add(CBeD)
        PanAbilit.Controls.Add(CBrD1)
        PanAbilit.Controls.Add(CBeD1)
        PanAbilit.Controls.Add(CBpD1)
        PanAbilit.Controls.Add(CBrC)
        PanAbilit.Controls.Add(CBeC)
        PanAbilit.Controls.Add(CBpC)
        PanAbilit.Controls.Add(CBeC1)
        PanAbilit.Controls.Add(CBeB)
        PanAbilit.Controls.Add(CBrC1)
        PanAbilit.Controls.Add(CBeB1)
        PanAbilit.Controls.Add(CBpC1)
        PanAbilit.Controls.Add(CBpA)
        PanAbilit.Controls.Add(CBrB)
        PanAbilit.Controls.Add(CBrA)
        PanAbilit.Controls.Add(CBpB)
        PanAbilit.Controls.Add(CBeA)
        PanAbilit.Controls.Add(CBpA2)
        PanAbilit.Controls.Add(CBrB1)
        PanAbilit.Controls.Add(CBpB1)
        PanAbilit.Controls.Add(CBrA2)
        PanAbilit.Controls.Add(CBeA2)
        PanAbilit.Controls.Add(CBeA1)
        PanAbilit.Controls.Add(CBeAM)
        PanAbilit.Controls.Add(CBrA1)
        PanAbilit.Controls.Add(CBpA1)
        PanAbilit.Controls.Add(CBrAM)
        PanAbilit.Controls.Add(CBpAM)
        PanAbilit.Controls.Add(ann1AM)
        PanAbilit.Controls.Add(ann2AM)
        PanAbilit.Controls.Add(ann3AM)
        PanAbilit.Controls.Add(ann4AM)
        PanAbilit.Controls.Add(ann5AM)
        PanAbilit.Location = New Point(22, 71)
        PanAbilit.Name = "PanAbilit"
        PanAbilit.Size = New Size(626, 393)
        PanAbilit.TabIndex = 82
        dataDE.BackColor = Color.White
        dataDE.CharacterCasing = CharacterCasing.Upper
        dataDE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataDE.GotFocusColor = Color.Yellow
        dataDE.Location = New Point(239, 370)
        dataDE.LostFocusColor = Color.White
        dataDE.MaxLength = 15
        dataDE.Name = "dataDE"
        dataDE.ReadOnly = True
        dataDE.Size = New Size(87, 22)
        dataDE.TabIndex = 148
        dataDE.Tag = "0"
        dataD1E.BackColor = Color.White
        dataD1E.CharacterCasing = CharacterCasing.Upper
        dataD1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataD1E.GotFocusColor = Color.Yellow
        dataD1E.Location = New Point(239, 346)
        dataD1E.LostFocusColor = Color.White
        dataD1E.MaxLength = 15
        dataD1E.Name = "dataD1E"
        dataD1E.ReadOnly = True
        dataD1E.Size = New Size(87, 22)
        dataD1E.TabIndex = 137
        dataD1E.Tag = "0"
        dataCE.BackColor = Color.White
        dataCE.CharacterCasing = CharacterCasing.Upper
        dataCE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataCE.GotFocusColor = Color.Yellow
        dataCE.Location = New Point(239, 322)
        dataCE.LostFocusColor = Color.White
        dataCE.MaxLength = 15
        dataCE.Name = "dataCE"
        dataCE.ReadOnly = True
        dataCE.Size = New Size(87, 22)
        dataCE.TabIndex = 126
        dataCE.Tag = "0"
        dataC1E.BackColor = Color.White
        dataC1E.CharacterCasing = CharacterCasing.Upper
        dataC1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataC1E.GotFocusColor = Color.Yellow
        dataC1E.Location = New Point(239, 298)
        dataC1E.LostFocusColor = Color.White
        dataC1E.MaxLength = 15
        dataC1E.Name = "dataC1E"
        dataC1E.ReadOnly = True
        dataC1E.Size = New Size(87, 22)
        dataC1E.TabIndex = 115
        dataC1E.Tag = "0"
        dataBE.BackColor = Color.White
        dataBE.CharacterCasing = CharacterCasing.Upper
        dataBE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataBE.GotFocusColor = Color.Yellow
        dataBE.Location = New Point(239, 274)
        dataBE.LostFocusColor = Color.White
        dataBE.MaxLength = 15
        dataBE.Name = "dataBE"
        dataBE.ReadOnly = True
        dataBE.Size = New Size(87, 22)
        dataBE.TabIndex = 104
        dataBE.Tag = "0"
        dataD.BackColor = Color.White
        dataD.CharacterCasing = CharacterCasing.Upper
        dataD.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataD.GotFocusColor = Color.Yellow
        dataD.Location = New Point(239, 250)
        dataD.LostFocusColor = Color.White
        dataD.MaxLength = 15
        dataD.Name = "dataD"
        dataD.ReadOnly = True
        dataD.Size = New Size(87, 22)
        dataD.TabIndex = 93
        dataD.Tag = "0"
        dataD1.BackColor = Color.White
        dataD1.CharacterCasing = CharacterCasing.Upper
        dataD1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataD1.GotFocusColor = Color.Yellow
        dataD1.Location = New Point(239, 226)
        dataD1.LostFocusColor = Color.White
        dataD1.MaxLength = 15
        dataD1.Name = "dataD1"
        dataD1.ReadOnly = True
        dataD1.Size = New Size(87, 22)
        dataD1.TabIndex = 83
        dataD1.Tag = "0"
        dataC.BackColor = Color.White
        dataC.CharacterCasing = CharacterCasing.Upper
        dataC.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataC.GotFocusColor = Color.Yellow
        dataC.Location = New Point(239, 202)
        dataC.LostFocusColor = Color.White
        dataC.MaxLength = 15
        dataC.Name = "dataC"
        dataC.ReadOnly = True
        dataC.Size = New Size(87, 22)
        dataC.TabIndex = 73
        dataC.Tag = "0"
        dataC1.BackColor = Color.White
        dataC1.CharacterCasing = CharacterCasing.Upper
        dataC1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataC1.GotFocusColor = Color.Yellow
        dataC1.Location = New Point(239, 178)
        dataC1.LostFocusColor = Color.White
        dataC1.MaxLength = 15
        dataC1.Name = "dataC1"
        dataC1.ReadOnly = True
        dataC1.Size = New Size(87, 22)
        dataC1.TabIndex = 63
        dataC1.Tag = "0"
        dataB.BackColor = Color.White
        dataB.CharacterCasing = CharacterCasing.Upper
        dataB.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataB.GotFocusColor = Color.Yellow
        dataB.Location = New Point(239, 154)
        dataB.LostFocusColor = Color.White
        dataB.MaxLength = 15
        dataB.Name = "dataB"
        dataB.ReadOnly = True
        dataB.Size = New Size(87, 22)
        dataB.TabIndex = 53
        dataB.Tag = "0"
        dataB1.BackColor = Color.White
        dataB1.CharacterCasing = CharacterCasing.Upper
        dataB1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataB1.GotFocusColor = Color.Yellow
        dataB1.Location = New Point(239, 130)
        dataB1.LostFocusColor = Color.White
        dataB1.MaxLength = 15
        dataB1.Name = "dataB1"
        dataB1.ReadOnly = True
        dataB1.Size = New Size(87, 22)
        dataB1.TabIndex = 43
        dataB1.Tag = "0"
        dataA.BackColor = Color.White
        dataA.CharacterCasing = CharacterCasing.Upper
        dataA.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataA.GotFocusColor = Color.Yellow
        dataA.Location = New Point(239, 106)
        dataA.LostFocusColor = Color.White
        dataA.MaxLength = 15
        dataA.Name = "dataA"
        dataA.ReadOnly = True
        dataA.Size = New Size(87, 22)
        dataA.TabIndex = 33
        dataA.Tag = "0"
        dataA2.BackColor = Color.White
        dataA2.CharacterCasing = CharacterCasing.Upper
        dataA2.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataA2.GotFocusColor = Color.Yellow
        dataA2.Location = New Point(239, 82)
        dataA2.LostFocusColor = Color.White
        dataA2.MaxLength = 15
        dataA2.Name = "dataA2"
        dataA2.ReadOnly = True
        dataA2.Size = New Size(87, 22)
        dataA2.TabIndex = 23
        dataA2.Tag = "0"
        dataA1.BackColor = Color.White
        dataA1.CharacterCasing = CharacterCasing.Upper
        dataA1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataA1.GotFocusColor = Color.Yellow
        dataA1.Location = New Point(239, 58)
        dataA1.LostFocusColor = Color.White
        dataA1.MaxLength = 15
        dataA1.Name = "dataA1"
        dataA1.ReadOnly = True
        dataA1.Size = New Size(87, 22)
        dataA1.TabIndex = 13
        dataA1.Tag = "0"
        dataAM.BackColor = Color.White
        dataAM.CharacterCasing = CharacterCasing.Upper
        dataAM.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        dataAM.GotFocusColor = Color.Yellow
        dataAM.Location = New Point(239, 34)
        dataAM.LostFocusColor = Color.White
        dataAM.MaxLength = 15
        dataAM.Name = "dataAM"
        dataAM.ReadOnly = True
        dataAM.Size = New Size(87, 22)
        dataAM.TabIndex = 3
        dataAM.Tag = "0"
        ann1DE.BackColor = Color.White
        ann1DE.CharacterCasing = CharacterCasing.Upper
        ann1DE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1DE.GotFocusColor = Color.Yellow
        ann1DE.Location = New Point(329, 370)
        ann1DE.LostFocusColor = Color.White
        ann1DE.MaxLength = 15
        ann1DE.Name = "ann1DE"
        ann1DE.ReadOnly = True
        ann1DE.Size = New Size(49, 22)
        ann1DE.TabIndex = 149
        ann1DE.Tag = "14"
        ann2DE.BackColor = Color.White
        ann2DE.CharacterCasing = CharacterCasing.Upper
        ann2DE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2DE.GotFocusColor = Color.Yellow
        ann2DE.Location = New Point(380, 370)
        ann2DE.LostFocusColor = Color.White
        ann2DE.MaxLength = 15
        ann2DE.Name = "ann2DE"
        ann2DE.ReadOnly = True
        ann2DE.Size = New Size(49, 22)
        ann2DE.TabIndex = 150
        ann2DE.Tag = "14"
        ann3DE.BackColor = Color.White
        ann3DE.CharacterCasing = CharacterCasing.Upper
        ann3DE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3DE.GotFocusColor = Color.Yellow
        ann3DE.Location = New Point(431, 370)
        ann3DE.LostFocusColor = Color.White
        ann3DE.MaxLength = 15
        ann3DE.Name = "ann3DE"
        ann3DE.ReadOnly = True
        ann3DE.Size = New Size(49, 22)
        ann3DE.TabIndex = 151
        ann3DE.Tag = "14"
        ann4DE.BackColor = Color.White
        ann4DE.CharacterCasing = CharacterCasing.Upper
        ann4DE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann4DE.GotFocusColor = Color.Yellow
        ann4DE.Location = New Point(482, 370)
        ann4DE.LostFocusColor = Color.White
        ann4DE.MaxLength = 15
        ann4DE.Name = "ann4DE"
        ann4DE.ReadOnly = True
        ann4DE.Size = New Size(49, 22)
        ann4DE.TabIndex = 152
        ann4DE.Tag = "14"
        ann5DE.BackColor = Color.White
        ann5DE.CharacterCasing = CharacterCasing.Upper
        ann5DE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann5DE.GotFocusColor = Color.Yellow
        ann5DE.Location = New Point(532, 370)
        ann5DE.LostFocusColor = Color.White
        ann5DE.MaxLength = 15
        ann5DE.Name = "ann5DE"
        ann5DE.ReadOnly = True
        ann5DE.Size = New Size(49, 22)
        ann5DE.TabIndex = 153
        ann5DE.Tag = "14"
        ann1D1E.BackColor = Color.White
        ann1D1E.CharacterCasing = CharacterCasing.Upper
        ann1D1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1D1E.GotFocusColor = Color.Yellow
        ann1D1E.Location = New Point(329, 346)
        ann1D1E.LostFocusColor = Color.White
        ann1D1E.MaxLength = 15
        ann1D1E.Name = "ann1D1E"
        ann1D1E.ReadOnly = True
        ann1D1E.Size = New Size(49, 22)
        ann1D1E.TabIndex = 138
        ann1D1E.Tag = "13"
        ann2D1E.BackColor = Color.White
        ann2D1E.CharacterCasing = CharacterCasing.Upper
        ann2D1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2D1E.GotFocusColor = Color.Yellow
        ann2D1E.Location = New Point(380, 346)
        ann2D1E.LostFocusColor = Color.White
        ann2D1E.MaxLength = 15
        ann2D1E.Name = "ann2D1E"
        ann2D1E.ReadOnly = True
        ann2D1E.Size = New Size(49, 22)
        ann2D1E.TabIndex = 139
        ann2D1E.Tag = "13"
        ann3D1E.BackColor = Color.White
        ann3D1E.CharacterCasing = CharacterCasing.Upper
        ann3D1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3D1E.GotFocusColor = Color.Yellow
        ann3D1E.Location = New Point(431, 346)
        ann3D1E.LostFocusColor = Color.White
        ann3D1E.MaxLength = 15
        ann3D1E.Name = "ann3D1E"
        ann3D1E.ReadOnly = True
        ann3D1E.Size = New Size(49, 22)
        ann3D1E.TabIndex = 140
        ann3D1E.Tag = "13"
        ann4D1E.BackColor = Color.White
        ann4D1E.CharacterCasing = CharacterCasing.Upper
        ann4D1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann4D1E.GotFocusColor = Color.Yellow
        ann4D1E.Location = New Point(482, 346)
        ann4D1E.LostFocusColor = Color.White
        ann4D1E.MaxLength = 15
        ann4D1E.Name = "ann4D1E"
        ann4D1E.ReadOnly = True
        ann4D1E.Size = New Size(49, 22)
        ann4D1E.TabIndex = 141
        ann4D1E.Tag = "13"
        ann5D1E.BackColor = Color.White
        ann5D1E.CharacterCasing = CharacterCasing.Upper
        ann5D1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann5D1E.GotFocusColor = Color.Yellow
        ann5D1E.Location = New Point(532, 346)
        ann5D1E.LostFocusColor = Color.White
        ann5D1E.MaxLength = 15
        ann5D1E.Name = "ann5D1E"
        ann5D1E.ReadOnly = True
        ann5D1E.Size = New Size(49, 22)
        ann5D1E.TabIndex = 142
        ann5D1E.Tag = "13"
        ann1CE.BackColor = Color.White
        ann1CE.CharacterCasing = CharacterCasing.Upper
        ann1CE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1CE.GotFocusColor = Color.Yellow
        ann1CE.Location = New Point(329, 322)
        ann1CE.LostFocusColor = Color.White
        ann1CE.MaxLength = 15
        ann1CE.Name = "ann1CE"
        ann1CE.ReadOnly = True
        ann1CE.Size = New Size(49, 22)
        ann1CE.TabIndex = 127
        ann1CE.Tag = "12"
        ann2CE.BackColor = Color.White
        ann2CE.CharacterCasing = CharacterCasing.Upper
        ann2CE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2CE.GotFocusColor = Color.Yellow
        ann2CE.Location = New Point(380, 322)
        ann2CE.LostFocusColor = Color.White
        ann2CE.MaxLength = 15
        ann2CE.Name = "ann2CE"
        ann2CE.ReadOnly = True
        ann2CE.Size = New Size(49, 22)
        ann2CE.TabIndex = 128
        ann2CE.Tag = "12"
        ann3CE.BackColor = Color.White
        ann3CE.CharacterCasing = CharacterCasing.Upper
        ann3CE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3CE.GotFocusColor = Color.Yellow
        ann3CE.Location = New Point(431, 322)
        ann3CE.LostFocusColor = Color.White
        ann3CE.MaxLength = 15
        ann3CE.Name = "ann3CE"
        ann3CE.ReadOnly = True
        ann3CE.Size = New Size(49, 22)
        ann3CE.TabIndex = 129
        ann3CE.Tag = "12"
        ann4CE.BackColor = Color.White
        ann4CE.CharacterCasing = CharacterCasing.Upper
        ann4CE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann4CE.GotFocusColor = Color.Yellow
        ann4CE.Location = New Point(482, 322)
        ann4CE.LostFocusColor = Color.White
        ann4CE.MaxLength = 15
        ann4CE.Name = "ann4CE"
        ann4CE.ReadOnly = True
        ann4CE.Size = New Size(49, 22)
        ann4CE.TabIndex = 130
        ann4CE.Tag = "12"
        ann5CE.BackColor = Color.White
        ann5CE.CharacterCasing = CharacterCasing.Upper
        ann5CE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann5CE.GotFocusColor = Color.Yellow
        ann5CE.Location = New Point(532, 322)
        ann5CE.LostFocusColor = Color.White
        ann5CE.MaxLength = 15
        ann5CE.Name = "ann5CE"
        ann5CE.ReadOnly = True
        ann5CE.Size = New Size(49, 22)
        ann5CE.TabIndex = 131
        ann5CE.Tag = "12"
        ann1C1E.BackColor = Color.White
        ann1C1E.CharacterCasing = CharacterCasing.Upper
        ann1C1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1C1E.GotFocusColor = Color.Yellow
        ann1C1E.Location = New Point(329, 298)
        ann1C1E.LostFocusColor = Color.White
        ann1C1E.MaxLength = 15
        ann1C1E.Name = "ann1C1E"
        ann1C1E.ReadOnly = True
        ann1C1E.Size = New Size(49, 22)
        ann1C1E.TabIndex = 116
        ann1C1E.Tag = "11"
        ann2C1E.BackColor = Color.White
        ann2C1E.CharacterCasing = CharacterCasing.Upper
        ann2C1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2C1E.GotFocusColor = Color.Yellow
        ann2C1E.Location = New Point(380, 298)
        ann2C1E.LostFocusColor = Color.White
        ann2C1E.MaxLength = 15
        ann2C1E.Name = "ann2C1E"
        ann2C1E.ReadOnly = True
        ann2C1E.Size = New Size(49, 22)
        ann2C1E.TabIndex = 117
        ann2C1E.Tag = "11"
        ann3C1E.BackColor = Color.White
        ann3C1E.CharacterCasing = CharacterCasing.Upper
        ann3C1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3C1E.GotFocusColor = Color.Yellow
        ann3C1E.Location = New Point(431, 298)
        ann3C1E.LostFocusColor = Color.White
        ann3C1E.MaxLength = 15
        ann3C1E.Name = "ann3C1E"
        ann3C1E.ReadOnly = True
        ann3C1E.Size = New Size(49, 22)
        ann3C1E.TabIndex = 118
        ann3C1E.Tag = "11"
        ann4C1E.BackColor = Color.White
        ann4C1E.CharacterCasing = CharacterCasing.Upper
        ann4C1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann4C1E.GotFocusColor = Color.Yellow
        ann4C1E.Location = New Point(482, 298)
        ann4C1E.LostFocusColor = Color.White
        ann4C1E.MaxLength = 15
        ann4C1E.Name = "ann4C1E"
        ann4C1E.ReadOnly = True
        ann4C1E.Size = New Size(49, 22)
        ann4C1E.TabIndex = 119
        ann4C1E.Tag = "11"
        ann5C1E.BackColor = Color.White
        ann5C1E.CharacterCasing = CharacterCasing.Upper
        ann5C1E.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann5C1E.GotFocusColor = Color.Yellow
        ann5C1E.Location = New Point(532, 298)
        ann5C1E.LostFocusColor = Color.White
        ann5C1E.MaxLength = 15
        ann5C1E.Name = "ann5C1E"
        ann5C1E.ReadOnly = True
        ann5C1E.Size = New Size(49, 22)
        ann5C1E.TabIndex = 120
        ann5C1E.Tag = "11"
        ann1BE.BackColor = Color.White
        ann1BE.CharacterCasing = CharacterCasing.Upper
        ann1BE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1BE.GotFocusColor = Color.Yellow
        ann1BE.Location = New Point(329, 274)
        ann1BE.LostFocusColor = Color.White
        ann1BE.MaxLength = 15
        ann1BE.Name = "ann1BE"
        ann1BE.ReadOnly = True
        ann1BE.Size = New Size(49, 22)
        ann1BE.TabIndex = 105
        ann1BE.Tag = "10"
        ann2BE.BackColor = Color.White
        ann2BE.CharacterCasing = CharacterCasing.Upper
        ann2BE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2BE.GotFocusColor = Color.Yellow
        ann2BE.Location = New Point(380, 274)
        ann2BE.LostFocusColor = Color.White
        ann2BE.MaxLength = 15
        ann2BE.Name = "ann2BE"
        ann2BE.ReadOnly = True
        ann2BE.Size = New Size(49, 22)
        ann2BE.TabIndex = 106
        ann2BE.Tag = "10"
        ann3BE.BackColor = Color.White
        ann3BE.CharacterCasing = CharacterCasing.Upper
        ann3BE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3BE.GotFocusColor = Color.Yellow
        ann3BE.Location = New Point(431, 274)
        ann3BE.LostFocusColor = Color.White
        ann3BE.MaxLength = 15
        ann3BE.Name = "ann3BE"
        ann3BE.ReadOnly = True
        ann3BE.Size = New Size(49, 22)
        ann3BE.TabIndex = 107
        ann3BE.Tag = "10"
        ann4BE.BackColor = Color.White
        ann4BE.CharacterCasing = CharacterCasing.Upper
        ann4BE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann4BE.GotFocusColor = Color.Yellow
        ann4BE.Location = New Point(482, 274)
        ann4BE.LostFocusColor = Color.White
        ann4BE.MaxLength = 15
        ann4BE.Name = "ann4BE"
        ann4BE.ReadOnly = True
        ann4BE.Size = New Size(49, 22)
        ann4BE.TabIndex = 108
        ann4BE.Tag = "10"
        ann5BE.BackColor = Color.White
        ann5BE.CharacterCasing = CharacterCasing.Upper
        ann5BE.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann5BE.GotFocusColor = Color.Yellow
        ann5BE.Location = New Point(532, 274)
        ann5BE.LostFocusColor = Color.White
        ann5BE.MaxLength = 15
        ann5BE.Name = "ann5BE"
        ann5BE.ReadOnly = True
        ann5BE.Size = New Size(49, 22)
        ann5BE.TabIndex = 109
        ann5BE.Tag = "10"
        ann1D.BackColor = Color.White
        ann1D.CharacterCasing = CharacterCasing.Upper
        ann1D.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1D.GotFocusColor = Color.Yellow
        ann1D.Location = New Point(329, 250)
        ann1D.LostFocusColor = Color.White
        ann1D.MaxLength = 15
        ann1D.Name = "ann1D"
        ann1D.ReadOnly = True
        ann1D.Size = New Size(49, 22)
        ann1D.TabIndex = 94
        ann1D.Tag = "9"
        ann2D.BackColor = Color.White
        ann2D.CharacterCasing = CharacterCasing.Upper
        ann2D.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2D.GotFocusColor = Color.Yellow
        ann2D.Location = New Point(380, 250)
        ann2D.LostFocusColor = Color.White
        ann2D.MaxLength = 15
        ann2D.Name = "ann2D"
        ann2D.ReadOnly = True
        ann2D.Size = New Size(49, 22)
        ann2D.TabIndex = 95
        ann2D.Tag = "9"
        ann3D.BackColor = Color.White
        ann3D.CharacterCasing = CharacterCasing.Upper
        ann3D.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3D.GotFocusColor = Color.Yellow
        ann3D.Location = New Point(431, 250)
        ann3D.LostFocusColor = Color.White
        ann3D.MaxLength = 15
        ann3D.Name = "ann3D"
        ann3D.ReadOnly = True
        ann3D.Size = New Size(49, 22)
        ann3D.TabIndex = 96
        ann3D.Tag = "9"
        ann4D.BackColor = Color.White
        ann4D.CharacterCasing = CharacterCasing.Upper
        ann4D.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann4D.GotFocusColor = Color.Yellow
        ann4D.Location = New Point(482, 250)
        ann4D.LostFocusColor = Color.White
        ann4D.MaxLength = 15
        ann4D.Name = "ann4D"
        ann4D.ReadOnly = True
        ann4D.Size = New Size(49, 22)
        ann4D.TabIndex = 97
        ann4D.Tag = "9"
        ann5D.BackColor = Color.White
        ann5D.CharacterCasing = CharacterCasing.Upper
        ann5D.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann5D.GotFocusColor = Color.Yellow
        ann5D.Location = New Point(532, 250)
        ann5D.LostFocusColor = Color.White
        ann5D.MaxLength = 15
        ann5D.Name = "ann5D"
        ann5D.ReadOnly = True
        ann5D.Size = New Size(49, 22)
        ann5D.TabIndex = 98
        ann5D.Tag = "9"
        ann1D1.BackColor = Color.White
        ann1D1.CharacterCasing = CharacterCasing.Upper
        ann1D1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann1D1.GotFocusColor = Color.Yellow
        ann1D1.Location = New Point(329, 226)
        ann1D1.LostFocusColor = Color.White
        ann1D1.MaxLength = 15
        ann1D1.Name = "ann1D1"
        ann1D1.ReadOnly = True
        ann1D1.Size = New Size(49, 22)
        ann1D1.TabIndex = 84
        ann1D1.Tag = "8"
        ann2D1.BackColor = Color.White
        ann2D1.CharacterCasing = CharacterCasing.Upper
        ann2D1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann2D1.GotFocusColor = Color.Yellow
        ann2D1.Location = New Point(380, 226)
        ann2D1.LostFocusColor = Color.White
        ann2D1.MaxLength = 15
        ann2D1.Name = "ann2D1"
        ann2D1.ReadOnly = True
        ann2D1.Size = New Size(49, 22)
        ann2D1.TabIndex = 85
        ann2D1.Tag = "8"
        ann3D1.BackColor = Color.White
        ann3D1.CharacterCasing = CharacterCasing.Upper
        ann3D1.Font = New Font("Times New Roman", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ann3D1.GotFocusColor = Color.Yellow
        ann3D1.Location = New Point(431, 226)
    End Sub
End Class
