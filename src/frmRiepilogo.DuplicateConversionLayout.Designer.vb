Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.ann3A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3A1.Location = New System.Drawing.Point(449, 59)
        Me.ann3A1.LostFocusColor = System.Drawing.Color.White
        Me.ann3A1.MaxLength = 35
        Me.ann3A1.Name = "ann3A1"
        Me.ann3A1.ReadOnly = True
        Me.ann3A1.Size = New System.Drawing.Size(49, 22)
        Me.ann3A1.TabIndex = 9
        Me.ann3A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3A1.Visible = False
        '
        'ann4A1
        '
        Me.ann4A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4A1.Location = New System.Drawing.Point(502, 59)
        Me.ann4A1.LostFocusColor = System.Drawing.Color.White
        Me.ann4A1.MaxLength = 35
        Me.ann4A1.Name = "ann4A1"
        Me.ann4A1.ReadOnly = True
        Me.ann4A1.Size = New System.Drawing.Size(49, 22)
        Me.ann4A1.TabIndex = 10
        Me.ann4A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4A1.Visible = False
        '
        'ann1A2
        '
        Me.ann1A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1A2.Location = New System.Drawing.Point(343, 83)
        Me.ann1A2.LostFocusColor = System.Drawing.Color.White
        Me.ann1A2.MaxLength = 35
        Me.ann1A2.Name = "ann1A2"
        Me.ann1A2.ReadOnly = True
        Me.ann1A2.Size = New System.Drawing.Size(49, 22)
        Me.ann1A2.TabIndex = 13
        Me.ann1A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1A2.Visible = False
        '
        'ann2A2
        '
        Me.ann2A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2A2.Location = New System.Drawing.Point(396, 83)
        Me.ann2A2.LostFocusColor = System.Drawing.Color.White
        Me.ann2A2.MaxLength = 35
        Me.ann2A2.Name = "ann2A2"
        Me.ann2A2.ReadOnly = True
        Me.ann2A2.Size = New System.Drawing.Size(49, 22)
        Me.ann2A2.TabIndex = 14
        Me.ann2A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2A2.Visible = False
        '
        'ann3A2
        '
        Me.ann3A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3A2.Location = New System.Drawing.Point(449, 83)
        Me.ann3A2.LostFocusColor = System.Drawing.Color.White
        Me.ann3A2.MaxLength = 35
        Me.ann3A2.Name = "ann3A2"
        Me.ann3A2.ReadOnly = True
        Me.ann3A2.Size = New System.Drawing.Size(49, 22)
        Me.ann3A2.TabIndex = 15
        Me.ann3A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3A2.Visible = False
        '
        'ann4A2
        '
        Me.ann4A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4A2.Location = New System.Drawing.Point(502, 83)
        Me.ann4A2.LostFocusColor = System.Drawing.Color.White
        Me.ann4A2.MaxLength = 35
        Me.ann4A2.Name = "ann4A2"
        Me.ann4A2.ReadOnly = True
        Me.ann4A2.Size = New System.Drawing.Size(49, 22)
        Me.ann4A2.TabIndex = 16
        Me.ann4A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4A2.Visible = False
        '
        'ann1A
        '
        Me.ann1A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1A.Location = New System.Drawing.Point(343, 107)
        Me.ann1A.LostFocusColor = System.Drawing.Color.White
        Me.ann1A.MaxLength = 35
        Me.ann1A.Name = "ann1A"
        Me.ann1A.ReadOnly = True
        Me.ann1A.Size = New System.Drawing.Size(49, 22)
        Me.ann1A.TabIndex = 19
        Me.ann1A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1A.Visible = False
        '
        'ann2A
        '
        Me.ann2A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2A.Location = New System.Drawing.Point(396, 107)
        Me.ann2A.LostFocusColor = System.Drawing.Color.White
        Me.ann2A.MaxLength = 35
        Me.ann2A.Name = "ann2A"
        Me.ann2A.ReadOnly = True
        Me.ann2A.Size = New System.Drawing.Size(49, 22)
        Me.ann2A.TabIndex = 20
        Me.ann2A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2A.Visible = False
        '
        'ann3A
        '
        Me.ann3A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3A.Location = New System.Drawing.Point(449, 107)
        Me.ann3A.LostFocusColor = System.Drawing.Color.White
        Me.ann3A.MaxLength = 35
        Me.ann3A.Name = "ann3A"
        Me.ann3A.ReadOnly = True
        Me.ann3A.Size = New System.Drawing.Size(49, 22)
        Me.ann3A.TabIndex = 21
        Me.ann3A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3A.Visible = False
        '
        'ann4A
        '
        Me.ann4A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4A.Location = New System.Drawing.Point(502, 107)
        Me.ann4A.LostFocusColor = System.Drawing.Color.White
        Me.ann4A.MaxLength = 35
        Me.ann4A.Name = "ann4A"
        Me.ann4A.ReadOnly = True
        Me.ann4A.Size = New System.Drawing.Size(49, 22)
        Me.ann4A.TabIndex = 22
        Me.ann4A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4A.Visible = False
        '
        'ann5AM
        '
        Me.ann5AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5AM.Location = New System.Drawing.Point(554, 35)
        Me.ann5AM.LostFocusColor = System.Drawing.Color.White
        Me.ann5AM.MaxLength = 35
        Me.ann5AM.Name = "ann5AM"
        Me.ann5AM.ReadOnly = True
        Me.ann5AM.Size = New System.Drawing.Size(49, 22)
        Me.ann5AM.TabIndex = 5
        Me.ann5AM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5AM.Visible = False
        '
        'ann5A1
        '
        Me.ann5A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5A1.Location = New System.Drawing.Point(554, 59)
        Me.ann5A1.LostFocusColor = System.Drawing.Color.White
        Me.ann5A1.MaxLength = 35
        Me.ann5A1.Name = "ann5A1"
        Me.ann5A1.ReadOnly = True
        Me.ann5A1.Size = New System.Drawing.Size(49, 22)
        Me.ann5A1.TabIndex = 11
        Me.ann5A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5A1.Visible = False
        '
        'ann5A2
        '
        Me.ann5A2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5A2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A2.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5A2.Location = New System.Drawing.Point(554, 83)
        Me.ann5A2.LostFocusColor = System.Drawing.Color.White
        Me.ann5A2.MaxLength = 35
        Me.ann5A2.Name = "ann5A2"
        Me.ann5A2.ReadOnly = True
        Me.ann5A2.Size = New System.Drawing.Size(49, 22)
        Me.ann5A2.TabIndex = 17
        Me.ann5A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5A2.Visible = False
        '
        'ann5A
        '
        Me.ann5A.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5A.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5A.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5A.Location = New System.Drawing.Point(554, 107)
        Me.ann5A.LostFocusColor = System.Drawing.Color.White
        Me.ann5A.MaxLength = 35
        Me.ann5A.Name = "ann5A"
        Me.ann5A.ReadOnly = True
        Me.ann5A.Size = New System.Drawing.Size(49, 22)
        Me.ann5A.TabIndex = 23
        Me.ann5A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5A.Visible = False
        '
        'ann1B1
        '
        Me.ann1B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1B1.Location = New System.Drawing.Point(343, 131)
        Me.ann1B1.LostFocusColor = System.Drawing.Color.White
        Me.ann1B1.MaxLength = 35
        Me.ann1B1.Name = "ann1B1"
        Me.ann1B1.ReadOnly = True
        Me.ann1B1.Size = New System.Drawing.Size(49, 22)
        Me.ann1B1.TabIndex = 25
        Me.ann1B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1B1.Visible = False
        '
        'ann2B1
        '
        Me.ann2B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2B1.Location = New System.Drawing.Point(396, 131)
        Me.ann2B1.LostFocusColor = System.Drawing.Color.White
        Me.ann2B1.MaxLength = 35
        Me.ann2B1.Name = "ann2B1"
        Me.ann2B1.ReadOnly = True
        Me.ann2B1.Size = New System.Drawing.Size(49, 22)
        Me.ann2B1.TabIndex = 26
        Me.ann2B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2B1.Visible = False
        '
        'ann3B1
        '
        Me.ann3B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3B1.Location = New System.Drawing.Point(449, 131)
        Me.ann3B1.LostFocusColor = System.Drawing.Color.White
        Me.ann3B1.MaxLength = 35
        Me.ann3B1.Name = "ann3B1"
        Me.ann3B1.ReadOnly = True
        Me.ann3B1.Size = New System.Drawing.Size(49, 22)
        Me.ann3B1.TabIndex = 27
        Me.ann3B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3B1.Visible = False
        '
        'ann4B1
        '
        Me.ann4B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4B1.Location = New System.Drawing.Point(502, 131)
        Me.ann4B1.LostFocusColor = System.Drawing.Color.White
        Me.ann4B1.MaxLength = 35
        Me.ann4B1.Name = "ann4B1"
        Me.ann4B1.ReadOnly = True
        Me.ann4B1.Size = New System.Drawing.Size(49, 22)
        Me.ann4B1.TabIndex = 28
        Me.ann4B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4B1.Visible = False
        '
        'ann5B1
        '
        Me.ann5B1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5B1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5B1.Location = New System.Drawing.Point(554, 131)
        Me.ann5B1.LostFocusColor = System.Drawing.Color.White
        Me.ann5B1.MaxLength = 35
        Me.ann5B1.Name = "ann5B1"
        Me.ann5B1.ReadOnly = True
        Me.ann5B1.Size = New System.Drawing.Size(49, 22)
        Me.ann5B1.TabIndex = 29
        Me.ann5B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5B1.Visible = False
        '
        'ann2AM
        '
        Me.ann2AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2AM.Location = New System.Drawing.Point(396, 35)
        Me.ann2AM.LostFocusColor = System.Drawing.Color.White
        Me.ann2AM.MaxLength = 35
        Me.ann2AM.Name = "ann2AM"
        Me.ann2AM.ReadOnly = True
        Me.ann2AM.Size = New System.Drawing.Size(49, 22)
        Me.ann2AM.TabIndex = 2
        Me.ann2AM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2AM.Visible = False
        '
        'ann1AM
        '
        Me.ann1AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1AM.Location = New System.Drawing.Point(343, 35)
        Me.ann1AM.LostFocusColor = System.Drawing.Color.White
        Me.ann1AM.MaxLength = 35
        Me.ann1AM.Name = "ann1AM"
        Me.ann1AM.ReadOnly = True
        Me.ann1AM.Size = New System.Drawing.Size(49, 22)
        Me.ann1AM.TabIndex = 1
        Me.ann1AM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1AM.Visible = False
        '
        'dataDE
        '
        Me.dataDE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataDE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataDE.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataDE.Location = New System.Drawing.Point(249, 371)
        Me.dataDE.LostFocusColor = System.Drawing.Color.White
        Me.dataDE.MaxLength = 35
        Me.dataDE.Name = "dataDE"
        Me.dataDE.ReadOnly = True
        Me.dataDE.Size = New System.Drawing.Size(90, 22)
        Me.dataDE.TabIndex = 84
        Me.dataDE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataDE.Visible = False
        '
        'dataD1E
        '
        Me.dataD1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataD1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataD1E.Location = New System.Drawing.Point(249, 347)
        Me.dataD1E.LostFocusColor = System.Drawing.Color.White
        Me.dataD1E.MaxLength = 35
        Me.dataD1E.Name = "dataD1E"
        Me.dataD1E.ReadOnly = True
        Me.dataD1E.Size = New System.Drawing.Size(90, 22)
        Me.dataD1E.TabIndex = 78
        Me.dataD1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataD1E.Visible = False
        '
        'dataCE
        '
        Me.dataCE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataCE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataCE.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataCE.Location = New System.Drawing.Point(249, 323)
        Me.dataCE.LostFocusColor = System.Drawing.Color.White
        Me.dataCE.MaxLength = 35
        Me.dataCE.Name = "dataCE"
        Me.dataCE.ReadOnly = True
        Me.dataCE.Size = New System.Drawing.Size(90, 22)
        Me.dataCE.TabIndex = 72
        Me.dataCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataCE.Visible = False
        '
        'dataD
        '
        Me.dataD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataD.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataD.Location = New System.Drawing.Point(249, 251)
        Me.dataD.LostFocusColor = System.Drawing.Color.White
        Me.dataD.MaxLength = 35
        Me.dataD.Name = "dataD"
        Me.dataD.ReadOnly = True
        Me.dataD.Size = New System.Drawing.Size(90, 22)
        Me.dataD.TabIndex = 54
        Me.dataD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataD.Visible = False
        '
        'dataBE
        '
        Me.dataBE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataBE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataBE.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataBE.Location = New System.Drawing.Point(249, 275)
        Me.dataBE.LostFocusColor = System.Drawing.Color.White
        Me.dataBE.MaxLength = 35
        Me.dataBE.Name = "dataBE"
        Me.dataBE.ReadOnly = True
        Me.dataBE.Size = New System.Drawing.Size(90, 22)
        Me.dataBE.TabIndex = 60
        Me.dataBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataBE.Visible = False
        '
        'dataC1E
        '
        Me.dataC1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataC1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataC1E.Location = New System.Drawing.Point(249, 299)
        Me.dataC1E.LostFocusColor = System.Drawing.Color.White
        Me.dataC1E.MaxLength = 35
        Me.dataC1E.Name = "dataC1E"
        Me.dataC1E.ReadOnly = True
        Me.dataC1E.Size = New System.Drawing.Size(90, 22)
        Me.dataC1E.TabIndex = 66
        Me.dataC1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataC1E.Visible = False
        '
        'dataB1
        '
        Me.dataB1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataB1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB1.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataB1.Location = New System.Drawing.Point(249, 131)
        Me.dataB1.LostFocusColor = System.Drawing.Color.White
        Me.dataB1.MaxLength = 35
        Me.dataB1.Name = "dataB1"
        Me.dataB1.ReadOnly = True
        Me.dataB1.Size = New System.Drawing.Size(90, 22)
        Me.dataB1.TabIndex = 24
        Me.dataB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataB1.Visible = False
        '
        'dataB
        '
        Me.dataB.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataB.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataB.Location = New System.Drawing.Point(249, 155)
        Me.dataB.LostFocusColor = System.Drawing.Color.White
        Me.dataB.MaxLength = 35
        Me.dataB.Name = "dataB"
        Me.dataB.ReadOnly = True
        Me.dataB.Size = New System.Drawing.Size(90, 22)
        Me.dataB.TabIndex = 30
        Me.dataB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataB.Visible = False
        '
        'dataC1
        '
        Me.dataC1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataC1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataC1.Location = New System.Drawing.Point(249, 179)
        Me.dataC1.LostFocusColor = System.Drawing.Color.White
        Me.dataC1.MaxLength = 35
        Me.dataC1.Name = "dataC1"
        Me.dataC1.ReadOnly = True
        Me.dataC1.Size = New System.Drawing.Size(90, 22)
        Me.dataC1.TabIndex = 36
        Me.dataC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataC1.Visible = False
        '
        'dataC
        '
        Me.dataC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataC.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataC.Location = New System.Drawing.Point(249, 203)
        Me.dataC.LostFocusColor = System.Drawing.Color.White
        Me.dataC.MaxLength = 35
        Me.dataC.Name = "dataC"
        Me.dataC.ReadOnly = True
        Me.dataC.Size = New System.Drawing.Size(90, 22)
        Me.dataC.TabIndex = 42
        Me.dataC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataC.Visible = False
        '
        'dataD1
        '
        Me.dataD1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataD1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataD1.Location = New System.Drawing.Point(249, 227)
        Me.dataD1.LostFocusColor = System.Drawing.Color.White
        Me.dataD1.MaxLength = 35
        Me.dataD1.Name = "dataD1"
        Me.dataD1.ReadOnly = True
        Me.dataD1.Size = New System.Drawing.Size(90, 22)
        Me.dataD1.TabIndex = 48
        Me.dataD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataD1.Visible = False
        '
        'dataA
        '
        Me.dataA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataA.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataA.Location = New System.Drawing.Point(249, 107)
        Me.dataA.LostFocusColor = System.Drawing.Color.White
        Me.dataA.MaxLength = 35
        Me.dataA.Name = "dataA"
        Me.dataA.ReadOnly = True
        Me.dataA.Size = New System.Drawing.Size(90, 22)
        Me.dataA.TabIndex = 18
        Me.dataA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataA.Visible = False
        '
        'dataA2
        '
        Me.dataA2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataA2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA2.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataA2.Location = New System.Drawing.Point(249, 83)
        Me.dataA2.LostFocusColor = System.Drawing.Color.White
        Me.dataA2.MaxLength = 35
        Me.dataA2.Name = "dataA2"
        Me.dataA2.ReadOnly = True
        Me.dataA2.Size = New System.Drawing.Size(90, 22)
        Me.dataA2.TabIndex = 12
        Me.dataA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataA2.Visible = False
        '
        'dataA1
        '
        Me.dataA1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataA1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA1.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataA1.Location = New System.Drawing.Point(249, 59)
        Me.dataA1.LostFocusColor = System.Drawing.Color.White
        Me.dataA1.MaxLength = 35
        Me.dataA1.Name = "dataA1"
        Me.dataA1.ReadOnly = True
        Me.dataA1.Size = New System.Drawing.Size(90, 22)
        Me.dataA1.TabIndex = 6
        Me.dataA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataA1.Visible = False
        '
        'dataAM
        '
        Me.dataAM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dataAM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataAM.GotFocusColor = System.Drawing.Color.Yellow
        Me.dataAM.Location = New System.Drawing.Point(249, 35)
        Me.dataAM.LostFocusColor = System.Drawing.Color.White
        Me.dataAM.MaxLength = 35
        Me.dataAM.Name = "dataAM"
        Me.dataAM.ReadOnly = True
        Me.dataAM.Size = New System.Drawing.Size(90, 22)
        Me.dataAM.TabIndex = 0
        Me.dataAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dataAM.Visible = False
        '
        'protrecucred
        '
        Me.protrecucred.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protrecucred.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protrecucred.GotFocusColor = System.Drawing.Color.Yellow
        Me.protrecucred.Location = New System.Drawing.Point(291, 465)
        Me.protrecucred.LostFocusColor = System.Drawing.Color.White
        Me.protrecucred.MaxLength = 10
        Me.protrecucred.Name = "protrecucred"
        Me.protrecucred.ReadOnly = True
        Me.protrecucred.Size = New System.Drawing.Size(191, 25)
        Me.protrecucred.TabIndex = 14
        Me.protrecucred.Visible = False
        '
        'ccp4028
        '
        Me.ccp4028.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ccp4028.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccp4028.GotFocusColor = System.Drawing.Color.Yellow
        Me.ccp4028.Location = New System.Drawing.Point(286, 474)
        Me.ccp4028.LostFocusColor = System.Drawing.Color.White
        Me.ccp4028.MaxLength = 10
        Me.ccp4028.Name = "ccp4028"
        Me.ccp4028.ReadOnly = True
        Me.ccp4028.Size = New System.Drawing.Size(191, 25)
        Me.ccp4028.TabIndex = 16
        Me.ccp4028.Visible = False
        '
        'ccp9001
        '
        Me.ccp9001.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ccp9001.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccp9001.GotFocusColor = System.Drawing.Color.Yellow
        Me.ccp9001.Location = New System.Drawing.Point(100, 476)
        Me.ccp9001.LostFocusColor = System.Drawing.Color.White
        Me.ccp9001.MaxLength = 10
        Me.ccp9001.Name = "ccp9001"
        Me.ccp9001.ReadOnly = True
        Me.ccp9001.Size = New System.Drawing.Size(191, 25)
        Me.ccp9001.TabIndex = 15
        Me.ccp9001.Visible = False
        '
        'luogo
        '
        Me.luogo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogo.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogo.Location = New System.Drawing.Point(289, 477)
        Me.luogo.LostFocusColor = System.Drawing.Color.White
        Me.luogo.MaxLength = 10
        Me.luogo.Name = "luogo"
        Me.luogo.ReadOnly = True
        Me.luogo.Size = New System.Drawing.Size(188, 25)
        Me.luogo.TabIndex = 13
        Me.luogo.Visible = False
        '
        'abieli
        '
        Me.abieli.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abieli.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abieli.GotFocusColor = System.Drawing.Color.Yellow
        Me.abieli.Location = New System.Drawing.Point(291, 470)
        Me.abieli.LostFocusColor = System.Drawing.Color.White
        Me.abieli.MaxLength = 10
        Me.abieli.Name = "abieli"
        Me.abieli.ReadOnly = True
        Me.abieli.Size = New System.Drawing.Size(191, 25)
        Me.abieli.TabIndex = 12
        Me.abieli.Visible = False
        '
        'GroupAbilitazioni
        '
        Me.GroupAbilitazioni.BackColor = System.Drawing.Color.Navy
        Me.GroupAbilitazioni.Controls.Add(Me.protrecucred)
        Me.GroupAbilitazioni.Controls.Add(Me.ccp4028)
        Me.GroupAbilitazioni.Controls.Add(Me.btnAnnulla)
        Me.GroupAbilitazioni.Controls.Add(Me.ccp9001)
        Me.GroupAbilitazioni.Controls.Add(Me.luogo)
        Me.GroupAbilitazioni.Controls.Add(Me.PanAbilit)
        Me.GroupAbilitazioni.Controls.Add(Me.abieli)
        Me.GroupAbilitazioni.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupAbilitazioni.ForeColor = System.Drawing.Color.Yellow
        Me.GroupAbilitazioni.Location = New System.Drawing.Point(231, 12)
        Me.GroupAbilitazioni.Name = "GroupAbilitazioni"
        Me.GroupAbilitazioni.Size = New System.Drawing.Size(680, 514)
        Me.GroupAbilitazioni.TabIndex = 11
        Me.GroupAbilitazioni.TabStop = False
        Me.GroupAbilitazioni.Text = " Schema Abilitazioni "
        Me.GroupAbilitazioni.Visible = False
        '
        'GroupDupl
        '
        Me.GroupDupl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupDupl.Controls.Add(Me.b9001)
        Me.GroupDupl.Controls.Add(Me.b4028)
        Me.GroupDupl.Controls.Add(Me.abiposselid)
        Me.GroupDupl.Controls.Add(Me.abirichconv)
        Me.GroupDupl.Controls.Add(Me.ncqccardd)
        Me.GroupDupl.Controls.Add(Me.Label69)
        Me.GroupDupl.Controls.Add(Me.btnAbilit2)
        Me.GroupDupl.Controls.Add(Me.scadpatd)
        Me.GroupDupl.Controls.Add(Me.Label70)
        Me.GroupDupl.Controls.Add(Me.datvisd)
        Me.GroupDupl.Controls.Add(Me.npatpossd)
        Me.GroupDupl.Controls.Add(Me.Label71)
        Me.GroupDupl.Controls.Add(Me.prestecniched)
        Me.GroupDupl.Controls.Add(Me.Label72)
        Me.GroupDupl.Controls.Add(Me.emisspatd)
        Me.GroupDupl.Controls.Add(Me.Label73)
        Me.GroupDupl.Controls.Add(Me.codmedd)
        Me.GroupDupl.Controls.Add(Me.Label74)
        Me.GroupDupl.Controls.Add(Me.idpagassd)
        Me.GroupDupl.Controls.Add(Me.Label75)
        Me.GroupDupl.Controls.Add(Me.Label77)
        Me.GroupDupl.Controls.Add(Me.Label78)
        Me.GroupDupl.Controls.Add(Me.Label79)
        Me.GroupDupl.Controls.Add(Me.abipossd)
        Me.GroupDupl.Controls.Add(Me.Label76)
        Me.GroupDupl.Controls.Add(Me.recapitod)
        Me.GroupDupl.Controls.Add(Me.Panconv)
        Me.GroupDupl.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDupl.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDupl.Location = New System.Drawing.Point(3, 364)
        Me.GroupDupl.Name = "GroupDupl"
        Me.GroupDupl.Size = New System.Drawing.Size(1135, 151)
        Me.GroupDupl.TabIndex = 2
        Me.GroupDupl.TabStop = False
        Me.GroupDupl.Text = " Dati Richiesta "
        Me.GroupDupl.Visible = False
        '
        'b9001
        '
        Me.b9001.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.b9001.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9001.GotFocusColor = System.Drawing.Color.Yellow
        Me.b9001.Location = New System.Drawing.Point(590, 8)
        Me.b9001.LostFocusColor = System.Drawing.Color.White
        Me.b9001.MaxLength = 25
        Me.b9001.Name = "b9001"
        Me.b9001.ReadOnly = True
        Me.b9001.Size = New System.Drawing.Size(270, 25)
        Me.b9001.TabIndex = 89
        Me.b9001.Visible = False
        '
        'b4028
        '
        Me.b4028.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.b4028.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4028.GotFocusColor = System.Drawing.Color.Yellow
        Me.b4028.Location = New System.Drawing.Point(301, 4)
        Me.b4028.LostFocusColor = System.Drawing.Color.White
        Me.b4028.MaxLength = 25
        Me.b4028.Name = "b4028"
        Me.b4028.ReadOnly = True
        Me.b4028.Size = New System.Drawing.Size(270, 25)
        Me.b4028.TabIndex = 88
        Me.b4028.Visible = False
        '
        'abiposselid
        '
        Me.abiposselid.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiposselid.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiposselid.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiposselid.Location = New System.Drawing.Point(539, 55)
        Me.abiposselid.LostFocusColor = System.Drawing.Color.White
        Me.abiposselid.MaxLength = 10
        Me.abiposselid.Name = "abiposselid"
        Me.abiposselid.ReadOnly = True
        Me.abiposselid.Size = New System.Drawing.Size(188, 25)
        Me.abiposselid.TabIndex = 4
        '
        'abirichconv
        '
        Me.abirichconv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abirichconv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abirichconv.GotFocusColor = System.Drawing.Color.Yellow
        Me.abirichconv.Location = New System.Drawing.Point(539, 55)
        Me.abirichconv.LostFocusColor = System.Drawing.Color.White
        Me.abirichconv.MaxLength = 10
        Me.abirichconv.Name = "abirichconv"
        Me.abirichconv.ReadOnly = True
        Me.abirichconv.Size = New System.Drawing.Size(188, 25)
        Me.abirichconv.TabIndex = 87
        '
        'ncqccardd
        '
        Me.ncqccardd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqccardd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqccardd.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncqccardd.Location = New System.Drawing.Point(837, 54)
        Me.ncqccardd.LostFocusColor = System.Drawing.Color.White
        Me.ncqccardd.MaxLength = 15
        Me.ncqccardd.Name = "ncqccardd"
        Me.ncqccardd.ReadOnly = True
        Me.ncqccardd.Size = New System.Drawing.Size(115, 25)
        Me.ncqccardd.TabIndex = 6
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(834, 35)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(118, 17)
        Me.Label69.TabIndex = 83
        Me.Label69.Text = "N° C.Q.C. CARD"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'scadpatd
        '
        Me.scadpatd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.scadpatd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadpatd.GotFocusColor = System.Drawing.Color.Yellow
        Me.scadpatd.Location = New System.Drawing.Point(236, 55)
        Me.scadpatd.LostFocusColor = System.Drawing.Color.White
        Me.scadpatd.MaxLength = 10
        Me.scadpatd.Name = "scadpatd"
        Me.scadpatd.ReadOnly = True
        Me.scadpatd.Size = New System.Drawing.Size(83, 25)
        Me.scadpatd.TabIndex = 2
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(233, 35)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 17)
        Me.Label70.TabIndex = 76
        Me.Label70.Text = "SCADENZA"
        '
        'datvisd
        '
        Me.datvisd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.datvisd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datvisd.GotFocusColor = System.Drawing.Color.Yellow
        Me.datvisd.Location = New System.Drawing.Point(112, 114)
        Me.datvisd.LostFocusColor = System.Drawing.Color.White
        Me.datvisd.MaxLength = 35
        Me.datvisd.Name = "datvisd"
        Me.datvisd.ReadOnly = True
        Me.datvisd.Size = New System.Drawing.Size(93, 25)
        Me.datvisd.TabIndex = 9
        '
        'npatpossd
        '
        Me.npatpossd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatpossd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatpossd.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatpossd.Location = New System.Drawing.Point(14, 55)
        Me.npatpossd.LostFocusColor = System.Drawing.Color.White
        Me.npatpossd.MaxLength = 15
        Me.npatpossd.Name = "npatpossd"
        Me.npatpossd.ReadOnly = True
        Me.npatpossd.Size = New System.Drawing.Size(113, 25)
        Me.npatpossd.TabIndex = 0
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(17, 35)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(102, 17)
        Me.Label71.TabIndex = 74
        Me.Label71.Text = "N° PAT. POSS."
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prestecniched
        '
        Me.prestecniched.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.prestecniched.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prestecniched.GotFocusColor = System.Drawing.Color.Yellow
        Me.prestecniched.Location = New System.Drawing.Point(218, 113)
        Me.prestecniched.LostFocusColor = System.Drawing.Color.White
        Me.prestecniched.MaxLength = 10
        Me.prestecniched.Name = "prestecniched"
        Me.prestecniched.ReadOnly = True
        Me.prestecniched.Size = New System.Drawing.Size(206, 25)
        Me.prestecniched.TabIndex = 10
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(225, 93)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(188, 17)
        Me.Label72.TabIndex = 70
        Me.Label72.Text = "PRESCRIZIONI TECNICHE"
        '
        'emisspatd
        '
        Me.emisspatd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.emisspatd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emisspatd.GotFocusColor = System.Drawing.Color.Yellow
        Me.emisspatd.Location = New System.Drawing.Point(145, 55)
        Me.emisspatd.LostFocusColor = System.Drawing.Color.White
        Me.emisspatd.MaxLength = 10
        Me.emisspatd.Name = "emisspatd"
        Me.emisspatd.ReadOnly = True
        Me.emisspatd.Size = New System.Drawing.Size(83, 25)
        Me.emisspatd.TabIndex = 1
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(144, 35)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(87, 17)
        Me.Label73.TabIndex = 69
        Me.Label73.Text = "EMISSIONE"
        '
        'codmedd
        '
        Me.codmedd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codmedd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codmedd.GotFocusColor = System.Drawing.Color.Yellow
        Me.codmedd.Location = New System.Drawing.Point(14, 114)
        Me.codmedd.LostFocusColor = System.Drawing.Color.White
        Me.codmedd.MaxLength = 6
        Me.codmedd.Name = "codmedd"
        Me.codmedd.ReadOnly = True
        Me.codmedd.Size = New System.Drawing.Size(89, 25)
        Me.codmedd.TabIndex = 8
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(11, 94)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(85, 17)
        Me.Label74.TabIndex = 63
        Me.Label74.Text = "COD. MED."
        '
        'idpagassd
        '
        Me.idpagassd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagassd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagassd.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagassd.Location = New System.Drawing.Point(963, 55)
        Me.idpagassd.LostFocusColor = System.Drawing.Color.White
        Me.idpagassd.MaxLength = 20
        Me.idpagassd.Name = "idpagassd"
        Me.idpagassd.ReadOnly = True
        Me.idpagassd.Size = New System.Drawing.Size(154, 25)
        Me.idpagassd.TabIndex = 7
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(962, 35)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(157, 17)
        Me.Label75.TabIndex = 51
        Me.Label75.Text = "IDENT.  PAGAMENTO"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(111, 94)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(98, 17)
        Me.Label77.TabIndex = 64
        Me.Label77.Text = "DATA VISITA"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(443, 93)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(150, 17)
        Me.Label78.TabIndex = 58
        Me.Label78.Text = "RECAPITO PATENTE"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(334, 35)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(197, 17)
        Me.Label79.TabIndex = 54
        Me.Label79.Text = "ABILITAZIONI POSSEDUTE"
        '
        'abipossd
        '
        Me.abipossd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abipossd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abipossd.GotFocusColor = System.Drawing.Color.Yellow
        Me.abipossd.Location = New System.Drawing.Point(335, 55)
        Me.abipossd.LostFocusColor = System.Drawing.Color.White
        Me.abipossd.MaxLength = 10
        Me.abipossd.Name = "abipossd"
        Me.abipossd.ReadOnly = True
        Me.abipossd.Size = New System.Drawing.Size(192, 25)
        Me.abipossd.TabIndex = 3
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(536, 35)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(191, 17)
        Me.Label76.TabIndex = 86
        Me.Label76.Text = "ABILITAZ. DA ELIMINARE"
        '
        'recapitod
        '
        Me.recapitod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.recapitod.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recapitod.GotFocusColor = System.Drawing.Color.Yellow
        Me.recapitod.Location = New System.Drawing.Point(442, 113)
        Me.recapitod.LostFocusColor = System.Drawing.Color.White
        Me.recapitod.MaxLength = 10
        Me.recapitod.Name = "recapitod"
        Me.recapitod.ReadOnly = True
        Me.recapitod.Size = New System.Drawing.Size(675, 25)
        Me.recapitod.TabIndex = 11
        '
        'Panconv
        '
        Me.Panconv.Controls.Add(Me.validiAAD)
        Me.Panconv.Controls.Add(Me.Label83)
        Me.Panconv.Controls.Add(Me.validimmd)
        Me.Panconv.Controls.Add(Me.Label84)
        Me.Panconv.Controls.Add(Me.Label85)
        Me.Panconv.Controls.Add(Me.STATOESTERO)
        Me.Panconv.Controls.Add(Me.Label82)
        Me.Panconv.Controls.Add(Me.SCADESTE)
        Me.Panconv.Controls.Add(Me.Label80)
        Me.Panconv.Controls.Add(Me.NPATESTERA)
        Me.Panconv.Controls.Add(Me.Label81)
        Me.Panconv.Location = New System.Drawing.Point(431, 86)
        Me.Panconv.Name = "Panconv"
        Me.Panconv.Size = New System.Drawing.Size(698, 59)
        Me.Panconv.TabIndex = 11
        Me.Panconv.Visible = False
        '
        'validiAAD
        '
        Me.validiAAD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.validiAAD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.validiAAD.GotFocusColor = System.Drawing.Color.Yellow
        Me.validiAAD.Location = New System.Drawing.Point(55, 28)
        Me.validiAAD.LostFocusColor = System.Drawing.Color.White
        Me.validiAAD.MaxLength = 2
        Me.validiAAD.Name = "validiAAD"
        Me.validiAAD.ReadOnly = True
        Me.validiAAD.Size = New System.Drawing.Size(30, 25)
        Me.validiAAD.TabIndex = 0
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Yellow
        Me.Label83.Location = New System.Drawing.Point(17, 33)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(36, 22)
        Me.Label83.TabIndex = 107
        Me.Label83.Text = "AA"
        '
        'validimmd
        '
        Me.validimmd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.validimmd.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.validimmd.GotFocusColor = System.Drawing.Color.Yellow
        Me.validimmd.Location = New System.Drawing.Point(140, 28)
        Me.validimmd.LostFocusColor = System.Drawing.Color.White
        Me.validimmd.MaxLength = 2
        Me.validimmd.Name = "validimmd"
        Me.validimmd.ReadOnly = True
        Me.validimmd.Size = New System.Drawing.Size(30, 25)
        Me.validimmd.TabIndex = 1
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Yellow
        Me.Label84.Location = New System.Drawing.Point(91, 33)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(46, 22)
        Me.Label84.TabIndex = 108
        Me.Label84.Text = "MM"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(6, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(183, 17)
        Me.Label85.TabIndex = 106
        Me.Label85.Text = "VALIDITA'  (ANNI / MESI)"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'STATOESTERO
        '
        Me.STATOESTERO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.STATOESTERO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STATOESTERO.GotFocusColor = System.Drawing.Color.Yellow
        Me.STATOESTERO.Location = New System.Drawing.Point(424, 28)
        Me.STATOESTERO.LostFocusColor = System.Drawing.Color.White
        Me.STATOESTERO.MaxLength = 10
        Me.STATOESTERO.Name = "STATOESTERO"
        Me.STATOESTERO.ReadOnly = True
        Me.STATOESTERO.Size = New System.Drawing.Size(270, 25)
        Me.STATOESTERO.TabIndex = 4
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(424, 9)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(206, 17)
        Me.Label82.TabIndex = 102
        Me.Label82.Text = "STATO ESTERO DI RILASCIO"
        '
        'SCADESTE
        '
        Me.SCADESTE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SCADESTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SCADESTE.GotFocusColor = System.Drawing.Color.Yellow
        Me.SCADESTE.Location = New System.Drawing.Point(326, 28)
        Me.SCADESTE.LostFocusColor = System.Drawing.Color.White
        Me.SCADESTE.MaxLength = 10
        Me.SCADESTE.Name = "SCADESTE"
        Me.SCADESTE.ReadOnly = True
        Me.SCADESTE.Size = New System.Drawing.Size(83, 25)
        Me.SCADESTE.TabIndex = 3
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(323, 8)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(88, 17)
        Me.Label80.TabIndex = 101
        Me.Label80.Text = "SCADENZA"
        '
        'NPATESTERA
        '
        Me.NPATESTERA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NPATESTERA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPATESTERA.GotFocusColor = System.Drawing.Color.Yellow
        Me.NPATESTERA.Location = New System.Drawing.Point(193, 28)
        Me.NPATESTERA.LostFocusColor = System.Drawing.Color.White
        Me.NPATESTERA.MaxLength = 15
        Me.NPATESTERA.Name = "NPATESTERA"
        Me.NPATESTERA.ReadOnly = True
        Me.NPATESTERA.Size = New System.Drawing.Size(120, 25)
        Me.NPATESTERA.TabIndex = 2
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(196, 8)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(118, 17)
        Me.Label81.TabIndex = 99
        Me.Label81.Text = "N° PAT. ESTERA"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupPatCQC
        '
        Me.GroupPatCQC.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPatCQC.Controls.Add(Me.ncqccardcqc)
        Me.GroupPatCQC.Controls.Add(Me.npatposscqc)
        Me.GroupPatCQC.Controls.Add(Me.Label86)
        Me.GroupPatCQC.Controls.Add(Me.tipocqc)
        Me.GroupPatCQC.Controls.Add(Me.protpreccqc)
        Me.GroupPatCQC.Controls.Add(Me.Label88)
        Me.GroupPatCQC.Controls.Add(Me.Label94)
        Me.GroupPatCQC.Controls.Add(Me.Label96)
        Me.GroupPatCQC.Controls.Add(Me.Label97)
        Me.GroupPatCQC.Controls.Add(Me.Label98)
        Me.GroupPatCQC.Controls.Add(Me.motirichiesta)
        Me.GroupPatCQC.Controls.Add(Me.abiposscqc)
        Me.GroupPatCQC.Controls.Add(Me.motrichCQC)
        Me.GroupPatCQC.Controls.Add(Me.motrichCQCcod)
        Me.GroupPatCQC.Controls.Add(Me.PanIta)
        Me.GroupPatCQC.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPatCQC.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPatCQC.Location = New System.Drawing.Point(3, 364)
        Me.GroupPatCQC.Name = "GroupPatCQC"
        Me.GroupPatCQC.Size = New System.Drawing.Size(1135, 151)
        Me.GroupPatCQC.TabIndex = 2
        Me.GroupPatCQC.TabStop = False
        Me.GroupPatCQC.Text = " Dati Richiesta "
        Me.GroupPatCQC.Visible = False
        '
        'ncqccardcqc
        '
        Me.ncqccardcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqccardcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqccardcqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncqccardcqc.Location = New System.Drawing.Point(814, 55)
        Me.ncqccardcqc.LostFocusColor = System.Drawing.Color.White
        Me.ncqccardcqc.MaxLength = 35
        Me.ncqccardcqc.Name = "ncqccardcqc"
        Me.ncqccardcqc.ReadOnly = True
        Me.ncqccardcqc.Size = New System.Drawing.Size(132, 25)
        Me.ncqccardcqc.TabIndex = 4
        '
        'npatposscqc
        '
        Me.npatposscqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposscqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposscqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposscqc.Location = New System.Drawing.Point(444, 55)
        Me.npatposscqc.LostFocusColor = System.Drawing.Color.White
        Me.npatposscqc.MaxLength = 15
        Me.npatposscqc.Name = "npatposscqc"
        Me.npatposscqc.ReadOnly = True
        Me.npatposscqc.Size = New System.Drawing.Size(125, 25)
        Me.npatposscqc.TabIndex = 2
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(445, 35)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(102, 17)
        Me.Label86.TabIndex = 74
        Me.Label86.Text = "N° PAT. POSS."
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipocqc
        '
        Me.tipocqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tipocqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipocqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.tipocqc.Location = New System.Drawing.Point(276, 55)
        Me.tipocqc.LostFocusColor = System.Drawing.Color.White
        Me.tipocqc.MaxLength = 15
        Me.tipocqc.Name = "tipocqc"
        Me.tipocqc.ReadOnly = True
        Me.tipocqc.Size = New System.Drawing.Size(148, 25)
        Me.tipocqc.TabIndex = 1
        '
        'protpreccqc
        '
        Me.protpreccqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protpreccqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protpreccqc.GotFocusColor = System.Drawing.Color.Yellow
        Me.protpreccqc.Location = New System.Drawing.Point(1001, 55)
        Me.protpreccqc.LostFocusColor = System.Drawing.Color.White
        Me.protpreccqc.MaxLength = 10
        Me.protpreccqc.Name = "protpreccqc"
        Me.protpreccqc.ReadOnly = True
        Me.protpreccqc.Size = New System.Drawing.Size(111, 25)
        Me.protpreccqc.TabIndex = 5
        '
        'Label88
        '
        Me.Label88.AutoSize = True

    End Sub


End Class
