<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class menuonline
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.base = New System.Windows.Forms.Panel()
        Me.btnPrimeFasi = New System.Windows.Forms.Button()
        Me.btnRicCrediti = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnTarga = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.btnAnomalia = New System.Windows.Forms.Button()
        Me.btnCambio = New System.Windows.Forms.Button()
        Me.btnEsci = New System.Windows.Forms.Button()
        Me.webvis = New System.Windows.Forms.WebBrowser()
        Me.GroupStaPrimaFase = New System.Windows.Forms.GroupBox()
        Me.CodautosStaRin = New System.Windows.Forms.ComboBox()
        Me.labIni = New System.Windows.Forms.Label()
        Me.iniz = New GarbeTo.MiaData()
        Me.labFine = New System.Windows.Forms.Label()
        Me.fine = New GarbeTo.MiaData()
        Me.esitoverificastarinn = New GarbeTo.MyTextBox()
        Me.crediti = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BtnBackStaRinn = New System.Windows.Forms.Button()
        Me.GroupAssicurazione = New System.Windows.Forms.GroupBox()
        Me.ListaVeicoli = New System.Windows.Forms.ComboBox()
        Me.codListaVeicoli = New System.Windows.Forms.ComboBox()
        Me.targassi = New GarbeTo.MyTextBox()
        Me.verificaAssi = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.groupCodice = New System.Windows.Forms.GroupBox()
        Me.pictAttessa = New System.Windows.Forms.PictureBox()
        Me.TextCaptcha = New GarbeTo.MyTextBox()
        Me.btnOKcap = New System.Windows.Forms.Button()
        Me.btnricalcola = New System.Windows.Forms.Button()
        Me.btnBackCap = New System.Windows.Forms.Button()
        Me.GroupTarga = New System.Windows.Forms.GroupBox()
        Me.targa = New GarbeTo.MyTextBox()
        Me.BtmRecupera = New System.Windows.Forms.Button()
        Me.btnChiudiTarga = New System.Windows.Forms.Button()
        Me.GroupCodice2 = New System.Windows.Forms.GroupBox()
        Me.PictAttesa2 = New System.Windows.Forms.PictureBox()
        Me.TextCaptcha2 = New GarbeTo.MyTextBox()
        Me.btnOKcap2 = New System.Windows.Forms.Button()
        Me.btnricalcola2 = New System.Windows.Forms.Button()
        Me.btnbackTarga = New System.Windows.Forms.Button()
        Me.GroupPassPortale = New System.Windows.Forms.GroupBox()
        Me.codautos2 = New System.Windows.Forms.ComboBox()
        Me.lUsername = New System.Windows.Forms.Label()
        Me.oldpassw = New GarbeTo.MyTextBox()
        Me.newpassw = New GarbeTo.MyTextBox()
        Me.confNewPassw = New GarbeTo.MyTextBox()
        Me.invio = New System.Windows.Forms.Button()
        Me.annulla = New System.Windows.Forms.Button()
        Me.GroupRIcercaPatente = New System.Windows.Forms.GroupBox()
        Me.codautos = New System.Windows.Forms.ComboBox()
        Me.panPat = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtnpatente = New GarbeTo.MyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXTCODFISC = New GarbeTo.MyTextBox()
        Me.panAnomalia = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtProtocollo = New GarbeTo.MyTextBox()
        Me.btnCercaPatente = New System.Windows.Forms.Button()
        Me.btnbackricercapat = New System.Windows.Forms.Button()
        Me.gbCambio = New System.Windows.Forms.GroupBox()
        Me.codautosCamb = New System.Windows.Forms.ComboBox()
        Me.txtmarca = New GarbeTo.MyTextBox()
        Me.txtcodf = New GarbeTo.MyTextBox()
        Me.btnConfCambio = New System.Windows.Forms.Button()
        Me.annCamb = New System.Windows.Forms.Button()
        Me.attesa = New System.Windows.Forms.GroupBox()
        Me.msgattesa = New System.Windows.Forms.Label()
        Me.btnRicRichieste = New System.Windows.Forms.Button()
        Me.btnSistArchivi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(760, 560)
        Me.base.BackColor = System.Drawing.Color.Navy
        '
        'btnPrimeFasi
        '
        Me.btnPrimeFasi.Location = New System.Drawing.Point(30, 30)
        Me.btnPrimeFasi.Name = "btnPrimeFasi"
        Me.btnPrimeFasi.Size = New System.Drawing.Size(330, 40)
        Me.btnPrimeFasi.Text = "STAMPA ELENCO PRIME FASI RINNOVI"
        '
        'btnRicCrediti
        '
        Me.btnRicCrediti.Location = New System.Drawing.Point(30, 80)
        Me.btnRicCrediti.Name = "btnRicCrediti"
        Me.btnRicCrediti.Size = New System.Drawing.Size(330, 40)
        Me.btnRicCrediti.Text = "RICERCA RECUPERO CREDITI"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(30, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(330, 40)
        Me.Button2.Text = "VERIFICA COPERTURA R.C.A."
        '
        'btnTarga
        '
        Me.btnTarga.Location = New System.Drawing.Point(30, 180)
        Me.btnTarga.Name = "btnTarga"
        Me.btnTarga.Size = New System.Drawing.Size(330, 40)
        Me.btnTarga.Text = "VERIFICA VEICOLO NEOPATENTATI"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(30, 230)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(330, 40)
        Me.Button3.Text = "CAMBIO PASSWORD PORTALE"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(390, 30)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(330, 40)
        Me.Button6.Text = "VERIFICA/TROVA PATENTE CQC"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(390, 80)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(330, 40)
        Me.Button8.Text = "SALDO PUNTI PATENTE"
        '
        'btnAnomalia
        '
        Me.btnAnomalia.Location = New System.Drawing.Point(390, 130)
        Me.btnAnomalia.Name = "btnAnomalia"
        Me.btnAnomalia.Size = New System.Drawing.Size(330, 40)
        Me.btnAnomalia.Text = "RICERCA ANOMALIA RICHIESTE"
        '
        'btnCambio
        '
        Me.btnCambio.Location = New System.Drawing.Point(390, 180)
        Me.btnCambio.Name = "btnCambio"
        Me.btnCambio.Size = New System.Drawing.Size(330, 40)
        Me.btnCambio.Text = "CAMBIO CODICE CANDIDATO"
        '
        'btnRicRichieste
        '
        Me.btnRicRichieste.Location = New System.Drawing.Point(390, 230)
        Me.btnRicRichieste.Name = "btnRicRichieste"
        Me.btnRicRichieste.Size = New System.Drawing.Size(330, 40)
        Me.btnRicRichieste.Text = "RICERCA RICHIESTE C.E.D."
        '
        'btnSistArchivi
        '
        Me.btnSistArchivi.Location = New System.Drawing.Point(390, 280)
        Me.btnSistArchivi.Name = "btnSistArchivi"
        Me.btnSistArchivi.Size = New System.Drawing.Size(330, 40)
        Me.btnSistArchivi.Text = "SINCRONIZZAZIONE ARCHIVI"
        '
        'btnEsci
        '
        Me.btnEsci.Location = New System.Drawing.Point(390, 480)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(330, 40)
        Me.btnEsci.Text = "USCITA"
        '
        'webvis
        '
        Me.webvis.Location = New System.Drawing.Point(10, 300)
        Me.webvis.Name = "webvis"
        Me.webvis.Size = New System.Drawing.Size(300, 100)
        Me.webvis.Visible = False
        Me.webvis.ScriptErrorsSuppressed = True
        '
        'GroupStaPrimaFase
        '
        Me.GroupStaPrimaFase.Location = New System.Drawing.Point(80, 60)
        Me.GroupStaPrimaFase.Name = "GroupStaPrimaFase"
        Me.GroupStaPrimaFase.Size = New System.Drawing.Size(600, 300)
        Me.GroupStaPrimaFase.Text = " Stampa Prime Fasi Rinnovi "
        Me.GroupStaPrimaFase.Visible = False
        Me.GroupStaPrimaFase.BackColor = System.Drawing.Color.SteelBlue
        '
        'CodautosStaRin
        '
        Me.CodautosStaRin.Location = New System.Drawing.Point(20, 40)
        Me.CodautosStaRin.Name = "CodautosStaRin"
        Me.CodautosStaRin.Size = New System.Drawing.Size(150, 21)
        Me.CodautosStaRin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'labIni
        '
        Me.labIni.Location = New System.Drawing.Point(190, 40)
        Me.labIni.Name = "labIni"
        Me.labIni.Size = New System.Drawing.Size(80, 20)
        Me.labIni.Text = "Data Inizio"
        '
        'iniz
        '
        Me.iniz.Location = New System.Drawing.Point(270, 36)
        Me.iniz.Name = "iniz"
        Me.iniz.Size = New System.Drawing.Size(110, 26)
        '
        'labFine
        '
        Me.labFine.Location = New System.Drawing.Point(390, 40)
        Me.labFine.Name = "labFine"
        Me.labFine.Size = New System.Drawing.Size(70, 20)
        Me.labFine.Text = "Data Fine"
        '
        'fine
        '
        Me.fine.Location = New System.Drawing.Point(460, 36)
        Me.fine.Name = "fine"
        Me.fine.Size = New System.Drawing.Size(110, 26)
        '
        'esitoverificastarinn
        '
        Me.esitoverificastarinn.Location = New System.Drawing.Point(20, 80)
        Me.esitoverificastarinn.Name = "esitoverificastarinn"
        Me.esitoverificastarinn.Size = New System.Drawing.Size(550, 140)
        Me.esitoverificastarinn.Multiline = True
        Me.esitoverificastarinn.ReadOnly = True
        '
        'crediti
        '
        Me.crediti.Location = New System.Drawing.Point(20, 230)
        Me.crediti.Name = "crediti"
        Me.crediti.Size = New System.Drawing.Size(40, 20)
        Me.crediti.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(330, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 40)
        Me.Button4.Text = "AVVIA"
        '
        'BtnBackStaRinn
        '
        Me.BtnBackStaRinn.Location = New System.Drawing.Point(460, 240)
        Me.BtnBackStaRinn.Name = "BtnBackStaRinn"
        Me.BtnBackStaRinn.Size = New System.Drawing.Size(110, 40)
        Me.BtnBackStaRinn.Text = "INDIETRO"
        '
        'GroupAssicurazione
        '
        Me.GroupAssicurazione.Location = New System.Drawing.Point(80, 60)
        Me.GroupAssicurazione.Name = "GroupAssicurazione"
        Me.GroupAssicurazione.Size = New System.Drawing.Size(600, 220)
        Me.GroupAssicurazione.Text = " Verifica Copertura R.C.A. "
        Me.GroupAssicurazione.Visible = False
        Me.GroupAssicurazione.BackColor = System.Drawing.Color.SteelBlue
        '
        'ListaVeicoli
        '
        Me.ListaVeicoli.Location = New System.Drawing.Point(20, 40)
        Me.ListaVeicoli.Name = "ListaVeicoli"
        Me.ListaVeicoli.Size = New System.Drawing.Size(200, 21)
        Me.ListaVeicoli.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ListaVeicoli.Items.AddRange(New Object() {"****", "Ciclomotore", "--------------", "Autoveicolo", "Motoveicolo", "Rimorchio"})
        '
        'codListaVeicoli
        '
        Me.codListaVeicoli.Location = New System.Drawing.Point(20, 70)
        Me.codListaVeicoli.Name = "codListaVeicoli"
        Me.codListaVeicoli.Size = New System.Drawing.Size(60, 21)
        Me.codListaVeicoli.Visible = False
        Me.codListaVeicoli.Items.AddRange(New Object() {"", "C", "", "A", "M", "R"})
        '
        'targassi
        '
        Me.targassi.Location = New System.Drawing.Point(240, 40)
        Me.targassi.Name = "targassi"
        Me.targassi.Size = New System.Drawing.Size(150, 20)
        Me.targassi.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'verificaAssi
        '
        Me.verificaAssi.Location = New System.Drawing.Point(330, 160)
        Me.verificaAssi.Name = "verificaAssi"
        Me.verificaAssi.Size = New System.Drawing.Size(120, 40)
        Me.verificaAssi.Text = "VERIFICA"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(460, 160)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 40)
        Me.Button9.Text = "INDIETRO"
        '
        'groupCodice
        '
        Me.groupCodice.Location = New System.Drawing.Point(180, 120)
        Me.groupCodice.Name = "groupCodice"
        Me.groupCodice.Size = New System.Drawing.Size(400, 230)
        Me.groupCodice.Text = " Codice di Verifica "
        Me.groupCodice.Visible = False
        Me.groupCodice.BackColor = System.Drawing.Color.SteelBlue
        '
        'pictAttessa
        '
        Me.pictAttessa.Location = New System.Drawing.Point(20, 30)
        Me.pictAttessa.Name = "pictAttessa"
        Me.pictAttessa.Size = New System.Drawing.Size(200, 80)
        Me.pictAttessa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'TextCaptcha
        '
        Me.TextCaptcha.Location = New System.Drawing.Point(240, 60)
        Me.TextCaptcha.Name = "TextCaptcha"
        Me.TextCaptcha.Size = New System.Drawing.Size(120, 20)
        '
        'btnOKcap
        '
        Me.btnOKcap.Location = New System.Drawing.Point(20, 170)
        Me.btnOKcap.Name = "btnOKcap"
        Me.btnOKcap.Size = New System.Drawing.Size(110, 40)
        Me.btnOKcap.Text = "CONFERMA"
        '
        'btnricalcola
        '
        Me.btnricalcola.Location = New System.Drawing.Point(140, 170)
        Me.btnricalcola.Name = "btnricalcola"
        Me.btnricalcola.Size = New System.Drawing.Size(110, 40)
        Me.btnricalcola.Text = "NUOVO CODICE"
        '
        'btnBackCap
        '
        Me.btnBackCap.Location = New System.Drawing.Point(260, 170)
        Me.btnBackCap.Name = "btnBackCap"
        Me.btnBackCap.Size = New System.Drawing.Size(110, 40)
        Me.btnBackCap.Text = "INDIETRO"
        '
        'GroupTarga
        '
        Me.GroupTarga.Location = New System.Drawing.Point(80, 60)
        Me.GroupTarga.Name = "GroupTarga"
        Me.GroupTarga.Size = New System.Drawing.Size(600, 200)
        Me.GroupTarga.Text = " Verifica Veicolo Neopatentati "
        Me.GroupTarga.Visible = False
        Me.GroupTarga.BackColor = System.Drawing.Color.SteelBlue
        '
        'targa
        '
        Me.targa.Location = New System.Drawing.Point(20, 40)
        Me.targa.Name = "targa"
        Me.targa.Size = New System.Drawing.Size(150, 20)
        Me.targa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'BtmRecupera
        '
        Me.BtmRecupera.Location = New System.Drawing.Point(330, 140)
        Me.BtmRecupera.Name = "BtmRecupera"
        Me.BtmRecupera.Size = New System.Drawing.Size(120, 40)
        Me.BtmRecupera.Text = "VERIFICA"
        '
        'btnChiudiTarga
        '
        Me.btnChiudiTarga.Location = New System.Drawing.Point(460, 140)
        Me.btnChiudiTarga.Name = "btnChiudiTarga"
        Me.btnChiudiTarga.Size = New System.Drawing.Size(110, 40)
        Me.btnChiudiTarga.Text = "INDIETRO"
        '
        'GroupCodice2
        '
        Me.GroupCodice2.Location = New System.Drawing.Point(180, 120)
        Me.GroupCodice2.Name = "GroupCodice2"
        Me.GroupCodice2.Size = New System.Drawing.Size(400, 230)
        Me.GroupCodice2.Text = " Codice di Verifica "
        Me.GroupCodice2.Visible = False
        Me.GroupCodice2.BackColor = System.Drawing.Color.SteelBlue
        '
        'PictAttesa2
        '
        Me.PictAttesa2.Location = New System.Drawing.Point(20, 30)
        Me.PictAttesa2.Name = "PictAttesa2"
        Me.PictAttesa2.Size = New System.Drawing.Size(200, 80)
        Me.PictAttesa2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'TextCaptcha2
        '
        Me.TextCaptcha2.Location = New System.Drawing.Point(240, 60)
        Me.TextCaptcha2.Name = "TextCaptcha2"
        Me.TextCaptcha2.Size = New System.Drawing.Size(120, 20)
        '
        'btnOKcap2
        '
        Me.btnOKcap2.Location = New System.Drawing.Point(20, 170)
        Me.btnOKcap2.Name = "btnOKcap2"
        Me.btnOKcap2.Size = New System.Drawing.Size(110, 40)
        Me.btnOKcap2.Text = "CONFERMA"
        '
        'btnricalcola2
        '
        Me.btnricalcola2.Location = New System.Drawing.Point(140, 170)
        Me.btnricalcola2.Name = "btnricalcola2"
        Me.btnricalcola2.Size = New System.Drawing.Size(110, 40)
        Me.btnricalcola2.Text = "NUOVO CODICE"
        '
        'btnbackTarga
        '
        Me.btnbackTarga.Location = New System.Drawing.Point(260, 170)
        Me.btnbackTarga.Name = "btnbackTarga"
        Me.btnbackTarga.Size = New System.Drawing.Size(110, 40)
        Me.btnbackTarga.Text = "INDIETRO"
        '
        'GroupPassPortale
        '
        Me.GroupPassPortale.Location = New System.Drawing.Point(80, 60)
        Me.GroupPassPortale.Name = "GroupPassPortale"
        Me.GroupPassPortale.Size = New System.Drawing.Size(600, 260)
        Me.GroupPassPortale.Text = " Cambio Password Portale "
        Me.GroupPassPortale.Visible = False
        Me.GroupPassPortale.BackColor = System.Drawing.Color.SteelBlue
        '
        'codautos2
        '
        Me.codautos2.Location = New System.Drawing.Point(20, 40)
        Me.codautos2.Name = "codautos2"
        Me.codautos2.Size = New System.Drawing.Size(150, 21)
        Me.codautos2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lUsername
        '
        Me.lUsername.Location = New System.Drawing.Point(190, 40)
        Me.lUsername.Name = "lUsername"
        Me.lUsername.Size = New System.Drawing.Size(200, 20)
        '
        'oldpassw
        '
        Me.oldpassw.Location = New System.Drawing.Point(20, 80)
        Me.oldpassw.Name = "oldpassw"
        Me.oldpassw.Size = New System.Drawing.Size(200, 20)
        Me.oldpassw.UseSystemPasswordChar = True
        '
        'newpassw
        '
        Me.newpassw.Location = New System.Drawing.Point(20, 115)
        Me.newpassw.Name = "newpassw"
        Me.newpassw.Size = New System.Drawing.Size(200, 20)
        Me.newpassw.UseSystemPasswordChar = True
        '
        'confNewPassw
        '
        Me.confNewPassw.Location = New System.Drawing.Point(20, 150)
        Me.confNewPassw.Name = "confNewPassw"
        Me.confNewPassw.Size = New System.Drawing.Size(200, 20)
        Me.confNewPassw.UseSystemPasswordChar = True
        '
        'invio
        '
        Me.invio.Location = New System.Drawing.Point(330, 200)
        Me.invio.Name = "invio"
        Me.invio.Size = New System.Drawing.Size(120, 40)
        Me.invio.Text = "CONFERMA"
        '
        'annulla
        '
        Me.annulla.Location = New System.Drawing.Point(460, 200)
        Me.annulla.Name = "annulla"
        Me.annulla.Size = New System.Drawing.Size(110, 40)
        Me.annulla.Text = "ANNULLA"
        '
        'GroupRIcercaPatente
        '
        Me.GroupRIcercaPatente.Location = New System.Drawing.Point(80, 60)
        Me.GroupRIcercaPatente.Name = "GroupRIcercaPatente"
        Me.GroupRIcercaPatente.Size = New System.Drawing.Size(600, 260)
        Me.GroupRIcercaPatente.Text = " Verifica/Trova Patente CQC "
        Me.GroupRIcercaPatente.Visible = False
        Me.GroupRIcercaPatente.BackColor = System.Drawing.Color.SteelBlue
        '
        'codautos
        '
        Me.codautos.Location = New System.Drawing.Point(20, 30)
        Me.codautos.Name = "codautos"
        Me.codautos.Size = New System.Drawing.Size(150, 21)
        Me.codautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'panPat
        '
        Me.panPat.Location = New System.Drawing.Point(10, 60)
        Me.panPat.Name = "panPat"
        Me.panPat.Size = New System.Drawing.Size(580, 100)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 20)
        Me.Label4.Text = "VERIFICA PATENTE"
        '
        'txtnpatente
        '
        Me.txtnpatente.Location = New System.Drawing.Point(220, 10)
        Me.txtnpatente.Name = "txtnpatente"
        Me.txtnpatente.Size = New System.Drawing.Size(150, 20)
        Me.txtnpatente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 20)
        Me.Label5.Text = "CODICE FISCALE"
        '
        'TXTCODFISC
        '
        Me.TXTCODFISC.Location = New System.Drawing.Point(220, 45)
        Me.TXTCODFISC.Name = "TXTCODFISC"
        Me.TXTCODFISC.Size = New System.Drawing.Size(200, 20)
        Me.TXTCODFISC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'panAnomalia
        '
        Me.panAnomalia.Location = New System.Drawing.Point(10, 60)
        Me.panAnomalia.Name = "panAnomalia"
        Me.panAnomalia.Size = New System.Drawing.Size(580, 100)
        Me.panAnomalia.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 20)
        Me.Label6.Text = "PROTOCOLLO RICHIESTA"
        '
        'txtProtocollo
        '
        Me.txtProtocollo.Location = New System.Drawing.Point(220, 10)
        Me.txtProtocollo.Name = "txtProtocollo"
        Me.txtProtocollo.Size = New System.Drawing.Size(150, 20)
        Me.txtProtocollo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'btnCercaPatente
        '
        Me.btnCercaPatente.Location = New System.Drawing.Point(330, 200)
        Me.btnCercaPatente.Name = "btnCercaPatente"
        Me.btnCercaPatente.Size = New System.Drawing.Size(120, 40)
        Me.btnCercaPatente.Text = "VERIFICA"
        '
        'btnbackricercapat
        '
        Me.btnbackricercapat.Location = New System.Drawing.Point(460, 200)
        Me.btnbackricercapat.Name = "btnbackricercapat"
        Me.btnbackricercapat.Size = New System.Drawing.Size(110, 40)
        Me.btnbackricercapat.Text = "INDIETRO"
        '
        'gbCambio
        '
        Me.gbCambio.Location = New System.Drawing.Point(80, 60)
        Me.gbCambio.Name = "gbCambio"
        Me.gbCambio.Size = New System.Drawing.Size(600, 240)
        Me.gbCambio.Text = " Cambio Codice Candidato "
        Me.gbCambio.Visible = False
        Me.gbCambio.BackColor = System.Drawing.Color.SteelBlue
        '
        'codautosCamb
        '
        Me.codautosCamb.Location = New System.Drawing.Point(20, 30)
        Me.codautosCamb.Name = "codautosCamb"
        Me.codautosCamb.Size = New System.Drawing.Size(150, 21)
        Me.codautosCamb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'txtmarca
        '
        Me.txtmarca.Location = New System.Drawing.Point(20, 70)
        Me.txtmarca.Name = "txtmarca"
        Me.txtmarca.Size = New System.Drawing.Size(200, 20)
        Me.txtmarca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'txtcodf
        '
        Me.txtcodf.Location = New System.Drawing.Point(20, 105)
        Me.txtcodf.Name = "txtcodf"
        Me.txtcodf.Size = New System.Drawing.Size(200, 20)
        Me.txtcodf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'btnConfCambio
        '
        Me.btnConfCambio.Location = New System.Drawing.Point(330, 180)
        Me.btnConfCambio.Name = "btnConfCambio"
        Me.btnConfCambio.Size = New System.Drawing.Size(120, 40)
        Me.btnConfCambio.Text = "CONFERMA"
        '
        'annCamb
        '
        Me.annCamb.Location = New System.Drawing.Point(460, 180)
        Me.annCamb.Name = "annCamb"
        Me.annCamb.Size = New System.Drawing.Size(110, 40)
        Me.annCamb.Text = "ANNULLA"
        '
        'attesa
        '
        Me.attesa.Location = New System.Drawing.Point(180, 200)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(400, 120)
        Me.attesa.Text = " Attendere "
        Me.attesa.Visible = False
        Me.attesa.BackColor = System.Drawing.Color.Navy
        '
        'msgattesa
        '
        Me.msgattesa.Location = New System.Drawing.Point(10, 30)
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Size = New System.Drawing.Size(380, 70)
        Me.msgattesa.ForeColor = System.Drawing.Color.White
        Me.msgattesa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.base.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnPrimeFasi, Me.btnRicCrediti, Me.Button2, Me.btnTarga, Me.Button3, Me.Button6, Me.Button8, Me.btnAnomalia, Me.btnCambio, Me.btnRicRichieste, Me.btnSistArchivi, Me.btnEsci})
        Me.GroupStaPrimaFase.Controls.AddRange(New System.Windows.Forms.Control() {Me.CodautosStaRin, Me.labIni, Me.iniz, Me.labFine, Me.fine, Me.esitoverificastarinn, Me.crediti, Me.Button4, Me.BtnBackStaRinn})
        Me.GroupAssicurazione.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListaVeicoli, Me.codListaVeicoli, Me.targassi, Me.verificaAssi, Me.Button9})
        Me.groupCodice.Controls.AddRange(New System.Windows.Forms.Control() {Me.pictAttessa, Me.TextCaptcha, Me.btnOKcap, Me.btnricalcola, Me.btnBackCap})
        Me.GroupTarga.Controls.AddRange(New System.Windows.Forms.Control() {Me.targa, Me.BtmRecupera, Me.btnChiudiTarga})
        Me.GroupCodice2.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictAttesa2, Me.TextCaptcha2, Me.btnOKcap2, Me.btnricalcola2, Me.btnbackTarga})
        Me.GroupPassPortale.Controls.AddRange(New System.Windows.Forms.Control() {Me.codautos2, Me.lUsername, Me.oldpassw, Me.newpassw, Me.confNewPassw, Me.invio, Me.annulla})
        Me.GroupRIcercaPatente.Controls.AddRange(New System.Windows.Forms.Control() {Me.codautos, Me.panPat, Me.panAnomalia, Me.btnCercaPatente, Me.btnbackricercapat})
        Me.panPat.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.txtnpatente, Me.Label5, Me.TXTCODFISC})
        Me.panAnomalia.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.txtProtocollo})
        Me.gbCambio.Controls.AddRange(New System.Windows.Forms.Control() {Me.codautosCamb, Me.txtmarca, Me.txtcodf, Me.btnConfCambio, Me.annCamb})
        Me.attesa.Controls.AddRange(New System.Windows.Forms.Control() {Me.msgattesa})
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.base, Me.webvis, Me.GroupStaPrimaFase, Me.GroupAssicurazione, Me.groupCodice, Me.GroupTarga, Me.GroupCodice2, Me.GroupPassPortale, Me.GroupRIcercaPatente, Me.gbCambio, Me.attesa})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "menuonline"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servizi on line"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents btnPrimeFasi As System.Windows.Forms.Button
    Friend WithEvents btnRicCrediti As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnTarga As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents btnAnomalia As System.Windows.Forms.Button
    Friend WithEvents btnCambio As System.Windows.Forms.Button
    Friend WithEvents btnRicRichieste As System.Windows.Forms.Button
    Friend WithEvents btnSistArchivi As System.Windows.Forms.Button
    Friend WithEvents btnEsci As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BtnBackStaRinn As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents btnricalcola As System.Windows.Forms.Button
    Friend WithEvents btnBackCap As System.Windows.Forms.Button
    Friend WithEvents btnChiudiTarga As System.Windows.Forms.Button
    Friend WithEvents btnOKcap2 As System.Windows.Forms.Button
    Friend WithEvents btnricalcola2 As System.Windows.Forms.Button
    Friend WithEvents btnbackTarga As System.Windows.Forms.Button
    Friend WithEvents annulla As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCercaPatente As System.Windows.Forms.Button
    Friend WithEvents btnbackricercapat As System.Windows.Forms.Button
    Friend WithEvents btnConfCambio As System.Windows.Forms.Button
    Friend WithEvents annCamb As System.Windows.Forms.Button
End Class
