<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class msgapp
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.base = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.labcerca = New System.Windows.Forms.Label()
        Me.txtcerca = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.gbNotifiche = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtnotifica = New System.Windows.Forms.TextBox()
        Me.lbusers = New System.Windows.Forms.ListBox()
        Me.lbEsiti = New System.Windows.Forms.ListBox()
        Me.lbtokens = New System.Windows.Forms.ListBox()
        Me.btnSendNot = New System.Windows.Forms.Button()
        Me.btnChiudiNot = New System.Windows.Forms.Button()
        Me.groupQuiz = New System.Windows.Forms.GroupBox()
        Me.labNominativo = New System.Windows.Forms.Label()
        Me.elequiz = New System.Windows.Forms.DataGridView()
        Me.gridDomande = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.labtotschede = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.labtotquiz = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labcorrette = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.laberrate = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.labnondate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.labIdoneo = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.labRespinto = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.labpererrori = New System.Windows.Forms.Label()
        Me.labtexterr5 = New System.Windows.Forms.Label()
        Me.labpererrori5 = New System.Windows.Forms.Label()
        Me.btnChiudiQuiz = New System.Windows.Forms.Button()
        Me.groupchat = New System.Windows.Forms.GroupBox()
        Me.btnBackAutom = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.Panel()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipoiscr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidcell = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleonline = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nmsg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizCodice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizPatente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizcorrette = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizerrate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizNondate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quizEsito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.elequiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base.SuspendLayout()
        Me.gbNotifiche.SuspendLayout()
        Me.groupQuiz.SuspendLayout()
        Me.groupchat.SuspendLayout()
        Me.attesa.SuspendLayout()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1000, 640)
        Me.base.TabIndex = 0
        Me.base.Controls.Add(Me.Label1)
        Me.base.Controls.Add(Me.eleIscritti)
        Me.base.Controls.Add(Me.labcerca)
        Me.base.Controls.Add(Me.txtcerca)
        Me.base.Controls.Add(Me.Button1)
        Me.base.Controls.Add(Me.Button5)
        Me.base.Controls.Add(Me.btmback)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Utenti App Mobile"
        '
        'eleIscritti
        '
        Me.eleIscritti.Location = New System.Drawing.Point(10, 35)
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.Size = New System.Drawing.Size(980, 500)
        Me.eleIscritti.TabIndex = 2
        Me.eleIscritti.AllowUserToAddRows = False
        Me.eleIscritti.AllowUserToDeleteRows = False
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.eleCognome, Me.elecodaut, Me.eletipoiscr, Me.eleidcell, Me.eleonline, Me.nmsg})
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.ReadOnly = True
        Me.eleIscritti.AutoGenerateColumns = False
        Me.eleIscritti.RowHeadersWidth = 25
        '
        'labcerca
        '
        Me.labcerca.Location = New System.Drawing.Point(10, 550)
        Me.labcerca.Name = "labcerca"
        Me.labcerca.Size = New System.Drawing.Size(120, 20)
        Me.labcerca.TabIndex = 3
        Me.labcerca.Text = "Cerca cognome"
        '
        'txtcerca
        '
        Me.txtcerca.Location = New System.Drawing.Point(130, 548)
        Me.txtcerca.Name = "txtcerca"
        Me.txtcerca.Size = New System.Drawing.Size(200, 22)
        Me.txtcerca.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 545)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 30)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Invia Notifica"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(530, 545)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(170, 30)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Storico Quiz"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(870, 545)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 30)
        Me.btmback.TabIndex = 7
        Me.btmback.Text = "Esci"
        Me.btmback.UseVisualStyleBackColor = True
        '
        'gbNotifiche
        '
        Me.gbNotifiche.Location = New System.Drawing.Point(200, 120)
        Me.gbNotifiche.Name = "gbNotifiche"
        Me.gbNotifiche.Size = New System.Drawing.Size(600, 380)
        Me.gbNotifiche.TabIndex = 8
        Me.gbNotifiche.Text = "Notifica agli utenti"
        Me.gbNotifiche.Controls.Add(Me.Label2)
        Me.gbNotifiche.Controls.Add(Me.txtnotifica)
        Me.gbNotifiche.Controls.Add(Me.lbusers)
        Me.gbNotifiche.Controls.Add(Me.lbEsiti)
        Me.gbNotifiche.Controls.Add(Me.lbtokens)
        Me.gbNotifiche.Controls.Add(Me.btnSendNot)
        Me.gbNotifiche.Controls.Add(Me.btnChiudiNot)
        Me.gbNotifiche.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Testo della notifica"
        '
        'txtnotifica
        '
        Me.txtnotifica.Location = New System.Drawing.Point(15, 45)
        Me.txtnotifica.Name = "txtnotifica"
        Me.txtnotifica.Size = New System.Drawing.Size(570, 60)
        Me.txtnotifica.TabIndex = 10
        Me.txtnotifica.Multiline = True
        '
        'lbusers
        '
        Me.lbusers.Location = New System.Drawing.Point(15, 115)
        Me.lbusers.Name = "lbusers"
        Me.lbusers.Size = New System.Drawing.Size(250, 200)
        Me.lbusers.TabIndex = 11
        '
        'lbEsiti
        '
        Me.lbEsiti.Location = New System.Drawing.Point(270, 115)
        Me.lbEsiti.Name = "lbEsiti"
        Me.lbEsiti.Size = New System.Drawing.Size(60, 200)
        Me.lbEsiti.TabIndex = 12
        '
        'lbtokens
        '
        Me.lbtokens.Location = New System.Drawing.Point(335, 115)
        Me.lbtokens.Name = "lbtokens"
        Me.lbtokens.Size = New System.Drawing.Size(250, 200)
        Me.lbtokens.TabIndex = 13
        Me.lbtokens.Visible = False
        '
        'btnSendNot
        '
        Me.btnSendNot.Location = New System.Drawing.Point(15, 330)
        Me.btnSendNot.Name = "btnSendNot"
        Me.btnSendNot.Size = New System.Drawing.Size(150, 35)
        Me.btnSendNot.TabIndex = 14
        Me.btnSendNot.Text = "Invia"
        Me.btnSendNot.UseVisualStyleBackColor = True
        '
        'btnChiudiNot
        '
        Me.btnChiudiNot.Location = New System.Drawing.Point(435, 330)
        Me.btnChiudiNot.Name = "btnChiudiNot"
        Me.btnChiudiNot.Size = New System.Drawing.Size(150, 35)
        Me.btnChiudiNot.TabIndex = 15
        Me.btnChiudiNot.Text = "Chiudi"
        Me.btnChiudiNot.UseVisualStyleBackColor = True
        '
        'groupQuiz
        '
        Me.groupQuiz.Location = New System.Drawing.Point(20, 20)
        Me.groupQuiz.Name = "groupQuiz"
        Me.groupQuiz.Size = New System.Drawing.Size(960, 600)
        Me.groupQuiz.TabIndex = 16
        Me.groupQuiz.Text = "Storico quiz App"
        Me.groupQuiz.Controls.Add(Me.labNominativo)
        Me.groupQuiz.Controls.Add(Me.elequiz)
        Me.groupQuiz.Controls.Add(Me.gridDomande)
        Me.groupQuiz.Controls.Add(Me.Label3)
        Me.groupQuiz.Controls.Add(Me.labtotschede)
        Me.groupQuiz.Controls.Add(Me.Label4)
        Me.groupQuiz.Controls.Add(Me.labtotquiz)
        Me.groupQuiz.Controls.Add(Me.Label5)
        Me.groupQuiz.Controls.Add(Me.labcorrette)
        Me.groupQuiz.Controls.Add(Me.Label6)
        Me.groupQuiz.Controls.Add(Me.laberrate)
        Me.groupQuiz.Controls.Add(Me.Label7)
        Me.groupQuiz.Controls.Add(Me.labnondate)
        Me.groupQuiz.Controls.Add(Me.Label8)
        Me.groupQuiz.Controls.Add(Me.labIdoneo)
        Me.groupQuiz.Controls.Add(Me.Label9)
        Me.groupQuiz.Controls.Add(Me.labRespinto)
        Me.groupQuiz.Controls.Add(Me.Label10)
        Me.groupQuiz.Controls.Add(Me.labpererrori)
        Me.groupQuiz.Controls.Add(Me.labtexterr5)
        Me.groupQuiz.Controls.Add(Me.labpererrori5)
        Me.groupQuiz.Controls.Add(Me.btnChiudiQuiz)
        Me.groupQuiz.Visible = False
        '
        'labNominativo
        '
        Me.labNominativo.Location = New System.Drawing.Point(15, 20)
        Me.labNominativo.Name = "labNominativo"
        Me.labNominativo.Size = New System.Drawing.Size(500, 20)
        Me.labNominativo.TabIndex = 17
        Me.labNominativo.Text = ""
        '
        'elequiz
        '
        Me.elequiz.Location = New System.Drawing.Point(15, 45)
        Me.elequiz.Name = "elequiz"
        Me.elequiz.Size = New System.Drawing.Size(560, 300)
        Me.elequiz.TabIndex = 18
        Me.elequiz.AllowUserToAddRows = False
        Me.elequiz.AllowUserToDeleteRows = False
        Me.elequiz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.elequiz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.quizCodice, Me.quizData, Me.quizTipo, Me.quizPatente, Me.quizcorrette, Me.quizerrate, Me.quizNondate, Me.quizEsito})
        Me.elequiz.ReadOnly = True
        Me.elequiz.AutoGenerateColumns = False
        Me.elequiz.RowHeadersWidth = 25
        '
        'gridDomande
        '
        Me.gridDomande.Location = New System.Drawing.Point(585, 45)
        Me.gridDomande.Name = "gridDomande"
        Me.gridDomande.Size = New System.Drawing.Size(360, 300)
        Me.gridDomande.TabIndex = 19
        Me.gridDomande.AllowUserToAddRows = False
        Me.gridDomande.AllowUserToDeleteRows = False
        Me.gridDomande.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridDomande.ReadOnly = True
        Me.gridDomande.RowHeadersWidth = 25
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Schede"
        '
        'labtotschede
        '
        Me.labtotschede.Location = New System.Drawing.Point(140, 360)
        Me.labtotschede.Name = "labtotschede"
        Me.labtotschede.Size = New System.Drawing.Size(80, 20)
        Me.labtotschede.TabIndex = 21
        Me.labtotschede.Text = "0"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(15, 385)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Quesiti"
        '
        'labtotquiz
        '
        Me.labtotquiz.Location = New System.Drawing.Point(140, 385)
        Me.labtotquiz.Name = "labtotquiz"
        Me.labtotquiz.Size = New System.Drawing.Size(80, 20)
        Me.labtotquiz.TabIndex = 23
        Me.labtotquiz.Text = "0"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 410)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Corrette"
        '
        'labcorrette
        '
        Me.labcorrette.Location = New System.Drawing.Point(140, 410)
        Me.labcorrette.Name = "labcorrette"
        Me.labcorrette.Size = New System.Drawing.Size(80, 20)
        Me.labcorrette.TabIndex = 25
        Me.labcorrette.Text = "0"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(15, 435)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Errate"
        '
        'laberrate
        '
        Me.laberrate.Location = New System.Drawing.Point(140, 435)
        Me.laberrate.Name = "laberrate"
        Me.laberrate.Size = New System.Drawing.Size(80, 20)
        Me.laberrate.TabIndex = 27
        Me.laberrate.Text = "0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 460)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Non date"
        '
        'labnondate
        '
        Me.labnondate.Location = New System.Drawing.Point(140, 460)
        Me.labnondate.Name = "labnondate"
        Me.labnondate.Size = New System.Drawing.Size(80, 20)
        Me.labnondate.TabIndex = 29
        Me.labnondate.Text = "0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(260, 360)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Idoneo"
        '
        'labIdoneo
        '
        Me.labIdoneo.Location = New System.Drawing.Point(390, 360)
        Me.labIdoneo.Name = "labIdoneo"
        Me.labIdoneo.Size = New System.Drawing.Size(80, 20)
        Me.labIdoneo.TabIndex = 31
        Me.labIdoneo.Text = "0"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(260, 385)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Respinto"
        '
        'labRespinto
        '
        Me.labRespinto.Location = New System.Drawing.Point(390, 385)
        Me.labRespinto.Name = "labRespinto"
        Me.labRespinto.Size = New System.Drawing.Size(80, 20)
        Me.labRespinto.TabIndex = 33
        Me.labRespinto.Text = "0"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(260, 410)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Errori totali"
        '
        'labpererrori
        '
        Me.labpererrori.Location = New System.Drawing.Point(390, 410)
        Me.labpererrori.Name = "labpererrori"
        Me.labpererrori.Size = New System.Drawing.Size(80, 20)
        Me.labpererrori.TabIndex = 35
        Me.labpererrori.Text = "0 %"
        '
        'labtexterr5
        '
        Me.labtexterr5.Location = New System.Drawing.Point(260, 435)
        Me.labtexterr5.Name = "labtexterr5"
        Me.labtexterr5.Size = New System.Drawing.Size(120, 20)
        Me.labtexterr5.TabIndex = 36
        Me.labtexterr5.Text = "Ultime 5 Schede"
        '
        'labpererrori5
        '
        Me.labpererrori5.Location = New System.Drawing.Point(390, 435)
        Me.labpererrori5.Name = "labpererrori5"
        Me.labpererrori5.Size = New System.Drawing.Size(120, 20)
        Me.labpererrori5.TabIndex = 37
        Me.labpererrori5.Text = "0 %"
        '
        'btnChiudiQuiz
        '
        Me.btnChiudiQuiz.Location = New System.Drawing.Point(820, 555)
        Me.btnChiudiQuiz.Name = "btnChiudiQuiz"
        Me.btnChiudiQuiz.Size = New System.Drawing.Size(120, 30)
        Me.btnChiudiQuiz.TabIndex = 38
        Me.btnChiudiQuiz.Text = "Chiudi"
        Me.btnChiudiQuiz.UseVisualStyleBackColor = True
        '
        'groupchat
        '
        Me.groupchat.Location = New System.Drawing.Point(200, 100)
        Me.groupchat.Name = "groupchat"
        Me.groupchat.Size = New System.Drawing.Size(600, 420)
        Me.groupchat.TabIndex = 39
        Me.groupchat.Text = "Chat"
        Me.groupchat.Controls.Add(Me.btnBackAutom)
        Me.groupchat.Visible = False
        '
        'btnBackAutom
        '
        Me.btnBackAutom.Location = New System.Drawing.Point(460, 375)
        Me.btnBackAutom.Name = "btnBackAutom"
        Me.btnBackAutom.Size = New System.Drawing.Size(120, 30)
        Me.btnBackAutom.TabIndex = 40
        Me.btnBackAutom.Text = "Chiudi"
        Me.btnBackAutom.UseVisualStyleBackColor = True
        '
        'attesa
        '
        Me.attesa.Location = New System.Drawing.Point(300, 250)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(400, 110)
        Me.attesa.TabIndex = 41
        Me.attesa.Controls.Add(Me.msgattesa)
        Me.attesa.Controls.Add(Me.Button8)
        Me.attesa.Visible = False
        Me.attesa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'msgattesa
        '
        Me.msgattesa.Location = New System.Drawing.Point(10, 20)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(380, 30)
        Me.msgattesa.TabIndex = 42
        Me.msgattesa.Text = "Attendere ..."
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(140, 65)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 30)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "Annulla"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'codcand
        '
        Me.codcand.DataPropertyName = "cod_ana"
        Me.codcand.HeaderText = "Codice"
        Me.codcand.Name = "codcand"
        Me.codcand.Width = 70
        '
        'eleCognome
        '
        Me.eleCognome.DataPropertyName = "nome"
        Me.eleCognome.HeaderText = "Nominativo"
        Me.eleCognome.Name = "eleCognome"
        Me.eleCognome.Width = 260
        '
        'elecodaut
        '
        Me.elecodaut.DataPropertyName = "codaut"
        Me.elecodaut.HeaderText = "Autoscuola"
        Me.elecodaut.Name = "elecodaut"
        Me.elecodaut.Width = 90
        '
        'eletipoiscr
        '
        Me.eletipoiscr.DataPropertyName = "pat"
        Me.eletipoiscr.HeaderText = "Corso"
        Me.eletipoiscr.Name = "eletipoiscr"
        Me.eletipoiscr.Width = 150
        '
        'eleidcell
        '
        Me.eleidcell.DataPropertyName = "idcell"
        Me.eleidcell.HeaderText = "Token"
        Me.eleidcell.Name = "eleidcell"
        Me.eleidcell.Width = 150
        Me.eleidcell.Visible = False
        '
        'eleonline
        '
        Me.eleonline.DataPropertyName = "status"
        Me.eleonline.HeaderText = "Stato"
        Me.eleonline.Name = "eleonline"
        Me.eleonline.Width = 90
        '
        'nmsg
        '
        Me.nmsg.DataPropertyName = "nmsg"
        Me.nmsg.HeaderText = "Messaggi"
        Me.nmsg.Name = "nmsg"
        Me.nmsg.Width = 80
        '
        'quizCodice
        '
        Me.quizCodice.DataPropertyName = "idschede"
        Me.quizCodice.HeaderText = "Scheda"
        Me.quizCodice.Name = "quizCodice"
        Me.quizCodice.Width = 60
        '
        'quizData
        '
        Me.quizData.DataPropertyName = "dataora"
        Me.quizData.HeaderText = "Data"
        Me.quizData.Name = "quizData"
        Me.quizData.Width = 130
        '
        'quizTipo
        '
        Me.quizTipo.DataPropertyName = "tipo"
        Me.quizTipo.HeaderText = "Tipo"
        Me.quizTipo.Name = "quizTipo"
        Me.quizTipo.Width = 60
        '
        'quizPatente
        '
        Me.quizPatente.DataPropertyName = "patente"
        Me.quizPatente.HeaderText = "Corso"
        Me.quizPatente.Name = "quizPatente"
        Me.quizPatente.Width = 60
        '
        'quizcorrette
        '
        Me.quizcorrette.DataPropertyName = "corrette"
        Me.quizcorrette.HeaderText = "Corrette"
        Me.quizcorrette.Name = "quizcorrette"
        Me.quizcorrette.Width = 60
        '
        'quizerrate
        '
        Me.quizerrate.DataPropertyName = "errate"
        Me.quizerrate.HeaderText = "Errate"
        Me.quizerrate.Name = "quizerrate"
        Me.quizerrate.Width = 60
        '
        'quizNondate
        '
        Me.quizNondate.DataPropertyName = "nondate"
        Me.quizNondate.HeaderText = "Non date"
        Me.quizNondate.Name = "quizNondate"
        Me.quizNondate.Width = 60
        '
        'quizEsito
        '
        Me.quizEsito.DataPropertyName = "esito"
        Me.quizEsito.HeaderText = "Esito"
        Me.quizEsito.Name = "quizEsito"
        Me.quizEsito.Width = 50
        '
        'msgapp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.gbNotifiche)
        Me.Controls.Add(Me.groupQuiz)
        Me.Controls.Add(Me.groupchat)
        Me.Controls.Add(Me.attesa)
        Me.Name = "msgapp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Utenti App Mobile"
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.elequiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridDomande, System.ComponentModel.ISupportInitialize).EndInit()
        Me.attesa.ResumeLayout(False)
        Me.groupchat.ResumeLayout(False)
        Me.groupQuiz.ResumeLayout(False)
        Me.gbNotifiche.ResumeLayout(False)
        Me.base.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents eleIscritti As System.Windows.Forms.DataGridView
    Friend WithEvents labcerca As System.Windows.Forms.Label
    Friend WithEvents txtcerca As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents gbNotifiche As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtnotifica As System.Windows.Forms.TextBox
    Friend WithEvents lbusers As System.Windows.Forms.ListBox
    Friend WithEvents lbEsiti As System.Windows.Forms.ListBox
    Friend WithEvents lbtokens As System.Windows.Forms.ListBox
    Friend WithEvents btnSendNot As System.Windows.Forms.Button
    Friend WithEvents btnChiudiNot As System.Windows.Forms.Button
    Friend WithEvents groupQuiz As System.Windows.Forms.GroupBox
    Friend WithEvents labNominativo As System.Windows.Forms.Label
    Friend WithEvents elequiz As System.Windows.Forms.DataGridView
    Friend WithEvents gridDomande As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labtotschede As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents labtotquiz As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents labcorrette As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents laberrate As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents labnondate As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents labIdoneo As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents labRespinto As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents labpererrori As System.Windows.Forms.Label
    Friend WithEvents labtexterr5 As System.Windows.Forms.Label
    Friend WithEvents labpererrori5 As System.Windows.Forms.Label
    Friend WithEvents btnChiudiQuiz As System.Windows.Forms.Button
    Friend WithEvents groupchat As System.Windows.Forms.GroupBox
    Friend WithEvents btnBackAutom As System.Windows.Forms.Button
    Friend WithEvents attesa As System.Windows.Forms.Panel
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents codcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleCognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecodaut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletipoiscr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleidcell As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleonline As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nmsg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizCodice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizTipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizPatente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizcorrette As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizerrate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizNondate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quizEsito As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
