Partial Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label59.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tPatPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatPoss.Location = New System.Drawing.Point(700, 202)
        Me.tPatPoss.LostFocusColor = System.Drawing.Color.White
        Me.tPatPoss.MaxLength = 35
        Me.tPatPoss.Multiline = True
        Me.tPatPoss.Name = "tPatPoss"
        Me.tPatPoss.ReadOnly = True
        Me.tPatPoss.Size = New System.Drawing.Size(316, 56)
        Me.tPatPoss.TabIndex = 3
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Navy
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1053, 639)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "   Scheda Contabile   "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtidvariaz)
        Me.GroupBox1.Controls.Add(Me.btnAddPr)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.btnModPr)
        Me.GroupBox1.Controls.Add(Me.btnEliPr)
        Me.GroupBox1.Controls.Add(Me.impoold)
        Me.GroupBox1.Controls.Add(Me.cmbCausaliCod)
        Me.GroupBox1.Controls.Add(Me.dataaccold)
        Me.GroupBox1.Controls.Add(Me.txtCausale)
        Me.GroupBox1.Controls.Add(Me.Label189)
        Me.GroupBox1.Controls.Add(Me.Label190)
        Me.GroupBox1.Controls.Add(Me.moti11)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.cost11)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1041, 620)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Impostazione Prezzi "
        '
        'txtidvariaz
        '
        Me.txtidvariaz.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidvariaz.Location = New System.Drawing.Point(131, 469)
        Me.txtidvariaz.MaxLength = 10
        Me.txtidvariaz.Name = "txtidvariaz"
        Me.txtidvariaz.Size = New System.Drawing.Size(94, 26)
        Me.txtidvariaz.TabIndex = 311
        Me.txtidvariaz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtidvariaz.Visible = False
        '
        'btnAddPr
        '
        Me.btnAddPr.AutoSize = True
        Me.btnAddPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddPr.BackgroundImage = My.Resources.Resources.add
        Me.btnAddPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAddPr.FlatAppearance.BorderSize = 3
        Me.btnAddPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPr.Location = New System.Drawing.Point(733, 379)
        Me.btnAddPr.Name = "btnAddPr"
        Me.btnAddPr.Size = New System.Drawing.Size(81, 81)
        Me.btnAddPr.TabIndex = 1
        Me.btnAddPr.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.cmbcostrem)
        Me.Panel2.Controls.Add(Me.labTitolo)
        Me.Panel2.Controls.Add(Me.dgPrezzi)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(10, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1020, 313)
        Me.Panel2.TabIndex = 0
        '
        'cmbcostrem
        '
        Me.cmbcostrem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbcostrem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcostrem.FormattingEnabled = True
        Me.cmbcostrem.Location = New System.Drawing.Point(26, 201)
        Me.cmbcostrem.Name = "cmbcostrem"
        Me.cmbcostrem.Size = New System.Drawing.Size(145, 27)
        Me.cmbcostrem.TabIndex = 305
        Me.cmbcostrem.Visible = False
        '
        'labTitolo
        '
        Me.labTitolo.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTitolo.ForeColor = System.Drawing.Color.White
        Me.labTitolo.Location = New System.Drawing.Point(9, 28)
        Me.labTitolo.Name = "labTitolo"
        Me.labTitolo.Size = New System.Drawing.Size(1008, 22)
        Me.labTitolo.TabIndex = 80
        Me.labTitolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgPrezzi
        '
        Me.dgPrezzi.AllowUserToAddRows = False
        Me.dgPrezzi.AllowUserToDeleteRows = False
        Me.dgPrezzi.AllowUserToResizeColumns = False
        Me.dgPrezzi.AllowUserToResizeRows = False
        Me.dgPrezzi.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgPrezzi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgPrezzi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPrezzi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgPrezzi.ColumnHeadersHeight = 35
        Me.dgPrezzi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgPrezzi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgDescr, Me.dgModi, Me.dgImp, Me.dgMulti, Me.dgCompr, Me.dgIdDett})
        Me.dgPrezzi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dgPrezzi.EnableHeadersVisualStyles = False
        Me.dgPrezzi.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgPrezzi.Location = New System.Drawing.Point(10, 69)
        Me.dgPrezzi.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgPrezzi.MultiSelect = False
        Me.dgPrezzi.Name = "dgPrezzi"
        Me.dgPrezzi.ReadOnly = True
        Me.dgPrezzi.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgPrezzi.RowHeadersVisible = False
        Me.dgPrezzi.RowTemplate.Height = 20
        Me.dgPrezzi.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgPrezzi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPrezzi.ShowCellErrors = False
        Me.dgPrezzi.Size = New System.Drawing.Size(1000, 239)
        Me.dgPrezzi.StandardTab = True
        Me.dgPrezzi.TabIndex = 0
        '
        'dgDescr
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDescr.DefaultCellStyle = DataGridViewCellStyle9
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.dgImp.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgImp.HeaderText = "IMPORTO"
        Me.dgImp.Name = "dgImp"
        Me.dgImp.ReadOnly = True
        Me.dgImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgImp.Width = 110
        '
        'dgMulti
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMulti.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgMulti.HeaderText = "TIPO DI ADDEBITO"
        Me.dgMulti.Name = "dgMulti"
        Me.dgMulti.ReadOnly = True
        Me.dgMulti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgMulti.Width = 310
        '
        'dgCompr
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCompr.DefaultCellStyle = DataGridViewCellStyle11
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
        Me.btnModPr.Location = New System.Drawing.Point(838, 379)
        Me.btnModPr.Name = "btnModPr"
        Me.btnModPr.Size = New System.Drawing.Size(81, 81)
        Me.btnModPr.TabIndex = 2
        Me.btnModPr.TabStop = False
        Me.btnModPr.Text = " "
        Me.btnModPr.UseVisualStyleBackColor = False
        '
        'btnEliPr
        '
        Me.btnEliPr.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnEliPr.BackgroundImage = My.Resources.Resources.divieto
        Me.btnEliPr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEliPr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEliPr.FlatAppearance.BorderSize = 3
        Me.btnEliPr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEliPr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnEliPr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliPr.Location = New System.Drawing.Point(943, 379)
        Me.btnEliPr.Name = "btnEliPr"
        Me.btnEliPr.Size = New System.Drawing.Size(81, 81)
        Me.btnEliPr.TabIndex = 3
        Me.btnEliPr.TabStop = False
        Me.btnEliPr.UseVisualStyleBackColor = False
        '
        'impoold
        '
        Me.impoold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.impoold.Location = New System.Drawing.Point(676, 573)
        Me.impoold.Name = "impoold"
        Me.impoold.Size = New System.Drawing.Size(94, 26)
        Me.impoold.TabIndex = 306
        Me.impoold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.impoold.Visible = False
        '
        'cmbCausaliCod
        '
        Me.cmbCausaliCod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCausaliCod.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCausaliCod.FormattingEnabled = True
        Me.cmbCausaliCod.Items.AddRange(New Object() {"", "AI", "AG", "CS", "AD", "AC", "AV", "AS"})
        Me.cmbCausaliCod.Location = New System.Drawing.Point(427, 540)
        Me.cmbCausaliCod.Name = "cmbCausaliCod"
        Me.cmbCausaliCod.Size = New System.Drawing.Size(395, 27)
        Me.cmbCausaliCod.TabIndex = 306
        Me.cmbCausaliCod.Visible = False
        '
        'dataaccold
        '
        Me.dataaccold.BackColor = System.Drawing.Color.Transparent
        Me.dataaccold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataaccold.Location = New System.Drawing.Point(780, 573)
        Me.dataaccold.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dataaccold.Name = "dataaccold"
        Me.dataaccold.Size = New System.Drawing.Size(109, 33)
        Me.dataaccold.TabIndex = 62
        Me.dataaccold.Visible = False
        '
        'txtCausale
        '
        Me.txtCausale.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCausale.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausale.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCausale.Location = New System.Drawing.Point(261, 531)
        Me.txtCausale.LostFocusColor = System.Drawing.Color.White
        Me.txtCausale.MaxLength = 100
        Me.txtCausale.Multiline = True
        Me.txtCausale.Name = "txtCausale"
        Me.txtCausale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCausale.Size = New System.Drawing.Size(395, 83)
        Me.txtCausale.TabIndex = 304
        Me.txtCausale.Visible = False
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(213, 539)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(624, 26)
        Me.Label189.TabIndex = 27
        Me.Label189.Text = "MOTIVO DELLA VARIAZIONE                                                                     "
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Yellow
        Me.Label190.Location = New System.Drawing.Point(42, 492)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(345, 26)
        Me.Label190.TabIndex = 21
        Me.Label190.Text = "EVENTUALI VARIAZIONI"
        '
        'moti11
        '
        Me.moti11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.moti11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moti11.GotFocusColor = System.Drawing.Color.Yellow
        Me.moti11.Location = New System.Drawing.Point(217, 567)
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
        Me.Label188.Location = New System.Drawing.Point(42, 539)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(116, 26)
        Me.Label188.TabIndex = 18
        Me.Label188.Text = "IMPORTO "
        '
        'cost11
        '
        Me.cost11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cost11.Location = New System.Drawing.Point(45, 567)
        Me.cost11.Name = "cost11"
        Me.cost11.Size = New System.Drawing.Size(103, 26)
        Me.cost11.TabIndex = 4
        '
        'tabPrivacy
        '
        Me.tabPrivacy.BackColor = System.Drawing.Color.Navy
        Me.tabPrivacy.Controls.Add(Me.GroupBox3)
        Me.tabPrivacy.Location = New System.Drawing.Point(4, 29)
        Me.tabPrivacy.Name = "tabPrivacy"
        Me.tabPrivacy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrivacy.Size = New System.Drawing.Size(1053, 639)
        Me.tabPrivacy.TabIndex = 7
        Me.tabPrivacy.Text = " Privacy "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnNotaInf)
        Me.GroupBox3.Controls.Add(Me.privCb2no)
        Me.GroupBox3.Controls.Add(Me.privCb2ok)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.privCb1no)
        Me.GroupBox3.Controls.Add(Me.privCb1ok)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label43)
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
        Me.BtnNotaInf.Location = New System.Drawing.Point(465, 455)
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
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(42, 240)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(591, 57)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "Acconsente all'utillizzo della propria immagine su foto o video da utilizzare su s" &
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
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(42, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(448, 26)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "CONSENSO AL TRATTAMENTO DEI DATI"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(42, 105)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(591, 56)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Acconsente di ricevere messaggi di cortesia (ad es. avviso scadenza patente, comun" &
    "icazioni riguardo servizi dell'autoscuola o la propria iscrizione)"
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.attesa.Controls.Add(Me.Label148)
        Me.attesa.Location = New System.Drawing.Point(353, 177)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(448, 90)
        Me.attesa.TabIndex = 48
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
        'txtNote
        '
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(1248, 310)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1015, 50)
        Me.txtNote.TabIndex = 21
        Me.txtNote.Visible = False
        '
        'iscrGUIACC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1155, 694)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.BASE)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "iscrGUIACC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Guida Accompagnata"
        Me.BASE.ResumeLayout(False)
        Me.schede.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupGA.ResumeLayout(False)
        Me.GroupGA.PerformLayout()
        Me.Groupdocum.ResumeLayout(False)
        Me.Groupdocum.PerformLayout()
        Me.autoscuola.ResumeLayout(False)
        Me.autoscuola.PerformLayout()
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        Me.GroupScans.ResumeLayout(False)
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupGuiAcc.ResumeLayout(False)
        Me.GroupGuiAcc.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.panPagopa.ResumeLayout(False)
        Me.panPagopa.PerformLayout()
        Me.Abilitaz.ResumeLayout(False)
        Me.Abilitaz.PerformLayout()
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
