Partial Public Class frmmenu

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.base = New System.Windows.Forms.Panel()
        Me.LBASE = New System.Windows.Forms.Label()
        Me.BtmIscrizioni = New System.Windows.Forms.Button()
        Me.BtmStatePat = New System.Windows.Forms.Button()
        Me.BtmEsami = New System.Windows.Forms.Button()
        Me.BtmGuide = New System.Windows.Forms.Button()
        Me.BtmCorsi = New System.Windows.Forms.Button()
        Me.BtmApp = New System.Windows.Forms.Button()
        Me.BtmSerOnline = New System.Windows.Forms.Button()
        Me.BtmStrumenti = New System.Windows.Forms.Button()
        Me.BtmContab = New System.Windows.Forms.Button()
        Me.BtmUnicredit = New System.Windows.Forms.Button()
        Me.LServizi = New System.Windows.Forms.Label()
        Me.btnRinnovab = New System.Windows.Forms.Button()
        Me.btnEsami = New System.Windows.Forms.Button()
        Me.btnNaviga = New System.Windows.Forms.Button()
        Me.btnAccRinn = New System.Windows.Forms.Button()
        Me.btnPratiche = New System.Windows.Forms.Button()
        Me.btnSati = New System.Windows.Forms.Button()
        Me.groupLogin = New System.Windows.Forms.GroupBox()
        Me.codseri = New GarbeTo.MyTextBox()
        Me.versprogr = New GarbeTo.MyTextBox()
        Me.btmLogin = New System.Windows.Forms.Button()
        Me.btmLogout = New System.Windows.Forms.Button()
        Me.BtmConfig = New System.Windows.Forms.Button()
        Me.Lutente = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtmExit = New System.Windows.Forms.Button()
        Me.gbEvidenze = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.eleEvidenze = New System.Windows.Forms.DataGridView()
        Me.dAutoscuole = New System.Windows.Forms.DataGridView()
        Me.Dprovince = New System.Windows.Forms.DataGridView()
        Me.Desteri = New System.Windows.Forms.DataGridView()
        Me.Dcomuni = New System.Windows.Forms.DataGridView()
        Me.doperatori = New System.Windows.Forms.DataGridView()
        Me.dgquiz = New System.Windows.Forms.DataGridView()
        Me.TIPOISCR = New System.Windows.Forms.ListBox()
        Me.tipoiscrsigle = New System.Windows.Forms.ListBox()
        Me.codstatrich = New System.Windows.Forms.ComboBox()
        Me.cbstatoiuv = New System.Windows.Forms.ComboBox()
        Me.response = New System.Windows.Forms.RichTextBox()
        Me.SOLUTION = New System.Windows.Forms.Label()
        Me.grouProtocollo = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.propat = New System.Windows.Forms.MaskedTextBox()
        Me.backCand = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.gbAttivazione = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CreaNewIscrizione = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.gbLicenza = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtIdlicenza = New GarbeTo.MyTextBox()
        Me.txtscadenza = New GarbeTo.MyTextBox()
        Me.txttipolic = New GarbeTo.MyTextBox()
        Me.stringat = New GarbeTo.MyTextBox()
        Me.txtcod = New GarbeTo.MyTextBox()
        Me.prikey = New System.Windows.Forms.RichTextBox()
        Me.satiidkey = New System.Windows.Forms.RichTextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ncol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipologia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleEvento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidsorgente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidevidenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idoperat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOMINATIVO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LIVELLO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codpin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.scadenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cancellato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumOp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.base)
        '
        'LBASE
        '
        Me.LBASE.Location = New System.Drawing.Point(20, 10)
        Me.LBASE.Name = "LBASE"
        Me.LBASE.Size = New System.Drawing.Size(460, 24)
        Me.LBASE.Text = "GESTIONE AUTOSCUOLA"
        Me.LBASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.base.Controls.Add(Me.LBASE)
        '
        'BtmIscrizioni
        '
        Me.BtmIscrizioni.Location = New System.Drawing.Point(20, 45)
        Me.BtmIscrizioni.Name = "BtmIscrizioni"
        Me.BtmIscrizioni.Size = New System.Drawing.Size(225, 54)
        Me.BtmIscrizioni.Text = "ISCRIZIONI"
        Me.BtmIscrizioni.Enabled = False
        Me.base.Controls.Add(Me.BtmIscrizioni)
        '
        'BtmStatePat
        '
        Me.BtmStatePat.Location = New System.Drawing.Point(255, 45)
        Me.BtmStatePat.Name = "BtmStatePat"
        Me.BtmStatePat.Size = New System.Drawing.Size(225, 54)
        Me.BtmStatePat.Text = "FOGLI ROSA E PATENTI"
        Me.BtmStatePat.Enabled = False
        Me.base.Controls.Add(Me.BtmStatePat)
        '
        'BtmEsami
        '
        Me.BtmEsami.Location = New System.Drawing.Point(20, 107)
        Me.BtmEsami.Name = "BtmEsami"
        Me.BtmEsami.Size = New System.Drawing.Size(225, 54)
        Me.BtmEsami.Text = "ESAMI"
        Me.BtmEsami.Enabled = False
        Me.base.Controls.Add(Me.BtmEsami)
        '
        'BtmGuide
        '
        Me.BtmGuide.Location = New System.Drawing.Point(255, 107)
        Me.BtmGuide.Name = "BtmGuide"
        Me.BtmGuide.Size = New System.Drawing.Size(225, 54)
        Me.BtmGuide.Text = "GUIDE"
        Me.BtmGuide.Enabled = False
        Me.base.Controls.Add(Me.BtmGuide)
        '
        'BtmCorsi
        '
        Me.BtmCorsi.Location = New System.Drawing.Point(20, 169)
        Me.BtmCorsi.Name = "BtmCorsi"
        Me.BtmCorsi.Size = New System.Drawing.Size(225, 54)
        Me.BtmCorsi.Text = "CORSI"
        Me.BtmCorsi.Enabled = False
        Me.base.Controls.Add(Me.BtmCorsi)
        '
        'BtmApp
        '
        Me.BtmApp.Location = New System.Drawing.Point(255, 169)
        Me.BtmApp.Name = "BtmApp"
        Me.BtmApp.Size = New System.Drawing.Size(225, 54)
        Me.BtmApp.Text = "APP"
        Me.BtmApp.Enabled = False
        Me.base.Controls.Add(Me.BtmApp)
        '
        'BtmSerOnline
        '
        Me.BtmSerOnline.Location = New System.Drawing.Point(20, 231)
        Me.BtmSerOnline.Name = "BtmSerOnline"
        Me.BtmSerOnline.Size = New System.Drawing.Size(225, 54)
        Me.BtmSerOnline.Text = "SERVIZI ON LINE"
        Me.BtmSerOnline.Enabled = False
        Me.base.Controls.Add(Me.BtmSerOnline)
        '
        'BtmStrumenti
        '
        Me.BtmStrumenti.Location = New System.Drawing.Point(255, 231)
        Me.BtmStrumenti.Name = "BtmStrumenti"
        Me.BtmStrumenti.Size = New System.Drawing.Size(225, 54)
        Me.BtmStrumenti.Text = "STRUMENTI"
        Me.BtmStrumenti.Enabled = False
        Me.base.Controls.Add(Me.BtmStrumenti)
        '
        'BtmContab
        '
        Me.BtmContab.Location = New System.Drawing.Point(20, 293)
        Me.BtmContab.Name = "BtmContab"
        Me.BtmContab.Size = New System.Drawing.Size(225, 54)
        Me.BtmContab.Text = "CONTABILITA'"
        Me.BtmContab.Enabled = False
        Me.base.Controls.Add(Me.BtmContab)
        '
        'BtmUnicredit
        '
        Me.BtmUnicredit.Location = New System.Drawing.Point(255, 293)
        Me.BtmUnicredit.Name = "BtmUnicredit"
        Me.BtmUnicredit.Size = New System.Drawing.Size(225, 54)
        Me.BtmUnicredit.Text = "PAGOPA"
        Me.BtmUnicredit.Enabled = False
        Me.base.Controls.Add(Me.BtmUnicredit)
        '
        'LServizi
        '
        Me.LServizi.Location = New System.Drawing.Point(20, 365)
        Me.LServizi.Name = "LServizi"
        Me.LServizi.Size = New System.Drawing.Size(460, 24)
        Me.LServizi.Text = "SERVIZI"
        Me.LServizi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.base.Controls.Add(Me.LServizi)
        '
        'btnRinnovab
        '
        Me.btnRinnovab.Location = New System.Drawing.Point(20, 395)
        Me.btnRinnovab.Name = "btnRinnovab"
        Me.btnRinnovab.Size = New System.Drawing.Size(150, 46)
        Me.btnRinnovab.Text = "RINNOVABILITA'"
        Me.btnRinnovab.Enabled = False
        Me.base.Controls.Add(Me.btnRinnovab)
        '
        'btnEsami
        '
        Me.btnEsami.Location = New System.Drawing.Point(177, 395)
        Me.btnEsami.Name = "btnEsami"
        Me.btnEsami.Size = New System.Drawing.Size(150, 46)
        Me.btnEsami.Text = "NAVIGATORE ESAMI"
        Me.btnEsami.Enabled = False
        Me.base.Controls.Add(Me.btnEsami)
        '
        'btnNaviga
        '
        Me.btnNaviga.Location = New System.Drawing.Point(334, 395)
        Me.btnNaviga.Name = "btnNaviga"
        Me.btnNaviga.Size = New System.Drawing.Size(150, 46)
        Me.btnNaviga.Text = "PLANNING GUIDE"
        Me.btnNaviga.Enabled = False
        Me.base.Controls.Add(Me.btnNaviga)
        '
        'btnAccRinn
        '
        Me.btnAccRinn.Location = New System.Drawing.Point(20, 447)
        Me.btnAccRinn.Name = "btnAccRinn"
        Me.btnAccRinn.Size = New System.Drawing.Size(150, 46)
        Me.btnAccRinn.Text = "APRI RINNOVO DA PROTOCOLLO"
        Me.btnAccRinn.Enabled = False
        Me.base.Controls.Add(Me.btnAccRinn)
        '
        'btnPratiche
        '
        Me.btnPratiche.Location = New System.Drawing.Point(177, 447)
        Me.btnPratiche.Name = "btnPratiche"
        Me.btnPratiche.Size = New System.Drawing.Size(150, 46)
        Me.btnPratiche.Text = "CASSA"
        Me.btnPratiche.Enabled = False
        Me.base.Controls.Add(Me.btnPratiche)
        '
        'btnSati
        '
        Me.btnSati.Location = New System.Drawing.Point(334, 447)
        Me.btnSati.Name = "btnSati"
        Me.btnSati.Size = New System.Drawing.Size(150, 46)
        Me.btnSati.Text = "PAGAMENTO LIBERO"
        Me.btnSati.Enabled = False
        Me.base.Controls.Add(Me.btnSati)
        '
        'groupLogin
        '
        Me.groupLogin.Location = New System.Drawing.Point(500, 10)
        Me.groupLogin.Name = "groupLogin"
        Me.groupLogin.Size = New System.Drawing.Size(480, 150)
        Me.groupLogin.Text = "ACCESSO"
        Me.base.Controls.Add(Me.groupLogin)
        '
        'codseri
        '
        Me.codseri.Location = New System.Drawing.Point(15, 25)
        Me.codseri.Name = "codseri"
        Me.codseri.Size = New System.Drawing.Size(120, 22)
        Me.groupLogin.Controls.Add(Me.codseri)
        '
        'versprogr
        '
        Me.versprogr.Location = New System.Drawing.Point(145, 25)
        Me.versprogr.Name = "versprogr"
        Me.versprogr.Size = New System.Drawing.Size(120, 22)
        Me.versprogr.ReadOnly = True
        Me.groupLogin.Controls.Add(Me.versprogr)
        '
        'btmLogin
        '
        Me.btmLogin.Location = New System.Drawing.Point(280, 20)
        Me.btmLogin.Name = "btmLogin"
        Me.btmLogin.Size = New System.Drawing.Size(90, 32)
        Me.btmLogin.Text = "LOGIN"
        Me.btmLogin.Enabled = False
        Me.groupLogin.Controls.Add(Me.btmLogin)
        '
        'btmLogout
        '
        Me.btmLogout.Location = New System.Drawing.Point(280, 20)
        Me.btmLogout.Name = "btmLogout"
        Me.btmLogout.Size = New System.Drawing.Size(90, 32)
        Me.btmLogout.Text = "LOGOUT"
        Me.btmLogout.Visible = False
        Me.groupLogin.Controls.Add(Me.btmLogout)
        '
        'BtmConfig
        '
        Me.BtmConfig.Location = New System.Drawing.Point(380, 20)
        Me.BtmConfig.Name = "BtmConfig"
        Me.BtmConfig.Size = New System.Drawing.Size(90, 32)
        Me.BtmConfig.Text = "CONFIG."
        Me.BtmConfig.Enabled = False
        Me.groupLogin.Controls.Add(Me.BtmConfig)
        '
        'Lutente
        '
        Me.Lutente.Location = New System.Drawing.Point(15, 62)
        Me.Lutente.Name = "Lutente"
        Me.Lutente.Size = New System.Drawing.Size(350, 22)
        Me.Lutente.Text = "NESSUN UTENTE CONNESSO"
        Me.Lutente.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.groupLogin.Controls.Add(Me.Lutente)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 100)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 36)
        Me.Button1.Text = "INFO"
        Me.Button1.Visible = False
        Me.groupLogin.Controls.Add(Me.Button1)
        '
        'BtmExit
        '
        Me.BtmExit.Location = New System.Drawing.Point(280, 100)
        Me.BtmExit.Name = "BtmExit"
        Me.BtmExit.Size = New System.Drawing.Size(90, 36)
        Me.BtmExit.Text = "ESCI"
        Me.groupLogin.Controls.Add(Me.BtmExit)
        '
        'gbEvidenze
        '
        Me.gbEvidenze.Location = New System.Drawing.Point(500, 170)
        Me.gbEvidenze.Name = "gbEvidenze"
        Me.gbEvidenze.Size = New System.Drawing.Size(480, 330)
        Me.gbEvidenze.Text = "EVIDENZE"
        Me.base.Controls.Add(Me.gbEvidenze)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(8, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 302)
        Me.gbEvidenze.Controls.Add(Me.Panel1)
        '
        'eleEvidenze
        '
        Me.eleEvidenze.Location = New System.Drawing.Point(0, 0)
        Me.eleEvidenze.Name = "eleEvidenze"
        Me.eleEvidenze.Size = New System.Drawing.Size(464, 302)
        Me.eleEvidenze.AllowUserToAddRows = False
        Me.eleEvidenze.AllowUserToDeleteRows = False
        Me.eleEvidenze.ReadOnly = True
        Me.eleEvidenze.RowHeadersVisible = False
        Me.eleEvidenze.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleEvidenze.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eleEvidenze.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ncol, Me.eletipologia, Me.eleEvento, Me.eleidsorgente, Me.eleidevidenza})
        Me.Panel1.Controls.Add(Me.eleEvidenze)
        '
        'dAutoscuole
        '
        Me.dAutoscuole.Location = New System.Drawing.Point(500, 510)
        Me.dAutoscuole.Name = "dAutoscuole"
        Me.dAutoscuole.Size = New System.Drawing.Size(100, 60)
        Me.dAutoscuole.Visible = False
        Me.dAutoscuole.AllowUserToAddRows = False
        Me.base.Controls.Add(Me.dAutoscuole)
        '
        'Dprovince
        '
        Me.Dprovince.Location = New System.Drawing.Point(500, 510)
        Me.Dprovince.Name = "Dprovince"
        Me.Dprovince.Size = New System.Drawing.Size(100, 60)
        Me.Dprovince.Visible = False
        Me.Dprovince.AllowUserToAddRows = False
        Me.Dprovince.AutoGenerateColumns = False
        Me.Dprovince.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.base.Controls.Add(Me.Dprovince)
        '
        'Desteri
        '
        Me.Desteri.Location = New System.Drawing.Point(500, 510)
        Me.Desteri.Name = "Desteri"
        Me.Desteri.Size = New System.Drawing.Size(100, 60)
        Me.Desteri.Visible = False
        Me.Desteri.AllowUserToAddRows = False
        Me.Desteri.AutoGenerateColumns = False
        Me.Desteri.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.base.Controls.Add(Me.Desteri)
        '
        'Dcomuni
        '
        Me.Dcomuni.Location = New System.Drawing.Point(500, 510)
        Me.Dcomuni.Name = "Dcomuni"
        Me.Dcomuni.Size = New System.Drawing.Size(100, 60)
        Me.Dcomuni.Visible = False
        Me.Dcomuni.AllowUserToAddRows = False
        Me.Dcomuni.AutoGenerateColumns = False
        Me.Dcomuni.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.base.Controls.Add(Me.Dcomuni)
        '
        'doperatori
        '
        Me.doperatori.Location = New System.Drawing.Point(500, 510)
        Me.doperatori.Name = "doperatori"
        Me.doperatori.Size = New System.Drawing.Size(100, 60)
        Me.doperatori.Visible = False
        Me.doperatori.AllowUserToAddRows = False
        Me.doperatori.AutoGenerateColumns = False
        Me.doperatori.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idoperat, Me.NOMINATIVO, Me.LIVELLO, Me.codpin, Me.scadenza, Me.cancellato, Me.NumOp})
        Me.base.Controls.Add(Me.doperatori)
        '
        'dgquiz
        '
        Me.dgquiz.Location = New System.Drawing.Point(500, 510)
        Me.dgquiz.Name = "dgquiz"
        Me.dgquiz.Size = New System.Drawing.Size(100, 60)
        Me.dgquiz.Visible = False
        Me.dgquiz.AllowUserToAddRows = False
        Me.dgquiz.AutoGenerateColumns = False
        Me.dgquiz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.base.Controls.Add(Me.dgquiz)
        '
        'TIPOISCR
        '
        Me.TIPOISCR.Location = New System.Drawing.Point(610, 510)
        Me.TIPOISCR.Name = "TIPOISCR"
        Me.TIPOISCR.Size = New System.Drawing.Size(100, 60)
        Me.TIPOISCR.Visible = False
        Me.base.Controls.Add(Me.TIPOISCR)
        '
        'tipoiscrsigle
        '
        Me.tipoiscrsigle.Location = New System.Drawing.Point(720, 510)
        Me.tipoiscrsigle.Name = "tipoiscrsigle"
        Me.tipoiscrsigle.Size = New System.Drawing.Size(100, 60)
        Me.tipoiscrsigle.Visible = False
        Me.base.Controls.Add(Me.tipoiscrsigle)
        '
        'codstatrich
        '
        Me.codstatrich.Location = New System.Drawing.Point(830, 510)
        Me.codstatrich.Name = "codstatrich"
        Me.codstatrich.Size = New System.Drawing.Size(100, 21)
        Me.codstatrich.Visible = False
        Me.base.Controls.Add(Me.codstatrich)
        '
        'cbstatoiuv
        '
        Me.cbstatoiuv.Location = New System.Drawing.Point(830, 540)
        Me.cbstatoiuv.Name = "cbstatoiuv"
        Me.cbstatoiuv.Size = New System.Drawing.Size(100, 21)
        Me.cbstatoiuv.Visible = False
        Me.base.Controls.Add(Me.cbstatoiuv)
        '
        'response
        '
        Me.response.Location = New System.Drawing.Point(500, 580)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(100, 40)
        Me.response.Visible = False
        Me.base.Controls.Add(Me.response)
        '
        'SOLUTION
        '
        Me.SOLUTION.Location = New System.Drawing.Point(610, 580)
        Me.SOLUTION.Name = "SOLUTION"
        Me.SOLUTION.Size = New System.Drawing.Size(100, 20)
        Me.SOLUTION.Visible = False
        Me.base.Controls.Add(Me.SOLUTION)
        '
        'grouProtocollo
        '
        Me.grouProtocollo.Location = New System.Drawing.Point(300, 200)
        Me.grouProtocollo.Name = "grouProtocollo"
        Me.grouProtocollo.Size = New System.Drawing.Size(400, 170)
        Me.grouProtocollo.Text = "APRI RINNOVO DA PROTOCOLLO"
        Me.grouProtocollo.Visible = False
        Me.Controls.Add(Me.grouProtocollo)
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(10, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(380, 140)
        Me.grouProtocollo.Controls.Add(Me.Panel3)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 22)
        Me.Label1.Text = "PROTOCOLLO (75U1999999 o AAU1999999) :"
        Me.Panel3.Controls.Add(Me.Label1)
        '
        'propat
        '
        Me.propat.Location = New System.Drawing.Point(10, 40)
        Me.propat.Name = "propat"
        Me.propat.Size = New System.Drawing.Size(200, 22)
        Me.propat.Mask = ">AAAAAAAAAA"
        Me.Panel3.Controls.Add(Me.propat)
        '
        'backCand
        '
        Me.backCand.Location = New System.Drawing.Point(10, 90)
        Me.backCand.Name = "backCand"
        Me.backCand.Size = New System.Drawing.Size(120, 36)
        Me.backCand.Text = "INDIETRO"
        Me.Panel3.Controls.Add(Me.backCand)
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(250, 90)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(120, 36)
        Me.btmconf.Text = "CONFERMA"
        Me.Panel3.Controls.Add(Me.btmconf)
        '
        'attesa
        '
        Me.attesa.Location = New System.Drawing.Point(300, 250)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(400, 100)
        Me.attesa.Visible = False
        Me.Controls.Add(Me.attesa)
        '
        'msgattesa
        '
        Me.msgattesa.Location = New System.Drawing.Point(10, 20)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(380, 70)
        Me.msgattesa.Text = "ATTENDERE ..."
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.attesa.Controls.Add(Me.msgattesa)
        '
        'gbAttivazione
        '
        Me.gbAttivazione.Location = New System.Drawing.Point(250, 150)
        Me.gbAttivazione.Name = "gbAttivazione"
        Me.gbAttivazione.Size = New System.Drawing.Size(500, 300)
        Me.gbAttivazione.Text = "ATTIVAZIONE"
        Me.gbAttivazione.Visible = False
        Me.Controls.Add(Me.gbAttivazione)
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(10, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(480, 270)
        Me.gbAttivazione.Controls.Add(Me.Panel2)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(460, 22)
        Me.Label3.Text = ""
        Me.Panel2.Controls.Add(Me.Label3)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(460, 22)
        Me.Label2.Text = ""
        Me.Panel2.Controls.Add(Me.Label2)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 36)
        Me.Button2.Text = "CONFIGURA"
        Me.Panel2.Controls.Add(Me.Button2)
        '
        'CreaNewIscrizione
        '
        Me.CreaNewIscrizione.Location = New System.Drawing.Point(130, 220)
        Me.CreaNewIscrizione.Name = "CreaNewIscrizione"
        Me.CreaNewIscrizione.Size = New System.Drawing.Size(110, 36)
        Me.CreaNewIscrizione.Text = "LICENZA"
        Me.Panel2.Controls.Add(Me.CreaNewIscrizione)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(250, 220)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 36)
        Me.Button4.Text = ""
        Me.Panel2.Controls.Add(Me.Button4)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(330, 220)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 36)
        Me.Button6.Text = ""
        Me.Panel2.Controls.Add(Me.Button6)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(410, 220)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 36)
        Me.Button7.Text = ""
        Me.Panel2.Controls.Add(Me.Button7)
        '
        'gbLicenza
        '
        Me.gbLicenza.Location = New System.Drawing.Point(250, 150)
        Me.gbLicenza.Name = "gbLicenza"
        Me.gbLicenza.Size = New System.Drawing.Size(500, 330)
        Me.gbLicenza.Text = "LICENZA"
        Me.gbLicenza.Visible = False
        Me.Controls.Add(Me.gbLicenza)
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(10, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(480, 300)
        Me.gbLicenza.Controls.Add(Me.Panel4)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(460, 22)
        Me.Label6.Text = ""
        Me.Panel4.Controls.Add(Me.Label6)
        '
        'txtIdlicenza
        '
        Me.txtIdlicenza.Location = New System.Drawing.Point(10, 40)
        Me.txtIdlicenza.Name = "txtIdlicenza"
        Me.txtIdlicenza.Size = New System.Drawing.Size(225, 22)
        Me.Panel4.Controls.Add(Me.txtIdlicenza)
        '
        'txtscadenza
        '
        Me.txtscadenza.Location = New System.Drawing.Point(245, 40)
        Me.txtscadenza.Name = "txtscadenza"
        Me.txtscadenza.Size = New System.Drawing.Size(225, 22)
        Me.Panel4.Controls.Add(Me.txtscadenza)
        '
        'txttipolic
        '
        Me.txttipolic.Location = New System.Drawing.Point(10, 70)
        Me.txttipolic.Name = "txttipolic"
        Me.txttipolic.Size = New System.Drawing.Size(225, 22)
        Me.Panel4.Controls.Add(Me.txttipolic)
        '
        'stringat
        '
        Me.stringat.Location = New System.Drawing.Point(245, 70)
        Me.stringat.Name = "stringat"
        Me.stringat.Size = New System.Drawing.Size(225, 22)
        Me.Panel4.Controls.Add(Me.stringat)
        '
        'txtcod
        '
        Me.txtcod.Location = New System.Drawing.Point(10, 100)
        Me.txtcod.Name = "txtcod"
        Me.txtcod.Size = New System.Drawing.Size(225, 22)
        Me.Panel4.Controls.Add(Me.txtcod)
        '
        'prikey
        '
        Me.prikey.Location = New System.Drawing.Point(10, 135)
        Me.prikey.Name = "prikey"
        Me.prikey.Size = New System.Drawing.Size(225, 100)
        Me.Panel4.Controls.Add(Me.prikey)
        '
        'satiidkey
        '
        Me.satiidkey.Location = New System.Drawing.Point(245, 135)
        Me.satiidkey.Name = "satiidkey"
        Me.satiidkey.Size = New System.Drawing.Size(225, 100)
        Me.Panel4.Controls.Add(Me.satiidkey)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 250)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 36)
        Me.Button3.Text = ""
        Me.Panel4.Controls.Add(Me.Button3)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(360, 250)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 36)
        Me.Button5.Text = "INDIETRO"
        Me.Panel4.Controls.Add(Me.Button5)
        '
        'ncol
        '
        Me.ncol.HeaderText = "DATA"
        Me.ncol.Name = "ncol"
        Me.ncol.Width = 80
        '
        'eletipologia
        '
        Me.eletipologia.HeaderText = "TIPO"
        Me.eletipologia.Name = "eletipologia"
        Me.eletipologia.Width = 90
        '
        'eleEvento
        '
        Me.eleEvento.HeaderText = "EVENTO"
        Me.eleEvento.Name = "eleEvento"
        Me.eleEvento.Width = 290
        '
        'eleidsorgente
        '
        Me.eleidsorgente.HeaderText = "eleidsorgente"
        Me.eleidsorgente.Name = "eleidsorgente"
        Me.eleidsorgente.Width = 10
        Me.eleidsorgente.Visible = False
        '
        'eleidevidenza
        '
        Me.eleidevidenza.HeaderText = "eleidevidenza"
        Me.eleidevidenza.Name = "eleidevidenza"
        Me.eleidevidenza.Width = 10
        Me.eleidevidenza.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "codprov"
        Me.DataGridViewTextBoxColumn1.HeaderText = "codprov"
        Me.DataGridViewTextBoxColumn1.Name = "codprov"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "provincia"
        Me.DataGridViewTextBoxColumn2.HeaderText = "provincia"
        Me.DataGridViewTextBoxColumn2.Name = "provincia"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "sigla"
        Me.DataGridViewTextBoxColumn3.HeaderText = "sigla"
        Me.DataGridViewTextBoxColumn3.Name = "sigla"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "statoestero"
        Me.DataGridViewTextBoxColumn4.HeaderText = "statoestero"
        Me.DataGridViewTextBoxColumn4.Name = "statoestero"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "codsta"
        Me.DataGridViewTextBoxColumn5.HeaderText = "codsta"
        Me.DataGridViewTextBoxColumn5.Name = "codsta"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "sigla"
        Me.DataGridViewTextBoxColumn6.HeaderText = "sigla"
        Me.DataGridViewTextBoxColumn6.Name = "sigla"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "codf"
        Me.DataGridViewTextBoxColumn7.HeaderText = "codf"
        Me.DataGridViewTextBoxColumn7.Name = "codf"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "comesteso"
        Me.DataGridViewTextBoxColumn8.HeaderText = "comesteso"
        Me.DataGridViewTextBoxColumn8.Name = "comesteso"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "comune"
        Me.DataGridViewTextBoxColumn9.HeaderText = "comune"
        Me.DataGridViewTextBoxColumn9.Name = "comune"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "cap"
        Me.DataGridViewTextBoxColumn10.HeaderText = "cap"
        Me.DataGridViewTextBoxColumn10.Name = "cap"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "codf"
        Me.DataGridViewTextBoxColumn11.HeaderText = "codf"
        Me.DataGridViewTextBoxColumn11.Name = "codf"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "codprov"
        Me.DataGridViewTextBoxColumn12.HeaderText = "codprov"
        Me.DataGridViewTextBoxColumn12.Name = "codprov"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "dal"
        Me.DataGridViewTextBoxColumn13.HeaderText = "dal"
        Me.DataGridViewTextBoxColumn13.Name = "dal"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "al"
        Me.DataGridViewTextBoxColumn14.HeaderText = "al"
        Me.DataGridViewTextBoxColumn14.Name = "al"
        '
        'idoperat
        '
        Me.idoperat.DataPropertyName = "idoperatori"
        Me.idoperat.HeaderText = "idoperatori"
        Me.idoperat.Name = "idoperatori"
        '
        'NOMINATIVO
        '
        Me.NOMINATIVO.DataPropertyName = "nominativo"
        Me.NOMINATIVO.HeaderText = "nominativo"
        Me.NOMINATIVO.Name = "nominativo"
        '
        'LIVELLO
        '
        Me.LIVELLO.DataPropertyName = "livello"
        Me.LIVELLO.HeaderText = "livello"
        Me.LIVELLO.Name = "livello"
        '
        'codpin
        '
        Me.codpin.DataPropertyName = "codpin"
        Me.codpin.HeaderText = "codpin"
        Me.codpin.Name = "codpin"
        '
        'scadenza
        '
        Me.scadenza.DataPropertyName = "scadenza"
        Me.scadenza.HeaderText = "scadenza"
        Me.scadenza.Name = "scadenza"
        '
        'cancellato
        '
        Me.cancellato.DataPropertyName = "cancellato"
        Me.cancellato.HeaderText = "cancellato"
        Me.cancellato.Name = "cancellato"
        '
        'NumOp
        '
        Me.NumOp.DataPropertyName = "numop"
        Me.NumOp.HeaderText = "numop"
        Me.NumOp.Name = "numop"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "col15"
        Me.DataGridViewTextBoxColumn15.HeaderText = "col15"
        Me.DataGridViewTextBoxColumn15.Name = "col15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "col16"
        Me.DataGridViewTextBoxColumn16.HeaderText = "col16"
        Me.DataGridViewTextBoxColumn16.Name = "col16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "col17"
        Me.DataGridViewTextBoxColumn17.HeaderText = "col17"
        Me.DataGridViewTextBoxColumn17.Name = "col17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "col18"
        Me.DataGridViewTextBoxColumn18.HeaderText = "col18"
        Me.DataGridViewTextBoxColumn18.Name = "col18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "col19"
        Me.DataGridViewTextBoxColumn19.HeaderText = "col19"
        Me.DataGridViewTextBoxColumn19.Name = "col19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "col20"
        Me.DataGridViewTextBoxColumn20.HeaderText = "col20"
        Me.DataGridViewTextBoxColumn20.Name = "col20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "col21"
        Me.DataGridViewTextBoxColumn21.HeaderText = "col21"
        Me.DataGridViewTextBoxColumn21.Name = "col21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "col22"
        Me.DataGridViewTextBoxColumn22.HeaderText = "col22"
        Me.DataGridViewTextBoxColumn22.Name = "col22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "col23"
        Me.DataGridViewTextBoxColumn23.HeaderText = "col23"
        Me.DataGridViewTextBoxColumn23.Name = "col23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "col24"
        Me.DataGridViewTextBoxColumn24.HeaderText = "col24"
        Me.DataGridViewTextBoxColumn24.Name = "col24"
        '
        'codstatrich
        '
        Me.codstatrich.Items.AddRange(New Object() {"DDA PAGARE", "CCREAZIONE IN CORSO", "PPAGATA", "BBRUCIATA", "LCANCELLATA", "ZPARZIALMENTE CANCELLATA", "APARZIALMENTE ANNULLATA", "NDA INTEGRARE", "EDA INTEGRARE IN ERRORE", "XELABORATA CON ERRORE"})
        Me.cbstatoiuv.Items.AddRange(New Object() {"CCREAZIONE IN CORSO", "EINVIO IN ERRORE", "DDA PAGARE", "AANNULLATO", "PPAGATO", "BBRUCIATO", "RRIVITALIZZATO", "SSCADUTO", "MDA RIMBORSARE", "TRIMBORSATO"})
        '
        'frmmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmmenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge.C.A. Future - Menu"
        Me.ResumeLayout(False)
    End Sub
End Class
