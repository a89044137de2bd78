<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class preTeoria
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CercaCand As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
    Friend WithEvents tprot As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.base = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dEsame = New GarbeTo.MiaData()
        Me.lDay = New System.Windows.Forms.Label()
        Me.Fascia = New System.Windows.Forms.ComboBox()
        Me.sedeesame = New System.Windows.Forms.TextBox()
        Me.eleCandidati = New System.Windows.Forms.DataGridView()
        Me.codric = New System.Windows.Forms.Label()
        Me.btnFR = New System.Windows.Forms.Button()
        Me.codidseduta = New System.Windows.Forms.Label()
        Me.btnEsitiAutomatici = New System.Windows.Forms.Button()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.cbTipoQuiz = New System.Windows.Forms.ComboBox()
        Me.lTipo = New System.Windows.Forms.Label()
        Me.BtnSiracusa = New System.Windows.Forms.Button()
        Me.CercaCand = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btnSalva = New System.Windows.Forms.Button()
        Me.tprot = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenpatril = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidstatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codinesacand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleaula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleturno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCQC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elelingua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleaudio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleesito = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.elescheda = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.elelinkscheda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemctc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleesitoori = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledown = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.base.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.eleCandidati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Controls.Add(Me.Label1)
        Me.base.Controls.Add(Me.dEsame)
        Me.base.Controls.Add(Me.lDay)
        Me.base.Controls.Add(Me.Label2)
        Me.base.Controls.Add(Me.Fascia)
        Me.base.Controls.Add(Me.Label3)
        Me.base.Controls.Add(Me.sedeesame)
        Me.base.Controls.Add(Me.Label4)
        Me.base.Controls.Add(Me.codautos)
        Me.base.Controls.Add(Me.Label5)
        Me.base.Controls.Add(Me.cbTipoQuiz)
        Me.base.Controls.Add(Me.GroupBox2)
        Me.base.Controls.Add(Me.CercaCand)
        Me.base.Controls.Add(Me.tprot)
        Me.base.Controls.Add(Me.btnFR)
        Me.base.Controls.Add(Me.btnEsitiAutomatici)
        Me.base.Controls.Add(Me.BtnSiracusa)
        Me.base.Controls.Add(Me.Button5)
        Me.base.Controls.Add(Me.btnSalva)
        Me.base.Controls.Add(Me.codric)
        Me.base.Controls.Add(Me.codidseduta)
        Me.base.Controls.Add(Me.lTipo)
        Me.base.Dock = System.Windows.Forms.DockStyle.Fill
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1100, 640)
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 22)
        Me.Label1.Text = "DATA ESAME"
        '
        'dEsame
        '
        Me.dEsame.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dEsame.Location = New System.Drawing.Point(12, 36)
        Me.dEsame.Name = "dEsame"
        Me.dEsame.Size = New System.Drawing.Size(130, 27)
        Me.dEsame.TabIndex = 0
        '
        'lDay
        '
        Me.lDay.AutoSize = False
        Me.lDay.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDay.ForeColor = System.Drawing.Color.White
        Me.lDay.Location = New System.Drawing.Point(148, 40)
        Me.lDay.Name = "lDay"
        Me.lDay.Size = New System.Drawing.Size(150, 22)
        Me.lDay.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(310, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 22)
        Me.Label2.Text = "FASCIA"
        '
        'Fascia
        '
        Me.Fascia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Fascia.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fascia.FormattingEnabled = True
        Me.Fascia.Items.AddRange(New Object() {"MATTINA", "POMERIGGIO"})
        Me.Fascia.Location = New System.Drawing.Point(310, 36)
        Me.Fascia.Name = "Fascia"
        Me.Fascia.Size = New System.Drawing.Size(140, 27)
        Me.Fascia.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(460, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 22)
        Me.Label3.Text = "SEDE ESAME"
        '
        'sedeesame
        '
        Me.sedeesame.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sedeesame.Location = New System.Drawing.Point(460, 36)
        Me.sedeesame.Name = "sedeesame"
        Me.sedeesame.Size = New System.Drawing.Size(300, 26)
        Me.sedeesame.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(770, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 22)
        Me.Label4.Text = "AUTOSCUOLA"
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = True
        Me.codautos.Location = New System.Drawing.Point(770, 36)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(110, 27)
        Me.codautos.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(890, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 22)
        Me.Label5.Text = "TIPO QUIZ"
        '
        'cbTipoQuiz
        '
        Me.cbTipoQuiz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoQuiz.Enabled = False
        Me.cbTipoQuiz.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoQuiz.FormattingEnabled = True
        Me.cbTipoQuiz.Items.AddRange(New Object() {"PATENTI", "C.Q.C."})
        Me.cbTipoQuiz.Location = New System.Drawing.Point(890, 36)
        Me.cbTipoQuiz.Name = "cbTipoQuiz"
        Me.cbTipoQuiz.Size = New System.Drawing.Size(140, 27)
        Me.cbTipoQuiz.TabIndex = 4
        '
        'CercaCand
        '
        Me.CercaCand.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.CercaCand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CercaCand.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CercaCand.Location = New System.Drawing.Point(12, 76)
        Me.CercaCand.Name = "CercaCand"
        Me.CercaCand.Size = New System.Drawing.Size(150, 40)
        Me.CercaCand.TabIndex = 5
        Me.CercaCand.Text = "AGGIUNGI CANDIDATO"
        Me.CercaCand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CercaCand.UseVisualStyleBackColor = False
        '
        'tprot
        '
        Me.tprot.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tprot.Location = New System.Drawing.Point(170, 84)
        Me.tprot.Name = "tprot"
        Me.tprot.Size = New System.Drawing.Size(160, 26)
        Me.tprot.TabIndex = 6
        Me.tprot.Visible = False
        '
        'btnFR
        '
        Me.btnFR.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnFR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFR.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFR.Location = New System.Drawing.Point(340, 76)
        Me.btnFR.Name = "btnFR"
        Me.btnFR.Size = New System.Drawing.Size(150, 40)
        Me.btnFR.TabIndex = 7
        Me.btnFR.Text = "FOGLI ROSA"
        Me.btnFR.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFR.UseVisualStyleBackColor = False
        '
        'btnEsitiAutomatici
        '
        Me.btnEsitiAutomatici.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnEsitiAutomatici.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEsitiAutomatici.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsitiAutomatici.Location = New System.Drawing.Point(500, 76)
        Me.btnEsitiAutomatici.Name = "btnEsitiAutomatici"
        Me.btnEsitiAutomatici.Size = New System.Drawing.Size(170, 40)
        Me.btnEsitiAutomatici.TabIndex = 8
        Me.btnEsitiAutomatici.Text = "ESITI DAL PORTALE"
        Me.btnEsitiAutomatici.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEsitiAutomatici.UseVisualStyleBackColor = False
        '
        'BtnSiracusa
        '
        Me.BtnSiracusa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnSiracusa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSiracusa.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSiracusa.Location = New System.Drawing.Point(680, 76)
        Me.BtnSiracusa.Name = "BtnSiracusa"
        Me.BtnSiracusa.Size = New System.Drawing.Size(170, 40)
        Me.BtnSiracusa.TabIndex = 9
        Me.BtnSiracusa.Text = "FILE TEORIE"
        Me.BtnSiracusa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSiracusa.UseVisualStyleBackColor = False
        Me.BtnSiracusa.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(930, 76)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 40)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "ELIMINA SEDUTA"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'btnSalva
        '
        Me.btnSalva.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnSalva.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalva.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalva.Location = New System.Drawing.Point(856, 76)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(70, 40)
        Me.btnSalva.TabIndex = 12
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.UseVisualStyleBackColor = False
        '
        'codric
        '
        Me.codric.Location = New System.Drawing.Point(1000, 0)
        Me.codric.Name = "codric"
        Me.codric.Size = New System.Drawing.Size(40, 13)
        Me.codric.Text = "0"
        Me.codric.Visible = False
        '
        'codidseduta
        '
        Me.codidseduta.Location = New System.Drawing.Point(1000, 0)
        Me.codidseduta.Name = "codidseduta"
        Me.codidseduta.Size = New System.Drawing.Size(40, 13)
        Me.codidseduta.Text = "0"
        Me.codidseduta.Visible = False
        '
        'lTipo
        '
        Me.lTipo.Location = New System.Drawing.Point(1000, 0)
        Me.lTipo.Name = "lTipo"
        Me.lTipo.Size = New System.Drawing.Size(40, 13)
        Me.lTipo.Text = "T"
        Me.lTipo.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.eleCandidati)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(12, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1076, 504)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Elenco Candidati"
        '
        'eleCandidati
        '
        Me.eleCandidati.AllowUserToAddRows = False
        Me.eleCandidati.AllowUserToDeleteRows = False
        Me.eleCandidati.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.eleCandidati.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleCandidati.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.elenpatril, Me.eleidstatino, Me.eleNum, Me.codinesacand, Me.eleaula, Me.eleturno, Me.elecodaut, Me.elecognome, Me.elenome, Me.elepat, Me.eleCQC, Me.elestatino, Me.elecodcand, Me.elelingua, Me.eleaudio, Me.eleesito, Me.elescheda, Me.elelinkscheda, Me.elemctc, Me.eleesitoori, Me.eledown})
        Me.eleCandidati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eleCandidati.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleCandidati.ForeColor = System.Drawing.Color.Black
        Me.eleCandidati.Location = New System.Drawing.Point(3, 22)
        Me.eleCandidati.MultiSelect = False
        Me.eleCandidati.Name = "eleCandidati"
        Me.eleCandidati.RowHeadersVisible = False
        Me.eleCandidati.RowTemplate.Height = 30
        Me.eleCandidati.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleCandidati.Size = New System.Drawing.Size(1070, 479)
        Me.eleCandidati.TabIndex = 11
        '
        'codcand
        '
        Me.codcand.ReadOnly = True
        Me.codcand.HeaderText = "cod"
        Me.codcand.Name = "codcand"
        Me.codcand.Width = 60
        Me.codcand.Visible = False
        '
        'elenpatril
        '
        Me.elenpatril.ReadOnly = True
        Me.elenpatril.HeaderText = "N. PATENTE"
        Me.elenpatril.Name = "elenpatril"
        Me.elenpatril.Width = 100
        Me.elenpatril.Visible = False
        '
        'eleidstatino
        '
        Me.eleidstatino.ReadOnly = True
        Me.eleidstatino.HeaderText = "idstatino"
        Me.eleidstatino.Name = "eleidstatino"
        Me.eleidstatino.Width = 60
        Me.eleidstatino.Visible = False
        '
        'eleNum
        '
        Me.eleNum.ReadOnly = True
        Me.eleNum.HeaderText = "N°"
        Me.eleNum.Name = "eleNum"
        Me.eleNum.Width = 35
        '
        'codinesacand
        '
        Me.codinesacand.ReadOnly = True
        Me.codinesacand.HeaderText = "idesacand"
        Me.codinesacand.Name = "codinesacand"
        Me.codinesacand.Width = 60
        Me.codinesacand.Visible = False
        '
        'eleaula
        '
        Me.eleaula.HeaderText = "AULA"
        Me.eleaula.Name = "eleaula"
        Me.eleaula.Width = 45
        '
        'eleturno
        '
        Me.eleturno.HeaderText = "TURNO"
        Me.eleturno.Name = "eleturno"
        Me.eleturno.Width = 50
        '
        'elecodaut
        '
        Me.elecodaut.ReadOnly = True
        Me.elecodaut.HeaderText = "AUT."
        Me.elecodaut.Name = "elecodaut"
        Me.elecodaut.Width = 50
        '
        'elecognome
        '
        Me.elecognome.ReadOnly = True
        Me.elecognome.HeaderText = "COGNOME"
        Me.elecognome.Name = "elecognome"
        Me.elecognome.Width = 160
        '
        'elenome
        '
        Me.elenome.ReadOnly = True
        Me.elenome.HeaderText = "NOME"
        Me.elenome.Name = "elenome"
        Me.elenome.Width = 140
        '
        'elepat
        '
        Me.elepat.ReadOnly = True
        Me.elepat.HeaderText = "PAT."
        Me.elepat.Name = "elepat"
        Me.elepat.Width = 50
        '
        'eleCQC
        '
        Me.eleCQC.ReadOnly = True
        Me.eleCQC.HeaderText = "CQC"
        Me.eleCQC.Name = "eleCQC"
        Me.eleCQC.Width = 60
        Me.eleCQC.Visible = False
        '
        'elestatino
        '
        Me.elestatino.ReadOnly = True
        Me.elestatino.HeaderText = "STATINO / PROT."
        Me.elestatino.Name = "elestatino"
        Me.elestatino.Width = 120
        '
        'elecodcand
        '
        Me.elecodcand.ReadOnly = True
        Me.elecodcand.HeaderText = "MARCA"
        Me.elecodcand.Name = "elecodcand"
        Me.elecodcand.Width = 110
        '
        'elelingua
        '
        Me.elelingua.HeaderText = "LINGUA"
        Me.elelingua.Name = "elelingua"
        Me.elelingua.Width = 60
        '
        'eleaudio
        '
        Me.eleaudio.HeaderText = "AUDIO"
        Me.eleaudio.Name = "eleaudio"
        Me.eleaudio.Width = 55
        '
        'eleesito
        '
        Me.eleesito.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.eleesito.Items.AddRange(New Object() {"*SELEZIONA*", "IDONEO", "RESPINTO", "ASSENTE"})
        Me.eleesito.HeaderText = "ESITO"
        Me.eleesito.Name = "eleesito"
        Me.eleesito.Width = 120
        '
        'elescheda
        '
        Me.elescheda.ReadOnly = True
        Me.elescheda.HeaderText = "SCHEDA"
        Me.elescheda.Name = "elescheda"
        Me.elescheda.Width = 55
        '
        'elelinkscheda
        '
        Me.elelinkscheda.ReadOnly = True
        Me.elelinkscheda.HeaderText = "idscheda"
        Me.elelinkscheda.Name = "elelinkscheda"
        Me.elelinkscheda.Width = 60
        Me.elelinkscheda.Visible = False
        '
        'elemctc
        '
        Me.elemctc.ReadOnly = True
        Me.elemctc.HeaderText = "mctc"
        Me.elemctc.Name = "elemctc"
        Me.elemctc.Width = 60
        Me.elemctc.Visible = False
        '
        'eleesitoori
        '
        Me.eleesitoori.ReadOnly = True
        Me.eleesitoori.HeaderText = "esito"
        Me.eleesitoori.Name = "eleesitoori"
        Me.eleesitoori.Width = 40
        Me.eleesitoori.Visible = False
        '
        'eledown
        '
        Me.eledown.ReadOnly = True
        Me.eledown.HeaderText = "down"
        Me.eledown.Name = "eledown"
        Me.eledown.Width = 40
        Me.eledown.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'preTeoria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 640)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "preTeoria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nuova Prenotazione Esami Teoria"
        Me.base.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.eleCandidati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
