Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(arubafattura))
        '
        ' Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(720, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 19)
        Me.Label14.TabIndex = 81
        Me.Label14.Text = "Q.TA"
        '
        ' Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(16, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 19)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "DESCRIZIONE"
        '
        ' descr
        '
        Me.descr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.descr.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.descr.GotFocusColor = System.Drawing.Color.Yellow
        Me.descr.Location = New System.Drawing.Point(20, 43)
        Me.descr.LostFocusColor = System.Drawing.Color.White
        Me.descr.MaxLength = 255
        Me.descr.Multiline = True
        Me.descr.Name = "descr"
        Me.descr.Size = New System.Drawing.Size(668, 60)
        Me.descr.TabIndex = 0
        '
        ' AliIva
        '
        Me.AliIva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AliIva.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliIva.FormattingEnabled = True
        Me.AliIva.ItemHeight = 17
        Me.AliIva.Items.AddRange(New Object() {"***** SELEZIONA *****"})
        Me.AliIva.Location = New System.Drawing.Point(142, 142)
        Me.AliIva.Name = "AliIva"
        Me.AliIva.Size = New System.Drawing.Size(726, 25)
        Me.AliIva.TabIndex = 6
        '
        '  GroupDettFattura
        '
        Me.GroupDettFattura.BackColor = System.Drawing.Color.Navy
        Me.GroupDettFattura.Controls.Add(Me.Panel2)
        Me.GroupDettFattura.Controls.Add(Me.txtNonImponibile)
        Me.GroupDettFattura.Controls.Add(Me.Label28)
        Me.GroupDettFattura.Controls.Add(Me.totFatt)
        Me.GroupDettFattura.Controls.Add(Me.Label27)
        Me.GroupDettFattura.Controls.Add(Me.txtTotIva)
        Me.GroupDettFattura.Controls.Add(Me.Label26)
        Me.GroupDettFattura.Controls.Add(Me.txtTotImp)
        Me.GroupDettFattura.Controls.Add(Me.Label19)
        Me.GroupDettFattura.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDettFattura.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDettFattura.Location = New System.Drawing.Point(3, 284)
        Me.GroupDettFattura.Name = "GroupDettFattura"
        Me.GroupDettFattura.Size = New System.Drawing.Size(1150, 272)
        Me.GroupDettFattura.TabIndex = 2
        Me.GroupDettFattura.TabStop = False
        Me.GroupDettFattura.Text = "Dettagli Documento "
        '
        ' Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.fatxtut)
        Me.Panel2.Controls.Add(Me.btnModdett)
        Me.Panel2.Controls.Add(Me.btnAddDEtt)
        Me.Panel2.Controls.Add(Me.btndelDett)
        Me.Panel2.Controls.Add(Me.elefatture)
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(4, 29)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1139, 202)
        Me.Panel2.TabIndex = 0
        '
        ' fatxtut
        '
        Me.fatxtut.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatxtut.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatxtut.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatxtut.Location = New System.Drawing.Point(572, 149)
        Me.fatxtut.LostFocusColor = System.Drawing.Color.White
        Me.fatxtut.MaxLength = 60
        Me.fatxtut.Name = "fatxtut"
        Me.fatxtut.ReadOnly = True
        Me.fatxtut.Size = New System.Drawing.Size(104, 25)
        Me.fatxtut.TabIndex = 108
        Me.fatxtut.TabStop = False
        Me.fatxtut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.fatxtut.Visible = False
        '
        ' btnModdett
        '
        Me.btnModdett.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnModdett.BackgroundImage = My.Resources.Resources.modifica
        Me.btnModdett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModdett.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnModdett.FlatAppearance.BorderSize = 3
        Me.btnModdett.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnModdett.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnModdett.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModdett.Location = New System.Drawing.Point(1073, 73)
        Me.btnModdett.Margin = New System.Windows.Forms.Padding(0)
        Me.btnModdett.Name = "btnModdett"
        Me.btnModdett.Size = New System.Drawing.Size(60, 60)
        Me.btnModdett.TabIndex = 2
        Me.btnModdett.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnModdett, "Modifica il dettaglio selezionato")
        Me.btnModdett.UseVisualStyleBackColor = False
        '
        ' btnAddDEtt
        '
        Me.btnAddDEtt.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddDEtt.BackgroundImage = My.Resources.Resources.add
        Me.btnAddDEtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddDEtt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAddDEtt.FlatAppearance.BorderSize = 3
        Me.btnAddDEtt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddDEtt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddDEtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddDEtt.Location = New System.Drawing.Point(1073, 9)
        Me.btnAddDEtt.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAddDEtt.Name = "btnAddDEtt"
        Me.btnAddDEtt.Size = New System.Drawing.Size(60, 60)
        Me.btnAddDEtt.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnAddDEtt, "Aggiunge un nuovo dettaglio in fattura")
        Me.btnAddDEtt.UseVisualStyleBackColor = False
        '
        ' btndelDett
        '
        Me.btndelDett.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btndelDett.BackgroundImage = My.Resources.Resources.divieto
        Me.btndelDett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btndelDett.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btndelDett.FlatAppearance.BorderSize = 3
        Me.btndelDett.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btndelDett.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btndelDett.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndelDett.Location = New System.Drawing.Point(1074, 137)
        Me.btndelDett.Margin = New System.Windows.Forms.Padding(0)
        Me.btndelDett.Name = "btndelDett"
        Me.btndelDett.Size = New System.Drawing.Size(60, 60)
        Me.btndelDett.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btndelDett, "Elimina dalla fattura il dettaglio selezionato")
        Me.btndelDett.UseVisualStyleBackColor = False
        '
        ' elefatture
        '
        Me.elefatture.AllowUserToAddRows = False
        Me.elefatture.AllowUserToDeleteRows = False
        Me.elefatture.AllowUserToResizeColumns = False
        Me.elefatture.AllowUserToResizeRows = False
        Me.elefatture.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.elefatture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.elefatture.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.elefatture.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.elefatture.ColumnHeadersHeight = 30
        Me.elefatture.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.elefatture.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elenumero, Me.eleCodTipo, Me.eleCodVal, Me.eleiddett, Me.eledescrizione, Me.eleqta, Me.eleprezzo, Me.elesconto, Me.eleimpotot, Me.ELEIVACOD, Me.eleiva, Me.eletotiva, Me.ELESIGLAAE, Me.eleritenuta})
        Me.elefatture.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.elefatture.EnableHeadersVisualStyles = False
        Me.elefatture.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.elefatture.Location = New System.Drawing.Point(12, 9)
        Me.elefatture.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.elefatture.MultiSelect = False
        Me.elefatture.Name = "elefatture"
        Me.elefatture.ReadOnly = True
        Me.elefatture.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.elefatture.RowHeadersVisible = False
        Me.elefatture.RowTemplate.Height = 20
        Me.elefatture.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elefatture.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.elefatture.ShowCellErrors = False
        Me.elefatture.Size = New System.Drawing.Size(1046, 188)
        Me.elefatture.StandardTab = True
        Me.elefatture.TabIndex = 0
        '
        ' elenumero
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elenumero.DefaultCellStyle = DataGridViewCellStyle2
        Me.elenumero.HeaderText = "N°"
        Me.elenumero.Name = "elenumero"
        Me.elenumero.ReadOnly = True
        Me.elenumero.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenumero.Width = 30
        '
        ' eleCodTipo
        '
        Me.eleCodTipo.HeaderText = "Cod. Tipo Art."
        Me.eleCodTipo.Name = "eleCodTipo"
        Me.eleCodTipo.ReadOnly = True
        Me.eleCodTipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleCodTipo.Visible = False
        '
        ' eleCodVal
        '
        Me.eleCodVal.HeaderText = "Codice Valore"
        Me.eleCodVal.Name = "eleCodVal"
        Me.eleCodVal.ReadOnly = True
        Me.eleCodVal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleCodVal.Visible = False
        '
        ' eleiddett
        '
        Me.eleiddett.HeaderText = "codice"
        Me.eleiddett.Name = "eleiddett"
        Me.eleiddett.ReadOnly = True
        Me.eleiddett.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleiddett.Visible = False
        '
        ' eledescrizione
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eledescrizione.DefaultCellStyle = DataGridViewCellStyle3
        Me.eledescrizione.HeaderText = "Descrizione"
        Me.eledescrizione.Name = "eledescrizione"
        Me.eledescrizione.ReadOnly = True
        Me.eledescrizione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eledescrizione.Width = 460
        '
        ' eleqta
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.NullValue = Nothing
        Me.eleqta.DefaultCellStyle = DataGridViewCellStyle4
        Me.eleqta.HeaderText = "Q.ta"
        Me.eleqta.Name = "eleqta"
        Me.eleqta.ReadOnly = True
        Me.eleqta.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleqta.Width = 50
        '
        ' eleprezzo
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.NullValue = Nothing
        Me.eleprezzo.DefaultCellStyle = DataGridViewCellStyle5
        Me.eleprezzo.HeaderText = "Imp. Unitario"
        Me.eleprezzo.Name = "eleprezzo"
        Me.eleprezzo.ReadOnly = True
        Me.eleprezzo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        ' elesconto
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.elesconto.DefaultCellStyle = DataGridViewCellStyle6
        Me.elesconto.HeaderText = "Sconto"
        Me.elesconto.Name = "elesconto"
        Me.elesconto.ReadOnly = True
        Me.elesconto.Width = 70
        '
        ' eleimpotot
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.NullValue = Nothing
        Me.eleimpotot.DefaultCellStyle = DataGridViewCellStyle7
        Me.eleimpotot.HeaderText = "Importo Totale"
        Me.eleimpotot.Name = "eleimpotot"
        Me.eleimpotot.ReadOnly = True
        Me.eleimpotot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleimpotot.Width = 115
        '
        ' ELEIVACOD
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ELEIVACOD.DefaultCellStyle = DataGridViewCellStyle8
        Me.ELEIVACOD.HeaderText = "Cod. IVA"
        Me.ELEIVACOD.Name = "ELEIVACOD"
        Me.ELEIVACOD.ReadOnly = True
        Me.ELEIVACOD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ELEIVACOD.Width = 70
        '
        ' eleiva
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleiva.DefaultCellStyle = DataGridViewCellStyle9
        Me.eleiva.HeaderText = "Aliq. IVA"
        Me.eleiva.Name = "eleiva"
        Me.eleiva.ReadOnly = True
        Me.eleiva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleiva.Width = 70
        '
        ' eletotiva
        '
        Me.eletotiva.HeaderText = "totiva"
        Me.eletotiva.Name = "eletotiva"
        Me.eletotiva.ReadOnly = True
        Me.eletotiva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eletotiva.Visible = False
        '
        ' ELESIGLAAE
        '
        Me.ELESIGLAAE.HeaderText = "SIGLAAE"
        Me.ELESIGLAAE.Name = "ELESIGLAAE"
        Me.ELESIGLAAE.ReadOnly = True
        Me.ELESIGLAAE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ELESIGLAAE.Visible = False
        '
        ' eleritenuta
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.eleritenuta.DefaultCellStyle = DataGridViewCellStyle10
        Me.eleritenuta.HeaderText = "Ritenuta"
        Me.eleritenuta.Name = "eleritenuta"
        Me.eleritenuta.ReadOnly = True
        Me.eleritenuta.Width = 60
        '
        ' txtNonImponibile
        '
        Me.txtNonImponibile.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNonImponibile.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNonImponibile.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNonImponibile.Location = New System.Drawing.Point(199, 236)
        Me.txtNonImponibile.LostFocusColor = System.Drawing.Color.White
        Me.txtNonImponibile.MaxLength = 60
        Me.txtNonImponibile.Name = "txtNonImponibile"
        Me.txtNonImponibile.ReadOnly = True
        Me.txtNonImponibile.Size = New System.Drawing.Size(104, 25)
        Me.txtNonImponibile.TabIndex = 1
        Me.txtNonImponibile.TabStop = False
        Me.txtNonImponibile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        ' Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(17, 242)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(176, 22)
        Me.Label28.TabIndex = 107
        Me.Label28.Text = "NON IMPONIBILE"
        '
        ' totFatt
        '
        Me.totFatt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.totFatt.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totFatt.GotFocusColor = System.Drawing.Color.Yellow
        Me.totFatt.Location = New System.Drawing.Point(911, 236)
        Me.totFatt.LostFocusColor = System.Drawing.Color.White
        Me.totFatt.MaxLength = 60
        Me.totFatt.Name = "totFatt"
        Me.totFatt.ReadOnly = True
        Me.totFatt.Size = New System.Drawing.Size(148, 25)
        Me.totFatt.TabIndex = 4
        Me.totFatt.TabStop = False
        Me.totFatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        ' Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(817, 242)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 22)
        Me.Label27.TabIndex = 105
        Me.Label27.Text = "TOTALE"
        '
        ' txtTotIva
        '
        Me.txtTotIva.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotIva.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotIva.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTotIva.Location = New System.Drawing.Point(693, 236)
        Me.txtTotIva.LostFocusColor = System.Drawing.Color.White
        Me.txtTotIva.MaxLength = 60
        Me.txtTotIva.Name = "txtTotIva"
        Me.txtTotIva.ReadOnly = True
        Me.txtTotIva.Size = New System.Drawing.Size(104, 25)
        Me.txtTotIva.TabIndex = 3
        Me.txtTotIva.TabStop = False
        Me.txtTotIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        ' Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(581, 242)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 22)
        Me.Label26.TabIndex = 103
        Me.Label26.Text = "TOT. I.V.A."
        '
        ' txtTotImp
        '
        Me.txtTotImp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTotImp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotImp.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTotImp.Location = New System.Drawing.Point(459, 236)
        Me.txtTotImp.LostFocusColor = System.Drawing.Color.White
        Me.txtTotImp.MaxLength = 60
        Me.txtTotImp.Name = "txtTotImp"
        Me.txtTotImp.ReadOnly = True
        Me.txtTotImp.Size = New System.Drawing.Size(104, 25)
        Me.txtTotImp.TabIndex = 2
        Me.txtTotImp.TabStop = False
        Me.txtTotImp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        ' Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(323, 242)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 22)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "IMPONIBILE"
        '
        ' groupIntesta
        '
        Me.groupIntesta.BackColor = System.Drawing.Color.Navy
        Me.groupIntesta.Controls.Add(Me.codricercafattura)
        Me.groupIntesta.Controls.Add(Me.PanGen)
        Me.groupIntesta.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupIntesta.ForeColor = System.Drawing.Color.Yellow
        Me.groupIntesta.Location = New System.Drawing.Point(2, -2)
        Me.groupIntesta.Name = "groupIntesta"
        Me.groupIntesta.Size = New System.Drawing.Size(1150, 137)
        Me.groupIntesta.TabIndex = 0
        Me.groupIntesta.TabStop = False
        Me.groupIntesta.Text = " Dati Cliente"
        '
        ' codricercafattura
        '
        Me.codricercafattura.AutoSize = True
        Me.codricercafattura.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codricercafattura.ForeColor = System.Drawing.Color.White
        Me.codricercafattura.Location = New System.Drawing.Point(1019, 17)
        Me.codricercafattura.Name = "codricercafattura"
        Me.codricercafattura.Size = New System.Drawing.Size(17, 19)
        Me.codricercafattura.TabIndex = 82
        Me.codricercafattura.Text = "0"
        Me.codricercafattura.Visible = False
        '
        ' PanGen
        '
        Me.PanGen.Controls.Add(Me.labchiamante)
        Me.PanGen.Controls.Add(Me.pec)
        Me.PanGen.Controls.Add(Me.coddest)
        Me.PanGen.Controls.Add(Me.Label29)
        Me.PanGen.Controls.Add(Me.Label51)
        Me.PanGen.Controls.Add(Me.cmbTipoIntes)
        Me.PanGen.Controls.Add(Me.Label25)
        Me.PanGen.Controls.Add(Me.tipoCliente)
        Me.PanGen.Controls.Add(Me.prov)
        Me.PanGen.Controls.Add(Me.codfisc)
        Me.PanGen.Controls.Add(Me.Label9)
        Me.PanGen.Controls.Add(Me.Label11)
        Me.PanGen.Controls.Add(Me.Label10)
        Me.PanGen.Controls.Add(Me.piva)
        Me.PanGen.Controls.Add(Me.cap)
        Me.PanGen.Controls.Add(Me.Label21)
        Me.PanGen.Controls.Add(Me.Label8)
        Me.PanGen.Controls.Add(Me.Label6)
        Me.PanGen.Controls.Add(Me.citta)
        Me.PanGen.Controls.Add(Me.indicompleto)
        Me.PanGen.Controls.Add(Me.Label7)
        Me.PanGen.Controls.Add(Me.panNominativo)
        Me.PanGen.Controls.Add(Me.panDitt)
        Me.PanGen.Location = New System.Drawing.Point(7, 27)
        Me.PanGen.Name = "PanGen"
        Me.PanGen.Size = New System.Drawing.Size(1137, 107)
        Me.PanGen.TabIndex = 0
        '
        ' labchiamante
        '
        Me.labchiamante.AutoSize = True
        Me.labchiamante.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labchiamante.ForeColor = System.Drawing.Color.White
        Me.labchiamante.Location = New System.Drawing.Point(92, 8)
        Me.labchiamante.Name = "labchiamante"
        Me.labchiamante.Size = New System.Drawing.Size(0, 15)
        Me.labchiamante.TabIndex = 83
        Me.labchiamante.Visible = False
        '
        ' pec
        '
        Me.pec.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pec.GotFocusColor = System.Drawing.Color.Yellow
        Me.pec.Location = New System.Drawing.Point(831, 80)
        Me.pec.LostFocusColor = System.Drawing.Color.White
        Me.pec.MaxLength = 256
        Me.pec.Name = "pec"
        Me.pec.Size = New System.Drawing.Size(300, 22)
        Me.pec.TabIndex = 10
        '
        ' coddest
        '
        Me.coddest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.coddest.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coddest.GotFocusColor = System.Drawing.Color.Yellow
        Me.coddest.Location = New System.Drawing.Point(1031, 26)
        Me.coddest.LostFocusColor = System.Drawing.Color.White
        Me.coddest.MaxLength = 7
        Me.coddest.Name = "coddest"
        Me.coddest.Size = New System.Drawing.Size(97, 22)
        Me.coddest.TabIndex = 5
        Me.coddest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        ' Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(830, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(132, 15)
        Me.Label29.TabIndex = 97
        Me.Label29.Text = "POSTA CERTIFICATA"
        '
        ' Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(220, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 15)
        Me.Label51.TabIndex = 93
        Me.Label51.Text = "CLIENTE"
        '
        ' cmbTipoIntes
        '
        Me.cmbTipoIntes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoIntes.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoIntes.FormattingEnabled = True
        Me.cmbTipoIntes.ItemHeight = 15
        Me.cmbTipoIntes.Items.AddRange(New Object() {"COGNOME E NOME", "DENOMINAZIONE"})
        Me.cmbTipoIntes.Location = New System.Drawing.Point(220, 26)
        Me.cmbTipoIntes.Name = "cmbTipoIntes"
        Me.cmbTipoIntes.Size = New System.Drawing.Size(144, 23)
        Me.cmbTipoIntes.TabIndex = 1
        '
        ' Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(1028, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 15)
        Me.Label25.TabIndex = 99
        Me.Label25.Text = "COD. UNIVOCO"
        '
        ' tipoCliente
        '
        Me.tipoCliente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipoCliente.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipoCliente.FormattingEnabled = True
        Me.tipoCliente.ItemHeight = 15
        Me.tipoCliente.Items.AddRange(New Object() {"SOGGETTO PRIVATO", "PUBBL. AMMINISTRAZIONE"})
        Me.tipoCliente.Location = New System.Drawing.Point(12, 26)
        Me.tipoCliente.Name = "tipoCliente"
        Me.tipoCliente.Size = New System.Drawing.Size(191, 23)
        Me.tipoCliente.TabIndex = 0
        '
        ' prov
        '
        Me.prov.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.prov.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prov.GotFocusColor = System.Drawing.Color.Yellow
        Me.prov.Location = New System.Drawing.Point(757, 80)
        Me.prov.LostFocusColor = System.Drawing.Color.White
        Me.prov.MaxLength = 2
        Me.prov.Name = "prov"
        Me.prov.Size = New System.Drawing.Size(50, 22)
        Me.prov.TabIndex = 9
        '
        ' codfisc
        '
        Me.codfisc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codfisc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codfisc.GotFocusColor = System.Drawing.Color.Yellow
        Me.codfisc.Location = New System.Drawing.Point(879, 26)
        Me.codfisc.LostFocusColor = System.Drawing.Color.White
        Me.codfisc.MaxLength = 16
        Me.codfisc.Name = "codfisc"
        Me.codfisc.Size = New System.Drawing.Size(139, 22)
        Me.codfisc.TabIndex = 4
        '
        ' Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(755, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 15)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "PROV."
        '
        ' Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(765, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 15)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "PARTITA IVA"
        '
        ' Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(876, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 15)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "CODICE FISCALE"
        '
        ' piva
        '
        Me.piva.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.piva.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.piva.GotFocusColor = System.Drawing.Color.Yellow
        Me.piva.Location = New System.Drawing.Point(768, 26)
        Me.piva.LostFocusColor = System.Drawing.Color.White
        Me.piva.MaxLength = 11
        Me.piva.Name = "piva"
        Me.piva.Size = New System.Drawing.Size(93, 22)
        Me.piva.TabIndex = 3
        '
        ' cap
        '
        Me.cap.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cap.GotFocusColor = System.Drawing.Color.Yellow
        Me.cap.Location = New System.Drawing.Point(659, 80)
        Me.cap.LostFocusColor = System.Drawing.Color.White
        Me.cap.MaxLength = 5
        Me.cap.Name = "cap"
        Me.cap.Size = New System.Drawing.Size(74, 22)
        Me.cap.TabIndex = 8
        '
        ' Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(9, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 15)
        Me.Label21.TabIndex = 91
        Me.Label21.Text = "TIPOLOGIA"
        '
        ' Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(657, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 15)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "C.A.P."
        '
        ' Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(10, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 15)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "INDIRIZZO COMPLETO"
        '
        ' citta
        '
        Me.citta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.citta.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citta.GotFocusColor = System.Drawing.Color.Yellow
        Me.citta.Location = New System.Drawing.Point(420, 80)
        Me.citta.LostFocusColor = System.Drawing.Color.White
        Me.citta.MaxLength = 60
        Me.citta.Name = "citta"
        Me.citta.Size = New System.Drawing.Size(217, 22)
        Me.citta.TabIndex = 7
        '
        ' indicompleto
        '
        Me.indicompleto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.indicompleto.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indicompleto.GotFocusColor = System.Drawing.Color.Yellow
        Me.indicompleto.Location = New System.Drawing.Point(10, 80)
        Me.indicompleto.LostFocusColor = System.Drawing.Color.White
        Me.indicompleto.MaxLength = 60
        Me.indicompleto.Name = "indicompleto"
        Me.indicompleto.Size = New System.Drawing.Size(387, 22)
        Me.indicompleto.TabIndex = 6
        '
        ' Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(417, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 15)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "LOCALITA'"
        '
        ' panNominativo
        '
        Me.panNominativo.Controls.Add(Me.Label22)
        Me.panNominativo.Controls.Add(Me.cognome)
        Me.panNominativo.Controls.Add(Me.nome)
        Me.panNominativo.Controls.Add(Me.Label23)
        Me.panNominativo.Controls.Add(Me.BTMRECU)
        Me.panNominativo.Location = New System.Drawing.Point(377, 4)
        Me.panNominativo.Name = "panNominativo"
        Me.panNominativo.Size = New System.Drawing.Size(370, 55)
        Me.panNominativo.TabIndex = 2
        '
        ' Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(0, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 15)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "COGNOME"
        '
        ' cognome
        '
        Me.cognome.BackColor = System.Drawing.Color.White
        Me.cognome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cognome.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cognome.GotFocusColor = System.Drawing.Color.Yellow
        Me.cognome.Location = New System.Drawing.Point(1, 23)
        Me.cognome.LostFocusColor = System.Drawing.Color.White
        Me.cognome.MaxLength = 60
        Me.cognome.Name = "cognome"
        Me.cognome.Size = New System.Drawing.Size(140, 22)
        Me.cognome.TabIndex = 0
        '
        ' nome
        '
        Me.nome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nome.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nome.GotFocusColor = System.Drawing.Color.Yellow
        Me.nome.Location = New System.Drawing.Point(154, 23)
        Me.nome.LostFocusColor = System.Drawing.Color.White
        Me.nome.MaxLength = 60
        Me.nome.Name = "nome"
        Me.nome.Size = New System.Drawing.Size(140, 22)
        Me.nome.TabIndex = 1
        '
        ' Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(151, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 15)
        Me.Label23.TabIndex = 95
        Me.Label23.Text = "NOME"
        '
        ' BTMRECU
        '
        Me.BTMRECU.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BTMRECU.BackgroundImage = My.Resources.Resources.cercaomo
        Me.BTMRECU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTMRECU.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BTMRECU.FlatAppearance.BorderSize = 3
        Me.BTMRECU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTMRECU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BTMRECU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTMRECU.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTMRECU.ForeColor = System.Drawing.Color.Black
        Me.BTMRECU.Location = New System.Drawing.Point(302, 16)
        Me.BTMRECU.Name = "BTMRECU"
        Me.BTMRECU.Size = New System.Drawing.Size(48, 29)
        Me.BTMRECU.TabIndex = 2
        Me.BTMRECU.UseVisualStyleBackColor = False
        '
        ' panDitt
        '
        Me.panDitt.Controls.Add(Me.Label5)
        Me.panDitt.Controls.Add(Me.denom)
        Me.panDitt.Location = New System.Drawing.Point(380, 0)
        Me.panDitt.Name = "panDitt"
        Me.panDitt.Size = New System.Drawing.Size(364, 55)
        Me.panDitt.TabIndex = 2
        '
        ' Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 15)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "RAGIONE SOCIALE"
        '
        ' denom
        '
        Me.denom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.denom.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.denom.GotFocusColor = System.Drawing.Color.Yellow
        Me.denom.Location = New System.Drawing.Point(-1, 27)
        Me.denom.LostFocusColor = System.Drawing.Color.White
        Me.denom.MaxLength = 80
        Me.denom.Name = "denom"
        Me.denom.Size = New System.Drawing.Size(351, 22)
        Me.denom.TabIndex = 0
        '
        '  codautos2
        '
        Me.codautos2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos2.FormattingEnabled = True
        Me.codautos2.ItemHeight = 19
        Me.codautos2.Location = New System.Drawing.Point(1244, 6)
        Me.codautos2.Name = "codautos2"
        Me.codautos2.Size = New System.Drawing.Size(66, 27)
        Me.codautos2.TabIndex = 85
        Me.codautos2.Visible = False
        '
        '  partiteiva
        '
        Me.partiteiva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.partiteiva.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partiteiva.FormattingEnabled = True
        Me.partiteiva.ItemHeight = 19
        Me.partiteiva.Location = New System.Drawing.Point(1100, 3)
        Me.partiteiva.Name = "partiteiva"
        Me.partiteiva.Size = New System.Drawing.Size(123, 27)
        Me.partiteiva.TabIndex = 87
        Me.partiteiva.Visible = False
        '
        ' panFE
        '
        Me.panFE.BackColor = System.Drawing.Color.DarkGray
        Me.panFE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panFE.Controls.Add(Me.Label45)
        Me.panFE.Controls.Add(Me.Label47)
        Me.panFE.Controls.Add(Me.txtProgr)
        Me.panFE.Controls.Add(Me.Label46)
        Me.panFE.Controls.Add(Me.txtNomeSdI)
        Me.panFE.Controls.Add(Me.Button4)
        Me.panFE.Controls.Add(Me.Label40)
        Me.panFE.Controls.Add(Me.txtEsito)
        Me.panFE.Controls.Add(Me.txtDataInvio)
        Me.panFE.Controls.Add(Me.Label44)
        Me.panFE.Controls.Add(Me.txtStato)
        Me.panFE.Location = New System.Drawing.Point(3, 556)
        Me.panFE.Name = "panFE"
        Me.panFE.Size = New System.Drawing.Size(1150, 57)
        Me.panFE.TabIndex = 3
        '
        ' Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(896, 1)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(185, 22)
        Me.Label45.TabIndex = 124
        Me.Label45.Text = "DATA STATO"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(441, 1)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(279, 22)
        Me.Label47.TabIndex = 123
        Me.Label47.Text = "NOME DEL FILE NEL SdI"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' txtProgr
        '
        Me.txtProgr.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgr.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtProgr.Location = New System.Drawing.Point(727, 24)
        Me.txtProgr.LostFocusColor = System.Drawing.Color.White
        Me.txtProgr.MaxLength = 60
        Me.txtProgr.Name = "txtProgr"
        Me.txtProgr.ReadOnly = True
        Me.txtProgr.Size = New System.Drawing.Size(164, 29)
        Me.txtProgr.TabIndex = 122
        Me.txtProgr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        ' Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(725, 1)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(171, 22)
        Me.Label46.TabIndex = 121
        Me.Label46.Text = "IDENTIFICATIVO"
        '
        ' txtNomeSdI
        '
        Me.txtNomeSdI.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeSdI.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNomeSdI.Location = New System.Drawing.Point(441, 24)
        Me.txtNomeSdI.LostFocusColor = System.Drawing.Color.White
        Me.txtNomeSdI.MaxLength = 60
        Me.txtNomeSdI.Name = "txtNomeSdI"
        Me.txtNomeSdI.ReadOnly = True
        Me.txtNomeSdI.Size = New System.Drawing.Size(280, 29)
        Me.txtNomeSdI.TabIndex = 120
        Me.txtNomeSdI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        ' Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.BackgroundImage = My.Resources.Resources.aggiorna
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 3
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(1086, 14)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 39)
        Me.Button4.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button4, "Aggiorna i dati Fattua dal SdI")
        Me.Button4.UseVisualStyleBackColor = False
        '
        ' Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(5, 1)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(236, 22)
        Me.Label40.TabIndex = 108
        Me.Label40.Text = "STATO DOCUMENTO"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' txtEsito
        '
        Me.txtEsito.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEsito.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEsito.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtEsito.Location = New System.Drawing.Point(897, 24)
        Me.txtEsito.LostFocusColor = System.Drawing.Color.White
        Me.txtEsito.MaxLength = 60
        Me.txtEsito.Name = "txtEsito"
        Me.txtEsito.ReadOnly = True
        Me.txtEsito.Size = New System.Drawing.Size(184, 29)
        Me.txtEsito.TabIndex = 3
        Me.txtEsito.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        ' txtDataInvio
        '
        Me.txtDataInvio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDataInvio.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataInvio.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtDataInvio.Location = New System.Drawing.Point(247, 24)
        Me.txtDataInvio.LostFocusColor = System.Drawing.Color.White
        Me.txtDataInvio.MaxLength = 60
        Me.txtDataInvio.Name = "txtDataInvio"
        Me.txtDataInvio.ReadOnly = True
        Me.txtDataInvio.Size = New System.Drawing.Size(188, 29)
        Me.txtDataInvio.TabIndex = 1
        Me.txtDataInvio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        ' Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(248, 1)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(188, 22)
        Me.Label44.TabIndex = 110
        Me.Label44.Text = "DATA INVIO"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' txtStato
        '
        Me.txtStato.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtStato.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStato.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtStato.Location = New System.Drawing.Point(5, 24)
        Me.txtStato.LostFocusColor = System.Drawing.Color.White
        Me.txtStato.MaxLength = 60
        Me.txtStato.Name = "txtStato"
        Me.txtStato.ReadOnly = True
        Me.txtStato.Size = New System.Drawing.Size(236, 29)
        Me.txtStato.TabIndex = 0
        Me.txtStato.Text = "NON INVIATO"
        Me.txtStato.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        ' panButton
        '
        Me.panButton.Controls.Add(Me.btnmodelli)
        Me.panButton.Controls.Add(Me.expoXml)
        Me.panButton.Controls.Add(Me.BtnAnteprima)
        Me.panButton.Controls.Add(Me.BtnStampanti)
        Me.panButton.Controls.Add(Me.Button1)
        Me.panButton.Controls.Add(Me.verieinvia)
        Me.panButton.Controls.Add(Me.Button2)
        Me.panButton.Location = New System.Drawing.Point(3, 608)
        Me.panButton.Name = "panButton"
        Me.panButton.Size = New System.Drawing.Size(1150, 90)
        Me.panButton.TabIndex = 4
        '
        ' btnmodelli
        '
        Me.btnmodelli.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnmodelli.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnmodelli.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnmodelli.FlatAppearance.BorderSize = 3
        Me.btnmodelli.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnmodelli.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnmodelli.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmodelli.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmodelli.Image = CType(resources.GetObject("btnmodelli.Image"), System.Drawing.Image)
        Me.btnmodelli.Location = New System.Drawing.Point(588, 15)
        Me.btnmodelli.Name = "btnmodelli"
        Me.btnmodelli.Size = New System.Drawing.Size(99, 68)
        Me.btnmodelli.TabIndex = 3
        Me.btnmodelli.Text = "MODELLI"
        Me.btnmodelli.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnmodelli, "Carica modello di fattura ")
        Me.btnmodelli.UseVisualStyleBackColor = False
        '
        ' expoXml
        '
        Me.expoXml.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.expoXml.BackgroundImage = My.Resources.Resources.exel
        Me.expoXml.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.expoXml.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.expoXml.FlatAppearance.BorderSize = 3
        Me.expoXml.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.expoXml.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.expoXml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.expoXml.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.expoXml.Location = New System.Drawing.Point(369, 15)
        Me.expoXml.Name = "expoXml"
        Me.expoXml.Size = New System.Drawing.Size(116, 68)
        Me.expoXml.TabIndex = 2
        Me.expoXml.Text = "ESPORTA XML"
        Me.expoXml.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.expoXml, "Esporta la Fattura Elettronica")
        Me.expoXml.UseVisualStyleBackColor = False
        '
        ' BtnAnteprima
        '
        Me.BtnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAnteprima.BackgroundImage = My.Resources.Resources.anteprima
        Me.BtnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAnteprima.FlatAppearance.BorderSize = 3
        Me.BtnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnteprima.Location = New System.Drawing.Point(884, 16)
        Me.BtnAnteprima.Name = "BtnAnteprima"
        Me.BtnAnteprima.Size = New System.Drawing.Size(67, 68)
        Me.BtnAnteprima.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.BtnAnteprima, "Visualizza l'anteprima di stampa")
        Me.BtnAnteprima.UseVisualStyleBackColor = False
        '
        ' BtnStampanti
        '
        Me.BtnStampanti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnStampanti.BackgroundImage = My.Resources.Resources.stampante
        Me.BtnStampanti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnStampanti.FlatAppearance.BorderSize = 3
        Me.BtnStampanti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnStampanti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnStampanti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStampanti.Location = New System.Drawing.Point(972, 16)
        Me.BtnStampanti.Name = "BtnStampanti"
        Me.BtnStampanti.Size = New System.Drawing.Size(67, 68)
        Me.BtnStampanti.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.BtnStampanti, "Stampa il documento")
        Me.BtnStampanti.UseVisualStyleBackColor = False
        '
        ' Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button1.BackgroundImage = My.Resources.Resources.conferma
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 3
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(1082, 16)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 68)
        Me.Button1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Button1, "Convalida i dati inseriti ed inserisce in fattura")
        Me.Button1.UseVisualStyleBackColor = False
        '
        ' verieinvia
        '
        Me.verieinvia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.verieinvia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.verieinvia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.verieinvia.FlatAppearance.BorderSize = 3
        Me.verieinvia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.verieinvia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.verieinvia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.verieinvia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verieinvia.Image = My.Resources.Resources.ade
        Me.verieinvia.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.verieinvia.Location = New System.Drawing.Point(126, 15)
        Me.verieinvia.Name = "verieinvia"
        Me.verieinvia.Size = New System.Drawing.Size(193, 68)
        Me.verieinvia.TabIndex = 1
        Me.verieinvia.Text = "INVIA IL DOCUMENTO"
        Me.verieinvia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.verieinvia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.verieinvia, "Invia il documento al  'Sistema di Interscambio'")
        Me.verieinvia.UseVisualStyleBackColor = False
        '
        ' Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button2.BackgroundImage = My.Resources.Resources.annulla
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.CausesValidation = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 3
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(0, 15)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 68)
        Me.Button2.TabIndex = 0
        Me.Button2.UseVisualStyleBackColor = False
        '
        ' cmbCodiciEsenzioni
        '
        Me.cmbCodiciEsenzioni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCodiciEsenzioni.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCodiciEsenzioni.FormattingEnabled = True
        Me.cmbCodiciEsenzioni.ItemHeight = 17
        Me.cmbCodiciEsenzioni.Items.AddRange(New Object() {"N1", "N2", "N3", "N4", "N2.1", "N2.2"})
        Me.cmbCodiciEsenzioni.Location = New System.Drawing.Point(100, 345)
        Me.cmbCodiciEsenzioni.Name = "cmbCodiciEsenzioni"
        Me.cmbCodiciEsenzioni.Size = New System.Drawing.Size(216, 25)
        Me.cmbCodiciEsenzioni.TabIndex = 94
        Me.cmbCodiciEsenzioni.Visible = False
        '
        ' gridIVA
        '
        Me.gridIVA.AllowUserToAddRows = False
        Me.gridIVA.AllowUserToDeleteRows = False

    End Sub

End Class
