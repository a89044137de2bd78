Partial Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        esitoautosucola.DefaultCellStyle = DataGridViewCellStyle1
        esitoautosucola.HeaderText = "AUT."
        esitoautosucola.Name = "esitoautosucola"
        esitoautosucola.ReadOnly = True
        esitoautosucola.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        esitoautosucola.Width = 40
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        esitocognome.DefaultCellStyle = DataGridViewCellStyle2
        esitocognome.HeaderText = "COGNOME"
        esitocognome.Name = "esitocognome"
        esitocognome.ReadOnly = True
        esitocognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        esitocognome.Width = 150
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        codcanesito.DefaultCellStyle = DataGridViewCellStyle3
        codcanesito.HeaderText = "COD. CAND."
        codcanesito.Name = "codcanesito"
        codcanesito.ReadOnly = True
        codcanesito.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        codcanesito.Width = 60
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        esito.DefaultCellStyle = DataGridViewCellStyle4
        esito.HeaderText = "ESITO TENTATIVO PRENOTAZIONE"
        esito.Name = "esito"
        esito.ReadOnly = True
        esito.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        esito.Width = 430
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        dataesito.DefaultCellStyle = DataGridViewCellStyle5
        dataesito.HeaderText = "DATA ESAME"
        dataesito.Name = "dataesito"
        dataesito.ReadOnly = True
        dataesito.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dataesito.Width = 90
        '
        'btnBack2
        '
        btnBack2.BackColor = System.Drawing.SystemColors.ScrollBar
        btnBack2.BackgroundImage = My.Resources.Resources.BackP
        btnBack2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnBack2.CausesValidation = False
        btnBack2.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnBack2.FlatAppearance.BorderSize = 3
        btnBack2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnBack2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnBack2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnBack2.Location = New System.Drawing.Point(8, 305)
        btnBack2.Margin = New System.Windows.Forms.Padding(0)
        btnBack2.Name = "btnBack2"
        btnBack2.Size = New System.Drawing.Size(67, 67)
        btnBack2.TabIndex = 30
        btnBack2.UseVisualStyleBackColor = False
        '
        'gbSituazione
        '
        gbSituazione.Controls.Add(Panel4)
        gbSituazione.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gbSituazione.ForeColor = System.Drawing.Color.Yellow
        gbSituazione.Location = New System.Drawing.Point(12, 3)
        gbSituazione.Name = "gbSituazione"
        gbSituazione.Size = New System.Drawing.Size(1144, 710)
        gbSituazione.TabIndex = 40
        gbSituazione.TabStop = False
        gbSituazione.Text = " Situazione Esami Candidati "
        gbSituazione.Visible = False
        '
        'Panel4
        '
        Panel4.BackColor = System.Drawing.Color.Navy
        Panel4.Controls.Add(Button1)
        Panel4.Controls.Add(Button3)
        Panel4.Controls.Add(CARICAELENCOBUTTON)
        Panel4.Controls.Add(btnStamaPatenti)
        Panel4.Controls.Add(Label33)
        Panel4.Controls.Add(cmbTipesCan)
        Panel4.Controls.Add(cmbStatoCan)
        Panel4.Controls.Add(Label32)
        Panel4.Controls.Add(cmbTipoConsCan)
        Panel4.Controls.Add(Label29)
        Panel4.Controls.Add(Label28)
        Panel4.Controls.Add(cmbAutosCan)
        Panel4.Controls.Add(btnSitcarica)
        Panel4.Controls.Add(btnSitback)
        Panel4.Controls.Add(btnStampaCand)
        Panel4.Controls.Add(Label56)
        Panel4.Controls.Add(labTipEsaCan)
        Panel4.Controls.Add(dgvDettaglioCan)
        Panel4.Controls.Add(dgvTipPatCan)
        Panel4.Controls.Add(drecuperi)
        Panel4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel4.Location = New System.Drawing.Point(7, 40)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(1127, 664)
        Panel4.TabIndex = 23
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.White
        Label33.Location = New System.Drawing.Point(578, 34)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(130, 22)
        Label33.TabIndex = 67
        Label33.Text = "TIPO ESAME"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTipesCan
        '
        cmbTipesCan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbTipesCan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbTipesCan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbTipesCan.FormattingEnabled = True
        cmbTipesCan.ItemHeight = 17
        cmbTipesCan.Items.AddRange(New Object() {"T - TEORIA", "G - GUIDA"})
        cmbTipesCan.Location = New System.Drawing.Point(717, 29)
        cmbTipesCan.Name = "cmbTipesCan"
        cmbTipesCan.Size = New System.Drawing.Size(115, 25)
        cmbTipesCan.TabIndex = 2
        '
        'cmbStatoCan
        '
        cmbStatoCan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbStatoCan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbStatoCan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbStatoCan.FormattingEnabled = True
        cmbStatoCan.ItemHeight = 17
        cmbStatoCan.Items.AddRange(New Object() {"D - DA PRENOTARE", "P - GIA' PRENOTATI"})
        cmbStatoCan.Location = New System.Drawing.Point(933, 29)
        cmbStatoCan.Name = "cmbStatoCan"
        cmbStatoCan.Size = New System.Drawing.Size(183, 25)
        cmbStatoCan.TabIndex = 3
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.White
        Label32.Location = New System.Drawing.Point(853, 33)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(73, 22)
        Label32.TabIndex = 64
        Label32.Text = "STATO"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTipoConsCan
        '
        cmbTipoConsCan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbTipoConsCan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbTipoConsCan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbTipoConsCan.FormattingEnabled = True
        cmbTipoConsCan.ItemHeight = 17
        cmbTipoConsCan.Items.AddRange(New Object() {"P - PATENTE", "Q - C.Q.C."})
        cmbTipoConsCan.Location = New System.Drawing.Point(393, 29)
        cmbTipoConsCan.Name = "cmbTipoConsCan"
        cmbTipoConsCan.Size = New System.Drawing.Size(153, 25)
        cmbTipoConsCan.TabIndex = 1
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.White
        Label29.Location = New System.Drawing.Point(266, 34)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(119, 22)
        Label29.TabIndex = 62
        Label29.Text = "TIPOLOGIA"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.White
        Label28.Location = New System.Drawing.Point(8, 35)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(142, 22)
        Label28.TabIndex = 61
        Label28.Text = "AUTOSCUOLA"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAutosCan
        '
        cmbAutosCan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbAutosCan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbAutosCan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbAutosCan.FormattingEnabled = True
        cmbAutosCan.ItemHeight = 17
        cmbAutosCan.Location = New System.Drawing.Point(158, 30)
        cmbAutosCan.Name = "cmbAutosCan"
        cmbAutosCan.Size = New System.Drawing.Size(74, 25)
        cmbAutosCan.TabIndex = 0
        '
        'btnSitback
        '
        btnSitback.BackColor = System.Drawing.SystemColors.ScrollBar
        btnSitback.BackgroundImage = My.Resources.Resources.BackP
        btnSitback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnSitback.CausesValidation = False
        btnSitback.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnSitback.FlatAppearance.BorderSize = 3
        btnSitback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnSitback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnSitback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSitback.Location = New System.Drawing.Point(12, 597)
        btnSitback.Margin = New System.Windows.Forms.Padding(0)
        btnSitback.Name = "btnSitback"
        btnSitback.Size = New System.Drawing.Size(67, 67)
        btnSitback.TabIndex = 7
        btnSitback.UseVisualStyleBackColor = False
        '
        'Label56
        '
        Label56.BackColor = System.Drawing.Color.White
        Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label56.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.Black
        Label56.Location = New System.Drawing.Point(360, 113)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(762, 27)
        Label56.TabIndex = 27
        Label56.Text = "DETTAGLIO CANDIDATI"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labTipEsaCan
        '
        labTipEsaCan.BackColor = System.Drawing.Color.White
        labTipEsaCan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        labTipEsaCan.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labTipEsaCan.ForeColor = System.Drawing.Color.Black
        labTipEsaCan.Location = New System.Drawing.Point(12, 113)
        labTipEsaCan.Name = "labTipEsaCan"
        labTipEsaCan.Size = New System.Drawing.Size(328, 27)
        labTipEsaCan.TabIndex = 26
        labTipEsaCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvDettaglioCan
        '
        dgvDettaglioCan.AllowUserToAddRows = False
        dgvDettaglioCan.AllowUserToDeleteRows = False
        dgvDettaglioCan.AllowUserToResizeColumns = False
        dgvDettaglioCan.AllowUserToResizeRows = False
        dgvDettaglioCan.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        dgvDettaglioCan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        dgvDettaglioCan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        dgvDettaglioCan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        dgvDettaglioCan.ColumnHeadersHeight = 40
        dgvDettaglioCan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        dgvDettaglioCan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {dgvDettAut, dgvDettDEsame, dgvDettFO, dgvDettTurno, dgvDettLoc, dgvDettCogn, dgvDettNom, dgvDettProt, dgvDettScad})
        dgvDettaglioCan.EnableHeadersVisualStyles = False
        dgvDettaglioCan.GridColor = System.Drawing.SystemColors.ControlDarkDark
        dgvDettaglioCan.Location = New System.Drawing.Point(360, 140)
        dgvDettaglioCan.MultiSelect = False
        dgvDettaglioCan.Name = "dgvDettaglioCan"
        dgvDettaglioCan.ReadOnly = True
        dgvDettaglioCan.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        dgvDettaglioCan.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        dgvDettaglioCan.RowHeadersVisible = False
        dgvDettaglioCan.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        dgvDettaglioCan.RowsDefaultCellStyle = DataGridViewCellStyle8
        dgvDettaglioCan.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dgvDettaglioCan.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        dgvDettaglioCan.RowTemplate.Height = 26
        dgvDettaglioCan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        dgvDettaglioCan.Size = New System.Drawing.Size(762, 434)
        dgvDettaglioCan.TabIndex = 6
        '
        'dgvDettAut
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        dgvDettAut.DefaultCellStyle = DataGridViewCellStyle9
        dgvDettAut.HeaderText = "AUT."
        dgvDettAut.Name = "dgvDettAut"
        dgvDettAut.ReadOnly = True
        dgvDettAut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgvDettAut.Width = 40
        '
        'dgvDettDEsame
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        dgvDettDEsame.DefaultCellStyle = DataGridViewCellStyle10
        dgvDettDEsame.HeaderText = "DATA ESAME"
        dgvDettDEsame.Name = "dgvDettDEsame"
        dgvDettDEsame.ReadOnly = True
        dgvDettDEsame.Visible = False
        dgvDettDEsame.Width = 70
        '
        'dgvDettFO
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        dgvDettFO.DefaultCellStyle = DataGridViewCellStyle11
        dgvDettFO.HeaderText = "F.O."
        dgvDettFO.Name = "dgvDettFO"
        dgvDettFO.ReadOnly = True
        dgvDettFO.Visible = False
        dgvDettFO.Width = 30
        '
        'dgvDettTurno
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        dgvDettTurno.DefaultCellStyle = DataGridViewCellStyle12
        dgvDettTurno.HeaderText = "TURNO"
        dgvDettTurno.Name = "dgvDettTurno"
        dgvDettTurno.ReadOnly = True
        dgvDettTurno.Visible = False
        dgvDettTurno.Width = 55
        '
        'dgvDettLoc
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dgvDettLoc.DefaultCellStyle = DataGridViewCellStyle13
        dgvDettLoc.HeaderText = "COD. LOC."
        dgvDettLoc.Name = "dgvDettLoc"
        dgvDettLoc.ReadOnly = True
        dgvDettLoc.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgvDettLoc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgvDettLoc.Visible = False
        dgvDettLoc.Width = 40
        '
        'dgvDettCogn
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        dgvDettCogn.DefaultCellStyle = DataGridViewCellStyle14
        dgvDettCogn.HeaderText = "COGNOME"
        dgvDettCogn.Name = "dgvDettCogn"
        dgvDettCogn.ReadOnly = True
        dgvDettCogn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgvDettCogn.Width = 215
        '
        'dgvDettNom
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        dgvDettNom.DefaultCellStyle = DataGridViewCellStyle15
        dgvDettNom.HeaderText = "NOME"
        dgvDettNom.Name = "dgvDettNom"
        dgvDettNom.ReadOnly = True
        dgvDettNom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgvDettNom.Width = 215
        '
        'dgvDettProt
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        dgvDettProt.DefaultCellStyle = DataGridViewCellStyle16
        dgvDettProt.HeaderText = "PROTOCOLLO"
        dgvDettProt.Name = "dgvDettProt"
        dgvDettProt.ReadOnly = True
        dgvDettProt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgvDettProt.Width = 90
        '
        'dgvDettScad
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dgvDettScad.DefaultCellStyle = DataGridViewCellStyle17
        dgvDettScad.HeaderText = "SCADENZA"
        dgvDettScad.Name = "dgvDettScad"
        dgvDettScad.ReadOnly = True
        dgvDettScad.Width = 80
        '
        'dgvTipPatCan
        '
        dgvTipPatCan.AllowUserToAddRows = False
        dgvTipPatCan.AllowUserToDeleteRows = False
        dgvTipPatCan.AllowUserToResizeColumns = False
        dgvTipPatCan.AllowUserToResizeRows = False
        dgvTipPatCan.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        dgvTipPatCan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        dgvTipPatCan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        dgvTipPatCan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        dgvTipPatCan.ColumnHeadersHeight = 40
        dgvTipPatCan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        dgvTipPatCan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {tipCanPat, esaCanLink, tipEsamCan, totaleCan})
        dgvTipPatCan.EnableHeadersVisualStyles = False
        dgvTipPatCan.GridColor = System.Drawing.SystemColors.ControlDarkDark
        dgvTipPatCan.Location = New System.Drawing.Point(12, 141)
        dgvTipPatCan.MultiSelect = False
        dgvTipPatCan.Name = "dgvTipPatCan"
        dgvTipPatCan.ReadOnly = True
        dgvTipPatCan.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        dgvTipPatCan.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        dgvTipPatCan.RowHeadersVisible = False
        dgvTipPatCan.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dgvTipPatCan.RowTemplate.Height = 26
        dgvTipPatCan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        dgvTipPatCan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        dgvTipPatCan.Size = New System.Drawing.Size(328, 433)
        dgvTipPatCan.TabIndex = 5
        '
        'tipCanPat
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        tipCanPat.DefaultCellStyle = DataGridViewCellStyle20
        tipCanPat.HeaderText = "ABILITAZIONE"
        tipCanPat.Name = "tipCanPat"
        tipCanPat.ReadOnly = True
        tipCanPat.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        tipCanPat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        tipCanPat.Width = 110
        '
        'esaCanLink
        '
        esaCanLink.HeaderText = "valueStatoCan"
        esaCanLink.Name = "esaCanLink"
        esaCanLink.ReadOnly = True
        esaCanLink.Visible = False
        '
        'tipEsamCan
        '
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        tipEsamCan.DefaultCellStyle = DataGridViewCellStyle21
        tipEsamCan.HeaderText = "TIPO ESAME"
        tipEsamCan.Name = "tipEsamCan"
        tipEsamCan.ReadOnly = True
        tipEsamCan.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        tipEsamCan.Width = 130
        '
        'totaleCan
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        totaleCan.DefaultCellStyle = DataGridViewCellStyle22
        totaleCan.HeaderText = "TOTALE"
        totaleCan.Name = "totaleCan"
        totaleCan.ReadOnly = True
        totaleCan.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        totaleCan.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        totaleCan.Width = 66
        '
        'drecuperi
        '
        drecuperi.AllowUserToAddRows = False
        drecuperi.AllowUserToDeleteRows = False
        drecuperi.AllowUserToResizeColumns = False
        drecuperi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        drecuperi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {veAutos, veCodana, veData, veFascia, veEsamin, veProtocollo, veEsito, veTipo, vePat, veSede, veMessaggio})
        drecuperi.Location = New System.Drawing.Point(22, 121)
        drecuperi.Name = "drecuperi"
        drecuperi.RowHeadersVisible = False
        drecuperi.Size = New System.Drawing.Size(1083, 452)
        drecuperi.TabIndex = 72
        drecuperi.Visible = False
        '
        'veAutos
        '
        veAutos.DataPropertyName = "autos"
        veAutos.HeaderText = "autoscuola"
        veAutos.Name = "veAutos"
        '
        'veCodana
        '
        veCodana.HeaderText = "cod ana"
        veCodana.Name = "veCodana"
        '
        'veData
        '
        veData.DataPropertyName = "dataes"
        veData.HeaderText = "data esame"
        veData.Name = "veData"
        veData.Width = 80
        '
        'veFascia
        '
        veFascia.DataPropertyName = "fascia"
        veFascia.HeaderText = "Fascia"
        veFascia.Name = "veFascia"
        veFascia.Width = 30
        '
        'veEsamin
        '
        veEsamin.DataPropertyName = "esaminatore"
        veEsamin.HeaderText = "esaminatore"
        veEsamin.Name = "veEsamin"
        '
        'veProtocollo
        '
        veProtocollo.DataPropertyName = "protocollo"
        veProtocollo.HeaderText = "protocollo"
        veProtocollo.Name = "veProtocollo"
        veProtocollo.Width = 80
        '
        'veEsito
        '
        veEsito.DataPropertyName = "esito"
        veEsito.HeaderText = "esito"
        veEsito.Name = "veEsito"
        veEsito.Width = 30
        '
        'veTipo
        '
        veTipo.DataPropertyName = "tipo"
        veTipo.HeaderText = "tipo"
        veTipo.Name = "veTipo"
        veTipo.Width = 30
        '
        'vePat
        '
        vePat.DataPropertyName = "patente"
        vePat.HeaderText = "pat. rich"
        vePat.Name = "vePat"
        vePat.Width = 30
        '
        'veSede
        '
        veSede.DataPropertyName = "sede"
        veSede.HeaderText = "sede"
        veSede.Name = "veSede"
        '
        'veMessaggio
        '
        veMessaggio.HeaderText = "esito poerazione"
        veMessaggio.Name = "veMessaggio"
        veMessaggio.Width = 350
        '
        'txtdettaglioseduta
        '
        txtdettaglioseduta.Location = New System.Drawing.Point(1180, 388)
        txtdettaglioseduta.Name = "txtdettaglioseduta"
        txtdettaglioseduta.Size = New System.Drawing.Size(274, 295)
        txtdettaglioseduta.TabIndex = 42
        txtdettaglioseduta.Text = ""
        txtdettaglioseduta.Visible = False
        '
        'richModifica
        '
        richModifica.Location = New System.Drawing.Point(1225, 69)
        richModifica.Name = "richModifica"
        richModifica.Size = New System.Drawing.Size(274, 295)
        richModifica.TabIndex = 41
        richModifica.Text = ""
        richModifica.Visible = False
        '
        'cbelencosessioni
        '
        cbelencosessioni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbelencosessioni.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cbelencosessioni.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbelencosessioni.FormattingEnabled = True
        cbelencosessioni.ItemHeight = 17
        cbelencosessioni.Location = New System.Drawing.Point(1180, 364)
        cbelencosessioni.Name = "cbelencosessioni"
        cbelencosessioni.Size = New System.Drawing.Size(183, 25)
        cbelencosessioni.TabIndex = 70
        cbelencosessioni.Visible = False
        '
        'gbNewAutom
        '
        gbNewAutom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        gbNewAutom.Controls.Add(labSecondi2)
        gbNewAutom.Controls.Add(Panel6)
        gbNewAutom.Controls.Add(btnBackNew)
        gbNewAutom.Controls.Add(btnStop)
        gbNewAutom.Controls.Add(labOpincorso)
        gbNewAutom.Controls.Add(pictOp)
        gbNewAutom.Controls.Add(labNominativo)
        gbNewAutom.Controls.Add(Label48)
        gbNewAutom.Controls.Add(labTimer2)
        gbNewAutom.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gbNewAutom.ForeColor = System.Drawing.Color.Yellow
        gbNewAutom.Location = New System.Drawing.Point(34, 54)
        gbNewAutom.Name = "gbNewAutom"
        gbNewAutom.Size = New System.Drawing.Size(1096, 654)
        gbNewAutom.TabIndex = 71
        gbNewAutom.TabStop = False
        gbNewAutom.Text = " Prenotazione Automatica "
        gbNewAutom.Visible = False
        '
        'Panel6
        '
        Panel6.Controls.Add(newDg)
        Panel6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel6.ForeColor = System.Drawing.Color.Black
        Panel6.Location = New System.Drawing.Point(12, 55)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(707, 519)
        Panel6.TabIndex = 52
        '
        'newDg
        '
        newDg.AllowUserToAddRows = False
        newDg.AllowUserToDeleteRows = False
        newDg.AllowUserToResizeColumns = False
        newDg.AllowUserToResizeRows = False
        newDg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        newDg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        newDg.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        newDg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        newDg.ColumnHeadersHeight = 40
        newDg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        newDg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {newDgNom, newDgidcand, newDgCodCand, newDGlingua, newDgaudio, newDgturno, newDgEsito})
        newDg.EnableHeadersVisualStyles = False
        newDg.GridColor = System.Drawing.SystemColors.ControlDarkDark
        newDg.Location = New System.Drawing.Point(4, 11)
        newDg.MultiSelect = False
        newDg.Name = "newDg"
        newDg.ReadOnly = True
        newDg.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        newDg.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        newDg.RowHeadersVisible = False
        newDg.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        newDg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        newDg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        newDg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        newDg.Size = New System.Drawing.Size(702, 495)
        newDg.TabIndex = 51
        '
        'newDgNom
        '
        newDgNom.DataPropertyName = "cognome"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        newDgNom.DefaultCellStyle = DataGridViewCellStyle25
        newDgNom.HeaderText = "Nominativo"
        newDgNom.Name = "newDgNom"
        newDgNom.ReadOnly = True
        newDgNom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        newDgNom.Width = 180
        '
        'newDgidcand
        '
        newDgidcand.DataPropertyName = "idprecandidati"
        newDgidcand.HeaderText = "idcand"
        newDgidcand.Name = "newDgidcand"
        newDgidcand.ReadOnly = True
        newDgidcand.Visible = False
        '
        'newDgCodCand
        '
        newDgCodCand.DataPropertyName = "codice"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        newDgCodCand.DefaultCellStyle = DataGridViewCellStyle26
        newDgCodCand.HeaderText = "Cod. Cand."
        newDgCodCand.Name = "newDgCodCand"
        newDgCodCand.ReadOnly = True
        newDgCodCand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        newDgCodCand.Visible = False
        newDgCodCand.Width = 90
        '
        'newDGlingua
        '
        newDGlingua.DataPropertyName = "lingua"
        newDGlingua.HeaderText = "Lingua"
        newDGlingua.Name = "newDGlingua"
        newDGlingua.ReadOnly = True
        newDGlingua.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'newDgaudio
        '
        newDgaudio.DataPropertyName = "audio"
        newDgaudio.HeaderText = "Audio"
        newDgaudio.Name = "newDgaudio"
        newDgaudio.ReadOnly = True
        newDgaudio.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'newDgturno
        '
        newDgturno.DataPropertyName = "turno"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        newDgturno.DefaultCellStyle = DataGridViewCellStyle27
        newDgturno.HeaderText = "Turno"
        newDgturno.Name = "newDgturno"
        newDgturno.ReadOnly = True
        newDgturno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        newDgturno.Width = 45
        '
        'newDgEsito
        '
        newDgEsito.DataPropertyName = "prenotato"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        newDgEsito.DefaultCellStyle = DataGridViewCellStyle28
        newDgEsito.HeaderText = "Esito operazione"
        newDgEsito.Name = "newDgEsito"
        newDgEsito.ReadOnly = True
        newDgEsito.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        newDgEsito.Width = 260
        '
        'btnBackNew
        '
        btnBackNew.BackColor = System.Drawing.SystemColors.ScrollBar
        btnBackNew.BackgroundImage = My.Resources.Resources.BackP
        btnBackNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnBackNew.CausesValidation = False
        btnBackNew.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnBackNew.FlatAppearance.BorderSize = 3
        btnBackNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnBackNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnBackNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnBackNew.Location = New System.Drawing.Point(7, 581)
        btnBackNew.Margin = New System.Windows.Forms.Padding(0)
        btnBackNew.Name = "btnBackNew"
        btnBackNew.Size = New System.Drawing.Size(67, 67)
        btnBackNew.TabIndex = 31
        btnBackNew.UseVisualStyleBackColor = False
        '
        'btnStop
        '
        btnStop.BackColor = System.Drawing.SystemColors.ScrollBar
        btnStop.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnStop.FlatAppearance.BorderSize = 3
        btnStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnStop.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnStop.ForeColor = System.Drawing.Color.Black
        btnStop.Location = New System.Drawing.Point(813, 349)
        btnStop.Name = "btnStop"
        btnStop.Size = New System.Drawing.Size(202, 53)
        btnStop.TabIndex = 24
        btnStop.Tag = "0"
        btnStop.Text = "INTERROMPI PRENOTAZIONE"
        btnStop.UseVisualStyleBackColor = False
        '
        'labOpincorso
        '
        labOpincorso.BackColor = System.Drawing.Color.Transparent
        labOpincorso.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labOpincorso.Location = New System.Drawing.Point(726, 145)
        labOpincorso.Name = "labOpincorso"
        labOpincorso.Size = New System.Drawing.Size(355, 179)
        labOpincorso.TabIndex = 18
        labOpincorso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pictOp
        '
        pictOp.BackColor = System.Drawing.Color.White
        pictOp.Location = New System.Drawing.Point(853, 417)
        pictOp.Name = "pictOp"
        pictOp.Size = New System.Drawing.Size(113, 81)
        pictOp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        pictOp.TabIndex = 12
        pictOp.TabStop = False
        '
        'labNominativo
        '
        labNominativo.BackColor = System.Drawing.Color.Transparent
        labNominativo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labNominativo.ForeColor = System.Drawing.Color.Yellow
        labNominativo.Location = New System.Drawing.Point(727, 71)
        labNominativo.Name = "labNominativo"
        labNominativo.Size = New System.Drawing.Size(355, 65)
        labNominativo.TabIndex = 6
        labNominativo.Text = "NESSUNO"
        labNominativo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Label48.BackColor = System.Drawing.Color.Transparent
        Label48.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.White
        Label48.Location = New System.Drawing.Point(726, 41)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(355, 30)
        Label48.TabIndex = 0
        Label48.Text = "CANDIDATO DA PRENOTARE"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn1.DataPropertyName = "DataSes"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle29
        DataGridViewTextBoxColumn1.HeaderText = "N°"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.ReadOnly = True
        DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn1.Width = 31
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewTextBoxColumn2.DataPropertyName = "Sel"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle30
        DataGridViewTextBoxColumn2.HeaderText = "AUT."
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.ReadOnly = True
        DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn2.Visible = False
        DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewTextBoxColumn3.DataPropertyName = "Stato"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle31
        DataGridViewTextBoxColumn3.HeaderText = "COGNOME"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.ReadOnly = True
        DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn3.Visible = False
        DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.DataPropertyName = "Stato"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle32
        DataGridViewTextBoxColumn4.HeaderText = "COD. CAND."
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.ReadOnly = True
        DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn4.Visible = False
        DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewTextBoxColumn5.DataPropertyName = "LimitePren"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle33
        DataGridViewTextBoxColumn5.HeaderText = "ESITO TENTATIVO PRENOTAZIONE"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn5.Visible = False
        DataGridViewTextBoxColumn5.Width = 430
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewTextBoxColumn6.DataPropertyName = "Esame"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle34
        DataGridViewTextBoxColumn6.HeaderText = "DATA ESAME"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn6.Visible = False
        DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn7.DataPropertyName = "cognome"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle35
        DataGridViewTextBoxColumn7.HeaderText = "Iniziali Cognome"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.ReadOnly = True
        DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn7.Visible = False
        DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn8.DataPropertyName = "codice"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle36
        DataGridViewTextBoxColumn8.HeaderText = "Codice Candidato"
        DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        DataGridViewTextBoxColumn8.ReadOnly = True
        DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn8.Visible = False
        DataGridViewTextBoxColumn8.Width = 59
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewTextBoxColumn9.DataPropertyName = "lingua"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle37
        DataGridViewTextBoxColumn9.HeaderText = "lingua"
        DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        DataGridViewTextBoxColumn9.ReadOnly = True
        DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn9.Visible = False
        DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewTextBoxColumn10.DataPropertyName = "audio"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle38
        DataGridViewTextBoxColumn10.HeaderText = "audio"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn10.Visible = False
        DataGridViewTextBoxColumn10.Width = 150
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn11.DataPropertyName = "turno"
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle39
        DataGridViewTextBoxColumn11.HeaderText = "turno"
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn11.Visible = False
        DataGridViewTextBoxColumn11.Width = 75
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewTextBoxColumn12.DataPropertyName = "Esame"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle40
        DataGridViewTextBoxColumn12.HeaderText = "OK"
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn12.Visible = False
        DataGridViewTextBoxColumn12.Width = 27
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn13.DataPropertyName = "autosc"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle41
        DataGridViewTextBoxColumn13.HeaderText = "Aut."
        DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        DataGridViewTextBoxColumn13.ReadOnly = True
        DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn13.Visible = False
        DataGridViewTextBoxColumn13.Width = 35
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn14.DataPropertyName = "tipo"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle42
        DataGridViewTextBoxColumn14.HeaderText = "Tipo"
        DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        DataGridViewTextBoxColumn14.ReadOnly = True
        DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn14.Visible = False
        DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn15.DataPropertyName = "data"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle43
        DataGridViewTextBoxColumn15.HeaderText = "Data Ipotetica"
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        DataGridViewTextBoxColumn15.ReadOnly = True
        DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn15.Visible = False
        DataGridViewTextBoxColumn15.Width = 65
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewTextBoxColumn16.DataPropertyName = "aula"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle44

    End Sub
End Class
