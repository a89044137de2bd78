Partial Class iscrCorso
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgPrezzi.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPrezzi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPrezzi.ShowCellErrors = False
        Me.dgPrezzi.Size = New System.Drawing.Size(1000, 239)
        Me.dgPrezzi.StandardTab = True
        Me.dgPrezzi.TabIndex = 0
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDescr.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgDescr.HeaderText = "DESCRIZIONE COSTO"
        Me.dgDescr.Name = "dgDescr"
        Me.dgDescr.ReadOnly = True
        Me.dgDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgDescr.Width = 310
        '
        'dgModi
        '
        Me.dgModi.HeaderText = "modificata"
        Me.dgModi.Name = "dgModi"
        Me.dgModi.ReadOnly = True
        Me.dgModi.Visible = False
        '
        'dgImp
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.dgImp.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgImp.HeaderText = "IMPORTO"
        Me.dgImp.Name = "dgImp"
        Me.dgImp.ReadOnly = True
        Me.dgImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgImp.Width = 110
        '
        'dgMulti
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMulti.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgMulti.HeaderText = "TIPO DI ADDEBITO"
        Me.dgMulti.Name = "dgMulti"
        Me.dgMulti.ReadOnly = True
        Me.dgMulti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgMulti.Width = 310
        '
        'dgCompr
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCompr.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgCompr.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.dgCompr.Name = "dgCompr"
        Me.dgCompr.ReadOnly = True
        Me.dgCompr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgCompr.Width = 260
        '
        'dgIdDett
        '
        Me.dgIdDett.HeaderText = "iddett"
        Me.dgIdDett.Name = "dgIdDett"
        Me.dgIdDett.ReadOnly = True
        Me.dgIdDett.Visible = False
        '
        'btnModPr
        '
        Me.btnModPr.AutoSize = True
        Me.btnModPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnModPr.BackgroundImage = My.Resources.Resources.modifica
        Me.btnModPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnModPr.FlatAppearance.BorderSize = 3
        Me.btnModPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnModPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnModPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModPr.Location = New System.Drawing.Point(838, 378)
        Me.btnModPr.Name = "btnModPr"
        Me.btnModPr.Size = New System.Drawing.Size(81, 81)
        Me.btnModPr.TabIndex = 2
        Me.btnModPr.TabStop = False
        Me.btnModPr.Text = " "
        Me.btnModPr.UseVisualStyleBackColor = False
        '
        'btnDelPr
        '
        Me.btnDelPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnDelPr.BackgroundImage = My.Resources.Resources.divieto
        Me.btnDelPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDelPr.FlatAppearance.BorderSize = 3
        Me.btnDelPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelPr.Location = New System.Drawing.Point(943, 378)
        Me.btnDelPr.Name = "btnDelPr"
        Me.btnDelPr.Size = New System.Drawing.Size(81, 81)
        Me.btnDelPr.TabIndex = 3
        Me.btnDelPr.TabStop = False
        Me.btnDelPr.UseVisualStyleBackColor = False
        '
        'cmbCausaliCod
        '
        Me.cmbCausaliCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausaliCod.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCausaliCod.FormattingEnabled = True
        Me.cmbCausaliCod.Items.AddRange(New Object() {"", "AI", "AG", "CS", "AD", "AC", "AV", "AS"})
        Me.cmbCausaliCod.Location = New System.Drawing.Point(254, 555)
        Me.cmbCausaliCod.Name = "cmbCausaliCod"
        Me.cmbCausaliCod.Size = New System.Drawing.Size(395, 27)
        Me.cmbCausaliCod.TabIndex = 2
        Me.cmbCausaliCod.Visible = False
        '
        'impoold
        '
        Me.impoold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.impoold.Location = New System.Drawing.Point(790, 556)
        Me.impoold.MaxLength = 10
        Me.impoold.Name = "impoold"
        Me.impoold.Size = New System.Drawing.Size(94, 26)
        Me.impoold.TabIndex = 304
        Me.impoold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.impoold.Visible = False
        '
        'txtCausale
        '
        Me.txtCausale.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCausale.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausale.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCausale.Location = New System.Drawing.Point(348, 531)
        Me.txtCausale.LostFocusColor = System.Drawing.Color.White
        Me.txtCausale.MaxLength = 100
        Me.txtCausale.Multiline = True
        Me.txtCausale.Name = "txtCausale"
        Me.txtCausale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCausale.Size = New System.Drawing.Size(395, 83)
        Me.txtCausale.TabIndex = 3
        Me.txtCausale.Visible = False
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Yellow
        Me.Label190.Location = New System.Drawing.Point(42, 503)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(345, 26)
        Me.Label190.TabIndex = 21
        Me.Label190.Text = "EVENTUALI VARIAZIONI"
        '
        'dataaccold
        '
        Me.dataaccold.BackColor = System.Drawing.Color.Transparent
        Me.dataaccold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataaccold.Location = New System.Drawing.Point(790, 514)
        Me.dataaccold.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dataaccold.Name = "dataaccold"
        Me.dataaccold.Size = New System.Drawing.Size(109, 33)
        Me.dataaccold.TabIndex = 62
        Me.dataaccold.Visible = False
        '
        'moti11
        '
        Me.moti11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.moti11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moti11.GotFocusColor = System.Drawing.Color.Yellow
        Me.moti11.Location = New System.Drawing.Point(217, 578)
        Me.moti11.LostFocusColor = System.Drawing.Color.White
        Me.moti11.MaxLength = 60
        Me.moti11.Name = "moti11"
        Me.moti11.Size = New System.Drawing.Size(620, 26)
        Me.moti11.TabIndex = 5
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(42, 550)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(116, 26)
        Me.Label188.TabIndex = 18
        Me.Label188.Text = "IMPORTO "
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(213, 549)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(624, 26)
        Me.Label189.TabIndex = 17
        Me.Label189.Text = "MOTIVO DELLA VARIAZIONE                                                                     "
        '
        'cost11
        '
        Me.cost11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cost11.Location = New System.Drawing.Point(45, 578)
        Me.cost11.MaxLength = 10
        Me.cost11.Name = "cost11"
        Me.cost11.Size = New System.Drawing.Size(103, 26)
        Me.cost11.TabIndex = 4
        Me.cost11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabPrivacy
        '
        Me.tabPrivacy.BackColor = System.Drawing.Color.Navy
        Me.tabPrivacy.Controls.Add(Me.GroupBox3)
        Me.tabPrivacy.Location = New System.Drawing.Point(4, 29)
        Me.tabPrivacy.Name = "tabPrivacy"
        Me.tabPrivacy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrivacy.Size = New System.Drawing.Size(1053, 642)
        Me.tabPrivacy.TabIndex = 8
        Me.tabPrivacy.Text = " Privacy "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnNotaInf)
        Me.GroupBox3.Controls.Add(Me.privCb2no)
        Me.GroupBox3.Controls.Add(Me.privCb2ok)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.privCb1no)
        Me.GroupBox3.Controls.Add(Me.privCb1ok)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1041, 539)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Gestione Privacy "
        '
        'BtnNotaInf
        '
        Me.BtnNotaInf.AutoSize = True
        Me.BtnNotaInf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnNotaInf.BackgroundImage = My.Resources.Resources.privacy
        Me.BtnNotaInf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNotaInf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnNotaInf.FlatAppearance.BorderSize = 3
        Me.BtnNotaInf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnNotaInf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnNotaInf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNotaInf.Location = New System.Drawing.Point(463, 455)
        Me.BtnNotaInf.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnNotaInf.Name = "BtnNotaInf"
        Me.BtnNotaInf.Size = New System.Drawing.Size(180, 74)
        Me.BtnNotaInf.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.BtnNotaInf, "Stampa l'informativa privacy prevista dal 'GDPR'")
        Me.BtnNotaInf.UseVisualStyleBackColor = False
        '
        'privCb2no
        '
        Me.privCb2no.AutoSize = True
        Me.privCb2no.Location = New System.Drawing.Point(445, 308)
        Me.privCb2no.Name = "privCb2no"
        Me.privCb2no.Size = New System.Drawing.Size(217, 32)
        Me.privCb2no.TabIndex = 3
        Me.privCb2no.Text = "Rifiuta il consenso"
        Me.privCb2no.UseVisualStyleBackColor = True
        '
        'privCb2ok
        '
        Me.privCb2ok.AutoSize = True
        Me.privCb2ok.Checked = True
        Me.privCb2ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb2ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb2ok.Location = New System.Drawing.Point(46, 300)
        Me.privCb2ok.Name = "privCb2ok"
        Me.privCb2ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb2ok.TabIndex = 2
        Me.privCb2ok.Text = "Conferisce il consenso"
        Me.privCb2ok.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(42, 240)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(591, 57)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Acconsente all'utillizzo della propria immagine su foto o video da utilizzare su s" & 
    "iti o pagine internet di competenza dell'autoscuola"
        '
        'privCb1no
        '
        Me.privCb1no.AutoSize = True
        Me.privCb1no.Location = New System.Drawing.Point(445, 168)
        Me.privCb1no.Name = "privCb1no"
        Me.privCb1no.Size = New System.Drawing.Size(217, 32)
        Me.privCb1no.TabIndex = 1
        Me.privCb1no.Text = "Rifiuta il consenso"
        Me.privCb1no.UseVisualStyleBackColor = True
        '
        'privCb1ok
        '
        Me.privCb1ok.AutoSize = True
        Me.privCb1ok.Checked = True
        Me.privCb1ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb1ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb1ok.Location = New System.Drawing.Point(46, 160)
        Me.privCb1ok.Name = "privCb1ok"
        Me.privCb1ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb1ok.TabIndex = 0
        Me.privCb1ok.Text = "Conferisce il consenso"
        Me.privCb1ok.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(42, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(448, 26)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "CONSENSO AL TRATTAMENTO DEI DATI"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(42, 105)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(591, 56)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Acconsente di ricevere messaggi di cortesia (ad es. avviso scadenza patente, comu" & 
    "nicazioni riguardo servizi dell'autoscuola o la propria iscrizione)"
        '
        'request
        '
        Me.request.Location = New System.Drawing.Point(706, 30)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(447, 229)
        Me.request.TabIndex = 49
        Me.request.Text = ""
        Me.request.Visible = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.attesa.Controls.Add(Me.Label148)
        Me.attesa.Location = New System.Drawing.Point(355, 127)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(449, 90)
        Me.attesa.TabIndex = 47
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Yellow
        Me.Label148.Location = New System.Drawing.Point(4, 29)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(441, 50)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Attendere ... invio richiesta in corso ..."
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'response
        '
        Me.response.Location = New System.Drawing.Point(713, 335)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(447, 368)
        Me.response.TabIndex = 48
        Me.response.Text = ""
        Me.response.Visible = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "DESCRIZIONE COSTO"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 310
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "modificata"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn3.HeaderText = "IMPORTO"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn4.HeaderText = "TIPO DI ADDEBITO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 310
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn5.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 260
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "iddett"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'txtNote
        '
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(1163, 266)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1016, 50)
        Me.txtNote.TabIndex = 45
        Me.txtNote.Visible = False
        '
        'iscrCorso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1158, 694)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.BASE)
        Me.Controls.Add(Me.response)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "iscrCorso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Corso"
        Me.BASE.ResumeLayout(False)
        Me.schede.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.autoscuola.ResumeLayout(False)
        Me.autoscuola.PerformLayout()
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        Me.GroupScans.ResumeLayout(False)
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupProint.ResumeLayout(False)
        Me.PanADR.ResumeLayout(False)
        Me.PanADR.PerformLayout()
        CType(Me.picRC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panCQC.ResumeLayout(False)
        Me.panCQC.PerformLayout()
        Me.PanRecupero.ResumeLayout(False)
        Me.PanRecupero.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Abilitaz.ResumeLayout(False)
        Me.Abilitaz.PerformLayout()
        Me.GroupPag.ResumeLayout(False)
        Me.panPagopa.ResumeLayout(False)
        Me.panPagopa.PerformLayout()
        Me.PanAbilit.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrivacy.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
