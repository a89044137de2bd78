' InitializeComponentPart3 of arubafattura: the template list, the withholding, linked-document
' and search panels, the school and VAT grids.
Partial Class arubafattura
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.MyTextBox1 = New MyTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        ' The template list's binding (BtnModelli_Click sets its DataSource).
        Me.bs = New System.Windows.Forms.BindingSource(Me.components)
        '
        'Label53
        '
        Me.Label53.Name = "Label53"
        Me.Label53.Location = New System.Drawing.Point(8, 26)
        Me.Label53.Size = New System.Drawing.Size(130, 20)
        Me.Label53.Text = "CIG"
        Me.GroupAddFatt.Controls.Add(Me.Label53)
        '
        'cigrif
        '
        Me.cigrif.Name = "cigrif"
        Me.cigrif.Location = New System.Drawing.Point(144, 26)
        Me.cigrif.Size = New System.Drawing.Size(150, 22)
        Me.GroupAddFatt.Controls.Add(Me.cigrif)
        '
        'tipdocrif
        '
        Me.tipdocrif.Name = "tipdocrif"
        Me.tipdocrif.Location = New System.Drawing.Point(300, 26)
        Me.tipdocrif.Size = New System.Drawing.Size(150, 22)
        Me.GroupAddFatt.Controls.Add(Me.tipdocrif)
        '
        'Label43
        '
        Me.Label43.Name = "Label43"
        Me.Label43.Location = New System.Drawing.Point(456, 26)
        Me.Label43.Size = New System.Drawing.Size(130, 20)
        Me.Label43.Text = "CUP"
        Me.GroupAddFatt.Controls.Add(Me.Label43)
        '
        'Label52
        '
        Me.Label52.Name = "Label52"
        Me.Label52.Location = New System.Drawing.Point(8, 54)
        Me.Label52.Size = New System.Drawing.Size(130, 20)
        Me.Label52.Text = "COMMESSA"
        Me.GroupAddFatt.Controls.Add(Me.Label52)
        '
        'cuprif
        '
        Me.cuprif.Name = "cuprif"
        Me.cuprif.Location = New System.Drawing.Point(144, 54)
        Me.cuprif.Size = New System.Drawing.Size(150, 22)
        Me.GroupAddFatt.Controls.Add(Me.cuprif)
        '
        'tipdocrifsigle
        '
        Me.tipdocrifsigle.Name = "tipdocrifsigle"
        Me.tipdocrifsigle.Location = New System.Drawing.Point(300, 54)
        Me.tipdocrifsigle.Size = New System.Drawing.Size(150, 22)
        Me.tipdocrifsigle.Visible = False
        Me.GroupAddFatt.Controls.Add(Me.tipdocrifsigle)
        '
        'fattcercata
        '
        Me.fattcercata.Name = "fattcercata"
        Me.fattcercata.Location = New System.Drawing.Point(456, 54)
        Me.fattcercata.Size = New System.Drawing.Size(130, 20)
        Me.fattcercata.Text = ""
        Me.GroupAddFatt.Controls.Add(Me.fattcercata)
        '
        'cmbCausaleRitenuta
        '
        Me.cmbCausaleRitenuta.Name = "cmbCausaleRitenuta"
        Me.cmbCausaleRitenuta.Location = New System.Drawing.Point(8, 26)
        Me.cmbCausaleRitenuta.Size = New System.Drawing.Size(150, 22)
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(8, 26)
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.Text = "MODELLI"
        Me.Panel3.Controls.Add(Me.Label4)
        '
        'numerifatture
        '
        Me.numerifatture.Name = "numerifatture"
        Me.numerifatture.Location = New System.Drawing.Point(164, 26)
        Me.numerifatture.Size = New System.Drawing.Size(150, 22)
        Me.numerifatture.Visible = False
        '
        'GroupElenco
        '
        Me.GroupElenco.Name = "GroupElenco"
        Me.GroupElenco.Location = New System.Drawing.Point(40, 40)
        Me.GroupElenco.Size = New System.Drawing.Size(700, 420)
        Me.GroupElenco.Text = ""
        Me.GroupElenco.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Location = New System.Drawing.Point(8, 26)
        Me.Panel3.Size = New System.Drawing.Size(660, 64)
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.GroupElenco.Controls.Add(Me.Panel3)
        '
        'btnAddMod
        '
        Me.btnAddMod.Name = "btnAddMod"
        Me.btnAddMod.Location = New System.Drawing.Point(144, 26)
        Me.btnAddMod.Size = New System.Drawing.Size(110, 32)
        Me.btnAddMod.Text = "AGGIUNGI"
        Me.Panel3.Controls.Add(Me.btnAddMod)
        '
        'eleModelliFattura
        '
        Me.eleModelliFattura.Name = "eleModelliFattura"
        Me.eleModelliFattura.Location = New System.Drawing.Point(8, 96)
        Me.eleModelliFattura.Size = New System.Drawing.Size(640, 220)
        Me.eleModelliFattura.AllowUserToAddRows = False
        Me.eleModelliFattura.RowHeadersVisible = False
        Me.eleModelliFattura.ReadOnly = True
        Me.GroupElenco.Controls.Add(Me.eleModelliFattura)
        '
        'btnBack
        '
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Location = New System.Drawing.Point(260, 26)
        Me.btnBack.Size = New System.Drawing.Size(110, 32)
        Me.btnBack.Text = "CHIUDI"
        Me.Panel3.Controls.Add(Me.btnBack)
        '
        'MyTextBox1
        '
        Me.MyTextBox1.Name = "MyTextBox1"
        Me.MyTextBox1.Location = New System.Drawing.Point(320, 26)
        Me.MyTextBox1.Size = New System.Drawing.Size(150, 22)
        Me.MyTextBox1.Visible = False
        Me.Controls.Add(Me.MyTextBox1)
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(476, 26)
        Me.Label24.Size = New System.Drawing.Size(130, 20)
        Me.Label24.Text = ""
        Me.Label24.Visible = False
        Me.Controls.Add(Me.Label24)
        '
        'modPagamSigle
        '
        Me.modPagamSigle.Name = "modPagamSigle"
        Me.modPagamSigle.Location = New System.Drawing.Point(8, 54)
        Me.modPagamSigle.Size = New System.Drawing.Size(150, 22)
        '
        'cmbstato
        '
        Me.cmbstato.Name = "cmbstato"
        Me.cmbstato.Location = New System.Drawing.Point(164, 54)
        Me.cmbstato.Size = New System.Drawing.Size(150, 22)
        Me.cmbstato.Visible = False
        '
        'attesa
        '
        Me.attesa.Name = "attesa"
        Me.attesa.Location = New System.Drawing.Point(40, 40)
        Me.attesa.Size = New System.Drawing.Size(700, 420)
        Me.attesa.Text = ""
        Me.attesa.Visible = False
        '
        'msgattesa
        '
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Location = New System.Drawing.Point(8, 26)
        Me.msgattesa.Size = New System.Drawing.Size(130, 20)
        Me.msgattesa.Text = "Attendere..."
        Me.attesa.Controls.Add(Me.msgattesa)
        '
        'datefatture
        '
        Me.datefatture.Name = "datefatture"
        Me.datefatture.Location = New System.Drawing.Point(320, 54)
        Me.datefatture.Size = New System.Drawing.Size(150, 22)
        Me.datefatture.Visible = False
        '
        'Label50
        '
        Me.Label50.Name = "Label50"
        Me.Label50.Location = New System.Drawing.Point(8, 26)
        Me.Label50.Size = New System.Drawing.Size(130, 20)
        Me.Label50.Text = "TIPO RITENUTA"
        Me.GroupRitenuta.Controls.Add(Me.Label50)
        '
        'cmbTipoRitenuta
        '
        Me.cmbTipoRitenuta.Name = "cmbTipoRitenuta"
        Me.cmbTipoRitenuta.Location = New System.Drawing.Point(144, 26)
        Me.cmbTipoRitenuta.Size = New System.Drawing.Size(150, 22)
        Me.GroupRitenuta.Controls.Add(Me.cmbTipoRitenuta)
        '
        'tipodocSigle
        '
        Me.tipodocSigle.Name = "tipodocSigle"
        Me.tipodocSigle.Location = New System.Drawing.Point(476, 54)
        Me.tipodocSigle.Size = New System.Drawing.Size(150, 22)
        '
        'GroupRitenuta
        '
        Me.GroupRitenuta.Name = "GroupRitenuta"
        Me.GroupRitenuta.Location = New System.Drawing.Point(40, 40)
        Me.GroupRitenuta.Size = New System.Drawing.Size(700, 420)
        Me.GroupRitenuta.Text = ""
        Me.GroupRitenuta.Visible = False
        '
        'btmModProt
        '
        Me.btmModProt.Name = "btmModProt"
        Me.btmModProt.Location = New System.Drawing.Point(8, 82)
        Me.btmModProt.Size = New System.Drawing.Size(110, 32)
        Me.btmModProt.Text = "MODIFICA"
        Me.GroupAddFatt.Controls.Add(Me.btmModProt)
        '
        'GroupAddFatt
        '
        Me.GroupAddFatt.Name = "GroupAddFatt"
        Me.GroupAddFatt.Location = New System.Drawing.Point(40, 40)
        Me.GroupAddFatt.Size = New System.Drawing.Size(700, 420)
        Me.GroupAddFatt.Text = ""
        Me.GroupAddFatt.Visible = False
        '
        'btncerca
        '
        Me.btncerca.Name = "btncerca"
        Me.btncerca.Location = New System.Drawing.Point(124, 82)
        Me.btncerca.Size = New System.Drawing.Size(110, 32)
        Me.btncerca.Text = "CERCA"
        Me.GroupAddFatt.Controls.Add(Me.btncerca)
        '
        'emissrif
        '
        Me.emissrif.Name = "emissrif"
        Me.emissrif.Location = New System.Drawing.Point(240, 82)
        Me.emissrif.Size = New System.Drawing.Size(130, 24)
        Me.GroupAddFatt.Controls.Add(Me.emissrif)
        '
        'ndocrif
        '
        Me.ndocrif.Name = "ndocrif"
        Me.ndocrif.Location = New System.Drawing.Point(376, 82)
        Me.ndocrif.Size = New System.Drawing.Size(150, 22)
        Me.GroupAddFatt.Controls.Add(Me.ndocrif)
        '
        'Button3
        '
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(532, 82)
        Me.Button3.Size = New System.Drawing.Size(110, 32)
        Me.Button3.Text = "ANNULLA"
        Me.GroupAddFatt.Controls.Add(Me.Button3)
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(8, 120)
        Me.Label33.Size = New System.Drawing.Size(130, 20)
        Me.Label33.Text = "TIPO DOC."
        Me.GroupAddFatt.Controls.Add(Me.Label33)
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.Location = New System.Drawing.Point(144, 120)
        Me.Label37.Size = New System.Drawing.Size(130, 20)
        Me.Label37.Text = "NUMERO"
        Me.GroupAddFatt.Controls.Add(Me.Label37)
        '
        'gbFatture
        '
        Me.gbFatture.Name = "gbFatture"
        Me.gbFatture.Location = New System.Drawing.Point(40, 40)
        Me.gbFatture.Size = New System.Drawing.Size(700, 420)
        Me.gbFatture.Text = ""
        Me.gbFatture.Visible = False
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Location = New System.Drawing.Point(8, 26)
        Me.Button8.Size = New System.Drawing.Size(110, 32)
        Me.Button8.Text = "CHIUDI"
        Me.Panel4.Controls.Add(Me.Button8)
        '
        'Label39
        '
        Me.Label39.Name = "Label39"
        Me.Label39.Location = New System.Drawing.Point(280, 120)
        Me.Label39.Size = New System.Drawing.Size(130, 20)
        Me.Label39.Text = "DATA"
        Me.GroupAddFatt.Controls.Add(Me.Label39)
        '
        'Panel4
        '
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Location = New System.Drawing.Point(8, 26)
        Me.Panel4.Size = New System.Drawing.Size(660, 300)
        Me.gbFatture.Controls.Add(Me.Panel4)
        '
        'fattCollegate
        '
        Me.fattCollegate.Name = "fattCollegate"
        Me.fattCollegate.Location = New System.Drawing.Point(8, 332)
        Me.fattCollegate.Size = New System.Drawing.Size(640, 220)
        Me.fattCollegate.AllowUserToAddRows = False
        Me.fattCollegate.RowHeadersVisible = False
        Me.fattCollegate.ReadOnly = True
        Me.gbFatture.Controls.Add(Me.fattCollegate)
        '
        'causRitenuta
        '
        Me.causRitenuta.Name = "causRitenuta"
        Me.causRitenuta.Location = New System.Drawing.Point(300, 26)
        Me.causRitenuta.Size = New System.Drawing.Size(150, 22)
        Me.causRitenuta.Visible = False
        Me.GroupRitenuta.Controls.Add(Me.causRitenuta)
        '
        'BtmConfRif
        '
        Me.BtmConfRif.Name = "BtmConfRif"
        Me.BtmConfRif.Location = New System.Drawing.Point(416, 120)
        Me.BtmConfRif.Size = New System.Drawing.Size(110, 32)
        Me.BtmConfRif.Text = "CONFERMA"
        Me.GroupAddFatt.Controls.Add(Me.BtmConfRif)
        '
        'numerinote
        '
        Me.numerinote.Name = "numerinote"
        Me.numerinote.Location = New System.Drawing.Point(8, 82)
        Me.numerinote.Size = New System.Drawing.Size(150, 22)
        Me.numerinote.Visible = False
        '
        'datenote
        '
        Me.datenote.Name = "datenote"
        Me.datenote.Location = New System.Drawing.Point(164, 82)
        Me.datenote.Size = New System.Drawing.Size(150, 22)
        Me.datenote.Visible = False
        '
        'gridAutos
        '
        Me.gridAutos.Name = "gridAutos"
        Me.gridAutos.Location = New System.Drawing.Point(8, 110)
        Me.gridAutos.Size = New System.Drawing.Size(640, 220)
        Me.gridAutos.Visible = False
        Me.gridAutos.AllowUserToAddRows = False
        Me.gridAutos.RowHeadersVisible = False
        Me.gridAutos.ReadOnly = True
        '
        'txtcodcomm
        '
        Me.txtcodcomm.Name = "txtcodcomm"
        Me.txtcodcomm.Location = New System.Drawing.Point(532, 120)
        Me.txtcodcomm.Size = New System.Drawing.Size(150, 22)
        Me.GroupAddFatt.Controls.Add(Me.txtcodcomm)
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(8, 158)
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.Text = ""
        Me.GroupAddFatt.Controls.Add(Me.Label13)
        '
        'cmbstatoN
        '
        Me.cmbstatoN.Name = "cmbstatoN"
        Me.cmbstatoN.Location = New System.Drawing.Point(8, 336)
        Me.cmbstatoN.Size = New System.Drawing.Size(150, 22)
        '
        'fattCollegate columns
        '
        Me.eletipodoc.Name = "eletipodoc"
        Me.eletipodoc.HeaderText = "TIPO"
        Me.eletipodoc.DataPropertyName = "tipodoc"
        Me.elenfattura.Name = "elenfattura"
        Me.elenfattura.HeaderText = "NUMERO"
        Me.elenfattura.DataPropertyName = "numero"
        Me.elebis.Name = "elebis"
        Me.elebis.HeaderText = "BIS"
        Me.elebis.DataPropertyName = "bis"
        Me.codfatt.Name = "codfatt"
        Me.codfatt.HeaderText = "codfatt"
        Me.codfatt.DataPropertyName = "idfatt"
        Me.elenfb.Name = "elenfb"
        Me.elenfb.HeaderText = "N. DOC."
        Me.elenfb.DataPropertyName = "nbis"
        Me.eledatafatt.Name = "eledatafatt"
        Me.eledatafatt.HeaderText = "DATA"
        Me.eledatafatt.DataPropertyName = "data"
        Me.eleDestfatt.Name = "eleDestfatt"
        Me.eleDestfatt.HeaderText = "INTESTATARIO"
        Me.eleDestfatt.DataPropertyName = "intestatario"
        Me.eleStato.Name = "eleStato"
        Me.eleStato.HeaderText = "STATO"
        Me.eleStato.DataPropertyName = "stato"
        Me.eleprogr.Name = "eleprogr"
        Me.eleprogr.HeaderText = "eleprogr"
        Me.eleprogr.DataPropertyName = "progrinvio"
        Me.fattCollegate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eletipodoc, Me.elenfattura, Me.elebis, Me.codfatt, Me.elenfb, Me.eledatafatt, Me.eleDestfatt, Me.eleStato, Me.eleprogr})
        '
        'eleModelliFattura columns
        '
        Me.elenomemodello.Name = "elenomemodello"
        Me.elenomemodello.HeaderText = "MODELLO"
        Me.elenomemodello.DataPropertyName = "nome"
        Me.elecodmodello.Name = "elecodmodello"
        Me.elecodmodello.HeaderText = "elecodmodello"
        Me.elecodmodello.DataPropertyName = "idmod"
        Me.eleModelliFattura.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elenomemodello, Me.elecodmodello})
        '
        'gridAutos columns
        '
        Me.autId.Name = "autId"
        Me.autId.HeaderText = "autId"
        Me.autId.DataPropertyName = "idautos"
        Me.autReg.Name = "autReg"
        Me.autReg.HeaderText = "autReg"
        Me.autReg.DataPropertyName = "regime"
        Me.autPagam.Name = "autPagam"
        Me.autPagam.HeaderText = "autPagam"
        Me.autPagam.DataPropertyName = "pagam"
        Me.autRecap.Name = "autRecap"
        Me.autRecap.HeaderText = "autRecap"
        Me.autRecap.DataPropertyName = "recapito"
        Me.autEmail.Name = "autEmail"
        Me.autEmail.HeaderText = "autEmail"
        Me.autEmail.DataPropertyName = "email"
        Me.autDenom.Name = "autDenom"
        Me.autDenom.HeaderText = "autDenom"
        Me.autDenom.DataPropertyName = "denom"
        Me.autIndir.Name = "autIndir"
        Me.autIndir.HeaderText = "autIndir"
        Me.autIndir.DataPropertyName = "indi"
        Me.autLoc.Name = "autLoc"
        Me.autLoc.HeaderText = "autLoc"
        Me.autLoc.DataPropertyName = "localita"
        Me.autCap.Name = "autCap"
        Me.autCap.HeaderText = "autCap"
        Me.autCap.DataPropertyName = "cap"
        Me.autProv.Name = "autProv"
        Me.autProv.HeaderText = "autProv"
        Me.autProv.DataPropertyName = "prov"
        Me.autIva.Name = "autIva"
        Me.autIva.HeaderText = "autIva"
        Me.autIva.DataPropertyName = "piva"
        Me.autcodautos.Name = "autcodautos"
        Me.autcodautos.HeaderText = "autcodautos"
        Me.autcodautos.DataPropertyName = "codautos"
        Me.autbis.Name = "autbis"
        Me.autbis.HeaderText = "autbis"
        Me.autbis.DataPropertyName = "bis"
        Me.autChiave.Name = "autChiave"
        Me.autChiave.HeaderText = "autChiave"
        Me.autChiave.DataPropertyName = "chiavefatt"
        Me.autprovrea.Name = "autprovrea"
        Me.autprovrea.HeaderText = "autprovrea"
        Me.autprovrea.DataPropertyName = "provrea"
        Me.autnrea.Name = "autnrea"
        Me.autnrea.HeaderText = "autnrea"
        Me.autnrea.DataPropertyName = "nrea"
        Me.autliqui.Name = "autliqui"
        Me.autliqui.HeaderText = "autliqui"
        Me.autliqui.DataPropertyName = "liqui"
        Me.autsoci.Name = "autsoci"
        Me.autsoci.HeaderText = "autsoci"
        Me.autsoci.DataPropertyName = "soci"
        Me.autFaptu.Name = "autFaptu"
        Me.autFaptu.HeaderText = "autFaptu"
        Me.autFaptu.DataPropertyName = "faptu"
        Me.gridAutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.autId, Me.autReg, Me.autPagam, Me.autRecap, Me.autEmail, Me.autDenom, Me.autIndir, Me.autLoc, Me.autCap, Me.autProv, Me.autIva, Me.autcodautos, Me.autbis, Me.autChiave, Me.autprovrea, Me.autnrea, Me.autliqui, Me.autsoci, Me.autFaptu})
        '
        'gridIVA columns
        '
        Me.ivaidiva.Name = "ivaidiva"
        Me.ivaidiva.HeaderText = "ivaidiva"
        Me.ivaidiva.DataPropertyName = "idiva"
        Me.ivaDescrizione.Name = "ivaDescrizione"
        Me.ivaDescrizione.HeaderText = "ivaDescrizione"
        Me.ivaDescrizione.DataPropertyName = "descriz"
        Me.ivapercentuale.Name = "ivapercentuale"
        Me.ivapercentuale.HeaderText = "ivapercentuale"
        Me.ivapercentuale.DataPropertyName = "iva"
        Me.ivaSigla.Name = "ivaSigla"
        Me.ivaSigla.HeaderText = "ivaSigla"
        Me.ivaSigla.DataPropertyName = "siglaiva"
        Me.ivacodae.Name = "ivacodae"
        Me.ivacodae.HeaderText = "ivacodae"
        Me.ivacodae.DataPropertyName = "siglaAE"
        Me.ivanorma.Name = "ivanorma"
        Me.ivanorma.HeaderText = "ivanorma"
        Me.ivanorma.DataPropertyName = "norma"
        Me.gridIVA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ivaidiva, Me.ivaDescrizione, Me.ivapercentuale, Me.ivaSigla, Me.ivacodae, Me.ivanorma})
        Me.cmbstato.Items.AddRange(New Object() {"NNON INVIATO", "EELABORAZIONE", "IINVIATA", "SSCARTATA", "DNON CONSEGNATA", "CCONSEGNATA", "XACCETTATA", "YRIFIUTATA", "TDECORRENZA TERMINI"})
        Me.tipodocSigle.Items.AddRange(New Object() {"", "TD01", "TD02", "TD01", "TD04", "TD05"})
        Me.tipdocrif.Items.AddRange(New Object() {"** SELEZIONA **", "ORDINE ACQUISTO", "CONTRATTO", "CONVENZIONE", "RICEZIONE", "FATTURE COLLEGATE"})
        Me.tipdocrifsigle.Items.AddRange(New Object() {"", "DatiOrdineAcquisto", "DatiContratto", "DatiConvenzione", "DatiRicezione", "DatiFattureCollegate"})
        Me.cmbTipoRitenuta.Items.AddRange(New Object() {"** SELEZIONA **", "RT01 PERSONE FISICHE", "RT02 PERSONE GIURIDICHE"})
        Me.cmbCausaleRitenuta.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "G", "H", "I", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "ZO"})
        Me.causRitenuta.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "G", "H", "I", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "ZO"})
        Me.modPagamSigle.Items.AddRange(New Object() {"", "MP01", "MP02", "MP03", "MP05", "MP08", "MP18"})
    End Sub

End Class
