Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRiepilogo))
        Me.NCIVR.GotFocusColor = System.Drawing.Color.Yellow
        Me.NCIVR.Location = New System.Drawing.Point(849, 165)
        Me.NCIVR.LostFocusColor = System.Drawing.Color.White
        Me.NCIVR.MaxLength = 6
        Me.NCIVR.Name = "NCIVR"
        Me.NCIVR.ReadOnly = True
        Me.NCIVR.Size = New System.Drawing.Size(76, 25)
        Me.NCIVR.TabIndex = 14
        '
        'Indr
        '
        Me.Indr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Indr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Indr.Location = New System.Drawing.Point(522, 165)
        Me.Indr.LostFocusColor = System.Drawing.Color.White
        Me.Indr.MaxLength = 34
        Me.Indr.Name = "Indr"
        Me.Indr.ReadOnly = True
        Me.Indr.Size = New System.Drawing.Size(312, 25)
        Me.Indr.TabIndex = 13
        '
        'Topr
        '
        Me.Topr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Topr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Topr.Location = New System.Drawing.Point(422, 165)
        Me.Topr.LostFocusColor = System.Drawing.Color.White
        Me.Topr.MaxLength = 6
        Me.Topr.Name = "Topr"
        Me.Topr.ReadOnly = True
        Me.Topr.Size = New System.Drawing.Size(83, 25)
        Me.Topr.TabIndex = 12
        '
        'Capr
        '
        Me.Capr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Capr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Capr.Location = New System.Drawing.Point(315, 165)
        Me.Capr.LostFocusColor = System.Drawing.Color.White
        Me.Capr.MaxLength = 5
        Me.Capr.Name = "Capr"
        Me.Capr.ReadOnly = True
        Me.Capr.Size = New System.Drawing.Size(71, 25)
        Me.Capr.TabIndex = 11
        '
        'Locr
        '
        Me.Locr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locr.Location = New System.Drawing.Point(14, 165)
        Me.Locr.LostFocusColor = System.Drawing.Color.White
        Me.Locr.MaxLength = 35
        Me.Locr.Name = "Locr"
        Me.Locr.ReadOnly = True
        Me.Locr.Size = New System.Drawing.Size(218, 25)
        Me.Locr.TabIndex = 9
        '
        'Codf
        '
        Me.Codf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Codf.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codf.GotFocusColor = System.Drawing.Color.Yellow
        Me.Codf.Location = New System.Drawing.Point(686, 110)
        Me.Codf.LostFocusColor = System.Drawing.Color.White
        Me.Codf.MaxLength = 16
        Me.Codf.Name = "Codf"
        Me.Codf.ReadOnly = True
        Me.Codf.Size = New System.Drawing.Size(214, 25)
        Me.Codf.TabIndex = 8
        '
        'SiglaEst
        '
        Me.SiglaEst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SiglaEst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiglaEst.GotFocusColor = System.Drawing.Color.Yellow
        Me.SiglaEst.Location = New System.Drawing.Point(594, 110)
        Me.SiglaEst.LostFocusColor = System.Drawing.Color.White
        Me.SiglaEst.MaxLength = 3
        Me.SiglaEst.Name = "SiglaEst"
        Me.SiglaEst.ReadOnly = True
        Me.SiglaEst.Size = New System.Drawing.Size(64, 25)
        Me.SiglaEst.TabIndex = 7
        '
        'Locn
        '
        Me.Locn.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locn.GotFocusColor = System.Drawing.Color.Yellow
        Me.Locn.Location = New System.Drawing.Point(14, 110)
        Me.Locn.LostFocusColor = System.Drawing.Color.White
        Me.Locn.MaxLength = 35
        Me.Locn.Name = "Locn"
        Me.Locn.ReadOnly = True
        Me.Locn.Size = New System.Drawing.Size(201, 25)
        Me.Locn.TabIndex = 5
        '
        'Cittadi
        '
        Me.Cittadi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Cittadi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cittadi.GotFocusColor = System.Drawing.Color.Yellow
        Me.Cittadi.Location = New System.Drawing.Point(744, 55)
        Me.Cittadi.LostFocusColor = System.Drawing.Color.White
        Me.Cittadi.MaxLength = 25
        Me.Cittadi.Name = "Cittadi"
        Me.Cittadi.ReadOnly = True
        Me.Cittadi.Size = New System.Drawing.Size(156, 25)
        Me.Cittadi.TabIndex = 4
        '
        'Nom
        '
        Me.Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Nom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nom.GotFocusColor = System.Drawing.Color.Yellow
        Me.Nom.Location = New System.Drawing.Point(266, 55)
        Me.Nom.LostFocusColor = System.Drawing.Color.White
        Me.Nom.MaxLength = 35
        Me.Nom.Name = "Nom"
        Me.Nom.ReadOnly = True
        Me.Nom.Size = New System.Drawing.Size(235, 25)
        Me.Nom.TabIndex = 1
        '
        'cog
        '
        Me.cog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cog.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cog.GotFocusColor = System.Drawing.Color.Yellow
        Me.cog.Location = New System.Drawing.Point(14, 55)
        Me.cog.LostFocusColor = System.Drawing.Color.White
        Me.cog.MaxLength = 35
        Me.cog.Name = "cog"
        Me.cog.ReadOnly = True
        Me.cog.Size = New System.Drawing.Size(235, 25)
        Me.cog.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(601, 90)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 17)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "SIGLA"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(14, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 19)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "RECAPITI TELEFONICI"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(242, 145)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 17)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "PROV."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(314, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 17)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "C.A.P."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(846, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "N°  CIVICO"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(519, 145)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 17)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "INDIRIZZO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(419, 145)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 17)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "TOPONIMO"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(263, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(268, 17)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "PROVINCIA/STATO ESTERO NASCITA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(11, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(172, 17)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "LOCALITA' RESIDENZA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 17)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "LOCALITA'  NASCITA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(741, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "CITTADINANZA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(683, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 17)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "CODICE FISCALE"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(519, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "SESSO"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(621, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "DATA NASC."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(263, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "NOME"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(11, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "COGNOME"
        '
        'statorichiestacqccod
        '
        Me.statorichiestacqccod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacqccod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacqccod.FormattingEnabled = True
        Me.statorichiestacqccod.ItemHeight = 15
        Me.statorichiestacqccod.Items.AddRange(New Object() {""})
        Me.statorichiestacqccod.Location = New System.Drawing.Point(725, 61)
        Me.statorichiestacqccod.Name = "statorichiestacqccod"
        Me.statorichiestacqccod.Size = New System.Drawing.Size(282, 23)
        Me.statorichiestacqccod.TabIndex = 87
        Me.statorichiestacqccod.Visible = False
        '
        'GroupeSAMI
        '
        Me.GroupeSAMI.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupeSAMI.Controls.Add(Me.patscad)
        Me.GroupeSAMI.Controls.Add(Me.patemi)
        Me.GroupeSAMI.Controls.Add(Me.ultguida)
        Me.GroupeSAMI.Controls.Add(Me.ulteoria)
        Me.GroupeSAMI.Controls.Add(Me.Label24)
        Me.GroupeSAMI.Controls.Add(Me.Label21)
        Me.GroupeSAMI.Controls.Add(Me.patrilasciata)
        Me.GroupeSAMI.Controls.Add(Me.Label15)
        Me.GroupeSAMI.Controls.Add(Me.esitoG)
        Me.GroupeSAMI.Controls.Add(Me.Label10)
        Me.GroupeSAMI.Controls.Add(Me.esitoT)
        Me.GroupeSAMI.Controls.Add(Me.Label33)
        Me.GroupeSAMI.Controls.Add(Me.Label38)
        Me.GroupeSAMI.Controls.Add(Me.Label40)
        Me.GroupeSAMI.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupeSAMI.ForeColor = System.Drawing.Color.Yellow
        Me.GroupeSAMI.Location = New System.Drawing.Point(171, 519)
        Me.GroupeSAMI.Name = "GroupeSAMI"
        Me.GroupeSAMI.Size = New System.Drawing.Size(507, 151)
        Me.GroupeSAMI.TabIndex = 3
        Me.GroupeSAMI.TabStop = False
        Me.GroupeSAMI.Text = " Ultimi Esami Sostenuti "
        '
        'patscad
        '
        Me.patscad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patscad.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patscad.GotFocusColor = System.Drawing.Color.Yellow
        Me.patscad.Location = New System.Drawing.Point(391, 114)
        Me.patscad.LostFocusColor = System.Drawing.Color.White
        Me.patscad.MaxLength = 35
        Me.patscad.Name = "patscad"
        Me.patscad.ReadOnly = True
        Me.patscad.Size = New System.Drawing.Size(97, 25)
        Me.patscad.TabIndex = 6
        '
        'patemi
        '
        Me.patemi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patemi.GotFocusColor = System.Drawing.Color.Yellow
        Me.patemi.Location = New System.Drawing.Point(218, 114)
        Me.patemi.LostFocusColor = System.Drawing.Color.White
        Me.patemi.MaxLength = 35
        Me.patemi.Name = "patemi"
        Me.patemi.ReadOnly = True
        Me.patemi.Size = New System.Drawing.Size(97, 25)
        Me.patemi.TabIndex = 5
        '
        'ultguida
        '
        Me.ultguida.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ultguida.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ultguida.GotFocusColor = System.Drawing.Color.Yellow
        Me.ultguida.Location = New System.Drawing.Point(256, 55)
        Me.ultguida.LostFocusColor = System.Drawing.Color.White
        Me.ultguida.MaxLength = 35
        Me.ultguida.Name = "ultguida"
        Me.ultguida.ReadOnly = True
        Me.ultguida.Size = New System.Drawing.Size(97, 25)
        Me.ultguida.TabIndex = 2
        '
        'ulteoria
        '
        Me.ulteoria.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ulteoria.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ulteoria.GotFocusColor = System.Drawing.Color.Yellow
        Me.ulteoria.Location = New System.Drawing.Point(11, 55)
        Me.ulteoria.LostFocusColor = System.Drawing.Color.White
        Me.ulteoria.MaxLength = 35
        Me.ulteoria.Name = "ulteoria"
        Me.ulteoria.ReadOnly = True
        Me.ulteoria.Size = New System.Drawing.Size(97, 25)
        Me.ulteoria.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(216, 94)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 17)
        Me.Label24.TabIndex = 79
        Me.Label24.Text = "EMESSO IL"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(392, 94)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 17)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = "SCADENZA"
        '
        'patrilasciata
        '
        Me.patrilasciata.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patrilasciata.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patrilasciata.GotFocusColor = System.Drawing.Color.Yellow
        Me.patrilasciata.Location = New System.Drawing.Point(11, 114)
        Me.patrilasciata.LostFocusColor = System.Drawing.Color.White
        Me.patrilasciata.MaxLength = 15
        Me.patrilasciata.Name = "patrilasciata"
        Me.patrilasciata.ReadOnly = True
        Me.patrilasciata.Size = New System.Drawing.Size(140, 25)
        Me.patrilasciata.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(11, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(140, 17)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "RILAS. DOCUM. N°"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esitoG
        '
        Me.esitoG.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.esitoG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esitoG.GotFocusColor = System.Drawing.Color.Yellow
        Me.esitoG.Location = New System.Drawing.Point(363, 55)
        Me.esitoG.LostFocusColor = System.Drawing.Color.White
        Me.esitoG.MaxLength = 15
        Me.esitoG.Name = "esitoG"
        Me.esitoG.ReadOnly = True
        Me.esitoG.Size = New System.Drawing.Size(125, 25)
        Me.esitoG.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(361, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 17)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "ESITO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'esitoT
        '
        Me.esitoT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.esitoT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esitoT.GotFocusColor = System.Drawing.Color.Yellow
        Me.esitoT.Location = New System.Drawing.Point(115, 55)
        Me.esitoT.LostFocusColor = System.Drawing.Color.White
        Me.esitoT.MaxLength = 15
        Me.esitoT.Name = "esitoT"
        Me.esitoT.ReadOnly = True
        Me.esitoT.Size = New System.Drawing.Size(125, 25)
        Me.esitoT.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(253, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 17)
        Me.Label33.TabIndex = 57
        Me.Label33.Text = "GUIDA"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(113, 35)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 17)
        Me.Label38.TabIndex = 33
        Me.Label38.Text = "ESITO"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(11, 35)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 17)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "TEORIA"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.TOTCOSTI)
        Me.GroupBox2.Controls.Add(Me.TOTCOSTOGUI)
        Me.GroupBox2.Controls.Add(Me.TOTCOSTIISCR)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.TOTALEDOVUTO)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.TOTGUIVERSATO)
        Me.GroupBox2.Controls.Add(Me.TOTACCVERSATO)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(684, 518)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 151)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Situazione Contabile "
        '
        'TOTCOSTI
        '
        Me.TOTCOSTI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TOTCOSTI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTCOSTI.GotFocusColor = System.Drawing.Color.Yellow
        Me.TOTCOSTI.Location = New System.Drawing.Point(312, 55)
        Me.TOTCOSTI.LostFocusColor = System.Drawing.Color.White
        Me.TOTCOSTI.MaxLength = 15
        Me.TOTCOSTI.Name = "TOTCOSTI"
        Me.TOTCOSTI.ReadOnly = True
        Me.TOTCOSTI.Size = New System.Drawing.Size(125, 25)
        Me.TOTCOSTI.TabIndex = 2
        Me.TOTCOSTI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTCOSTOGUI
        '
        Me.TOTCOSTOGUI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TOTCOSTOGUI.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTCOSTOGUI.GotFocusColor = System.Drawing.Color.Yellow
        Me.TOTCOSTOGUI.Location = New System.Drawing.Point(165, 55)
        Me.TOTCOSTOGUI.LostFocusColor = System.Drawing.Color.White
        Me.TOTCOSTOGUI.MaxLength = 15
        Me.TOTCOSTOGUI.Name = "TOTCOSTOGUI"
        Me.TOTCOSTOGUI.ReadOnly = True
        Me.TOTCOSTOGUI.Size = New System.Drawing.Size(125, 25)
        Me.TOTCOSTOGUI.TabIndex = 1
        Me.TOTCOSTOGUI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTCOSTIISCR
        '
        Me.TOTCOSTIISCR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TOTCOSTIISCR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTCOSTIISCR.GotFocusColor = System.Drawing.Color.Yellow
        Me.TOTCOSTIISCR.Location = New System.Drawing.Point(18, 55)
        Me.TOTCOSTIISCR.LostFocusColor = System.Drawing.Color.White
        Me.TOTCOSTIISCR.MaxLength = 15
        Me.TOTCOSTIISCR.Name = "TOTCOSTIISCR"
        Me.TOTCOSTIISCR.ReadOnly = True
        Me.TOTCOSTIISCR.Size = New System.Drawing.Size(125, 25)
        Me.TOTCOSTIISCR.TabIndex = 0
        Me.TOTCOSTIISCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(308, 94)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(133, 17)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "TOTALE DOVUTO"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(172, 94)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(114, 17)
        Me.Label32.TabIndex = 80
        Me.Label32.Text = "GUIDE PAGATE"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(14, 94)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(140, 17)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "ACCONTI VERSATI"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TOTALEDOVUTO
        '
        Me.TOTALEDOVUTO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TOTALEDOVUTO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTALEDOVUTO.GotFocusColor = System.Drawing.Color.Yellow
        Me.TOTALEDOVUTO.Location = New System.Drawing.Point(311, 114)
        Me.TOTALEDOVUTO.LostFocusColor = System.Drawing.Color.White
        Me.TOTALEDOVUTO.MaxLength = 15
        Me.TOTALEDOVUTO.Name = "TOTALEDOVUTO"
        Me.TOTALEDOVUTO.ReadOnly = True
        Me.TOTALEDOVUTO.Size = New System.Drawing.Size(125, 25)
        Me.TOTALEDOVUTO.TabIndex = 5
        Me.TOTALEDOVUTO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(308, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 17)
        Me.Label22.TabIndex = 77
        Me.Label22.Text = "TOTALE COSTI"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TOTGUIVERSATO
        '
        Me.TOTGUIVERSATO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TOTGUIVERSATO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTGUIVERSATO.GotFocusColor = System.Drawing.Color.Yellow
        Me.TOTGUIVERSATO.Location = New System.Drawing.Point(164, 114)
        Me.TOTGUIVERSATO.LostFocusColor = System.Drawing.Color.White
        Me.TOTGUIVERSATO.MaxLength = 15
        Me.TOTGUIVERSATO.Name = "TOTGUIVERSATO"
        Me.TOTGUIVERSATO.ReadOnly = True
        Me.TOTGUIVERSATO.Size = New System.Drawing.Size(125, 25)
        Me.TOTGUIVERSATO.TabIndex = 4
        Me.TOTGUIVERSATO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TOTACCVERSATO
        '
        Me.TOTACCVERSATO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TOTACCVERSATO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTACCVERSATO.GotFocusColor = System.Drawing.Color.Yellow
        Me.TOTACCVERSATO.Location = New System.Drawing.Point(17, 114)
        Me.TOTACCVERSATO.LostFocusColor = System.Drawing.Color.White
        Me.TOTACCVERSATO.MaxLength = 15
        Me.TOTACCVERSATO.Name = "TOTACCVERSATO"
        Me.TOTACCVERSATO.ReadOnly = True
        Me.TOTACCVERSATO.Size = New System.Drawing.Size(125, 25)
        Me.TOTACCVERSATO.TabIndex = 3
        Me.TOTACCVERSATO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(172, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(107, 17)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "COSTO GUIDE"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(14, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(138, 17)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "COSTI ISCRIZIONE"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStampa
        '
        Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa.BackgroundImage = My.Resources.Resources.stampante
        Me.btnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStampa.CausesValidation = False
        Me.btnStampa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStampa.FlatAppearance.BorderSize = 3
        Me.btnStampa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnStampa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStampa.Location = New System.Drawing.Point(99, 607)
        Me.btnStampa.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(63, 62)
        Me.btnStampa.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btnStampa, "Stampa scheda ripeilogativa completa")
        Me.btnStampa.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBack.BackgroundImage = My.Resources.Resources.back
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.CausesValidation = False
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBack.FlatAppearance.BorderSize = 3
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBack.Location = New System.Drawing.Point(9, 594)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(78, 75)
        Me.btnBack.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btnBack, "Chiude e ritorna ad elenco iscritti")
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'anteprima
        '
        Me.anteprima.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.anteprima.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.anteprima.ClientSize = New System.Drawing.Size(400, 300)
        Me.anteprima.Enabled = True
        Me.anteprima.Icon = CType(resources.GetObject("anteprima.Icon"), System.Drawing.Icon)
        Me.anteprima.Name = "anteprima"
        Me.anteprima.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'btnAbilit
        '
        Me.btnAbilit.AutoSize = True
        Me.btnAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAbilit.CausesValidation = False
        Me.btnAbilit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAbilit.FlatAppearance.BorderSize = 0
        Me.btnAbilit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btnAbilit.Image = CType(resources.GetObject("btnAbilit.Image"), System.Drawing.Image)
        Me.btnAbilit.Location = New System.Drawing.Point(837, 15)
        Me.btnAbilit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbilit.Name = "btnAbilit"
        Me.btnAbilit.Size = New System.Drawing.Size(82, 64)
        Me.btnAbilit.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnAbilit, "Mostra 'Schema Abilitazioni' patente")
        Me.btnAbilit.UseVisualStyleBackColor = True
        '
        'btnAbilit3
        '
        Me.btnAbilit3.AutoSize = True
        Me.btnAbilit3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAbilit3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAbilit3.CausesValidation = False
        Me.btnAbilit3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAbilit3.FlatAppearance.BorderSize = 0
        Me.btnAbilit3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        Me.btnAbilit3.Image = CType(resources.GetObject("btnAbilit3.Image"), System.Drawing.Image)
        Me.btnAbilit3.Location = New System.Drawing.Point(611, 16)
        Me.btnAbilit3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbilit3.Name = "btnAbilit3"
        Me.btnAbilit3.Size = New System.Drawing.Size(82, 64)
        Me.btnAbilit3.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnAbilit3, "Mostra 'Schema Abilitazioni' patente")
        Me.btnAbilit3.UseVisualStyleBackColor = False
        '
        'btnAbilitFin
        '
        Me.btnAbilitFin.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAbilitFin.BackgroundImage = My.Resources.Resources.abirido
        Me.btnAbilitFin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAbilitFin.CausesValidation = False
        Me.btnAbilitFin.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAbilitFin.FlatAppearance.BorderSize = 3
        Me.btnAbilitFin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAbilitFin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAbilitFin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbilitFin.Location = New System.Drawing.Point(413, 75)
        Me.btnAbilitFin.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAbilitFin.Name = "btnAbilitFin"
        Me.btnAbilitFin.Size = New System.Drawing.Size(82, 64)
        Me.btnAbilitFin.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnAbilitFin, "Mostra 'Schema Abilitazioni Rilasciate' patente")
        Me.btnAbilitFin.UseVisualStyleBackColor = False
        '
        'CBtBE
        '
        Me.CBtBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtBE.BackColor = System.Drawing.Color.Transparent
        Me.CBtBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtBE.Location = New System.Drawing.Point(164, 276)
        Me.CBtBE.Name = "CBtBE"
        Me.CBtBE.Size = New System.Drawing.Size(20, 20)
        Me.CBtBE.TabIndex = 101
        Me.CBtBE.TabStop = False
        Me.CBtBE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtBE, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" & _
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " & _
        "più alta")
        Me.CBtBE.UseVisualStyleBackColor = False
        Me.CBtBE.Visible = False
        '
        'CBtDE
        '
        Me.CBtDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtDE.BackColor = System.Drawing.Color.Transparent
        Me.CBtDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtDE.Location = New System.Drawing.Point(164, 372)
        Me.CBtDE.Name = "CBtDE"
        Me.CBtDE.Size = New System.Drawing.Size(20, 20)
        Me.CBtDE.TabIndex = 145
        Me.CBtDE.TabStop = False
        Me.CBtDE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtDE, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" & _
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " & _
        "più alta")
        Me.CBtDE.UseVisualStyleBackColor = False
        Me.CBtDE.Visible = False
        '
        'CBtD1E
        '
        Me.CBtD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBtD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtD1E.Location = New System.Drawing.Point(164, 348)
        Me.CBtD1E.Name = "CBtD1E"
        Me.CBtD1E.Size = New System.Drawing.Size(20, 20)
        Me.CBtD1E.TabIndex = 134
        Me.CBtD1E.TabStop = False
        Me.CBtD1E.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtD1E, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" & _
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " & _
        "più alta")
        Me.CBtD1E.UseVisualStyleBackColor = False
        Me.CBtD1E.Visible = False
        '
        'CBtCE
        '
        Me.CBtCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtCE.BackColor = System.Drawing.Color.Transparent
        Me.CBtCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtCE.Location = New System.Drawing.Point(164, 324)
        Me.CBtCE.Name = "CBtCE"
        Me.CBtCE.Size = New System.Drawing.Size(20, 20)
        Me.CBtCE.TabIndex = 123
        Me.CBtCE.TabStop = False
        Me.CBtCE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtCE, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" & _
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " & _
        "più alta")
        Me.CBtCE.UseVisualStyleBackColor = False
        Me.CBtCE.Visible = False
        '
        'CBtC1E
        '
        Me.CBtC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBtC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBtC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBtC1E.Location = New System.Drawing.Point(164, 300)
        Me.CBtC1E.Name = "CBtC1E"
        Me.CBtC1E.Size = New System.Drawing.Size(20, 20)
        Me.CBtC1E.TabIndex = 112
        Me.CBtC1E.TabStop = False
        Me.CBtC1E.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBtC1E, "Se selezionate le caselle indicano su quale estensione 'E' dovrà essere sostenuto" & _
        " l'esame teorico, altrimenti il sistema del C.E.D. terrà conto dell'abilitazione " & _
        "più alta")
        Me.CBtC1E.UseVisualStyleBackColor = False
        Me.CBtC1E.Visible = False
        '
        'CBeDE
        '
        Me.CBeDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeDE.BackColor = System.Drawing.Color.Transparent
        Me.CBeDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeDE.ForeColor = System.Drawing.Color.Navy
        Me.CBeDE.Location = New System.Drawing.Point(607, 372)
        Me.CBeDE.Name = "CBeDE"
        Me.CBeDE.Size = New System.Drawing.Size(31, 20)
        Me.CBeDE.TabIndex = 154
        Me.CBeDE.TabStop = False
        Me.CBeDE.Tag = "14"
        Me.CBeDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeDE, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrispondent" & _
        "e")
        Me.CBeDE.UseVisualStyleBackColor = False
        Me.CBeDE.Visible = False
        '
        'CBeD1E
        '
        Me.CBeD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBeD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBeD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBeD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBeD1E.ForeColor = System.Drawing.Color.Navy
        Me.CBeD1E.Location = New System.Drawing.Point(607, 348)
        Me.CBeD1E.Name = "CBeD1E"
        Me.CBeD1E.Size = New System.Drawing.Size(31, 20)
        Me.CBeD1E.TabIndex = 143
        Me.CBeD1E.TabStop = False
        Me.CBeD1E.Tag = "13"
        Me.CBeD1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeD1E, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrispondent" & _
        "e")
        Me.CBeD1E.UseVisualStyleBackColor = False
        Me.CBeD1E.Visible = False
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
        Me.CBeCE.TabStop = False
        Me.CBeCE.Tag = "12"
        Me.CBeCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeCE, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrispondent" & _
        "e")
        Me.CBeCE.UseVisualStyleBackColor = False
        Me.CBeCE.Visible = False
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
        Me.CBeC1E.TabStop = False
        Me.CBeC1E.Tag = "11"
        Me.CBeC1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeC1E, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrispondent" & _
        "e")
        Me.CBeC1E.UseVisualStyleBackColor = False
        Me.CBeC1E.Visible = False
        '
        'CBrDE
        '
        Me.CBrDE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrDE.BackColor = System.Drawing.Color.Transparent
        Me.CBrDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrDE.Location = New System.Drawing.Point(126, 372)
        Me.CBrDE.Name = "CBrDE"
        Me.CBrDE.Size = New System.Drawing.Size(34, 20)
        Me.CBrDE.TabIndex = 144
        Me.CBrDE.TabStop = False
        Me.CBrDE.Tag = "14"
        Me.ToolTip1.SetToolTip(Me.CBrDE, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrDE.UseVisualStyleBackColor = False
        Me.CBrDE.Visible = False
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
        Me.CBpDE.TabStop = False
        Me.CBpDE.Tag = "14"
        Me.ToolTip1.SetToolTip(Me.CBpDE, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpDE.UseVisualStyleBackColor = False
        Me.CBpDE.Visible = False
        '
        'CBrD1E
        '
        Me.CBrD1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrD1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrD1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrD1E.Location = New System.Drawing.Point(126, 348)
        Me.CBrD1E.Name = "CBrD1E"
        Me.CBrD1E.Size = New System.Drawing.Size(34, 20)
        Me.CBrD1E.TabIndex = 133
        Me.CBrD1E.TabStop = False
        Me.CBrD1E.Tag = "13"
        Me.ToolTip1.SetToolTip(Me.CBrD1E, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrD1E.UseVisualStyleBackColor = False
        Me.CBrD1E.Visible = False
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
        Me.CBpD1E.TabStop = False
        Me.CBpD1E.Tag = "13"
        Me.ToolTip1.SetToolTip(Me.CBpD1E, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpD1E.UseVisualStyleBackColor = False
        Me.CBpD1E.Visible = False
        '
        'CBrBE
        '
        Me.CBrBE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrBE.BackColor = System.Drawing.Color.Transparent
        Me.CBrBE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrBE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrBE.Location = New System.Drawing.Point(126, 276)
        Me.CBrBE.Name = "CBrBE"
        Me.CBrBE.Size = New System.Drawing.Size(34, 20)
        Me.CBrBE.TabIndex = 100
        Me.CBrBE.TabStop = False
        Me.CBrBE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBrBE, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrBE.UseVisualStyleBackColor = False
        Me.CBrBE.Visible = False
        '
        'CBrCE
        '
        Me.CBrCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrCE.BackColor = System.Drawing.Color.Transparent
        Me.CBrCE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrCE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrCE.Location = New System.Drawing.Point(126, 324)
        Me.CBrCE.Name = "CBrCE"
        Me.CBrCE.Size = New System.Drawing.Size(34, 20)
        Me.CBrCE.TabIndex = 122
        Me.CBrCE.TabStop = False
        Me.CBrCE.Tag = "12"
        Me.ToolTip1.SetToolTip(Me.CBrCE, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrCE.UseVisualStyleBackColor = False
        Me.CBrCE.Visible = False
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
        Me.CBeBE.TabStop = False
        Me.CBeBE.Tag = "10"
        Me.CBeBE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CBeBE, "Spuntando la casella verrà richiesta l'eliminazione dell'abilitazione corrispondent" & _
        "e")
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
        Me.CBpCE.TabStop = False
        Me.CBpCE.Tag = "12"
        Me.ToolTip1.SetToolTip(Me.CBpCE, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpCE.UseVisualStyleBackColor = False
        Me.CBpCE.Visible = False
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
        Me.CBpBE.TabStop = False
        Me.CBpBE.Tag = "10"
        Me.ToolTip1.SetToolTip(Me.CBpBE, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpBE.UseVisualStyleBackColor = False
        Me.CBpBE.Visible = False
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
        Me.CBpD.TabStop = False
        Me.CBpD.Tag = "9"
        Me.ToolTip1.SetToolTip(Me.CBpD, "Le caselle selezionate corrispondono alle abilitazioni possedute")
        Me.CBpD.UseVisualStyleBackColor = False
        Me.CBpD.Visible = False
        '
        'CBrC1E
        '
        Me.CBrC1E.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CBrC1E.BackColor = System.Drawing.Color.Transparent
        Me.CBrC1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC1E.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBrC1E.Location = New System.Drawing.Point(126, 300)
        Me.CBrC1E.Name = "CBrC1E"
        Me.CBrC1E.Size = New System.Drawing.Size(34, 20)
        Me.CBrC1E.TabIndex = 111
        Me.CBrC1E.TabStop = False
        Me.CBrC1E.Tag = "11"
        Me.ToolTip1.SetToolTip(Me.CBrC1E, "Le caselle selezionate corrispondono alle abilitazioni richieste")
        Me.CBrC1E.UseVisualStyleBackColor = False
        Me.CBrC1E.Visible = False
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
        Me.CBpC1E.TabStop = False
    End Sub
End Class
