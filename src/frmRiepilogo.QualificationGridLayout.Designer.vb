Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRiepilogo))
        '
        'Label54
        '
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(85, 17)
        Label54.TabIndex = 63
        Label54.Text = "COD. MED."
        '
        'idpagassr
        '
        Me.idpagassr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idpagassr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idpagassr.GotFocusColor = System.Drawing.Color.Yellow
        Me.idpagassr.Location = New System.Drawing.Point(958, 55)
        Me.idpagassr.LostFocusColor = System.Drawing.Color.White
        Me.idpagassr.MaxLength = 20
        Me.idpagassr.Name = "idpagassr"
        Me.idpagassr.ReadOnly = True
        Me.idpagassr.Size = New System.Drawing.Size(159, 25)
        Me.idpagassr.TabIndex = 6
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.White
        Label56.Location = New System.Drawing.Point(957, 35)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(157, 17)
        Label56.TabIndex = 51
        Label56.Text = "IDENT.  PAGAMENTO"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.ForeColor = System.Drawing.Color.White
        Label57.Location = New System.Drawing.Point(740, 35)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(187, 17)
        Label57.TabIndex = 14
        Label57.Text = "MODALITA' PAGAMENTO"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = System.Drawing.Color.White
        Label58.Location = New System.Drawing.Point(117, 94)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(98, 17)
        Label58.TabIndex = 64
        Label58.Text = "DATA VISITA"
        '
        'recapitor
        '
        Me.recapitor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.recapitor.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recapitor.GotFocusColor = System.Drawing.Color.Yellow
        Me.recapitor.Location = New System.Drawing.Point(573, 113)
        Me.recapitor.LostFocusColor = System.Drawing.Color.White
        Me.recapitor.MaxLength = 10
        Me.recapitor.Name = "recapitor"
        Me.recapitor.ReadOnly = True
        Me.recapitor.Size = New System.Drawing.Size(544, 25)
        Me.recapitor.TabIndex = 11
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.White
        Label60.Location = New System.Drawing.Point(577, 93)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(150, 17)
        Label60.TabIndex = 58
        Label60.Text = "RECAPITO PATENTE"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.White
        Label62.Location = New System.Drawing.Point(366, 35)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(197, 17)
        Label62.TabIndex = 54
        Label62.Text = "ABILITAZIONI POSSEDUTE"
        '
        'abipossr
        '
        Me.abipossr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abipossr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abipossr.GotFocusColor = System.Drawing.Color.Yellow
        Me.abipossr.Location = New System.Drawing.Point(363, 55)
        Me.abipossr.LostFocusColor = System.Drawing.Color.White
        Me.abipossr.MaxLength = 10
        Me.abipossr.Name = "abipossr"
        Me.abipossr.ReadOnly = True
        Me.abipossr.Size = New System.Drawing.Size(230, 25)
        Me.abipossr.TabIndex = 3
        '
        'GroupPatRil
        '
        Me.GroupPatRil.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupPatRil.Controls.Add(Me.btnAbilitFin)
        Me.GroupPatRil.Controls.Add(Me.scadpatril)
        Me.GroupPatRil.Controls.Add(Me.emipatril)
        Me.GroupPatRil.Controls.Add(Label55)
        Me.GroupPatRil.Controls.Add(Label59)
        Me.GroupPatRil.Controls.Add(Me.abipossfinali)
        Me.GroupPatRil.Controls.Add(Me.npatril)
        Me.GroupPatRil.Controls.Add(Label63)
        Me.GroupPatRil.Controls.Add(Label68)
        Me.GroupPatRil.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPatRil.ForeColor = System.Drawing.Color.Yellow
        Me.GroupPatRil.Location = New System.Drawing.Point(171, 519)
        Me.GroupPatRil.Name = "GroupPatRil"
        Me.GroupPatRil.Size = New System.Drawing.Size(507, 151)
        Me.GroupPatRil.TabIndex = 3
        Me.GroupPatRil.TabStop = False
        Me.GroupPatRil.Text = " Dati Documento Rilasciato "
        Me.GroupPatRil.Visible = False
        '
        'scadpatril
        '
        Me.scadpatril.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.scadpatril.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadpatril.GotFocusColor = System.Drawing.Color.Yellow
        Me.scadpatril.Location = New System.Drawing.Point(302, 55)
        Me.scadpatril.LostFocusColor = System.Drawing.Color.White
        Me.scadpatril.MaxLength = 35
        Me.scadpatril.Name = "scadpatril"
        Me.scadpatril.ReadOnly = True
        Me.scadpatril.Size = New System.Drawing.Size(97, 25)
        Me.scadpatril.TabIndex = 2
        '
        'emipatril
        '
        Me.emipatril.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.emipatril.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emipatril.GotFocusColor = System.Drawing.Color.Yellow
        Me.emipatril.Location = New System.Drawing.Point(182, 55)
        Me.emipatril.LostFocusColor = System.Drawing.Color.White
        Me.emipatril.MaxLength = 35
        Me.emipatril.Name = "emipatril"
        Me.emipatril.ReadOnly = True
        Me.emipatril.Size = New System.Drawing.Size(97, 25)
        Me.emipatril.TabIndex = 1
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.White
        Label55.Location = New System.Drawing.Point(180, 35)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(84, 17)
        Label55.TabIndex = 79
        Label55.Text = "EMESSO IL"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.White
        Label59.Location = New System.Drawing.Point(303, 35)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(88, 17)
        Label59.TabIndex = 77
        Label59.Text = "SCADENZA"
        '
        'abipossfinali
        '
        Me.abipossfinali.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abipossfinali.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abipossfinali.GotFocusColor = System.Drawing.Color.Yellow
        Me.abipossfinali.Location = New System.Drawing.Point(11, 113)
        Me.abipossfinali.LostFocusColor = System.Drawing.Color.White
        Me.abipossfinali.MaxLength = 35
        Me.abipossfinali.Name = "abipossfinali"
        Me.abipossfinali.ReadOnly = True
        Me.abipossfinali.Size = New System.Drawing.Size(380, 25)
        Me.abipossfinali.TabIndex = 3
        '
        'npatril
        '
        Me.npatril.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatril.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatril.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatril.Location = New System.Drawing.Point(11, 55)
        Me.npatril.LostFocusColor = System.Drawing.Color.White
        Me.npatril.MaxLength = 15
        Me.npatril.Name = "npatril"
        Me.npatril.ReadOnly = True
        Me.npatril.Size = New System.Drawing.Size(140, 25)
        Me.npatril.TabIndex = 0
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.White
        Label63.Location = New System.Drawing.Point(11, 35)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(140, 17)
        Label63.TabIndex = 75
        Label63.Text = "RILAS. DOCUM. N°"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.ForeColor = System.Drawing.Color.White
        Label68.Location = New System.Drawing.Point(11, 93)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(197, 17)
        Label68.TabIndex = 14
        Label68.Text = "ABILITAZIONI RILASCIATE"
        Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanAbilit
        '
        Me.PanAbilit.AutoSize = True
        Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanAbilit.BackgroundImage = CType(resources.GetObject("PanAbilit.BackgroundImage"), System.Drawing.Image)
        Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanAbilit.Controls.Add(Me.ann5CE)
        Me.PanAbilit.Controls.Add(Me.ann4D)
        Me.PanAbilit.Controls.Add(Me.ann4BE)
        Me.PanAbilit.Controls.Add(Me.ann4C1E)
        Me.PanAbilit.Controls.Add(Me.ann5D)
        Me.PanAbilit.Controls.Add(Me.ann5BE)
        Me.PanAbilit.Controls.Add(Me.ann5C1E)
        Me.PanAbilit.Controls.Add(Me.ann3DE)
        Me.PanAbilit.Controls.Add(Me.ann4DE)
        Me.PanAbilit.Controls.Add(Me.ann5DE)
        Me.PanAbilit.Controls.Add(Me.ann3D1E)
        Me.PanAbilit.Controls.Add(Me.ann4D1E)
        Me.PanAbilit.Controls.Add(Me.ann5D1E)
        Me.PanAbilit.Controls.Add(Me.ann2CE)
        Me.PanAbilit.Controls.Add(Me.ann3CE)
        Me.PanAbilit.Controls.Add(Me.ann2C1E)
        Me.PanAbilit.Controls.Add(Me.ann2BE)
        Me.PanAbilit.Controls.Add(Me.ann3C1E)
        Me.PanAbilit.Controls.Add(Me.ann4CE)
        Me.PanAbilit.Controls.Add(Me.ann3BE)
        Me.PanAbilit.Controls.Add(Me.ann2D)
        Me.PanAbilit.Controls.Add(Me.ann3D1)
        Me.PanAbilit.Controls.Add(Me.ann3D)
        Me.PanAbilit.Controls.Add(Me.ann4D1)
        Me.PanAbilit.Controls.Add(Me.ann5D1)
        Me.PanAbilit.Controls.Add(Me.ann2B)
        Me.PanAbilit.Controls.Add(Me.ann3B)
        Me.PanAbilit.Controls.Add(Me.ann4B)
        Me.PanAbilit.Controls.Add(Me.ann5B)
        Me.PanAbilit.Controls.Add(Me.ann2C1)
        Me.PanAbilit.Controls.Add(Me.ann3C1)
        Me.PanAbilit.Controls.Add(Me.ann4C1)
        Me.PanAbilit.Controls.Add(Me.ann5C1)
        Me.PanAbilit.Controls.Add(Me.ann5C)
        Me.PanAbilit.Controls.Add(Me.ann4C)
        Me.PanAbilit.Controls.Add(Me.ann3C)
        Me.PanAbilit.Controls.Add(Me.ann2C)
        Me.PanAbilit.Controls.Add(Me.ann1DE)
        Me.PanAbilit.Controls.Add(Me.ann1D1E)
        Me.PanAbilit.Controls.Add(Me.ann1CE)
        Me.PanAbilit.Controls.Add(Me.ann1C1E)
        Me.PanAbilit.Controls.Add(Me.ann1BE)
        Me.PanAbilit.Controls.Add(Me.ann2DE)
        Me.PanAbilit.Controls.Add(Me.ann2D1E)
        Me.PanAbilit.Controls.Add(Me.ann1D)
        Me.PanAbilit.Controls.Add(Me.ann2D1)
        Me.PanAbilit.Controls.Add(Me.ann1D1)
        Me.PanAbilit.Controls.Add(Me.ann1C1)
        Me.PanAbilit.Controls.Add(Me.ann1C)
        Me.PanAbilit.Controls.Add(Me.ann1B)
        Me.PanAbilit.Controls.Add(Me.ann3AM)
        Me.PanAbilit.Controls.Add(Me.ann4AM)
        Me.PanAbilit.Controls.Add(Me.ann1A1)
        Me.PanAbilit.Controls.Add(Me.ann2A1)
        Me.PanAbilit.Controls.Add(Me.ann3A1)
        Me.PanAbilit.Controls.Add(Me.ann4A1)
        Me.PanAbilit.Controls.Add(Me.ann1A2)
        Me.PanAbilit.Controls.Add(Me.ann2A2)
        Me.PanAbilit.Controls.Add(Me.ann3A2)
        Me.PanAbilit.Controls.Add(Me.ann4A2)
        Me.PanAbilit.Controls.Add(Me.ann1A)
        Me.PanAbilit.Controls.Add(Me.ann2A)
        Me.PanAbilit.Controls.Add(Me.ann3A)
        Me.PanAbilit.Controls.Add(Me.ann4A)
        Me.PanAbilit.Controls.Add(Me.ann5AM)
        Me.PanAbilit.Controls.Add(Me.ann5A1)
        Me.PanAbilit.Controls.Add(Me.ann5A2)
        Me.PanAbilit.Controls.Add(Me.ann5A)
        Me.PanAbilit.Controls.Add(Me.ann1B1)
        Me.PanAbilit.Controls.Add(Me.ann2B1)
        Me.PanAbilit.Controls.Add(Me.ann3B1)
        Me.PanAbilit.Controls.Add(Me.ann4B1)
        Me.PanAbilit.Controls.Add(Me.ann5B1)
        Me.PanAbilit.Controls.Add(Me.ann2AM)
        Me.PanAbilit.Controls.Add(Me.ann1AM)
        Me.PanAbilit.Controls.Add(Me.dataDE)
        Me.PanAbilit.Controls.Add(Me.dataD1E)
        Me.PanAbilit.Controls.Add(Me.dataCE)
        Me.PanAbilit.Controls.Add(Me.dataD)
        Me.PanAbilit.Controls.Add(Me.dataBE)
        Me.PanAbilit.Controls.Add(Me.dataC1E)
        Me.PanAbilit.Controls.Add(Me.dataB1)
        Me.PanAbilit.Controls.Add(Me.dataB)
        Me.PanAbilit.Controls.Add(Me.dataC1)
        Me.PanAbilit.Controls.Add(Me.dataC)
        Me.PanAbilit.Controls.Add(Me.dataD1)
        Me.PanAbilit.Controls.Add(Me.dataA)
        Me.PanAbilit.Controls.Add(Me.dataA2)
        Me.PanAbilit.Controls.Add(Me.dataA1)
        Me.PanAbilit.Controls.Add(Me.dataAM)
        Me.PanAbilit.Controls.Add(Me.CBtBE)
        Me.PanAbilit.Controls.Add(Me.CBtDE)
        Me.PanAbilit.Controls.Add(Me.CBtD1E)
        Me.PanAbilit.Controls.Add(Me.CBtCE)
        Me.PanAbilit.Controls.Add(Me.CBtC1E)
        Me.PanAbilit.Controls.Add(Me.CBeDE)
        Me.PanAbilit.Controls.Add(Me.CBeD1E)
        Me.PanAbilit.Controls.Add(Me.CBeCE)
        Me.PanAbilit.Controls.Add(Me.CBeC1E)
        Me.PanAbilit.Controls.Add(Me.CBrDE)
        Me.PanAbilit.Controls.Add(Me.CBpDE)
        Me.PanAbilit.Controls.Add(Me.CBrD1E)
        Me.PanAbilit.Controls.Add(Me.CBpD1E)
        Me.PanAbilit.Controls.Add(Me.CBrBE)
        Me.PanAbilit.Controls.Add(Me.CBrCE)
        Me.PanAbilit.Controls.Add(Me.CBeBE)
        Me.PanAbilit.Controls.Add(Me.CBpCE)
        Me.PanAbilit.Controls.Add(Me.CBpBE)
        Me.PanAbilit.Controls.Add(Me.CBpD)
        Me.PanAbilit.Controls.Add(Me.CBrC1E)
        Me.PanAbilit.Controls.Add(Me.CBpC1E)
        Me.PanAbilit.Controls.Add(Me.CBrD)
        Me.PanAbilit.Controls.Add(Me.CBeD)
        Me.PanAbilit.Controls.Add(Me.CBrD1)
        Me.PanAbilit.Controls.Add(Me.CBeD1)
        Me.PanAbilit.Controls.Add(Me.CBpD1)
        Me.PanAbilit.Controls.Add(Me.CBrC)
        Me.PanAbilit.Controls.Add(Me.CBeC)
        Me.PanAbilit.Controls.Add(Me.CBpC)
        Me.PanAbilit.Controls.Add(Me.CBeC1)
        Me.PanAbilit.Controls.Add(Me.CBeB)
        Me.PanAbilit.Controls.Add(Me.CBrC1)
        Me.PanAbilit.Controls.Add(Me.CBeB1)
        Me.PanAbilit.Controls.Add(Me.CBpC1)
        Me.PanAbilit.Controls.Add(Me.CBpA)
        Me.PanAbilit.Controls.Add(Me.CBrB)
        Me.PanAbilit.Controls.Add(Me.CBrA)
        Me.PanAbilit.Controls.Add(Me.CBpB)
        Me.PanAbilit.Controls.Add(Me.CBeA)
        Me.PanAbilit.Controls.Add(Me.CBpA2)
        Me.PanAbilit.Controls.Add(Me.CBrB1)
        Me.PanAbilit.Controls.Add(Me.CBpB1)
        Me.PanAbilit.Controls.Add(Me.CBrA2)
        Me.PanAbilit.Controls.Add(Me.CBeA2)
        Me.PanAbilit.Controls.Add(Me.CBeA1)
        Me.PanAbilit.Controls.Add(Me.CBeAM)
        Me.PanAbilit.Controls.Add(Me.CBrA1)
        Me.PanAbilit.Controls.Add(Me.CBpA1)
        Me.PanAbilit.Controls.Add(Me.CBrAM)
        Me.PanAbilit.Controls.Add(Me.CBpAM)
        Me.PanAbilit.Location = New System.Drawing.Point(11, 39)
        Me.PanAbilit.Name = "PanAbilit"
        Me.PanAbilit.Size = New System.Drawing.Size(663, 408)
        Me.PanAbilit.TabIndex = 0
        '
        'ann5CE
        '
        Me.ann5CE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5CE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5CE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5CE.Location = New System.Drawing.Point(554, 323)
        Me.ann5CE.LostFocusColor = System.Drawing.Color.White
        Me.ann5CE.MaxLength = 35
        Me.ann5CE.Name = "ann5CE"
        Me.ann5CE.ReadOnly = True
        Me.ann5CE.Size = New System.Drawing.Size(49, 22)
        Me.ann5CE.TabIndex = 77
        Me.ann5CE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5CE.Visible = False
        '
        'ann4D
        '
        Me.ann4D.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4D.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4D.Location = New System.Drawing.Point(502, 251)
        Me.ann4D.LostFocusColor = System.Drawing.Color.White
        Me.ann4D.MaxLength = 35
        Me.ann4D.Name = "ann4D"
        Me.ann4D.ReadOnly = True
        Me.ann4D.Size = New System.Drawing.Size(49, 22)
        Me.ann4D.TabIndex = 58
        Me.ann4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4D.Visible = False
        '
        'ann4BE
        '
        Me.ann4BE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4BE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4BE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4BE.Location = New System.Drawing.Point(502, 275)
        Me.ann4BE.LostFocusColor = System.Drawing.Color.White
        Me.ann4BE.MaxLength = 35
        Me.ann4BE.Name = "ann4BE"
        Me.ann4BE.ReadOnly = True
        Me.ann4BE.Size = New System.Drawing.Size(49, 22)
        Me.ann4BE.TabIndex = 64
        Me.ann4BE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4BE.Visible = False
        '
        'ann4C1E
        '
        Me.ann4C1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4C1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4C1E.Location = New System.Drawing.Point(502, 299)
        Me.ann4C1E.LostFocusColor = System.Drawing.Color.White
        Me.ann4C1E.MaxLength = 35
        Me.ann4C1E.Name = "ann4C1E"
        Me.ann4C1E.ReadOnly = True
        Me.ann4C1E.Size = New System.Drawing.Size(49, 22)
        Me.ann4C1E.TabIndex = 70
        Me.ann4C1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4C1E.Visible = False
        '
        'ann5D
        '
        Me.ann5D.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5D.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5D.Location = New System.Drawing.Point(554, 251)
        Me.ann5D.LostFocusColor = System.Drawing.Color.White
        Me.ann5D.MaxLength = 35
        Me.ann5D.Name = "ann5D"
        Me.ann5D.ReadOnly = True
        Me.ann5D.Size = New System.Drawing.Size(49, 22)
        Me.ann5D.TabIndex = 59
        Me.ann5D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5D.Visible = False
        '
        'ann5BE
        '
        Me.ann5BE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5BE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5BE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5BE.Location = New System.Drawing.Point(554, 275)
        Me.ann5BE.LostFocusColor = System.Drawing.Color.White
        Me.ann5BE.MaxLength = 35
        Me.ann5BE.Name = "ann5BE"
        Me.ann5BE.ReadOnly = True
        Me.ann5BE.Size = New System.Drawing.Size(49, 22)
        Me.ann5BE.TabIndex = 65
        Me.ann5BE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5BE.Visible = False
        '
        'ann5C1E
        '
        Me.ann5C1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5C1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5C1E.Location = New System.Drawing.Point(554, 299)
        Me.ann5C1E.LostFocusColor = System.Drawing.Color.White
        Me.ann5C1E.MaxLength = 35
        Me.ann5C1E.Name = "ann5C1E"
        Me.ann5C1E.ReadOnly = True
        Me.ann5C1E.Size = New System.Drawing.Size(49, 22)
        Me.ann5C1E.TabIndex = 71
        Me.ann5C1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5C1E.Visible = False
        '
        'ann3DE
        '
        Me.ann3DE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3DE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3DE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3DE.Location = New System.Drawing.Point(449, 371)
        Me.ann3DE.LostFocusColor = System.Drawing.Color.White
        Me.ann3DE.MaxLength = 35
        Me.ann3DE.Name = "ann3DE"
        Me.ann3DE.ReadOnly = True
        Me.ann3DE.Size = New System.Drawing.Size(49, 22)
        Me.ann3DE.TabIndex = 87
        Me.ann3DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3DE.Visible = False
        '
        'ann4DE
        '
        Me.ann4DE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4DE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4DE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4DE.Location = New System.Drawing.Point(502, 371)
        Me.ann4DE.LostFocusColor = System.Drawing.Color.White
        Me.ann4DE.MaxLength = 35
        Me.ann4DE.Name = "ann4DE"
        Me.ann4DE.ReadOnly = True
        Me.ann4DE.Size = New System.Drawing.Size(49, 22)
        Me.ann4DE.TabIndex = 88
        Me.ann4DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4DE.Visible = False
        '
        'ann5DE
        '
        Me.ann5DE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5DE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5DE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5DE.Location = New System.Drawing.Point(554, 371)
        Me.ann5DE.LostFocusColor = System.Drawing.Color.White
        Me.ann5DE.MaxLength = 35
        Me.ann5DE.Name = "ann5DE"
        Me.ann5DE.ReadOnly = True
        Me.ann5DE.Size = New System.Drawing.Size(49, 22)
        Me.ann5DE.TabIndex = 89
        Me.ann5DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5DE.Visible = False
        '
        'ann3D1E
        '
        Me.ann3D1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3D1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3D1E.Location = New System.Drawing.Point(449, 347)
        Me.ann3D1E.LostFocusColor = System.Drawing.Color.White
        Me.ann3D1E.MaxLength = 35
        Me.ann3D1E.Name = "ann3D1E"
        Me.ann3D1E.ReadOnly = True
        Me.ann3D1E.Size = New System.Drawing.Size(49, 22)
        Me.ann3D1E.TabIndex = 81
        Me.ann3D1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3D1E.Visible = False
        '
        'ann4D1E
        '
        Me.ann4D1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4D1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4D1E.Location = New System.Drawing.Point(502, 347)
        Me.ann4D1E.LostFocusColor = System.Drawing.Color.White
        Me.ann4D1E.MaxLength = 35
        Me.ann4D1E.Name = "ann4D1E"
        Me.ann4D1E.ReadOnly = True
        Me.ann4D1E.Size = New System.Drawing.Size(49, 22)
        Me.ann4D1E.TabIndex = 82
        Me.ann4D1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4D1E.Visible = False
        '
        'ann5D1E
        '
        Me.ann5D1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5D1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5D1E.Location = New System.Drawing.Point(554, 347)
        Me.ann5D1E.LostFocusColor = System.Drawing.Color.White
        Me.ann5D1E.MaxLength = 35
        Me.ann5D1E.Name = "ann5D1E"
        Me.ann5D1E.ReadOnly = True
        Me.ann5D1E.Size = New System.Drawing.Size(49, 22)
        Me.ann5D1E.TabIndex = 83
        Me.ann5D1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5D1E.Visible = False
        '
        'ann2CE
        '
        Me.ann2CE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2CE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2CE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2CE.Location = New System.Drawing.Point(396, 323)
        Me.ann2CE.LostFocusColor = System.Drawing.Color.White
        Me.ann2CE.MaxLength = 35
        Me.ann2CE.Name = "ann2CE"
        Me.ann2CE.ReadOnly = True
        Me.ann2CE.Size = New System.Drawing.Size(49, 22)
        Me.ann2CE.TabIndex = 74
        Me.ann2CE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2CE.Visible = False
        '
        'ann3CE
        '
        Me.ann3CE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3CE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3CE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3CE.Location = New System.Drawing.Point(449, 323)
        Me.ann3CE.LostFocusColor = System.Drawing.Color.White
        Me.ann3CE.MaxLength = 35
        Me.ann3CE.Name = "ann3CE"
        Me.ann3CE.ReadOnly = True
        Me.ann3CE.Size = New System.Drawing.Size(49, 22)
        Me.ann3CE.TabIndex = 75
        Me.ann3CE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3CE.Visible = False
        '
        'ann2C1E
        '
        Me.ann2C1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2C1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2C1E.Location = New System.Drawing.Point(396, 299)
        Me.ann2C1E.LostFocusColor = System.Drawing.Color.White
        Me.ann2C1E.MaxLength = 35
        Me.ann2C1E.Name = "ann2C1E"
        Me.ann2C1E.ReadOnly = True
        Me.ann2C1E.Size = New System.Drawing.Size(49, 22)
        Me.ann2C1E.TabIndex = 68
        Me.ann2C1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2C1E.Visible = False
        '
        'ann2BE
        '
        Me.ann2BE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2BE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2BE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2BE.Location = New System.Drawing.Point(396, 275)
        Me.ann2BE.LostFocusColor = System.Drawing.Color.White
        Me.ann2BE.MaxLength = 35
        Me.ann2BE.Name = "ann2BE"
        Me.ann2BE.ReadOnly = True
        Me.ann2BE.Size = New System.Drawing.Size(49, 22)
        Me.ann2BE.TabIndex = 62
        Me.ann2BE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2BE.Visible = False
        '
        'ann3C1E
        '
        Me.ann3C1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3C1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3C1E.Location = New System.Drawing.Point(449, 299)
        Me.ann3C1E.LostFocusColor = System.Drawing.Color.White
        Me.ann3C1E.MaxLength = 35
        Me.ann3C1E.Name = "ann3C1E"
        Me.ann3C1E.ReadOnly = True
        Me.ann3C1E.Size = New System.Drawing.Size(49, 22)
        Me.ann3C1E.TabIndex = 69
        Me.ann3C1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3C1E.Visible = False
        '
        'ann4CE
        '
        Me.ann4CE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4CE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4CE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4CE.Location = New System.Drawing.Point(502, 323)
        Me.ann4CE.LostFocusColor = System.Drawing.Color.White
        Me.ann4CE.MaxLength = 35
        Me.ann4CE.Name = "ann4CE"
        Me.ann4CE.ReadOnly = True
        Me.ann4CE.Size = New System.Drawing.Size(49, 22)
        Me.ann4CE.TabIndex = 76
        Me.ann4CE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4CE.Visible = False
        '
        'ann3BE
        '
        Me.ann3BE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3BE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3BE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3BE.Location = New System.Drawing.Point(449, 275)
        Me.ann3BE.LostFocusColor = System.Drawing.Color.White
        Me.ann3BE.MaxLength = 35
        Me.ann3BE.Name = "ann3BE"
        Me.ann3BE.ReadOnly = True
        Me.ann3BE.Size = New System.Drawing.Size(49, 22)
        Me.ann3BE.TabIndex = 63
        Me.ann3BE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3BE.Visible = False
        '
        'ann2D
        '
        Me.ann2D.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2D.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2D.Location = New System.Drawing.Point(396, 251)
        Me.ann2D.LostFocusColor = System.Drawing.Color.White
        Me.ann2D.MaxLength = 35
        Me.ann2D.Name = "ann2D"
        Me.ann2D.ReadOnly = True
        Me.ann2D.Size = New System.Drawing.Size(49, 22)
        Me.ann2D.TabIndex = 56
        Me.ann2D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2D.Visible = False
        '
        'ann3D1
        '
        Me.ann3D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3D1.Location = New System.Drawing.Point(449, 227)
        Me.ann3D1.LostFocusColor = System.Drawing.Color.White
        Me.ann3D1.MaxLength = 35
        Me.ann3D1.Name = "ann3D1"
        Me.ann3D1.ReadOnly = True
        Me.ann3D1.Size = New System.Drawing.Size(49, 22)
        Me.ann3D1.TabIndex = 51
        Me.ann3D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3D1.Visible = False
        '
        'ann3D
        '
        Me.ann3D.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3D.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3D.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3D.Location = New System.Drawing.Point(449, 251)
        Me.ann3D.LostFocusColor = System.Drawing.Color.White
        Me.ann3D.MaxLength = 35
        Me.ann3D.Name = "ann3D"
        Me.ann3D.ReadOnly = True
        Me.ann3D.Size = New System.Drawing.Size(49, 22)
        Me.ann3D.TabIndex = 57
        Me.ann3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3D.Visible = False
        '
        'ann4D1
        '
        Me.ann4D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4D1.Location = New System.Drawing.Point(502, 227)
        Me.ann4D1.LostFocusColor = System.Drawing.Color.White
        Me.ann4D1.MaxLength = 35
        Me.ann4D1.Name = "ann4D1"
        Me.ann4D1.ReadOnly = True
        Me.ann4D1.Size = New System.Drawing.Size(49, 22)
        Me.ann4D1.TabIndex = 52
        Me.ann4D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4D1.Visible = False
        '
        'ann5D1
        '
        Me.ann5D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5D1.Location = New System.Drawing.Point(554, 227)
        Me.ann5D1.LostFocusColor = System.Drawing.Color.White
        Me.ann5D1.MaxLength = 35
        Me.ann5D1.Name = "ann5D1"
        Me.ann5D1.ReadOnly = True
        Me.ann5D1.Size = New System.Drawing.Size(49, 22)
        Me.ann5D1.TabIndex = 53
        Me.ann5D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5D1.Visible = False
        '
        'ann2B
        '
        Me.ann2B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2B.Location = New System.Drawing.Point(396, 155)
        Me.ann2B.LostFocusColor = System.Drawing.Color.White
        Me.ann2B.MaxLength = 35
        Me.ann2B.Name = "ann2B"
        Me.ann2B.ReadOnly = True
        Me.ann2B.Size = New System.Drawing.Size(49, 22)
        Me.ann2B.TabIndex = 32
        Me.ann2B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2B.Visible = False
        '
        'ann3B
        '
        Me.ann3B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3B.Location = New System.Drawing.Point(449, 155)
        Me.ann3B.LostFocusColor = System.Drawing.Color.White
        Me.ann3B.MaxLength = 35
        Me.ann3B.Name = "ann3B"
        Me.ann3B.ReadOnly = True
        Me.ann3B.Size = New System.Drawing.Size(49, 22)
        Me.ann3B.TabIndex = 33
        Me.ann3B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3B.Visible = False
        '
        'ann4B
        '
        Me.ann4B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4B.Location = New System.Drawing.Point(502, 155)
        Me.ann4B.LostFocusColor = System.Drawing.Color.White
        Me.ann4B.MaxLength = 35
        Me.ann4B.Name = "ann4B"
        Me.ann4B.ReadOnly = True
        Me.ann4B.Size = New System.Drawing.Size(49, 22)
        Me.ann4B.TabIndex = 34
        Me.ann4B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4B.Visible = False
        '
        'ann5B
        '
        Me.ann5B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5B.Location = New System.Drawing.Point(554, 155)
        Me.ann5B.LostFocusColor = System.Drawing.Color.White
        Me.ann5B.MaxLength = 35
        Me.ann5B.Name = "ann5B"
        Me.ann5B.ReadOnly = True
        Me.ann5B.Size = New System.Drawing.Size(49, 22)
        Me.ann5B.TabIndex = 35
        Me.ann5B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5B.Visible = False
        '
        'ann2C1
        '
        Me.ann2C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2C1.Location = New System.Drawing.Point(396, 179)
        Me.ann2C1.LostFocusColor = System.Drawing.Color.White
        Me.ann2C1.MaxLength = 35
        Me.ann2C1.Name = "ann2C1"
        Me.ann2C1.ReadOnly = True
        Me.ann2C1.Size = New System.Drawing.Size(49, 22)
        Me.ann2C1.TabIndex = 38
        Me.ann2C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2C1.Visible = False
        '
        'ann3C1
        '
        Me.ann3C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3C1.Location = New System.Drawing.Point(449, 179)
        Me.ann3C1.LostFocusColor = System.Drawing.Color.White
        Me.ann3C1.MaxLength = 35
        Me.ann3C1.Name = "ann3C1"
        Me.ann3C1.ReadOnly = True
        Me.ann3C1.Size = New System.Drawing.Size(49, 22)
        Me.ann3C1.TabIndex = 39
        Me.ann3C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3C1.Visible = False
        '
        'ann4C1
        '
        Me.ann4C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4C1.Location = New System.Drawing.Point(502, 179)
        Me.ann4C1.LostFocusColor = System.Drawing.Color.White
        Me.ann4C1.MaxLength = 35
        Me.ann4C1.Name = "ann4C1"
        Me.ann4C1.ReadOnly = True
        Me.ann4C1.Size = New System.Drawing.Size(49, 22)
        Me.ann4C1.TabIndex = 40
        Me.ann4C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4C1.Visible = False
        '
        'ann5C1
        '
        Me.ann5C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5C1.Location = New System.Drawing.Point(554, 179)
        Me.ann5C1.LostFocusColor = System.Drawing.Color.White
        Me.ann5C1.MaxLength = 35
        Me.ann5C1.Name = "ann5C1"
        Me.ann5C1.ReadOnly = True
        Me.ann5C1.Size = New System.Drawing.Size(49, 22)
        Me.ann5C1.TabIndex = 41
        Me.ann5C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5C1.Visible = False
        '
        'ann5C
        '
        Me.ann5C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann5C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann5C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann5C.Location = New System.Drawing.Point(554, 203)
        Me.ann5C.LostFocusColor = System.Drawing.Color.White
        Me.ann5C.MaxLength = 35
        Me.ann5C.Name = "ann5C"
        Me.ann5C.ReadOnly = True
        Me.ann5C.Size = New System.Drawing.Size(49, 22)
        Me.ann5C.TabIndex = 47
        Me.ann5C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann5C.Visible = False
        '
        'ann4C
        '
        Me.ann4C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4C.Location = New System.Drawing.Point(502, 203)
        Me.ann4C.LostFocusColor = System.Drawing.Color.White
        Me.ann4C.MaxLength = 35
        Me.ann4C.Name = "ann4C"
        Me.ann4C.ReadOnly = True
        Me.ann4C.Size = New System.Drawing.Size(49, 22)
        Me.ann4C.TabIndex = 46
        Me.ann4C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4C.Visible = False
        '
        'ann3C
        '
        Me.ann3C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3C.Location = New System.Drawing.Point(449, 203)
        Me.ann3C.LostFocusColor = System.Drawing.Color.White
        Me.ann3C.MaxLength = 35
        Me.ann3C.Name = "ann3C"
        Me.ann3C.ReadOnly = True
        Me.ann3C.Size = New System.Drawing.Size(49, 22)
        Me.ann3C.TabIndex = 45
        Me.ann3C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3C.Visible = False
        '
        'ann2C
        '
        Me.ann2C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2C.Location = New System.Drawing.Point(396, 203)
        Me.ann2C.LostFocusColor = System.Drawing.Color.White
        Me.ann2C.MaxLength = 35
        Me.ann2C.Name = "ann2C"
        Me.ann2C.ReadOnly = True
        Me.ann2C.Size = New System.Drawing.Size(49, 22)
        Me.ann2C.TabIndex = 44
        Me.ann2C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2C.Visible = False
        '
        'ann1DE
        '
        Me.ann1DE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1DE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1DE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1DE.Location = New System.Drawing.Point(343, 371)
        Me.ann1DE.LostFocusColor = System.Drawing.Color.White
        Me.ann1DE.MaxLength = 35
        Me.ann1DE.Name = "ann1DE"
        Me.ann1DE.ReadOnly = True
        Me.ann1DE.Size = New System.Drawing.Size(49, 22)
        Me.ann1DE.TabIndex = 85
        Me.ann1DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1DE.Visible = False
        '
        'ann1D1E
        '
        Me.ann1D1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1D1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1D1E.Location = New System.Drawing.Point(343, 347)
        Me.ann1D1E.LostFocusColor = System.Drawing.Color.White
        Me.ann1D1E.MaxLength = 35
        Me.ann1D1E.Name = "ann1D1E"
        Me.ann1D1E.ReadOnly = True
        Me.ann1D1E.Size = New System.Drawing.Size(49, 22)
        Me.ann1D1E.TabIndex = 79
        Me.ann1D1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1D1E.Visible = False
        '
        'ann1CE
        '
        Me.ann1CE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1CE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1CE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1CE.Location = New System.Drawing.Point(343, 323)
        Me.ann1CE.LostFocusColor = System.Drawing.Color.White
        Me.ann1CE.MaxLength = 35
        Me.ann1CE.Name = "ann1CE"
        Me.ann1CE.ReadOnly = True
        Me.ann1CE.Size = New System.Drawing.Size(49, 22)
        Me.ann1CE.TabIndex = 73
        Me.ann1CE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1CE.Visible = False
        '
        'ann1C1E
        '
        Me.ann1C1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1C1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1C1E.Location = New System.Drawing.Point(343, 299)
        Me.ann1C1E.LostFocusColor = System.Drawing.Color.White
        Me.ann1C1E.MaxLength = 35
        Me.ann1C1E.Name = "ann1C1E"
        Me.ann1C1E.ReadOnly = True
        Me.ann1C1E.Size = New System.Drawing.Size(49, 22)
        Me.ann1C1E.TabIndex = 67
        Me.ann1C1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1C1E.Visible = False
        '
        'ann1BE
        '
        Me.ann1BE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1BE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1BE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1BE.Location = New System.Drawing.Point(343, 275)
        Me.ann1BE.LostFocusColor = System.Drawing.Color.White
        Me.ann1BE.MaxLength = 35
        Me.ann1BE.Name = "ann1BE"
        Me.ann1BE.ReadOnly = True
        Me.ann1BE.Size = New System.Drawing.Size(49, 22)
        Me.ann1BE.TabIndex = 61
        Me.ann1BE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1BE.Visible = False
        '
        'ann2DE
        '
        Me.ann2DE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2DE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2DE.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2DE.Location = New System.Drawing.Point(396, 371)
        Me.ann2DE.LostFocusColor = System.Drawing.Color.White
        Me.ann2DE.MaxLength = 35
        Me.ann2DE.Name = "ann2DE"
        Me.ann2DE.ReadOnly = True
        Me.ann2DE.Size = New System.Drawing.Size(49, 22)
        Me.ann2DE.TabIndex = 86
        Me.ann2DE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2DE.Visible = False
        '
        'ann2D1E
        '
        Me.ann2D1E.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2D1E.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D1E.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2D1E.Location = New System.Drawing.Point(396, 347)
        Me.ann2D1E.LostFocusColor = System.Drawing.Color.White
        Me.ann2D1E.MaxLength = 35
        Me.ann2D1E.Name = "ann2D1E"
        Me.ann2D1E.ReadOnly = True
        Me.ann2D1E.Size = New System.Drawing.Size(49, 22)
        Me.ann2D1E.TabIndex = 80
        Me.ann2D1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2D1E.Visible = False
        '
        'ann1D
        '
        Me.ann1D.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1D.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1D.Location = New System.Drawing.Point(343, 251)
        Me.ann1D.LostFocusColor = System.Drawing.Color.White
        Me.ann1D.MaxLength = 35
        Me.ann1D.Name = "ann1D"
        Me.ann1D.ReadOnly = True
        Me.ann1D.Size = New System.Drawing.Size(49, 22)
        Me.ann1D.TabIndex = 55
        Me.ann1D.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1D.Visible = False
        '
        'ann2D1
        '
        Me.ann2D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2D1.Location = New System.Drawing.Point(396, 227)
        Me.ann2D1.LostFocusColor = System.Drawing.Color.White
        Me.ann2D1.MaxLength = 35
        Me.ann2D1.Name = "ann2D1"
        Me.ann2D1.ReadOnly = True
        Me.ann2D1.Size = New System.Drawing.Size(49, 22)
        Me.ann2D1.TabIndex = 50
        Me.ann2D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2D1.Visible = False
        '
        'ann1D1
        '
        Me.ann1D1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1D1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1D1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1D1.Location = New System.Drawing.Point(343, 227)
        Me.ann1D1.LostFocusColor = System.Drawing.Color.White
        Me.ann1D1.MaxLength = 35
        Me.ann1D1.Name = "ann1D1"
        Me.ann1D1.ReadOnly = True
        Me.ann1D1.Size = New System.Drawing.Size(49, 22)
        Me.ann1D1.TabIndex = 49
        Me.ann1D1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1D1.Visible = False
        '
        'ann1C1
        '
        Me.ann1C1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1C1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1C1.Location = New System.Drawing.Point(343, 179)
        Me.ann1C1.LostFocusColor = System.Drawing.Color.White
        Me.ann1C1.MaxLength = 35
        Me.ann1C1.Name = "ann1C1"
        Me.ann1C1.ReadOnly = True
        Me.ann1C1.Size = New System.Drawing.Size(49, 22)
        Me.ann1C1.TabIndex = 37
        Me.ann1C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1C1.Visible = False
        '
        'ann1C
        '
        Me.ann1C.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1C.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1C.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1C.Location = New System.Drawing.Point(343, 203)
        Me.ann1C.LostFocusColor = System.Drawing.Color.White
        Me.ann1C.MaxLength = 35
        Me.ann1C.Name = "ann1C"
        Me.ann1C.ReadOnly = True
        Me.ann1C.Size = New System.Drawing.Size(49, 22)
        Me.ann1C.TabIndex = 43
        Me.ann1C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1C.Visible = False
        '
        'ann1B
        '
        Me.ann1B.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1B.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1B.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1B.Location = New System.Drawing.Point(343, 155)
        Me.ann1B.LostFocusColor = System.Drawing.Color.White
        Me.ann1B.MaxLength = 35
        Me.ann1B.Name = "ann1B"
        Me.ann1B.ReadOnly = True
        Me.ann1B.Size = New System.Drawing.Size(49, 22)
        Me.ann1B.TabIndex = 31
        Me.ann1B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1B.Visible = False
        '
        'ann3AM
        '
        Me.ann3AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann3AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann3AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann3AM.Location = New System.Drawing.Point(449, 35)
        Me.ann3AM.LostFocusColor = System.Drawing.Color.White
        Me.ann3AM.MaxLength = 35
        Me.ann3AM.Name = "ann3AM"
        Me.ann3AM.ReadOnly = True
        Me.ann3AM.Size = New System.Drawing.Size(49, 22)
        Me.ann3AM.TabIndex = 3
        Me.ann3AM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann3AM.Visible = False
        '
        'ann4AM
        '
        Me.ann4AM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann4AM.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann4AM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann4AM.Location = New System.Drawing.Point(502, 35)
        Me.ann4AM.LostFocusColor = System.Drawing.Color.White
        Me.ann4AM.MaxLength = 35
        Me.ann4AM.Name = "ann4AM"
        Me.ann4AM.ReadOnly = True
        Me.ann4AM.Size = New System.Drawing.Size(49, 22)
        Me.ann4AM.TabIndex = 4
        Me.ann4AM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann4AM.Visible = False
        '
        'ann1A1
        '
        Me.ann1A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann1A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann1A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann1A1.Location = New System.Drawing.Point(343, 59)
        Me.ann1A1.LostFocusColor = System.Drawing.Color.White
        Me.ann1A1.MaxLength = 35
        Me.ann1A1.Name = "ann1A1"
        Me.ann1A1.ReadOnly = True
        Me.ann1A1.Size = New System.Drawing.Size(49, 22)
        Me.ann1A1.TabIndex = 7
        Me.ann1A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann1A1.Visible = False
        '
        'ann2A1
        '
        Me.ann2A1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ann2A1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ann2A1.GotFocusColor = System.Drawing.Color.Yellow
        Me.ann2A1.Location = New System.Drawing.Point(396, 59)
        Me.ann2A1.LostFocusColor = System.Drawing.Color.White
        Me.ann2A1.MaxLength = 35
        Me.ann2A1.Name = "ann2A1"
        Me.ann2A1.ReadOnly = True
        Me.ann2A1.Size = New System.Drawing.Size(49, 22)
        Me.ann2A1.TabIndex = 8
        Me.ann2A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ann2A1.Visible = False
        '
    End Sub

End Class
