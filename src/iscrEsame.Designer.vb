Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iscrEsame))
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImage = My.Resources.Resources.bacchetta
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(101, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 26)
        Me.Button1.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button1, "Tenta il recupero del 'Codice Candidato' dal Portale")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MostraRegistri
        '
        Me.MostraRegistri.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MostraRegistri.BackgroundImage = My.Resources.Resources.cercaomo
        Me.MostraRegistri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MostraRegistri.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MostraRegistri.FlatAppearance.BorderSize = 3
        Me.MostraRegistri.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MostraRegistri.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MostraRegistri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MostraRegistri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostraRegistri.ForeColor = System.Drawing.Color.Black
        Me.MostraRegistri.Location = New System.Drawing.Point(571, 50)
        Me.MostraRegistri.Name = "MostraRegistri"
        Me.MostraRegistri.Size = New System.Drawing.Size(55, 28)
        Me.MostraRegistri.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.MostraRegistri, "Visualizza numerazione registro")
        Me.MostraRegistri.UseVisualStyleBackColor = False
        '
        'btnAnnulla
        '
        Me.btnAnnulla.AutoSize = True
        Me.btnAnnulla.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnnulla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnulla.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAnnulla.FlatAppearance.BorderSize = 3
        Me.btnAnnulla.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAnnulla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnulla.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnulla.ForeColor = System.Drawing.Color.Black
        Me.btnAnnulla.Image = CType(resources.GetObject("btnAnnulla.Image"), System.Drawing.Image)
        Me.btnAnnulla.Location = New System.Drawing.Point(704, 23)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(59, 35)
        Me.btnAnnulla.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.btnAnnulla, "Annulla le modifiche in corso")
        Me.btnAnnulla.UseVisualStyleBackColor = False
        Me.btnAnnulla.Visible = False
        '
        'AggStato
        '
        Me.AggStato.AutoSize = True
        Me.AggStato.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.AggStato.BackgroundImage = My.Resources.Resources.aggiorna
        Me.AggStato.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AggStato.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AggStato.FlatAppearance.BorderSize = 3
        Me.AggStato.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AggStato.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AggStato.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggStato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AggStato.ForeColor = System.Drawing.Color.Black
        Me.AggStato.Location = New System.Drawing.Point(632, 95)
        Me.AggStato.Name = "AggStato"
        Me.AggStato.Size = New System.Drawing.Size(45, 36)
        Me.AggStato.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.AggStato, "Aggiorna lo stato della richiesta")
        Me.AggStato.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(11, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 17)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "PROTOCOLLO"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(144, 35)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 17)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "EMESSO IL"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(252, 35)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(75, 17)
        Me.Label146.TabIndex = 54
        Me.Label146.Text = "SCADE IL"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(471, 35)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 17)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "DATA REGIS."
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(396, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(62, 17)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "N° REG."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(11, 90)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(84, 17)
        Me.Label40.TabIndex = 35
        Me.Label40.Text = "COD. CAN."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statorichiesta
        '
        Me.statorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiesta.DropDownWidth = 310
        Me.statorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiesta.FormattingEnabled = True
        Me.statorichiesta.ItemHeight = 17
        Me.statorichiesta.Items.AddRange(New Object() {"", "ATTIVO", "BLOCCATO MA REVERSIBILE", "BLOCCATO NON REVERSIBILE", "BLOCCATO PRESENZA OSTATIVO", "BLOCCATO ASSENZA MINORAZIONI", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO UP CON CREDITO", "ANNULLATO AG-AU CON CREDITO", "PAGAMENTO DA RIPETERE", "ATTESA CERTIFICATO MEDICO"})
        Me.statorichiesta.Location = New System.Drawing.Point(359, 107)
        Me.statorichiesta.Name = "statorichiesta"
        Me.statorichiesta.Size = New System.Drawing.Size(264, 25)
        Me.statorichiesta.TabIndex = 10
        Me.statorichiesta.Visible = False
        '
        'PROTOCO
        '
        Me.PROTOCO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROTOCO.Location = New System.Drawing.Point(14, 52)
        Me.PROTOCO.Mask = ">##??A#####"
        Me.PROTOCO.Name = "PROTOCO"
        Me.PROTOCO.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.PROTOCO.Size = New System.Drawing.Size(106, 25)
        Me.PROTOCO.TabIndex = 0
        Me.PROTOCO.Visible = False
        '
        'datemi
        '
        Me.datemi.BackColor = System.Drawing.Color.Transparent
        Me.datemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datemi.Location = New System.Drawing.Point(144, 52)
        Me.datemi.Margin = New System.Windows.Forms.Padding(0)
        Me.datemi.Name = "datemi"
        Me.datemi.Size = New System.Drawing.Size(95, 29)
        Me.datemi.TabIndex = 1
        Me.datemi.Visible = False
        '
        'lprotoco
        '
        Me.lprotoco.BackColor = System.Drawing.Color.White
        Me.lprotoco.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lprotoco.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lprotoco.ForeColor = System.Drawing.Color.Black
        Me.lprotoco.Location = New System.Drawing.Point(14, 52)
        Me.lprotoco.Name = "lprotoco"
        Me.lprotoco.Size = New System.Drawing.Size(106, 25)
        Me.lprotoco.TabIndex = 47
        Me.lprotoco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ldatemi
        '
        Me.ldatemi.BackColor = System.Drawing.Color.White
        Me.ldatemi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldatemi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatemi.ForeColor = System.Drawing.Color.Black
        Me.ldatemi.Location = New System.Drawing.Point(144, 52)
        Me.ldatemi.Name = "ldatemi"
        Me.ldatemi.Size = New System.Drawing.Size(89, 25)
        Me.ldatemi.TabIndex = 50
        Me.ldatemi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scadins
        '
        Me.scadins.BackColor = System.Drawing.Color.Transparent
        Me.scadins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadins.ForeColor = System.Drawing.Color.Black
        Me.scadins.Location = New System.Drawing.Point(255, 52)
        Me.scadins.Margin = New System.Windows.Forms.Padding(0)
        Me.scadins.Name = "scadins"
        Me.scadins.Size = New System.Drawing.Size(92, 27)
        Me.scadins.TabIndex = 2
        Me.scadins.Visible = False
        '
        'lscadins
        '
        Me.lscadins.BackColor = System.Drawing.Color.White
        Me.lscadins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lscadins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lscadins.ForeColor = System.Drawing.Color.Black
        Me.lscadins.Location = New System.Drawing.Point(255, 52)
        Me.lscadins.Name = "lscadins"
        Me.lscadins.Size = New System.Drawing.Size(90, 25)
        Me.lscadins.TabIndex = 56
        Me.lscadins.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nreg
        '
        Me.nreg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nreg.GotFocusColor = System.Drawing.Color.Yellow
        Me.nreg.Location = New System.Drawing.Point(395, 52)
        Me.nreg.LostFocusColor = System.Drawing.Color.White
        Me.nreg.Margin = New System.Windows.Forms.Padding(0)
        Me.nreg.MaxLength = 6
        Me.nreg.Name = "nreg"
        Me.nreg.Size = New System.Drawing.Size(61, 25)
        Me.nreg.TabIndex = 3
        Me.nreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nreg.Visible = False
        '
        'lnreg
        '
        Me.lnreg.BackColor = System.Drawing.Color.White
        Me.lnreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lnreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnreg.ForeColor = System.Drawing.Color.Black
        Me.lnreg.Location = New System.Drawing.Point(395, 52)
        Me.lnreg.Name = "lnreg"
        Me.lnreg.Size = New System.Drawing.Size(61, 25)
        Me.lnreg.TabIndex = 49
        Me.lnreg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'datreg
        '
        Me.datreg.BackColor = System.Drawing.Color.Transparent
        Me.datreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datreg.Location = New System.Drawing.Point(473, 52)
        Me.datreg.Margin = New System.Windows.Forms.Padding(0)
        Me.datreg.Name = "datreg"
        Me.datreg.Size = New System.Drawing.Size(95, 29)
        Me.datreg.TabIndex = 4
        Me.datreg.Visible = False
        '
        'ldatreg
        '
        Me.ldatreg.BackColor = System.Drawing.Color.White
        Me.ldatreg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldatreg.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldatreg.ForeColor = System.Drawing.Color.Black
        Me.ldatreg.Location = New System.Drawing.Point(473, 52)
        Me.ldatreg.Name = "ldatreg"
        Me.ldatreg.Size = New System.Drawing.Size(90, 25)
        Me.ldatreg.TabIndex = 53
        Me.ldatreg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'emifr
        '
        Me.emifr.BackColor = System.Drawing.Color.Transparent
        Me.emifr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emifr.Location = New System.Drawing.Point(135, 107)
        Me.emifr.Margin = New System.Windows.Forms.Padding(0)
        Me.emifr.Name = "emifr"
        Me.emifr.Size = New System.Drawing.Size(93, 30)
        Me.emifr.TabIndex = 8
        Me.emifr.Visible = False
        '
        'lemifr
        '
        Me.lemifr.BackColor = System.Drawing.Color.White
        Me.lemifr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lemifr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lemifr.ForeColor = System.Drawing.Color.Black
        Me.lemifr.Location = New System.Drawing.Point(135, 107)
        Me.lemifr.Name = "lemifr"
        Me.lemifr.Size = New System.Drawing.Size(89, 25)
        Me.lemifr.TabIndex = 51
        Me.lemifr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstatorichiesta
        '
        Me.lstatorichiesta.BackColor = System.Drawing.Color.White
        Me.lstatorichiesta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatorichiesta.ForeColor = System.Drawing.Color.Black
        Me.lstatorichiesta.Location = New System.Drawing.Point(359, 106)
        Me.lstatorichiesta.Name = "lstatorichiesta"
        Me.lstatorichiesta.Size = New System.Drawing.Size(264, 25)
        Me.lstatorichiesta.TabIndex = 8
        Me.lstatorichiesta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnRicProt
        '
        Me.BtnRicProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnRicProt.BackgroundImage = My.Resources.Resources.veremiss
        Me.BtnRicProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRicProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnRicProt.FlatAppearance.BorderSize = 3
        Me.BtnRicProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnRicProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRicProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRicProt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRicProt.ForeColor = System.Drawing.Color.Black
        Me.BtnRicProt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnRicProt.Location = New System.Drawing.Point(653, 16)
        Me.BtnRicProt.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnRicProt.Name = "BtnRicProt"
        Me.BtnRicProt.Size = New System.Drawing.Size(111, 36)
        Me.BtnRicProt.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.BtnRicProt, "Verifica se per l'utente sia già stato emesso un protocollo")
        Me.BtnRicProt.UseVisualStyleBackColor = False
        '
        'CodCan
        '
        Me.CodCan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodCan.Location = New System.Drawing.Point(14, 107)
        Me.CodCan.Mask = ">?A??#?"
        Me.CodCan.Name = "CodCan"
        Me.CodCan.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.CodCan.Size = New System.Drawing.Size(81, 25)
        Me.CodCan.TabIndex = 6
        Me.CodCan.Visible = False
        '
        'lcodcan
        '
        Me.lcodcan.BackColor = System.Drawing.Color.White
        Me.lcodcan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lcodcan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcodcan.ForeColor = System.Drawing.Color.Black
        Me.lcodcan.Location = New System.Drawing.Point(14, 107)
        Me.lcodcan.Name = "lcodcan"
        Me.lcodcan.Size = New System.Drawing.Size(81, 25)
        Me.lcodcan.TabIndex = 48
        Me.lcodcan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(356, 90)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(186, 17)
        Me.Label150.TabIndex = 58
        Me.Label150.Text = "STATO DELLA RICHIESTA"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(132, 90)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(197, 17)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "EMISS. E SCAD. FOG. ROSA"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statorichiestacod
        '
        Me.statorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statorichiestacod.DropDownWidth = 292
        Me.statorichiestacod.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statorichiestacod.FormattingEnabled = True
        Me.statorichiestacod.ItemHeight = 17
        Me.statorichiestacod.Items.AddRange(New Object() {"", "ATTIVO", "BLOCCATO_REVERSIBILE", "BLOCCATO_NON_REVERSIBILE", "BLOCCATO_PRESENZA_OSTATIVO", "BLOCCATO_ASSENZA_MINORAZIONI", "PAGATA_NON_PRENOTABILE", "DA_PAGARE", "ANNULLATO_UP_CON_CREDITO", "ANNULLATO_AG-AU_CON_CREDITO", "PAGAMENTO_DA_RIPETERE", "ATTESA_CERTIFICATO_MEDICO"})
        Me.statorichiestacod.Location = New System.Drawing.Point(6, 82)
        Me.statorichiestacod.Name = "statorichiestacod"
        Me.statorichiestacod.Size = New System.Drawing.Size(262, 25)
        Me.statorichiestacod.TabIndex = 60
        Me.statorichiestacod.Visible = False
        '
        'scadfr
        '
        Me.scadfr.BackColor = System.Drawing.Color.Transparent
        Me.scadfr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadfr.Location = New System.Drawing.Point(233, 107)
        Me.scadfr.Margin = New System.Windows.Forms.Padding(0)
        Me.scadfr.Name = "scadfr"
        Me.scadfr.Size = New System.Drawing.Size(92, 28)
        Me.scadfr.TabIndex = 9
        Me.scadfr.Visible = False
        '
        'lscademi
        '
        Me.lscademi.BackColor = System.Drawing.Color.White
        Me.lscademi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lscademi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lscademi.ForeColor = System.Drawing.Color.Black
        Me.lscademi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lscademi.Location = New System.Drawing.Point(233, 107)
        Me.lscademi.Name = "lscademi"
        Me.lscademi.Size = New System.Drawing.Size(90, 25)
        Me.lscademi.TabIndex = 52
        Me.lscademi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btmModProt
        '
        Me.btmModProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmModProt.BackgroundImage = My.Resources.Resources.modifica
        Me.btmModProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmModProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmModProt.FlatAppearance.BorderSize = 3
        Me.btmModProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmModProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmModProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmModProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btmModProt.ForeColor = System.Drawing.Color.Black
        Me.btmModProt.Location = New System.Drawing.Point(704, 76)
        Me.btmModProt.Name = "btmModProt"
        Me.btmModProt.Size = New System.Drawing.Size(57, 57)
        Me.btmModProt.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btmModProt, "Attiva la modifica dei dati statino e registro")
        Me.btmModProt.UseVisualStyleBackColor = False
        '
        'BtmConfProt
        '
        Me.BtmConfProt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmConfProt.BackgroundImage = My.Resources.Resources.conferma
        Me.BtmConfProt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtmConfProt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtmConfProt.FlatAppearance.BorderSize = 3
        Me.BtmConfProt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtmConfProt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtmConfProt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmConfProt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtmConfProt.ForeColor = System.Drawing.Color.Black
        Me.BtmConfProt.Location = New System.Drawing.Point(704, 76)
        Me.BtmConfProt.Name = "BtmConfProt"
        Me.BtmConfProt.Size = New System.Drawing.Size(57, 57)
        Me.BtmConfProt.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.BtmConfProt, "Conferma le modifiche apportate")
        Me.BtmConfProt.UseVisualStyleBackColor = False
        Me.BtmConfProt.Visible = False
        '
        'Groupdocum
        '
        Me.Groupdocum.BackColor = System.Drawing.Color.Navy
        Me.Groupdocum.Controls.Add(Me.filefoto)
        Me.Groupdocum.Controls.Add(Me.scaddoc)
        Me.Groupdocum.Controls.Add(Me.rildoc)
        Me.Groupdocum.Controls.Add(Me.luogodoc)
        Me.Groupdocum.Controls.Add(Me.Ndoc)
        Me.Groupdocum.Controls.Add(Me.Label25)
        Me.Groupdocum.Controls.Add(Me.Label24)
        Me.Groupdocum.Controls.Add(Me.Label23)
        Me.Groupdocum.Controls.Add(Me.Label22)
        Me.Groupdocum.Controls.Add(Me.tipdoc)
        Me.Groupdocum.Controls.Add(Me.Label21)
        Me.Groupdocum.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupdocum.ForeColor = System.Drawing.Color.Yellow
        Me.Groupdocum.Location = New System.Drawing.Point(6, 484)
        Me.Groupdocum.Name = "Groupdocum"
        Me.Groupdocum.Size = New System.Drawing.Size(510, 149)
        Me.Groupdocum.TabIndex = 3
        Me.Groupdocum.TabStop = False
        Me.Groupdocum.Text = " Documento Riconoscimento "
        '
        'filefoto
        '
        Me.filefoto.AutoSize = True
        Me.filefoto.Location = New System.Drawing.Point(216, 25)
        Me.filefoto.Name = "filefoto"
        Me.filefoto.Size = New System.Drawing.Size(0, 24)
        Me.filefoto.TabIndex = 46
        Me.filefoto.Visible = False
        '
        'scaddoc
        '
        Me.scaddoc.BackColor = System.Drawing.Color.Transparent
        Me.scaddoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scaddoc.Location = New System.Drawing.Point(385, 107)
        Me.scaddoc.Margin = New System.Windows.Forms.Padding(6)
        Me.scaddoc.Name = "scaddoc"
        Me.scaddoc.Size = New System.Drawing.Size(99, 30)
        Me.scaddoc.TabIndex = 4
        '
        'rildoc
        '
        Me.rildoc.BackColor = System.Drawing.Color.Transparent
        Me.rildoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rildoc.Location = New System.Drawing.Point(385, 52)
        Me.rildoc.Margin = New System.Windows.Forms.Padding(4)
        Me.rildoc.Name = "rildoc"
        Me.rildoc.Size = New System.Drawing.Size(105, 30)
        Me.rildoc.TabIndex = 2
        '
        'luogodoc
        '
        Me.luogodoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.luogodoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luogodoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.luogodoc.Location = New System.Drawing.Point(14, 107)
        Me.luogodoc.LostFocusColor = System.Drawing.Color.White
        Me.luogodoc.MaxLength = 45
        Me.luogodoc.Name = "luogodoc"
        Me.luogodoc.Size = New System.Drawing.Size(347, 25)
        Me.luogodoc.TabIndex = 3
        '
        'Ndoc
        '
        Me.Ndoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ndoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ndoc.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ndoc.Location = New System.Drawing.Point(191, 52)
        Me.Ndoc.LostFocusColor = System.Drawing.Color.White
        Me.Ndoc.MaxLength = 10
        Me.Ndoc.Name = "Ndoc"
        Me.Ndoc.Size = New System.Drawing.Size(169, 25)
        Me.Ndoc.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(382, 90)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 17)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "SCADE IL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(11, 90)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 17)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "ENTE DI RILASCIO"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(377, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(113, 17)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "RILASCIATO IL"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(188, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(173, 17)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "NUMERO DOCUMENTO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tipdoc
        '
        Me.tipdoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipdoc.DropDownWidth = 180
        Me.tipdoc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipdoc.FormattingEnabled = True
        Me.tipdoc.ItemHeight = 17
        Me.tipdoc.Items.AddRange(New Object() {"* SELEZIONARE *", "CARTA DI IDENTITA'", "PASSAPORTO", "PATENTE DI GUIDA", "MODELLI AT/BT"})
        Me.tipdoc.Location = New System.Drawing.Point(14, 52)
        Me.tipdoc.Name = "tipdoc"
        Me.tipdoc.Size = New System.Drawing.Size(154, 25)
        Me.tipdoc.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(11, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(142, 17)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "TIPO DOCUMENTO"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnaRes
        '
        Me.AnaRes.BackColor = System.Drawing.Color.Transparent
        Me.AnaRes.Controls.Add(Me.patapp)
        Me.AnaRes.Controls.Add(Me.txtEta)
        Me.AnaRes.Controls.Add(Me.Label86)
        Me.AnaRes.Controls.Add(Me.picDiacri)
        Me.AnaRes.Controls.Add(Me.diacritico)
        Me.AnaRes.Controls.Add(Me.nDia)
        Me.AnaRes.Controls.Add(Me.cDia)
        Me.AnaRes.Controls.Add(Me.Label81)
        Me.AnaRes.Controls.Add(Me.Button4)
        Me.AnaRes.Controls.Add(Me.Label50)
        Me.AnaRes.Controls.Add(Me.Label12)
        Me.AnaRes.Controls.Add(Me.Label49)
        Me.AnaRes.Controls.Add(Me.delfirma)
        Me.AnaRes.Controls.Add(Me.Label2)
        Me.AnaRes.Controls.Add(Me.delfoto)
        Me.AnaRes.Controls.Add(Me.INDIEMAIL)
        Me.AnaRes.Controls.Add(Me.firma)
        Me.AnaRes.Controls.Add(Me.protocoprima)
        Me.AnaRes.Controls.Add(Me.foto)
        Me.AnaRes.Controls.Add(Me.oldnreg)
        Me.AnaRes.Controls.Add(Me.btnCF)
        Me.AnaRes.Controls.Add(Me.azione)
        Me.AnaRes.Controls.Add(Me.CODCODF)
        Me.AnaRes.Controls.Add(Me.SESSO)
        Me.AnaRes.Controls.Add(Me.datn)
        Me.AnaRes.Controls.Add(Me.Loldcodprot)
        Me.AnaRes.Controls.Add(Me.Ntel2)
        Me.AnaRes.Controls.Add(Me.Ntel1)
        Me.AnaRes.Controls.Add(Me.Dtel2)
        Me.AnaRes.Controls.Add(Me.Dtel1)
        Me.AnaRes.Controls.Add(Me.NCIVR)
        Me.AnaRes.Controls.Add(Me.Indr)
        Me.AnaRes.Controls.Add(Me.Topr)
        Me.AnaRes.Controls.Add(Me.Capr)
        Me.AnaRes.Controls.Add(Me.Locr)
        Me.AnaRes.Controls.Add(Me.Codf)
        Me.AnaRes.Controls.Add(Me.Loce)
        Me.AnaRes.Controls.Add(Me.SiglaEst)
        Me.AnaRes.Controls.Add(Me.Locn)
        Me.AnaRes.Controls.Add(Me.Cittadi)
        Me.AnaRes.Controls.Add(Me.Nom)
        Me.AnaRes.Controls.Add(Me.cog)
        Me.AnaRes.Controls.Add(Me.Label42)
        Me.AnaRes.Controls.Add(Me.BTMRECU)
        Me.AnaRes.Controls.Add(Me.PROVR)
        Me.AnaRes.Controls.Add(Me.Label20)
        Me.AnaRes.Controls.Add(Me.STAEST)
        Me.AnaRes.Controls.Add(Me.PROVN)
        Me.AnaRes.Controls.Add(Me.Label19)
        Me.AnaRes.Controls.Add(Me.Label18)
        Me.AnaRes.Controls.Add(Me.Label17)
        Me.AnaRes.Controls.Add(Me.Label16)
        Me.AnaRes.Controls.Add(Me.Label15)
        Me.AnaRes.Controls.Add(Me.Label14)
        Me.AnaRes.Controls.Add(Me.Label13)
        Me.AnaRes.Controls.Add(Me.Label11)
        Me.AnaRes.Controls.Add(Me.Label10)
        Me.AnaRes.Controls.Add(Me.Label9)
        Me.AnaRes.Controls.Add(Me.Label8)
        Me.AnaRes.Controls.Add(Me.Label7)
        Me.AnaRes.Controls.Add(Me.Label6)
        Me.AnaRes.Controls.Add(Me.Label5)
        Me.AnaRes.Controls.Add(Me.Label4)
        Me.AnaRes.Controls.Add(Me.tPatEli)
        Me.AnaRes.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnaRes.ForeColor = System.Drawing.Color.Yellow
        Me.AnaRes.Location = New System.Drawing.Point(6, 165)
        Me.AnaRes.Name = "AnaRes"
        Me.AnaRes.Size = New System.Drawing.Size(1041, 303)
        Me.AnaRes.TabIndex = 2
        Me.AnaRes.TabStop = False
        Me.AnaRes.Text = " Dati Anagrafici e Residenza "
        '
        'patapp
        '
        Me.patapp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.patapp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patapp.GotFocusColor = System.Drawing.Color.Yellow
        Me.patapp.Location = New System.Drawing.Point(292, 12)
        Me.patapp.LostFocusColor = System.Drawing.Color.White
        Me.patapp.MaxLength = 20
        Me.patapp.Name = "patapp"
        Me.patapp.Size = New System.Drawing.Size(105, 25)
        Me.patapp.TabIndex = 73
        Me.patapp.Visible = False
        '
        'txtEta
        '
        Me.txtEta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEta.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtEta.Location = New System.Drawing.Point(795, 51)
        Me.txtEta.LostFocusColor = System.Drawing.Color.White
        Me.txtEta.MaxLength = 3
        Me.txtEta.Name = "txtEta"
        Me.txtEta.ReadOnly = True
        Me.txtEta.Size = New System.Drawing.Size(37, 26)
        Me.txtEta.TabIndex = 72
        Me.txtEta.TabStop = False
        Me.txtEta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(795, 35)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 17)
        Me.Label86.TabIndex = 71
        Me.Label86.Text = "ETA'"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picDiacri
        '
        Me.picDiacri.BackgroundImage = My.Resources.Resources.checked
        Me.picDiacri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picDiacri.Location = New System.Drawing.Point(468, 50)
        Me.picDiacri.Name = "picDiacri"
        Me.picDiacri.Size = New System.Drawing.Size(32, 27)
        Me.picDiacri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDiacri.TabIndex = 70
        Me.picDiacri.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picDiacri, "Il cognome o il nome contengono caratteri diacritici")
        Me.picDiacri.Visible = False
        '
        'diacritico
        '
        Me.diacritico.AutoSize = True
        Me.diacritico.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diacritico.ForeColor = System.Drawing.Color.White
        Me.diacritico.Location = New System.Drawing.Point(474, 62)
        Me.diacritico.Name = "diacritico"
        Me.diacritico.Size = New System.Drawing.Size(15, 14)
        Me.diacritico.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.diacritico, "Selezionare la casella se nel cognome o nel nome si devono inserire caratteri dia" &
        "critici")
        Me.diacritico.UseVisualStyleBackColor = True
        '
        'nDia
        '
        Me.nDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.nDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.nDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nDia.FlatAppearance.BorderSize = 3
        Me.nDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.nDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nDia.ForeColor = System.Drawing.Color.Black
        Me.nDia.Location = New System.Drawing.Point(431, 53)
        Me.nDia.Name = "nDia"
        Me.nDia.Size = New System.Drawing.Size(24, 24)
        Me.nDia.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.nDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.nDia.UseVisualStyleBackColor = False
        '
        'cDia
        '
        Me.cDia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.cDia.BackgroundImage = My.Resources.Resources.diacritico
        Me.cDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cDia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cDia.FlatAppearance.BorderSize = 3
        Me.cDia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cDia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cDia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cDia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cDia.ForeColor = System.Drawing.Color.Black
        Me.cDia.Location = New System.Drawing.Point(203, 53)
        Me.cDia.Name = "cDia"
        Me.cDia.Size = New System.Drawing.Size(24, 24)
        Me.cDia.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cDia, "Mostra e consente la selezione dei caratteri diacritici")
        Me.cDia.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(439, 33)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 17)
        Me.Label81.TabIndex = 68
        Me.Label81.Text = "DIACRITICI"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 3
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(601, 250)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 48)
        Me.Button4.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Button4, "Gestisci utenza App Mobile")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Navy
        Me.Label50.Location = New System.Drawing.Point(845, 229)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 17)
        Me.Label50.TabIndex = 27
        Me.Label50.Text = "Doppio Click Acquisizione"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(275, 17)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "UBICAZIONE E RECAPITI TELEFONICI"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Navy
        Me.Label49.Location = New System.Drawing.Point(853, 83)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(145, 56)
        Me.Label49.TabIndex = 25
        Me.Label49.Text = "Doppio Click Acquisizione"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'delfirma
        '
        Me.delfirma.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.delfirma.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfirma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfirma.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.delfirma.FlatAppearance.BorderSize = 3
        Me.delfirma.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.delfirma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.delfirma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delfirma.Location = New System.Drawing.Point(1012, 229)
        Me.delfirma.Name = "delfirma"
        Me.delfirma.Size = New System.Drawing.Size(23, 25)
        Me.delfirma.TabIndex = 28
        Me.delfirma.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(645, 255)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 17)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "INDIRIZZO EMAIL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'delfoto
        '
        Me.delfoto.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.delfoto.BackgroundImage = My.Resources.Resources.delfoto
        Me.delfoto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delfoto.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.delfoto.FlatAppearance.BorderSize = 3
        Me.delfoto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.delfoto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.delfoto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delfoto.Location = New System.Drawing.Point(1012, 187)
        Me.delfoto.Name = "delfoto"
        Me.delfoto.Size = New System.Drawing.Size(23, 25)
        Me.delfoto.TabIndex = 26
        Me.delfoto.UseVisualStyleBackColor = False
        '
        'INDIEMAIL
        '
        Me.INDIEMAIL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.INDIEMAIL.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INDIEMAIL.GotFocusColor = System.Drawing.Color.Yellow
        Me.INDIEMAIL.Location = New System.Drawing.Point(647, 272)
        Me.INDIEMAIL.LostFocusColor = System.Drawing.Color.White
        Me.INDIEMAIL.MaxLength = 200
        Me.INDIEMAIL.Name = "INDIEMAIL"
        Me.INDIEMAIL.Size = New System.Drawing.Size(388, 25)
        Me.INDIEMAIL.TabIndex = 27
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(842, 220)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 17
        Me.firma.TabStop = False
        '
        'protocoprima
        '
        Me.protocoprima.AutoSize = True
        Me.protocoprima.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protocoprima.Location = New System.Drawing.Point(360, 23)
        Me.protocoprima.Name = "protocoprima"
        Me.protocoprima.Size = New System.Drawing.Size(0, 19)
        Me.protocoprima.TabIndex = 64
        Me.protocoprima.Visible = False
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(845, 18)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 16
        Me.foto.TabStop = False
        '
        'oldnreg
        '
        Me.oldnreg.AutoSize = True
        Me.oldnreg.Location = New System.Drawing.Point(620, 19)
        Me.oldnreg.Name = "oldnreg"
        Me.oldnreg.Size = New System.Drawing.Size(0, 24)
        Me.oldnreg.TabIndex = 65
        Me.oldnreg.Visible = False
        '
        'btnCF
        '
        Me.btnCF.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnCF.BackgroundImage = My.Resources.Resources.calcCF
        Me.btnCF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCF.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCF.FlatAppearance.BorderSize = 3
        Me.btnCF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCF.ForeColor = System.Drawing.Color.Black
        Me.btnCF.Location = New System.Drawing.Point(213, 160)
        Me.btnCF.Name = "btnCF"
        Me.btnCF.Size = New System.Drawing.Size(33, 26)
        Me.btnCF.TabIndex = 14
        Me.btnCF.UseVisualStyleBackColor = False
        '
        'azione
        '
        Me.azione.AutoSize = True
        Me.azione.Location = New System.Drawing.Point(394, 137)
        Me.azione.Name = "azione"
        Me.azione.Size = New System.Drawing.Size(83, 24)
        Me.azione.TabIndex = 41
        Me.azione.Text = "ESAME"
        Me.azione.Visible = False
        '
        'CODCODF
        '
        Me.CODCODF.AutoSize = True
        Me.CODCODF.Location = New System.Drawing.Point(258, 22)
        Me.CODCODF.Name = "CODCODF"
        Me.CODCODF.Size = New System.Drawing.Size(0, 24)
        Me.CODCODF.TabIndex = 46
        Me.CODCODF.Visible = False
        '
        'SESSO
        '
        Me.SESSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SESSO.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SESSO.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SESSO.FormattingEnabled = True
        Me.SESSO.Items.AddRange(New Object() {"******", "UOMO", "DONNA"})
        Me.SESSO.Location = New System.Drawing.Point(589, 52)
        Me.SESSO.Name = "SESSO"
        Me.SESSO.Size = New System.Drawing.Size(85, 25)
        Me.SESSO.TabIndex = 6
        '
        'datn
        '
        Me.datn.BackColor = System.Drawing.Color.Transparent
        Me.datn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datn.Location = New System.Drawing.Point(689, 52)
        Me.datn.Margin = New System.Windows.Forms.Padding(0)
        Me.datn.Name = "datn"
        Me.datn.Size = New System.Drawing.Size(105, 27)
        Me.datn.TabIndex = 7
        '
        'Loldcodprot
        '
        Me.Loldcodprot.AutoSize = True
        Me.Loldcodprot.Location = New System.Drawing.Point(394, 24)
        Me.Loldcodprot.Name = "Loldcodprot"
        Me.Loldcodprot.Size = New System.Drawing.Size(0, 24)
        Me.Loldcodprot.TabIndex = 57
        Me.Loldcodprot.Visible = False
        '
        'Ntel2
        '
        Me.Ntel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel2.Location = New System.Drawing.Point(438, 272)
        Me.Ntel2.LostFocusColor = System.Drawing.Color.White
        Me.Ntel2.MaxLength = 15
        Me.Ntel2.Name = "Ntel2"
        Me.Ntel2.Size = New System.Drawing.Size(110, 25)
        Me.Ntel2.TabIndex = 25
        '
        'Ntel1
        '
        Me.Ntel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ntel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Ntel1.Location = New System.Drawing.Point(163, 272)
        Me.Ntel1.LostFocusColor = System.Drawing.Color.White
        Me.Ntel1.MaxLength = 15
        Me.Ntel1.Name = "Ntel1"
        Me.Ntel1.Size = New System.Drawing.Size(110, 25)
        Me.Ntel1.TabIndex = 23
        '
        'Dtel2
        '
        Me.Dtel2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Dtel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtel2.GotFocusColor = System.Drawing.Color.Yellow
        Me.Dtel2.Location = New System.Drawing.Point(289, 272)
        Me.Dtel2.LostFocusColor = System.Drawing.Color.White
        Me.Dtel2.MaxLength = 20
        Me.Dtel2.Name = "Dtel2"
        Me.Dtel2.Size = New System.Drawing.Size(144, 25)
        Me.Dtel2.TabIndex = 24
        Me.Dtel2.Text = "UBICAZIONE DUE"
        '
        'Dtel1
        '
        Me.Dtel1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Dtel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtel1.GotFocusColor = System.Drawing.Color.Yellow
        Me.Dtel1.Location = New System.Drawing.Point(11, 272)
        Me.Dtel1.LostFocusColor = System.Drawing.Color.White
        Me.Dtel1.MaxLength = 20
        Me.Dtel1.Name = "Dtel1"
        Me.Dtel1.Size = New System.Drawing.Size(144, 25)
        Me.Dtel1.TabIndex = 22
        Me.Dtel1.Text = "UBICAZIONE UNO"
        '
        'NCIVR
        '
        Me.NCIVR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NCIVR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCIVR.GotFocusColor = System.Drawing.Color.Yellow
        Me.NCIVR.Location = New System.Drawing.Point(688, 217)
        Me.NCIVR.LostFocusColor = System.Drawing.Color.White
        Me.NCIVR.MaxLength = 6
        Me.NCIVR.Name = "NCIVR"
        Me.NCIVR.Size = New System.Drawing.Size(76, 25)
        Me.NCIVR.TabIndex = 21
        '
        'Indr
        '
        Me.Indr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Indr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Indr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Indr.Location = New System.Drawing.Point(126, 217)
        Me.Indr.LostFocusColor = System.Drawing.Color.White
        Me.Indr.MaxLength = 34
        Me.Indr.Name = "Indr"
        Me.Indr.Size = New System.Drawing.Size(536, 25)
        Me.Indr.TabIndex = 20
        '
        'Topr
        '
        Me.Topr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Topr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Topr.Location = New System.Drawing.Point(14, 217)
        Me.Topr.LostFocusColor = System.Drawing.Color.White
        Me.Topr.MaxLength = 6
        Me.Topr.Name = "Topr"
        Me.Topr.Size = New System.Drawing.Size(85, 25)
        Me.Topr.TabIndex = 19
        '
        'Capr
        '
        Me.Capr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Capr.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Capr.GotFocusColor = System.Drawing.Color.Yellow
        Me.Capr.Location = New System.Drawing.Point(748, 162)
        Me.Capr.LostFocusColor = System.Drawing.Color.White
        Me.Capr.MaxLength = 5
        Me.Capr.Name = "Capr"
    End Sub

End Class
