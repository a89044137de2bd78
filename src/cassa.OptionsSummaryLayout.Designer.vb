Partial Class cassa
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form. 
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        panpass.Controls.Add(txtPassCasNewConf)
        panpass.Controls.Add(Label30)
        panpass.Controls.Add(txtPassCasNew)
        panpass.Controls.Add(Label29)
        panpass.Controls.Add(txtPassCas)
        panpass.Controls.Add(Label28)
        panpass.Controls.Add(txtCF)
        panpass.Controls.Add(Label27)
        panpass.Controls.Add(Label14)
        panpass.Controls.Add(autosDC)
        panpass.Controls.Add(BtmHide)
        panpass.Controls.Add(BtmVedi)
        panpass.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        panpass.ForeColor = System.Drawing.Color.Black
        panpass.Location = New System.Drawing.Point(16, 255)
        panpass.Name = "panpass"
        panpass.Size = New System.Drawing.Size(763, 246)
        panpass.TabIndex = 1
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label36.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.Yellow
        Label36.Location = New System.Drawing.Point(7, 1)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(322, 24)
        Label36.TabIndex = 342
        Label36.Text = "SERVIZIO CAMBIO PASSWORD"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPassCasNewConf
        '
        txtPassCasNewConf.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtPassCasNewConf.Location = New System.Drawing.Point(416, 214)
        txtPassCasNewConf.MaxLength = 16
        txtPassCasNewConf.Name = "txtPassCasNewConf"
        txtPassCasNewConf.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        txtPassCasNewConf.Size = New System.Drawing.Size(142, 26)
        txtPassCasNewConf.TabIndex = 5
        '
        'Label30
        '
        Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label30.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.White
        Label30.Location = New System.Drawing.Point(422, 164)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(129, 50)
        Label30.TabIndex = 338
        Label30.Text = "CONFERMA PASSWORD"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPassCasNew
        '
        txtPassCasNew.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtPassCasNew.Location = New System.Drawing.Point(211, 215)
        txtPassCasNew.MaxLength = 16
        txtPassCasNew.Name = "txtPassCasNew"
        txtPassCasNew.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        txtPassCasNew.Size = New System.Drawing.Size(142, 26)
        txtPassCasNew.TabIndex = 4
        '
        'Label29
        '
        Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.White
        Label29.Location = New System.Drawing.Point(209, 164)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(146, 50)
        Label29.TabIndex = 336
        Label29.Text = "NUOVA PASSWORD"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPassCas
        '
        txtPassCas.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtPassCas.Location = New System.Drawing.Point(460, 115)
        txtPassCas.MaxLength = 16
        txtPassCas.Name = "txtPassCas"
        txtPassCas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        txtPassCas.Size = New System.Drawing.Size(142, 26)
        txtPassCas.TabIndex = 2
        '
        'Label28
        '
        Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.White
        Label28.Location = New System.Drawing.Point(447, 63)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(170, 53)
        Label28.TabIndex = 334
        Label28.Text = "PASSWORD SCADUTA"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCF
        '
        txtCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtCF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCF.Location = New System.Drawing.Point(194, 115)
        txtCF.MaxLength = 16
        txtCF.Name = "txtCF"
        txtCF.ReadOnly = True
        txtCF.Size = New System.Drawing.Size(184, 26)
        txtCF.TabIndex = 1
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label27.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.White
        Label27.Location = New System.Drawing.Point(188, 62)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(196, 55)
        Label27.TabIndex = 332
        Label27.Text = "CODICE FISCALE INCARICATO"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label14.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.White
        Label14.Location = New System.Drawing.Point(12, 59)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(146, 50)
        Label14.TabIndex = 331
        Label14.Text = "CODICE AUTOSCUOLA"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'autosDC
        '
        autosDC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        autosDC.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autosDC.FormattingEnabled = True
        autosDC.ItemHeight = 19
        autosDC.Items.AddRange(New Object() {"****"})
        autosDC.Location = New System.Drawing.Point(32, 112)
        autosDC.Name = "autosDC"
        autosDC.Size = New System.Drawing.Size(108, 27)
        autosDC.TabIndex = 0
        '
        'gbPIN
        '
        gbPIN.BackColor = System.Drawing.Color.Navy
        gbPIN.Controls.Add(btnConf)
        gbPIN.Controls.Add(btnback)
        gbPIN.Controls.Add(pinpin)
        gbPIN.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gbPIN.ForeColor = System.Drawing.Color.Yellow
        gbPIN.Location = New System.Drawing.Point(382, 244)
        gbPIN.Name = "gbPIN"
        gbPIN.Size = New System.Drawing.Size(320, 202)
        gbPIN.TabIndex = 356
        gbPIN.TabStop = False
        gbPIN.Text = " Verifica Utente "
        gbPIN.Visible = False
        '
        'btnConf
        '
        btnConf.BackColor = System.Drawing.SystemColors.ScrollBar
        btnConf.BackgroundImage = My.Resources.Resources.conferma
        btnConf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnConf.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnConf.FlatAppearance.BorderSize = 3
        btnConf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnConf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnConf.Location = New System.Drawing.Point(262, 143)
        btnConf.Margin = New System.Windows.Forms.Padding(0)
        btnConf.Name = "btnConf"
        btnConf.Size = New System.Drawing.Size(54, 54)
        btnConf.TabIndex = 5
        btnConf.UseVisualStyleBackColor = False
        '
        'btnback
        '
        btnback.BackColor = System.Drawing.SystemColors.ScrollBar
        btnback.BackgroundImage = My.Resources.Resources.annulla
        btnback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        btnback.CausesValidation = False
        btnback.FlatAppearance.BorderColor = System.Drawing.Color.White
        btnback.FlatAppearance.BorderSize = 3
        btnback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        btnback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btnback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnback.Location = New System.Drawing.Point(4, 143)
        btnback.Margin = New System.Windows.Forms.Padding(0)
        btnback.Name = "btnback"
        btnback.Size = New System.Drawing.Size(54, 54)
        btnback.TabIndex = 4
        btnback.UseVisualStyleBackColor = False
        '
        'pinpin
        '
        pinpin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        pinpin.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pinpin.GotFocusColor = System.Drawing.Color.Yellow
        pinpin.Location = New System.Drawing.Point(52, 62)
        pinpin.LostFocusColor = System.Drawing.Color.White
        pinpin.MaxLength = 8
        pinpin.Name = "pinpin"
        pinpin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        pinpin.Size = New System.Drawing.Size(226, 50)
        pinpin.TabIndex = 3
        pinpin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbResoconAdE
        '
        gbResoconAdE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        gbResoconAdE.Controls.Add(Panel6)
        gbResoconAdE.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        gbResoconAdE.ForeColor = System.Drawing.Color.Yellow
        gbResoconAdE.Location = New System.Drawing.Point(146, 44)
        gbResoconAdE.Name = "gbResoconAdE"
        gbResoconAdE.Size = New System.Drawing.Size(793, 603)
        gbResoconAdE.TabIndex = 357
        gbResoconAdE.TabStop = False
        gbResoconAdE.Text = " Dettagli Resoconto Giornaliero "
        gbResoconAdE.Visible = False
        '
        'Panel6
        '
        Panel6.Controls.Add(txtndoc)
        Panel6.Controls.Add(Label39)
        Panel6.Controls.Add(txtelettr)
        Panel6.Controls.Add(Label44)
        Panel6.Controls.Add(txtContanti)
        Panel6.Controls.Add(Label43)
        Panel6.Controls.Add(txtTotaPag)
        Panel6.Controls.Add(Label42)
        Panel6.Controls.Add(txtpiva)
        Panel6.Controls.Add(dataResocon)
        Panel6.Controls.Add(Label41)
        Panel6.Controls.Add(Label38)
        Panel6.Controls.Add(dgResAde)
        Panel6.Controls.Add(Button3)
        Panel6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel6.ForeColor = System.Drawing.Color.Black
        Panel6.Location = New System.Drawing.Point(6, 49)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(780, 545)
        Panel6.TabIndex = 0
        '
        'txtndoc
        '
        txtndoc.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtndoc.GotFocusColor = System.Drawing.Color.Yellow
        txtndoc.Location = New System.Drawing.Point(624, 63)
        txtndoc.LostFocusColor = System.Drawing.Color.White
        txtndoc.Name = "txtndoc"
        txtndoc.ReadOnly = True
        txtndoc.Size = New System.Drawing.Size(65, 26)
        txtndoc.TabIndex = 2
        txtndoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label39.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.White
        Label39.Location = New System.Drawing.Point(352, 69)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(264, 22)
        Label39.TabIndex = 345
        Label39.Text = "NUM. DOCUMENTI EMESSI"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtelettr
        '
        txtelettr.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtelettr.GotFocusColor = System.Drawing.Color.Yellow
        txtelettr.Location = New System.Drawing.Point(415, 117)
        txtelettr.LostFocusColor = System.Drawing.Color.White
        txtelettr.Name = "txtelettr"
        txtelettr.ReadOnly = True
        txtelettr.Size = New System.Drawing.Size(118, 26)
        txtelettr.TabIndex = 4
        txtelettr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label44.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.White
        Label44.Location = New System.Drawing.Point(251, 123)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(153, 22)
        Label44.TabIndex = 343
        Label44.Text = "ELETTRONICO"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtContanti
        '
        txtContanti.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtContanti.GotFocusColor = System.Drawing.Color.Yellow
        txtContanti.Location = New System.Drawing.Point(121, 117)
        txtContanti.LostFocusColor = System.Drawing.Color.White
        txtContanti.Name = "txtContanti"
        txtContanti.ReadOnly = True
        txtContanti.Size = New System.Drawing.Size(118, 26)
        txtContanti.TabIndex = 3
        txtContanti.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label43.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = System.Drawing.Color.White
        Label43.Location = New System.Drawing.Point(11, 123)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(97, 22)
        Label43.TabIndex = 341
        Label43.Text = "CONTATI"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotaPag
        '
        txtTotaPag.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtTotaPag.GotFocusColor = System.Drawing.Color.Yellow
        txtTotaPag.Location = New System.Drawing.Point(642, 116)
        txtTotaPag.LostFocusColor = System.Drawing.Color.White
        txtTotaPag.Name = "txtTotaPag"
        txtTotaPag.ReadOnly = True
        txtTotaPag.Size = New System.Drawing.Size(125, 26)
        txtTotaPag.TabIndex = 5
        txtTotaPag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label42.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.White
        Label42.Location = New System.Drawing.Point(548, 120)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(88, 22)
        Label42.TabIndex = 339
        Label42.Text = "TOTALE"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtpiva
        '
        txtpiva.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtpiva.GotFocusColor = System.Drawing.Color.Yellow
        txtpiva.Location = New System.Drawing.Point(591, 3)
        txtpiva.LostFocusColor = System.Drawing.Color.White
        txtpiva.Name = "txtpiva"
        txtpiva.ReadOnly = True
        txtpiva.Size = New System.Drawing.Size(170, 30)
        txtpiva.TabIndex = 0
        '
        'dataResocon
        '
        dataResocon.BackColor = System.Drawing.Color.Transparent
        dataResocon.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataResocon.Location = New System.Drawing.Point(214, 63)
        dataResocon.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        dataResocon.Name = "dataResocon"
        dataResocon.Size = New System.Drawing.Size(120, 32)
        dataResocon.TabIndex = 1
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label41.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.White
        Label41.Location = New System.Drawing.Point(11, 70)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(189, 22)
        Label41.TabIndex = 336
        Label41.Text = "DATA RESOCONTO"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Label38.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.White
        Label38.Location = New System.Drawing.Point(8, -1)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(766, 39)
        Label38.TabIndex = 334
        Label38.Text = "Dettagli Resoconto Giornaliero Cassetto Fiscale - Partita I.V.A. "
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgResAde
        '
        dgResAde.AllowUserToAddRows = False
        dgResAde.AllowUserToDeleteRows = False
        dgResAde.AllowUserToResizeColumns = False
        dgResAde.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        dgResAde.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        dgResAde.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        dgResAde.ColumnHeadersHeight = 50
        dgResAde.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        dgResAde.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {dgResAdeIva, dgResAdeDescr, dgResAdeImp, dgResAdeImpIVA, dgResAdeResi, dgResAdeAnnulli})
        dgResAde.Location = New System.Drawing.Point(11, 158)
        dgResAde.MultiSelect = False
        dgResAde.Name = "dgResAde"
        dgResAde.RowHeadersVisible = False
        dgResAde.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        dgResAde.Size = New System.Drawing.Size(758, 316)
        dgResAde.TabIndex = 6
        '
        'dgResAdeIva
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.NullValue = Nothing
        dgResAdeIva.DefaultCellStyle = DataGridViewCellStyle26
        dgResAdeIva.HeaderText = "Aliquota IVA % Natura Esenzione"
        dgResAdeIva.Name = "dgResAdeIva"
        dgResAdeIva.ReadOnly = True
        dgResAdeIva.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgResAdeIva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgResAdeIva.Width = 120
        '
        'dgResAdeDescr
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        dgResAdeDescr.DefaultCellStyle = DataGridViewCellStyle27
        dgResAdeDescr.HeaderText = "Descrizione Natura"
        dgResAdeDescr.Name = "dgResAdeDescr"
        dgResAdeDescr.ReadOnly = True
        dgResAdeDescr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgResAdeDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgResAdeDescr.Width = 150
        '
        'dgResAdeImp
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.Format = "C2"
        DataGridViewCellStyle28.NullValue = Nothing
        dgResAdeImp.DefaultCellStyle = DataGridViewCellStyle28
        dgResAdeImp.HeaderText = "Imponibile"
        dgResAdeImp.Name = "dgResAdeImp"
        dgResAdeImp.ReadOnly = True
        dgResAdeImp.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgResAdeImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgResAdeImp.Width = 120
        '
        'dgResAdeImpIVA
        '
        dgResAdeImpIVA.DataPropertyName = "tiposco"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.Format = "C2"
        DataGridViewCellStyle29.NullValue = Nothing
        dgResAdeImpIVA.DefaultCellStyle = DataGridViewCellStyle29
        dgResAdeImpIVA.HeaderText = "Imposta Dovuta"
        dgResAdeImpIVA.Name = "dgResAdeImpIVA"
        dgResAdeImpIVA.ReadOnly = True
        dgResAdeImpIVA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgResAdeImpIVA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgResAdeImpIVA.Width = 120
        '
        'dgResAdeResi
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.Format = "C2"
        DataGridViewCellStyle30.NullValue = Nothing
        dgResAdeResi.DefaultCellStyle = DataGridViewCellStyle30
        dgResAdeResi.HeaderText = "Imponibile Resi"
        dgResAdeResi.Name = "dgResAdeResi"
        dgResAdeResi.ReadOnly = True
        dgResAdeResi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgResAdeResi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgResAdeResi.Width = 120
        '
        'dgResAdeAnnulli
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = Nothing
        dgResAdeAnnulli.DefaultCellStyle = DataGridViewCellStyle31
        dgResAdeAnnulli.HeaderText = "Imponibile Annulli"
        dgResAdeAnnulli.Name = "dgResAdeAnnulli"
        dgResAdeAnnulli.ReadOnly = True
        dgResAdeAnnulli.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        dgResAdeAnnulli.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        dgResAdeAnnulli.Width = 120
        '
        'Button3
        '
        Button3.BackColor = System.Drawing.SystemColors.ScrollBar
        Button3.BackgroundImage = My.Resources.Resources.BackP
        Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Button3.CausesValidation = False
        Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Button3.FlatAppearance.BorderSize = 3
        Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button3.Location = New System.Drawing.Point(11, 489)
        Button3.Margin = New System.Windows.Forms.Padding(0)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(61, 56)
        Button3.TabIndex = 7
        Button3.UseVisualStyleBackColor = False
        '
        'finestrastampa
        '
        finestrastampa.UseEXDialog = True
        '
        'Timer1
        '
        Timer1.Interval = 1
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewTextBoxColumn1.DataPropertyName = "dataoraade"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.Format = "G"
        DataGridViewCellStyle32.NullValue = Nothing
        DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle32
        DataGridViewTextBoxColumn1.HeaderText = "iddett"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.ReadOnly = True
        DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn1.Visible = False
        DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewTextBoxColumn2.DataPropertyName = "idscontrino"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle33
        DataGridViewTextBoxColumn2.HeaderText = "Descrizione"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.ReadOnly = True
        DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn2.Visible = False
        DataGridViewTextBoxColumn2.Width = 325
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewTextBoxColumn3.DataPropertyName = "prograde"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle34
        DataGridViewTextBoxColumn3.HeaderText = "Qta"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.ReadOnly = True
        DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn3.Visible = False
        DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.DataPropertyName = "totscon"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.Format = "C2"
        DataGridViewCellStyle35.NullValue = Nothing
        DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle35
        DataGridViewTextBoxColumn4.HeaderText = "Importo"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.ReadOnly = True
        DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn4.Visible = False
        DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewTextBoxColumn5.DataPropertyName = "status"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle36
        DataGridViewTextBoxColumn5.HeaderText = "I.V.A."
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewTextBoxColumn6.DataPropertyName = "codfis"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.Format = "C2"
        DataGridViewCellStyle37.NullValue = Nothing
        DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle37
        DataGridViewTextBoxColumn6.HeaderText = "Totale"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn6.Visible = False
        DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewTextBoxColumn7.DataPropertyName = "nlotteria"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.NullValue = Nothing
        DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle38
        DataGridViewTextBoxColumn7.HeaderText = "iva per scontrino"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.ReadOnly = True
        DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn7.Visible = False
        DataGridViewTextBoxColumn7.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewTextBoxColumn8.DataPropertyName = "tippag"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle39
        DataGridViewTextBoxColumn8.HeaderText = "Modalità Pagamento"
        DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        DataGridViewTextBoxColumn8.ReadOnly = True
        DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn8.Visible = False
        DataGridViewTextBoxColumn8.Width = 110
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewTextBoxColumn9.DataPropertyName = "nome"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle40
        DataGridViewTextBoxColumn9.HeaderText = "Operatore"
        DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        DataGridViewTextBoxColumn9.ReadOnly = True
        DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn9.Visible = False
        DataGridViewTextBoxColumn9.Width = 220
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewTextBoxColumn10.DataPropertyName = "idscontrino"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle41
        DataGridViewTextBoxColumn10.HeaderText = "iddett"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn10.Visible = False
        DataGridViewTextBoxColumn10.Width = 220
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewTextBoxColumn11.DataPropertyName = "prograde"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle42
        DataGridViewTextBoxColumn11.HeaderText = "Descrizione"
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn11.Visible = False
        DataGridViewTextBoxColumn11.Width = 325
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewTextBoxColumn12.DataPropertyName = "totscon"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle43
        DataGridViewTextBoxColumn12.HeaderText = "Qta"
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn12.Visible = False
        DataGridViewTextBoxColumn12.Width = 40
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewTextBoxColumn13.DataPropertyName = "status"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.NullValue = Nothing
        DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle44
        DataGridViewTextBoxColumn13.HeaderText = "Importo"
        DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        DataGridViewTextBoxColumn13.ReadOnly = True
        DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn13.Visible = False
        DataGridViewTextBoxColumn13.Width = 120
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewTextBoxColumn14.DataPropertyName = "codfis"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle45
        DataGridViewTextBoxColumn14.HeaderText = "I.V.A."
        DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        DataGridViewTextBoxColumn14.ReadOnly = True
        DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn14.Visible = False
        DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewTextBoxColumn15.DataPropertyName = "nlotteria"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.NullValue = Nothing
        DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle46
        DataGridViewTextBoxColumn15.HeaderText = "Totale"
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        DataGridViewTextBoxColumn15.ReadOnly = True
        DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn15.Visible = False
        DataGridViewTextBoxColumn15.Width = 120
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewTextBoxColumn16.DataPropertyName = "tippag"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle47
        DataGridViewTextBoxColumn16.HeaderText = "iva per scontrino"
        DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        DataGridViewTextBoxColumn16.ReadOnly = True
        DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn16.Visible = False
        DataGridViewTextBoxColumn16.Width = 110
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewTextBoxColumn17.DataPropertyName = "nome"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle48
        DataGridViewTextBoxColumn17.HeaderText = "Operatore"
        DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        DataGridViewTextBoxColumn17.ReadOnly = True
        DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn17.Visible = False
        DataGridViewTextBoxColumn17.Width = 220
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewTextBoxColumn18.DataPropertyName = "tippag"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle49
        DataGridViewTextBoxColumn18.HeaderText = "Modalità Pagamento"
        DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        DataGridViewTextBoxColumn18.ReadOnly = True
        DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn18.Visible = False
        DataGridViewTextBoxColumn18.Width = 110
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewTextBoxColumn19.DataPropertyName = "nome"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle50
        DataGridViewTextBoxColumn19.HeaderText = "Operatore"
        DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        DataGridViewTextBoxColumn19.ReadOnly = True
        DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn19.Visible = False
        DataGridViewTextBoxColumn19.Width = 220
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewTextBoxColumn20.DataPropertyName = "iddettprecom"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.NullValue = Nothing
        DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle51
        DataGridViewTextBoxColumn20.HeaderText = "iddett"
        DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        DataGridViewTextBoxColumn20.ReadOnly = True
        DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn20.Visible = False
        DataGridViewTextBoxColumn20.Width = 120
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewTextBoxColumn21.DataPropertyName = "idprecomp"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle52
        DataGridViewTextBoxColumn21.HeaderText = "Descrizione"
        DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        DataGridViewTextBoxColumn21.ReadOnly = True
        DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn21.Visible = False
        DataGridViewTextBoxColumn21.Width = 400
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewTextBoxColumn22.DataPropertyName = "nome"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle53
        DataGridViewTextBoxColumn22.HeaderText = "Qta"
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn22.Visible = False
        DataGridViewTextBoxColumn22.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.DataPropertyName = "idprecomp"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle54.NullValue = Nothing
        DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle54
        DataGridViewTextBoxColumn23.HeaderText = "Importo"
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn23.Visible = False
        DataGridViewTextBoxColumn23.Width = 120
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewTextBoxColumn24.DataPropertyName = "importo"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle55
        DataGridViewTextBoxColumn24.HeaderText = "I.V.A."
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        DataGridViewTextBoxColumn24.ReadOnly = True
        DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn24.Visible = False
        DataGridViewTextBoxColumn24.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewTextBoxColumn25.DataPropertyName = "iva"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle56.NullValue = Nothing
        DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle56
        DataGridViewTextBoxColumn25.HeaderText = "Importo"
        DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        DataGridViewTextBoxColumn25.ReadOnly = True
        DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn25.Visible = False
        DataGridViewTextBoxColumn25.Width = 120
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewTextBoxColumn26.DataPropertyName = "totale"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle57
        DataGridViewTextBoxColumn26.HeaderText = "I.V.A."
        DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        DataGridViewTextBoxColumn26.ReadOnly = True
        DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn26.Visible = False
        DataGridViewTextBoxColumn26.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewTextBoxColumn27.DataPropertyName = "nome"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.NullValue = Nothing
        DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle58
        DataGridViewTextBoxColumn27.HeaderText = "Totale"
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        DataGridViewTextBoxColumn27.ReadOnly = True
        DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn27.Visible = False
        DataGridViewTextBoxColumn27.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.DataPropertyName = "idprecomp"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle59
        DataGridViewTextBoxColumn28.HeaderText = "iva per scontrino"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.ReadOnly = True
        DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn28.Visible = False
        DataGridViewTextBoxColumn28.Width = 400
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.DataPropertyName = "idprecomp"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle60
        DataGridViewTextBoxColumn29.HeaderText = "codice"
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        DataGridViewTextBoxColumn29.ReadOnly = True
        DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn29.Visible = False
        DataGridViewTextBoxColumn29.Width = 60
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.DataPropertyName = "tippag"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle61.NullValue = Nothing
        DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle61
        DataGridViewTextBoxColumn30.HeaderText = "Totale"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        DataGridViewTextBoxColumn30.ReadOnly = True
        DataGridViewTextBoxColumn30.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn30.Visible = False
        DataGridViewTextBoxColumn30.Width = 120
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.DataPropertyName = "nome"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle62
        DataGridViewTextBoxColumn31.HeaderText = "iva per scontrino"
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        DataGridViewTextBoxColumn31.ReadOnly = True
        DataGridViewTextBoxColumn31.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn31.Visible = False
        DataGridViewTextBoxColumn31.Width = 40
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.DataPropertyName = "iddettfree"
    End Sub

End Class
