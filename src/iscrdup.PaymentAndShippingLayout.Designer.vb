Partial Class iscrdup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
		'
		'lDatpatvar
		'
		Me.lDatpatvar.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lDatpatvar.ForeColor = System.Drawing.Color.Black
		Me.lDatpatvar.Location = New System.Drawing.Point(364, 52)
		Me.lDatpatvar.Name = "lDatpatvar"
		Me.lDatpatvar.Size = New System.Drawing.Size(87, 25)
		Me.lDatpatvar.TabIndex = 71
		Me.lDatpatvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ldatpatpre
		'
		Me.ldatpatpre.BackColor = System.Drawing.Color.White
		Me.ldatpatpre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ldatpatpre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.ldatpatpre.ForeColor = System.Drawing.Color.Black
		Me.ldatpatpre.Location = New System.Drawing.Point(252, 52)
		Me.ldatpatpre.Name = "ldatpatpre"
		Me.ldatpatpre.Size = New System.Drawing.Size(89, 25)
		Me.ldatpatpre.TabIndex = 70
		Me.ldatpatpre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'ldatpatins
		'
		Me.ldatpatins.BackColor = System.Drawing.Color.White
		Me.ldatpatins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ldatpatins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.ldatpatins.ForeColor = System.Drawing.Color.Black
		Me.ldatpatins.Location = New System.Drawing.Point(141, 52)
		Me.ldatpatins.Name = "ldatpatins"
		Me.ldatpatins.Size = New System.Drawing.Size(92, 25)
		Me.ldatpatins.TabIndex = 69
		Me.ldatpatins.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'datreg
		'
		Me.datreg.BackColor = System.Drawing.Color.Transparent
		Me.datreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.datreg.Location = New System.Drawing.Point(91, 107)
		Me.datreg.Margin = New System.Windows.Forms.Padding(0)
		Me.datreg.Name = "datreg"
		Me.datreg.Size = New System.Drawing.Size(95, 29)
		Me.datreg.TabIndex = 6
		Me.datreg.Visible = false
		'
		'ldatreg
		'
		Me.ldatreg.BackColor = System.Drawing.Color.White
		Me.ldatreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ldatreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.ldatreg.ForeColor = System.Drawing.Color.Black
		Me.ldatreg.Location = New System.Drawing.Point(91, 107)
		Me.ldatreg.Name = "ldatreg"
		Me.ldatreg.Size = New System.Drawing.Size(90, 25)
		Me.ldatreg.TabIndex = 53
		Me.ldatreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'propat
		'
		Me.propat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.propat.Location = New System.Drawing.Point(14, 52)
		Me.propat.Mask = ">##??A#####"
		Me.propat.Name = "propat"
		Me.propat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		Me.propat.Size = New System.Drawing.Size(106, 25)
		Me.propat.TabIndex = 0
		Me.propat.Visible = false
		'
		'lpropat
		'
		Me.lpropat.BackColor = System.Drawing.Color.White
		Me.lpropat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lpropat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lpropat.ForeColor = System.Drawing.Color.Black
		Me.lpropat.Location = New System.Drawing.Point(14, 52)
		Me.lpropat.Name = "lpropat"
		Me.lpropat.Size = New System.Drawing.Size(106, 25)
		Me.lpropat.TabIndex = 68
		Me.lpropat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'statorichiesta
		'
		Me.statorichiesta.BackColor = System.Drawing.Color.White
		Me.statorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.statorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.statorichiesta.FormattingEnabled = true
		Me.statorichiesta.ItemHeight = 17
		Me.statorichiesta.Items.AddRange(New Object() {" ", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO_AG-AU_CON_CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
		Me.statorichiesta.Location = New System.Drawing.Point(276, 107)
		Me.statorichiesta.Name = "statorichiesta"
		Me.statorichiesta.Size = New System.Drawing.Size(319, 25)
		Me.statorichiesta.TabIndex = 8
		Me.statorichiesta.Visible = false
		'
		'BtmConfProt
		'
		Me.BtmConfProt.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.BtmConfProt.BackgroundImage = My.Resources.Resources.conferma
		Me.BtmConfProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.BtmConfProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.BtmConfProt.ForeColor = System.Drawing.Color.Black
		Me.BtmConfProt.Location = New System.Drawing.Point(704, 77)
		Me.BtmConfProt.Name = "BtmConfProt"
		Me.BtmConfProt.Size = New System.Drawing.Size(57, 57)
		Me.BtmConfProt.TabIndex = 12
		Me.BtmConfProt.UseVisualStyleBackColor = false
		Me.BtmConfProt.Visible = false
		'
		'lStatorichiesta
		'
		Me.lStatorichiesta.BackColor = System.Drawing.Color.White
		Me.lStatorichiesta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lStatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lStatorichiesta.ForeColor = System.Drawing.Color.Black
		Me.lStatorichiesta.Location = New System.Drawing.Point(276, 107)
		Me.lStatorichiesta.Name = "lStatorichiesta"
		Me.lStatorichiesta.Size = New System.Drawing.Size(319, 23)
		Me.lStatorichiesta.TabIndex = 76
		Me.lStatorichiesta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btmModProt
		'
		Me.btmModProt.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.btmModProt.BackgroundImage = My.Resources.Resources.modifica
		Me.btmModProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btmModProt.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.btmModProt.FlatAppearance.BorderSize = 3
		Me.btmModProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.btmModProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.btmModProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btmModProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btmModProt.ForeColor = System.Drawing.Color.Black
		Me.btmModProt.Location = New System.Drawing.Point(704, 77)
		Me.btmModProt.Name = "btmModProt"
		Me.btmModProt.Size = New System.Drawing.Size(57, 57)
		Me.btmModProt.TabIndex = 11
		Me.btmModProt.UseVisualStyleBackColor = false
		'
		'TabPage4
		'
		Me.TabPage4.BackColor = System.Drawing.Color.Navy
		Me.TabPage4.Controls.Add(Me.GroupPag)
		Me.TabPage4.Controls.Add(Me.Abilitaz)
		Me.TabPage4.Location = New System.Drawing.Point(4, 29)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(1053, 642)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "   Dati Richiesta e Mod. Pagamento  "
		'
		'GroupPag
		'
		Me.GroupPag.Controls.Add(Me.RitPag)
		Me.GroupPag.Controls.Add(Me.BtnRicCre)
		Me.GroupPag.Controls.Add(Me.filefirma)
		Me.GroupPag.Controls.Add(Me.BtnSalCred)
		Me.GroupPag.Controls.Add(Me.TIPPAG)
		Me.GroupPag.Controls.Add(Me.Label46)
		Me.GroupPag.Controls.Add(Me.idpagass)
		Me.GroupPag.Controls.Add(Me.Label43)
		Me.GroupPag.Controls.Add(Me.Panrecucre)
		Me.GroupPag.Controls.Add(Me.Pannopag)
		Me.GroupPag.Controls.Add(Me.labpagpat)
		Me.GroupPag.Controls.Add(Me.panPagopa)
		Me.GroupPag.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.GroupPag.ForeColor = System.Drawing.Color.Yellow
		Me.GroupPag.Location = New System.Drawing.Point(6, 491)
		Me.GroupPag.Name = "GroupPag"
		Me.GroupPag.Size = New System.Drawing.Size(1041, 148)
		Me.GroupPag.TabIndex = 3
		Me.GroupPag.TabStop = false
		Me.GroupPag.Text = " Dati Pagamento "
		'
		'RitPag
		'
		Me.RitPag.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.RitPag.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.RitPag.FlatAppearance.BorderSize = 3
		Me.RitPag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.RitPag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.RitPag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.RitPag.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.RitPag.ForeColor = System.Drawing.Color.Black
		Me.RitPag.Image = My.Resources.Resources.ritenta
		Me.RitPag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.RitPag.Location = New System.Drawing.Point(602, 15)
		Me.RitPag.Name = "RitPag"
		Me.RitPag.Size = New System.Drawing.Size(159, 48)
		Me.RitPag.TabIndex = 1
		Me.RitPag.Text = "RITENTA PAGAMENTO"
		Me.RitPag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.RitPag.UseVisualStyleBackColor = false
		'
		'BtnRicCre
		'
		Me.BtnRicCre.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.BtnRicCre.BackgroundImage = My.Resources.Resources.riccre
		Me.BtnRicCre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.BtnRicCre.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.BtnRicCre.FlatAppearance.BorderSize = 3
		Me.BtnRicCre.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.BtnRicCre.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.BtnRicCre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnRicCre.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.BtnRicCre.ForeColor = System.Drawing.Color.Black
		Me.BtnRicCre.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.BtnRicCre.Location = New System.Drawing.Point(872, 87)
		Me.BtnRicCre.Name = "BtnRicCre"
		Me.BtnRicCre.Size = New System.Drawing.Size(78, 58)
		Me.BtnRicCre.TabIndex = 15
		Me.BtnRicCre.UseVisualStyleBackColor = false
		'
		'filefirma
		'
		Me.filefirma.AutoSize = true
		Me.filefirma.Location = New System.Drawing.Point(289, 20)
		Me.filefirma.Name = "filefirma"
		Me.filefirma.Size = New System.Drawing.Size(0, 24)
		Me.filefirma.TabIndex = 47
		Me.filefirma.Visible = false
		'
		'BtnSalCred
		'
		Me.BtnSalCred.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.BtnSalCred.BackgroundImage = My.Resources.Resources.saldoana
		Me.BtnSalCred.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.BtnSalCred.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.BtnSalCred.FlatAppearance.BorderSize = 3
		Me.BtnSalCred.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.BtnSalCred.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.BtnSalCred.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.BtnSalCred.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.BtnSalCred.ForeColor = System.Drawing.Color.Black
		Me.BtnSalCred.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.BtnSalCred.Location = New System.Drawing.Point(954, 87)
		Me.BtnSalCred.Name = "BtnSalCred"
		Me.BtnSalCred.Size = New System.Drawing.Size(78, 58)
		Me.BtnSalCred.TabIndex = 16
		Me.ToolTip1.SetToolTip(Me.BtnSalCred, "Mostra i crediti residui per il tipo di iscrizione selezionato")
		Me.BtnSalCred.UseVisualStyleBackColor = false
		'
		'TIPPAG
		'
		Me.TIPPAG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.TIPPAG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.TIPPAG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.TIPPAG.FormattingEnabled = true
		Me.TIPPAG.ItemHeight = 17
		Me.TIPPAG.Items.AddRange(New Object() {"*** SELEZIONARE ***", "NESSUN PAGAMENTO", "PAGOPA", "RECUPERO CREDITO"})
		Me.TIPPAG.Location = New System.Drawing.Point(364, 29)
		Me.TIPPAG.Name = "TIPPAG"
		Me.TIPPAG.Size = New System.Drawing.Size(218, 25)
		Me.TIPPAG.TabIndex = 0
		'
		'Label46
		'
		Me.Label46.AutoSize = true
		Me.Label46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label46.ForeColor = System.Drawing.Color.White
		Me.Label46.Location = New System.Drawing.Point(171, 38)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(187, 17)
		Me.Label46.TabIndex = 14
		Me.Label46.Text = "MODALITA' PAGAMENTO"
		'
		'idpagass
		'
		Me.idpagass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.idpagass.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.idpagass.GotFocusColor = System.Drawing.Color.Yellow
		Me.idpagass.Location = New System.Drawing.Point(874, 38)
		Me.idpagass.LostFocusColor = System.Drawing.Color.White
		Me.idpagass.MaxLength = 20
		Me.idpagass.Name = "idpagass"
		Me.idpagass.ReadOnly = true
		Me.idpagass.Size = New System.Drawing.Size(159, 25)
		Me.idpagass.TabIndex = 3
		'
		'Label43
		'
		Me.Label43.AutoSize = true
		Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label43.ForeColor = System.Drawing.Color.White
		Me.Label43.Location = New System.Drawing.Point(873, 18)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(157, 17)
		Me.Label43.TabIndex = 51
		Me.Label43.Text = "IDENT.  PAGAMENTO"
		'
		'Panrecucre
		'
		Me.Panrecucre.Controls.Add(Me.Label44)
		Me.Panrecucre.Controls.Add(Me.Label147)
		Me.Panrecucre.Controls.Add(Me.Label45)
		Me.Panrecucre.Controls.Add(Me.protrecucre)
		Me.Panrecucre.Controls.Add(Me.idpagrecu)
		Me.Panrecucre.Location = New System.Drawing.Point(6, 61)
		Me.Panrecucre.Name = "Panrecucre"
		Me.Panrecucre.Size = New System.Drawing.Size(858, 84)
		Me.Panrecucre.TabIndex = 2
		Me.Panrecucre.Visible = false
		'
		'Label44
		'
		Me.Label44.AutoSize = true
		Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label44.ForeColor = System.Drawing.Color.White
		Me.Label44.Location = New System.Drawing.Point(431, 62)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(157, 17)
		Me.Label44.TabIndex = 52
		Me.Label44.Text = "IDENT.  PAGAMENTO"
		'
		'Label147
		'
		Me.Label147.AutoSize = true
		Me.Label147.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label147.ForeColor = System.Drawing.Color.Yellow
		Me.Label147.Location = New System.Drawing.Point(48, 21)
		Me.Label147.Name = "Label147"
		Me.Label147.Size = New System.Drawing.Size(766, 19)
		Me.Label147.TabIndex = 51
		Me.Label147.Text = "DIGITARE PROTOCOLLO ED ID. PAGAM. DELLA RICHIESTA DA CUI RECUPERARE IL CREDITO"
		Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label45
		'
		Me.Label45.AutoSize = true
		Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label45.ForeColor = System.Drawing.Color.White
		Me.Label45.Location = New System.Drawing.Point(123, 61)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(108, 17)
		Me.Label45.TabIndex = 29
		Me.Label45.Text = "PROTOCOLLO"
		'
		'protrecucre
		'
		Me.protrecucre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.protrecucre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.protrecucre.GotFocusColor = System.Drawing.Color.Yellow
		Me.protrecucre.Location = New System.Drawing.Point(242, 54)
		Me.protrecucre.LostFocusColor = System.Drawing.Color.White
		Me.protrecucre.MaxLength = 10
		Me.protrecucre.Name = "protrecucre"
		Me.protrecucre.Size = New System.Drawing.Size(113, 25)
		Me.protrecucre.TabIndex = 0
		'
		'idpagrecu
		'
		Me.idpagrecu.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.idpagrecu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.idpagrecu.GotFocusColor = System.Drawing.Color.Yellow
		Me.idpagrecu.Location = New System.Drawing.Point(589, 53)
		Me.idpagrecu.LostFocusColor = System.Drawing.Color.White
		Me.idpagrecu.MaxLength = 20
		Me.idpagrecu.Name = "idpagrecu"
		Me.idpagrecu.Size = New System.Drawing.Size(178, 25)
		Me.idpagrecu.TabIndex = 2
		'
		'Pannopag
		'
		Me.Pannopag.Controls.Add(Me.Label156)
		Me.Pannopag.Location = New System.Drawing.Point(6, 60)
		Me.Pannopag.Name = "Pannopag"
		Me.Pannopag.Size = New System.Drawing.Size(861, 84)
		Me.Pannopag.TabIndex = 52
		Me.Pannopag.Visible = false
		'
		'Label156
		'
		Me.Label156.Font = New System.Drawing.Font("Times New Roman", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label156.ForeColor = System.Drawing.Color.Yellow
		Me.Label156.Location = New System.Drawing.Point(342, 25)
		Me.Label156.Name = "Label156"
		Me.Label156.Size = New System.Drawing.Size(306, 39)
		Me.Label156.TabIndex = 49
		Me.Label156.Text = "NESSUN PAGAMENTO"
		Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'labpagpat
		'
		Me.labpagpat.AutoSize = true
		Me.labpagpat.Font = New System.Drawing.Font("Times New Roman", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.labpagpat.ForeColor = System.Drawing.Color.Yellow
		Me.labpagpat.Location = New System.Drawing.Point(223, 87)
		Me.labpagpat.Name = "labpagpat"
		Me.labpagpat.Size = New System.Drawing.Size(550, 26)
		Me.labpagpat.TabIndex = 54
		Me.labpagpat.Text = "SELEZIONARE LA MODALITA DI PAGAMENTO"
		'
		'panPagopa
		'
		Me.panPagopa.Controls.Add(Me.btnGenIUV)
		Me.panPagopa.Controls.Add(Me.Label102)
		Me.panPagopa.Controls.Add(Me.Label98)
		Me.panPagopa.Controls.Add(Me.Button11)
		Me.panPagopa.Controls.Add(Me.Label96)
		Me.panPagopa.Controls.Add(Me.idRichPA)
		Me.panPagopa.Controls.Add(Me.Button12)
		Me.panPagopa.Controls.Add(Me.pagopa)
		Me.panPagopa.Location = New System.Drawing.Point(54, 62)
		Me.panPagopa.Name = "panPagopa"
		Me.panPagopa.Size = New System.Drawing.Size(800, 84)
		Me.panPagopa.TabIndex = 64
		Me.panPagopa.Visible = false
		'
		'btnGenIUV
		'
		Me.btnGenIUV.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.btnGenIUV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.btnGenIUV.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.btnGenIUV.FlatAppearance.BorderSize = 3
		Me.btnGenIUV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.btnGenIUV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.btnGenIUV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnGenIUV.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnGenIUV.ForeColor = System.Drawing.Color.Black
		Me.btnGenIUV.Image = My.Resources.Resources.pagopapiccolo
		Me.btnGenIUV.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnGenIUV.Location = New System.Drawing.Point(558, 18)
		Me.btnGenIUV.Name = "btnGenIUV"
		Me.btnGenIUV.Size = New System.Drawing.Size(184, 59)
		Me.btnGenIUV.TabIndex = 4
		Me.btnGenIUV.Text = "GENERAZIONE E PAGAMENTO IUV"
		Me.btnGenIUV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.btnGenIUV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.btnGenIUV, "Avvia l'interfaccia di generazione e pagamento IUV")
		Me.btnGenIUV.UseVisualStyleBackColor = false
		'
		'Label102
		'
		Me.Label102.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label102.ForeColor = System.Drawing.Color.White
		Me.Label102.Location = New System.Drawing.Point(13, 8)
		Me.Label102.Name = "Label102"
		Me.Label102.Size = New System.Drawing.Size(137, 43)
		Me.Label102.TabIndex = 78
		Me.Label102.Text = "IDENT. RICHIESTA PAGOPA"
		Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label98
		'
		Me.Label98.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label98.ForeColor = System.Drawing.Color.White
		Me.Label98.Location = New System.Drawing.Point(242, 8)
		Me.Label98.Name = "Label98"
		Me.Label98.Size = New System.Drawing.Size(206, 43)
		Me.Label98.TabIndex = 65
		Me.Label98.Text = "ESTREMO DI PAGAMENTO O NUMERO IUV"
		Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Button11
		'
		Me.Button11.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.Button11.BackgroundImage = My.Resources.Resources.delfoto
		Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.Button11.FlatAppearance.BorderSize = 3
		Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button11.Location = New System.Drawing.Point(190, 53)
		Me.Button11.Name = "Button11"
		Me.Button11.Size = New System.Drawing.Size(23, 24)
		Me.Button11.TabIndex = 2
		Me.ToolTip1.SetToolTip(Me.Button11, "Cancella la richiesta di pagamento se lo stato dell richiesta lo consente")
		Me.Button11.UseVisualStyleBackColor = false
		'
		'Label96
		'
		Me.Label96.AutoSize = true
		Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label96.ForeColor = System.Drawing.Color.White
		Me.Label96.Location = New System.Drawing.Point(179, -7)
		Me.Label96.Name = "Label96"
		Me.Label96.Size = New System.Drawing.Size(0, 17)
		Me.Label96.TabIndex = 64
		'
		'idRichPA
		'
		Me.idRichPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.idRichPA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.idRichPA.GotFocusColor = System.Drawing.Color.Yellow
		Me.idRichPA.Location = New System.Drawing.Point(16, 52)
		Me.idRichPA.LostFocusColor = System.Drawing.Color.White
		Me.idRichPA.MaxLength = 15
		Me.idRichPA.Name = "idRichPA"
		Me.idRichPA.ReadOnly = true
		Me.idRichPA.Size = New System.Drawing.Size(132, 25)
		Me.idRichPA.TabIndex = 0
		Me.idRichPA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Button12
		'
		Me.Button12.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.Button12.BackgroundImage = My.Resources.Resources.bacchetta
		Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.Button12.FlatAppearance.BorderSize = 3
		Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button12.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Button12.ForeColor = System.Drawing.Color.Black
		Me.Button12.Location = New System.Drawing.Point(159, 52)
		Me.Button12.Name = "Button12"
		Me.Button12.Size = New System.Drawing.Size(22, 25)
		Me.Button12.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.Button12, "Visualizza i dati relativi allo IUV")
		Me.Button12.UseVisualStyleBackColor = false
		'
		'pagopa
		'
		Me.pagopa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.pagopa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.pagopa.GotFocusColor = System.Drawing.Color.Yellow
		Me.pagopa.Location = New System.Drawing.Point(259, 52)
		Me.pagopa.LostFocusColor = System.Drawing.Color.White
		Me.pagopa.MaxLength = 17
		Me.pagopa.Name = "pagopa"
		Me.pagopa.Size = New System.Drawing.Size(173, 25)
		Me.pagopa.TabIndex = 3
		Me.pagopa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Abilitaz
		'
		Me.Abilitaz.BackColor = System.Drawing.Color.Transparent
		Me.Abilitaz.Controls.Add(Me.pandupl)
		Me.Abilitaz.Controls.Add(Me.panRecapito)
		Me.Abilitaz.Controls.Add(Me.abielim)
		Me.Abilitaz.Controls.Add(Me.Label77)
		Me.Abilitaz.Controls.Add(Me.Label33)
		Me.Abilitaz.Controls.Add(Me.abiposs)
		Me.Abilitaz.Controls.Add(Me.labPatposs)
		Me.Abilitaz.Controls.Add(Me.Label78)
		Me.Abilitaz.Controls.Add(Me.abirich)
		Me.Abilitaz.Controls.Add(Me.PanAbilit)
		Me.Abilitaz.Controls.Add(Me.ncqccard)
		Me.Abilitaz.Controls.Add(Me.panConv)
		Me.Abilitaz.Font = New System.Drawing.Font("Times New Roman", 18!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Abilitaz.ForeColor = System.Drawing.Color.Yellow
		Me.Abilitaz.Location = New System.Drawing.Point(6, 5)
		Me.Abilitaz.Name = "Abilitaz"
		Me.Abilitaz.Size = New System.Drawing.Size(1041, 485)
		Me.Abilitaz.TabIndex = 13
		Me.Abilitaz.TabStop = false
		Me.Abilitaz.Text = "Dati Patente e Veicoli"
		'
		'panRecapito
		'
		Me.panRecapito.Controls.Add(Me.Label80)
		Me.panRecapito.Controls.Add(Me.Label82)
		Me.panRecapito.Controls.Add(Me.Label81)
		Me.panRecapito.Controls.Add(Me.spedpat1)
		Me.panRecapito.Controls.Add(Me.Label88)
		Me.panRecapito.Controls.Add(Me.spedpat2)
		Me.panRecapito.Controls.Add(Me.Label85)
		Me.panRecapito.Controls.Add(Me.capsped)
		Me.panRecapito.Controls.Add(Me.ProvSped)
		Me.panRecapito.Controls.Add(Me.spedpat3)
		Me.panRecapito.Controls.Add(Me.ncivsped)
		Me.panRecapito.Controls.Add(Me.LocSped)
		Me.panRecapito.Controls.Add(Me.indisped)
		Me.panRecapito.Controls.Add(Me.Label86)
		Me.panRecapito.Controls.Add(Me.Label87)
		Me.panRecapito.Controls.Add(Me.toposped)
		Me.panRecapito.Location = New System.Drawing.Point(6, 427)
		Me.panRecapito.Name = "panRecapito"
		Me.panRecapito.Size = New System.Drawing.Size(1030, 69)
		Me.panRecapito.TabIndex = 9
		'
		'Label80
		'
		Me.Label80.AutoSize = true
		Me.Label80.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label80.ForeColor = System.Drawing.Color.Yellow
		Me.Label80.Location = New System.Drawing.Point(3, 5)
		Me.Label80.Name = "Label80"
		Me.Label80.Size = New System.Drawing.Size(257, 17)
		Me.Label80.TabIndex = 60
		Me.Label80.Text = "RECAPITO SPEDIZIONE PATENTE"
		'
		'Label82
		'
		Me.Label82.AutoSize = true
		Me.Label82.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label82.ForeColor = System.Drawing.Color.White
		Me.Label82.Location = New System.Drawing.Point(602, 12)
		Me.Label82.Name = "Label82"
		Me.Label82.Size = New System.Drawing.Size(48, 17)
		Me.Label82.TabIndex = 75
		Me.Label82.Text = "C.A.P."
		'
		'Label81
		'
		Me.Label81.AutoSize = true
		Me.Label81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label81.ForeColor = System.Drawing.Color.White
		Me.Label81.Location = New System.Drawing.Point(543, 12)
		Me.Label81.Name = "Label81"
		Me.Label81.Size = New System.Drawing.Size(51, 17)
		Me.Label81.TabIndex = 76
		Me.Label81.Text = "PROV."
		'
		'spedpat1
		'
		Me.spedpat1.AutoSize = true
		Me.spedpat1.BackColor = System.Drawing.Color.Transparent
		Me.spedpat1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.spedpat1.ForeColor = System.Drawing.Color.White
		Me.spedpat1.Location = New System.Drawing.Point(6, 28)
		Me.spedpat1.Name = "spedpat1"
		Me.spedpat1.Size = New System.Drawing.Size(109, 21)
		Me.spedpat1.TabIndex = 0
		Me.spedpat1.Text = "RESIDENZA"
		Me.spedpat1.UseVisualStyleBackColor = false
		'
		'Label88
		'
		Me.Label88.AutoSize = true
		Me.Label88.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label88.ForeColor = System.Drawing.Color.White
		Me.Label88.Location = New System.Drawing.Point(357, 12)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(163, 17)
		Me.Label88.TabIndex = 66
		Me.Label88.Text = "LOCALITA' RECAPITO"
		'
		'spedpat2
		'
		Me.spedpat2.AutoSize = true
		Me.spedpat2.BackColor = System.Drawing.Color.Transparent
		Me.spedpat2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.spedpat2.ForeColor = System.Drawing.Color.White
		Me.spedpat2.Location = New System.Drawing.Point(122, 29)
		Me.spedpat2.Name = "spedpat2"
		Me.spedpat2.Size = New System.Drawing.Size(128, 21)
		Me.spedpat2.TabIndex = 1
		Me.spedpat2.Text = "AUTOSCUOLA"
		Me.spedpat2.UseVisualStyleBackColor = false
		'
		'Label85
		'
		Me.Label85.AutoSize = true
		Me.Label85.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label85.ForeColor = System.Drawing.Color.White
		Me.Label85.Location = New System.Drawing.Point(969, 12)
		Me.Label85.Name = "Label85"
		Me.Label85.Size = New System.Drawing.Size(57, 17)
		Me.Label85.TabIndex = 74
		Me.Label85.Text = "N° CIV."
		'
		'capsped
		'
		Me.capsped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.capsped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.capsped.GotFocusColor = System.Drawing.Color.Yellow
		Me.capsped.Location = New System.Drawing.Point(604, 29)
		Me.capsped.LostFocusColor = System.Drawing.Color.White
		Me.capsped.MaxLength = 5
		Me.capsped.Name = "capsped"
		Me.capsped.Size = New System.Drawing.Size(63, 25)
		Me.capsped.TabIndex = 5
		'
		'ProvSped
		'
		Me.ProvSped.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ProvSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.ProvSped.FormattingEnabled = true
		Me.ProvSped.IntegralHeight = false
		Me.ProvSped.ItemHeight = 17
		Me.ProvSped.Location = New System.Drawing.Point(543, 29)
		Me.ProvSped.Name = "ProvSped"
		Me.ProvSped.Size = New System.Drawing.Size(49, 25)
		Me.ProvSped.TabIndex = 4
		'
		'spedpat3
		'
		Me.spedpat3.AutoSize = true
		Me.spedpat3.BackColor = System.Drawing.Color.Transparent
		Me.spedpat3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.spedpat3.ForeColor = System.Drawing.Color.White
		Me.spedpat3.Location = New System.Drawing.Point(263, 28)
		Me.spedpat3.Name = "spedpat3"
		Me.spedpat3.Size = New System.Drawing.Size(75, 21)
		Me.spedpat3.TabIndex = 2
		Me.spedpat3.Text = "ALTRO"
		Me.spedpat3.UseVisualStyleBackColor = false
		'
		'ncivsped
		'
		Me.ncivsped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ncivsped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.ncivsped.GotFocusColor = System.Drawing.Color.Yellow
		Me.ncivsped.Location = New System.Drawing.Point(970, 28)
		Me.ncivsped.LostFocusColor = System.Drawing.Color.White
		Me.ncivsped.MaxLength = 6
		Me.ncivsped.Name = "ncivsped"
		Me.ncivsped.Size = New System.Drawing.Size(55, 25)
		Me.ncivsped.TabIndex = 8
		'
		'LocSped
		'
		Me.LocSped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.LocSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.LocSped.GotFocusColor = System.Drawing.Color.Yellow
		Me.LocSped.Location = New System.Drawing.Point(356, 29)
		Me.LocSped.LostFocusColor = System.Drawing.Color.White
		Me.LocSped.MaxLength = 35
		Me.LocSped.Name = "LocSped"
		Me.LocSped.Size = New System.Drawing.Size(181, 25)
		Me.LocSped.TabIndex = 3
		'
		'indisped
		'
		Me.indisped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.indisped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.indisped.GotFocusColor = System.Drawing.Color.Yellow
		Me.indisped.Location = New System.Drawing.Point(752, 28)
		Me.indisped.LostFocusColor = System.Drawing.Color.White
		Me.indisped.MaxLength = 60
		Me.indisped.Name = "indisped"
		Me.indisped.Size = New System.Drawing.Size(200, 25)
		Me.indisped.TabIndex = 7
		'
		'Label86
		'
		Me.Label86.AutoSize = true
		Me.Label86.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label86.ForeColor = System.Drawing.Color.White
		Me.Label86.Location = New System.Drawing.Point(753, 12)
		Me.Label86.Name = "Label86"
		Me.Label86.Size = New System.Drawing.Size(84, 17)
		Me.Label86.TabIndex = 72
		Me.Label86.Text = "INDIRIZZO"
		'
		'Label87
		'
		Me.Label87.AutoSize = true
		Me.Label87.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label87.ForeColor = System.Drawing.Color.White
		Me.Label87.Location = New System.Drawing.Point(676, 12)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(63, 17)
		Me.Label87.TabIndex = 70
		Me.Label87.Text = "TOPON."
		'
		'toposped
		'
		Me.toposped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.toposped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.toposped.GotFocusColor = System.Drawing.Color.Yellow
		Me.toposped.Location = New System.Drawing.Point(678, 28)
		Me.toposped.LostFocusColor = System.Drawing.Color.White
		Me.toposped.MaxLength = 6
		Me.toposped.Name = "toposped"
		Me.toposped.Size = New System.Drawing.Size(60, 25)
		Me.toposped.TabIndex = 6
		'
		'abielim
		'
		Me.abielim.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.abielim.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.abielim.GotFocusColor = System.Drawing.Color.Yellow
		Me.abielim.Location = New System.Drawing.Point(227, 110)
		Me.abielim.LostFocusColor = System.Drawing.Color.White
		Me.abielim.MaxLength = 10
		Me.abielim.Name = "abielim"
		Me.abielim.ReadOnly = true
		Me.abielim.Size = New System.Drawing.Size(131, 25)
		Me.abielim.TabIndex = 3
		'
		'Label77
		'
		Me.Label77.AutoSize = true
		Me.Label77.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label77.ForeColor = System.Drawing.Color.White
		Me.Label77.Location = New System.Drawing.Point(227, 94)
		Me.Label77.Name = "Label77"
		Me.Label77.Size = New System.Drawing.Size(115, 17)
		Me.Label77.TabIndex = 58
		Me.Label77.Text = "DA ELIMINARE"
		'
		'Label33
		'
		Me.Label33.AutoSize = true
		Me.Label33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label33.ForeColor = System.Drawing.Color.White
		Me.Label33.Location = New System.Drawing.Point(14, 40)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(116, 17)
		Me.Label33.TabIndex = 78
		Me.Label33.Text = "N. C.Q.C. CARD"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'abiposs
		'
		Me.abiposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.abiposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.abiposs.GotFocusColor = System.Drawing.Color.Yellow
		Me.abiposs.Location = New System.Drawing.Point(14, 110)
		Me.abiposs.LostFocusColor = System.Drawing.Color.White
		Me.abiposs.MaxLength = 10
		Me.abiposs.Name = "abiposs"
		Me.abiposs.ReadOnly = true
		Me.abiposs.Size = New System.Drawing.Size(198, 25)
		Me.abiposs.TabIndex = 2
		'
		'labPatposs
		'
		Me.labPatposs.AutoSize = true
		Me.labPatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.labPatposs.ForeColor = System.Drawing.Color.White
		Me.labPatposs.Location = New System.Drawing.Point(14, 94)
		Me.labPatposs.Name = "labPatposs"
		Me.labPatposs.Size = New System.Drawing.Size(197, 17)
		Me.labPatposs.TabIndex = 54
		Me.labPatposs.Text = "ABILITAZIONI POSSEDUTE"
		'
		'Label78
		'
		Me.Label78.AutoSize = true
		Me.Label78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label78.ForeColor = System.Drawing.Color.White
		Me.Label78.Location = New System.Drawing.Point(157, 40)
		Me.Label78.Name = "Label78"
		Me.Label78.Size = New System.Drawing.Size(188, 17)
		Me.Label78.TabIndex = 57
		Me.Label78.Text = "ABILITAZIONI RICHIESTE"
		'
		'abirich
		'
		Me.abirich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.abirich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.abirich.GotFocusColor = System.Drawing.Color.Yellow
		Me.abirich.Location = New System.Drawing.Point(158, 56)
		Me.abirich.LostFocusColor = System.Drawing.Color.White
		Me.abirich.MaxLength = 10
		Me.abirich.Name = "abirich"
		Me.abirich.ReadOnly = true
		Me.abirich.Size = New System.Drawing.Size(202, 25)
		Me.abirich.TabIndex = 1
		'
		'PanAbilit
		'
		Me.PanAbilit.AutoSize = true
		Me.PanAbilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(252,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(248,Byte),Integer))
		Me.PanAbilit.BackgroundImage = My.Resources.Resources.abilitazioni
		Me.PanAbilit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.PanAbilit.Controls.Add(Me.Label58)
		Me.PanAbilit.Controls.Add(Me.Label59)
		Me.PanAbilit.Controls.Add(Me.Label26)
		Me.PanAbilit.Controls.Add(Me.Label48)
		Me.PanAbilit.Controls.Add(Me.btnVediAnnot)
		Me.PanAbilit.Controls.Add(Me.dataAM)
		Me.PanAbilit.Controls.Add(Me.CBeDE)
		Me.PanAbilit.Controls.Add(Me.CBeD1E)
		Me.PanAbilit.Controls.Add(Me.ann5DE)
		Me.PanAbilit.Controls.Add(Me.CBeCE)
		Me.PanAbilit.Controls.Add(Me.ann4DE)
		Me.PanAbilit.Controls.Add(Me.ann5D1E)
		Me.PanAbilit.Controls.Add(Me.ann3DE)
		Me.PanAbilit.Controls.Add(Me.CBeC1E)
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
		Me.PanAbilit.Controls.Add(Me.CBeBE)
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
		Me.PanAbilit.Controls.Add(Me.CBeD)
		Me.PanAbilit.Controls.Add(Me.ann2BE)
		Me.PanAbilit.Controls.Add(Me.CBrD1)
		Me.PanAbilit.Controls.Add(Me.ann5D)
		Me.PanAbilit.Controls.Add(Me.ann1BE)
		Me.PanAbilit.Controls.Add(Me.CBeD1)
		Me.PanAbilit.Controls.Add(Me.dataBE)
		Me.PanAbilit.Controls.Add(Me.ann4D)
		Me.PanAbilit.Controls.Add(Me.ann3D)
		Me.PanAbilit.Controls.Add(Me.CBpD1)
		Me.PanAbilit.Controls.Add(Me.ann2D)
		Me.PanAbilit.Controls.Add(Me.CBrC)
		Me.PanAbilit.Controls.Add(Me.ann5D1)
		Me.PanAbilit.Controls.Add(Me.ann1D)
		Me.PanAbilit.Controls.Add(Me.CBeC)
		Me.PanAbilit.Controls.Add(Me.dataD)
		Me.PanAbilit.Controls.Add(Me.ann4D1)
		Me.PanAbilit.Controls.Add(Me.ann3D1)
		Me.PanAbilit.Controls.Add(Me.CBpC)
		Me.PanAbilit.Controls.Add(Me.ann2D1)
		Me.PanAbilit.Controls.Add(Me.CBeC1)
		Me.PanAbilit.Controls.Add(Me.ann5C)
		Me.PanAbilit.Controls.Add(Me.ann1D1)
		Me.PanAbilit.Controls.Add(Me.ann5B)
		Me.PanAbilit.Controls.Add(Me.dataD1)
		Me.PanAbilit.Controls.Add(Me.ann4C)
		Me.PanAbilit.Controls.Add(Me.ann5C1)
		Me.PanAbilit.Controls.Add(Me.ann3C)
		Me.PanAbilit.Controls.Add(Me.CBeB)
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
		Me.PanAbilit.Controls.Add(Me.CBeB1)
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
		Me.PanAbilit.Controls.Add(Me.CBeA)
		Me.PanAbilit.Controls.Add(Me.dataB1)
		Me.PanAbilit.Controls.Add(Me.CBpA2)
		Me.PanAbilit.Controls.Add(Me.CBrB1)
		Me.PanAbilit.Controls.Add(Me.ann5A)
		Me.PanAbilit.Controls.Add(Me.CBpB1)
		Me.PanAbilit.Controls.Add(Me.dataA)
		Me.PanAbilit.Controls.Add(Me.CBrA2)
		Me.PanAbilit.Controls.Add(Me.ann4A)
		Me.PanAbilit.Controls.Add(Me.ann3A)
		Me.PanAbilit.Controls.Add(Me.CBeA2)
		Me.PanAbilit.Controls.Add(Me.ann2A)
		Me.PanAbilit.Controls.Add(Me.CBeA1)
		Me.PanAbilit.Controls.Add(Me.CBeAM)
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
		Me.PanAbilit.Location = New System.Drawing.Point(372, 15)
		Me.PanAbilit.Name = "PanAbilit"
		Me.PanAbilit.Size = New System.Drawing.Size(663, 408)
		Me.PanAbilit.TabIndex = 82
		'
		'Label58
		'
		Me.Label58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label58.ForeColor = System.Drawing.Color.White
		Me.Label58.Location = New System.Drawing.Point(163, 2)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(22, 28)
		Me.Label58.TabIndex = 161
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label59
		'
		Me.Label59.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label59.ForeColor = System.Drawing.Color.White
		Me.Label59.Location = New System.Drawing.Point(163, 35)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(22, 357)
		Me.Label59.TabIndex = 160
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label26
		'
		Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label26.ForeColor = System.Drawing.Color.White
		Me.Label26.Location = New System.Drawing.Point(224, 4)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(37, 28)
		Me.Label26.TabIndex = 159
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label48
		'
		Me.Label48.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Label48.ForeColor = System.Drawing.Color.White
		Me.Label48.Location = New System.Drawing.Point(224, 36)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(22, 357)
		Me.Label48.TabIndex = 158
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnVediAnnot
		'
		Me.btnVediAnnot.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.btnVediAnnot.BackgroundImage = My.Resources.Resources.info
		Me.btnVediAnnot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.btnVediAnnot.FlatAppearance.BorderColor = System.Drawing.Color.White
		Me.btnVediAnnot.FlatAppearance.BorderSize = 3
		Me.btnVediAnnot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
		Me.btnVediAnnot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.btnVediAnnot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnVediAnnot.Font = New System.Drawing.Font("Times New Roman", 36!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.btnVediAnnot.ForeColor = System.Drawing.Color.Black
		Me.btnVediAnnot.Location = New System.Drawing.Point(531, 3)
		Me.btnVediAnnot.Name = "btnVediAnnot"
		Me.btnVediAnnot.Size = New System.Drawing.Size(28, 28)
		Me.btnVediAnnot.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.btnVediAnnot, "Visualizza 'Codici e Descrizione' delle annotazioni e dispositivi")
		Me.btnVediAnnot.UseVisualStyleBackColor = false
		'
		'dataAM
		'
		Me.dataAM.BackColor = System.Drawing.Color.Transparent
		Me.dataAM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.dataAM.ForeColor = System.Drawing.Color.Black
		Me.dataAM.Location = New System.Drawing.Point(249, 35)
		Me.dataAM.Margin = New System.Windows.Forms.Padding(0)
		Me.dataAM.Name = "dataAM"
		Me.dataAM.Size = New System.Drawing.Size(92, 21)
		Me.dataAM.TabIndex = 3
		Me.dataAM.Tag = "0"
		Me.dataAM.Visible = false
		'
		'CBeDE
		'
		Me.CBeDE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.CBeDE.BackColor = System.Drawing.Color.Transparent
		Me.CBeDE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CBeDE.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.CBeDE.ForeColor = System.Drawing.Color.Navy
		Me.CBeDE.Location = New System.Drawing.Point(607, 372)
		Me.CBeDE.Name = "CBeDE"
		Me.CBeDE.Size = New System.Drawing.Size(31, 20)
		Me.CBeDE.TabIndex = 154
		Me.CBeDE.Tag = "14"
		Me.CBeDE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CBeDE.UseVisualStyleBackColor = false
		Me.CBeDE.Visible = false
		'
		'CBeD1E
		'
		Me.CBeD1E.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.CBeD1E.BackColor = System.Drawing.Color.Transparent
		Me.CBeD1E.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
	End Sub

End Class
