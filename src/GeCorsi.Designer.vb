<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeCorsi
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.base = New System.Windows.Forms.Panel()
        Me.eleCorsi = New System.Windows.Forms.DataGridView()
        Me.txtidcorso = New System.Windows.Forms.Label()
        Me.GroupCorso = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.ncorso = New System.Windows.Forms.TextBox()
        Me.AnnCorso = New System.Windows.Forms.TextBox()
        Me.cmbTipocorso = New System.Windows.Forms.ComboBox()
        Me.CMBsiglestampe = New System.Windows.Forms.ComboBox()
        Me.dataIni = New GarbeTo.MiaData()
        Me.dataFine = New GarbeTo.MiaData()
        Me.tOre = New System.Windows.Forms.TextBox()
        Me.tPunti = New System.Windows.Forms.TextBox()
        Me.txtRespCorso = New System.Windows.Forms.TextBox()
        Me.txtLuogoT = New System.Windows.Forms.TextBox()
        Me.txtDocenti = New System.Windows.Forms.TextBox()
        Me.txtTelef = New System.Windows.Forms.TextBox()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.dgdaticqc = New System.Windows.Forms.DataGridView()
        Me.paraCorsi = New System.Windows.Forms.DataGridView()
        Me.GroupIscritti = New System.Windows.Forms.GroupBox()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.GroupCalendario = New System.Windows.Forms.GroupBox()
        Me.eleCalendario = New System.Windows.Forms.DataGridView()
        Me.btnAddCand = New System.Windows.Forms.Button()
        Me.btnDelCand = New System.Windows.Forms.Button()
        Me.btnPresSingolo = New System.Windows.Forms.Button()
        Me.btnAddLez = New System.Windows.Forms.Button()
        Me.btnDelLez = New System.Windows.Forms.Button()
        Me.btnPresenze = New System.Windows.Forms.Button()
        Me.btnAssocia = New System.Windows.Forms.Button()
        Me.btnNuovo = New System.Windows.Forms.Button()
        Me.btnSalva = New System.Windows.Forms.Button()
        Me.cmbStampe = New System.Windows.Forms.ComboBox()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.btnAnteprima = New System.Windows.Forms.Button()
        Me.GroupCambio = New System.Windows.Forms.GroupBox()
        Me.dataVecchia = New GarbeTo.MiaData()
        Me.datanuova = New GarbeTo.MiaData()
        Me.oraivecchia = New System.Windows.Forms.TextBox()
        Me.orafvecchia = New System.Windows.Forms.TextBox()
        Me.orainuova = New System.Windows.Forms.TextBox()
        Me.orafnuova = New System.Windows.Forms.TextBox()
        Me.MotivoCambio = New System.Windows.Forms.TextBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.corIdcorso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.corNumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.corTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.corInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.corAut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrIdcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrcodana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrCognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrdatn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrsesso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrlocn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrprovn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrStaest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrloce = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrindir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrlocr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrprovr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrnreg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrdatreg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrDocumento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrCatPat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrprotpat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.iscrCQCposs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezIdlezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezdatalezione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezorainizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezdurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezArgomento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezdocente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezstato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lezcollettivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datacqc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.protcqc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totlezioni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.anteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Controls.Add(Me.eleCorsi)
        Me.base.Controls.Add(Me.txtidcorso)
        Me.base.Controls.Add(Me.GroupCorso)
        Me.base.Controls.Add(Me.GroupIscritti)
        Me.base.Controls.Add(Me.GroupCalendario)
        Me.base.Controls.Add(Me.btnNuovo)
        Me.base.Controls.Add(Me.btnSalva)
        Me.base.Controls.Add(Me.cmbStampe)
        Me.base.Controls.Add(Me.btnStampa)
        Me.base.Controls.Add(Me.btnAnteprima)
        Me.base.Controls.Add(Me.GroupCambio)
        Me.base.Controls.Add(Me.btnBack)
        Me.base.Dock = System.Windows.Forms.DockStyle.Fill
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1180, 700)
        '
        'eleCorsi
        '
        Me.eleCorsi.AllowUserToAddRows = False
        Me.eleCorsi.AllowUserToDeleteRows = False
        Me.eleCorsi.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.eleCorsi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleCorsi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.corIdcorso, Me.corNumero, Me.corTipo, Me.corInizio, Me.corAut})
        Me.eleCorsi.MultiSelect = False
        Me.eleCorsi.ReadOnly = True
        Me.eleCorsi.RowHeadersVisible = False
        Me.eleCorsi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleCorsi.Location = New System.Drawing.Point(10, 10)
        Me.eleCorsi.Name = "eleCorsi"
        Me.eleCorsi.Size = New System.Drawing.Size(330, 300)
        '
        'txtidcorso
        '
        Me.txtidcorso.ForeColor = System.Drawing.Color.White
        Me.txtidcorso.Text = "0"
        Me.txtidcorso.Visible = False
        Me.txtidcorso.Location = New System.Drawing.Point(10, 0)
        Me.txtidcorso.Name = "txtidcorso"
        Me.txtidcorso.Size = New System.Drawing.Size(40, 10)
        '
        'GroupCorso
        '
        Me.GroupCorso.Controls.Add(Me.Label1)
        Me.GroupCorso.Controls.Add(Me.Label2)
        Me.GroupCorso.Controls.Add(Me.Label3)
        Me.GroupCorso.Controls.Add(Me.Label4)
        Me.GroupCorso.Controls.Add(Me.Label5)
        Me.GroupCorso.Controls.Add(Me.Label6)
        Me.GroupCorso.Controls.Add(Me.Label7)
        Me.GroupCorso.Controls.Add(Me.Label8)
        Me.GroupCorso.Controls.Add(Me.Label9)
        Me.GroupCorso.Controls.Add(Me.Label10)
        Me.GroupCorso.Controls.Add(Me.Label11)
        Me.GroupCorso.Controls.Add(Me.Label12)
        Me.GroupCorso.Controls.Add(Me.Label13)
        Me.GroupCorso.Controls.Add(Me.Label14)
        Me.GroupCorso.Controls.Add(Me.codautos)
        Me.GroupCorso.Controls.Add(Me.ncorso)
        Me.GroupCorso.Controls.Add(Me.AnnCorso)
        Me.GroupCorso.Controls.Add(Me.cmbTipocorso)
        Me.GroupCorso.Controls.Add(Me.CMBsiglestampe)
        Me.GroupCorso.Controls.Add(Me.dataIni)
        Me.GroupCorso.Controls.Add(Me.dataFine)
        Me.GroupCorso.Controls.Add(Me.tOre)
        Me.GroupCorso.Controls.Add(Me.tPunti)
        Me.GroupCorso.Controls.Add(Me.txtRespCorso)
        Me.GroupCorso.Controls.Add(Me.txtLuogoT)
        Me.GroupCorso.Controls.Add(Me.txtDocenti)
        Me.GroupCorso.Controls.Add(Me.txtTelef)
        Me.GroupCorso.Controls.Add(Me.txtNote)
        Me.GroupCorso.Controls.Add(Me.dgdaticqc)
        Me.GroupCorso.Controls.Add(Me.paraCorsi)
        Me.GroupCorso.Text = "DATI DEL CORSO"
        Me.GroupCorso.ForeColor = System.Drawing.Color.White
        Me.GroupCorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCorso.Location = New System.Drawing.Point(350, 4)
        Me.GroupCorso.Name = "GroupCorso"
        Me.GroupCorso.Size = New System.Drawing.Size(820, 300)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Text = "AUTOSCUOLA"
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Text = "N. CORSO"
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(150, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Text = "ANNO"
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(250, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 20)
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Text = "TIPO CORSO"
        Me.Label4.AutoSize = False
        Me.Label4.Location = New System.Drawing.Point(340, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Text = "INIZIO"
        Me.Label5.AutoSize = False
        Me.Label5.Location = New System.Drawing.Point(10, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 20)
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Text = "FINE"
        Me.Label6.AutoSize = False
        Me.Label6.Location = New System.Drawing.Point(150, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Text = "ORE"
        Me.Label7.AutoSize = False
        Me.Label7.Location = New System.Drawing.Point(290, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 20)
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Text = "PUNTI"
        Me.Label8.AutoSize = False
        Me.Label8.Location = New System.Drawing.Point(370, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 20)
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Text = "RESPONSABILE"
        Me.Label9.AutoSize = False
        Me.Label9.Location = New System.Drawing.Point(450, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 20)
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Text = "LUOGO"
        Me.Label10.AutoSize = False
        Me.Label10.Location = New System.Drawing.Point(10, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 20)
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Text = "DOCENTI (separati da virgola)"
        Me.Label11.AutoSize = False
        Me.Label11.Location = New System.Drawing.Point(300, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(280, 20)
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Text = "TELEFONO"
        Me.Label12.AutoSize = False
        Me.Label12.Location = New System.Drawing.Point(620, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 20)
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Text = "NOTE"
        Me.Label13.AutoSize = False
        Me.Label13.Location = New System.Drawing.Point(10, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Text = "DATI C.Q.C."
        Me.Label14.AutoSize = False
        Me.Label14.Location = New System.Drawing.Point(450, 204)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 20)
        '
        'codautos
        '
        Me.codautos.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.codautos.Location = New System.Drawing.Point(10, 46)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(130, 27)
        '
        'ncorso
        '
        Me.ncorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncorso.Location = New System.Drawing.Point(150, 46)
        Me.ncorso.Name = "ncorso"
        Me.ncorso.Size = New System.Drawing.Size(90, 26)
        '
        'AnnCorso
        '
        Me.AnnCorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnCorso.Location = New System.Drawing.Point(250, 46)
        Me.AnnCorso.Name = "AnnCorso"
        Me.AnnCorso.Size = New System.Drawing.Size(80, 26)
        '
        'cmbTipocorso
        '
        Me.cmbTipocorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipocorso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipocorso.Items.AddRange(New Object() {"*SELEZIONA*", "RECUPERO PUNTI PATENTE A", "RECUPERO PUNTI PATENTE B", "RECUPERO PUNTI C.Q.C. MERCI", "RECUPERO PUNTI C.Q.C. PERSONE", "RECUPERO PUNTI C.A.P."})
        Me.cmbTipocorso.Location = New System.Drawing.Point(340, 46)
        Me.cmbTipocorso.Name = "cmbTipocorso"
        Me.cmbTipocorso.Size = New System.Drawing.Size(330, 27)
        '
        'CMBsiglestampe
        '
        Me.CMBsiglestampe.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBsiglestampe.Items.AddRange(New Object() {"X", "RPAX", "RPBX", "RPMX", "RPPX", "RPKX"})
        Me.CMBsiglestampe.Visible = False
        Me.CMBsiglestampe.Location = New System.Drawing.Point(680, 46)
        Me.CMBsiglestampe.Name = "CMBsiglestampe"
        Me.CMBsiglestampe.Size = New System.Drawing.Size(100, 27)
        '
        'dataIni
        '
        Me.dataIni.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataIni.Location = New System.Drawing.Point(10, 106)
        Me.dataIni.Name = "dataIni"
        Me.dataIni.Size = New System.Drawing.Size(130, 27)
        '
        'dataFine
        '
        Me.dataFine.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataFine.Location = New System.Drawing.Point(150, 106)
        Me.dataFine.Name = "dataFine"
        Me.dataFine.Size = New System.Drawing.Size(130, 27)
        '
        'tOre
        '
        Me.tOre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tOre.Location = New System.Drawing.Point(290, 106)
        Me.tOre.Name = "tOre"
        Me.tOre.Size = New System.Drawing.Size(70, 26)
        '
        'tPunti
        '
        Me.tPunti.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPunti.Location = New System.Drawing.Point(370, 106)
        Me.tPunti.Name = "tPunti"
        Me.tPunti.Size = New System.Drawing.Size(70, 26)
        '
        'txtRespCorso
        '
        Me.txtRespCorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRespCorso.Location = New System.Drawing.Point(450, 106)
        Me.txtRespCorso.Name = "txtRespCorso"
        Me.txtRespCorso.Size = New System.Drawing.Size(360, 26)
        '
        'txtLuogoT
        '
        Me.txtLuogoT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLuogoT.Location = New System.Drawing.Point(10, 166)
        Me.txtLuogoT.Name = "txtLuogoT"
        Me.txtLuogoT.Size = New System.Drawing.Size(280, 26)
        '
        'txtDocenti
        '
        Me.txtDocenti.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocenti.Location = New System.Drawing.Point(300, 166)
        Me.txtDocenti.Name = "txtDocenti"
        Me.txtDocenti.Size = New System.Drawing.Size(310, 26)
        '
        'txtTelef
        '
        Me.txtTelef.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelef.Location = New System.Drawing.Point(620, 166)
        Me.txtTelef.Name = "txtTelef"
        Me.txtTelef.Size = New System.Drawing.Size(190, 26)
        '
        'txtNote
        '
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.Multiline = True
        Me.txtNote.Location = New System.Drawing.Point(10, 226)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(430, 64)
        '
        'dgdaticqc
        '
        Me.dgdaticqc.AllowUserToAddRows = False
        Me.dgdaticqc.AllowUserToDeleteRows = False
        Me.dgdaticqc.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgdaticqc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgdaticqc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.datacqc, Me.ente, Me.protcqc})
        Me.dgdaticqc.MultiSelect = False
        Me.dgdaticqc.ReadOnly = False
        Me.dgdaticqc.RowHeadersVisible = False
        Me.dgdaticqc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgdaticqc.Location = New System.Drawing.Point(450, 226)
        Me.dgdaticqc.Name = "dgdaticqc"
        Me.dgdaticqc.Size = New System.Drawing.Size(360, 64)
        '
        'paraCorsi
        '
        Me.paraCorsi.AllowUserToAddRows = False
        Me.paraCorsi.AllowUserToDeleteRows = False
        Me.paraCorsi.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.paraCorsi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.paraCorsi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.totlezioni})
        Me.paraCorsi.MultiSelect = False
        Me.paraCorsi.ReadOnly = True
        Me.paraCorsi.RowHeadersVisible = False
        Me.paraCorsi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.paraCorsi.Visible = False
        Me.paraCorsi.Location = New System.Drawing.Point(780, 10)
        Me.paraCorsi.Name = "paraCorsi"
        Me.paraCorsi.Size = New System.Drawing.Size(30, 20)
        '
        'GroupIscritti
        '
        Me.GroupIscritti.Controls.Add(Me.eleIscritti)
        Me.GroupIscritti.Controls.Add(Me.btnAddCand)
        Me.GroupIscritti.Controls.Add(Me.btnDelCand)
        Me.GroupIscritti.Controls.Add(Me.btnPresSingolo)
        Me.GroupIscritti.Text = "CANDIDATI"
        Me.GroupIscritti.ForeColor = System.Drawing.Color.White
        Me.GroupIscritti.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupIscritti.Location = New System.Drawing.Point(10, 314)
        Me.GroupIscritti.Name = "GroupIscritti"
        Me.GroupIscritti.Size = New System.Drawing.Size(560, 330)
        '
        'eleIscritti
        '
        Me.eleIscritti.AllowUserToAddRows = False
        Me.eleIscritti.AllowUserToDeleteRows = False
        Me.eleIscritti.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.eleIscritti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleIscritti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.iscrIdcand, Me.iscrcodana, Me.iscrNum, Me.iscrCognome, Me.iscrNome, Me.iscrdatn, Me.iscrsesso, Me.iscrlocn, Me.iscrprovn, Me.iscrStaest, Me.iscrloce, Me.iscrindir, Me.iscrlocr, Me.iscrprovr, Me.iscrnreg, Me.iscrdatreg, Me.iscrDocumento, Me.iscrCatPat, Me.iscrprotpat, Me.iscrCQCposs})
        Me.eleIscritti.MultiSelect = False
        Me.eleIscritti.ReadOnly = True
        Me.eleIscritti.RowHeadersVisible = False
        Me.eleIscritti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleIscritti.Location = New System.Drawing.Point(6, 24)
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.Size = New System.Drawing.Size(548, 250)
        '
        'GroupCalendario
        '
        Me.GroupCalendario.Controls.Add(Me.eleCalendario)
        Me.GroupCalendario.Controls.Add(Me.btnAddLez)
        Me.GroupCalendario.Controls.Add(Me.btnDelLez)
        Me.GroupCalendario.Controls.Add(Me.btnPresenze)
        Me.GroupCalendario.Controls.Add(Me.btnAssocia)
        Me.GroupCalendario.Text = "CALENDARIO LEZIONI"
        Me.GroupCalendario.ForeColor = System.Drawing.Color.White
        Me.GroupCalendario.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCalendario.Location = New System.Drawing.Point(580, 314)
        Me.GroupCalendario.Name = "GroupCalendario"
        Me.GroupCalendario.Size = New System.Drawing.Size(590, 330)
        '
        'eleCalendario
        '
        Me.eleCalendario.AllowUserToAddRows = False
        Me.eleCalendario.AllowUserToDeleteRows = False
        Me.eleCalendario.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.eleCalendario.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleCalendario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.lezIdlezione, Me.lezdatalezione, Me.lezorainizio, Me.lezdurata, Me.lezArgomento, Me.lezdocente, Me.lezstato, Me.lezcollettivo})
        Me.eleCalendario.MultiSelect = False
        Me.eleCalendario.ReadOnly = False
        Me.eleCalendario.RowHeadersVisible = False
        Me.eleCalendario.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.eleCalendario.Location = New System.Drawing.Point(6, 24)
        Me.eleCalendario.Name = "eleCalendario"
        Me.eleCalendario.Size = New System.Drawing.Size(578, 250)
        '
        'btnAddCand
        '
        Me.btnAddCand.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCand.Text = "AGGIUNGI"
        Me.btnAddCand.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddCand.ForeColor = System.Drawing.Color.Black
        Me.btnAddCand.UseVisualStyleBackColor = False
        Me.btnAddCand.Location = New System.Drawing.Point(6, 280)
        Me.btnAddCand.Name = "btnAddCand"
        Me.btnAddCand.Size = New System.Drawing.Size(130, 44)
        '
        'btnDelCand
        '
        Me.btnDelCand.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelCand.Text = "TOGLI"
        Me.btnDelCand.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnDelCand.ForeColor = System.Drawing.Color.Black
        Me.btnDelCand.UseVisualStyleBackColor = False
        Me.btnDelCand.Location = New System.Drawing.Point(142, 280)
        Me.btnDelCand.Name = "btnDelCand"
        Me.btnDelCand.Size = New System.Drawing.Size(130, 44)
        '
        'btnPresSingolo
        '
        Me.btnPresSingolo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPresSingolo.Text = "PRESENZE DEL CANDIDATO"
        Me.btnPresSingolo.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnPresSingolo.ForeColor = System.Drawing.Color.Black
        Me.btnPresSingolo.UseVisualStyleBackColor = False
        Me.btnPresSingolo.Location = New System.Drawing.Point(278, 280)
        Me.btnPresSingolo.Name = "btnPresSingolo"
        Me.btnPresSingolo.Size = New System.Drawing.Size(270, 44)
        '
        'btnAddLez
        '
        Me.btnAddLez.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddLez.Text = "AGGIUNGI"
        Me.btnAddLez.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAddLez.ForeColor = System.Drawing.Color.Black
        Me.btnAddLez.UseVisualStyleBackColor = False
        Me.btnAddLez.Location = New System.Drawing.Point(6, 280)
        Me.btnAddLez.Name = "btnAddLez"
        Me.btnAddLez.Size = New System.Drawing.Size(110, 44)
        '
        'btnDelLez
        '
        Me.btnDelLez.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelLez.Text = "TOGLI"
        Me.btnDelLez.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnDelLez.ForeColor = System.Drawing.Color.Black
        Me.btnDelLez.UseVisualStyleBackColor = False
        Me.btnDelLez.Location = New System.Drawing.Point(122, 280)
        Me.btnDelLez.Name = "btnDelLez"
        Me.btnDelLez.Size = New System.Drawing.Size(110, 44)
        '
        'btnPresenze
        '
        Me.btnPresenze.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPresenze.Text = "PRESENZE LEZIONE"
        Me.btnPresenze.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnPresenze.ForeColor = System.Drawing.Color.Black
        Me.btnPresenze.UseVisualStyleBackColor = False
        Me.btnPresenze.Location = New System.Drawing.Point(238, 280)
        Me.btnPresenze.Name = "btnPresenze"
        Me.btnPresenze.Size = New System.Drawing.Size(160, 44)
        '
        'btnAssocia
        '
        Me.btnAssocia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssocia.Text = "ASSOCIA PRATICA"
        Me.btnAssocia.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAssocia.ForeColor = System.Drawing.Color.Black
        Me.btnAssocia.UseVisualStyleBackColor = False
        Me.btnAssocia.Location = New System.Drawing.Point(404, 280)
        Me.btnAssocia.Name = "btnAssocia"
        Me.btnAssocia.Size = New System.Drawing.Size(180, 44)
        '
        'btnNuovo
        '
        Me.btnNuovo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuovo.Text = "NUOVO"
        Me.btnNuovo.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnNuovo.ForeColor = System.Drawing.Color.Black
        Me.btnNuovo.UseVisualStyleBackColor = False
        Me.btnNuovo.Location = New System.Drawing.Point(10, 650)
        Me.btnNuovo.Name = "btnNuovo"
        Me.btnNuovo.Size = New System.Drawing.Size(110, 44)
        '
        'btnSalva
        '
        Me.btnSalva.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalva.Text = "SALVA"
        Me.btnSalva.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnSalva.ForeColor = System.Drawing.Color.Black
        Me.btnSalva.UseVisualStyleBackColor = False
        Me.btnSalva.Location = New System.Drawing.Point(126, 650)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(110, 44)
        '
        'cmbStampe
        '
        Me.cmbStampe.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStampe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStampe.Items.AddRange(New Object() {"COMUNICAZIONE AVVIO CORSO", "ELENCO PARTECIPANTI", "ELENCO COMPLETATI", "COMUNICAZIONE FINE CORSO", "VARIAZIONE LEZIONE"})
        Me.cmbStampe.Location = New System.Drawing.Point(250, 658)
        Me.cmbStampe.Name = "cmbStampe"
        Me.cmbStampe.Size = New System.Drawing.Size(330, 27)
        '
        'btnStampa
        '
        Me.btnStampa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStampa.Text = "STAMPA"
        Me.btnStampa.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnStampa.ForeColor = System.Drawing.Color.Black
        Me.btnStampa.UseVisualStyleBackColor = False
        Me.btnStampa.Location = New System.Drawing.Point(590, 650)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(110, 44)
        '
        'btnAnteprima
        '
        Me.btnAnteprima.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnteprima.Text = "ANTEPRIMA"
        Me.btnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAnteprima.ForeColor = System.Drawing.Color.Black
        Me.btnAnteprima.UseVisualStyleBackColor = False
        Me.btnAnteprima.Location = New System.Drawing.Point(706, 650)
        Me.btnAnteprima.Name = "btnAnteprima"
        Me.btnAnteprima.Size = New System.Drawing.Size(110, 44)
        '
        'GroupCambio
        '
        Me.GroupCambio.Controls.Add(Me.dataVecchia)
        Me.GroupCambio.Controls.Add(Me.datanuova)
        Me.GroupCambio.Controls.Add(Me.oraivecchia)
        Me.GroupCambio.Controls.Add(Me.orafvecchia)
        Me.GroupCambio.Controls.Add(Me.orainuova)
        Me.GroupCambio.Controls.Add(Me.orafnuova)
        Me.GroupCambio.Controls.Add(Me.MotivoCambio)
        Me.GroupCambio.Visible = False
        Me.GroupCambio.Location = New System.Drawing.Point(826, 646)
        Me.GroupCambio.Name = "GroupCambio"
        Me.GroupCambio.Size = New System.Drawing.Size(0, 0)
        '
        'dataVecchia
        '
        Me.dataVecchia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataVecchia.Location = New System.Drawing.Point(0, 0)
        Me.dataVecchia.Name = "dataVecchia"
        Me.dataVecchia.Size = New System.Drawing.Size(100, 26)
        '
        'datanuova
        '
        Me.datanuova.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datanuova.Location = New System.Drawing.Point(0, 0)
        Me.datanuova.Name = "datanuova"
        Me.datanuova.Size = New System.Drawing.Size(100, 26)
        '
        'oraivecchia
        '
        Me.oraivecchia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oraivecchia.Location = New System.Drawing.Point(0, 0)
        Me.oraivecchia.Name = "oraivecchia"
        Me.oraivecchia.Size = New System.Drawing.Size(100, 26)
        '
        'orafvecchia
        '
        Me.orafvecchia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orafvecchia.Location = New System.Drawing.Point(0, 0)
        Me.orafvecchia.Name = "orafvecchia"
        Me.orafvecchia.Size = New System.Drawing.Size(100, 26)
        '
        'orainuova
        '
        Me.orainuova.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orainuova.Location = New System.Drawing.Point(0, 0)
        Me.orainuova.Name = "orainuova"
        Me.orainuova.Size = New System.Drawing.Size(100, 26)
        '
        'orafnuova
        '
        Me.orafnuova.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orafnuova.Location = New System.Drawing.Point(0, 0)
        Me.orafnuova.Name = "orafnuova"
        Me.orafnuova.Size = New System.Drawing.Size(100, 26)
        '
        'MotivoCambio
        '
        Me.MotivoCambio.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotivoCambio.Location = New System.Drawing.Point(0, 0)
        Me.MotivoCambio.Name = "MotivoCambio"
        Me.MotivoCambio.Size = New System.Drawing.Size(100, 26)
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Text = "ESCI"
        Me.btnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBack.ForeColor = System.Drawing.Color.Black
        Me.btnBack.UseVisualStyleBackColor = False
        Me.btnBack.Location = New System.Drawing.Point(1060, 650)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(110, 44)
        '
        'corIdcorso
        '
        Me.corIdcorso.HeaderText = "idcorso"
        Me.corIdcorso.Name = "corIdcorso"
        Me.corIdcorso.Width = 40
        Me.corIdcorso.Visible = False
        '
        'corNumero
        '
        Me.corNumero.HeaderText = "CORSO"
        Me.corNumero.Name = "corNumero"
        Me.corNumero.Width = 90
        '
        'corTipo
        '
        Me.corTipo.HeaderText = "TIPO"
        Me.corTipo.Name = "corTipo"
        Me.corTipo.Width = 70
        '
        'corInizio
        '
        Me.corInizio.HeaderText = "INIZIO"
        Me.corInizio.Name = "corInizio"
        Me.corInizio.Width = 90
        '
        'corAut
        '
        Me.corAut.HeaderText = "AUT."
        Me.corAut.Name = "corAut"
        Me.corAut.Width = 60
        '
        'iscrIdcand
        '
        Me.iscrIdcand.HeaderText = "idcandidato"
        Me.iscrIdcand.Name = "iscrIdcand"
        Me.iscrIdcand.Width = 40
        Me.iscrIdcand.Visible = False
        '
        'iscrcodana
        '
        Me.iscrcodana.HeaderText = "cod_ana"
        Me.iscrcodana.Name = "iscrcodana"
        Me.iscrcodana.Width = 40
        Me.iscrcodana.Visible = False
        '
        'iscrNum
        '
        Me.iscrNum.HeaderText = "N°"
        Me.iscrNum.Name = "iscrNum"
        Me.iscrNum.Width = 30
        '
        'iscrCognome
        '
        Me.iscrCognome.HeaderText = "COGNOME"
        Me.iscrCognome.Name = "iscrCognome"
        Me.iscrCognome.Width = 140
        '
        'iscrNome
        '
        Me.iscrNome.HeaderText = "NOME"
        Me.iscrNome.Name = "iscrNome"
        Me.iscrNome.Width = 120
        '
        'iscrdatn
        '
        Me.iscrdatn.HeaderText = "NATO IL"
        Me.iscrdatn.Name = "iscrdatn"
        Me.iscrdatn.Width = 80
        '
        'iscrsesso
        '
        Me.iscrsesso.HeaderText = "S"
        Me.iscrsesso.Name = "iscrsesso"
        Me.iscrsesso.Width = 20
        Me.iscrsesso.Visible = False
        '
        'iscrlocn
        '
        Me.iscrlocn.HeaderText = "LUOGO NASCITA"
        Me.iscrlocn.Name = "iscrlocn"
        Me.iscrlocn.Width = 100
        Me.iscrlocn.Visible = False
        '
        'iscrprovn
        '
        Me.iscrprovn.HeaderText = "PR"
        Me.iscrprovn.Name = "iscrprovn"
        Me.iscrprovn.Width = 30
        Me.iscrprovn.Visible = False
        '
        'iscrStaest
        '
        Me.iscrStaest.HeaderText = "STATO"
        Me.iscrStaest.Name = "iscrStaest"
        Me.iscrStaest.Width = 60
        Me.iscrStaest.Visible = False
        '
        'iscrloce
        '
        Me.iscrloce.HeaderText = "LOC.ESTERA"
        Me.iscrloce.Name = "iscrloce"
        Me.iscrloce.Width = 60
        Me.iscrloce.Visible = False
        '
        'iscrindir
        '
        Me.iscrindir.HeaderText = "INDIRIZZO"
        Me.iscrindir.Name = "iscrindir"
        Me.iscrindir.Width = 100
        Me.iscrindir.Visible = False
        '
        'iscrlocr
        '
        Me.iscrlocr.HeaderText = "RESIDENZA"
        Me.iscrlocr.Name = "iscrlocr"
        Me.iscrlocr.Width = 100
        Me.iscrlocr.Visible = False
        '
        'iscrprovr
        '
        Me.iscrprovr.HeaderText = "PR"
        Me.iscrprovr.Name = "iscrprovr"
        Me.iscrprovr.Width = 30
        Me.iscrprovr.Visible = False
        '
        'iscrnreg
        '
        Me.iscrnreg.HeaderText = "N. REG."
        Me.iscrnreg.Name = "iscrnreg"
        Me.iscrnreg.Width = 60
        '
        'iscrdatreg
        '
        Me.iscrdatreg.HeaderText = "DATA REG."
        Me.iscrdatreg.Name = "iscrdatreg"
        Me.iscrdatreg.Width = 80
        Me.iscrdatreg.Visible = False
        '
        'iscrDocumento
        '
        Me.iscrDocumento.HeaderText = "PATENTE"
        Me.iscrDocumento.Name = "iscrDocumento"
        Me.iscrDocumento.Width = 100
        '
        'iscrCatPat
        '
        Me.iscrCatPat.HeaderText = "CAT."
        Me.iscrCatPat.Name = "iscrCatPat"
        Me.iscrCatPat.Width = 45
        '
        'iscrprotpat
        '
        Me.iscrprotpat.HeaderText = "PROT."
        Me.iscrprotpat.Name = "iscrprotpat"
        Me.iscrprotpat.Width = 60
        Me.iscrprotpat.Visible = False
        '
        'iscrCQCposs
        '
        Me.iscrCQCposs.HeaderText = "CQC"
        Me.iscrCQCposs.Name = "iscrCQCposs"
        Me.iscrCQCposs.Width = 60
        Me.iscrCQCposs.Visible = False
        '
        'lezIdlezione
        '
        Me.lezIdlezione.HeaderText = "idlezione"
        Me.lezIdlezione.Name = "lezIdlezione"
        Me.lezIdlezione.Width = 40
        Me.lezIdlezione.Visible = False
        '
        'lezdatalezione
        '
        Me.lezdatalezione.HeaderText = "DATA"
        Me.lezdatalezione.Name = "lezdatalezione"
        Me.lezdatalezione.Width = 90
        '
        'lezorainizio
        '
        Me.lezorainizio.HeaderText = "ORA"
        Me.lezorainizio.Name = "lezorainizio"
        Me.lezorainizio.Width = 60
        '
        'lezdurata
        '
        Me.lezdurata.HeaderText = "DURATA"
        Me.lezdurata.Name = "lezdurata"
        Me.lezdurata.Width = 60
        '
        'lezArgomento
        '
        Me.lezArgomento.HeaderText = "ARGOMENTO"
        Me.lezArgomento.Name = "lezArgomento"
        Me.lezArgomento.Width = 150
        '
        'lezdocente
        '
        Me.lezdocente.HeaderText = "DOCENTE"
        Me.lezdocente.Name = "lezdocente"
        Me.lezdocente.Width = 110
        '
        'lezstato
        '
        Me.lezstato.HeaderText = "STATO"
        Me.lezstato.Name = "lezstato"
        Me.lezstato.Width = 60
        '
        'lezcollettivo
        '
        Me.lezcollettivo.HeaderText = "C/I"
        Me.lezcollettivo.Name = "lezcollettivo"
        Me.lezcollettivo.Width = 40
        '
        'datacqc
        '
        Me.datacqc.HeaderText = "DATA"
        Me.datacqc.Name = "datacqc"
        Me.datacqc.Width = 90
        '
        'ente
        '
        Me.ente.HeaderText = "ENTE"
        Me.ente.Name = "ente"
        Me.ente.Width = 130
        '
        'protcqc
        '
        Me.protcqc.HeaderText = "PROTOCOLLO"
        Me.protcqc.Name = "protcqc"
        Me.protcqc.Width = 120
        '
        'totlezioni
        '
        Me.totlezioni.HeaderText = "ore"
        Me.totlezioni.Name = "totlezioni"
        Me.totlezioni.Width = 40
        '
        'anteprima
        '
        Me.anteprima.ClientSize = New System.Drawing.Size(800, 600)
        Me.anteprima.Document = Me.documentodastampare
        Me.anteprima.Name = "anteprima"
        Me.anteprima.Visible = False
        '
        'GeCorsi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 700)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "GeCorsi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestione Corsi"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents eleCorsi As System.Windows.Forms.DataGridView
    Friend WithEvents txtidcorso As System.Windows.Forms.Label
    Friend WithEvents GroupCorso As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    Friend WithEvents ncorso As System.Windows.Forms.TextBox
    Friend WithEvents AnnCorso As System.Windows.Forms.TextBox
    Friend WithEvents cmbTipocorso As System.Windows.Forms.ComboBox
    Friend WithEvents CMBsiglestampe As System.Windows.Forms.ComboBox
    Friend WithEvents dataIni As GarbeTo.MiaData
    Friend WithEvents dataFine As GarbeTo.MiaData
    Friend WithEvents tOre As System.Windows.Forms.TextBox
    Friend WithEvents tPunti As System.Windows.Forms.TextBox
    Friend WithEvents txtRespCorso As System.Windows.Forms.TextBox
    Friend WithEvents txtLuogoT As System.Windows.Forms.TextBox
    Friend WithEvents txtDocenti As System.Windows.Forms.TextBox
    Friend WithEvents txtTelef As System.Windows.Forms.TextBox
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents dgdaticqc As System.Windows.Forms.DataGridView
    Friend WithEvents paraCorsi As System.Windows.Forms.DataGridView
    Friend WithEvents GroupIscritti As System.Windows.Forms.GroupBox
    Friend WithEvents eleIscritti As System.Windows.Forms.DataGridView
    Friend WithEvents GroupCalendario As System.Windows.Forms.GroupBox
    Friend WithEvents eleCalendario As System.Windows.Forms.DataGridView
    Friend WithEvents btnAddCand As System.Windows.Forms.Button
    Friend WithEvents btnDelCand As System.Windows.Forms.Button
    Friend WithEvents btnPresSingolo As System.Windows.Forms.Button
    Friend WithEvents btnAddLez As System.Windows.Forms.Button
    Friend WithEvents btnDelLez As System.Windows.Forms.Button
    Friend WithEvents btnPresenze As System.Windows.Forms.Button
    Friend WithEvents btnAssocia As System.Windows.Forms.Button
    Friend WithEvents btnNuovo As System.Windows.Forms.Button
    Friend WithEvents btnSalva As System.Windows.Forms.Button
    Friend WithEvents cmbStampe As System.Windows.Forms.ComboBox
    Friend WithEvents btnStampa As System.Windows.Forms.Button
    Friend WithEvents btnAnteprima As System.Windows.Forms.Button
    Friend WithEvents GroupCambio As System.Windows.Forms.GroupBox
    Friend WithEvents dataVecchia As GarbeTo.MiaData
    Friend WithEvents datanuova As GarbeTo.MiaData
    Friend WithEvents oraivecchia As System.Windows.Forms.TextBox
    Friend WithEvents orafvecchia As System.Windows.Forms.TextBox
    Friend WithEvents orainuova As System.Windows.Forms.TextBox
    Friend WithEvents orafnuova As System.Windows.Forms.TextBox
    Friend WithEvents MotivoCambio As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents corIdcorso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents corNumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents corTipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents corInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents corAut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrIdcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrcodana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrCognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrNome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrdatn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrsesso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrlocn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrprovn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrStaest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrloce As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrindir As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrlocr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrprovr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrnreg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrdatreg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrDocumento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrCatPat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrprotpat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iscrCQCposs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezIdlezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezdatalezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezorainizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezdurata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezArgomento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezdocente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezstato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezcollettivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datacqc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents protcqc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totlezioni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents anteprima As System.Windows.Forms.PrintPreviewDialog
End Class
