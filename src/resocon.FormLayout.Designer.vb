' Designer of resocon: creates the controls, lays them out and binds the grid columns the code reads.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class resocon

    Private components As System.ComponentModel.IContainer
    ' Buttons of the VAT summary (Button1 opens it, Button2 prints, btnAnteProsp previews, Button3
    ' closes), of the report preview and of the operator detail box.
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnAnteProsp As System.Windows.Forms.Button
    Friend WithEvents BtnAnteprima As System.Windows.Forms.Button
    Friend WithEvents btnChiudiDett As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dettaglitotali = New System.Windows.Forms.DataGridView()
        Me.PanSingolo = New System.Windows.Forms.Panel()
        Me.panPeriodico = New System.Windows.Forms.Panel()
        Me.labTotali = New System.Windows.Forms.Label()
        Me.labTotGui = New System.Windows.Forms.Label()
        Me.labTotAcc = New System.Windows.Forms.Label()
        Me.elecognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletipoiscrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleiscrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleimporto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eledatapag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotivo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elepag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.labTotCassa = New System.Windows.Forms.Label()
        Me.elenomeoperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodiceoperatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleElettronico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotacconti0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotacconties0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotguide0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elesco0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.base = New System.Windows.Forms.Panel()
        Me.dataelabora = New MiaData()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.eleOperatori = New System.Windows.Forms.DataGridView()
        Me.btmElabora = New System.Windows.Forms.Button()
        Me.Ltotincasso = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnEsci = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.operat0 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnStampa = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dettaglio = New System.Windows.Forms.DataGridView()
        Me.eletotguidees0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.finestraanteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.GroupTuttoOp = New System.Windows.Forms.GroupBox()
        Me.eletipoiscr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.labDettaglio = New Windows.Forms.Label()
        Me.elescoes0 = New Windows.Forms.DataGridViewTextBoxColumn()
        Me.elescoAN0 = New Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotaleC0 = New Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotaleE0 = New Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecancellato0 = New Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotale0 = New Windows.Forms.DataGridViewTextBoxColumn()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.PanDett = New System.Windows.Forms.Panel()
        Me.dgProspetto = New System.Windows.Forms.DataGridView()
        Me.labTotIva = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.labTot = New System.Windows.Forms.Label()
        Me.labCassa = New System.Windows.Forms.Label()
        Me.labGuide = New System.Windows.Forms.Label()
        Me.labAcc = New System.Windows.Forms.Label()
        Me.dgPdescr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPacc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPgui = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPCassa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgPtot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panScontrini = New System.Windows.Forms.Panel()
        Me.labCancellato = New System.Windows.Forms.Label()
        Me.btnPeriodico = New System.Windows.Forms.Button()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.codautos2 = New System.Windows.Forms.ComboBox()
        Me.eleiscritto4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleimporto4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elemotivo4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleOpCancellato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleContanti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eleTotali = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elecodiceoperatore0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elenomeoperatore0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotaccontiAN0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eletotguideAN0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        '
        'dettaglitotali
        '
        Me.dettaglitotali.Name = "dettaglitotali"
        Me.dettaglitotali.Location = New System.Drawing.Point(8, 26)
        Me.dettaglitotali.Size = New System.Drawing.Size(640, 220)
        Me.dettaglitotali.AllowUserToAddRows = False
        Me.dettaglitotali.RowHeadersVisible = False
        Me.dettaglitotali.ReadOnly = True
        Me.GroupTuttoOp.Controls.Add(Me.dettaglitotali)
        '
        'PanSingolo
        '
        Me.PanSingolo.Name = "PanSingolo"
        Me.PanSingolo.Location = New System.Drawing.Point(8, 26)
        Me.PanSingolo.Size = New System.Drawing.Size(660, 300)
        Me.base.Controls.Add(Me.PanSingolo)
        '
        'panPeriodico
        '
        Me.panPeriodico.Name = "panPeriodico"
        Me.panPeriodico.Location = New System.Drawing.Point(8, 332)
        Me.panPeriodico.Size = New System.Drawing.Size(660, 300)
        Me.panPeriodico.Visible = False
        Me.base.Controls.Add(Me.panPeriodico)
        '
        'labTotali
        '
        Me.labTotali.Name = "labTotali"
        Me.labTotali.Location = New System.Drawing.Point(925, 270)
        Me.labTotali.Size = New System.Drawing.Size(130, 20)
        Me.labTotali.Text = ""
        Me.Panel2.Controls.Add(Me.labTotali)
        '
        'labTotGui
        '
        Me.labTotGui.Name = "labTotGui"
        Me.labTotGui.Location = New System.Drawing.Point(415, 270)
        Me.labTotGui.Size = New System.Drawing.Size(130, 20)
        Me.labTotGui.Text = ""
        Me.Panel2.Controls.Add(Me.labTotGui)
        '
        'labTotAcc
        '
        Me.labTotAcc.Name = "labTotAcc"
        Me.labTotAcc.Location = New System.Drawing.Point(158, 270)
        Me.labTotAcc.Size = New System.Drawing.Size(130, 20)
        Me.labTotAcc.Text = ""
        Me.Panel2.Controls.Add(Me.labTotAcc)
        '
        'labTotCassa
        '
        Me.labTotCassa.Name = "labTotCassa"
        Me.labTotCassa.Location = New System.Drawing.Point(670, 270)
        Me.labTotCassa.Size = New System.Drawing.Size(130, 20)
        Me.labTotCassa.Text = ""
        Me.Panel2.Controls.Add(Me.labTotCassa)
        '
        'base
        '
        Me.base.Name = "base"
        Me.base.Location = New System.Drawing.Point(8, 638)
        Me.base.Size = New System.Drawing.Size(660, 300)
        '
        'dataelabora
        '
        Me.dataelabora.Name = "dataelabora"
        Me.dataelabora.Location = New System.Drawing.Point(8, 26)
        Me.dataelabora.Size = New System.Drawing.Size(130, 24)
        Me.PanSingolo.Controls.Add(Me.dataelabora)
        '
        'Label51
        '
        Me.Label51.Name = "Label51"
        Me.Label51.Location = New System.Drawing.Point(144, 26)
        Me.Label51.Size = New System.Drawing.Size(130, 20)
        Me.Label51.Text = "DATA ELABORAZIONE"
        Me.PanSingolo.Controls.Add(Me.Label51)
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(8, 944)
        Me.Panel1.Size = New System.Drawing.Size(660, 300)
        Me.base.Controls.Add(Me.Panel1)
        '
        'eleOperatori
        '
        Me.eleOperatori.Name = "eleOperatori"
        Me.eleOperatori.Location = New System.Drawing.Point(8, 26)
        Me.eleOperatori.Size = New System.Drawing.Size(640, 220)
        Me.eleOperatori.AllowUserToAddRows = False
        Me.eleOperatori.RowHeadersVisible = False
        Me.eleOperatori.ReadOnly = True
        Me.Panel1.Controls.Add(Me.eleOperatori)
        '
        'btmElabora
        '
        Me.btmElabora.Name = "btmElabora"
        Me.btmElabora.Location = New System.Drawing.Point(280, 26)
        Me.btmElabora.Size = New System.Drawing.Size(110, 32)
        Me.btmElabora.Text = "ELABORA"
        Me.PanSingolo.Controls.Add(Me.btmElabora)
        '
        'Ltotincasso
        '
        Me.Ltotincasso.Name = "Ltotincasso"
        Me.Ltotincasso.Location = New System.Drawing.Point(8, 252)
        Me.Ltotincasso.Size = New System.Drawing.Size(130, 20)
        Me.Ltotincasso.Text = ""
        Me.Panel1.Controls.Add(Me.Ltotincasso)
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(144, 252)
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.Text = "Totale Incasso Giornaliero"
        Me.Panel1.Controls.Add(Me.Label1)
        '
        'BtnEsci
        '
        Me.BtnEsci.Name = "BtnEsci"
        Me.BtnEsci.Location = New System.Drawing.Point(674, 944)
        Me.BtnEsci.Size = New System.Drawing.Size(110, 32)
        Me.BtnEsci.Text = "ESCI"
        Me.base.Controls.Add(Me.BtnEsci)
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Location = New System.Drawing.Point(8, 1250)
        Me.Panel2.Size = New System.Drawing.Size(1150, 300)
        Me.base.Controls.Add(Me.Panel2)
        '
        'operat0
        '
        Me.operat0.Name = "operat0"
        Me.operat0.Location = New System.Drawing.Point(8, 26)
        Me.operat0.Size = New System.Drawing.Size(1130, 220)
        Me.operat0.AllowUserToAddRows = False
        Me.operat0.RowHeadersVisible = False
        Me.operat0.ReadOnly = True
        Me.Panel2.Controls.Add(Me.operat0)
        '
        'Panel8
        '
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Location = New System.Drawing.Point(8, 1556)
        Me.Panel8.Size = New System.Drawing.Size(660, 300)
        Me.base.Controls.Add(Me.Panel8)
        '
        'btnStampa
        '
        Me.btnStampa.Name = "btnStampa"
        Me.btnStampa.Location = New System.Drawing.Point(674, 1556)
        Me.btnStampa.Size = New System.Drawing.Size(110, 32)
        Me.btnStampa.Text = "STAMPA"
        Me.base.Controls.Add(Me.btnStampa)
        '
        'dettaglio
        '
        Me.dettaglio.Name = "dettaglio"
        Me.dettaglio.Location = New System.Drawing.Point(8, 26)
        Me.dettaglio.Size = New System.Drawing.Size(640, 220)
        Me.dettaglio.AllowUserToAddRows = False
        Me.dettaglio.RowHeadersVisible = False
        Me.dettaglio.ReadOnly = True
        Me.Panel8.Controls.Add(Me.dettaglio)
        '
        'GroupTuttoOp
        '
        Me.GroupTuttoOp.Name = "GroupTuttoOp"
        Me.GroupTuttoOp.Location = New System.Drawing.Point(40, 40)
        Me.GroupTuttoOp.Size = New System.Drawing.Size(700, 420)
        Me.GroupTuttoOp.Text = ""
        Me.GroupTuttoOp.Visible = False
        Me.Controls.Add(Me.GroupTuttoOp)
        '
        'labDettaglio
        '
        Me.labDettaglio.Name = "labDettaglio"
        Me.labDettaglio.Location = New System.Drawing.Point(8, 252)
        Me.labDettaglio.Size = New System.Drawing.Size(130, 20)
        Me.labDettaglio.Text = " DETTAGLIO INCASSO "
        Me.Panel8.Controls.Add(Me.labDettaglio)
        '
        'PanDett
        '
        Me.PanDett.Name = "PanDett"
        Me.PanDett.Location = New System.Drawing.Point(40, 40)
        Me.PanDett.Size = New System.Drawing.Size(660, 300)
        Me.PanDett.Visible = False
        Me.Controls.Add(Me.PanDett)
        '
        'dgProspetto
        '
        Me.dgProspetto.Name = "dgProspetto"
        Me.dgProspetto.Location = New System.Drawing.Point(8, 26)
        Me.dgProspetto.Size = New System.Drawing.Size(640, 220)
        Me.dgProspetto.AllowUserToAddRows = False
        Me.dgProspetto.RowHeadersVisible = False
        Me.dgProspetto.ReadOnly = True
        Me.PanDett.Controls.Add(Me.dgProspetto)
        '
        'labTotIva
        '
        Me.labTotIva.Name = "labTotIva"
        Me.labTotIva.Location = New System.Drawing.Point(654, 26)
        Me.labTotIva.Size = New System.Drawing.Size(130, 20)
        Me.labTotIva.Text = ""
        Me.PanDett.Controls.Add(Me.labTotIva)
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(8, 252)
        Me.Label11.Size = New System.Drawing.Size(130, 20)
        Me.Label11.Text = "PROSPETTO IVA"
        Me.PanDett.Controls.Add(Me.Label11)
        '
        'labTot
        '
        Me.labTot.Name = "labTot"
        Me.labTot.Location = New System.Drawing.Point(925, 250)
        Me.labTot.Size = New System.Drawing.Size(130, 20)
        Me.labTot.Text = "TOT. AUTOSCUOLA"
        Me.Panel2.Controls.Add(Me.labTot)
        '
        'labCassa
        '
        Me.labCassa.Name = "labCassa"
        Me.labCassa.Location = New System.Drawing.Point(670, 250)
        Me.labCassa.Size = New System.Drawing.Size(130, 20)
        Me.labCassa.Text = "TOT. SCONTRINI"
        Me.Panel2.Controls.Add(Me.labCassa)
        '
        'labGuide
        '
        Me.labGuide.Name = "labGuide"
        Me.labGuide.Location = New System.Drawing.Point(415, 250)
        Me.labGuide.Size = New System.Drawing.Size(130, 20)
        Me.labGuide.Text = "TOT. GUIDE"
        Me.Panel2.Controls.Add(Me.labGuide)
        '
        'labAcc
        '
        Me.labAcc.Name = "labAcc"
        Me.labAcc.Location = New System.Drawing.Point(158, 250)
        Me.labAcc.Size = New System.Drawing.Size(130, 20)
        Me.labAcc.Text = "TOT. ACCONTI"
        Me.Panel2.Controls.Add(Me.labAcc)
        '
        'panScontrini
        '
        Me.panScontrini.Name = "panScontrini"
        Me.panScontrini.Location = New System.Drawing.Point(8, 1862)
        Me.panScontrini.Size = New System.Drawing.Size(660, 300)
        Me.panScontrini.Visible = False
        Me.base.Controls.Add(Me.panScontrini)
        '
        'labCancellato
        '
        Me.labCancellato.Name = "labCancellato"
        Me.labCancellato.Location = New System.Drawing.Point(280, 252)
        Me.labCancellato.Size = New System.Drawing.Size(130, 20)
        Me.labCancellato.Text = "* operatore cancellato"
        Me.labCancellato.Visible = False
        Me.Panel1.Controls.Add(Me.labCancellato)
        '
        'btnPeriodico
        '
        Me.btnPeriodico.Name = "btnPeriodico"
        Me.btnPeriodico.Location = New System.Drawing.Point(8, 26)
        Me.btnPeriodico.Size = New System.Drawing.Size(110, 32)
        Me.btnPeriodico.Text = "ELABORA"
        Me.panPeriodico.Controls.Add(Me.btnPeriodico)
        '
        'codautos
        '
        Me.codautos.Name = "codautos"
        Me.codautos.Location = New System.Drawing.Point(396, 26)
        Me.codautos.Size = New System.Drawing.Size(150, 22)
        Me.PanSingolo.Controls.Add(Me.codautos)
        '
        'codautos2
        '
        Me.codautos2.Name = "codautos2"
        Me.codautos2.Location = New System.Drawing.Point(124, 26)
        Me.codautos2.Size = New System.Drawing.Size(150, 22)
        Me.panPeriodico.Controls.Add(Me.codautos2)
        '
        'eleOperatori columns
        '
        Me.elecodiceoperatore.Name = "elecodiceoperatore"
        Me.elecodiceoperatore.HeaderText = "COD."
        Me.elenomeoperatore.Name = "elenomeoperatore"
        Me.elenomeoperatore.HeaderText = "OPERATORE"
        Me.eleOpCancellato.Name = "eleOpCancellato"
        Me.eleOpCancellato.HeaderText = "CANC."
        Me.eleContanti.Name = "eleContanti"
        Me.eleContanti.HeaderText = "CONTANTI"
        Me.eleElettronico.Name = "eleElettronico"
        Me.eleElettronico.HeaderText = "ELETTRONICO"
        Me.eleTotali.Name = "eleTotali"
        Me.eleTotali.HeaderText = "TOTALE"
        Me.eleOperatori.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elecodiceoperatore, Me.elenomeoperatore, Me.eleOpCancellato, Me.eleContanti, Me.eleElettronico, Me.eleTotali})
        '
        'operat0 columns
        '
        Me.elecodiceoperatore0.Name = "elecodiceoperatore0"
        Me.elecodiceoperatore0.HeaderText = "COD."
        Me.elenomeoperatore0.Name = "elenomeoperatore0"
        Me.elenomeoperatore0.HeaderText = "OPERATORE"
        Me.elecancellato0.Name = "elecancellato0"
        Me.elecancellato0.HeaderText = "CANC."
        Me.eletotacconti0.Name = "eletotacconti0"
        Me.eletotacconti0.HeaderText = "ACCONTI"
        Me.eletotacconties0.Name = "eletotacconties0"
        Me.eletotacconties0.HeaderText = "ACC. ES."
        Me.eletotaccontiAN0.Name = "eletotaccontiAN0"
        Me.eletotaccontiAN0.HeaderText = "ACC. AN."
        Me.eletotguide0.Name = "eletotguide0"
        Me.eletotguide0.HeaderText = "GUIDE"
        Me.eletotguidees0.Name = "eletotguidees0"
        Me.eletotguidees0.HeaderText = "GUIDE ES."
        Me.eletotguideAN0.Name = "eletotguideAN0"
        Me.eletotguideAN0.HeaderText = "GUIDE AN."
        Me.elesco0.Name = "elesco0"
        Me.elesco0.HeaderText = "CASSA"
        Me.elescoes0.Name = "elescoes0"
        Me.elescoes0.HeaderText = "CASSA ES."
        Me.elescoAN0.Name = "elescoAN0"
        Me.elescoAN0.HeaderText = "CASSA AN."
        Me.eletotaleC0.Name = "eletotaleC0"
        Me.eletotaleC0.HeaderText = "TOT. CONTANTI"
        Me.eletotaleE0.Name = "eletotaleE0"
        Me.eletotaleE0.HeaderText = "TOT. ELETTR."
        Me.eletotale0.Name = "eletotale0"
        Me.eletotale0.HeaderText = "TOTALE"
        Me.operat0.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elecodiceoperatore0, Me.elenomeoperatore0, Me.elecancellato0, Me.eletotacconti0, Me.eletotacconties0, Me.eletotaccontiAN0, Me.eletotguide0, Me.eletotguidees0, Me.eletotguideAN0, Me.elesco0, Me.elescoes0, Me.elescoAN0, Me.eletotaleC0, Me.eletotaleE0, Me.eletotale0})
        ' The operator 150 wide and three columns of 85 for each kind (deposits, lessons, cash, totals):
        ' the school's totals below it stand at the start of their kind, where operat0_Scroll moves them from.
        For Each c As System.Windows.Forms.DataGridViewColumn In Me.operat0.Columns
            c.Width = 85
        Next
        Me.elenomeoperatore0.Width = 150
        '
        'dettaglitotali columns
        '
        Me.elecognome.Name = "elecognome"
        Me.elecognome.HeaderText = "COGNOME"
        Me.elecognome.DataPropertyName = "cognome"
        Me.elenome.Name = "elenome"
        Me.elenome.HeaderText = "NOME"
        Me.elenome.DataPropertyName = "nome"
        Me.eletipoiscrizione.Name = "eletipoiscrizione"
        Me.eletipoiscrizione.HeaderText = "ISCRIZIONE"
        Me.eletipoiscrizione.DataPropertyName = "tipoiscrizione"
        Me.eleiscrizione.Name = "eleiscrizione"
        Me.eleiscrizione.HeaderText = "DATA ISCR."
        Me.eleiscrizione.DataPropertyName = "dataiscrizione"
        Me.eleimporto.Name = "eleimporto"
        Me.eleimporto.HeaderText = "IMPORTO"
        Me.eleimporto.DataPropertyName = "importo"
        Me.eledatapag.Name = "eledatapag"
        Me.eledatapag.HeaderText = "DATA PAG."
        Me.eledatapag.DataPropertyName = "datapagamento"
        Me.elemotivo.Name = "elemotivo"
        Me.elemotivo.HeaderText = "TIPOLOGIA"
        Me.elemotivo.DataPropertyName = "tipologia"
        Me.elepag.Name = "elepag"
        Me.elepag.HeaderText = "PAG."
        Me.elepag.DataPropertyName = "tippag"
        Me.dettaglitotali.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elecognome, Me.elenome, Me.eletipoiscrizione, Me.eleiscrizione, Me.eleimporto, Me.eledatapag, Me.elemotivo, Me.elepag})
        '
        'dettaglio columns
        '
        Me.eleiscritto4.Name = "eleiscritto4"
        Me.eleiscritto4.HeaderText = "ISCRITTO"
        Me.eletipoiscr.Name = "eletipoiscr"
        Me.eletipoiscr.HeaderText = "ISCRIZIONE"
        Me.eleimporto4.Name = "eleimporto4"
        Me.eleimporto4.HeaderText = "IMPORTO"
        Me.elemotivo4.Name = "elemotivo4"
        Me.elemotivo4.HeaderText = "TIPOLOGIA"
        Me.dettaglio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eleiscritto4, Me.eletipoiscr, Me.eleimporto4, Me.elemotivo4})
        '
        'dgProspetto columns
        '
        Me.dgPdescr.Name = "dgPdescr"
        Me.dgPdescr.HeaderText = "IVA"
        Me.dgPacc.Name = "dgPacc"
        Me.dgPacc.HeaderText = "ACCONTI"
        Me.dgPgui.Name = "dgPgui"
        Me.dgPgui.HeaderText = "GUIDE"
        Me.dgPCassa.Name = "dgPCassa"
        Me.dgPCassa.HeaderText = "CASSA"
        Me.dgPtot.Name = "dgPtot"
        Me.dgPtot.HeaderText = "TOTALE"
        Me.dgProspetto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgPdescr, Me.dgPacc, Me.dgPgui, Me.dgPCassa, Me.dgPtot})
        Me.Bs = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button() With {.Name = "Button1", .Text = "PROSPETTO IVA", .Location = New System.Drawing.Point(416, 252), .Size = New System.Drawing.Size(110, 32)}
        Me.Panel1.Controls.Add(Me.Button1)
        Me.BtnAnteprima = New System.Windows.Forms.Button() With {.Name = "BtnAnteprima", .Text = "ANTEPRIMA", .Location = New System.Drawing.Point(674, 1592), .Size = New System.Drawing.Size(110, 32)}
        Me.base.Controls.Add(Me.BtnAnteprima)
        Me.Button2 = New System.Windows.Forms.Button() With {.Name = "Button2", .Text = "STAMPA", .Location = New System.Drawing.Point(8, 274), .Size = New System.Drawing.Size(110, 24)}
        Me.btnAnteProsp = New System.Windows.Forms.Button() With {.Name = "btnAnteProsp", .Text = "ANTEPRIMA", .Location = New System.Drawing.Point(124, 274), .Size = New System.Drawing.Size(110, 24)}
        Me.Button3 = New System.Windows.Forms.Button() With {.Name = "Button3", .Text = "CHIUDI", .Location = New System.Drawing.Point(540, 274), .Size = New System.Drawing.Size(110, 24)}
        Me.PanDett.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button2, Me.btnAnteProsp, Me.Button3})
        Me.btnChiudiDett = New System.Windows.Forms.Button() With {.Name = "btnChiudiDett", .Text = "CHIUDI", .Location = New System.Drawing.Point(580, 380), .Size = New System.Drawing.Size(110, 28)}
        Me.GroupTuttoOp.Controls.Add(Me.btnChiudiDett)
        Me.dettaglitotali.AutoGenerateColumns = False
        Me.eleOpCancellato.Visible = False
        Me.elecancellato0.Visible = False
        Me.elecodiceoperatore.Visible = False
        Me.elecodiceoperatore0.Visible = False
        '
        'resocon
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Size = New System.Drawing.Size(1180, 700)
        Me.base.Name = "base"
        ' The panels stand one under the other, taller than the window: they are reached by scrolling.
        Me.base.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1180, 700)
        Me.Controls.Add(Me.base)
        Me.Name = "resocon"
        Me.Text = "Resoconto Contabile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    End Sub

End Class
