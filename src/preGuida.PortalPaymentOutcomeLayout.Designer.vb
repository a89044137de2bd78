Partial Class preGuida
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(preGuida))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = DataGridViewTriState.[True]
        elecandidatiportale.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        elecandidatiportale.RowHeadersVisible = False
        elecandidatiportale.RowHeadersWidth = 20
        elecandidatiportale.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        elecandidatiportale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        elecandidatiportale.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        elecandidatiportale.Size = New System.Drawing.Size(708, 154)
        elecandidatiportale.TabIndex = 26
        turno.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        turno.DefaultCellStyle = DataGridViewCellStyle3
        turno.HeaderText = "Turno"
        turno.Name = "turno"
        turno.ReadOnly = True
        turno.Resizable = DataGridViewTriState.[False]
        turno.SortMode = DataGridViewColumnSortMode.NotSortable
        turno.Width = 50
        DataGridViewCellStyle35.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        autosc.DefaultCellStyle = DataGridViewCellStyle35
        autosc.HeaderText = "Aut."
        autosc.Name = "autosc"
        autosc.ReadOnly = True
        autosc.SortMode = DataGridViewColumnSortMode.NotSortable
        autosc.Width = 50
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = DataGridViewTriState.[False]
        cognome.DefaultCellStyle = DataGridViewCellStyle4
        cognome.HeaderText = "Cognome"
        cognome.Name = "cognome"
        cognome.ReadOnly = True
        cognome.SortMode = DataGridViewColumnSortMode.NotSortable
        cognome.Width = 250
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        nome.DefaultCellStyle = DataGridViewCellStyle5
        nome.HeaderText = "Nome"
        nome.Name = "nome"
        nome.ReadOnly = True
        nome.SortMode = DataGridViewColumnSortMode.NotSortable
        nome.Width = 250
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        protocollo.DefaultCellStyle = DataGridViewCellStyle6
        protocollo.HeaderText = "Protocollo"
        protocollo.Name = "protocollo"
        protocollo.ReadOnly = True
        protocollo.SortMode = DataGridViewColumnSortMode.NotSortable
        protocollo.Width = 90
        verbali.AllowUserToAddRows = False
        verbali.AllowUserToDeleteRows = False
        verbali.AllowUserToResizeColumns = False
        verbali.AllowUserToResizeRows = False
        verbali.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        verbali.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        verbali.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = DataGridViewTriState.[True]
        verbali.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        verbali.ColumnHeadersHeight = 28
        verbali.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        verbali.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pNomeSeduta, Me.puser, Me.ppassword, Me.ppino, Me.porario})
        verbali.EnableHeadersVisualStyles = False
        verbali.GridColor = System.Drawing.SystemColors.ControlDarkDark
        verbali.Location = New System.Drawing.Point(233, -21)
        verbali.MultiSelect = False
        verbali.Name = "verbali"
        verbali.ReadOnly = True
        verbali.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = DataGridViewTriState.[True]
        verbali.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        verbali.RowHeadersVisible = False
        verbali.RowHeadersWidth = 20
        verbali.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
        verbali.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        verbali.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        verbali.Size = New System.Drawing.Size(708, 154)
        verbali.TabIndex = 65
        verbali.Visible = False
        pNomeSeduta.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        pNomeSeduta.DefaultCellStyle = DataGridViewCellStyle2
        pNomeSeduta.HeaderText = "pNomeSeduta"
        pNomeSeduta.Name = "pNomeSeduta"
        pNomeSeduta.ReadOnly = True
        pNomeSeduta.Resizable = DataGridViewTriState.[False]
        pNomeSeduta.SortMode = DataGridViewColumnSortMode.NotSortable
        pNomeSeduta.Width = 350
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        puser.DefaultCellStyle = DataGridViewCellStyle7
        puser.HeaderText = "puser"
        puser.Name = "puser"
        puser.ReadOnly = True
        puser.SortMode = DataGridViewColumnSortMode.NotSortable
        puser.Width = 80
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = DataGridViewTriState.[False]
        ppassword.DefaultCellStyle = DataGridViewCellStyle9
        ppassword.HeaderText = "ppassword"
        ppassword.Name = "ppassword"
        ppassword.ReadOnly = True
        ppassword.SortMode = DataGridViewColumnSortMode.NotSortable
        ppassword.Width = 80
        DataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        ppino.DefaultCellStyle = DataGridViewCellStyle15
        ppino.HeaderText = "ppino"
        ppino.Name = "ppino"
        ppino.ReadOnly = True
        ppino.SortMode = DataGridViewColumnSortMode.NotSortable
        ppino.Width = 80
        porario.HeaderText = "porario"
        porario.Name = "porario"
        porario.ReadOnly = True
        '
        'picMinuto
        '
        picMinuto.Image = CType(resources.GetObject("picMinuto.Image"), System.Drawing.Image)
        picMinuto.Location = New System.Drawing.Point(372, 565)
        picMinuto.Name = "picMinuto"
        picMinuto.Size = New System.Drawing.Size(34, 25)
        picMinuto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picMinuto.TabIndex = 46
        picMinuto.TabStop = False
        picMinuto.Visible = False
        '
        'cbMinuto
        '
        cbMinuto.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbMinuto.ForeColor = System.Drawing.Color.White
        cbMinuto.Location = New System.Drawing.Point(379, 544)
        cbMinuto.Name = "cbMinuto"
        cbMinuto.Size = New System.Drawing.Size(178, 71)
        cbMinuto.TabIndex = 45
        cbMinuto.Text = "ATTESA MINUTO"
        cbMinuto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        cbMinuto.UseVisualStyleBackColor = True
        '
        'btnBackPortale
        '
        btnBackPortale.BackColor = System.Drawing.SystemColors.ScrollBar
        btnBackPortale.BackgroundImage = My.Resources.Resources.back
        btnBackPortale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnBackPortale.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnBackPortale.FlatAppearance.BorderSize = 3
        btnBackPortale.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnBackPortale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnBackPortale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnBackPortale.Location = New System.Drawing.Point(6, 540)
        btnBackPortale.Margin = New System.Windows.Forms.Padding(0)
        btnBackPortale.Name = "btnBackPortale"
        btnBackPortale.Size = New System.Drawing.Size(73, 73)
        btnBackPortale.TabIndex = 5
        btnBackPortale.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Panel1.Controls.Add(Me.picCheckCaptcha)
        Panel1.Controls.Add(Me.picunCheckCaptcha)
        Panel1.Controls.Add(Me.btnImpostaTurnoeLocAll)
        Panel1.Controls.Add(Me.turnoAssegnato)
        Panel1.Controls.Add(Me.Label16)
        Panel1.Controls.Add(Me.codiceLocalita)
        Panel1.Controls.Add(Me.Label14)
        Panel1.Controls.Add(Me.dgEleInserimento)
        Panel1.Controls.Add(Me.CheckVerbale)
        Panel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel1.ForeColor = System.Drawing.Color.Black
        Panel1.Location = New System.Drawing.Point(6, 31)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(1117, 310)
        Panel1.TabIndex = 0
        '
        'picCheckCaptcha
        '
        Me.picCheckCaptcha.Image = CType(resources.GetObject("picCheckCaptcha.Image"), System.Drawing.Image)
        Me.picCheckCaptcha.Location = New System.Drawing.Point(702, 20)
        Me.picCheckCaptcha.Name = "picCheckCaptcha"
        Me.picCheckCaptcha.Size = New System.Drawing.Size(39, 33)
        Me.picCheckCaptcha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCheckCaptcha.TabIndex = 31
        Me.picCheckCaptcha.TabStop = False
        '
        'picunCheckCaptcha
        '
        Me.picunCheckCaptcha.BackColor = System.Drawing.Color.Transparent
        Me.picunCheckCaptcha.Image = CType(resources.GetObject("picunCheckCaptcha.Image"), System.Drawing.Image)
        Me.picunCheckCaptcha.Location = New System.Drawing.Point(702, 19)
        Me.picunCheckCaptcha.Name = "picunCheckCaptcha"
        Me.picunCheckCaptcha.Size = New System.Drawing.Size(39, 33)
        Me.picunCheckCaptcha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picunCheckCaptcha.TabIndex = 32
        Me.picunCheckCaptcha.TabStop = False
        Me.picunCheckCaptcha.Visible = False
        '
        'btnImpostaTurnoeLocAll
        '
        btnImpostaTurnoeLocAll.BackColor = System.Drawing.SystemColors.ScrollBar
        btnImpostaTurnoeLocAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnImpostaTurnoeLocAll.CausesValidation = False
        btnImpostaTurnoeLocAll.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        btnImpostaTurnoeLocAll.FlatAppearance.BorderSize = 0
        btnImpostaTurnoeLocAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Magenta
        btnImpostaTurnoeLocAll.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnImpostaTurnoeLocAll.Location = New System.Drawing.Point(536, 25)
        btnImpostaTurnoeLocAll.Margin = New System.Windows.Forms.Padding(0)
        btnImpostaTurnoeLocAll.Name = "btnImpostaTurnoeLocAll"
        btnImpostaTurnoeLocAll.Size = New System.Drawing.Size(151, 25)
        btnImpostaTurnoeLocAll.TabIndex = 2
        btnImpostaTurnoeLocAll.Text = "IMPOSTA PER TUTTI"
        btnImpostaTurnoeLocAll.UseVisualStyleBackColor = False
        '
        'turnoAssegnato
        '
        turnoAssegnato.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        turnoAssegnato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        turnoAssegnato.GotFocusColor = System.Drawing.Color.Yellow
        turnoAssegnato.Location = New System.Drawing.Point(482, 26)
        turnoAssegnato.LostFocusColor = System.Drawing.Color.White
        turnoAssegnato.MaxLength = 3
        turnoAssegnato.Name = "turnoAssegnato"
        turnoAssegnato.Size = New System.Drawing.Size(38, 22)
        turnoAssegnato.TabIndex = 1
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.White
        Label16.Location = New System.Drawing.Point(314, 30)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(164, 19)
        Label16.TabIndex = 23
        Label16.Text = "TURNO ASSEGNATO"
        '
        'codiceLocalita
        '
        codiceLocalita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        codiceLocalita.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        codiceLocalita.GotFocusColor = System.Drawing.Color.Yellow
        codiceLocalita.Location = New System.Drawing.Point(232, 26)
        codiceLocalita.LostFocusColor = System.Drawing.Color.White
        codiceLocalita.MaxLength = 6
        codiceLocalita.Name = "codiceLocalita"
        codiceLocalita.Size = New System.Drawing.Size(76, 22)
        codiceLocalita.TabIndex = 0
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.White
        Label14.Location = New System.Drawing.Point(12, 30)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(219, 19)
        Label14.TabIndex = 21
        Label14.Text = "CODICE LOCALITA' ESAME"
        '
        'dgEleInserimento
        '
        dgEleInserimento.AllowUserToAddRows = False
        dgEleInserimento.AllowUserToDeleteRows = False
        dgEleInserimento.AllowUserToResizeColumns = False
        dgEleInserimento.AllowUserToResizeRows = False
        dgEleInserimento.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        dgEleInserimento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        dgEleInserimento.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = DataGridViewTriState.[True]
        dgEleInserimento.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        dgEleInserimento.ColumnHeadersHeight = 38
        dgEleInserimento.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        dgEleInserimento.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eleInsNumero, Me.eleinscodicesessione, Me.eleinscodcand, Me.username, Me.password, Me.pin, Me.eleInsAutos, Me.eleInsCodStatino, Me.eleInsCognome, Me.eleInsNome, Me.eleInsPatente, Me.eleInsLocalita, Me.eleinsMP, Me.eleInsTurno, Me.eleInsModPag, Me.eleInsEP, Me.eleinsidpagamento, Me.eleInsEsito, Me.nelelocalita})
        dgEleInserimento.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = DataGridViewTriState.[False]
        dgEleInserimento.DefaultCellStyle = DataGridViewCellStyle12
        dgEleInserimento.EnableHeadersVisualStyles = False
        dgEleInserimento.GridColor = System.Drawing.SystemColors.ControlDarkDark
        dgEleInserimento.Location = New System.Drawing.Point(9, 65)
        dgEleInserimento.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        dgEleInserimento.MultiSelect = False
        dgEleInserimento.Name = "dgEleInserimento"
        dgEleInserimento.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = DataGridViewTriState.[True]
        dgEleInserimento.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        dgEleInserimento.RowHeadersVisible = False
        dgEleInserimento.RowTemplate.Height = 19
        dgEleInserimento.RowTemplate.Resizable = DataGridViewTriState.[False]
        dgEleInserimento.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgEleInserimento.ShowCellErrors = False
        dgEleInserimento.Size = New System.Drawing.Size(1100, 229)
        dgEleInserimento.StandardTab = True
        dgEleInserimento.TabIndex = 3
        '
        'eleInsNumero
        '
        DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleInsNumero.DefaultCellStyle = DataGridViewCellStyle14
        Me.eleInsNumero.HeaderText = "N°"
        Me.eleInsNumero.Name = "eleInsNumero"
        Me.eleInsNumero.ReadOnly = True
        Me.eleInsNumero.Resizable = DataGridViewTriState.[False]
        Me.eleInsNumero.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsNumero.Width = 27
        '
        'eleinscodicesessione
        '
        Me.eleinscodicesessione.HeaderText = "Column1"
        Me.eleinscodicesessione.Name = "eleinscodicesessione"
        Me.eleinscodicesessione.Visible = False
        Me.eleinscodicesessione.Width = 160
        '
        'eleinscodcand
        '
        Me.eleinscodcand.HeaderText = "codicecandidato"
        Me.eleinscodcand.Name = "eleinscodcand"
        Me.eleinscodcand.Visible = False
        '
        'username
        '
        Me.username.HeaderText = "utente"
        Me.username.Name = "username"
        Me.username.Visible = False
        '
        'password
        '
        Me.password.HeaderText = "password"
        Me.password.Name = "password"
        Me.password.Visible = False
        '
        'pin
        '
        Me.pin.HeaderText = "pin"
        Me.pin.Name = "pin"
        Me.pin.Visible = False
        '
        'eleInsAutos
        '
        DataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.NullValue = Nothing
        Me.eleInsAutos.DefaultCellStyle = DataGridViewCellStyle20
        Me.eleInsAutos.HeaderText = "COD. AUTOS."
        Me.eleInsAutos.Name = "eleInsAutos"
        Me.eleInsAutos.ReadOnly = True
        Me.eleInsAutos.Resizable = DataGridViewTriState.[False]
        Me.eleInsAutos.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsAutos.Width = 48
        '
        'eleInsCodStatino
        '
        Me.eleInsCodStatino.HeaderText = "statino"
        Me.eleInsCodStatino.Name = "eleInsCodStatino"
        Me.eleInsCodStatino.Visible = False
        '
        'eleInsCognome
        '
        DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleInsCognome.DefaultCellStyle = DataGridViewCellStyle16
        Me.eleInsCognome.HeaderText = "COGNOME"
        Me.eleInsCognome.Name = "eleInsCognome"
        Me.eleInsCognome.ReadOnly = True
        Me.eleInsCognome.Resizable = DataGridViewTriState.[False]
        Me.eleInsCognome.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsCognome.Width = 180
        '
        'eleInsNome
        '
        DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleInsNome.DefaultCellStyle = DataGridViewCellStyle17
        Me.eleInsNome.HeaderText = "NOME"
        Me.eleInsNome.Name = "eleInsNome"
        Me.eleInsNome.ReadOnly = True
        Me.eleInsNome.Resizable = DataGridViewTriState.[False]
        Me.eleInsNome.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsNome.Width = 180
        '
        'eleInsPatente
        '
        DataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.eleInsPatente.DefaultCellStyle = DataGridViewCellStyle18
        Me.eleInsPatente.HeaderText = "PAT. RICH."
        Me.eleInsPatente.Name = "eleInsPatente"
        Me.eleInsPatente.ReadOnly = True
        Me.eleInsPatente.Resizable = DataGridViewTriState.[False]
        Me.eleInsPatente.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsPatente.Width = 45
        '
        'eleInsLocalita
        '
        Me.eleInsLocalita.HeaderText = "LOCALITA ESAME"
        Me.eleInsLocalita.MaxInputLength = 6
        Me.eleInsLocalita.Name = "eleInsLocalita"
        Me.eleInsLocalita.Resizable = DataGridViewTriState.[False]
        Me.eleInsLocalita.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsLocalita.Width = 220
        '
        'eleinsMP
        '
        DataGridViewCellStyle19.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.eleinsMP.DefaultCellStyle = DataGridViewCellStyle19
        Me.eleinsMP.HeaderText = "M/P"
        Me.eleinsMP.MaxInputLength = 1
        Me.eleinsMP.Name = "eleinsMP"
        Me.eleinsMP.Resizable = DataGridViewTriState.[False]
        Me.eleinsMP.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleinsMP.Width = 30
        '
        'eleInsTurno
        '
        Me.eleInsTurno.HeaderText = "TURNO"
        Me.eleInsTurno.MaxInputLength = 3
        Me.eleInsTurno.Name = "eleInsTurno"
        Me.eleInsTurno.Resizable = DataGridViewTriState.[False]
        Me.eleInsTurno.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsTurno.Width = 45
        '
        'eleInsModPag
        '
        DataGridViewCellStyle21.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "d"
        Me.eleInsModPag.DefaultCellStyle = DataGridViewCellStyle21
        Me.eleInsModPag.HeaderText = "MOD. PAGAM."
        Me.eleInsModPag.Name = "eleInsModPag"
        Me.eleInsModPag.ReadOnly = True
        Me.eleInsModPag.Resizable = DataGridViewTriState.[False]
        Me.eleInsModPag.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsModPag.Width = 110
        '
        'eleInsEP
        '
        Me.eleInsEP.HeaderText = "ESTR. PAGAM. O N° IUV"
        Me.eleInsEP.Name = "eleInsEP"
        Me.eleInsEP.ReadOnly = True
        Me.eleInsEP.Resizable = DataGridViewTriState.[False]
        Me.eleInsEP.SortMode = DataGridViewColumnSortMode.NotSortable
        '
        'eleinsidpagamento
        '
        Me.eleinsidpagamento.HeaderText = "ID. PAGAMENTO"
        Me.eleinsidpagamento.Name = "eleinsidpagamento"
        Me.eleinsidpagamento.ReadOnly = True
        Me.eleinsidpagamento.Resizable = DataGridViewTriState.[False]
        Me.eleinsidpagamento.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleinsidpagamento.Width = 120
        '
        'eleInsEsito
        '
        Me.eleInsEsito.HeaderText = "ESITO"
        Me.eleInsEsito.Name = "eleInsEsito"
        Me.eleInsEsito.ReadOnly = True
        Me.eleInsEsito.Resizable = DataGridViewTriState.[False]
        Me.eleInsEsito.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.eleInsEsito.Width = 400
        '
        'nelelocalita
        '
        Me.nelelocalita.HeaderText = "localita"
        Me.nelelocalita.Name = "nelelocalita"
        Me.nelelocalita.Visible = False
        '
        'CheckVerbale
        '
        CheckVerbale.AutoSize = True
        CheckVerbale.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckVerbale.ForeColor = System.Drawing.Color.LightCoral
        CheckVerbale.Location = New System.Drawing.Point(726, 20)
        CheckVerbale.Name = "CheckVerbale"
        CheckVerbale.Size = New System.Drawing.Size(219, 35)
        CheckVerbale.TabIndex = 4
        CheckVerbale.Text = "Stampa Verbale"
        CheckVerbale.UseVisualStyleBackColor = True
        '
        'attesa
        '
        attesa.Controls.Add(Me.pictNavig)
        attesa.Controls.Add(Me.labTimer)
        attesa.Controls.Add(Me.btnstop)
        attesa.Controls.Add(Me.msgattesa)
        attesa.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        attesa.Location = New System.Drawing.Point(343, 4)
        attesa.Name = "attesa"
        attesa.Size = New System.Drawing.Size(468, 180)
        attesa.TabIndex = 49
        attesa.TabStop = False
        attesa.Visible = False
        '
        'pictNavig
        '
        pictNavig.BackColor = System.Drawing.Color.White
        pictNavig.Location = New System.Drawing.Point(195, 105)
        pictNavig.Name = "pictNavig"
        pictNavig.Size = New System.Drawing.Size(78, 69)
        pictNavig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        pictNavig.TabIndex = 32
        pictNavig.TabStop = False
        '
        'labTimer
        '
        labTimer.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labTimer.ForeColor = System.Drawing.Color.White
        labTimer.Location = New System.Drawing.Point(7, 66)
        labTimer.Name = "labTimer"
        labTimer.Size = New System.Drawing.Size(456, 25)
        labTimer.TabIndex = 28
        labTimer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'msgattesa
        '
        msgattesa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        msgattesa.ForeColor = System.Drawing.Color.White
        msgattesa.Location = New System.Drawing.Point(6, 21)
        msgattesa.Name = "msgattesa"
        msgattesa.Size = New System.Drawing.Size(456, 50)
        msgattesa.TabIndex = 25
        msgattesa.Text = "Attendere Caricamento in Corso ......."
        msgattesa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'groupBollettino
        '
        groupBollettino.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        groupBollettino.Controls.Add(Me.btnIndietro)
        groupBollettino.Controls.Add(Me.btnAvanti)
        groupBollettino.Controls.Add(Me.Label28)
        groupBollettino.Controls.Add(Me.Label27)
        groupBollettino.Controls.Add(Me.backBoll)
        groupBollettino.Controls.Add(Me.Label17)
        groupBollettino.Controls.Add(Me.Label21)
        groupBollettino.Controls.Add(Me.modapagamento)
        groupBollettino.Controls.Add(Me.lcognome2)
        groupBollettino.Controls.Add(Me.panPagopa)
        groupBollettino.Controls.Add(Me.PANNOPAGAM)
        groupBollettino.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        groupBollettino.ForeColor = System.Drawing.Color.Yellow
        groupBollettino.Location = New System.Drawing.Point(187, 320)
        groupBollettino.Name = "groupBollettino"
        groupBollettino.Size = New System.Drawing.Size(781, 324)
        groupBollettino.TabIndex = 51
        groupBollettino.TabStop = False
        groupBollettino.Text = " Dati Pagamento Tributo Esame "
        groupBollettino.Visible = False
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.Yellow
        Label28.Location = New System.Drawing.Point(3, 263)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(138, 17)
        Label28.TabIndex = 82
        Label28.Text = "Candidato Precedente"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.Yellow
        Label27.Location = New System.Drawing.Point(641, 263)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(136, 17)
        Label27.TabIndex = 81
        Label27.Tag = "1"
        Label27.Text = "Candidato Successivo"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.White
        Label17.Location = New System.Drawing.Point(177, 108)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(199, 24)
        Label17.TabIndex = 71
        Label17.Text = "MOD. PAGAMENTO"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.White
        Label21.Location = New System.Drawing.Point(168, 38)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(445, 22)
        Label21.TabIndex = 79
        Label21.Text = "Scorrere i candidati e selezionare  il tipo di pagamento"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'modapagamento
        '
        modapagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        modapagamento.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        modapagamento.FormattingEnabled = True
        modapagamento.Items.AddRange(New Object() {"NESSUNO", "PAGOPA"})
        modapagamento.Location = New System.Drawing.Point(390, 108)
        modapagamento.Name = "modapagamento"
        modapagamento.Size = New System.Drawing.Size(202, 27)
        modapagamento.TabIndex = 0
        '
        'lcognome2
        '
        lcognome2.BackColor = System.Drawing.Color.Transparent
        lcognome2.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lcognome2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        lcognome2.Location = New System.Drawing.Point(20, 64)
        lcognome2.Name = "lcognome2"
        lcognome2.Size = New System.Drawing.Size(745, 31)
        lcognome2.TabIndex = 80
        lcognome2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panPagopa
        '
        panPagopa.Controls.Add(Me.Label15)
        panPagopa.Controls.Add(Me.Label96)
        panPagopa.Controls.Add(Me.btnGenIUV)
        panPagopa.Controls.Add(Me.Button13)
        panPagopa.Controls.Add(Me.pagopaes)
        panPagopa.Controls.Add(Me.Button12)
        panPagopa.Controls.Add(Me.idRichPAES)
        panPagopa.Location = New System.Drawing.Point(22, 159)
        panPagopa.Name = "panPagopa"
        panPagopa.Size = New System.Drawing.Size(737, 85)
        panPagopa.TabIndex = 83
        panPagopa.Visible = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(10, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(137, 43)
        Me.Label15.TabIndex = 79
        Me.Label15.Text = "IDENT. RICHIESTA PAGOPA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(239, 6)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(174, 43)
        Me.Label96.TabIndex = 78
        Me.Label96.Text = "ESTR. DI PAGAMENTO O NUMERO IUV"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pagopaes
        '
        Me.pagopaes.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopaes.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopaes.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopaes.Location = New System.Drawing.Point(244, 54)
        Me.pagopaes.LostFocusColor = System.Drawing.Color.White
        Me.pagopaes.MaxLength = 17
        Me.pagopaes.Name = "pagopaes"
        Me.pagopaes.Size = New System.Drawing.Size(160, 25)
        Me.pagopaes.TabIndex = 6
        Me.pagopaes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'idRichPAES
        '
        Me.idRichPAES.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichPAES.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichPAES.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichPAES.Location = New System.Drawing.Point(8, 54)
        Me.idRichPAES.LostFocusColor = System.Drawing.Color.White
        Me.idRichPAES.MaxLength = 15
        Me.idRichPAES.Name = "idRichPAES"
        Me.idRichPAES.ReadOnly = True
        Me.idRichPAES.Size = New System.Drawing.Size(132, 25)
        Me.idRichPAES.TabIndex = 1
        Me.idRichPAES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PANNOPAGAM
        '
        Me.PANNOPAGAM.Controls.Add(Me.Label24)
        Me.PANNOPAGAM.Location = New System.Drawing.Point(63, 162)
        Me.PANNOPAGAM.Name = "PANNOPAGAM"
        Me.PANNOPAGAM.Size = New System.Drawing.Size(654, 85)
        Me.PANNOPAGAM.TabIndex = 1
        Me.PANNOPAGAM.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(91, 31)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(462, 22)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "NON VERRA' UTILIZZATO NESSUN PAGAMENTO"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupEsito
        '
        groupEsito.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        groupEsito.Controls.Add(Me.btnRecEsPat)
        groupEsito.Controls.Add(Me.btnesitoavanti)
        groupEsito.Controls.Add(Me.btnesitoindietro)
        groupEsito.Controls.Add(Me.Label31)
        groupEsito.Controls.Add(Me.Label29)
        groupEsito.Controls.Add(Me.scadRil)
        groupEsito.Controls.Add(Me.Label35)
        groupEsito.Controls.Add(Me.Label34)
        groupEsito.Controls.Add(Me.npatRil)
        groupEsito.Controls.Add(Me.Label33)
        groupEsito.Controls.Add(Me.emissRil)
        groupEsito.Controls.Add(Me.Label32)
        groupEsito.Controls.Add(Me.selEsito)
        groupEsito.Controls.Add(Me.lCognoEsito)
        groupEsito.Controls.Add(Me.Button9)
        groupEsito.Controls.Add(Me.Label30)
        groupEsito.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        groupEsito.ForeColor = System.Drawing.Color.Yellow
        groupEsito.Location = New System.Drawing.Point(259, 354)
        groupEsito.Name = "groupEsito"
        groupEsito.Size = New System.Drawing.Size(636, 281)
        groupEsito.TabIndex = 52
        groupEsito.TabStop = False
        groupEsito.Text = " Esito Esame "
        groupEsito.Visible = False
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Yellow
        Label31.Location = New System.Drawing.Point(432, 215)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(201, 19)
        Label31.TabIndex = 67
        Label31.Text = "CANDIDATO SUCCESSIVO"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Yellow
        Label29.Location = New System.Drawing.Point(5, 216)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(202, 19)
        Label29.TabIndex = 66
        Label29.Text = "CANDIDATO PRECEDENTE"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scadRil
        '
        scadRil.BackColor = System.Drawing.Color.Transparent
        scadRil.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        scadRil.Location = New System.Drawing.Point(526, 161)
        scadRil.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        scadRil.Name = "scadRil"
        scadRil.Size = New System.Drawing.Size(108, 32)
        scadRil.TabIndex = 3
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.White
        Label35.Location = New System.Drawing.Point(440, 167)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(75, 22)
        Label35.TabIndex = 65
        Label35.Text = "Scade il"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.White
        Label34.Location = New System.Drawing.Point(267, 167)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(57, 22)
        Label34.TabIndex = 64
        Label34.Text = "Ril. il"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'npatRil
        '
        npatRil.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        npatRil.Location = New System.Drawing.Point(114, 161)
        npatRil.Margin = New System.Windows.Forms.Padding(2)
        npatRil.Name = "npatRil"
        npatRil.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        npatRil.Size = New System.Drawing.Size(137, 26)
        npatRil.TabIndex = 1
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.BackColor = System.Drawing.Color.Transparent
        Label33.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.White
        Label33.Location = New System.Drawing.Point(14, 167)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(94, 22)
        Label33.TabIndex = 62
        Label33.Text = "N° Patente"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'emissRil
        '
        emissRil.BackColor = System.Drawing.Color.Transparent
        emissRil.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        emissRil.Location = New System.Drawing.Point(331, 161)
        emissRil.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        emissRil.Name = "emissRil"
        emissRil.Size = New System.Drawing.Size(108, 32)
        emissRil.TabIndex = 2
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.White
        Label32.Location = New System.Drawing.Point(154, 121)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(108, 22)
        Label32.TabIndex = 60
        Label32.Text = "Esito Esame"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'selEsito
        '
        selEsito.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        selEsito.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        selEsito.FormattingEnabled = True
        selEsito.Items.AddRange(New Object() {"**SELEZIONARE**", "IDONEO", "ASSENTE", "RESPINTO"})
        selEsito.Location = New System.Drawing.Point(271, 112)
        selEsito.Margin = New System.Windows.Forms.Padding(2)
        selEsito.Name = "selEsito"
        selEsito.Size = New System.Drawing.Size(188, 27)
        selEsito.TabIndex = 0
        '
        'lCognoEsito
        '
        lCognoEsito.BackColor = System.Drawing.Color.Transparent
        lCognoEsito.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lCognoEsito.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        lCognoEsito.Location = New System.Drawing.Point(4, 65)
        lCognoEsito.Name = "lCognoEsito"
        lCognoEsito.Size = New System.Drawing.Size(630, 25)
        lCognoEsito.TabIndex = 48
        lCognoEsito.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.White
        Label30.Location = New System.Drawing.Point(97, 30)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(443, 22)
        Label30.TabIndex = 43
        Label30.Text = "Scorrere i candidati per selezionare l'esito della prova"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupElenco
        '
        GroupElenco.Controls.Add(Me.Panel2)
        GroupElenco.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupElenco.ForeColor = System.Drawing.Color.Yellow
        GroupElenco.Location = New System.Drawing.Point(5, 101)
        GroupElenco.Name = "GroupElenco"
        GroupElenco.Size = New System.Drawing.Size(1132, 420)
        GroupElenco.TabIndex = 1
        GroupElenco.TabStop = False
        GroupElenco.Text = " Elenco Candidati "
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Panel2.Controls.Add(Me.Button3)
        Panel2.Controls.Add(Me.Button1)
        Panel2.Controls.Add(Me.btnInsEsiti)
        Panel2.Controls.Add(Me.BtnSiracusa)
        Panel2.Controls.Add(Me.btmadd)
        Panel2.Controls.Add(Me.btmdel)
        Panel2.Controls.Add(Me.eleCandidati)
        Panel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel2.ForeColor = System.Drawing.Color.Black
        Panel2.Location = New System.Drawing.Point(6, 31)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(1120, 370)
        Panel2.TabIndex = 3
        '
        'eleCandidati
        '
        eleCandidati.AllowUserToAddRows = False
        eleCandidati.AllowUserToDeleteRows = False
        eleCandidati.AllowUserToResizeColumns = False
        eleCandidati.AllowUserToResizeRows = False
        eleCandidati.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        eleCandidati.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        eleCandidati.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle30.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = DataGridViewTriState.[True]
        eleCandidati.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        eleCandidati.ColumnHeadersHeight = 38
        eleCandidati.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        eleCandidati.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.eleidpagamesami, Me.eleidrilasci, Me.eleidstatino, Me.elenumero, Me.codinesacand, Me.elecodaut, Me.elecognome, Me.elenome, Me.elepat, Me.elecodcand, Me.elestatino, Me.elescad, Me.eleesito, Me.elenpatente, Me.eleemisspat, Me.elescadpat, Me.nomutente, Me.passutente, Me.pino, Me.elepagam, Me.eleestpag, Me.eleidrichiesta, Me.elelocalita, Me.elenumeroturno, Me.eledatana, Me.eleidpagam})
        eleCandidati.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle31.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = DataGridViewTriState.[False]
        eleCandidati.DefaultCellStyle = DataGridViewCellStyle31
        eleCandidati.EnableHeadersVisualStyles = False
        eleCandidati.GridColor = System.Drawing.SystemColors.ControlDarkDark
        eleCandidati.Location = New System.Drawing.Point(12, 15)
        eleCandidati.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        eleCandidati.MultiSelect = False
        eleCandidati.Name = "eleCandidati"
        eleCandidati.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle32.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = DataGridViewTriState.[True]
        eleCandidati.RowHeadersDefaultCellStyle = DataGridViewCellStyle32
        eleCandidati.RowHeadersVisible = False
        eleCandidati.RowTemplate.Height = 19
        eleCandidati.RowTemplate.Resizable = DataGridViewTriState.[False]
        eleCandidati.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        eleCandidati.ShowCellErrors = False
        eleCandidati.Size = New System.Drawing.Size(1097, 264)
        eleCandidati.StandardTab = True
        eleCandidati.TabIndex = 0
        '
        'codcand
        '
        Me.codcand.HeaderText = "codice"
        Me.codcand.Name = "codcand"
        Me.codcand.ReadOnly = True
        Me.codcand.Visible = False
        '
        'eleidpagamesami
        '
        Me.eleidpagamesami.DataPropertyName = "idpagamesame"
        Me.eleidpagamesami.HeaderText = "id pagamento esami"
        Me.eleidpagamesami.Name = "eleidpagamesami"
        Me.eleidpagamesami.Visible = False
        '
        'eleidrilasci
        '
        Me.eleidrilasci.DataPropertyName = "idrilasci"
        Me.eleidrilasci.HeaderText = "id rilasci patente"
        Me.eleidrilasci.Name = "eleidrilasci"
        Me.eleidrilasci.Visible = False
        '
        'eleidstatino
        '
        Me.eleidstatino.HeaderText = "statini id statini"
        Me.eleidstatino.Name = "eleidstatino"
        Me.eleidstatino.Visible = False
        '
        'elenumero
        '
        DataGridViewCellStyle33.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.elenumero.DefaultCellStyle = DataGridViewCellStyle33
        Me.elenumero.HeaderText = "N°"
        Me.elenumero.Name = "elenumero"
        Me.elenumero.ReadOnly = True
        Me.elenumero.Resizable = DataGridViewTriState.[False]
        Me.elenumero.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.elenumero.Width = 27
        '
        'codinesacand
        '
        Me.codinesacand.HeaderText = "cod cand esami"
        Me.codinesacand.Name = "codinesacand"
        Me.codinesacand.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.codinesacand.Visible = False
        '
        'elecodaut
        '
        Me.elecodaut.DataPropertyName = "codautos"
        DataGridViewCellStyle34.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.NullValue = Nothing
        Me.elecodaut.DefaultCellStyle = DataGridViewCellStyle34
        Me.elecodaut.HeaderText = "COD. AUTOS."
        Me.elecodaut.Name = "elecodaut"
        Me.elecodaut.ReadOnly = True
        Me.elecodaut.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.elecodaut.Width = 50
        '
        'elecognome
        '
        DataGridViewCellStyle36.Alignment = DataGridViewContentAlignment.MiddleLeft
        Me.elecognome.DefaultCellStyle = DataGridViewCellStyle36
        Me.elecognome.HeaderText = "COGNOME"
        Me.elecognome.Name = "elecognome"
        Me.elecognome.ReadOnly = True
        Me.elecognome.Resizable = DataGridViewTriState.[False]
        Me.elecognome.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.elecognome.Width = 170
        '
        'elenome
        '
        DataGridViewCellStyle37.Alignment = DataGridViewContentAlignment.MiddleLeft
        Me.elenome.DefaultCellStyle = DataGridViewCellStyle37
        Me.elenome.HeaderText = "NOME"
    End Sub

End Class
