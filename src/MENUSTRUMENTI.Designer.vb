Partial Class MENUSTRUMENTI
    Inherits System.Windows.Forms.Form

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
        Me.btmback = New System.Windows.Forms.Button()
        Me.BtnEmail = New System.Windows.Forms.Button()
        Me.BtnStampe = New System.Windows.Forms.Button()
        Me.btmCrono = New System.Windows.Forms.Button()
        Me.BtmPortale = New System.Windows.Forms.Button()
        Me.btngesaula = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btnScadenze = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.finestraanteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.groupStampe = New System.Windows.Forms.GroupBox()
        Me.BtmBackDettaglio = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.groupTT1561 = New System.Windows.Forms.GroupBox()
        Me.listStampe = New System.Windows.Forms.ListBox()
        Me.pan15661 = New System.Windows.Forms.Panel()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.indGiac = New System.Windows.Forms.CheckBox()
        Me.BtnAnteprima = New System.Windows.Forms.Button()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.nMod1561GIAC = New GarbeTo.MyTextBox()
        Me.nMod1561 = New GarbeTo.MyTextBox()
        Me.panLibretti = New System.Windows.Forms.Panel()
        Me.Nlibretti = New GarbeTo.MyTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbTipoLibretto = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panElencoPratiche = New System.Windows.Forms.Panel()
        Me.eleCandidati = New System.Windows.Forms.DataGridView()
        Me.btmadd = New System.Windows.Forms.Button()
        Me.btmdel = New System.Windows.Forms.Button()
        Me.btnElabora = New System.Windows.Forms.Button()
        Me.Panguiobb = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cogistrgui = New System.Windows.Forms.TextBox()
        Me.nomistrgui = New System.Windows.Forms.TextBox()
        Me.targagui = New System.Windows.Forms.MaskedTextBox()
        Me.dataguiFIN = New GarbeTo.MiaData()
        Me.dataguiINI = New GarbeTo.MiaData()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnguide = New System.Windows.Forms.Button()
        Me.Groupelegui = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gridGuide = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupVisite = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.gridVisite = New System.Windows.Forms.DataGridView()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PanVISITE = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.visdatfin = New GarbeTo.MiaData()
        Me.visdatini = New GarbeTo.MiaData()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TOTVISITE = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbIscrizione = New System.Windows.Forms.ComboBox()
        Me.codmed = New GarbeTo.MyTextBox()
        Me.panEmiss = New System.Windows.Forms.Panel()
        Me.scadDal = New GarbeTo.MiaData()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.scadAl = New GarbeTo.MiaData()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.panEsamin = New System.Windows.Forms.Panel()
        Me.btnEsamin = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.alEsamin = New GarbeTo.MiaData()
        Me.dalEsamin = New GarbeTo.MiaData()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.gbEsaminat = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dgEsaminat = New System.Windows.Forms.DataGridView()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Codautos2 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbNominativi = New System.Windows.Forms.ComboBox()
        Me.codcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenumero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodautos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elerichiesta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elestatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescadm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescadp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescadenza = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodcand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guiData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guiIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guiFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guidurata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guiTipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guicandidato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guiIstr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.guiTarga = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.medData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedCod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.medIscrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mediscritto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.medcf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esaminNome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esamiPres = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esaminTit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esaminI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esaminR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.esaminA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.eleCandidati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridVisite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEsaminat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.base.SuspendLayout()
        Me.groupStampe.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.groupTT1561.SuspendLayout()
        Me.pan15661.SuspendLayout()
        Me.panLibretti.SuspendLayout()
        Me.panElencoPratiche.SuspendLayout()
        Me.Panguiobb.SuspendLayout()
        Me.Groupelegui.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupVisite.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanVISITE.SuspendLayout()
        Me.panEmiss.SuspendLayout()
        Me.panEsamin.SuspendLayout()
        Me.gbEsaminat.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1120, 700)
        Me.base.TabIndex = 0
        Me.base.Controls.Add(Me.btmback)
        Me.base.Controls.Add(Me.BtnEmail)
        Me.base.Controls.Add(Me.BtnStampe)
        Me.base.Controls.Add(Me.btmCrono)
        Me.base.Controls.Add(Me.BtmPortale)
        Me.base.Controls.Add(Me.btngesaula)
        Me.base.Controls.Add(Me.Button5)
        Me.base.Controls.Add(Me.btnScadenze)
        Me.base.Controls.Add(Me.Button3)
        Me.base.Controls.Add(Me.Button2)
        Me.base.Controls.Add(Me.Button1)
        Me.base.Controls.Add(Me.groupStampe)
        Me.base.Controls.Add(Me.Button12)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(10, 640)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(200, 40)
        Me.btmback.TabIndex = 1
        Me.btmback.Text = "Esci"
        Me.btmback.UseVisualStyleBackColor = True
        '
        'BtnEmail
        '
        Me.BtnEmail.Location = New System.Drawing.Point(10, 415)
        Me.BtnEmail.Name = "BtnEmail"
        Me.BtnEmail.Size = New System.Drawing.Size(200, 40)
        Me.BtnEmail.TabIndex = 2
        Me.BtnEmail.Text = "E-mail"
        Me.BtnEmail.UseVisualStyleBackColor = True
        Me.BtnEmail.Visible = False
        '
        'BtnStampe
        '
        Me.BtnStampe.Location = New System.Drawing.Point(10, 145)
        Me.BtnStampe.Name = "BtnStampe"
        Me.BtnStampe.Size = New System.Drawing.Size(200, 40)
        Me.BtnStampe.TabIndex = 3
        Me.BtnStampe.Text = "Stampe"
        Me.BtnStampe.UseVisualStyleBackColor = True
        '
        'btmCrono
        '
        Me.btmCrono.Location = New System.Drawing.Point(10, 100)
        Me.btmCrono.Name = "btmCrono"
        Me.btmCrono.Size = New System.Drawing.Size(200, 40)
        Me.btmCrono.TabIndex = 4
        Me.btmCrono.Text = "Cronologia"
        Me.btmCrono.UseVisualStyleBackColor = True
        '
        'BtmPortale
        '
        Me.BtmPortale.Location = New System.Drawing.Point(10, 10)
        Me.BtmPortale.Name = "BtmPortale"
        Me.BtmPortale.Size = New System.Drawing.Size(200, 40)
        Me.BtmPortale.TabIndex = 5
        Me.BtmPortale.Text = "Portale"
        Me.BtmPortale.UseVisualStyleBackColor = True
        '
        'btngesaula
        '
        Me.btngesaula.Location = New System.Drawing.Point(10, 55)
        Me.btngesaula.Name = "btngesaula"
        Me.btngesaula.Size = New System.Drawing.Size(200, 40)
        Me.btngesaula.TabIndex = 6
        Me.btngesaula.Text = "Gestione aula"
        Me.btngesaula.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 280)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 40)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Assistenza VPN"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btnScadenze
        '
        Me.btnScadenze.Location = New System.Drawing.Point(10, 235)
        Me.btnScadenze.Name = "btnScadenze"
        Me.btnScadenze.Size = New System.Drawing.Size(200, 40)
        Me.btnScadenze.TabIndex = 8
        Me.btnScadenze.Text = "Scadenze patenti"
        Me.btnScadenze.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 190)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 40)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Archivio patenti"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 325)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 40)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 40)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ToolTip1
        '
        '
        'finestraanteprima
        '
        '
        'finestrastampa
        '
        '
        'documentodastampare
        '
        '
        'groupStampe
        '
        Me.groupStampe.Location = New System.Drawing.Point(220, 5)
        Me.groupStampe.Name = "groupStampe"
        Me.groupStampe.Size = New System.Drawing.Size(890, 690)
        Me.groupStampe.TabIndex = 12
        Me.groupStampe.Text = "Stampe"
        Me.groupStampe.Controls.Add(Me.Panel1)
        Me.groupStampe.Controls.Add(Me.groupTT1561)
        '
        'BtmBackDettaglio
        '
        Me.BtmBackDettaglio.Location = New System.Drawing.Point(480, 625)
        Me.BtmBackDettaglio.Name = "BtmBackDettaglio"
        Me.BtmBackDettaglio.Size = New System.Drawing.Size(110, 32)
        Me.BtmBackDettaglio.TabIndex = 13
        Me.BtmBackDettaglio.Text = "Indietro"
        Me.BtmBackDettaglio.UseVisualStyleBackColor = True
        Me.BtmBackDettaglio.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(10, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(260, 660)
        Me.Panel1.TabIndex = 14
        Me.Panel1.Controls.Add(Me.listStampe)
        '
        'groupTT1561
        '
        Me.groupTT1561.Location = New System.Drawing.Point(280, 15)
        Me.groupTT1561.Name = "groupTT1561"
        Me.groupTT1561.Size = New System.Drawing.Size(600, 665)
        Me.groupTT1561.TabIndex = 15
        Me.groupTT1561.Text = ""
        Me.groupTT1561.Controls.Add(Me.BtmBackDettaglio)
        Me.groupTT1561.Controls.Add(Me.pan15661)
        Me.groupTT1561.Controls.Add(Me.codautos)
        Me.groupTT1561.Controls.Add(Me.Label14)
        Me.groupTT1561.Controls.Add(Me.BtnAnteprima)
        Me.groupTT1561.Controls.Add(Me.btnStampa)
        Me.groupTT1561.Controls.Add(Me.panLibretti)
        Me.groupTT1561.Controls.Add(Me.panElencoPratiche)
        Me.groupTT1561.Controls.Add(Me.btnElabora)
        Me.groupTT1561.Controls.Add(Me.Panguiobb)
        Me.groupTT1561.Controls.Add(Me.PanVISITE)
        Me.panElencoPratiche.Controls.Add(Me.panEmiss)
        Me.groupTT1561.Controls.Add(Me.panEsamin)
        '
        'listStampe
        '
        Me.listStampe.Location = New System.Drawing.Point(0, 0)
        Me.listStampe.Name = "listStampe"
        Me.listStampe.Size = New System.Drawing.Size(260, 300)
        Me.listStampe.TabIndex = 16
        Me.listStampe.Items.AddRange(New Object() {"RICHIESTA MODULI TT1561", "VIDIMAZIONE LIBRETTI GUIDA", "PRATICHE CONSEGNATE", "GUIDE CERTIFICATE", "VISITE MEDICHE", "CANDIDATI DA PRENOTARE TEORIA", "CANDIDATI DA PRENOTARE GUIDA", "ESAMI CON STATINO SENZA REGISTRO", "PROTOCOLLATE SENZA REGISTRO", "PRESENZE ED ESITI ESAMINATORI", "SCADENZE C.Q.C. DA PROTOCOLLARE"})
        '
        'pan15661
        '
        Me.pan15661.Location = New System.Drawing.Point(10, 60)
        Me.pan15661.Name = "pan15661"
        Me.pan15661.Size = New System.Drawing.Size(580, 560)
        Me.pan15661.TabIndex = 17
        Me.pan15661.Controls.Add(Me.Label1)
        Me.pan15661.Controls.Add(Me.indGiac)
        Me.pan15661.Controls.Add(Me.nMod1561GIAC)
        Me.pan15661.Controls.Add(Me.nMod1561)
        '
        'codautos
        '
        Me.codautos.Location = New System.Drawing.Point(120, 22)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(120, 24)
        Me.codautos.TabIndex = 18
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 20)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Cod. Autoscuola"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Moduli TT1561 da richiedere"
        '
        'indGiac
        '
        Me.indGiac.Location = New System.Drawing.Point(10, 40)
        Me.indGiac.Name = "indGiac"
        Me.indGiac.Size = New System.Drawing.Size(200, 22)
        Me.indGiac.TabIndex = 21
        Me.indGiac.Text = "Indicare giacenza"
        '
        'BtnAnteprima
        '
        Me.BtnAnteprima.Location = New System.Drawing.Point(250, 18)
        Me.BtnAnteprima.Name = "BtnAnteprima"
        Me.BtnAnteprima.Size = New System.Drawing.Size(110, 32)
        Me.BtnAnteprima.TabIndex = 22
        Me.BtnAnteprima.Text = "Anteprima"
        Me.BtnAnteprima.UseVisualStyleBackColor = True
        '
        'btnStampa
        '
        Me.btnStampa.Location = New System.Drawing.Point(365, 18)
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Size = New System.Drawing.Size(110, 32)
        Me.btnStampa.TabIndex = 23
        Me.btnStampa.Text = "Stampa"
        Me.btnStampa.UseVisualStyleBackColor = True
        '
        'nMod1561GIAC
        '
        Me.nMod1561GIAC.Location = New System.Drawing.Point(220, 40)
        Me.nMod1561GIAC.Name = "nMod1561GIAC"
        Me.nMod1561GIAC.Size = New System.Drawing.Size(80, 22)
        Me.nMod1561GIAC.TabIndex = 24
        '
        'nMod1561
        '
        Me.nMod1561.Location = New System.Drawing.Point(220, 8)
        Me.nMod1561.Name = "nMod1561"
        Me.nMod1561.Size = New System.Drawing.Size(80, 22)
        Me.nMod1561.TabIndex = 25
        '
        'panLibretti
        '
        Me.panLibretti.Location = New System.Drawing.Point(10, 60)
        Me.panLibretti.Name = "panLibretti"
        Me.panLibretti.Size = New System.Drawing.Size(580, 560)
        Me.panLibretti.TabIndex = 26
        Me.panLibretti.Controls.Add(Me.Nlibretti)
        Me.panLibretti.Controls.Add(Me.Label2)
        Me.panLibretti.Controls.Add(Me.cmbTipoLibretto)
        Me.panLibretti.Controls.Add(Me.Label3)
        '
        'Nlibretti
        '
        Me.Nlibretti.Location = New System.Drawing.Point(220, 8)
        Me.Nlibretti.Name = "Nlibretti"
        Me.Nlibretti.Size = New System.Drawing.Size(80, 22)
        Me.Nlibretti.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Libretti da vidimare"
        '
        'cmbTipoLibretto
        '
        Me.cmbTipoLibretto.Location = New System.Drawing.Point(220, 38)
        Me.cmbTipoLibretto.Name = "cmbTipoLibretto"
        Me.cmbTipoLibretto.Size = New System.Drawing.Size(200, 24)
        Me.cmbTipoLibretto.TabIndex = 29
        Me.cmbTipoLibretto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoLibretto.Items.AddRange(New Object() {"PATENTE A", "PATENTE B", "PATENTI SUPERIORI"})
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Tipo libretto"
        '
        'panElencoPratiche
        '
        Me.panElencoPratiche.Location = New System.Drawing.Point(10, 60)
        Me.panElencoPratiche.Name = "panElencoPratiche"
        Me.panElencoPratiche.Size = New System.Drawing.Size(580, 560)
        Me.panElencoPratiche.TabIndex = 31
        Me.panElencoPratiche.Controls.Add(Me.eleCandidati)
        Me.panElencoPratiche.Controls.Add(Me.btmadd)
        Me.panElencoPratiche.Controls.Add(Me.btmdel)
        '
        'eleCandidati
        '
        Me.eleCandidati.Location = New System.Drawing.Point(0, 0)
        Me.eleCandidati.Name = "eleCandidati"
        Me.eleCandidati.Size = New System.Drawing.Size(580, 500)
        Me.eleCandidati.TabIndex = 32
        Me.eleCandidati.AllowUserToAddRows = False
        Me.eleCandidati.AllowUserToDeleteRows = False
        Me.eleCandidati.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleCandidati.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.codcand, Me.elenumero, Me.elecodautos, Me.elecognome, Me.elenome, Me.elerichiesta, Me.elestatino, Me.elemotivo, Me.elescadm, Me.elescadp, Me.eledatino, Me.elescadenza, Me.elecodcand, Me.elepat})
        Me.eleCandidati.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleCandidati.RowHeadersWidth = 25
        '
        'btmadd
        '
        Me.btmadd.Location = New System.Drawing.Point(0, 510)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(120, 34)
        Me.btmadd.TabIndex = 33
        Me.btmadd.Text = "Aggiungi"
        Me.btmadd.UseVisualStyleBackColor = True
        '
        'btmdel
        '
        Me.btmdel.Location = New System.Drawing.Point(130, 510)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(120, 34)
        Me.btmdel.TabIndex = 34
        Me.btmdel.Text = "Elimina"
        Me.btmdel.UseVisualStyleBackColor = True
        '
        'btnElabora
        '
        Me.btnElabora.Location = New System.Drawing.Point(480, 18)
        Me.btnElabora.Name = "btnElabora"
        Me.btnElabora.Size = New System.Drawing.Size(110, 32)
        Me.btnElabora.TabIndex = 35
        Me.btnElabora.Text = "Elabora"
        Me.btnElabora.UseVisualStyleBackColor = True
        Me.btnElabora.Visible = False
        '
        'Panguiobb
        '
        Me.Panguiobb.Location = New System.Drawing.Point(10, 60)
        Me.Panguiobb.Name = "Panguiobb"
        Me.Panguiobb.Size = New System.Drawing.Size(580, 560)
        Me.Panguiobb.TabIndex = 36
        Me.Panguiobb.Controls.Add(Me.Label6)
        Me.Panguiobb.Controls.Add(Me.Label4)
        Me.Panguiobb.Controls.Add(Me.Label9)
        Me.Panguiobb.Controls.Add(Me.Label8)
        Me.Panguiobb.Controls.Add(Me.Label7)
        Me.Panguiobb.Controls.Add(Me.cogistrgui)
        Me.Panguiobb.Controls.Add(Me.nomistrgui)
        Me.Panguiobb.Controls.Add(Me.targagui)
        Me.Panguiobb.Controls.Add(Me.dataguiFIN)
        Me.Panguiobb.Controls.Add(Me.dataguiINI)
        Me.Panguiobb.Controls.Add(Me.Label10)
        Me.Panguiobb.Controls.Add(Me.btnguide)
        Me.Panguiobb.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Al"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Dal"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Nome istruttore"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Cognome istruttore"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Targa"
        '
        'cogistrgui
        '
        Me.cogistrgui.Location = New System.Drawing.Point(140, 100)
        Me.cogistrgui.Name = "cogistrgui"
        Me.cogistrgui.Size = New System.Drawing.Size(200, 22)
        Me.cogistrgui.TabIndex = 42
        '
        'nomistrgui
        '
        Me.nomistrgui.Location = New System.Drawing.Point(140, 130)
        Me.nomistrgui.Name = "nomistrgui"
        Me.nomistrgui.Size = New System.Drawing.Size(200, 22)
        Me.nomistrgui.TabIndex = 43
        '
        'targagui
        '
        Me.targagui.Location = New System.Drawing.Point(140, 70)
        Me.targagui.Name = "targagui"
        Me.targagui.Size = New System.Drawing.Size(100, 22)
        Me.targagui.TabIndex = 44
        '
        'dataguiFIN
        '
        Me.dataguiFIN.Location = New System.Drawing.Point(140, 40)
        Me.dataguiFIN.Name = "dataguiFIN"
        Me.dataguiFIN.Size = New System.Drawing.Size(100, 22)
        Me.dataguiFIN.TabIndex = 45
        '
        'dataguiINI
        '
        Me.dataguiINI.Location = New System.Drawing.Point(140, 10)
        Me.dataguiINI.Name = "dataguiINI"
        Me.dataguiINI.Size = New System.Drawing.Size(100, 22)
        Me.dataguiINI.TabIndex = 46
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 20)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Guide certificate nel periodo"
        '
        'btnguide
        '
        Me.btnguide.Location = New System.Drawing.Point(140, 200)
        Me.btnguide.Name = "btnguide"
        Me.btnguide.Size = New System.Drawing.Size(120, 34)
        Me.btnguide.TabIndex = 48
        Me.btnguide.Text = "Cerca"
        Me.btnguide.UseVisualStyleBackColor = True
        '
        'Groupelegui
        '
        Me.Groupelegui.Location = New System.Drawing.Point(60, 40)
        Me.Groupelegui.Name = "Groupelegui"
        Me.Groupelegui.Size = New System.Drawing.Size(1000, 620)
        Me.Groupelegui.TabIndex = 49
        Me.Groupelegui.Text = "Guide certificate"
        Me.Groupelegui.Controls.Add(Me.Button4)
        Me.Groupelegui.Controls.Add(Me.Button6)
        Me.Groupelegui.Controls.Add(Me.Button7)
        Me.Groupelegui.Controls.Add(Me.Panel2)
        Me.Groupelegui.Controls.Add(Me.Label5)
        Me.Groupelegui.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 570)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 36)
        Me.Button4.TabIndex = 50
        Me.Button4.Text = "Chiudi"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(600, 570)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 36)
        Me.Button6.TabIndex = 51
        Me.Button6.Text = "Anteprima"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(730, 570)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 36)
        Me.Button7.TabIndex = 52
        Me.Button7.Text = "Stampa"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(10, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(980, 540)
        Me.Panel2.TabIndex = 53
        Me.Panel2.Controls.Add(Me.gridGuide)
        '
        'gridGuide
        '
        Me.gridGuide.Location = New System.Drawing.Point(0, 0)
        Me.gridGuide.Name = "gridGuide"
        Me.gridGuide.Size = New System.Drawing.Size(980, 540)
        Me.gridGuide.TabIndex = 54
        Me.gridGuide.AllowUserToAddRows = False
        Me.gridGuide.AllowUserToDeleteRows = False
        Me.gridGuide.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridGuide.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.guiData, Me.guiIni, Me.guiFin, Me.guidurata, Me.guiTipo, Me.guicandidato, Me.guiIstr, Me.guiTarga})
        Me.gridGuide.ReadOnly = True
        Me.gridGuide.AutoGenerateColumns = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 575)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 20)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = ""
        '
        'GroupVisite
        '
        Me.GroupVisite.Location = New System.Drawing.Point(60, 40)
        Me.GroupVisite.Name = "GroupVisite"
        Me.GroupVisite.Size = New System.Drawing.Size(1000, 620)
        Me.GroupVisite.TabIndex = 56
        Me.GroupVisite.Text = "Visite mediche"
        Me.GroupVisite.Controls.Add(Me.Panel3)
        Me.GroupVisite.Controls.Add(Me.Button8)
        Me.GroupVisite.Controls.Add(Me.Button9)
        Me.GroupVisite.Controls.Add(Me.Button10)
        Me.GroupVisite.Controls.Add(Me.TOTVISITE)
        Me.GroupVisite.Controls.Add(Me.Label11)
        Me.GroupVisite.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(10, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(980, 540)
        Me.Panel3.TabIndex = 57
        Me.Panel3.Controls.Add(Me.gridVisite)
        '
        'gridVisite
        '
        Me.gridVisite.Location = New System.Drawing.Point(0, 0)
        Me.gridVisite.Name = "gridVisite"
        Me.gridVisite.Size = New System.Drawing.Size(980, 540)
        Me.gridVisite.TabIndex = 58
        Me.gridVisite.AllowUserToAddRows = False
        Me.gridVisite.AllowUserToDeleteRows = False
        Me.gridVisite.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridVisite.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.medData, Me.MedCod, Me.medIscrizione, Me.mediscritto, Me.medcf})
        Me.gridVisite.ReadOnly = True
        Me.gridVisite.AutoGenerateColumns = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(600, 570)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 36)
        Me.Button8.TabIndex = 59
        Me.Button8.Text = "Anteprima"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(730, 570)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(120, 36)
        Me.Button9.TabIndex = 60
        Me.Button9.Text = "Stampa"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(860, 570)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 36)
        Me.Button10.TabIndex = 61
        Me.Button10.Text = "Chiudi"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PanVISITE
        '
        Me.PanVISITE.Location = New System.Drawing.Point(10, 60)
        Me.PanVISITE.Name = "PanVISITE"
        Me.PanVISITE.Size = New System.Drawing.Size(580, 560)
        Me.PanVISITE.TabIndex = 62
        Me.PanVISITE.Controls.Add(Me.Button11)
        Me.PanVISITE.Controls.Add(Me.Label12)
        Me.PanVISITE.Controls.Add(Me.visdatfin)
        Me.PanVISITE.Controls.Add(Me.visdatini)
        Me.PanVISITE.Controls.Add(Me.Label13)
        Me.PanVISITE.Controls.Add(Me.Label15)
        Me.PanVISITE.Controls.Add(Me.Label17)
        Me.PanVISITE.Controls.Add(Me.Label19)
        Me.PanVISITE.Controls.Add(Me.cmbIscrizione)
        Me.PanVISITE.Controls.Add(Me.codmed)
        Me.PanVISITE.Visible = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(140, 170)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 34)
        Me.Button11.TabIndex = 63
        Me.Button11.Text = "Cerca"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Dal"
        '
        'visdatfin
        '
        Me.visdatfin.Location = New System.Drawing.Point(140, 40)
        Me.visdatfin.Name = "visdatfin"
        Me.visdatfin.Size = New System.Drawing.Size(100, 22)
        Me.visdatfin.TabIndex = 65
        '
        'visdatini
        '
        Me.visdatini.Location = New System.Drawing.Point(140, 10)
        Me.visdatini.Name = "visdatini"
        Me.visdatini.Size = New System.Drawing.Size(100, 22)
        Me.visdatini.TabIndex = 66
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "Al"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 20)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Cod. medico"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(400, 20)
        Me.Label17.TabIndex = 69
        Me.Label17.Text = "Visite mediche nel periodo"
        '
        'TOTVISITE
        '
        Me.TOTVISITE.Location = New System.Drawing.Point(110, 575)
        Me.TOTVISITE.Name = "TOTVISITE"
        Me.TOTVISITE.Size = New System.Drawing.Size(100, 20)
        Me.TOTVISITE.TabIndex = 70
        Me.TOTVISITE.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 575)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "Totale"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 20)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "Iscrizione"
        '
        'cmbIscrizione
        '
        Me.cmbIscrizione.Location = New System.Drawing.Point(140, 100)
        Me.cmbIscrizione.Name = "cmbIscrizione"
        Me.cmbIscrizione.Size = New System.Drawing.Size(250, 24)
        Me.cmbIscrizione.TabIndex = 73
        Me.cmbIscrizione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIscrizione.Items.AddRange(New Object() {"TUTTE", "PRIMO RILASCIO", "DISOCCUPATI PRIMO RILASCIO", "DIFFICOLTA' VISIVA"})
        '
        'codmed
        '
        Me.codmed.Location = New System.Drawing.Point(140, 70)
        Me.codmed.Name = "codmed"
        Me.codmed.Size = New System.Drawing.Size(100, 22)
        Me.codmed.TabIndex = 74
        '
        'panEmiss
        '
        Me.panEmiss.Location = New System.Drawing.Point(260, 510)
        Me.panEmiss.Name = "panEmiss"
        Me.panEmiss.Size = New System.Drawing.Size(320, 40)
        Me.panEmiss.TabIndex = 75
        Me.panEmiss.Controls.Add(Me.scadDal)
        Me.panEmiss.Controls.Add(Me.Label20)
        Me.panEmiss.Controls.Add(Me.Label21)
        Me.panEmiss.Controls.Add(Me.scadAl)
        Me.panEmiss.Visible = False
        '
        'scadDal
        '
        Me.scadDal.Location = New System.Drawing.Point(80, 8)
        Me.scadDal.Name = "scadDal"
        Me.scadDal.Size = New System.Drawing.Size(100, 22)
        Me.scadDal.TabIndex = 76
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(0, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 20)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "DAL"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(185, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 20)
        Me.Label21.TabIndex = 78
        Me.Label21.Text = "AL"
        '
        'scadAl
        '
        Me.scadAl.Location = New System.Drawing.Point(215, 8)
        Me.scadAl.Name = "scadAl"
        Me.scadAl.Size = New System.Drawing.Size(100, 22)
        Me.scadAl.TabIndex = 79
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(10, 460)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(200, 40)
        Me.Button12.TabIndex = 80
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'panEsamin
        '
        Me.panEsamin.Location = New System.Drawing.Point(10, 60)
        Me.panEsamin.Name = "panEsamin"
        Me.panEsamin.Size = New System.Drawing.Size(580, 560)
        Me.panEsamin.TabIndex = 81
        Me.panEsamin.Controls.Add(Me.btnEsamin)
        Me.panEsamin.Controls.Add(Me.Label18)
        Me.panEsamin.Controls.Add(Me.alEsamin)
        Me.panEsamin.Controls.Add(Me.dalEsamin)
        Me.panEsamin.Controls.Add(Me.Label22)
        Me.panEsamin.Controls.Add(Me.Label23)
        Me.panEsamin.Controls.Add(Me.Label25)
        Me.panEsamin.Controls.Add(Me.Label26)
        Me.panEsamin.Controls.Add(Me.Codautos2)
        Me.panEsamin.Controls.Add(Me.cbNominativi)
        Me.panEsamin.Visible = False
        '
        'btnEsamin
        '
        Me.btnEsamin.Location = New System.Drawing.Point(140, 170)
        Me.btnEsamin.Name = "btnEsamin"
        Me.btnEsamin.Size = New System.Drawing.Size(120, 34)
        Me.btnEsamin.TabIndex = 82
        Me.btnEsamin.Text = "Cerca"
        Me.btnEsamin.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(400, 20)
        Me.Label18.TabIndex = 83
        Me.Label18.Text = "Presenze ed esiti degli esaminatori"
        '
        'alEsamin
        '
        Me.alEsamin.Location = New System.Drawing.Point(140, 40)
        Me.alEsamin.Name = "alEsamin"
        Me.alEsamin.Size = New System.Drawing.Size(100, 22)
        Me.alEsamin.TabIndex = 84
        '
        'dalEsamin
        '
        Me.dalEsamin.Location = New System.Drawing.Point(140, 10)
        Me.dalEsamin.Name = "dalEsamin"
        Me.dalEsamin.Size = New System.Drawing.Size(100, 22)
        Me.dalEsamin.TabIndex = 85
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 20)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "Dal"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 20)
        Me.Label23.TabIndex = 87
        Me.Label23.Text = "Al"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 20)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Esaminatore"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 102)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 20)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "Autoscuola"
        '
        'gbEsaminat
        '
        Me.gbEsaminat.Location = New System.Drawing.Point(60, 40)
        Me.gbEsaminat.Name = "gbEsaminat"
        Me.gbEsaminat.Size = New System.Drawing.Size(1000, 620)
        Me.gbEsaminat.TabIndex = 90
        Me.gbEsaminat.Text = "Esaminatori"
        Me.gbEsaminat.Controls.Add(Me.Panel4)
        Me.gbEsaminat.Controls.Add(Me.Button13)
        Me.gbEsaminat.Controls.Add(Me.Button14)
        Me.gbEsaminat.Controls.Add(Me.Button15)
        Me.gbEsaminat.Controls.Add(Me.Label16)
        Me.gbEsaminat.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(10, 20)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(980, 540)
        Me.Panel4.TabIndex = 91
        Me.Panel4.Controls.Add(Me.dgEsaminat)
        '
        'dgEsaminat
        '
        Me.dgEsaminat.Location = New System.Drawing.Point(0, 0)
        Me.dgEsaminat.Name = "dgEsaminat"
        Me.dgEsaminat.Size = New System.Drawing.Size(980, 540)
        Me.dgEsaminat.TabIndex = 92
        Me.dgEsaminat.AllowUserToAddRows = False
        Me.dgEsaminat.AllowUserToDeleteRows = False
        Me.dgEsaminat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEsaminat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.esaminNome, Me.esamiPres, Me.esaminTit, Me.esaminI, Me.esaminR, Me.esaminA})
        Me.dgEsaminat.ReadOnly = True
        Me.dgEsaminat.AllowUserToAddRows = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(470, 570)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(120, 36)
        Me.Button13.TabIndex = 93
        Me.Button13.Text = "Anteprima"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(600, 570)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 36)
        Me.Button14.TabIndex = 94
        Me.Button14.Text = "Stampa"
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.Visible = False
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(860, 570)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 36)
        Me.Button15.TabIndex = 95
        Me.Button15.Text = "Chiudi"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Codautos2
        '
        Me.Codautos2.Location = New System.Drawing.Point(140, 100)
        Me.Codautos2.Name = "Codautos2"
        Me.Codautos2.Size = New System.Drawing.Size(120, 24)
        Me.Codautos2.TabIndex = 96
        Me.Codautos2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 575)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(300, 20)
        Me.Label16.TabIndex = 97
        Me.Label16.Text = ""
        '
        'cbNominativi
        '
        Me.cbNominativi.Location = New System.Drawing.Point(140, 70)
        Me.cbNominativi.Name = "cbNominativi"
        Me.cbNominativi.Size = New System.Drawing.Size(250, 24)
        Me.cbNominativi.TabIndex = 98
        Me.cbNominativi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'codcand
        '
        Me.codcand.HeaderText = "Cod."
        Me.codcand.Name = "codcand"
        Me.codcand.Width = 50
        Me.codcand.Visible = False
        '
        'elenumero
        '
        Me.elenumero.HeaderText = "N."
        Me.elenumero.Name = "elenumero"
        Me.elenumero.Width = 35
        '
        'elecodautos
        '
        Me.elecodautos.HeaderText = "Aut."
        Me.elecodautos.Name = "elecodautos"
        Me.elecodautos.Width = 50
        '
        'elecognome
        '
        Me.elecognome.HeaderText = "Cognome"
        Me.elecognome.Name = "elecognome"
        Me.elecognome.Width = 120
        '
        'elenome
        '
        Me.elenome.HeaderText = "Nome"
        Me.elenome.Name = "elenome"
        Me.elenome.Width = 110
        '
        'elerichiesta
        '
        Me.elerichiesta.HeaderText = "Richiesta"
        Me.elerichiesta.Name = "elerichiesta"
        Me.elerichiesta.Width = 90
        '
        'elestatino
        '
        Me.elestatino.HeaderText = "Protocollo"
        Me.elestatino.Name = "elestatino"
        Me.elestatino.Width = 90
        '
        'elemotivo
        '
        Me.elemotivo.HeaderText = "Motivo"
        Me.elemotivo.Name = "elemotivo"
        Me.elemotivo.Width = 100
        '
        'elescadm
        '
        Me.elescadm.HeaderText = "Merci"
        Me.elescadm.Name = "elescadm"
        Me.elescadm.Width = 80
        '
        'elescadp
        '
        Me.elescadp.HeaderText = "Persone"
        Me.elescadp.Name = "elescadp"
        Me.elescadp.Width = 80
        '
        'eledatino
        '
        Me.eledatino.HeaderText = "Data"
        Me.eledatino.Name = "eledatino"
        Me.eledatino.Width = 80
        '
        'elescadenza
        '
        Me.elescadenza.HeaderText = "Scadenza"
        Me.elescadenza.Name = "elescadenza"
        Me.elescadenza.Width = 80
        '
        'elecodcand
        '
        Me.elecodcand.HeaderText = "Codice"
        Me.elecodcand.Name = "elecodcand"
        Me.elecodcand.Width = 60
        '
        'elepat
        '
        Me.elepat.HeaderText = "Pat."
        Me.elepat.Name = "elepat"
        Me.elepat.Width = 40
        '
        'guiData
        '
        Me.guiData.DataPropertyName = "datag"
        Me.guiData.HeaderText = "Data"
        Me.guiData.Name = "guiData"
        Me.guiData.Width = 90
        '
        'guiIni
        '
        Me.guiIni.DataPropertyName = "orain"
        Me.guiIni.HeaderText = "Inizio"
        Me.guiIni.Name = "guiIni"
        Me.guiIni.Width = 60
        '
        'guiFin
        '
        Me.guiFin.DataPropertyName = "orafi"
        Me.guiFin.HeaderText = "Fine"
        Me.guiFin.Name = "guiFin"
        Me.guiFin.Width = 60
        '
        'guidurata
        '
        Me.guidurata.DataPropertyName = "durata"
        Me.guidurata.HeaderText = "Durata"
        Me.guidurata.Name = "guidurata"
        Me.guidurata.Width = 60
        '
        'guiTipo
        '
        Me.guiTipo.DataPropertyName = "tipo"
        Me.guiTipo.HeaderText = "Tipo"
        Me.guiTipo.Name = "guiTipo"
        Me.guiTipo.Width = 50
        '
        'guicandidato
        '
        Me.guicandidato.DataPropertyName = "candid"
        Me.guicandidato.HeaderText = "Candidato"
        Me.guicandidato.Name = "guicandidato"
        Me.guicandidato.Width = 250
        '
        'guiIstr
        '
        Me.guiIstr.DataPropertyName = "istrut"
        Me.guiIstr.HeaderText = "Istruttore"
        Me.guiIstr.Name = "guiIstr"
        Me.guiIstr.Width = 250
        '
        'guiTarga
        '
        Me.guiTarga.DataPropertyName = "targa"
        Me.guiTarga.HeaderText = "Targa"
        Me.guiTarga.Name = "guiTarga"
        Me.guiTarga.Width = 90
        '
        'medData
        '
        Me.medData.DataPropertyName = "datvis"
        Me.medData.HeaderText = "Data visita"
        Me.medData.Name = "medData"
        Me.medData.Width = 100
        '
        'MedCod
        '
        Me.MedCod.DataPropertyName = "codmed"
        Me.MedCod.HeaderText = "Medico"
        Me.MedCod.Name = "MedCod"
        Me.MedCod.Width = 80
        '
        'medIscrizione
        '
        Me.medIscrizione.DataPropertyName = "tipoiscrn"
        Me.medIscrizione.HeaderText = "Iscrizione"
        Me.medIscrizione.Name = "medIscrizione"
        Me.medIscrizione.Width = 150
        '
        'mediscritto
        '
        Me.mediscritto.DataPropertyName = "iscritto"
        Me.mediscritto.HeaderText = "Iscritto"
        Me.mediscritto.Name = "mediscritto"
        Me.mediscritto.Width = 300
        '
        'medcf
        '
        Me.medcf.DataPropertyName = "codfis"
        Me.medcf.HeaderText = "Codice fiscale"
        Me.medcf.Name = "medcf"
        Me.medcf.Width = 150
        '
        'esaminNome
        '
        Me.esaminNome.HeaderText = "Esaminatore"
        Me.esaminNome.Name = "esaminNome"
        Me.esaminNome.Width = 300
        '
        'esamiPres
        '
        Me.esamiPres.HeaderText = "Sedute"
        Me.esamiPres.Name = "esamiPres"
        Me.esamiPres.Width = 100
        '
        'esaminTit
        '
        Me.esaminTit.HeaderText = "Candidati"
        Me.esaminTit.Name = "esaminTit"
        Me.esaminTit.Width = 100
        '
        'esaminI
        '
        Me.esaminI.HeaderText = "Idonei"
        Me.esaminI.Name = "esaminI"
        Me.esaminI.Width = 100
        '
        'esaminR
        '
        Me.esaminR.HeaderText = "Respinti"
        Me.esaminR.Name = "esaminR"
        Me.esaminR.Width = 100
        '
        'esaminA
        '
        Me.esaminA.HeaderText = "Assenti"
        Me.esaminA.Name = "esaminA"
        Me.esaminA.Width = 100
        '
        'MENUSTRUMENTI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1120, 700)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.Groupelegui)
        Me.Controls.Add(Me.GroupVisite)
        Me.Controls.Add(Me.gbEsaminat)
        Me.Name = "MENUSTRUMENTI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Strumenti"
        CType(Me.eleCandidati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridVisite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEsaminat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.gbEsaminat.ResumeLayout(False)
        Me.panEsamin.ResumeLayout(False)
        Me.panEmiss.ResumeLayout(False)
        Me.PanVISITE.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupVisite.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Groupelegui.ResumeLayout(False)
        Me.Panguiobb.ResumeLayout(False)
        Me.panElencoPratiche.ResumeLayout(False)
        Me.panLibretti.ResumeLayout(False)
        Me.pan15661.ResumeLayout(False)
        Me.groupTT1561.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.groupStampe.ResumeLayout(False)
        Me.base.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
