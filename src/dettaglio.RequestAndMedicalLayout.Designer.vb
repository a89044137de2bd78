Partial Class dettaglio
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dettaglio))
        Me.Label144.Location = New System.Drawing.Point(569, 18)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(108, 38)
        Me.Label144.TabIndex = 106
        Me.Label144.Text = "PROTOCOLLO PRECEDENTE"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label110.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(706, 18)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(103, 35)
        Me.Label110.TabIndex = 86
        Me.Label110.Text = "PROT. RICH. PATENTE"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(499, 96)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(109, 36)
        Me.Label126.TabIndex = 70
        Me.Label126.Text = "AUTOSC. E PROV.  CORSO"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Yellow
        Me.Label103.Location = New System.Drawing.Point(1179, 489)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(133, 17)
        Me.Label103.TabIndex = 128
        Me.Label103.Text = " DATI RECAPITO"
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(1354, 513)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(168, 17)
        Me.Label39.TabIndex = 127
        Me.Label39.Text = "PROVINCIA RECAPITO"
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(1553, 513)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 17)
        Me.Label45.TabIndex = 126
        Me.Label45.Text = "C.A.P."
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(2187, 513)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 17)
        Me.Label48.TabIndex = 125
        Me.Label48.Text = "N° CIV."
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(1747, 513)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(84, 17)
        Me.Label64.TabIndex = 124
        Me.Label64.Text = "INDIRIZZO"
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(1648, 513)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(88, 17)
        Me.Label96.TabIndex = 123
        Me.Label96.Text = "TOPONIMO"
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(1179, 513)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(163, 17)
        Me.Label102.TabIndex = 122
        Me.Label102.Text = "LOCALITA' RECAPITO"
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(348, 92)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(142, 17)
        Me.Label95.TabIndex = 68
        Me.Label95.Text = "TIPO DOCUMENTO"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(678, 92)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(84, 17)
        Me.Label57.TabIndex = 65
        Me.Label57.Text = "EMESSO IL"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(775, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(133, 17)
        Me.Label61.TabIndex = 66
        Me.Label61.Text = "ENTE EMITTENTE"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(16, 92)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(135, 17)
        Me.Label44.TabIndex = 62
        Me.Label44.Text = "INDIRIZZO EMAIL"
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(228, 92)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 17)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "TELEFONO"
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(533, 92)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(123, 17)
        Me.Label50.TabIndex = 45
        Me.Label50.Text = "N. DOCUMENTO"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(18, 38)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(152, 17)
        Me.Label51.TabIndex = 44
        Me.Label51.Text = "N°  PAT. POSSEDUTA"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(1026, 92)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(88, 17)
        Me.Label101.TabIndex = 46
        Me.Label101.Text = "SCADENZA"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CBtBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtBE.BackColor = System.Drawing.Color.Transparent
        Me.CBtBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtBE.Location = New System.Drawing.Point(156, 273)
        Me.CBtBE.Name = "CBtBE"
        Me.CBtBE.Size = New System.Drawing.Size(22, 22)
        Me.CBtBE.TabIndex = 101
        Me.CBtBE.Tag = "10"
        Me.CBtBE.UseVisualStyleBackColor = False
        Me.CBtDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtDE.BackColor = System.Drawing.Color.Transparent
        Me.CBtDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtDE.Location = New System.Drawing.Point(156, 369)
        Me.CBtDE.Name = "CBtDE"
        Me.CBtDE.Size = New System.Drawing.Size(22, 22)
        Me.CBtDE.TabIndex = 145
        Me.CBtDE.Tag = "10"
        Me.CBtDE.UseVisualStyleBackColor = False
        Me.CBtD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBtD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtD1E.Location = New System.Drawing.Point(156, 345)
        Me.CBtD1E.Name = "CBtD1E"
        Me.CBtD1E.Size = New System.Drawing.Size(22, 22)
        Me.CBtD1E.TabIndex = 134
        Me.CBtD1E.Tag = "10"
        Me.CBtD1E.UseVisualStyleBackColor = False
        Me.CBtCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtCE.BackColor = System.Drawing.Color.Transparent
        Me.CBtCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtCE.Location = New System.Drawing.Point(156, 321)
        Me.CBtCE.Name = "CBtCE"
        Me.CBtCE.Size = New System.Drawing.Size(22, 22)
        Me.CBtCE.TabIndex = 123
        Me.CBtCE.Tag = "10"
        Me.CBtCE.UseVisualStyleBackColor = False
        Me.CBtC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBtC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtC1E.Location = New System.Drawing.Point(156, 297)
        Me.CBtC1E.Name = "CBtC1E"
        Me.CBtC1E.Size = New System.Drawing.Size(22, 22)
        Me.CBtC1E.TabIndex = 112
        Me.CBtC1E.Tag = "10"
        Me.CBtC1E.UseVisualStyleBackColor = False
        Me.CBeDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeDE.BackColor = System.Drawing.Color.Transparent
        Me.CBeDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeDE.ForeColor = System.Drawing.Color.Navy
        Me.CBeDE.Location = New System.Drawing.Point(582, 369)
        Me.CBeDE.Name = "CBeDE"
        Me.CBeDE.Size = New System.Drawing.Size(33, 22)
        Me.CBeDE.TabIndex = 154
        Me.CBeDE.Tag = "14"
        Me.CBeDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeDE.UseVisualStyleBackColor = False
        Me.CBeD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBeD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1E.Location = New System.Drawing.Point(582, 345)
        Me.CBeD1E.Name = "CBeD1E"
        Me.CBeD1E.Size = New System.Drawing.Size(33, 22)
        Me.CBeD1E.TabIndex = 143
        Me.CBeD1E.Tag = "13"
        Me.CBeD1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1E.UseVisualStyleBackColor = False
        Me.CBeCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeCE.BackColor = System.Drawing.Color.Transparent
        Me.CBeCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeCE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeCE.ForeColor = System.Drawing.Color.Navy
        Me.CBeCE.Location = New System.Drawing.Point(582, 321)
        Me.CBeCE.Name = "CBeCE"
        Me.CBeCE.Size = New System.Drawing.Size(33, 22)
        Me.CBeCE.TabIndex = 132
        Me.CBeCE.Tag = "12"
        Me.CBeCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeCE.UseVisualStyleBackColor = False
        Me.CBeC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBeC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeC1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeC1E.Location = New System.Drawing.Point(582, 297)
        Me.CBeC1E.Name = "CBeC1E"
        Me.CBeC1E.Size = New System.Drawing.Size(33, 22)
        Me.CBeC1E.TabIndex = 121
        Me.CBeC1E.Tag = "11"
        Me.CBeC1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeC1E.UseVisualStyleBackColor = False
        Me.CBrDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrDE.BackColor = System.Drawing.Color.Transparent
        Me.CBrDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrDE.Location = New System.Drawing.Point(121, 369)
        Me.CBrDE.Name = "CBrDE"
        Me.CBrDE.Size = New System.Drawing.Size(34, 22)
        Me.CBrDE.TabIndex = 144
        Me.CBrDE.Tag = "14"
        Me.CBrDE.UseVisualStyleBackColor = False
        Me.CBpDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpDE.BackColor = System.Drawing.Color.Transparent
        Me.CBpDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpDE.Location = New System.Drawing.Point(180, 369)
        Me.CBpDE.Name = "CBpDE"
        Me.CBpDE.Size = New System.Drawing.Size(33, 22)
        Me.CBpDE.TabIndex = 146
        Me.CBpDE.Tag = "14"
        Me.CBpDE.UseVisualStyleBackColor = False
        Me.CBrD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD1E.Location = New System.Drawing.Point(121, 345)
        Me.CBrD1E.Name = "CBrD1E"
        Me.CBrD1E.Size = New System.Drawing.Size(34, 22)
        Me.CBrD1E.TabIndex = 133
        Me.CBrD1E.Tag = "13"
        Me.CBrD1E.UseVisualStyleBackColor = False
        Me.CBpD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1E.Location = New System.Drawing.Point(180, 345)
        Me.CBpD1E.Name = "CBpD1E"
        Me.CBpD1E.Size = New System.Drawing.Size(33, 22)
        Me.CBpD1E.TabIndex = 135
        Me.CBpD1E.Tag = "13"
        Me.CBpD1E.UseVisualStyleBackColor = False
        Me.CBrBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrBE.BackColor = System.Drawing.Color.Transparent
        Me.CBrBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrBE.Location = New System.Drawing.Point(121, 273)
        Me.CBrBE.Name = "CBrBE"
        Me.CBrBE.Size = New System.Drawing.Size(34, 22)
        Me.CBrBE.TabIndex = 100
        Me.CBrBE.Tag = "10"
        Me.CBrBE.UseVisualStyleBackColor = False
        Me.CBrCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrCE.BackColor = System.Drawing.Color.Transparent
        Me.CBrCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrCE.Location = New System.Drawing.Point(121, 321)
        Me.CBrCE.Name = "CBrCE"
        Me.CBrCE.Size = New System.Drawing.Size(34, 22)
        Me.CBrCE.TabIndex = 122
        Me.CBrCE.Tag = "12"
        Me.CBrCE.UseVisualStyleBackColor = False
        Me.CBeBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeBE.BackColor = System.Drawing.Color.Transparent
        Me.CBeBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeBE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeBE.ForeColor = System.Drawing.Color.Navy
        Me.CBeBE.Location = New System.Drawing.Point(582, 273)
        Me.CBeBE.Name = "CBeBE"
        Me.CBeBE.Size = New System.Drawing.Size(33, 22)
        Me.CBeBE.TabIndex = 110
        Me.CBeBE.Tag = "10"
        Me.CBeBE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeBE.UseVisualStyleBackColor = False
        Me.BtmAbiliI.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmAbiliI.BackgroundImage = My.Resources.Resources.abirido
        Me.BtmAbiliI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmAbiliI.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmAbiliI.FlatAppearance.BorderSize = 3
        Me.BtmAbiliI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmAbiliI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmAbiliI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmAbiliI.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAbiliI.ForeColor = System.Drawing.Color.Black
        Me.BtmAbiliI.Location = New System.Drawing.Point(444, 23)
        Me.BtmAbiliI.Name = "BtmAbiliI"
        Me.BtmAbiliI.Size = New System.Drawing.Size(87, 54)
        Me.BtmAbiliI.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.BtmAbiliI, "Visualizza il dettaglio delle abilitazioni e annotazioni patente")
        Me.BtmAbiliI.UseVisualStyleBackColor = False
        Me.BtmAbiliC.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmAbiliC.BackgroundImage = My.Resources.Resources.abirido
        Me.BtmAbiliC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmAbiliC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmAbiliC.FlatAppearance.BorderSize = 3
        Me.BtmAbiliC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmAbiliC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmAbiliC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmAbiliC.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAbiliC.ForeColor = System.Drawing.Color.Black
        Me.BtmAbiliC.Location = New System.Drawing.Point(465, 1)
        Me.BtmAbiliC.Name = "BtmAbiliC"
        Me.BtmAbiliC.Size = New System.Drawing.Size(106, 54)
        Me.BtmAbiliC.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.BtmAbiliC, "Visualizza il dettaglio delle abilitazioni e annotazioni patente")
        Me.BtmAbiliC.UseVisualStyleBackColor = False
        Me.BtmAbiliD.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmAbiliD.BackgroundImage = My.Resources.Resources.abilitazioni
        Me.BtmAbiliD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmAbiliD.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmAbiliD.FlatAppearance.BorderSize = 3
        Me.BtmAbiliD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmAbiliD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmAbiliD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmAbiliD.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAbiliD.ForeColor = System.Drawing.Color.Black
        Me.BtmAbiliD.Location = New System.Drawing.Point(609, 3)
        Me.BtmAbiliD.Name = "BtmAbiliD"
        Me.BtmAbiliD.Size = New System.Drawing.Size(106, 54)
        Me.BtmAbiliD.TabIndex = 4
        Me.BtmAbiliD.Text = "ABILITAZIONI"
        Me.ToolTip1.SetToolTip(Me.BtmAbiliD, "Visualizza il dettaglio delle abilitazioni e annotazioni patente")
        Me.BtmAbiliD.UseVisualStyleBackColor = False
        Me.BtnAcquisisci.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAcquisisci.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnAcquisisci.CausesValidation = False
        Me.BtnAcquisisci.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAcquisisci.FlatAppearance.BorderSize = 3
        Me.BtnAcquisisci.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAcquisisci.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAcquisisci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAcquisisci.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAcquisisci.Image = CType(resources.GetObject("BtnAcquisisci.Image"), System.Drawing.Image)
        Me.BtnAcquisisci.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAcquisisci.Location = New System.Drawing.Point(130, 640)
        Me.BtnAcquisisci.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnAcquisisci.Name = "BtnAcquisisci"
        Me.BtnAcquisisci.Size = New System.Drawing.Size(176, 68)
        Me.BtnAcquisisci.TabIndex = 33
        Me.BtnAcquisisci.Text = "ACQUISICE E SALVA DATI IN ARCHIVIO"
        Me.BtnAcquisisci.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnAcquisisci.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BtnAcquisisci, "Acquisisce i dati di questa richiesta per salvarli nell'archivio di Ge.C.A.")
        Me.BtnAcquisisci.UseVisualStyleBackColor = False
        Me.BtnAcquisisci.Visible = False
        Me.btnProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnProt.CausesValidation = False
        Me.btnProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnProt.FlatAppearance.BorderSize = 3
        Me.btnProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProt.Location = New System.Drawing.Point(97, 640)
        Me.btnProt.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProt.Name = "btnProt"
        Me.btnProt.Size = New System.Drawing.Size(238, 67)
        Me.btnProt.TabIndex = 39
        Me.btnProt.Text = "PRELEVA PROTOCOLLO E DATA"
        Me.btnProt.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.btnProt, "Salva il protocollo e la data emissione all'iscritto")
        Me.btnProt.UseVisualStyleBackColor = False
        Me.btnProt.Visible = False
        Me.BtmAbiliR.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmAbiliR.BackgroundImage = My.Resources.Resources.abirido
        Me.BtmAbiliR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmAbiliR.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmAbiliR.ForeColor = System.Drawing.Color.Black
        Me.BtmAbiliR.Location = New System.Drawing.Point(554, 25)
        Me.BtmAbiliR.Name = "BtmAbiliR"
        Me.BtmAbiliR.Size = New System.Drawing.Size(87, 54)
        Me.BtmAbiliR.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.BtmAbiliR, "Visualizza il dettaglio delle abilitazioni e annotazioni patente")
        Me.BtmAbiliR.UseVisualStyleBackColor = False
        Me.btnVediAnnot.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnVediAnnot.BackgroundImage = My.Resources.Resources.info22
        Me.btnVediAnnot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVediAnnot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVediAnnot.FlatAppearance.BorderSize = 3
        Me.btnVediAnnot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnVediAnnot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnVediAnnot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVediAnnot.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVediAnnot.ForeColor = System.Drawing.Color.Black
        Me.btnVediAnnot.Location = New System.Drawing.Point(833, 16)
        Me.btnVediAnnot.Name = "btnVediAnnot"
        Me.btnVediAnnot.Size = New System.Drawing.Size(35, 35)
        Me.btnVediAnnot.TabIndex = 118
        Me.ToolTip1.SetToolTip(Me.btnVediAnnot, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
        Me.btnVediAnnot.UseVisualStyleBackColor = False
        Me.picDiacri.BackgroundImage = My.Resources.Resources.checked
        Me.picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDiacri.Location = New System.Drawing.Point(474, 53)
        Me.picDiacri.Name = "picDiacri"
        Me.picDiacri.Size = New System.Drawing.Size(32, 27)
        Me.picDiacri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDiacri.TabIndex = 73
        Me.picDiacri.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picDiacri, "Il cognome o il nome contengono caratteri diacritici")
        Me.picDiacri.Visible = False
        Me.diacritico.AutoSize = True
        Me.diacritico.Enabled = False
        Me.diacritico.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diacritico.ForeColor = System.Drawing.Color.White
        Me.diacritico.Location = New System.Drawing.Point(480, 65)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" & _
        "critici")
        Me.diacritico.UseVisualStyleBackColor = True
        Me.RESPONSE.Location = New System.Drawing.Point(1054, 29)
        Me.RESPONSE.Name = "RESPONSE"
        Me.RESPONSE.Size = New System.Drawing.Size(255, 191)
        Me.RESPONSE.TabIndex = 52
        Me.RESPONSE.TabStop = False
        Me.RESPONSE.Text = ""
        Me.RESPONSE.Visible = False
        Me.REQUEST.Location = New System.Drawing.Point(1045, 2)
        Me.REQUEST.Name = "REQUEST"
        Me.REQUEST.Size = New System.Drawing.Size(284, 191)
        Me.REQUEST.TabIndex = 51
        Me.REQUEST.TabStop = False
        Me.REQUEST.Text = ""
        Me.REQUEST.Visible = False
        Me.RichTextBox1.Location = New System.Drawing.Point(1182, 157)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(303, 270)
        Me.RichTextBox1.TabIndex = 46
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        Me.CBpCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBpCE.BackColor = System.Drawing.Color.Transparent
        Me.CBpCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpCE.Location = New System.Drawing.Point(180, 321)
        Me.CBpCE.Name = "CBpCE"
        Me.CBpCE.Size = New System.Drawing.Size(33, 22)
        Me.CBpCE.TabIndex = 124
        Me.CBpCE.Tag = "12"
        Me.CBpCE.UseVisualStyleBackColor = False
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(1026, 94)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 17)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "SIGLA C.I.A."
        Me.Label26.Visible = False
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(13, 38)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(209, 17)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "PROTOCOLLO CERTìIFICATO"
        Me.GroupInt.BackColor = System.Drawing.Color.Navy
        Me.GroupInt.Controls.Add(Me.Label76)
        Me.GroupInt.Controls.Add(Me.abieli)
        Me.GroupInt.Controls.Add(Me.presteccod1)
        Me.GroupInt.Controls.Add(Me.PRESTEC1)
        Me.GroupInt.Controls.Add(Me.protPrec)
        Me.GroupInt.Controls.Add(Me.TXTSIGLACIA)
        Me.GroupInt.Controls.Add(Me.Label107)
        Me.GroupInt.Controls.Add(Me.Label54)
        Me.GroupInt.Controls.Add(Me.Label26)
        Me.GroupInt.Controls.Add(Me.TXTPROVCIA)
        Me.GroupInt.Controls.Add(Me.Label25)
        Me.GroupInt.Controls.Add(Me.DATCORCQC)
        Me.GroupInt.Controls.Add(Me.cambio)
        Me.GroupInt.Controls.Add(Me.patrich)
        Me.GroupInt.Controls.Add(Me.Label33)
        Me.GroupInt.Controls.Add(Me.ncqccard)
        Me.GroupInt.Controls.Add(Me.Label32)
        Me.GroupInt.Controls.Add(Me.Label53)
        Me.GroupInt.Controls.Add(Me.npatposs)
        Me.GroupInt.Controls.Add(Me.AbiRich)
        Me.GroupInt.Controls.Add(Me.abiPoss)
        Me.GroupInt.Controls.Add(Me.Label52)
        Me.GroupInt.Controls.Add(Me.Label31)
        Me.GroupInt.Controls.Add(Me.Label30)
        Me.GroupInt.Controls.Add(Me.Label34)
        Me.GroupInt.Controls.Add(Me.BtmAbiliI)
        Me.GroupInt.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupInt.ForeColor = System.Drawing.Color.Yellow
        Me.GroupInt.Location = New System.Drawing.Point(12, 307)
        Me.GroupInt.Name = "GroupInt"
        Me.GroupInt.Size = New System.Drawing.Size(1127, 140)
        Me.GroupInt.TabIndex = 2
        Me.GroupInt.TabStop = False
        Me.GroupInt.Text = " Dati Richiesta "
        Me.GroupInt.Visible = False
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(931, 38)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(191, 17)
        Me.Label76.TabIndex = 67
        Me.Label76.Text = "ABILITAZ. DA ELIMINARE"
        Me.abieli.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abieli.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abieli.GotFocusColor = System.Drawing.Color.Yellow
        Me.abieli.Location = New System.Drawing.Point(934, 55)
        Me.abieli.LostFocusColor = System.Drawing.Color.White
        Me.abieli.MaxLength = 10
        Me.abieli.Name = "abieli"
        Me.abieli.ReadOnly = True
        Me.abieli.Size = New System.Drawing.Size(181, 25)
        Me.abieli.TabIndex = 6
        Me.presteccod1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presteccod1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presteccod1.FormattingEnabled = True
        Me.presteccod1.Items.AddRange(New Object() {"99|99|", "00|00|", "00|01|", "01|00|", "01|01|", "02|01|", "03|01|", "04|01|", "05|01|", "06|01|", "07|01|", "00|02|", "01|02|", "02|02|", "00|03|", "01|03|", "02|03|", "01|P5|", "02|P5|", "03|P5|", "04|P5|", "05|P5|", "06|P5|", "07|P5|", "08|P5|", "00|61|", "00|62|", "00|63|", "00|64|", "00|65|", "00|66|", "00|67|", "00|68|", "00|69|"})
        Me.presteccod1.Location = New System.Drawing.Point(277, 79)
        Me.presteccod1.Name = "presteccod1"
        Me.presteccod1.Size = New System.Drawing.Size(73, 27)
        Me.presteccod1.TabIndex = 65
        Me.presteccod1.Tag = "0"
        Me.presteccod1.Visible = False
        Me.PRESTEC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC1.DropDownWidth = 500
        Me.PRESTEC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC1.FormattingEnabled = True
        Me.PRESTEC1.ItemHeight = 17
        Me.PRESTEC1.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...KM/H", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC1.Location = New System.Drawing.Point(331, 81)
        Me.PRESTEC1.Name = "PRESTEC1"
        Me.PRESTEC1.Size = New System.Drawing.Size(73, 25)
        Me.PRESTEC1.TabIndex = 64
        Me.PRESTEC1.Tag = "0"
        Me.PRESTEC1.Visible = False
        Me.protPrec.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.protPrec.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protPrec.GotFocusColor = System.Drawing.Color.Yellow
        Me.protPrec.Location = New System.Drawing.Point(17, 110)
        Me.protPrec.LostFocusColor = System.Drawing.Color.White
        Me.protPrec.MaxLength = 10
        Me.protPrec.Name = "protPrec"
        Me.protPrec.ReadOnly = True
        Me.protPrec.Size = New System.Drawing.Size(105, 25)
        Me.protPrec.TabIndex = 7
        Me.TXTSIGLACIA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TXTSIGLACIA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTSIGLACIA.GotFocusColor = System.Drawing.Color.Yellow
        Me.TXTSIGLACIA.Location = New System.Drawing.Point(1028, 111)
        Me.TXTSIGLACIA.LostFocusColor = System.Drawing.Color.White
        Me.TXTSIGLACIA.MaxLength = 50
        Me.TXTSIGLACIA.Name = "TXTSIGLACIA"
        Me.TXTSIGLACIA.ReadOnly = True
        Me.TXTSIGLACIA.Size = New System.Drawing.Size(86, 25)
        Me.TXTSIGLACIA.TabIndex = 11
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(17, 93)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(96, 17)
        Me.Label107.TabIndex = 61
        Me.Label107.Text = "PROT. PREC."
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Yellow
        Me.Label54.Location = New System.Drawing.Point(130, 110)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(201, 22)
        Me.Label54.TabIndex = 63
        Me.Label54.Text = "('RIPORTO TEORIA')"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TXTPROVCIA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TXTPROVCIA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTPROVCIA.GotFocusColor = System.Drawing.Color.Yellow
        Me.TXTPROVCIA.Location = New System.Drawing.Point(752, 110)
        Me.TXTPROVCIA.LostFocusColor = System.Drawing.Color.White
        Me.TXTPROVCIA.MaxLength = 50
        Me.TXTPROVCIA.Name = "TXTPROVCIA"
        Me.TXTPROVCIA.ReadOnly = True
        Me.TXTPROVCIA.Size = New System.Drawing.Size(237, 25)
        Me.TXTPROVCIA.TabIndex = 10
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(749, 93)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(207, 17)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "PROV. CENTRO ISTRUZIONE"
        Me.DATCORCQC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DATCORCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATCORCQC.GotFocusColor = System.Drawing.Color.Yellow
        Me.DATCORCQC.Location = New System.Drawing.Point(567, 111)
        Me.DATCORCQC.LostFocusColor = System.Drawing.Color.White
        Me.DATCORCQC.MaxLength = 10
        Me.DATCORCQC.Name = "DATCORCQC"
        Me.DATCORCQC.ReadOnly = True
        Me.DATCORCQC.Size = New System.Drawing.Size(135, 25)
        Me.DATCORCQC.TabIndex = 9
        Me.cambio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cambio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cambio.GotFocusColor = System.Drawing.Color.Yellow
        Me.cambio.Location = New System.Drawing.Point(110, 55)
        Me.cambio.LostFocusColor = System.Drawing.Color.White
        Me.cambio.MaxLength = 20
        Me.cambio.Name = "cambio"
        Me.cambio.ReadOnly = True
        Me.cambio.Size = New System.Drawing.Size(142, 25)
        Me.cambio.TabIndex = 1
        Me.patrich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patrich.GotFocusColor = System.Drawing.Color.Yellow
        Me.patrich.Location = New System.Drawing.Point(18, 55)
        Me.patrich.LostFocusColor = System.Drawing.Color.White
        Me.patrich.MaxLength = 20
        Me.patrich.Name = "patrich"
        Me.patrich.ReadOnly = True
        Me.patrich.Size = New System.Drawing.Size(74, 25)
        Me.patrich.TabIndex = 0
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(382, 94)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 17)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "N. CQC CARD"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ncqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqccard.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncqccard.Location = New System.Drawing.Point(384, 111)
        Me.ncqccard.LostFocusColor = System.Drawing.Color.White
        Me.ncqccard.MaxLength = 10
        Me.ncqccard.Name = "ncqccard"
        Me.ncqccard.ReadOnly = True
        Me.ncqccard.Size = New System.Drawing.Size(120, 25)
        Me.ncqccard.TabIndex = 8
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(549, 38)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(106, 17)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "N°  PAT. POSS."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(266, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 17)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "ABILITAZ. RICHIESTE"
        Me.npatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.npatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npatposs.GotFocusColor = System.Drawing.Color.Yellow
        Me.npatposs.Location = New System.Drawing.Point(553, 55)
        Me.npatposs.LostFocusColor = System.Drawing.Color.White
        Me.npatposs.MaxLength = 10
        Me.npatposs.Name = "npatposs"
        Me.npatposs.ReadOnly = True
        Me.npatposs.Size = New System.Drawing.Size(122, 25)
        Me.npatposs.TabIndex = 4
        Me.AbiRich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiRich.GotFocusColor = System.Drawing.Color.Yellow
        Me.AbiRich.Location = New System.Drawing.Point(269, 55)
        Me.AbiRich.LostFocusColor = System.Drawing.Color.White
        Me.AbiRich.MaxLength = 50
        Me.AbiRich.Name = "AbiRich"
        Me.AbiRich.ReadOnly = True
        Me.AbiRich.Size = New System.Drawing.Size(157, 25)
        Me.AbiRich.TabIndex = 2
        Me.abiPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abiPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abiPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.abiPoss.Location = New System.Drawing.Point(705, 55)
        Me.abiPoss.LostFocusColor = System.Drawing.Color.White
        Me.abiPoss.MaxLength = 50
        Me.abiPoss.Name = "abiPoss"
        Me.abiPoss.ReadOnly = True
        Me.abiPoss.Size = New System.Drawing.Size(194, 25)
        Me.abiPoss.TabIndex = 5
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(702, 38)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(169, 17)
        Me.Label52.TabIndex = 54
        Me.Label52.Text = "ABILITAZ. POSSEDUTE"
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(107, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(106, 17)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "TIPO CAMBIO"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(15, 38)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 17)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "PAT. RICH."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(564, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(143, 17)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "INIZIO CORSO CQC"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(748, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(109, 17)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "DISTANZA KM"
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(555, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(188, 17)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "PRESCRIZIONI TECNICHE"
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(1034, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 17)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "COD. MED."
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(231, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 17)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "DATA VISITA"
        Me.presctecn.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presctecn.FormattingEnabled = True
        Me.presctecn.ItemHeight = 15
        Me.presctecn.Location = New System.Drawing.Point(555, 55)
        Me.presctecn.Name = "presctecn"
        Me.presctecn.Size = New System.Drawing.Size(189, 79)
        Me.presctecn.TabIndex = 4
        Me.gMedico.BackColor = System.Drawing.Color.Navy
        Me.gMedico.Controls.Add(Me.txtabcm)
        Me.gMedico.Controls.Add(Me.txtObbGui)
        Me.gMedico.Controls.Add(Me.txtreaz)
        Me.gMedico.Controls.Add(Me.txtExtraT)
        Me.gMedico.Controls.Add(Me.Label47)
        Me.gMedico.Controls.Add(Me.Label35)
        Me.gMedico.Controls.Add(Me.Label63)
        Me.gMedico.Controls.Add(Me.Label24)
        Me.gMedico.Controls.Add(Me.cbElimA)
        Me.gMedico.Controls.Add(Me.cbElimAM)
        Me.gMedico.Controls.Add(Me.Label23)
        Me.gMedico.Controls.Add(Me.txtricvol)
        Me.gMedico.Controls.Add(Me.newscad)
        Me.gMedico.Controls.Add(Me.protmedico)
        Me.gMedico.Controls.Add(Me.Label42)
        Me.gMedico.Controls.Add(Me.notesani)
        Me.gMedico.Controls.Add(Me.txtdistanza)
        Me.gMedico.Controls.Add(Me.TXTVELOCITA)
        Me.gMedico.Controls.Add(Me.Label41)
        Me.gMedico.Controls.Add(Me.Label40)
        Me.gMedico.Controls.Add(Me.dataVisita)
        Me.gMedico.Controls.Add(Me.Label15)
        Me.gMedico.Controls.Add(Me.codmed)
        Me.gMedico.Controls.Add(Me.Label27)
        Me.gMedico.Controls.Add(Me.Label28)
        Me.gMedico.Controls.Add(Me.presctecn)
        Me.gMedico.Controls.Add(Me.Label29)
        Me.gMedico.Controls.Add(Me.Label21)
        Me.gMedico.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gMedico.ForeColor = System.Drawing.Color.Yellow
        Me.gMedico.Location = New System.Drawing.Point(12, 451)
        Me.gMedico.Name = "gMedico"
        Me.gMedico.Size = New System.Drawing.Size(1129, 171)
        Me.gMedico.TabIndex = 3
        Me.gMedico.TabStop = False
        Me.gMedico.Text = " Dati Medici "
        Me.gMedico.Visible = False
        Me.txtabcm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtabcm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtabcm.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtabcm.Location = New System.Drawing.Point(348, 54)
        Me.txtabcm.LostFocusColor = System.Drawing.Color.White
        Me.txtabcm.MaxLength = 3
        Me.txtabcm.Name = "txtabcm"
        Me.txtabcm.ReadOnly = True
        Me.txtabcm.Size = New System.Drawing.Size(84, 25)
        Me.txtabcm.TabIndex = 2
        Me.txtabcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtObbGui.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObbGui.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObbGui.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtObbGui.Location = New System.Drawing.Point(415, 139)
        Me.txtObbGui.LostFocusColor = System.Drawing.Color.White
        Me.txtObbGui.MaxLength = 6
        Me.txtObbGui.Name = "txtObbGui"
        Me.txtObbGui.ReadOnly = True
        Me.txtObbGui.Size = New System.Drawing.Size(78, 25)
        Me.txtObbGui.TabIndex = 12
        Me.txtreaz.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtreaz.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreaz.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtreaz.Location = New System.Drawing.Point(301, 139)
        Me.txtreaz.LostFocusColor = System.Drawing.Color.White
        Me.txtreaz.MaxLength = 6
        Me.txtreaz.Name = "txtreaz"
        Me.txtreaz.ReadOnly = True
        Me.txtreaz.Size = New System.Drawing.Size(78, 25)
        Me.txtreaz.TabIndex = 11
        Me.txtExtraT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtExtraT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraT.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtExtraT.Location = New System.Drawing.Point(26, 139)
        Me.txtExtraT.LostFocusColor = System.Drawing.Color.White
        Me.txtExtraT.MaxLength = 6
        Me.txtExtraT.Name = "txtExtraT"
        Me.txtExtraT.ReadOnly = True
        Me.txtExtraT.Size = New System.Drawing.Size(78, 25)
        Me.txtExtraT.TabIndex = 9
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(298, 100)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(84, 39)
        Me.Label47.TabIndex = 116
        Me.Label47.Text = "TEMPI DI REAZIONE"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(6, 100)
        Me.Label35.Name = "Label35"
    End Sub

End Class
