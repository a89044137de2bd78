Partial Class pagoPA
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pagoPA))
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.creTipo.Name = "creTipo"
        Me.creTipo.ReadOnly = True
        Me.creTipo.SortMode = DataGridViewColumnSortMode.Programmatic
        Me.creTipo.Width = 195
        DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.creTot.DefaultCellStyle = DataGridViewCellStyle1
        Me.creTot.HeaderText = "B/C"
        Me.creTot.Name = "creTot"
        Me.creTot.ReadOnly = True
        Me.creTot.SortMode = DataGridViewColumnSortMode.NotSortable
        Me.creTot.Width = 35
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.crePA.DefaultCellStyle = DataGridViewCellStyle2
        Me.crePA.HeaderText = "pPA"
        Me.crePA.Name = "crePA"
        Me.crePA.ReadOnly = True
        Me.crePA.Width = 35
        Me.AggStato.BackColor = SystemColors.ScrollBar
        Me.AggStato.BackgroundImageLayout = ImageLayout.Stretch
        Me.AggStato.FlatAppearance.BorderColor = Color.White
        Me.AggStato.FlatAppearance.BorderSize = 3
        Me.AggStato.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.AggStato.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.AggStato.FlatStyle = FlatStyle.Flat
        Me.AggStato.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.AggStato.ForeColor = Color.Black
        Me.AggStato.Image = My.Resources.aggiorna
        Me.AggStato.Location = New Point(64, 503)
        Me.AggStato.Name = "AggStato"
        Me.AggStato.Size = New Size(166, 58)
        Me.AggStato.TabIndex = 1
        Me.AggStato.Text = "AGGIORNA CREDITI"
        Me.AggStato.TextAlign = ContentAlignment.MiddleRight
        Me.AggStato.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.AggStato, "Aggiorna e mostra i crediti attualmente disponibili")
        Me.AggStato.UseVisualStyleBackColor = False
        Me.Button1.BackColor = SystemColors.ScrollBar
        Me.Button1.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button1.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = Color.Black
        Me.Button1.Location = New Point(1221, 556)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(165, 84)
        Me.Button1.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.Button1, "Carica le pratiche con stato 'DA PAGARE'")
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        Me.gbIuv.BackColor = Color.Navy
        Me.gbIuv.Controls.Add(Me.Panel7)
        Me.gbIuv.Font = New Font("Times New Roman", 18.0!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.gbIuv.ForeColor = Color.Yellow
        Me.gbIuv.Location = New Point(66, 51)
        Me.gbIuv.Name = "gbIuv"
        Me.gbIuv.Size = New Size(1002, 587)
        Me.gbIuv.TabIndex = 17
        Me.gbIuv.TabStop = False
        Me.gbIuv.Text = "Dettaglio Richiesta "
        Me.gbIuv.Visible = False
        Me.Panel7.Controls.Add(Me.ltariffario)
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Controls.Add(Me.MyTextBox2)
        Me.Panel7.Controls.Add(Me.Label31)
        Me.Panel7.Controls.Add(Me.btnModAbbA)
        Me.Panel7.Controls.Add(Me.Label30)
        Me.Panel7.Controls.Add(Me.lStatoRich)
        Me.Panel7.Controls.Add(Me.lIdRich)
        Me.Panel7.Controls.Add(Me.btnRicevPT)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.txtTrib)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.dgDettIUV)
        Me.Panel7.Controls.Add(Me.btnAggStatoIUV)
        Me.Panel7.Controls.Add(Me.uncCum)
        Me.Panel7.Controls.Add(Me.uncAbb)
        Me.Panel7.Controls.Add(Me.uncEse)
        Me.Panel7.Controls.Add(Me.uncUrg)
        Me.Panel7.Controls.Add(Me.btnModAbbM)
        Me.Panel7.Controls.Add(Me.iuvEse)
        Me.Panel7.Controls.Add(Me.iuvCum)
        Me.Panel7.Controls.Add(Me.iuvUrg)
        Me.Panel7.Controls.Add(Me.iuvAbb)
        Me.Panel7.Font = New Font("Times New Roman", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New Point(9, 36)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Size(984, 545)
        Me.Panel7.TabIndex = 0
        Me.ltariffario.GotFocusColor = Color.Yellow
        Me.ltariffario.Location = New Point(129, 85)
        Me.ltariffario.LostFocusColor = Color.White
        Me.ltariffario.Name = "ltariffario"
        Me.ltariffario.ReadOnly = True
        Me.ltariffario.Size = New Size(156, 26)
        Me.ltariffario.TabIndex = 120
        Me.Label29.AutoSize = True
        Me.Label29.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = Color.White
        Me.Label29.Location = New Point(12, 92)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New Size(114, 19)
        Me.Label29.TabIndex = 119
        Me.Label29.Text = "TARIFFARIO: "
        Me.Label29.TextAlign = ContentAlignment.MiddleLeft
        Me.MyTextBox2.GotFocusColor = Color.Yellow
        Me.MyTextBox2.Location = New Point(811, 31)
        Me.MyTextBox2.LostFocusColor = Color.White
        Me.MyTextBox2.Name = "MyTextBox2"
        Me.MyTextBox2.ReadOnly = True
        Me.MyTextBox2.Size = New Size(162, 26)
        Me.MyTextBox2.TabIndex = 2
        Me.Label31.AutoSize = True
        Me.Label31.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = Color.White
        Me.Label31.Location = New Point(683, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New Size(120, 19)
        Me.Label31.TabIndex = 118
        Me.Label31.Text = "ESTR. PAGAM."
        Me.Label31.TextAlign = ContentAlignment.MiddleLeft
        Me.btnModAbbA.BackColor = SystemColors.ScrollBar
        Me.btnModAbbA.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnModAbbA.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.btnModAbbA.ForeColor = Color.Black
        Me.btnModAbbA.Image = My.Resources.aggiorna
        Me.btnModAbbA.Location = New Point(399, 472)
        Me.btnModAbbA.Name = "btnModAbbA"
        Me.btnModAbbA.Size = New Size(197, 75)
        Me.btnModAbbA.TabIndex = 8
        Me.btnModAbbA.Text = "IMPOSTA ABBINAMENTO AUTOMATICO"
        Me.btnModAbbA.TextAlign = ContentAlignment.MiddleRight
        Me.btnModAbbA.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnModAbbA, "Aggiorna i dati degli IUV associati a questo tributo")
        Me.btnModAbbA.UseVisualStyleBackColor = False
        Me.Label30.AutoSize = True
        Me.Label30.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = Color.White
        Me.Label30.Location = New Point(791, 93)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New Size(149, 19)
        Me.Label30.TabIndex = 113
        Me.Label30.Text = "ABBIN. MANUALE"
        Me.Label30.TextAlign = ContentAlignment.MiddleLeft
        Me.lStatoRich.GotFocusColor = Color.Yellow
        Me.lStatoRich.Location = New Point(409, 31)
        Me.lStatoRich.LostFocusColor = Color.White
        Me.lStatoRich.Name = "lStatoRich"
        Me.lStatoRich.ReadOnly = True
        Me.lStatoRich.Size = New Size(231, 26)
        Me.lStatoRich.TabIndex = 1
        Me.lIdRich.GotFocusColor = Color.Yellow
        Me.lIdRich.Location = New Point(149, 31)
        Me.lIdRich.LostFocusColor = Color.White
        Me.lIdRich.Name = "lIdRich"
        Me.lIdRich.ReadOnly = True
        Me.lIdRich.Size = New Size(113, 26)
        Me.lIdRich.TabIndex = 0
        Me.btnRicevPT.BackColor = SystemColors.ScrollBar
        Me.btnRicevPT.BackgroundImageLayout = ImageLayout.None
        Me.btnRicevPT.FlatAppearance.BorderColor = Color.White
        Me.btnRicevPT.FlatAppearance.BorderSize = 3
        Me.btnRicevPT.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnRicevPT.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnRicevPT.FlatStyle = FlatStyle.Flat
        Me.btnRicevPT.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.btnRicevPT.ForeColor = Color.Black
        Me.btnRicevPT.Image = My.Resources.stampante
        Me.btnRicevPT.ImageAlign = ContentAlignment.MiddleRight
        Me.btnRicevPT.Location = New Point(800, 490)
        Me.btnRicevPT.Name = "btnRicevPT"
        Me.btnRicevPT.Size = New Size(173, 56)
        Me.btnRicevPT.TabIndex = 10
        Me.btnRicevPT.Text = "RICEVUTA SATISPAY"
        Me.btnRicevPT.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnRicevPT, "Stampa la ricevuta di pagamento di PayTipper")
        Me.btnRicevPT.UseVisualStyleBackColor = False
        Me.btnRicevPT.Visible = False
        Me.Label28.AutoSize = True
        Me.Label28.Font = New Font("Times New Roman", 14.25!, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = Color.Yellow
        Me.Label28.Location = New Point(586, 205)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New Size(272, 22)
        Me.Label28.TabIndex = 111
        Me.Label28.Text = "DATI PAGAMENTI SATISPAY"
        Me.Label28.TextAlign = ContentAlignment.MiddleLeft
        Me.Button5.BackColor = SystemColors.ScrollBar
        Me.Button5.BackgroundImage = My.Resources.BackP
        Me.Button5.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = Color.White
        Me.Button5.FlatAppearance.BorderSize = 3
        Me.Button5.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.Button5.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.Button5.FlatStyle = FlatStyle.Flat
        Me.Button5.Location = New Point(3, 478)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New Size(72, 68)
        Me.Button5.TabIndex = 7
        Me.Button5.UseVisualStyleBackColor = False
        Me.Label25.AutoSize = True
        Me.Label25.Font = New Font("Times New Roman", 14.25!, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = Color.Yellow
        Me.Label25.Location = New Point(68, 205)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New Size(313, 22)
        Me.Label25.TabIndex = 108
        Me.Label25.Text = "IUV ASSOCIATI ALLA RICHIESTA"
        Me.Label25.TextAlign = ContentAlignment.MiddleLeft
        Me.txtTrib.GotFocusColor = Color.Yellow
        Me.txtTrib.Location = New Point(26, 150)
        Me.txtTrib.LostFocusColor = Color.White
        Me.txtTrib.Multiline = True
        Me.txtTrib.Name = "txtTrib"
        Me.txtTrib.ReadOnly = True
        Me.txtTrib.Size = New Size(930, 40)
        Me.txtTrib.TabIndex = 3
        Me.Label27.AutoSize = True
        Me.Label27.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = Color.White
        Me.Label27.Location = New Point(26, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New Size(194, 19)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "DESCRIZIONE TRIBUTO"
        Me.Label27.TextAlign = ContentAlignment.MiddleLeft
        Me.Label26.AutoSize = True
        Me.Label26.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = Color.White
        Me.Label26.Location = New Point(12, 38)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New Size(133, 19)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = " ID. RICHIESTA :"
        Me.Label26.TextAlign = ContentAlignment.MiddleLeft
        Me.Label24.AutoSize = True
        Me.Label24.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = Color.White
        Me.Label24.Location = New Point(648, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New Size(86, 19)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "URGENZA"
        Me.Label24.TextAlign = ContentAlignment.MiddleLeft
        Me.Label23.AutoSize = True
        Me.Label23.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = Color.White
        Me.Label23.Location = New Point(485, 93)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New Size(99, 19)
        Me.Label23.TabIndex = 96
        Me.Label23.Text = "ESENZIONE"
        Me.Label23.TextAlign = ContentAlignment.MiddleLeft
        Me.Label22.AutoSize = True
        Me.Label22.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = Color.White
        Me.Label22.Location = New Point(305, 93)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New Size(117, 19)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "CUMULATIVO"
        Me.Label22.TextAlign = ContentAlignment.MiddleLeft
        Me.Label21.AutoSize = True
        Me.Label21.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = Color.White
        Me.Label21.Location = New Point(281, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New Size(117, 19)
        Me.Label21.TabIndex = 85
        Me.Label21.Text = "STATO RICH. :"
        Me.Label21.TextAlign = ContentAlignment.MiddleLeft
        Me.dgDettIUV.AllowUserToAddRows = False
        Me.dgDettIUV.AllowUserToDeleteRows = False
        Me.dgDettIUV.AllowUserToResizeColumns = False
        Me.dgDettIUV.AllowUserToResizeRows = False
        Me.dgDettIUV.BackgroundColor = Color.FromArgb(192, 192, 255)
        Me.dgDettIUV.BorderStyle = BorderStyle.Fixed3D
        Me.dgDettIUV.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = Color.Silver
        DataGridViewCellStyle3.Font = New Font("Times New Roman", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.[True]
        Me.dgDettIUV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgDettIUV.ColumnHeadersHeight = 43
        Me.dgDettIUV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgDettIUV.Columns.AddRange(New DataGridViewColumn() {Me.dgDiuvniuv, Me.dgDiuvimp, Me.dgDiuvStPA, Me.dgDiuvfee, Me.dgDiuvimptot, Me.dgDiuvidIuv, Me.dgDiuvData, Me.dgDiuvstatoPT, Me.dgDiuvvc})
        Me.dgDettIUV.Cursor = Cursors.Arrow
        Me.dgDettIUV.EnableHeadersVisualStyles = False
        Me.dgDettIUV.GridColor = SystemColors.ControlDarkDark
        Me.dgDettIUV.Location = New Point(11, 230)
        Me.dgDettIUV.Margin = New Padding(4, 3, 4, 3)
        Me.dgDettIUV.MultiSelect = False
        Me.dgDettIUV.Name = "dgDettIUV"
        Me.dgDettIUV.ReadOnly = True
        Me.dgDettIUV.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        Me.dgDettIUV.RowHeadersVisible = False
        Me.dgDettIUV.RowHeadersWidth = 45
        Me.dgDettIUV.RowTemplate.DefaultCellStyle.ForeColor = Color.Black
        Me.dgDettIUV.RowTemplate.Height = 20
        Me.dgDettIUV.RowTemplate.Resizable = DataGridViewTriState.[False]
        Me.dgDettIUV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgDettIUV.ShowCellErrors = False
        Me.dgDettIUV.Size = New Size(962, 145)
        Me.dgDettIUV.StandardTab = True
        Me.dgDettIUV.TabIndex = 4
        Me.dgDiuvniuv.DataPropertyName = "niuv"
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.dgDiuvniuv.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgDiuvniuv.HeaderText = "Codice IUV"
        Me.dgDiuvniuv.Name = "dgDiuvniuv"
        Me.dgDiuvniuv.ReadOnly = True
        Me.dgDiuvniuv.Width = 170
        Me.dgDiuvimp.DataPropertyName = "impo"
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New Font("Times New Roman", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.dgDiuvimp.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgDiuvimp.HeaderText = "Importo"
        Me.dgDiuvimp.Name = "dgDiuvimp"
        Me.dgDiuvimp.ReadOnly = True
        Me.dgDiuvimp.Width = 70
        Me.dgDiuvStPA.DataPropertyName = "staiuvpa"
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleLeft
        Me.dgDiuvStPA.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgDiuvStPA.HeaderText = "Stato IUV Ministero"
        Me.dgDiuvStPA.Name = "dgDiuvStPA"
        Me.dgDiuvStPA.ReadOnly = True
        Me.dgDiuvStPA.Width = 170
        Me.dgDiuvfee.DataPropertyName = "fee"
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.dgDiuvfee.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgDiuvfee.HeaderText = "Costo Commiss."
        Me.dgDiuvfee.Name = "dgDiuvfee"
        Me.dgDiuvfee.ReadOnly = True
        Me.dgDiuvfee.Width = 70
        Me.dgDiuvimptot.DataPropertyName = "imptot"
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.dgDiuvimptot.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgDiuvimptot.HeaderText = "Totale Pagato"
        Me.dgDiuvimptot.Name = "dgDiuvimptot"
        Me.dgDiuvimptot.ReadOnly = True
        Me.dgDiuvimptot.Width = 70
        Me.dgDiuvidIuv.DataPropertyName = "idiuvpagam"
        Me.dgDiuvidIuv.HeaderText = "id iuv"
        Me.dgDiuvidIuv.Name = "dgDiuvidIuv"
        Me.dgDiuvidIuv.ReadOnly = True
        Me.dgDiuvidIuv.Visible = False
        Me.dgDiuvData.DataPropertyName = "datapag"
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.dgDiuvData.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgDiuvData.HeaderText = "Data Pagam."
        Me.dgDiuvData.Name = "dgDiuvData"
        Me.dgDiuvData.ReadOnly = True
        Me.dgDiuvstatoPT.DataPropertyName = "staiuvpt"
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleLeft
        Me.dgDiuvstatoPT.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgDiuvstatoPT.HeaderText = "Stato IUV Satispay"
        Me.dgDiuvstatoPT.Name = "dgDiuvstatoPT"
        Me.dgDiuvstatoPT.ReadOnly = True
        Me.dgDiuvstatoPT.Width = 150
        Me.dgDiuvvc.DataPropertyName = "idpagamento"
        Me.dgDiuvvc.HeaderText = "Identificativo di Pagamento"
        Me.dgDiuvvc.Name = "dgDiuvvc"
        Me.dgDiuvvc.ReadOnly = True
        Me.dgDiuvvc.Width = 150
        Me.btnAggStatoIUV.BackColor = SystemColors.ScrollBar
        Me.btnAggStatoIUV.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnAggStatoIUV.FlatAppearance.BorderColor = Color.White
        Me.btnAggStatoIUV.FlatAppearance.BorderSize = 3
        Me.btnAggStatoIUV.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnAggStatoIUV.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnAggStatoIUV.FlatStyle = FlatStyle.Flat
        Me.btnAggStatoIUV.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.btnAggStatoIUV.ForeColor = Color.Black
        Me.btnAggStatoIUV.Image = My.Resources.aggiorna
        Me.btnAggStatoIUV.Location = New Point(11, 381)
        Me.btnAggStatoIUV.Name = "btnAggStatoIUV"
        Me.btnAggStatoIUV.Size = New Size(157, 53)
        Me.btnAggStatoIUV.TabIndex = 5
        Me.btnAggStatoIUV.Text = "AGGIORNA DATI CED"
        Me.btnAggStatoIUV.TextAlign = ContentAlignment.MiddleRight
        Me.btnAggStatoIUV.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnAggStatoIUV, "Aggiorna i dati degli IUV associati a questo tributo")
        Me.btnAggStatoIUV.UseVisualStyleBackColor = False
        Me.uncCum.BackColor = Color.Transparent
        Me.uncCum.BackgroundImage = My.Resources.uncheked
        Me.uncCum.BackgroundImageLayout = ImageLayout.Stretch
        Me.uncCum.Location = New Point(423, 81)
        Me.uncCum.Name = "uncCum"
        Me.uncCum.Size = New Size(30, 30)
        Me.uncCum.SizeMode = PictureBoxSizeMode.StretchImage
        Me.uncCum.TabIndex = 101
        Me.uncCum.TabStop = False
        Me.uncAbb.BackColor = Color.Transparent
        Me.uncAbb.BackgroundImage = My.Resources.uncheked
        Me.uncAbb.BackgroundImageLayout = ImageLayout.Stretch
        Me.uncAbb.Location = New Point(943, 83)
        Me.uncAbb.Name = "uncAbb"
        Me.uncAbb.Size = New Size(30, 30)
        Me.uncAbb.SizeMode = PictureBoxSizeMode.StretchImage
        Me.uncAbb.TabIndex = 114
        Me.uncAbb.TabStop = False
        Me.uncEse.BackColor = Color.Transparent
        Me.uncEse.BackgroundImage = My.Resources.uncheked
        Me.uncEse.BackgroundImageLayout = ImageLayout.Stretch
        Me.uncEse.Location = New Point(587, 83)
        Me.uncEse.Name = "uncEse"
        Me.uncEse.Size = New Size(30, 30)
        Me.uncEse.SizeMode = PictureBoxSizeMode.StretchImage
        Me.uncEse.TabIndex = 103
        Me.uncEse.TabStop = False
        Me.uncUrg.BackColor = Color.Transparent
        Me.uncUrg.BackgroundImage = My.Resources.uncheked
        Me.uncUrg.BackgroundImageLayout = ImageLayout.Stretch
        Me.uncUrg.Location = New Point(738, 83)
        Me.uncUrg.Name = "uncUrg"
        Me.uncUrg.Size = New Size(30, 30)
        Me.uncUrg.SizeMode = PictureBoxSizeMode.StretchImage
        Me.uncUrg.TabIndex = 102
        Me.uncUrg.TabStop = False
        Me.btnModAbbM.BackColor = SystemColors.ScrollBar
        Me.btnModAbbM.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnModAbbM.FlatAppearance.BorderColor = Color.White
        Me.btnModAbbM.FlatAppearance.BorderSize = 3
        Me.btnModAbbM.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnModAbbM.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnModAbbM.FlatStyle = FlatStyle.Flat
        Me.btnModAbbM.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.btnModAbbM.ForeColor = Color.Black
        Me.btnModAbbM.Image = My.Resources.aggiorna
        Me.btnModAbbM.Location = New Point(399, 472)
        Me.btnModAbbM.Name = "btnModAbbM"
        Me.btnModAbbM.Size = New Size(197, 76)
        Me.btnModAbbM.TabIndex = 8
        Me.btnModAbbM.Text = "IMPOSTA ABBINAMENTO MANUALE"
        Me.btnModAbbM.TextAlign = ContentAlignment.MiddleRight
        Me.btnModAbbM.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnModAbbM, "Aggiorna i dati degli IUV associati a questo tributo")
        Me.btnModAbbM.UseVisualStyleBackColor = False
        Me.iuvEse.BackgroundImage = My.Resources.checked
        Me.iuvEse.BackgroundImageLayout = ImageLayout.Stretch
        Me.iuvEse.Location = New Point(586, 82)
        Me.iuvEse.Name = "iuvEse"
        Me.iuvEse.Size = New Size(30, 30)
        Me.iuvEse.SizeMode = PictureBoxSizeMode.StretchImage
        Me.iuvEse.TabIndex = 94
        Me.iuvEse.TabStop = False
        Me.iuvEse.Visible = False
        Me.iuvCum.BackgroundImage = My.Resources.checked
        Me.iuvCum.BackgroundImageLayout = ImageLayout.Stretch
        Me.iuvCum.Location = New Point(423, 81)
        Me.iuvCum.Name = "iuvCum"
        Me.iuvCum.Size = New Size(30, 30)
        Me.iuvCum.SizeMode = PictureBoxSizeMode.StretchImage
        Me.iuvCum.TabIndex = 92
        Me.iuvCum.TabStop = False
        Me.iuvCum.Visible = False
        Me.iuvUrg.BackgroundImage = My.Resources.checked
        Me.iuvUrg.BackgroundImageLayout = ImageLayout.Stretch
        Me.iuvUrg.Location = New Point(737, 82)
        Me.iuvUrg.Name = "iuvUrg"
        Me.iuvUrg.Size = New Size(30, 30)
        Me.iuvUrg.SizeMode = PictureBoxSizeMode.StretchImage
        Me.iuvUrg.TabIndex = 93
        Me.iuvUrg.TabStop = False
        Me.iuvUrg.Visible = False
        Me.iuvAbb.BackgroundImage = My.Resources.checked
        Me.iuvAbb.BackgroundImageLayout = ImageLayout.Stretch
        Me.iuvAbb.Location = New Point(942, 82)
        Me.iuvAbb.Name = "iuvAbb"
        Me.iuvAbb.Size = New Size(30, 30)
        Me.iuvAbb.SizeMode = PictureBoxSizeMode.StretchImage
        Me.iuvAbb.TabIndex = 112
        Me.iuvAbb.TabStop = False
        Me.iuvAbb.Visible = False
        Me.labAutos.AutoSize = True
        Me.labAutos.Font = New Font("Times New Roman", 15.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.labAutos.ForeColor = Color.White
        Me.labAutos.Location = New Point(721, 74)
        Me.labAutos.Name = "labAutos"
        Me.labAutos.Size = New Size(0, 24)
        Me.labAutos.TabIndex = 14
        Me.labAutos.TextAlign = ContentAlignment.MiddleLeft
        Me.btnStRicev.BackColor = SystemColors.ScrollBar
        Me.btnStRicev.BackgroundImageLayout = ImageLayout.None
        Me.btnStRicev.FlatAppearance.BorderColor = Color.White
        Me.btnStRicev.FlatAppearance.BorderSize = 3
        Me.btnStRicev.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnStRicev.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnStRicev.FlatStyle = FlatStyle.Flat
        Me.btnStRicev.Image = My.Resources.stampante
        Me.btnStRicev.ImageAlign = ContentAlignment.MiddleRight
        Me.btnStRicev.Location = New Point(759, 537)
        Me.btnStRicev.Name = "btnStRicev"
        Me.btnStRicev.Size = New Size(184, 57)
        Me.btnStRicev.TabIndex = 5
        Me.btnStRicev.Text = "RICEVUTA PAGAMENTO"
        Me.btnStRicev.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnStRicev, "Stampa la ricevuta di pagamento pagoPA")
        Me.btnStRicev.UseVisualStyleBackColor = False
        Me.btnStAvviso.BackColor = SystemColors.ScrollBar
        Me.btnStAvviso.BackgroundImageLayout = ImageLayout.None
        Me.btnStAvviso.Image = My.Resources.stampante
        Me.btnStAvviso.ImageAlign = ContentAlignment.MiddleRight
        Me.btnStAvviso.Location = New Point(759, 537)
        Me.btnStAvviso.Name = "btnStAvviso"
        Me.btnStAvviso.Size = New Size(184, 57)
        Me.btnStAvviso.TabIndex = 5
        Me.btnStAvviso.Text = "AVVISO    PAGAMENTO"
        Me.btnStAvviso.TextAlign = ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.btnStAvviso, "Stampa l'avviso di pagamento per il tributo selezionato")
        Me.btnStAvviso.UseVisualStyleBackColor = False
        Me.Button7.BackColor = SystemColors.ScrollBar
        Me.Button7.BackgroundImage = My.Resources.back
        Me.Button7.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = Color.White
        Me.Button7.FlatAppearance.BorderSize = 3
        Me.Button7.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.Button7.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.Button7.FlatStyle = FlatStyle.Flat
        Me.Button7.Location = New Point(20, 372)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New Size(72, 68)
        Me.Button7.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Button7, "Esce dalla sezione pagamenti pagoPA")
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button9.BackColor = SystemColors.ScrollBar
        Me.Button9.BackgroundImage = My.Resources.BackP
        Me.Button9.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = Color.White
        Me.Button9.FlatAppearance.BorderSize = 3
        Me.Button9.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.Button9.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.Button9.FlatStyle = FlatStyle.Flat
        Me.Button9.Location = New Point(20, 372)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New Size(72, 68)
        Me.Button9.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button9, "Esce dalla sezione pagamenti pagoPA")
        Me.Button9.UseVisualStyleBackColor = False
        Me.btnBackMiss.BackColor = SystemColors.ScrollBar
        Me.btnBackMiss.BackgroundImage = My.Resources.annulla
        Me.btnBackMiss.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnBackMiss.CausesValidation = False
        Me.btnBackMiss.FlatAppearance.BorderColor = Color.White
        Me.btnBackMiss.FlatAppearance.BorderSize = 3
        Me.btnBackMiss.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnBackMiss.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnBackMiss.FlatStyle = FlatStyle.Flat
        Me.btnBackMiss.Location = New Point(4, 232)
        Me.btnBackMiss.Margin = New Padding(0)
        Me.btnBackMiss.Name = "btnBackMiss"
        Me.btnBackMiss.Size = New Size(68, 68)
        Me.btnBackMiss.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnBackMiss, "Annulla e ritorna")
        Me.btnBackMiss.UseVisualStyleBackColor = False
        Me.btnConfMiss.BackColor = SystemColors.ScrollBar
        Me.btnConfMiss.BackgroundImage = My.Resources.conferma
        Me.btnConfMiss.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnConfMiss.FlatAppearance.BorderColor = Color.White
        Me.btnConfMiss.FlatAppearance.BorderSize = 3
        Me.btnConfMiss.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnConfMiss.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnConfMiss.FlatStyle = FlatStyle.Flat
        Me.btnConfMiss.Location = New Point(678, 232)
        Me.btnConfMiss.Margin = New Padding(0)
        Me.btnConfMiss.Name = "btnConfMiss"
        Me.btnConfMiss.Size = New Size(68, 68)
        Me.btnConfMiss.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnConfMiss, "Conferma il protocollo del candidato da prenotare")
        Me.btnConfMiss.UseVisualStyleBackColor = False
        Me.btnAbbAut.BackColor = SystemColors.ScrollBar
        Me.btnAbbAut.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnAbbAut.FlatAppearance.BorderColor = Color.White
        Me.btnAbbAut.FlatAppearance.BorderSize = 3
        Me.btnAbbAut.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnAbbAut.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnAbbAut.FlatStyle = FlatStyle.Flat
        Me.btnAbbAut.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbbAut.ForeColor = Color.Black
        Me.btnAbbAut.Image = My.Resources.aggiorna
        Me.btnAbbAut.Location = New Point(465, 520)
        Me.btnAbbAut.Name = "btnAbbAut"
        Me.btnAbbAut.Size = New Size(197, 73)
        Me.btnAbbAut.TabIndex = 4
        Me.btnAbbAut.Text = "IMPOSTA ABBINAMENTO AUTOMATICO"
        Me.btnAbbAut.TextAlign = ContentAlignment.MiddleRight
        Me.btnAbbAut.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnAbbAut, "Aggiorna i dati degli IUV associati a questo tributo")
        Me.btnAbbAut.UseVisualStyleBackColor = False
        Me.btnAbbMan.BackColor = SystemColors.ScrollBar
        Me.btnAbbMan.BackgroundImageLayout = ImageLayout.Stretch
        Me.btnAbbMan.FlatAppearance.BorderColor = Color.White
        Me.btnAbbMan.FlatAppearance.BorderSize = 3
        Me.btnAbbMan.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.btnAbbMan.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.btnAbbMan.FlatStyle = FlatStyle.Flat
        Me.btnAbbMan.Font = New Font("Times New Roman", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbbMan.ForeColor = Color.Black
        Me.btnAbbMan.Image = My.Resources.aggiorna
        Me.btnAbbMan.Location = New Point(465, 520)
        Me.btnAbbMan.Name = "btnAbbMan"
        Me.btnAbbMan.Size = New Size(197, 73)
        Me.btnAbbMan.TabIndex = 4
        Me.btnAbbMan.Text = "IMPOSTA ABBINAMENTO MANUALE"
        Me.btnAbbMan.TextAlign = ContentAlignment.MiddleRight
        Me.btnAbbMan.TextImageRelation = TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.btnAbbMan, "Aggiorna i dati degli IUV associati a questo tributo")
        Me.btnAbbMan.UseVisualStyleBackColor = False
        Me.attesa.BackColor = Color.FromArgb(0, 0, 64)
        Me.attesa.Controls.Add(Me.attesa_testo)
        Me.attesa.Location = New Point(343, 163)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New Size(448, 90)
        Me.attesa.TabIndex = 17
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        Me.attesa_testo.BackColor = Color.Transparent
        Me.attesa_testo.Font = New Font("Times New Roman", 18.0!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.attesa_testo.ForeColor = Color.Yellow
        Me.attesa_testo.Location = New Point(4, 25)
        Me.attesa_testo.Name = "attesa_testo"
        Me.attesa_testo.Size = New Size(441, 50)
        Me.attesa_testo.TabIndex = 0
        Me.attesa_testo.Text = "Attendere ... invio richieste in corso ..."
        Me.attesa_testo.TextAlign = ContentAlignment.MiddleCenter
        Me.anteprima.AutoScrollMargin = New Size(0, 0)
        Me.anteprima.AutoScrollMinSize = New Size(0, 0)
        Me.anteprima.ClientSize = New Size(400, 300)
        Me.anteprima.Enabled = True
        Me.anteprima.Icon = CType(resources.GetObject("anteprima.Icon"), Icon)
        Me.anteprima.Name = "PrintPreviewDialog1"
        Me.anteprima.Visible = False
        Me.dgTariffe.AllowUserToAddRows = False
        Me.dgTariffe.AllowUserToDeleteRows = False
        Me.dgTariffe.AllowUserToResizeColumns = False
        Me.dgTariffe.AllowUserToResizeRows = False
        Me.dgTariffe.BackgroundColor = Color.FromArgb(192, 192, 255)
        Me.dgTariffe.BorderStyle = BorderStyle.Fixed3D
        Me.dgTariffe.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = Color.Silver
        DataGridViewCellStyle11.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = DataGridViewTriState.[True]
        Me.dgTariffe.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgTariffe.ColumnHeadersHeight = 40
        Me.dgTariffe.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgTariffe.Cursor = Cursors.Arrow
        DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = SystemColors.Window
        DataGridViewCellStyle12.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = DataGridViewTriState.[False]
        Me.dgTariffe.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgTariffe.EnableHeadersVisualStyles = False
        Me.dgTariffe.GridColor = SystemColors.ControlDarkDark
        Me.dgTariffe.Location = New Point(1141, 141)
        Me.dgTariffe.Margin = New Padding(4, 3, 4, 3)
        Me.dgTariffe.MultiSelect = False
        Me.dgTariffe.Name = "dgTariffe"
        Me.dgTariffe.ReadOnly = True
        Me.dgTariffe.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = SystemColors.Control
        DataGridViewCellStyle13.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = DataGridViewTriState.[True]
        Me.dgTariffe.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgTariffe.RowHeadersVisible = False
        Me.dgTariffe.RowTemplate.Height = 20
        Me.dgTariffe.RowTemplate.Resizable = DataGridViewTriState.[False]
        Me.dgTariffe.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgTariffe.ShowCellErrors = False
        Me.dgTariffe.Size = New Size(790, 299)
        Me.dgTariffe.StandardTab = True
        Me.dgTariffe.TabIndex = 45
        Me.dgTariffe.Visible = False
        Me.gbRisult.Controls.Add(Me.Panel8)
        Me.gbRisult.Font = New Font("Times New Roman", 18.0!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        Me.gbRisult.ForeColor = Color.Yellow
        Me.gbRisult.Location = New Point(83, 14)
        Me.gbRisult.Name = "gbRisult"
        Me.gbRisult.Size = New Size(968, 633)
        Me.gbRisult.TabIndex = 46
        Me.gbRisult.TabStop = False
        Me.gbRisult.Text = " Risultati Ricerca "
        Me.gbRisult.Visible = False
        Me.Panel8.Controls.Add(Me.btnStAvviso)
        Me.Panel8.Controls.Add(Me.txtEstrPagam)
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Controls.Add(Me.dgRisulIuv)
        Me.Panel8.Controls.Add(Me.Button11)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.txtPagatore)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Controls.Add(Me.dgRisult)
        Me.Panel8.Controls.Add(Me.btnStRicev)
        Me.Panel8.Controls.Add(Me.btnAbbAut)
        Me.Panel8.Controls.Add(Me.btnAbbMan)
        Me.Panel8.Font = New Font("Times New Roman", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.ForeColor = Color.Black
        Me.Panel8.Location = New Point(9, 30)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Size(953, 594)
        Me.Panel8.TabIndex = 0
        Me.txtEstrPagam.GotFocusColor = Color.Yellow
        Me.txtEstrPagam.Location = New Point(164, 563)
        Me.txtEstrPagam.LostFocusColor = Color.White
        Me.txtEstrPagam.Name = "txtEstrPagam"
        Me.txtEstrPagam.ReadOnly = True
        Me.txtEstrPagam.Size = New Size(253, 26)
        Me.txtEstrPagam.TabIndex = 3
        Me.Label41.AutoSize = True
        Me.Label41.Font = New Font("Times New Roman", 14.25!, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = Color.Yellow
        Me.Label41.Location = New Point(160, 533)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New Size(263, 22)
        Me.Label41.TabIndex = 117
        Me.Label41.Text = "ESTREMO DI PAGAMENTO"
        Me.Label41.TextAlign = ContentAlignment.MiddleLeft
        Me.dgRisulIuv.AllowUserToAddRows = False
        Me.dgRisulIuv.AllowUserToDeleteRows = False
        Me.dgRisulIuv.AllowUserToResizeColumns = False
        Me.dgRisulIuv.AllowUserToResizeRows = False
        Me.dgRisulIuv.BackgroundColor = Color.FromArgb(192, 192, 255)
        Me.dgRisulIuv.BorderStyle = BorderStyle.Fixed3D
        Me.dgRisulIuv.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = Color.Silver
        DataGridViewCellStyle14.Font = New Font("Times New Roman", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = DataGridViewTriState.[True]
        Me.dgRisulIuv.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgRisulIuv.ColumnHeadersHeight = 43
        Me.dgRisulIuv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgRisulIuv.Columns.AddRange(New DataGridViewColumn() {Me.dgrIUV, Me.dgrImpo, Me.dgrStaIUV, Me.dgrDataPa, Me.dgRidrichIUV})
        Me.dgRisulIuv.Cursor = Cursors.Arrow
        Me.dgRisulIuv.EnableHeadersVisualStyles = False
        Me.dgRisulIuv.GridColor = SystemColors.ControlDarkDark
        Me.dgRisulIuv.Location = New Point(4, 355)
        Me.dgRisulIuv.Margin = New Padding(4, 3, 4, 3)
        Me.dgRisulIuv.MultiSelect = False
        Me.dgRisulIuv.Name = "dgRisulIuv"
        Me.dgRisulIuv.ReadOnly = True
        Me.dgRisulIuv.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        Me.dgRisulIuv.RowHeadersVisible = False
        Me.dgRisulIuv.RowHeadersWidth = 45
        Me.dgRisulIuv.RowTemplate.DefaultCellStyle.ForeColor = Color.Black
        Me.dgRisulIuv.RowTemplate.Height = 20
        Me.dgRisulIuv.RowTemplate.Resizable = DataGridViewTriState.[False]
        Me.dgRisulIuv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.dgRisulIuv.ShowCellErrors = False
        Me.dgRisulIuv.Size = New Size(579, 145)
        Me.dgRisulIuv.StandardTab = True
        Me.dgRisulIuv.TabIndex = 1
        Me.dgrIUV.DataPropertyName = "niuv"
        DataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.dgrIUV.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgrIUV.HeaderText = "Codice IUV"
        Me.dgrIUV.Name = "dgrIUV"
        Me.dgrIUV.ReadOnly = True
        Me.dgrIUV.Width = 190
        Me.dgrImpo.DataPropertyName = "impo"
        DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "C2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.dgrImpo.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgrImpo.HeaderText = "Importo"
        Me.dgrImpo.Name = "dgrImpo"
        Me.dgrImpo.ReadOnly = True
        Me.dgrImpo.Width = 80
        Me.dgrStaIUV.DataPropertyName = "stato"
        DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.dgrStaIUV.DefaultCellStyle = DataGridViewCellStyle17
        Me.dgrStaIUV.HeaderText = "Stato IUV"
        Me.dgrStaIUV.Name = "dgrStaIUV"
        Me.dgrStaIUV.ReadOnly = True
        Me.dgrStaIUV.Width = 190
        Me.dgrDataPa.DataPropertyName = "datapa"
        DataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New Font("Times New Roman", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.dgrDataPa.DefaultCellStyle = DataGridViewCellStyle18
        Me.dgrDataPa.HeaderText = "Data Pagamento"
        Me.dgrDataPa.Name = "dgrDataPa"
        Me.dgrDataPa.ReadOnly = True
        Me.dgRidrichIUV.DataPropertyName = "idrich"
        Me.dgRidrichIUV.HeaderText = "Column1"
        Me.dgRidrichIUV.Name = "dgRidrichIUV"
        Me.dgRidrichIUV.ReadOnly = True
        Me.dgRidrichIUV.Visible = False
        Me.Button11.BackColor = SystemColors.ScrollBar
        Me.Button11.BackgroundImage = My.Resources.BackP
        Me.Button11.BackgroundImageLayout = ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = Color.White
        Me.Button11.FlatAppearance.BorderSize = 3
        Me.Button11.FlatAppearance.MouseDownBackColor = Color.FromArgb(64, 64, 64)
        Me.Button11.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 255, 192)
        Me.Button11.FlatStyle = FlatStyle.Flat
        Me.Button11.Location = New Point(3, 526)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New Size(72, 68)
        Me.Button11.TabIndex = 6
        Me.Button11.UseVisualStyleBackColor = False
        Me.Label3.AutoSize = True
        Me.Label3.Font = New Font("Times New Roman", 14.25!, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = Color.Yellow
        Me.Label3.Location = New Point(635, 328)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(277, 22)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "DATI PAGATORE RICHIESTA"
        Me.Label3.TextAlign = ContentAlignment.MiddleLeft
        Me.txtPagatore.Location = New Point(618, 355)
        Me.txtPagatore.Name = "txtPagatore"
        Me.txtPagatore.ReadOnly = True
        Me.txtPagatore.Size = New Size(328, 145)
        Me.txtPagatore.TabIndex = 2
        Me.txtPagatore.Text = ""
        Me.Label39.AutoSize = True
        Me.Label39.Font = New Font("Times New Roman", 14.25!, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = Color.Yellow
        Me.Label39.Location = New Point(132, 328)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New Size(313, 22)
        Me.Label39.TabIndex = 110
        Me.Label39.Text = "IUV ASSOCIATI ALLA RICHIESTA"
        Me.Label39.TextAlign = ContentAlignment.MiddleLeft
        Me.dgRisult.AllowUserToAddRows = False
        Me.dgRisult.AllowUserToDeleteRows = False
        Me.dgRisult.AllowUserToResizeColumns = False
        Me.dgRisult.AllowUserToResizeRows = False
        Me.dgRisult.BackgroundColor = Color.FromArgb(192, 192, 255)
        Me.dgRisult.BorderStyle = BorderStyle.Fixed3D
        Me.dgRisult.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = Color.Silver
        DataGridViewCellStyle20.Font = New Font("Times New Roman", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = DataGridViewTriState.[True]
        Me.dgRisult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgRisult.ColumnHeadersHeight = 40
        Me.dgRisult.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    End Sub

    Friend WithEvents creTipo As DataGridViewTextBoxColumn
    Friend WithEvents creTot As DataGridViewTextBoxColumn
    Friend WithEvents crePA As DataGridViewTextBoxColumn
    Friend WithEvents AggStato As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents gbIuv As GroupBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents ltariffario As MyTextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents MyTextBox2 As MyTextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents btnModAbbA As Button
    Friend WithEvents Label30 As Label
    Friend WithEvents lStatoRich As MyTextBox
    Friend WithEvents lIdRich As MyTextBox
    Friend WithEvents btnRicevPT As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents txtTrib As MyTextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents dgDettIUV As DataGridView
    Friend WithEvents btnAggStatoIUV As Button
    Friend WithEvents uncCum As PictureBox
    Friend WithEvents uncAbb As PictureBox
    Friend WithEvents uncEse As PictureBox
    Friend WithEvents uncUrg As PictureBox
    Friend WithEvents btnModAbbM As Button
    Friend WithEvents iuvEse As PictureBox
    Friend WithEvents iuvCum As PictureBox
    Friend WithEvents iuvUrg As PictureBox
    Friend WithEvents iuvAbb As PictureBox
    Friend WithEvents labAutos As Label
    Friend WithEvents btnStRicev As Button
    Friend WithEvents btnStAvviso As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents btnBackMiss As Button
    Friend WithEvents btnConfMiss As Button
    Friend WithEvents btnAbbAut As Button
    Friend WithEvents btnAbbMan As Button
    Friend WithEvents attesa As GroupBox
    Friend WithEvents attesa_testo As Label
    Friend WithEvents anteprima As PrintPreviewDialog
    Friend WithEvents dgTariffe As DataGridView
    Friend WithEvents dgDiuvniuv As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvimp As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvStPA As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvfee As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvimptot As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvidIuv As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvData As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvstatoPT As DataGridViewTextBoxColumn
    Friend WithEvents dgDiuvvc As DataGridViewTextBoxColumn
    Friend WithEvents gbRisult As GroupBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents dgRisulIuv As DataGridView
    Friend WithEvents Button11 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents txtPagatore As RichTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents dgRisult As DataGridView
    Friend WithEvents txtEstrPagam As MyTextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents dgrIUV As DataGridViewTextBoxColumn
    Friend WithEvents dgrImpo As DataGridViewTextBoxColumn
    Friend WithEvents dgrStaIUV As DataGridViewTextBoxColumn
    Friend WithEvents dgrDataPa As DataGridViewTextBoxColumn
    Friend WithEvents dgRidrichIUV As DataGridViewTextBoxColumn
End Class
