Partial Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NAVIGATOREnew))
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        filtroTipoEsame.FormattingEnabled = True
        filtroTipoEsame.Items.AddRange(New Object() {"TUTTI", "QUIZ  AM   (CICLOMOTORI)", "QUIZ  A/B", "QUIZ  AS    (SEDUTE MISTE)", "QUIZ  S       (PAT. SUPERIORI)"})
        filtroTipoEsame.Location = New System.Drawing.Point(662, 554)
        filtroTipoEsame.Name = "filtroTipoEsame"
        filtroTipoEsame.Size = New System.Drawing.Size(239, 25)
        filtroTipoEsame.TabIndex = 8
        nAula.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        nAula.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        nAula.GotFocusColor = System.Drawing.Color.Yellow
        nAula.Location = New System.Drawing.Point(550, 550)
        nAula.LostFocusColor = System.Drawing.Color.White
        nAula.MaxLength = 5
        nAula.Name = "nAula"
        nAula.Size = New System.Drawing.Size(41, 29)
        nAula.TabIndex = 7
        '
        'labelAula
        '
        labelAula.AutoSize = True
        labelAula.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labelAula.ForeColor = System.Drawing.Color.White
        labelAula.Location = New System.Drawing.Point(464, 555)
        labelAula.Name = "labelAula"
        labelAula.Size = New System.Drawing.Size(80, 24)
        labelAula.TabIndex = 35
        labelAula.Text = "Aula N°"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(604, 503)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(69, 24)
        Label3.TabIndex = 27
        Label3.Text = "Orario"
        '
        'FASCIA
        '
        FASCIA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        FASCIA.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FASCIA.FormattingEnabled = True
        FASCIA.Items.AddRange(New Object() {"TUTTE", "MATT.", "POM."})
        FASCIA.Location = New System.Drawing.Point(681, 500)
        FASCIA.Name = "FASCIA"
        FASCIA.Size = New System.Drawing.Size(81, 27)
        FASCIA.TabIndex = 4
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(210, 505)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(106, 24)
        Label1.TabIndex = 24
        Label1.Text = "Mostra dal"
        '
        'filtroFin
        '
        filtroFin.BackColor = System.Drawing.Color.Transparent
        filtroFin.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        filtroFin.Location = New System.Drawing.Point(482, 500)
        filtroFin.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        filtroFin.Name = "filtroFin"
        filtroFin.Size = New System.Drawing.Size(121, 29)
        filtroFin.TabIndex = 3
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(445, 502)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(26, 24)
        Label2.TabIndex = 25
        Label2.Text = "al"
        '
        'cVediPropri
        '
        cVediPropri.AutoSize = True
        cVediPropri.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cVediPropri.ForeColor = System.Drawing.Color.White
        cVediPropri.Location = New System.Drawing.Point(945, 551)
        cVediPropri.Name = "cVediPropri"
        cVediPropri.Size = New System.Drawing.Size(172, 28)
        cVediPropri.TabIndex = 9
        cVediPropri.Text = "Propri prenotati"
        cVediPropri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        cVediPropri.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Panel1.BackColor = System.Drawing.Color.Transparent
        Panel1.Controls.Add(filtroTipoEsameCod)
        Panel1.Controls.Add(RichTextBox1)
        Panel1.Controls.Add(nessunaseduta)
        Panel1.Controls.Add(EleNominativi)
        Panel1.Controls.Add(EleDateAut)
        Panel1.Controls.Add(EleSedute)
        Panel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel1.ForeColor = System.Drawing.Color.Black
        Panel1.Location = New System.Drawing.Point(4, 39)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(1125, 403)
        Panel1.TabIndex = 0
        '
        'filtroTipoEsameCod
        '
        filtroTipoEsameCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        filtroTipoEsameCod.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        filtroTipoEsameCod.FormattingEnabled = True
        filtroTipoEsameCod.Items.AddRange(New Object() {"", "QUIZ - AM", "QUIZ - B", "QUIZ - AS", "QUIZ - S"})
        filtroTipoEsameCod.Location = New System.Drawing.Point(734, 341)
        filtroTipoEsameCod.Name = "filtroTipoEsameCod"
        filtroTipoEsameCod.Size = New System.Drawing.Size(204, 25)
        filtroTipoEsameCod.TabIndex = 39
        filtroTipoEsameCod.Visible = False
        '
        'RichTextBox1
        '
        RichTextBox1.Location = New System.Drawing.Point(216, 226)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New System.Drawing.Size(453, 167)
        RichTextBox1.TabIndex = 43
        RichTextBox1.Text = ""
        RichTextBox1.Visible = False
        '
        'EleNominativi
        '
        EleNominativi.AllowUserToAddRows = False
        EleNominativi.AllowUserToDeleteRows = False
        EleNominativi.AllowUserToResizeColumns = False
        EleNominativi.AllowUserToResizeRows = False
        EleNominativi.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EleNominativi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EleNominativi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        EleNominativi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        EleNominativi.ColumnHeadersHeight = 40
        EleNominativi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        EleNominativi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {cognAutom, elecandid, CodCan, linguaautom, audioautom, turnoautom, OkCand})
        EleNominativi.EnableHeadersVisualStyles = False
        EleNominativi.GridColor = System.Drawing.SystemColors.ControlDarkDark
        EleNominativi.Location = New System.Drawing.Point(859, 20)
        EleNominativi.MultiSelect = False
        EleNominativi.Name = "EleNominativi"
        EleNominativi.ReadOnly = True
        EleNominativi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        EleNominativi.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        EleNominativi.RowHeadersVisible = False
        EleNominativi.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        EleNominativi.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EleNominativi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        EleNominativi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        EleNominativi.Size = New System.Drawing.Size(263, 379)
        EleNominativi.TabIndex = 2
        EleNominativi.Visible = False
        '
        'cognAutom
        '
        cognAutom.DataPropertyName = "cognome"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        cognAutom.DefaultCellStyle = DataGridViewCellStyle3
        cognAutom.HeaderText = "Cognome"
        cognAutom.Name = "cognAutom"
        cognAutom.ReadOnly = True
        cognAutom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        cognAutom.Width = 170
        '
        'elecandid
        '
        elecandid.DataPropertyName = "idprecandidati"
        elecandid.HeaderText = "idcand"
        elecandid.Name = "elecandid"
        elecandid.ReadOnly = True
        elecandid.Visible = False
        '
        'CodCan
        '
        CodCan.DataPropertyName = "codice"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        CodCan.DefaultCellStyle = DataGridViewCellStyle4
        CodCan.HeaderText = "Cod. Cand."
        CodCan.Name = "CodCan"
        CodCan.ReadOnly = True
        CodCan.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        CodCan.Width = 90
        '
        'linguaautom
        '
        linguaautom.DataPropertyName = "lingua"
        linguaautom.HeaderText = "lingua"
        linguaautom.Name = "linguaautom"
        linguaautom.ReadOnly = True
        linguaautom.Visible = False
        linguaautom.Width = 50
        '
        'audioautom
        '
        audioautom.DataPropertyName = "audio"
        audioautom.HeaderText = "audio"
        audioautom.Name = "audioautom"
        audioautom.ReadOnly = True
        audioautom.Visible = False
        '
        'turnoautom
        '
        turnoautom.DataPropertyName = "turno"
        turnoautom.HeaderText = "turno"
        turnoautom.Name = "turnoautom"
        turnoautom.ReadOnly = True
        turnoautom.Visible = False
        '
        'OkCand
        '
        OkCand.DataPropertyName = "prenotato"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        OkCand.DefaultCellStyle = DataGridViewCellStyle5
        OkCand.HeaderText = "OK"
        OkCand.Name = "OkCand"
        OkCand.ReadOnly = True
        OkCand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        OkCand.Visible = False
        OkCand.Width = 27
        '
        'EleDateAut
        '
        EleDateAut.AllowUserToAddRows = False
        EleDateAut.AllowUserToDeleteRows = False
        EleDateAut.AllowUserToResizeColumns = False
        EleDateAut.AllowUserToResizeRows = False
        EleDateAut.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EleDateAut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        EleDateAut.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        EleDateAut.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        EleDateAut.ColumnHeadersHeight = 40
        EleDateAut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        EleDateAut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {autautoscuola, auttipo, autdata, autaula, Column1, autok, iddateesame})
        EleDateAut.EnableHeadersVisualStyles = False
        EleDateAut.GridColor = System.Drawing.SystemColors.ControlDarkDark
        EleDateAut.Location = New System.Drawing.Point(584, 20)
        EleDateAut.MultiSelect = False
        EleDateAut.Name = "EleDateAut"
        EleDateAut.ReadOnly = True
        EleDateAut.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        EleDateAut.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        EleDateAut.RowHeadersVisible = False
        EleDateAut.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        EleDateAut.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        EleDateAut.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EleDateAut.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        EleDateAut.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        EleDateAut.Size = New System.Drawing.Size(270, 379)
        EleDateAut.TabIndex = 1
        EleDateAut.Visible = False
        '
        'autautoscuola
        '
        autautoscuola.DataPropertyName = "autosc"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        autautoscuola.DefaultCellStyle = DataGridViewCellStyle8
        autautoscuola.HeaderText = "Aut."
        autautoscuola.Name = "autautoscuola"
        autautoscuola.ReadOnly = True
        autautoscuola.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        autautoscuola.Visible = False
        autautoscuola.Width = 35
        '
        'auttipo
        '
        auttipo.DataPropertyName = "tipo"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        auttipo.DefaultCellStyle = DataGridViewCellStyle9
        auttipo.HeaderText = "Tipo Esame"
        auttipo.Name = "auttipo"
        auttipo.ReadOnly = True
        auttipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        auttipo.Width = 95
        '
        'autdata
        '
        autdata.DataPropertyName = "data"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        autdata.DefaultCellStyle = DataGridViewCellStyle10
        autdata.HeaderText = "Data Esame"
        autdata.Name = "autdata"
        autdata.ReadOnly = True
        autdata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        autdata.Width = 85
        '
        'autaula
        '
        autaula.DataPropertyName = "aula"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        autaula.DefaultCellStyle = DataGridViewCellStyle11
        autaula.HeaderText = "Aula"
        autaula.Name = "autaula"
        autaula.ReadOnly = True
        autaula.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        autaula.Width = 38
        '
        'Column1
        '
        Column1.DataPropertyName = "fo"
        Column1.HeaderText = "AM PM"
        Column1.Name = "Column1"
        Column1.ReadOnly = True
        Column1.Width = 39
        '
        'autok
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        autok.DefaultCellStyle = DataGridViewCellStyle12
        autok.HeaderText = "OK"
        autok.Name = "autok"
        autok.ReadOnly = True
        autok.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        autok.Visible = False
        autok.Width = 25
        '
        'iddateesame
        '
        iddateesame.DataPropertyName = "iddateesame"
        iddateesame.HeaderText = "idseduta"
        iddateesame.Name = "iddateesame"
        iddateesame.ReadOnly = True
        iddateesame.Visible = False
        '
        'picOpNP
        '
        picOpNP.BackgroundImage = My.Resources.Resources.checked
        picOpNP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        picOpNP.Location = New System.Drawing.Point(785, 500)
        picOpNP.Name = "picOpNP"
        picOpNP.Size = New System.Drawing.Size(34, 25)
        picOpNP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        picOpNP.TabIndex = 42
        picOpNP.TabStop = False
        picOpNP.Visible = False
        '
        'cNascNonPren
        '
        cNascNonPren.AutoSize = True
        cNascNonPren.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cNascNonPren.ForeColor = System.Drawing.Color.White
        cNascNonPren.Location = New System.Drawing.Point(804, 502)
        cNascNonPren.Name = "cNascNonPren"
        cNascNonPren.Size = New System.Drawing.Size(322, 28)
        cNascNonPren.TabIndex = 5
        cNascNonPren.Text = "Nascondi 'NON PRENOTABILI'"
        cNascNonPren.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        cNascNonPren.UseVisualStyleBackColor = True
        '
        'btnRiepilogo
        '
        btnRiepilogo.BackColor = System.Drawing.SystemColors.ScrollBar
        btnRiepilogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnRiepilogo.CausesValidation = False
        btnRiepilogo.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnRiepilogo.FlatAppearance.BorderSize = 3
        btnRiepilogo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnRiepilogo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnRiepilogo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnRiepilogo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnRiepilogo.ForeColor = System.Drawing.Color.Black
        btnRiepilogo.Image = CType(resources.GetObject("btnRiepilogo.Image"), System.Drawing.Image)
        btnRiepilogo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        btnRiepilogo.Location = New System.Drawing.Point(1015, 606)
        btnRiepilogo.Margin = New System.Windows.Forms.Padding(0)
        btnRiepilogo.Name = "btnRiepilogo"
        btnRiepilogo.Size = New System.Drawing.Size(124, 67)
        btnRiepilogo.TabIndex = 5
        btnRiepilogo.Text = "RIEPILOGO"
        btnRiepilogo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        btnRiepilogo.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Button2.AutoSize = True
        Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Button2.BackgroundImage = My.Resources.Resources._stop
        Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button2.FlatAppearance.BorderSize = 3
        Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button2.Location = New System.Drawing.Point(43, 74)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(87, 78)
        Button2.TabIndex = 27
        ToolTip1.SetToolTip(Button2, "Interrompe la connessione")
        Button2.UseVisualStyleBackColor = False
        '
        'btmedit
        '
        btmedit.BackColor = System.Drawing.SystemColors.ScrollBar
        btmedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btmedit.FlatAppearance.BorderColor = System.Drawing.Color.White
        btmedit.FlatAppearance.BorderSize = 3
        btmedit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btmedit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btmedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btmedit.Image = My.Resources.Resources.modifica
        btmedit.Location = New System.Drawing.Point(579, 452)
        btmedit.Name = "btmedit"
        btmedit.Size = New System.Drawing.Size(85, 85)
        btmedit.TabIndex = 51
        btmedit.Text = " "
        ToolTip1.SetToolTip(btmedit, "Modifica Parametri Prenotazione")
        btmedit.UseVisualStyleBackColor = False
        '
        'btmdel
        '
        btmdel.BackColor = System.Drawing.SystemColors.ScrollBar
        btmdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btmdel.FlatAppearance.BorderColor = System.Drawing.Color.White
        btmdel.FlatAppearance.BorderSize = 3
        btmdel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btmdel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btmdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btmdel.Image = My.Resources.Resources.divieto
        btmdel.Location = New System.Drawing.Point(717, 452)
        btmdel.Name = "btmdel"
        btmdel.Size = New System.Drawing.Size(85, 85)
        btmdel.TabIndex = 50
        ToolTip1.SetToolTip(btmdel, "Elimina il candidato selezionato dalla prentoazione")
        btmdel.UseVisualStyleBackColor = False
        '
        'btmadd
        '
        btmadd.BackColor = System.Drawing.SystemColors.ScrollBar
        btmadd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btmadd.FlatAppearance.BorderColor = System.Drawing.Color.White
        btmadd.FlatAppearance.BorderSize = 3
        btmadd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btmadd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btmadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btmadd.Image = My.Resources.Resources.add
        btmadd.Location = New System.Drawing.Point(441, 451)
        btmadd.Name = "btmadd"
        btmadd.Size = New System.Drawing.Size(85, 85)
        btmadd.TabIndex = 49
        ToolTip1.SetToolTip(btmadd, "Prenota un nuovo candidato")
        btmadd.UseVisualStyleBackColor = False
        '
        'SostCand
        '
        SostCand.BackColor = System.Drawing.SystemColors.ScrollBar
        SostCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SostCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        SostCand.FlatAppearance.BorderSize = 3
        SostCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        SostCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        SostCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SostCand.Image = CType(resources.GetObject("SostCand.Image"), System.Drawing.Image)
        SostCand.Location = New System.Drawing.Point(855, 452)
        SostCand.Name = "SostCand"
        SostCand.Size = New System.Drawing.Size(85, 85)
        SostCand.TabIndex = 52
        ToolTip1.SetToolTip(SostCand, "Sostituisce il candidato selezionato con un altro della stessa autoscuola")
        SostCand.UseVisualStyleBackColor = False
        '
        'BtnStampa
        '
        BtnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        BtnStampa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        BtnStampa.FlatAppearance.BorderColor = System.Drawing.Color.White
        BtnStampa.FlatAppearance.BorderSize = 3
        BtnStampa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        BtnStampa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        BtnStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BtnStampa.Image = My.Resources.Resources.stampante
        BtnStampa.Location = New System.Drawing.Point(993, 451)
        BtnStampa.Name = "BtnStampa"
        BtnStampa.Size = New System.Drawing.Size(85, 85)
        BtnStampa.TabIndex = 54
        ToolTip1.SetToolTip(BtnStampa, "Stampa il Verbale di questa prenotazione")
        BtnStampa.UseVisualStyleBackColor = False
        '
        'CercaCand
        '
        CercaCand.BackColor = System.Drawing.SystemColors.ScrollBar
        CercaCand.BackgroundImage = CType(resources.GetObject("CercaCand.BackgroundImage"), System.Drawing.Image)
        CercaCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CercaCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        CercaCand.FlatAppearance.BorderSize = 3
        CercaCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        CercaCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        CercaCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CercaCand.Location = New System.Drawing.Point(216, 393)
        CercaCand.Margin = New System.Windows.Forms.Padding(0)
        CercaCand.Name = "CercaCand"
        CercaCand.Size = New System.Drawing.Size(68, 68)
        CercaCand.TabIndex = 8
        ToolTip1.SetToolTip(CercaCand, "Ricerca candidato in archivio")
        CercaCand.UseVisualStyleBackColor = False
        '
        'btnAutomatico
        '
        btnAutomatico.BackColor = System.Drawing.SystemColors.ScrollBar
        btnAutomatico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnAutomatico.CausesValidation = False
        btnAutomatico.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnAutomatico.FlatAppearance.BorderSize = 3
        btnAutomatico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnAutomatico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnAutomatico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAutomatico.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnAutomatico.Image = CType(resources.GetObject("btnAutomatico.Image"), System.Drawing.Image)
        btnAutomatico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnAutomatico.Location = New System.Drawing.Point(784, 606)
        btnAutomatico.Margin = New System.Windows.Forms.Padding(0)
        btnAutomatico.Name = "btnAutomatico"
        btnAutomatico.Size = New System.Drawing.Size(196, 67)
        btnAutomatico.TabIndex = 4
        btnAutomatico.Text = "MODALITA' AUTOMATICA"
        btnAutomatico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnAutomatico, "Passa Modalità Automatica")
        btnAutomatico.UseVisualStyleBackColor = False
        '
        'BtnAggiornaDett
        '
        BtnAggiornaDett.BackColor = System.Drawing.SystemColors.ScrollBar
        BtnAggiornaDett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        BtnAggiornaDett.FlatAppearance.BorderColor = System.Drawing.Color.White
        BtnAggiornaDett.FlatAppearance.BorderSize = 3
        BtnAggiornaDett.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        BtnAggiornaDett.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        BtnAggiornaDett.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BtnAggiornaDett.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnAggiornaDett.ForeColor = System.Drawing.Color.Black
        BtnAggiornaDett.Image = My.Resources.Resources.aggiorna
        BtnAggiornaDett.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        BtnAggiornaDett.Location = New System.Drawing.Point(243, 569)
        BtnAggiornaDett.Name = "BtnAggiornaDett"
        BtnAggiornaDett.Size = New System.Drawing.Size(160, 57)
        BtnAggiornaDett.TabIndex = 59
        BtnAggiornaDett.Text = "AGGIORNA DETTAGLIO"
        BtnAggiornaDett.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(BtnAggiornaDett, "Aggiorna il dettaglio di questa seduta")
        BtnAggiornaDett.UseVisualStyleBackColor = False
        '
        'btnCreaElenco
        '
        btnCreaElenco.BackColor = System.Drawing.SystemColors.ScrollBar
        btnCreaElenco.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnCreaElenco.CausesValidation = False
        btnCreaElenco.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnCreaElenco.FlatAppearance.BorderSize = 3
        btnCreaElenco.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnCreaElenco.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnCreaElenco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnCreaElenco.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnCreaElenco.Image = CType(resources.GetObject("btnCreaElenco.Image"), System.Drawing.Image)
        btnCreaElenco.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnCreaElenco.Location = New System.Drawing.Point(575, 607)
        btnCreaElenco.Margin = New System.Windows.Forms.Padding(0)
        btnCreaElenco.Name = "btnCreaElenco"
        btnCreaElenco.Size = New System.Drawing.Size(191, 67)
        btnCreaElenco.TabIndex = 3
        btnCreaElenco.Text = "ELENCHI MODALITA' AUTOMATICA"
        btnCreaElenco.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnCreaElenco, "Gestione elenchi e nominativi Prenotazione Automatica")
        btnCreaElenco.UseVisualStyleBackColor = False
        '
        'btnManuale
        '
        btnManuale.BackColor = System.Drawing.SystemColors.ScrollBar
        btnManuale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnManuale.CausesValidation = False
        btnManuale.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnManuale.FlatAppearance.BorderSize = 3
        btnManuale.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnManuale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnManuale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnManuale.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnManuale.Image = CType(resources.GetObject("btnManuale.Image"), System.Drawing.Image)
        btnManuale.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnManuale.Location = New System.Drawing.Point(784, 606)
        btnManuale.Margin = New System.Windows.Forms.Padding(0)
        btnManuale.Name = "btnManuale"
        btnManuale.Size = New System.Drawing.Size(196, 67)
        btnManuale.TabIndex = 4
        btnManuale.Text = "MODALITA' MANUALE"
        btnManuale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnManuale, "Passa a Modalità Manuale")
        btnManuale.UseVisualStyleBackColor = False
        btnManuale.Visible = False
        '
        'btnPosiziona
        '
        btnPosiziona.AutoSize = True
        btnPosiziona.BackColor = System.Drawing.SystemColors.ScrollBar
        btnPosiziona.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnPosiziona.FlatAppearance.BorderSize = 3
        btnPosiziona.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnPosiziona.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnPosiziona.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnPosiziona.Image = CType(resources.GetObject("btnPosiziona.Image"), System.Drawing.Image)
        btnPosiziona.Location = New System.Drawing.Point(332, 74)
        btnPosiziona.Name = "btnPosiziona"
        btnPosiziona.Size = New System.Drawing.Size(99, 76)
        btnPosiziona.TabIndex = 29
        ToolTip1.SetToolTip(btnPosiziona, "Annulla e riposiziona sull'elenco delle sessioni")
        btnPosiziona.UseVisualStyleBackColor = False
        '
        'btnSituaCand
        '
        btnSituaCand.BackColor = System.Drawing.SystemColors.ScrollBar
        btnSituaCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnSituaCand.CausesValidation = False
        btnSituaCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnSituaCand.FlatAppearance.BorderSize = 3
        btnSituaCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnSituaCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnSituaCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSituaCand.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSituaCand.Image = CType(resources.GetObject("btnSituaCand.Image"), System.Drawing.Image)
        btnSituaCand.Location = New System.Drawing.Point(355, 607)
        btnSituaCand.Margin = New System.Windows.Forms.Padding(0)
        btnSituaCand.Name = "btnSituaCand"
        btnSituaCand.Size = New System.Drawing.Size(185, 67)
        btnSituaCand.TabIndex = 2
        btnSituaCand.Text = "SITUAZIONE ESAMI CANDIDATI"
        btnSituaCand.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        btnSituaCand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(btnSituaCand, "Visualizza i dettagli dei candidati da prenotare e/o prenotati")
        btnSituaCand.UseVisualStyleBackColor = False
        '
        'btnStampaCand
        '
        btnStampaCand.BackColor = System.Drawing.SystemColors.ScrollBar
        btnStampaCand.BackgroundImage = My.Resources.Resources.stampante
        btnStampaCand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnStampaCand.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnStampaCand.FlatAppearance.BorderSize = 3
        btnStampaCand.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnStampaCand.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnStampaCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnStampaCand.Location = New System.Drawing.Point(1037, 579)
        btnStampaCand.Name = "btnStampaCand"
        btnStampaCand.Size = New System.Drawing.Size(85, 85)
        btnStampaCand.TabIndex = 9
        ToolTip1.SetToolTip(btnStampaCand, "Stampa il Verbale di questa prenotazione")
        btnStampaCand.UseVisualStyleBackColor = False
        '
        'btnSitcarica
        '
        btnSitcarica.BackColor = System.Drawing.SystemColors.ScrollBar
        btnSitcarica.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnSitcarica.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnSitcarica.FlatAppearance.BorderSize = 3
        btnSitcarica.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnSitcarica.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnSitcarica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnSitcarica.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnSitcarica.ForeColor = System.Drawing.Color.Black
        btnSitcarica.Image = CType(resources.GetObject("btnSitcarica.Image"), System.Drawing.Image)
        btnSitcarica.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        btnSitcarica.Location = New System.Drawing.Point(983, 61)
        btnSitcarica.Name = "btnSitcarica"
        btnSitcarica.Size = New System.Drawing.Size(133, 48)
        btnSitcarica.TabIndex = 4
        btnSitcarica.Text = "CARICA ELENCO"
        btnSitcarica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(btnSitcarica, "Aggiorna il dettaglio di questa seduta")
        btnSitcarica.UseVisualStyleBackColor = False
        '
        'btnStamaPatenti
        '
        btnStamaPatenti.BackColor = System.Drawing.SystemColors.ScrollBar
        btnStamaPatenti.BackgroundImage = My.Resources.Resources.stampante
        btnStamaPatenti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        btnStamaPatenti.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnStamaPatenti.FlatAppearance.BorderSize = 3
        btnStamaPatenti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnStamaPatenti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnStamaPatenti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnStamaPatenti.Location = New System.Drawing.Point(255, 579)
        btnStamaPatenti.Name = "btnStamaPatenti"
        btnStamaPatenti.Size = New System.Drawing.Size(85, 85)
        btnStamaPatenti.TabIndex = 8
        ToolTip1.SetToolTip(btnStamaPatenti, "Stampa i totali dei candidati per categoria patente")
        btnStamaPatenti.UseVisualStyleBackColor = False
        '
        'CARICAELENCOBUTTON
        '
        CARICAELENCOBUTTON.BackColor = System.Drawing.SystemColors.ScrollBar
        CARICAELENCOBUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        CARICAELENCOBUTTON.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CARICAELENCOBUTTON.ForeColor = System.Drawing.Color.Black
        CARICAELENCOBUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        CARICAELENCOBUTTON.Location = New System.Drawing.Point(453, 603)
        CARICAELENCOBUTTON.Name = "CARICAELENCOBUTTON"
        CARICAELENCOBUTTON.Size = New System.Drawing.Size(167, 43)
        CARICAELENCOBUTTON.TabIndex = 68
        CARICAELENCOBUTTON.Text = "CARICA ELENCO ATTUALI"
        CARICAELENCOBUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(CARICAELENCOBUTTON, "Aggiorna il dettaglio di questa seduta")
        CARICAELENCOBUTTON.UseVisualStyleBackColor = False
        CARICAELENCOBUTTON.Visible = False
        '
        'BtnPrenAut
        '
        BtnPrenAut.BackColor = System.Drawing.SystemColors.ScrollBar
        BtnPrenAut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        BtnPrenAut.FlatAppearance.BorderColor = System.Drawing.Color.White
        BtnPrenAut.FlatAppearance.BorderSize = 3
        BtnPrenAut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        BtnPrenAut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        BtnPrenAut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        BtnPrenAut.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnPrenAut.ForeColor = System.Drawing.Color.Black
        BtnPrenAut.Image = My.Resources.Resources.stampante
        BtnPrenAut.Location = New System.Drawing.Point(3, 450)
        BtnPrenAut.Name = "BtnPrenAut"
        BtnPrenAut.Size = New System.Drawing.Size(301, 65)
        BtnPrenAut.TabIndex = 61
        BtnPrenAut.Text = "ELENCO COMPLETO PRENOTATI AUTOSCUOLE"
        BtnPrenAut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        BtnPrenAut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        ToolTip1.SetToolTip(BtnPrenAut, "Stampa l'elenco completo dei prenotati  di tutte le autoscuole")
        BtnPrenAut.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Button1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.ForeColor = System.Drawing.Color.Black
        Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button1.Location = New System.Drawing.Point(659, 604)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(128, 43)
        Button1.TabIndex = 69
        Button1.Text = "recupera protocolli vecchi"
        Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(Button1, "Aggiorna il dettaglio di questa seduta")
        Button1.UseVisualStyleBackColor = False
        Button1.Visible = False
        '
        'Button3
        '
        Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Button3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button3.ForeColor = System.Drawing.Color.Black
        Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button3.Location = New System.Drawing.Point(851, 588)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(143, 65)
        Button3.TabIndex = 70
        Button3.Text = "recupera richieste esami e le salva"
        Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ToolTip1.SetToolTip(Button3, "Aggiorna il dettaglio di questa seduta")
        Button3.UseVisualStyleBackColor = False
        Button3.Visible = False
        '
        'attesa
        '
        attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        attesa.Controls.Add(pictNavig)
        attesa.Controls.Add(msgattesa)
        attesa.Controls.Add(btnPosiziona)
        attesa.Controls.Add(Button2)
        attesa.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        attesa.Location = New System.Drawing.Point(351, 11)
        attesa.Name = "attesa"
        attesa.Size = New System.Drawing.Size(465, 158)
        attesa.TabIndex = 24
        attesa.TabStop = False
        attesa.Visible = False
        '
        'pictNavig
        '
        pictNavig.BackColor = System.Drawing.Color.White
        pictNavig.Location = New System.Drawing.Point(189, 78)
        pictNavig.Name = "pictNavig"
        pictNavig.Size = New System.Drawing.Size(86, 73)
        pictNavig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        pictNavig.TabIndex = 30
        pictNavig.TabStop = False
        '
        'msgattesa
        '
        msgattesa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        msgattesa.ForeColor = System.Drawing.Color.White
        msgattesa.Location = New System.Drawing.Point(4, 21)
        msgattesa.Name = "msgattesa"
        msgattesa.Size = New System.Drawing.Size(456, 24)
        msgattesa.TabIndex = 25
        msgattesa.Text = "Attendere Caricamento in Corso ......."
        msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dettaglio
        '
        Dettaglio.Controls.Add(Panel2)
        Dettaglio.Font = New System.Drawing.Font("Times New Roman", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dettaglio.ForeColor = System.Drawing.Color.Yellow
        Dettaglio.Location = New System.Drawing.Point(33, 42)
        Dettaglio.Name = "Dettaglio"
        Dettaglio.Size = New System.Drawing.Size(1100, 672)
        Dettaglio.TabIndex = 25
        Dettaglio.TabStop = False
        Dettaglio.Text = " Seduta Esame del "
        Dettaglio.Visible = False
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.Navy
        Panel2.Controls.Add(lSede)
        Panel2.Controls.Add(Label11)
        Panel2.Controls.Add(Label18)
        Panel2.Controls.Add(Label16)
        Panel2.Controls.Add(Panel5)
        Panel2.Controls.Add(lAutosc)
        Panel2.Controls.Add(BtnPrenAut)
        Panel2.Controls.Add(lUfficio)
        Panel2.Controls.Add(lCodseduta)
        Panel2.Controls.Add(BtnAggiornaDett)
        Panel2.Controls.Add(lFasciaesame)
        Panel2.Controls.Add(BtmBackDettaglio)
        Panel2.Controls.Add(lTipoesame)
        Panel2.Controls.Add(lSedeEsame)
        Panel2.Controls.Add(lDataEsame)
        Panel2.Controls.Add(BtnStampa)
        Panel2.Controls.Add(SostCand)
        Panel2.Controls.Add(btmedit)
        Panel2.Controls.Add(btmdel)
        Panel2.Controls.Add(btmadd)
        Panel2.Controls.Add(lAula)
        Panel2.Controls.Add(lOra)
        Panel2.Controls.Add(Label7)
        Panel2.Controls.Add(lTurnoAutosc)
        Panel2.Controls.Add(Label20)
        Panel2.Controls.Add(lTotPosti)
        Panel2.Controls.Add(Label14)
        Panel2.Controls.Add(lTotTurni)
        Panel2.Controls.Add(Label12)
        Panel2.Controls.Add(lTurni)
        Panel2.Controls.Add(Label10)
        Panel2.Controls.Add(lTipo)
        Panel2.Controls.Add(Label8)
        Panel2.Controls.Add(ldata)
        Panel2.Controls.Add(Label6)
        Panel2.Controls.Add(Label5)
        Panel2.Controls.Add(Label4)
        Panel2.Controls.Add(EleCandidati)
        Panel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel2.Location = New System.Drawing.Point(8, 40)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(1083, 622)
        Panel2.TabIndex = 23
        '
        'lSede
        '
        lSede.BackColor = System.Drawing.Color.Transparent
        lSede.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lSede.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        lSede.Location = New System.Drawing.Point(815, 70)
        lSede.Name = "lSede"
        lSede.Size = New System.Drawing.Size(263, 24)
        lSede.TabIndex = 64
        lSede.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label11.Location = New System.Drawing.Point(762, 72)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(47, 21)
        Label11.TabIndex = 63
        Label11.Text = "Sede"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label18.Location = New System.Drawing.Point(391, 72)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(137, 21)
        Label18.TabIndex = 40
        Label18.Text = "Posti Autoscuola"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label16.Location = New System.Drawing.Point(183, 72)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(152, 21)
        Label16.TabIndex = 38
        Label16.Text = "Riservati all'Ufficio"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Panel5.Controls.Add(SchemaTurni)
        Panel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel5.ForeColor = System.Drawing.Color.Black
        Panel5.Location = New System.Drawing.Point(0, 139)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(442, 309)
        Panel5.TabIndex = 62
        '
        'SchemaTurni
        '
        SchemaTurni.AllowUserToAddRows = False
        SchemaTurni.AllowUserToDeleteRows = False
        SchemaTurni.AllowUserToResizeColumns = False
        SchemaTurni.AllowUserToResizeRows = False
        SchemaTurni.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        SchemaTurni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SchemaTurni.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        SchemaTurni.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        SchemaTurni.ColumnHeadersHeight = 40
        SchemaTurni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        SchemaTurni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {sTurno, tOrario, sDurata, sTotTempo, Sliberi, sPrenotati, sResiduo, sPossibili, sUfficio, sTotPr, sStampa})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        SchemaTurni.DefaultCellStyle = DataGridViewCellStyle16
        SchemaTurni.EnableHeadersVisualStyles = False
        SchemaTurni.GridColor = System.Drawing.SystemColors.ControlDarkDark
        SchemaTurni.Location = New System.Drawing.Point(4, 2)
        SchemaTurni.MultiSelect = False
        SchemaTurni.Name = "SchemaTurni"
        SchemaTurni.ReadOnly = True
        SchemaTurni.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        SchemaTurni.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        SchemaTurni.RowHeadersVisible = False
        SchemaTurni.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        SchemaTurni.RowTemplate.Height = 30
        SchemaTurni.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        SchemaTurni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        SchemaTurni.Size = New System.Drawing.Size(427, 303)
        SchemaTurni.TabIndex = 21
        '
        'sTurno
        '
        sTurno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        sTurno.HeaderText = "Turno"
        sTurno.Name = "sTurno"
        sTurno.ReadOnly = True
        sTurno.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        sTurno.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        sTurno.Width = 50
        '
        'tOrario
        '
        tOrario.HeaderText = "Ora Inizio"
        tOrario.Name = "tOrario"
        tOrario.ReadOnly = True
        tOrario.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        tOrario.Visible = False
        tOrario.Width = 60
        '
        'sDurata
        '
        sDurata.HeaderText = "Durata Minuti"
        sDurata.Name = "sDurata"
        sDurata.ReadOnly = True
        sDurata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        sDurata.Visible = False
        sDurata.Width = 60
        '
        'sTotTempo
        '
        sTotTempo.HeaderText = "Totale Minuti"
    End Sub
End Class
