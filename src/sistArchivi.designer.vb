<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sistArchivi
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.base = New System.Windows.Forms.Panel()
        Me.recuCQCcod = New System.Windows.Forms.ComboBox()
        Me.TIPOISCRSIGLE = New System.Windows.Forms.ComboBox()
        Me.dstatorichiesta = New System.Windows.Forms.ComboBox()
        Me.ccstatorichiesta = New System.Windows.Forms.ComboBox()
        Me.dstatorichiestacod = New System.Windows.Forms.ComboBox()
        Me.firma = New System.Windows.Forms.PictureBox()
        Me.foto = New System.Windows.Forms.PictureBox()
        Me.RT1 = New System.Windows.Forms.RichTextBox()
        Me.esitooperazione = New System.Windows.Forms.Label()
        Me.qstatorichiesta = New System.Windows.Forms.ComboBox()
        Me.rstatorichiestacod = New System.Windows.Forms.ComboBox()
        Me.rstatorichiesta = New System.Windows.Forms.ComboBox()
        Me.qstatorichiestacod = New System.Windows.Forms.ComboBox()
        Me.ccstatorichiestacod = New System.Windows.Forms.ComboBox()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListTipi = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.recuDUPcod = New System.Windows.Forms.ComboBox()
        Me.recuDUP = New System.Windows.Forms.ComboBox()
        Me.recuRinn = New System.Windows.Forms.ComboBox()
        Me.recrRinncod = New System.Windows.Forms.ComboBox()
        Me.recuCQC = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleufficio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleCodaut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecogn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleStatoPratica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleidpagamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleesito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipoiscrn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lRisultatiTOT = New System.Windows.Forms.Label()
        Me.eleRicerca = New System.Windows.Forms.DataGridView()
        Me.elenumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleautosc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleprotocollo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatarec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ELETIPOISCR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipcqc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatodata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elefirma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elefoto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleanomalia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepagam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleutente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepassword = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemctc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elerec = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.elesitorecupero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanRecupero = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.prefprot = New System.Windows.Forms.MaskedTextBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.alpatcqc = New MiaData()
        Me.dalpatcqc = New MiaData()
        Me.LABCQCPAT6 = New System.Windows.Forms.Label()
        Me.LABCQCPAT5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PANESAMI = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.autEsami = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabCQC = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnAggiorna = New System.Windows.Forms.Button()
        Me.btnRecupera = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa2 = New System.Windows.Forms.Label()
        Me.btnStoppa = New System.Windows.Forms.Button()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.PRESTEC1 = New System.Windows.Forms.ComboBox()
        Me.presteccod1 = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base.SuspendLayout
        CType(Me.firma,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.foto,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel1.SuspendLayout
        CType(Me.eleIscritti,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel3.SuspendLayout
        CType(Me.eleRicerca,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanRecupero.SuspendLayout
        Me.PANESAMI.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.attesa.SuspendLayout
        Me.SuspendLayout
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.Navy
        Me.base.Controls.Add(Me.recuCQCcod)
        Me.base.Controls.Add(Me.TIPOISCRSIGLE)
        Me.base.Controls.Add(Me.dstatorichiesta)
        Me.base.Controls.Add(Me.ccstatorichiesta)
        Me.base.Controls.Add(Me.dstatorichiestacod)
        Me.base.Controls.Add(Me.firma)
        Me.base.Controls.Add(Me.foto)
        Me.base.Controls.Add(Me.RT1)
        Me.base.Controls.Add(Me.esitooperazione)
        Me.base.Controls.Add(Me.qstatorichiesta)
        Me.base.Controls.Add(Me.rstatorichiestacod)
        Me.base.Controls.Add(Me.rstatorichiesta)
        Me.base.Controls.Add(Me.qstatorichiestacod)
        Me.base.Controls.Add(Me.ccstatorichiestacod)
        Me.base.Controls.Add(Me.BtnBack)
        Me.base.Controls.Add(Me.Label2)
        Me.base.Controls.Add(Me.ListTipi)
        Me.base.Controls.Add(Me.Panel1)
        Me.base.Controls.Add(Me.Panel3)
        Me.base.Controls.Add(Me.PANESAMI)
        Me.base.Controls.Add(Me.Panel2)
        Me.base.Controls.Add(Me.BtnAggiorna)
        Me.base.Controls.Add(Me.btnRecupera)
        Me.base.Controls.Add(Me.PanRecupero)
        Me.base.Location = New System.Drawing.Point(-2, 2)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1124, 659)
        Me.base.TabIndex = 0
        '
        'recuCQCcod
        '
        Me.recuCQCcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recuCQCcod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recuCQCcod.FormattingEnabled = true
        Me.recuCQCcod.ItemHeight = 15
        Me.recuCQCcod.Items.AddRange(New Object() {"", "BBLOCCATA DA RICHIESTA", "DDA RIVEDERE", "IINSERITA"})
        Me.recuCQCcod.Location = New System.Drawing.Point(421, 318)
        Me.recuCQCcod.Name = "recuCQCcod"
        Me.recuCQCcod.Size = New System.Drawing.Size(282, 23)
        Me.recuCQCcod.TabIndex = 88
        Me.recuCQCcod.Visible = false
        '
        'TIPOISCRSIGLE
        '
        Me.TIPOISCRSIGLE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TIPOISCRSIGLE.DropDownWidth = 240
        Me.TIPOISCRSIGLE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIPOISCRSIGLE.FormattingEnabled = true
        Me.TIPOISCRSIGLE.ItemHeight = 17
        Me.TIPOISCRSIGLE.Items.AddRange(New Object() {"**", "D|DETERIORAMENTO", "L|RICLASSIFICAZIONE", "S|SMARRIMENTO", "R|RINNOVO", "E|ESTERA", "M|MILITARE"})
        Me.TIPOISCRSIGLE.Location = New System.Drawing.Point(33, 3)
        Me.TIPOISCRSIGLE.Name = "TIPOISCRSIGLE"
        Me.TIPOISCRSIGLE.Size = New System.Drawing.Size(243, 25)
        Me.TIPOISCRSIGLE.TabIndex = 86
        Me.TIPOISCRSIGLE.Visible = false
        '
        'dstatorichiesta
        '
        Me.dstatorichiesta.BackColor = System.Drawing.Color.White
        Me.dstatorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dstatorichiesta.FormattingEnabled = true
        Me.dstatorichiesta.ItemHeight = 17
        Me.dstatorichiesta.Items.AddRange(New Object() {" ", "APPROVATA", "INSERITA", "RILASCIATA", "PAGAMENTO DA RIPETERE"})
        Me.dstatorichiesta.Location = New System.Drawing.Point(332, 0)
        Me.dstatorichiesta.Name = "dstatorichiesta"
        Me.dstatorichiesta.Size = New System.Drawing.Size(319, 25)
        Me.dstatorichiesta.TabIndex = 80
        Me.dstatorichiesta.Visible = false
        '
        'ccstatorichiesta
        '
        Me.ccstatorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ccstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccstatorichiesta.FormattingEnabled = true
        Me.ccstatorichiesta.ItemHeight = 17
        Me.ccstatorichiesta.Items.AddRange(New Object() {"", "APPROVATA", "RIVEDERE", "INSERITA", "RIFIUTATA", "RILASCIATA", "BLOCCATA DA RICHIESTA", "BLOCCATA DA UP", "CANCELLATA", "PAGATA NON PRENOTABILE", "DA PAGARE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "PAGAMENTO DA RIPETERE", "BLOCCATA IRREVERSIBILE"})
        Me.ccstatorichiesta.Location = New System.Drawing.Point(309, 167)
        Me.ccstatorichiesta.Name = "ccstatorichiesta"
        Me.ccstatorichiesta.Size = New System.Drawing.Size(319, 25)
        Me.ccstatorichiesta.TabIndex = 84
        Me.ccstatorichiesta.Visible = false
        '
        'dstatorichiestacod
        '
        Me.dstatorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dstatorichiestacod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dstatorichiestacod.FormattingEnabled = true
        Me.dstatorichiestacod.ItemHeight = 15
        Me.dstatorichiestacod.Items.AddRange(New Object() {"", "AP", "IN", "RI", "RP"})
        Me.dstatorichiestacod.Location = New System.Drawing.Point(335, 34)
        Me.dstatorichiestacod.Name = "dstatorichiestacod"
        Me.dstatorichiestacod.Size = New System.Drawing.Size(282, 23)
        Me.dstatorichiestacod.TabIndex = 79
        Me.dstatorichiestacod.Visible = false
        '
        'firma
        '
        Me.firma.BackColor = System.Drawing.Color.White
        Me.firma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.firma.Location = New System.Drawing.Point(1289, 10)
        Me.firma.Name = "firma"
        Me.firma.Size = New System.Drawing.Size(165, 33)
        Me.firma.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.firma.TabIndex = 60
        Me.firma.TabStop = false
        Me.firma.Visible = false
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.foto.Location = New System.Drawing.Point(1289, 65)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(160, 192)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto.TabIndex = 59
        Me.foto.TabStop = false
        Me.foto.Visible = false
        '
        'RT1
        '
        Me.RT1.Location = New System.Drawing.Point(1129, 302)
        Me.RT1.Name = "RT1"
        Me.RT1.Size = New System.Drawing.Size(385, 392)
        Me.RT1.TabIndex = 58
        Me.RT1.Text = ""
        Me.RT1.Visible = false
        '
        'esitooperazione
        '
        Me.esitooperazione.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esitooperazione.ForeColor = System.Drawing.Color.Yellow
        Me.esitooperazione.Location = New System.Drawing.Point(192, 560)
        Me.esitooperazione.Name = "esitooperazione"
        Me.esitooperazione.Size = New System.Drawing.Size(725, 61)
        Me.esitooperazione.TabIndex = 57
        '
        'qstatorichiesta
        '
        Me.qstatorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qstatorichiesta.FormattingEnabled = true
        Me.qstatorichiesta.ItemHeight = 17
        Me.qstatorichiesta.Items.AddRange(New Object() {"", "APPROVATA", "BLOCCATA DA RICHIESTA", "CANCELLATA", "DA RIVEDERE", "ANNULLATO AG-AU CON CREDITO", "ANNULLATO UP CON CREDITO", "INSERITA", "PAGATA NON PERFEZIONABILE", "DA PAGARE", "RILASCIATA", "RIFIUTATA", "BLOCCATA DA U.P", "PAGAMENTO DA RIPETERE", "BLOCCATO IRREVERSIBILE"})
        Me.qstatorichiesta.Location = New System.Drawing.Point(1224, 42)
        Me.qstatorichiesta.Name = "qstatorichiesta"
        Me.qstatorichiesta.Size = New System.Drawing.Size(319, 25)
        Me.qstatorichiesta.TabIndex = 85
        Me.qstatorichiesta.Visible = false
        '
        'rstatorichiestacod
        '
        Me.rstatorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.rstatorichiestacod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rstatorichiestacod.FormattingEnabled = true
        Me.rstatorichiestacod.ItemHeight = 15
        Me.rstatorichiestacod.Items.AddRange(New Object() {"", "PF", "AT", "RP"})
        Me.rstatorichiestacod.Location = New System.Drawing.Point(1167, 247)
        Me.rstatorichiestacod.Name = "rstatorichiestacod"
        Me.rstatorichiestacod.Size = New System.Drawing.Size(282, 23)
        Me.rstatorichiestacod.TabIndex = 56
        Me.rstatorichiestacod.Visible = false
        '
        'rstatorichiesta
        '
        Me.rstatorichiesta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.rstatorichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rstatorichiesta.FormattingEnabled = true
        Me.rstatorichiesta.ItemHeight = 17
        Me.rstatorichiesta.Items.AddRange(New Object() {"", "PRIMA FASE RINNOVO COMPLETATA", "ATTIVO", "PAGAMENTO DA RIPETERE"})
        Me.rstatorichiesta.Location = New System.Drawing.Point(1167, 276)
        Me.rstatorichiesta.Name = "rstatorichiesta"
        Me.rstatorichiesta.Size = New System.Drawing.Size(319, 25)
        Me.rstatorichiesta.TabIndex = 55
        Me.rstatorichiesta.Visible = false
        '
        'qstatorichiestacod
        '
        Me.qstatorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qstatorichiestacod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qstatorichiestacod.FormattingEnabled = true
        Me.qstatorichiestacod.ItemHeight = 15
        Me.qstatorichiestacod.Items.AddRange(New Object() {"", "AAPPROVATA", "BBLOCCATA DA RICHIESTA", "CCANCELLATA", "DDA RIVEDERE", "EANNULLATO AG-AU CON CREDITO", "FANNULLATO UP CON CREDITO", "IINSERITA", "NPAGATA NON PERFEZIONABILE", "PDA PAGARE", "QRILASCIATA", "RRIFIUTATA", "UBLOCCATA DA U.P.", "SPAGAMENTO DA RIPETERE", "LBLOCCATO IRREVERSIBILE"})
        Me.qstatorichiestacod.Location = New System.Drawing.Point(1224, 3)
        Me.qstatorichiestacod.Name = "qstatorichiestacod"
        Me.qstatorichiestacod.Size = New System.Drawing.Size(282, 23)
        Me.qstatorichiestacod.TabIndex = 82
        Me.qstatorichiestacod.Visible = false
        '
        'ccstatorichiestacod
        '
        Me.ccstatorichiestacod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ccstatorichiestacod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccstatorichiestacod.FormattingEnabled = true
        Me.ccstatorichiestacod.ItemHeight = 15
        Me.ccstatorichiestacod.Items.AddRange(New Object() {"", "AAPPROVATA", "DRIVEDERE", "IINSERITA", "RRIFIUTATA", "QRILASCIATA", "BBLOCCATA DA RICHIESTA", "UBLOCCATA DA UP", "CCANCELLATA", "NPAGATA NON PRENOTABILE", "PDA PAGARE", "EANNULLATO AG-AU CON CREDITO", "FANNULLATO UP CON CREDITO", "SDA RIPETERE", "LBLOCCATA IRREVERSIBILE"})
        Me.ccstatorichiestacod.Location = New System.Drawing.Point(1289, 42)
        Me.ccstatorichiestacod.Name = "ccstatorichiestacod"
        Me.ccstatorichiestacod.Size = New System.Drawing.Size(282, 23)
        Me.ccstatorichiestacod.TabIndex = 83
        Me.ccstatorichiestacod.Visible = false
        '
        'BtnBack
        '
        Me.BtnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnBack.BackgroundImage = My.Resources.Resources.BackP
        Me.BtnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnBack.FlatAppearance.BorderSize = 3
        Me.BtnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.BtnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.BtnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBack.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BtnBack.Location = New System.Drawing.Point(14, 588)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(67, 67)
        Me.BtnBack.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.BtnBack, "Ritorna al menù STRUMENTI")
        Me.BtnBack.UseVisualStyleBackColor = false
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(29, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(445, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "SELEZIONARE OPERAZIONE DA EFFETTUARE"
        '
        'ListTipi
        '
        Me.ListTipi.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListTipi.FormattingEnabled = true
        Me.ListTipi.ItemHeight = 19
        Me.ListTipi.Items.AddRange(New Object() {"AGGIORNA E RECUPERA DATI RICHIESTE RINNOVI", "AGGIORNA E RECUPERA DATI RICHIESTE DUPLICATI", "AGGIORNA E RECUPERA DATI RICHIESTE CONVERSIONI", "AGGIORNA E RECUPERA DATI RICHIESTE PATENTI CQC/CQC CARD", "RECUPERA TUTTI I RINNOVI MANCANTI IN ARCHIVIO GE.C.A.", "RECUPERA TUTTI I DUPLICATI MANCANTI IN ARCHIVIO GE.CA.", "RECUPERA TUTTE LE PATENTI CQC MANCANTI IN ARCHIVIO GE.C.A.", "RECUPERA ESAMI SVOLTI E RELATIVI ESITI PER CONS. PATENTE", "RECUPERA ESAMI SVOLTI E RELATIVI ESITI PER PATENTE CQC"})
        Me.ListTipi.Location = New System.Drawing.Point(33, 45)
        Me.ListTipi.Name = "ListTipi"
        Me.ListTipi.Size = New System.Drawing.Size(595, 137)
        Me.ListTipi.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Panel1.Controls.Add(Me.recuDUPcod)
        Me.Panel1.Controls.Add(Me.recuDUP)
        Me.Panel1.Controls.Add(Me.recuRinn)
        Me.Panel1.Controls.Add(Me.recrRinncod)
        Me.Panel1.Controls.Add(Me.recuCQC)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.eleIscritti)
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(12, 194)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1101, 363)
        Me.Panel1.TabIndex = 3
        '
        'recuDUPcod
        '
        Me.recuDUPcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recuDUPcod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recuDUPcod.FormattingEnabled = true
        Me.recuDUPcod.ItemHeight = 15
        Me.recuDUPcod.Items.AddRange(New Object() {"", "IN"})
        Me.recuDUPcod.Location = New System.Drawing.Point(738, 224)
        Me.recuDUPcod.Name = "recuDUPcod"
        Me.recuDUPcod.Size = New System.Drawing.Size(282, 23)
        Me.recuDUPcod.TabIndex = 90
        Me.recuDUPcod.Visible = false
        '
        'recuDUP
        '
        Me.recuDUP.BackColor = System.Drawing.Color.White
        Me.recuDUP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recuDUP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recuDUP.FormattingEnabled = true
        Me.recuDUP.ItemHeight = 17
        Me.recuDUP.Items.AddRange(New Object() {" ", "INSERITA"})
        Me.recuDUP.Location = New System.Drawing.Point(419, 253)
        Me.recuDUP.Name = "recuDUP"
        Me.recuDUP.Size = New System.Drawing.Size(319, 25)
        Me.recuDUP.TabIndex = 89
        Me.recuDUP.Visible = false
        '
        'recuRinn
        '
        Me.recuRinn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recuRinn.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recuRinn.FormattingEnabled = true
        Me.recuRinn.ItemHeight = 17
        Me.recuRinn.Items.AddRange(New Object() {"", "PRIMA FASE RINNOVO COMPLETATA"})
        Me.recuRinn.Location = New System.Drawing.Point(701, 138)
        Me.recuRinn.Name = "recuRinn"
        Me.recuRinn.Size = New System.Drawing.Size(319, 25)
        Me.recuRinn.TabIndex = 88
        Me.recuRinn.Visible = false
        '
        'recrRinncod
        '
        Me.recrRinncod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recrRinncod.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recrRinncod.FormattingEnabled = true
        Me.recrRinncod.ItemHeight = 15
        Me.recrRinncod.Items.AddRange(New Object() {"", "PF"})
        Me.recrRinncod.Location = New System.Drawing.Point(409, 198)
        Me.recrRinncod.Name = "recrRinncod"
        Me.recrRinncod.Size = New System.Drawing.Size(282, 23)
        Me.recrRinncod.TabIndex = 87
        Me.recrRinncod.Visible = false
        '
        'recuCQC
        '
        Me.recuCQC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.recuCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recuCQC.FormattingEnabled = true
        Me.recuCQC.ItemHeight = 17
        Me.recuCQC.Items.AddRange(New Object() {"", "BLOCCATA DA RICHIESTA", "DA RIVEDERE", "INSERITA"})
        Me.recuCQC.Location = New System.Drawing.Point(391, 169)
        Me.recuCQC.Name = "recuCQC"
        Me.recuCQC.Size = New System.Drawing.Size(319, 25)
        Me.recuCQC.TabIndex = 86
        Me.recuCQC.Visible = false
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(4, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(431, 24)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "TOTALE CORRISPONDENZE IN ARCHIVIO"
        '
        'eleIscritti
        '
        Me.eleIscritti.AllowUserToAddRows = false
        Me.eleIscritti.AllowUserToDeleteRows = false
        Me.eleIscritti.AllowUserToResizeColumns = false
        Me.eleIscritti.AllowUserToResizeRows = false
        Me.eleIscritti.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.eleIscritti.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleIscritti.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleIscritti.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.eleIscritti.ColumnHeadersHeight = 50
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.eleufficio, Me.eleCodaut, Me.elecogn, Me.elenom, Me.elestatino, Me.eledata, Me.eleStatoPratica, Me.eleidpagamento, Me.eleesito, Me.tipoiscrn})
        Me.eleIscritti.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.eleIscritti.EnableHeadersVisualStyles = false
        Me.eleIscritti.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleIscritti.Location = New System.Drawing.Point(7, 42)
        Me.eleIscritti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleIscritti.MultiSelect = false
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.ReadOnly = true
        Me.eleIscritti.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleIscritti.RowHeadersVisible = false
        Me.eleIscritti.RowTemplate.Height = 20
        Me.eleIscritti.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.ShowCellErrors = false
        Me.eleIscritti.Size = New System.Drawing.Size(1087, 268)
        Me.eleIscritti.StandardTab = true
        Me.eleIscritti.TabIndex = 0
        '
        'codcand
        '
        Me.codcand.DataPropertyName = "iscritti_cod_ana"
        Me.codcand.HeaderText = "codice"
        Me.codcand.Name = "codcand"
        Me.codcand.ReadOnly = true
        Me.codcand.Visible = false
        '
        'eleufficio
        '
        Me.eleufficio.HeaderText = "ufficio"
        Me.eleufficio.Name = "eleufficio"
        Me.eleufficio.ReadOnly = true
        Me.eleufficio.Visible = false
        '
        'eleCodaut
        '
        Me.eleCodaut.DataPropertyName = "codautos"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.NullValue = Nothing
        Me.eleCodaut.DefaultCellStyle = DataGridViewCellStyle2
        Me.eleCodaut.HeaderText = "COD. AUTOS."
        Me.eleCodaut.Name = "eleCodaut"
        Me.eleCodaut.ReadOnly = true
        Me.eleCodaut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.eleCodaut.Width = 50
        '
        'elecogn
        '
        Me.elecogn.DataPropertyName = "cogn"
        Me.elecogn.HeaderText = "COGNOME"
        Me.elecogn.Name = "elecogn"
        Me.elecogn.ReadOnly = true
        Me.elecogn.Width = 180
        '
        'elenom
        '
        Me.elenom.DataPropertyName = "nom"
        Me.elenom.HeaderText = "NOME"
        Me.elenom.Name = "elenom"
        Me.elenom.ReadOnly = true
        Me.elenom.Width = 180
        '
        'elestatino
        '
        Me.elestatino.DataPropertyName = "marcaoperativa"
        Me.elestatino.HeaderText = "PROTOCOLLO"
        Me.elestatino.Name = "elestatino"
        Me.elestatino.ReadOnly = true
        '
        'eledata
        '
        Me.eledata.DataPropertyName = "datamarca"
        Me.eledata.HeaderText = "DATA PROTOCOLLO"
        Me.eledata.Name = "eledata"
        Me.eledata.ReadOnly = true
        '
        'eleStatoPratica
        '
        Me.eleStatoPratica.DataPropertyName = "stato"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.eleStatoPratica.DefaultCellStyle = DataGridViewCellStyle3
        Me.eleStatoPratica.HeaderText = "STATO RICHIESTA"
        Me.eleStatoPratica.Name = "eleStatoPratica"
        Me.eleStatoPratica.ReadOnly = true
        Me.eleStatoPratica.Width = 260
        '
        'eleidpagamento
        '
        Me.eleidpagamento.HeaderText = "ID. PAGAMENTO"
        Me.eleidpagamento.Name = "eleidpagamento"
        Me.eleidpagamento.ReadOnly = true
        Me.eleidpagamento.Visible = false
        '
        'eleesito
        '
        Me.eleesito.HeaderText = "ESITO AGGIORNAMENTO"
        Me.eleesito.Name = "eleesito"
        Me.eleesito.ReadOnly = true
        Me.eleesito.Width = 200
        '
        'tipoiscrn
        '
        Me.tipoiscrn.DataPropertyName = "tipoiscrn"
        Me.tipoiscrn.HeaderText = "tipo cqc"
        Me.tipoiscrn.Name = "tipoiscrn"
        Me.tipoiscrn.ReadOnly = true
        Me.tipoiscrn.Visible = false
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Panel3.Controls.Add(Me.lRisultatiTOT)
        Me.Panel3.Controls.Add(Me.eleRicerca)
        Me.Panel3.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(9, 194)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1107, 363)
        Me.Panel3.TabIndex = 2
        Me.Panel3.Visible = false
        '
        'lRisultatiTOT
        '
        Me.lRisultatiTOT.AutoSize = true
        Me.lRisultatiTOT.Font = New System.Drawing.Font("Times New Roman", 15!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle))
        Me.lRisultatiTOT.ForeColor = System.Drawing.Color.Yellow
        Me.lRisultatiTOT.Location = New System.Drawing.Point(4, 15)
        Me.lRisultatiTOT.Name = "lRisultatiTOT"
        Me.lRisultatiTOT.Size = New System.Drawing.Size(278, 23)
        Me.lRisultatiTOT.TabIndex = 30
        Me.lRisultatiTOT.Text = "RISULTATI DELLA RICERCA"
        Me.lRisultatiTOT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eleRicerca
        '
        Me.eleRicerca.AllowUserToAddRows = false
        Me.eleRicerca.AllowUserToDeleteRows = false
        Me.eleRicerca.AllowUserToResizeColumns = false
        Me.eleRicerca.AllowUserToResizeRows = false
        Me.eleRicerca.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.eleRicerca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eleRicerca.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.eleRicerca.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.eleRicerca.ColumnHeadersHeight = 40
        Me.eleRicerca.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.eleRicerca.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elenumero, Me.eleautosc, Me.elecognome, Me.elenome, Me.eleprotocollo, Me.eledatarec, Me.ELETIPOISCR, Me.elestato, Me.elemotivo, Me.eletipcqc, Me.elestatodata, Me.elefirma, Me.elefoto, Me.eleanomalia, Me.elepagam, Me.eleutente, Me.elepassword, Me.elemctc, Me.elerec, Me.elesitorecupero})
        Me.eleRicerca.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleRicerca.DefaultCellStyle = DataGridViewCellStyle5
        Me.eleRicerca.EnableHeadersVisualStyles = false
        Me.eleRicerca.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.eleRicerca.Location = New System.Drawing.Point(6, 42)
        Me.eleRicerca.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.eleRicerca.MultiSelect = false
        Me.eleRicerca.Name = "eleRicerca"
        Me.eleRicerca.ReadOnly = true
        Me.eleRicerca.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.eleRicerca.RowHeadersVisible = false
        Me.eleRicerca.RowHeadersWidth = 40
        Me.eleRicerca.RowTemplate.Height = 20
        Me.eleRicerca.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eleRicerca.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleRicerca.ShowCellErrors = false
        Me.eleRicerca.Size = New System.Drawing.Size(1095, 288)
        Me.eleRicerca.StandardTab = true
        Me.eleRicerca.TabIndex = 0
        Me.eleRicerca.TabStop = false
        '
        'elenumero
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elenumero.DefaultCellStyle = DataGridViewCellStyle6
        Me.elenumero.HeaderText = "N°"
        Me.elenumero.Name = "elenumero"
        Me.elenumero.ReadOnly = true
        Me.elenumero.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elenumero.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenumero.Width = 40
        '
        'eleautosc
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleautosc.DefaultCellStyle = DataGridViewCellStyle7
        Me.eleautosc.HeaderText = "Aut."
        Me.eleautosc.Name = "eleautosc"
        Me.eleautosc.ReadOnly = true
        Me.eleautosc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleautosc.Visible = false
        Me.eleautosc.Width = 43
        '
        'elecognome
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.NullValue = Nothing
        Me.elecognome.DefaultCellStyle = DataGridViewCellStyle8
        Me.elecognome.HeaderText = "Cognome"
        Me.elecognome.Name = "elecognome"
        Me.elecognome.ReadOnly = true
        Me.elecognome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecognome.Width = 130
        '
        'elenome
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elenome.DefaultCellStyle = DataGridViewCellStyle9
        Me.elenome.HeaderText = "Nome"
        Me.elenome.Name = "elenome"
        Me.elenome.ReadOnly = true
        Me.elenome.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elenome.Width = 130
        '
        'eleprotocollo
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleprotocollo.DefaultCellStyle = DataGridViewCellStyle10
        Me.eleprotocollo.HeaderText = "Protocollo"
        Me.eleprotocollo.Name = "eleprotocollo"
        Me.eleprotocollo.ReadOnly = true
        Me.eleprotocollo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'eledatarec
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eledatarec.DefaultCellStyle = DataGridViewCellStyle11
        Me.eledatarec.HeaderText = "Data Invio"
        Me.eledatarec.Name = "eledatarec"
        Me.eledatarec.ReadOnly = true
        Me.eledatarec.Visible = false
        Me.eledatarec.Width = 80
        '
        'ELETIPOISCR
        '
        Me.ELETIPOISCR.HeaderText = "TIPOISCRIZIONE"
        Me.ELETIPOISCR.Name = "ELETIPOISCR"
        Me.ELETIPOISCR.ReadOnly = true
        Me.ELETIPOISCR.Visible = false
        '
        'elestato
        '
        Me.elestato.DataPropertyName = "stato"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elestato.DefaultCellStyle = DataGridViewCellStyle12
        Me.elestato.HeaderText = "Stato Richiesta"
        Me.elestato.Name = "elestato"
        Me.elestato.ReadOnly = true
        Me.elestato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elestato.Visible = false
        Me.elestato.Width = 220
        '
        'elemotivo
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elemotivo.DefaultCellStyle = DataGridViewCellStyle13
        Me.elemotivo.HeaderText = "Motivo Richiesta"
        Me.elemotivo.Name = "elemotivo"
        Me.elemotivo.ReadOnly = true
        Me.elemotivo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elemotivo.Width = 160
        '
        'eletipcqc
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eletipcqc.DefaultCellStyle = DataGridViewCellStyle14
        Me.eletipcqc.HeaderText = "Tipo CQC"
        Me.eletipcqc.Name = "eletipcqc"
        Me.eletipcqc.ReadOnly = true
        Me.eletipcqc.Visible = false
        Me.eletipcqc.Width = 40
        '
        'elestatodata
        '
        Me.elestatodata.DataPropertyName = "link"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elestatodata.DefaultCellStyle = DataGridViewCellStyle15
        Me.elestatodata.HeaderText = "Stato Richiesta e Data"
        Me.elestatodata.Name = "elestatodata"
        Me.elestatodata.ReadOnly = true
        Me.elestatodata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elestatodata.Width = 250
        '
        'elefirma
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elefirma.DefaultCellStyle = DataGridViewCellStyle16
        Me.elefirma.HeaderText = "Firma"
        Me.elefirma.Name = "elefirma"
        Me.elefirma.ReadOnly = true
        Me.elefirma.Width = 50
        '
        'elefoto
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elefoto.DefaultCellStyle = DataGridViewCellStyle17
        Me.elefoto.HeaderText = "Foto"
        Me.elefoto.Name = "elefoto"
        Me.elefoto.ReadOnly = true
        Me.elefoto.Width = 45
        '
        'eleanomalia
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleanomalia.DefaultCellStyle = DataGridViewCellStyle18
        Me.eleanomalia.HeaderText = "Anom."
        Me.eleanomalia.Name = "eleanomalia"
        Me.eleanomalia.ReadOnly = true
        Me.eleanomalia.Visible = false
        Me.eleanomalia.Width = 50
        '
        'elepagam
        '
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elepagam.DefaultCellStyle = DataGridViewCellStyle19
        Me.elepagam.HeaderText = "Codice Pagamento"
        Me.elepagam.Name = "elepagam"
        Me.elepagam.ReadOnly = true
        Me.elepagam.Visible = false
        Me.elepagam.Width = 130
        '
        'eleutente
        '
        Me.eleutente.HeaderText = "Column1"
        Me.eleutente.Name = "eleutente"
        Me.eleutente.ReadOnly = true
        Me.eleutente.Visible = false
        '
        'elepassword
        '
        Me.elepassword.HeaderText = "Column1"
        Me.elepassword.Name = "elepassword"
        Me.elepassword.ReadOnly = true
        Me.elepassword.Visible = false
        '
        'elemctc
        '
        Me.elemctc.HeaderText = "mctc"
        Me.elemctc.Name = "elemctc"
        Me.elemctc.ReadOnly = true
        Me.elemctc.Visible = false
        '
        'elerec
        '
        Me.elerec.HeaderText = "OK"
        Me.elerec.Name = "elerec"
        Me.elerec.ReadOnly = true
        Me.elerec.Width = 50
        '
        'elesitorecupero
        '
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.elesitorecupero.DefaultCellStyle = DataGridViewCellStyle20
        Me.elesitorecupero.HeaderText = "Esito Operazione Recupero"
        Me.elesitorecupero.Name = "elesitorecupero"
        Me.elesitorecupero.ReadOnly = true
        Me.elesitorecupero.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.elesitorecupero.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elesitorecupero.Width = 250
        '
        'PanRecupero
        '
        Me.PanRecupero.Controls.Add(Me.Label11)
        Me.PanRecupero.Controls.Add(Me.Label10)
        Me.PanRecupero.Controls.Add(Me.prefprot)
        Me.PanRecupero.Controls.Add(Me.codautos)
        Me.PanRecupero.Controls.Add(Me.Label6)
        Me.PanRecupero.Controls.Add(Me.alpatcqc)
        Me.PanRecupero.Controls.Add(Me.dalpatcqc)
        Me.PanRecupero.Controls.Add(Me.LABCQCPAT6)
        Me.PanRecupero.Controls.Add(Me.LABCQCPAT5)
        Me.PanRecupero.Controls.Add(Me.Label15)
        Me.PanRecupero.Location = New System.Drawing.Point(643, 13)
        Me.PanRecupero.Name = "PanRecupero"
        Me.PanRecupero.Size = New System.Drawing.Size(467, 177)
        Me.PanRecupero.TabIndex = 1
        Me.PanRecupero.Visible = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(261, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 19)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "M.C.T.C."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(29, 106)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 19)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "AUTOSCUOLA "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prefprot
        '
        Me.prefprot.Font = New System.Drawing.Font("Times New Roman", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prefprot.Location = New System.Drawing.Point(347, 95)
        Me.prefprot.Name = "prefprot"
        Me.prefprot.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.prefprot.Size = New System.Drawing.Size(42, 30)
        Me.prefprot.TabIndex = 1
        '
        'codautos
        '
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.FormattingEnabled = true
        Me.codautos.ItemHeight = 22
        Me.codautos.Items.AddRange(New Object() {"****"})
        Me.codautos.Location = New System.Drawing.Point(153, 95)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(81, 30)
        Me.codautos.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(9, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(447, 45)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "TUTTE LE RICHIESTE (CON QUALUNQUE STATO) CON PROTOCOLLO MANCANTE NEGLI ARCHIVI DI GE.C.A."
        '
        'alpatcqc
        '
        Me.alpatcqc.BackColor = System.Drawing.Color.Transparent
        Me.alpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.alpatcqc.Location = New System.Drawing.Point(302, 143)
        Me.alpatcqc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.alpatcqc.Name = "alpatcqc"
        Me.alpatcqc.Size = New System.Drawing.Size(100, 25)
        Me.alpatcqc.TabIndex = 3
        '
        'dalpatcqc
        '
        Me.dalpatcqc.BackColor = System.Drawing.Color.Transparent
        Me.dalpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dalpatcqc.Location = New System.Drawing.Point(153, 143)
        Me.dalpatcqc.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dalpatcqc.Name = "dalpatcqc"
        Me.dalpatcqc.Size = New System.Drawing.Size(101, 25)
        Me.dalpatcqc.TabIndex = 2
        '
        'LABCQCPAT6
        '
        Me.LABCQCPAT6.AutoSize = true
        Me.LABCQCPAT6.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT6.ForeColor = System.Drawing.Color.White
        Me.LABCQCPAT6.Location = New System.Drawing.Point(261, 149)
        Me.LABCQCPAT6.Name = "LABCQCPAT6"
        Me.LABCQCPAT6.Size = New System.Drawing.Size(30, 19)
        Me.LABCQCPAT6.TabIndex = 90
        Me.LABCQCPAT6.Text = "AL"
        Me.LABCQCPAT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LABCQCPAT5
        '
        Me.LABCQCPAT5.AutoSize = true
        Me.LABCQCPAT5.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABCQCPAT5.ForeColor = System.Drawing.Color.White
        Me.LABCQCPAT5.Location = New System.Drawing.Point(28, 149)
        Me.LABCQCPAT5.Name = "LABCQCPAT5"
        Me.LABCQCPAT5.Size = New System.Drawing.Size(118, 19)
        Me.LABCQCPAT5.TabIndex = 89
        Me.LABCQCPAT5.Text = "RICERCA DAL"
        Me.LABCQCPAT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(14, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(447, 25)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "DATI CHE SARANNO RECUPERATI E SALVATI"
        '
        'PANESAMI
        '
        Me.PANESAMI.Controls.Add(Me.Label13)
        Me.PANESAMI.Controls.Add(Me.autEsami)
        Me.PANESAMI.Controls.Add(Me.Label14)
        Me.PANESAMI.Controls.Add(Me.Label18)
        Me.PANESAMI.Location = New System.Drawing.Point(645, 13)
        Me.PANESAMI.Name = "PANESAMI"
        Me.PANESAMI.Size = New System.Drawing.Size(467, 177)
        Me.PANESAMI.TabIndex = 87
        Me.PANESAMI.Visible = false
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(114, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 19)
        Me.Label13.TabIndex = 92
        Me.Label13.Text = "AUTOSCUOLA "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'autEsami
        '
        Me.autEsami.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.autEsami.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autEsami.FormattingEnabled = true
        Me.autEsami.ItemHeight = 22
        Me.autEsami.Location = New System.Drawing.Point(238, 113)
        Me.autEsami.Name = "autEsami"
        Me.autEsami.Size = New System.Drawing.Size(81, 30)
        Me.autEsami.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(9, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(447, 45)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "DATE ESAMI EFFETTUATI DA OGNI ISCRITTO PER OGNI PROTOCOLLO COMPRESI GLI ESITI DEG"& _ 
    "LI STESSI"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(14, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(447, 25)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "DATI CHE SARANNO RECUPERATI E SALVATI"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.LabCQC)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(649, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(467, 177)
        Me.Panel2.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(14, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(395, 25)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "FOTO E FIRMA"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(14, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(424, 25)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "IDENTIFICATIVO DEL PAGAMENTO"
        '
        'LabCQC
        '
        Me.LabCQC.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabCQC.ForeColor = System.Drawing.Color.White
        Me.LabCQC.Location = New System.Drawing.Point(10, 149)
        Me.LabCQC.Name = "LabCQC"
        Me.LabCQC.Size = New System.Drawing.Size(454, 25)
        Me.LabCQC.TabIndex = 87
        Me.LabCQC.Text = "DATI RICHIESTA PATENTE-CQC/CQC UTENTI STRANIERI"
        Me.LabCQC.Visible = false
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(14, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(395, 25)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "STATO E DATE DELLA RICHIESTA"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(14, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(395, 25)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "NUMERO PATENTE E CQC CARD POSSEDUTI"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(14, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(445, 25)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "DATI CHE SARANNO RECUPERATI E SALVATI"
        '
        'BtnAggiorna
        '
        Me.BtnAggiorna.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAggiorna.BackgroundImage = My.Resources.Resources.connect
        Me.BtnAggiorna.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAggiorna.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAggiorna.FlatAppearance.BorderSize = 3
        Me.BtnAggiorna.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.BtnAggiorna.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.BtnAggiorna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAggiorna.Location = New System.Drawing.Point(945, 579)
        Me.BtnAggiorna.Name = "BtnAggiorna"
        Me.BtnAggiorna.Size = New System.Drawing.Size(161, 76)
        Me.BtnAggiorna.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.BtnAggiorna, "Avvia la ricerca e l'aggiornamento delle richieste presenti nell'archivio di Ge.C."& _ 
        "A.")
        Me.BtnAggiorna.UseVisualStyleBackColor = false
        '
        'btnRecupera
        '
        Me.btnRecupera.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnRecupera.BackgroundImage = My.Resources.Resources.connect
        Me.btnRecupera.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRecupera.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRecupera.FlatAppearance.BorderSize = 3
        Me.btnRecupera.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.btnRecupera.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnRecupera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecupera.Location = New System.Drawing.Point(945, 579)
        Me.btnRecupera.Name = "btnRecupera"
        Me.btnRecupera.Size = New System.Drawing.Size(161, 76)
        Me.btnRecupera.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btnRecupera, "Avvia la ricerca e il recupero delle richieste mancanti negli archivi di Ge.C.A.")
        Me.btnRecupera.UseVisualStyleBackColor = false
        Me.btnRecupera.Visible = false
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.attesa.Controls.Add(Me.msgattesa2)
        Me.attesa.Controls.Add(Me.btnStoppa)
        Me.attesa.Controls.Add(Me.msgattesa)
        Me.attesa.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.attesa.Location = New System.Drawing.Point(234, 105)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(653, 210)
        Me.attesa.TabIndex = 25
        Me.attesa.TabStop = false
        Me.attesa.Visible = false
        '
        'msgattesa2
        '
        Me.msgattesa2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgattesa2.ForeColor = System.Drawing.Color.White
        Me.msgattesa2.Location = New System.Drawing.Point(5, 59)
        Me.msgattesa2.Name = "msgattesa2"
        Me.msgattesa2.Size = New System.Drawing.Size(642, 24)
        Me.msgattesa2.TabIndex = 31
        Me.msgattesa2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStoppa
        '
        Me.btnStoppa.AutoSize = true
        Me.btnStoppa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStoppa.BackgroundImage = My.Resources.Resources._stop
        Me.btnStoppa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStoppa.Location = New System.Drawing.Point(283, 116)
        Me.btnStoppa.Name = "btnStoppa"
        Me.btnStoppa.Size = New System.Drawing.Size(87, 87)
        Me.btnStoppa.TabIndex = 30
        Me.btnStoppa.UseVisualStyleBackColor = false
        '
        'msgattesa
        '
        Me.msgattesa.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgattesa.ForeColor = System.Drawing.Color.White
        Me.msgattesa.Location = New System.Drawing.Point(6, 21)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(641, 24)
        Me.msgattesa.TabIndex = 25
        Me.msgattesa.Text = "Attendere Invio Richiesta in corso ...."
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRESTEC1
        '
        Me.PRESTEC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PRESTEC1.DropDownWidth = 500
        Me.PRESTEC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRESTEC1.FormattingEnabled = true
        Me.PRESTEC1.ItemHeight = 17
        Me.PRESTEC1.Items.AddRange(New Object() {"**** NESSUNA PRESCRIZIONE ****", "0000 PRESCRIZIONE TECNICA NON CODIFICATA", "0001 PRESCRIZIONE TECNICA NON PIU'IN USO", "0100 CORREZIONE DELLA VISTA E/O PROTEZIONE DEGLI OCCHI", "0101 OCCHIALI", "0102 LENTI A CONTATTO", "0103 LENTE PROTETTIVA", "0104 LENTE OPACA", "0105 OCCLUSORE OCULARE", "0106 OCCHIALI O LENTI A CONTATTO", "0107 AIUTO OTTICO SPECIFICO", "0200 APPARECCHI ACUSTICI/AIUTO ALLA COMUNICAZIONE", "0201 PROTESI UDITIVA AD UN ORECCHIO", "0202 PROTESI UDITIVA AD ENTRAMBE LE ORECCHIE", "0300 PROTESI/ORTOSI AGLI ARTI", "0301 PROTESI/ORTOSI AD UN ARTO SUPERIORE", "0302 PROTESI/ORTOSI AD UN ARTO INFERIORE", "0501 GUIDA IN ORARIO DIURNO", "0502 PERCORSO LIMITATO", "0503 GUIDA SENZA PASSEGGERI", "0504 VELOCITA' DI GUIDA LIMITATA", "0505 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE", "0506 GUIDA SENZA RIMORCHIO", "0507 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "0508 NIENTE ALCOOL", "6100 GUIDA IN ORARIO DIURNO", "6200 GUIDA ENTRO UN RAGGIO DI...KM DA RESIDENZA O CITTA'/REGIONE", "6300 GUIDA SENZA PASSEGGERI", "6400 VELOCITA' DI GUIDA LIMITATA A...Km/h", "6500 GUIDA ACCOMPAGNATO DA TITOLARE DI PATENTE ALMENO EQUIVALENTE", "6600 GUIDA SENZA RIMORCHIO", "6700 GUIDA NON AUTORIZZATA IN AUTOSTRADA", "6800 NIENTE ALCOOL", "6900 NON UTILIZZARE"})
        Me.PRESTEC1.Location = New System.Drawing.Point(1169, 186)
        Me.PRESTEC1.Name = "PRESTEC1"
        Me.PRESTEC1.Size = New System.Drawing.Size(70, 25)
        Me.PRESTEC1.TabIndex = 63
        Me.PRESTEC1.Tag = "0"
        Me.PRESTEC1.Visible = false
        '
        'presteccod1
        '
        Me.presteccod1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presteccod1.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presteccod1.FormattingEnabled = true
        Me.presteccod1.Items.AddRange(New Object() {"99|99|", "00|00|", "01|00|", "00|01|", "01|01|", "02|01|", "03|01|", "04|01|", "05|01|", "06|01|", "07|01|", "00|02|", "01|02|", "02|02|", "00|03|", "01|03|", "02|03|", "01|P5|", "02|P5|", "03|P5|", "04|P5|", "05|P5|", "06|P5|", "07|P5|", "08|P5|", "00|61|", "00|62|", "00|63|", "00|64|", "00|65|", "00|66|", "00|67|", "00|68|", "00|69|"})
        Me.presteccod1.Location = New System.Drawing.Point(1181, 266)
        Me.presteccod1.Name = "presteccod1"
        Me.presteccod1.Size = New System.Drawing.Size(58, 27)
        Me.presteccod1.TabIndex = 64
        Me.presteccod1.Tag = "0"
        Me.presteccod1.Visible = false
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cod_ana"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn1.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = true
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn1.Visible = false
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cogn"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = true
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn2.Visible = false
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "codautos"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn3.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = true
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cogn"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn4.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = true
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "nom"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn5.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = true
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "statoprat"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn6.HeaderText = "STATO RICHIESTA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = true
        Me.DataGridViewTextBoxColumn6.Visible = false
        Me.DataGridViewTextBoxColumn6.Width = 260
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "dataemissione"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn7.HeaderText = "DATA AGG."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = true
        Me.DataGridViewTextBoxColumn7.Visible = false
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "cod_all"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn8.HeaderText = "DATA AGG."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = true
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = false
        Me.DataGridViewTextBoxColumn8.Width = 330
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "data"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn9.HeaderText = "NUOVOSTATO"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = true
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Visible = false
        Me.DataGridViewTextBoxColumn9.Width = 330
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "data"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn10.HeaderText = "NUOVA DATA"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = true
        Me.DataGridViewTextBoxColumn10.Visible = false
        Me.DataGridViewTextBoxColumn10.Width = 330
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn11.HeaderText = "DATA AGG."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = true
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = false
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn12.HeaderText = "NUOVOSTATO"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = true
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = false
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn13.HeaderText = "NUOVA DATA"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = true
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Visible = false
        Me.DataGridViewTextBoxColumn13.Width = 45
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn14.HeaderText = "ABILITAZIONI"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = true
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Visible = false
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn15.HeaderText = "N° PAT. RECUPERATO"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = true
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Visible = false
        Me.DataGridViewTextBoxColumn15.Width = 130
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn16.HeaderText = "ABILITAZIONI RECUPERATE"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = true
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Visible = false
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn17.HeaderText = "approvata"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = true
        Me.DataGridViewTextBoxColumn17.Visible = false
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "presentazione"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = true
        Me.DataGridViewTextBoxColumn18.Visible = false
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "stato"
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn19.HeaderText = "cqc card"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = true
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Visible = false
        Me.DataGridViewTextBoxColumn19.Width = 250
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "cod_all"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn20.HeaderText = "codice"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = true
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Visible = false
        Me.DataGridViewTextBoxColumn20.Width = 160
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn21.HeaderText = "ufficio"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = true
        Me.DataGridViewTextBoxColumn21.Visible = false
        Me.DataGridViewTextBoxColumn21.Width = 40
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "autosc"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn22.HeaderText = "COD. AUTOS."
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = true
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "marcaoperativa"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn23.HeaderText = "PROTOCOLLO"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = true
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "datamarca"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn24.HeaderText = "DATA PROTOCOLLO"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = true
        Me.DataGridViewTextBoxColumn24.Width = 45
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "stato"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn25.HeaderText = "STATO RICHIESTA"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = true
        Me.DataGridViewTextBoxColumn25.Visible = false
        Me.DataGridViewTextBoxColumn25.Width = 260
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "codpagamento"
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn26.HeaderText = "ID. PAGAMENTO"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = true
        Me.DataGridViewTextBoxColumn26.Visible = false
        Me.DataGridViewTextBoxColumn26.Width = 130
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "stato"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn27.HeaderText = "ESITO AGGIORNAMENTO"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = true
        Me.DataGridViewTextBoxColumn27.Visible = false
        Me.DataGridViewTextBoxColumn27.Width = 330
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "data"
        Me.DataGridViewTextBoxColumn28.HeaderText = "DATA AGG."
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = true
        Me.DataGridViewTextBoxColumn28.Visible = false
        Me.DataGridViewTextBoxColumn28.Width = 80
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "datas"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = true
        Me.DataGridViewTextBoxColumn29.Visible = false
        Me.DataGridViewTextBoxColumn29.Width = 200
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "tipoiscrn"
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn30.HeaderText = "tipo cqc"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = true
        Me.DataGridViewTextBoxColumn30.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn30.Visible = false
        Me.DataGridViewTextBoxColumn30.Width = 250
        '
        'sistArchivi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1121, 661)
        Me.Controls.Add(Me.PRESTEC1)
        Me.Controls.Add(Me.presteccod1)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.Name = "sistArchivi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sincronizzazione Archivi"
        Me.base.ResumeLayout(false)
        Me.base.PerformLayout
        CType(Me.firma,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.foto,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        CType(Me.eleIscritti,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        CType(Me.eleRicerca,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanRecupero.ResumeLayout(false)
        Me.PanRecupero.PerformLayout
        Me.PANESAMI.ResumeLayout(false)
        Me.PANESAMI.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.attesa.ResumeLayout(false)
        Me.attesa.PerformLayout
        Me.ResumeLayout(false)

End Sub
End Class
