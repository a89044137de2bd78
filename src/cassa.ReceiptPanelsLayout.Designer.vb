' InitializeComponentPart2/3 of cassa: properties and parents of the controls that the other
' designer parts create and never set up.
Partial Class cassa
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'panDett: the receipt's lines over PanAde, their total and the buttons that act on them
        '
        Me.panDett.Location = New System.Drawing.Point(394, 7)
        Me.panDett.Size = New System.Drawing.Size(687, 320)
        '
        'btnPanDc
        '
        Me.btnPanDc.Name = "btnPanDc"
        Me.btnPanDc.Location = New System.Drawing.Point(8, 26)
        Me.btnPanDc.Size = New System.Drawing.Size(110, 32)
        Me.btnPanDc.Text = "OPZIONI AdE"
        '
        'dgDett
        '
        Me.dgDett.Name = "dgDett"
        Me.dgDett.Location = New System.Drawing.Point(6, 6)
        Me.dgDett.Size = New System.Drawing.Size(675, 236)
        Me.dgDett.AllowUserToAddRows = False
        Me.dgDett.RowHeadersVisible = False
        Me.dgDett.ReadOnly = True
        Me.panDett.Controls.Add(Me.dgDett)
        '
        'labTotale
        '
        Me.labTotale.Name = "labTotale"
        Me.labTotale.Location = New System.Drawing.Point(541, 248)
        Me.labTotale.Size = New System.Drawing.Size(140, 26)
        Me.labTotale.Text = "€ 0,00"
        Me.panDett.Controls.Add(Me.labTotale)
        '
        'btnModDett
        '
        Me.btnModDett.Name = "btnModDett"
        Me.btnModDett.Location = New System.Drawing.Point(6, 280)
        Me.btnModDett.Size = New System.Drawing.Size(110, 32)
        Me.btnModDett.Text = "MODIFICA"
        '
        'btnDelDett
        '
        Me.btnDelDett.Name = "btnDelDett"
        Me.btnDelDett.Location = New System.Drawing.Point(122, 280)
        Me.btnDelDett.Size = New System.Drawing.Size(110, 32)
        Me.btnDelDett.Text = "ELIMINA"
        '
        'gbStaScon
        '
        Me.gbStaScon.Name = "gbStaScon"
        Me.gbStaScon.Location = New System.Drawing.Point(300, 200)
        Me.gbStaScon.Size = New System.Drawing.Size(480, 140)
        Me.gbStaScon.Text = ""
        Me.gbStaScon.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Location = New System.Drawing.Point(8, 90)
        Me.btnPrint.Size = New System.Drawing.Size(110, 36)
        Me.btnPrint.Text = "STAMPA"
        Me.gbStaScon.Controls.Add(Me.btnPrint)
        '
        'Button1
        '
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(362, 90)
        Me.Button1.Size = New System.Drawing.Size(110, 36)
        Me.Button1.Text = "CHIUDI"
        Me.gbStaScon.Controls.Add(Me.Button1)
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(405, 248)
        Me.Label22.Size = New System.Drawing.Size(130, 26)
        Me.Label22.Text = "TOTALE"
        Me.panDett.Controls.Add(Me.Label22)
        '
        'btnEmail
        '
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Location = New System.Drawing.Point(122, 90)
        Me.btnEmail.Size = New System.Drawing.Size(110, 36)
        Me.btnEmail.Text = "INVIA EMAIL"
        Me.gbStaScon.Controls.Add(Me.btnEmail)
        '
        'btnWA
        '
        Me.btnWA.Name = "btnWA"
        Me.btnWA.Location = New System.Drawing.Point(236, 90)
        Me.btnWA.Size = New System.Drawing.Size(110, 36)
        Me.btnWA.Text = "WHATSAPP"
        Me.gbStaScon.Controls.Add(Me.btnWA)
        '
        'txttel
        '
        Me.txttel.Name = "txttel"
        Me.txttel.Location = New System.Drawing.Point(112, 24)
        Me.txttel.Size = New System.Drawing.Size(200, 22)
        Me.gbStaScon.Controls.Add(Me.txttel)
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(8, 54)
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "EMAIL"
        Me.gbStaScon.Controls.Add(Me.Label21)
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(8, 26)
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.Text = "TELEFONO"
        Me.gbStaScon.Controls.Add(Me.Label20)
        '
        'txtemail
        '
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Location = New System.Drawing.Point(112, 52)
        Me.txtemail.Size = New System.Drawing.Size(360, 22)
        Me.gbStaScon.Controls.Add(Me.txtemail)
        '
        'cmbPagam
        '
        Me.cmbPagam.Name = "cmbPagam"
        Me.cmbPagam.Location = New System.Drawing.Point(531, 286)
        Me.cmbPagam.Size = New System.Drawing.Size(150, 22)
        '
        'cmbIvacod
        '
        Me.cmbIvacod.Name = "cmbIvacod"
        Me.cmbIvacod.Location = New System.Drawing.Point(531, 286)
        Me.cmbIvacod.Size = New System.Drawing.Size(150, 22)
        Me.cmbIvacod.Visible = False
        '
        'attesa
        '
        Me.attesa.Name = "attesa"
        Me.attesa.Location = New System.Drawing.Point(340, 260)
        Me.attesa.Size = New System.Drawing.Size(400, 100)
        Me.attesa.Text = ""
        Me.attesa.Visible = False
        '
        'msgattesa
        '
        Me.msgattesa.Name = "msgattesa"
        Me.msgattesa.Location = New System.Drawing.Point(8, 30)
        Me.msgattesa.Size = New System.Drawing.Size(384, 40)
        Me.msgattesa.Text = "Attendere..."
        Me.attesa.Controls.Add(Me.msgattesa)
        '
        'rtBody
        '
        Me.rtBody.Name = "rtBody"
        Me.rtBody.Location = New System.Drawing.Point(8, 64)
        Me.rtBody.Size = New System.Drawing.Size(300, 80)
        Me.rtBody.Visible = False
        '
        'wb1
        '
        Me.wb1.Name = "wb1"
        Me.wb1.Location = New System.Drawing.Point(314, 64)
        Me.wb1.Size = New System.Drawing.Size(300, 200)
        Me.wb1.Visible = False
        '
        'rtTesta
        '
        Me.rtTesta.Name = "rtTesta"
        Me.rtTesta.Location = New System.Drawing.Point(8, 270)
        Me.rtTesta.Size = New System.Drawing.Size(300, 80)
        Me.rtTesta.Visible = False
        '
        'rtFinale
        '
        Me.rtFinale.Name = "rtFinale"
        Me.rtFinale.Location = New System.Drawing.Point(314, 270)
        Me.rtFinale.Size = New System.Drawing.Size(300, 80)
        Me.rtFinale.Visible = False
        '
        'rtEsenzione
        '
        Me.rtEsenzione.Name = "rtEsenzione"
        Me.rtEsenzione.Location = New System.Drawing.Point(8, 356)
        Me.rtEsenzione.Size = New System.Drawing.Size(300, 80)
        Me.rtEsenzione.Visible = False
        '
        'gbRicerca
        '
        Me.gbRicerca.Name = "gbRicerca"
        Me.gbRicerca.Location = New System.Drawing.Point(40, 20)
        Me.gbRicerca.Size = New System.Drawing.Size(1000, 640)
        Me.gbRicerca.Text = ""
        Me.gbRicerca.Visible = False
        '
        'panRicerca
        '
        Me.panRicerca.Name = "panRicerca"
        Me.panRicerca.Location = New System.Drawing.Point(8, 20)
        Me.panRicerca.Size = New System.Drawing.Size(984, 440)
        Me.gbRicerca.Controls.Add(Me.panRicerca)
        '
        'Button2
        '
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(880, 596)
        Me.Button2.Size = New System.Drawing.Size(110, 36)
        Me.Button2.Text = "CHIUDI"
        Me.gbRicerca.Controls.Add(Me.Button2)
        '
        'dgRic
        '
        Me.dgRic.Name = "dgRic"
        Me.dgRic.Location = New System.Drawing.Point(6, 6)
        Me.dgRic.Size = New System.Drawing.Size(972, 380)
        Me.dgRic.AllowUserToAddRows = False
        Me.dgRic.RowHeadersVisible = False
        Me.dgRic.ReadOnly = True
        Me.panRicerca.Controls.Add(Me.dgRic)
        '
        'calendario
        '
        Me.calendario.Name = "calendario"
        Me.calendario.Location = New System.Drawing.Point(8, 8)
        Me.calendario.Size = New System.Drawing.Size(230, 165)
        Me.panParamRic.Controls.Add(Me.calendario)
        '
        'btnAnnullo
        '
        Me.btnAnnullo.Name = "btnAnnullo"
        Me.btnAnnullo.Location = New System.Drawing.Point(354, 280)
        Me.btnAnnullo.Size = New System.Drawing.Size(110, 32)
        Me.btnAnnullo.Text = "ANNULLA DOC."
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(300, 188)
        Me.Label16.Size = New System.Drawing.Size(280, 20)
        Me.Label16.Text = ""
        Me.panParamRic.Controls.Add(Me.Label16)
        '
        'txtnscontrino
        '
        Me.txtnscontrino.Name = "txtnscontrino"
        Me.txtnscontrino.Location = New System.Drawing.Point(430, 150)
        Me.txtnscontrino.Size = New System.Drawing.Size(150, 22)
        Me.panParamRic.Controls.Add(Me.txtnscontrino)
        '
        'gbElenchi
        '
        Me.gbElenchi.Name = "gbElenchi"
        Me.gbElenchi.Location = New System.Drawing.Point(40, 20)
        Me.gbElenchi.Size = New System.Drawing.Size(1000, 640)
        Me.gbElenchi.Text = ""
        Me.gbElenchi.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(8, 20)
        Me.Panel1.Size = New System.Drawing.Size(984, 570)
        Me.gbElenchi.Controls.Add(Me.Panel1)
        '
        'eledettagli
        '
        Me.eledettagli.Name = "eledettagli"
        Me.eledettagli.Location = New System.Drawing.Point(338, 0)
        Me.eledettagli.Size = New System.Drawing.Size(646, 510)
        Me.eledettagli.AllowUserToAddRows = False
        Me.eledettagli.RowHeadersVisible = False
        Me.eledettagli.ReadOnly = True
        Me.Panel1.Controls.Add(Me.eledettagli)
        '
        'btnBackelen
        '
        Me.btnBackelen.Name = "btnBackelen"
        Me.btnBackelen.Location = New System.Drawing.Point(880, 596)
        Me.btnBackelen.Size = New System.Drawing.Size(110, 36)
        Me.btnBackelen.Text = "CHIUDI"
        Me.gbElenchi.Controls.Add(Me.btnBackelen)
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(8, 26)
        Me.Label23.Size = New System.Drawing.Size(130, 20)
        Me.Label23.Text = "DESCRIZIONE"
        Me.gbAddDett.Controls.Add(Me.Label23)
        '
        'elDescr
        '
        Me.elDescr.Name = "elDescr"
        Me.elDescr.Location = New System.Drawing.Point(144, 24)
        Me.elDescr.Size = New System.Drawing.Size(460, 22)
        Me.gbAddDett.Controls.Add(Me.elDescr)
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(8, 54)
        Me.Label24.Size = New System.Drawing.Size(130, 20)
        Me.Label24.Text = "IMPORTO"
        Me.gbAddDett.Controls.Add(Me.Label24)
        '
        'elImp
        '
        Me.elImp.Name = "elImp"
        Me.elImp.Location = New System.Drawing.Point(144, 52)
        Me.elImp.Size = New System.Drawing.Size(150, 22)
        Me.gbAddDett.Controls.Add(Me.elImp)
        '
        'elQta
        '
        Me.elQta.Name = "elQta"
        Me.elQta.Location = New System.Drawing.Point(144, 80)
        Me.elQta.Size = New System.Drawing.Size(150, 22)
        Me.gbAddDett.Controls.Add(Me.elQta)
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        Me.Label26.Location = New System.Drawing.Point(8, 82)
        Me.Label26.Size = New System.Drawing.Size(130, 20)
        Me.Label26.Text = "QTA"
        Me.gbAddDett.Controls.Add(Me.Label26)
        '
        'elIva
        '
        Me.elIva.Name = "elIva"
        Me.elIva.Location = New System.Drawing.Point(364, 52)
        Me.elIva.Size = New System.Drawing.Size(240, 22)
        Me.gbAddDett.Controls.Add(Me.elIva)
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(300, 54)
        Me.Label25.Size = New System.Drawing.Size(60, 20)
        Me.Label25.Text = "IVA"
        Me.gbAddDett.Controls.Add(Me.Label25)
        '
        'btmdel
        '
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Location = New System.Drawing.Point(4, 8)
        Me.btmdel.Size = New System.Drawing.Size(104, 36)
        Me.btmdel.Text = "ELIMINA"
        Me.Panel2.Controls.Add(Me.btmdel)
        '
        'btnMod
        '
        Me.btnMod.Name = "btnMod"
        Me.btnMod.Location = New System.Drawing.Point(112, 8)
        Me.btnMod.Size = New System.Drawing.Size(104, 36)
        Me.btnMod.Text = "MODIFICA"
        Me.Panel2.Controls.Add(Me.btnMod)
        '
        'btmadd
        '
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Location = New System.Drawing.Point(220, 8)
        Me.btmadd.Size = New System.Drawing.Size(104, 36)
        Me.btmadd.Text = "AGGIUNGI"
        Me.Panel2.Controls.Add(Me.btmadd)
        '
        'btnElconf
        '
        Me.btnElconf.Name = "btnElconf"
        Me.btnElconf.Location = New System.Drawing.Point(384, 86)
        Me.btnElconf.Size = New System.Drawing.Size(110, 36)
        Me.btnElconf.Text = "CONFERMA"
        Me.gbAddDett.Controls.Add(Me.btnElconf)
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Location = New System.Drawing.Point(0, 516)
        Me.Panel3.Size = New System.Drawing.Size(330, 50)
        Me.Panel1.Controls.Add(Me.Panel3)
        '
        'btnModModello
        '
        Me.btnModModello.Name = "btnModModello"
        Me.btnModModello.Location = New System.Drawing.Point(4, 8)
        Me.btnModModello.Size = New System.Drawing.Size(104, 36)
        Me.btnModModello.Text = "RINOMINA"
        Me.Panel3.Controls.Add(Me.btnModModello)
        '
        'btnAddModello
        '
        Me.btnAddModello.Name = "btnAddModello"
        Me.btnAddModello.Location = New System.Drawing.Point(112, 8)
        Me.btnAddModello.Size = New System.Drawing.Size(104, 36)
        Me.btnAddModello.Text = "NUOVO"
        Me.Panel3.Controls.Add(Me.btnAddModello)
        '
        'btnDelModello
        '
        Me.btnDelModello.Name = "btnDelModello"
        Me.btnDelModello.Location = New System.Drawing.Point(220, 8)
        Me.btnDelModello.Size = New System.Drawing.Size(104, 36)
        Me.btnDelModello.Text = "ELIMINA"
        Me.Panel3.Controls.Add(Me.btnDelModello)
        '
        'eleModelli
        '
        Me.eleModelli.Name = "eleModelli"
        Me.eleModelli.Location = New System.Drawing.Point(0, 0)
        Me.eleModelli.Size = New System.Drawing.Size(330, 510)
        Me.eleModelli.AllowUserToAddRows = False
        Me.eleModelli.RowHeadersVisible = False
        Me.eleModelli.ReadOnly = True
        Me.Panel1.Controls.Add(Me.eleModelli)
        '
        'frmNomeModello
        '
        Me.frmNomeModello.Name = "frmNomeModello"
        Me.frmNomeModello.Location = New System.Drawing.Point(300, 200)
        Me.frmNomeModello.Size = New System.Drawing.Size(460, 110)
        Me.frmNomeModello.Text = ""
        Me.frmNomeModello.Visible = False
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(8, 26)
        Me.Label19.Size = New System.Drawing.Size(130, 20)
        Me.Label19.Text = "NOME ELENCO"
        Me.frmNomeModello.Controls.Add(Me.Label19)
        '
        'textNomeModello
        '
        Me.textNomeModello.Name = "textNomeModello"
        Me.textNomeModello.Location = New System.Drawing.Point(144, 24)
        Me.textNomeModello.Size = New System.Drawing.Size(300, 22)
        Me.frmNomeModello.Controls.Add(Me.textNomeModello)
        '
        'btnBackNome
        '
        Me.btnBackNome.Name = "btnBackNome"
        Me.btnBackNome.Location = New System.Drawing.Point(124, 64)
        Me.btnBackNome.Size = New System.Drawing.Size(110, 36)
        Me.btnBackNome.Text = "ANNULLA"
        Me.frmNomeModello.Controls.Add(Me.btnBackNome)
        '
        'BtmConfNome
        '
        Me.BtmConfNome.Name = "BtmConfNome"
        Me.BtmConfNome.Location = New System.Drawing.Point(8, 64)
        Me.BtmConfNome.Size = New System.Drawing.Size(110, 36)
        Me.BtmConfNome.Text = "CONFERMA"
        Me.frmNomeModello.Controls.Add(Me.BtmConfNome)
        '
        'dgAllelenchi
        '
        Me.dgAllelenchi.Name = "dgAllelenchi"
        Me.dgAllelenchi.Location = New System.Drawing.Point(8, 442)
        Me.dgAllelenchi.Size = New System.Drawing.Size(640, 220)
        Me.dgAllelenchi.Visible = False
        Me.dgAllelenchi.AllowUserToAddRows = False
        Me.dgAllelenchi.RowHeadersVisible = False
        Me.dgAllelenchi.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Location = New System.Drawing.Point(338, 516)
        Me.Panel2.Size = New System.Drawing.Size(340, 50)
        Me.Panel1.Controls.Add(Me.Panel2)
        '
        'gbAddDett
        '
        Me.gbAddDett.Name = "gbAddDett"
        Me.gbAddDett.Location = New System.Drawing.Point(200, 150)
        Me.gbAddDett.Size = New System.Drawing.Size(620, 130)
        Me.gbAddDett.Text = ""
        Me.gbAddDett.Visible = False
        '
        'btnElAnn
        '
        Me.btnElAnn.Name = "btnElAnn"
        Me.btnElAnn.Location = New System.Drawing.Point(498, 86)
        Me.btnElAnn.Size = New System.Drawing.Size(110, 36)
        Me.btnElAnn.Text = "ANNULLA"
        Me.gbAddDett.Controls.Add(Me.btnElAnn)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'elIvacod
        '
        Me.elIvacod.Name = "elIvacod"
        Me.elIvacod.Location = New System.Drawing.Point(240, 82)
        Me.elIvacod.Size = New System.Drawing.Size(150, 22)
        Me.elIvacod.Visible = False
        Me.gbAddDett.Controls.Add(Me.elIvacod)
        '
        'Panel4
        '
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Location = New System.Drawing.Point(0, 466)
        Me.Panel4.Size = New System.Drawing.Size(664, 50)
        Me.Panel5.Controls.Add(Me.Panel4)
        '
        'Button5
        '
        Me.Button5.Name = "Button5"
        Me.Button5.Location = New System.Drawing.Point(4, 8)
        Me.Button5.Size = New System.Drawing.Size(104, 36)
        Me.Button5.Text = "MODIFICA"
        Me.Panel4.Controls.Add(Me.Button5)
        '
        'eledettfree
        '
        Me.eledettfree.Name = "eledettfree"
        Me.eledettfree.Location = New System.Drawing.Point(0, 0)
        Me.eledettfree.Size = New System.Drawing.Size(664, 460)
        Me.eledettfree.AllowUserToAddRows = False
        Me.eledettfree.RowHeadersVisible = False
        Me.eledettfree.ReadOnly = True
        Me.Panel5.Controls.Add(Me.eledettfree)
        '
        'Button6
        '
        Me.Button6.Name = "Button6"
        Me.Button6.Location = New System.Drawing.Point(112, 8)
        Me.Button6.Size = New System.Drawing.Size(104, 36)
        Me.Button6.Text = "AGGIUNGI"
        Me.Panel4.Controls.Add(Me.Button6)
        '
        'btndeletedettfree
        '
        Me.btndeletedettfree.Name = "btndeletedettfree"
        Me.btndeletedettfree.Location = New System.Drawing.Point(220, 8)
        Me.btndeletedettfree.Size = New System.Drawing.Size(104, 36)
        Me.btndeletedettfree.Text = "ELIMINA"
        Me.Panel4.Controls.Add(Me.btndeletedettfree)
        '
        'gbdettfree
        '
        Me.gbdettfree.Name = "gbdettfree"
        Me.gbdettfree.Location = New System.Drawing.Point(200, 40)
        Me.gbdettfree.Size = New System.Drawing.Size(680, 600)
        Me.gbdettfree.Text = ""
        Me.gbdettfree.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Location = New System.Drawing.Point(8, 20)
        Me.Panel5.Size = New System.Drawing.Size(664, 520)
        Me.gbdettfree.Controls.Add(Me.Panel5)
        '
        'Button12
        '
        Me.Button12.Name = "Button12"
        Me.Button12.Location = New System.Drawing.Point(562, 548)
        Me.Button12.Size = New System.Drawing.Size(110, 36)
        Me.Button12.Text = "CHIUDI"
        Me.gbdettfree.Controls.Add(Me.Button12)
        '
        'Button9
        '
        Me.Button9.Name = "Button9"
        Me.Button9.Location = New System.Drawing.Point(238, 280)
        Me.Button9.Size = New System.Drawing.Size(110, 32)
        Me.Button9.Text = "ARCHIVIO"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Location = New System.Drawing.Point(124, 668)
        Me.RichTextBox1.Size = New System.Drawing.Size(300, 80)
        Me.RichTextBox1.Visible = False
        '
        'gbOpzioni
        '
        Me.gbOpzioni.Name = "gbOpzioni"
        Me.gbOpzioni.Location = New System.Drawing.Point(140, 20)
        Me.gbOpzioni.Size = New System.Drawing.Size(800, 640)
        Me.gbOpzioni.Text = ""
        Me.gbOpzioni.Visible = False
        '
        'panButton
        '
        Me.panButton.Name = "panButton"
        Me.panButton.Location = New System.Drawing.Point(8, 20)
        Me.panButton.Size = New System.Drawing.Size(784, 56)
        Me.gbOpzioni.Controls.Add(Me.panButton)
        '
        'btnRicercadc
        '
        Me.btnRicercadc.Name = "btnRicercadc"
        Me.btnRicercadc.Location = New System.Drawing.Point(4, 8)
        Me.btnRicercadc.Size = New System.Drawing.Size(150, 36)
        Me.btnRicercadc.Text = "RICERCA DOCUMENTI"
        Me.panButton.Controls.Add(Me.btnRicercadc)
        '
        'btnCambPassDC
        '
        Me.btnCambPassDC.Name = "btnCambPassDC"
        Me.btnCambPassDC.Location = New System.Drawing.Point(160, 8)
        Me.btnCambPassDC.Size = New System.Drawing.Size(150, 36)
        Me.btnCambPassDC.Text = "CREDENZIALI"
        Me.panButton.Controls.Add(Me.btnCambPassDC)
        '
        'btnBackOpz
        '
        Me.btnBackOpz.Name = "btnBackOpz"
        Me.btnBackOpz.Location = New System.Drawing.Point(628, 8)
        Me.btnBackOpz.Size = New System.Drawing.Size(150, 36)
        Me.btnBackOpz.Text = "INDIETRO"
        Me.panButton.Controls.Add(Me.btnBackOpz)
        '
        'btnresocon
        '
        Me.btnresocon.Name = "btnresocon"
        Me.btnresocon.Location = New System.Drawing.Point(316, 8)
        Me.btnresocon.Size = New System.Drawing.Size(150, 36)
        Me.btnresocon.Text = "RESOCONTO GIORNALIERO"
        Me.panButton.Controls.Add(Me.btnresocon)
        '
        'panpass
        '
        Me.gbOpzioni.Controls.Add(Me.panpass)
        '
        'BtmVedi
        '
        Me.BtmVedi.Name = "BtmVedi"
        Me.BtmVedi.Location = New System.Drawing.Point(640, 110)
        Me.BtmVedi.Size = New System.Drawing.Size(110, 32)
        Me.BtmVedi.Text = "VEDI"
        '
        'BtmHide
        '
        Me.BtmHide.Name = "BtmHide"
        Me.BtmHide.Location = New System.Drawing.Point(640, 110)
        Me.BtmHide.Size = New System.Drawing.Size(110, 32)
        Me.BtmHide.Text = "HIDE"
        '
        'btnSendPass
        '
        Me.btnSendPass.Name = "btnSendPass"
        Me.btnSendPass.Location = New System.Drawing.Point(600, 200)
        Me.btnSendPass.Size = New System.Drawing.Size(150, 36)
        Me.btnSendPass.Text = "CAMBIA PASSWORD"
        Me.panpass.Controls.Add(Me.btnSendPass)
        '
        'btnDatiFisc
        '
        Me.btnDatiFisc.Name = "btnDatiFisc"
        Me.btnDatiFisc.Location = New System.Drawing.Point(472, 8)
        Me.btnDatiFisc.Size = New System.Drawing.Size(150, 36)
        Me.btnDatiFisc.Text = "DATI FISCALI"
        Me.panButton.Controls.Add(Me.btnDatiFisc)
        '
        'gridAutos
        '
        Me.gridAutos.Name = "gridAutos"
        Me.gridAutos.Location = New System.Drawing.Point(8, 754)
        Me.gridAutos.Size = New System.Drawing.Size(640, 220)
        Me.gridAutos.Visible = False
        Me.gridAutos.AllowUserToAddRows = False
        Me.gridAutos.RowHeadersVisible = False
        Me.gridAutos.ReadOnly = True
        '
        'panParamRic
        '
        Me.panParamRic.Name = "panParamRic"
        Me.panParamRic.Location = New System.Drawing.Point(16, 110)
        Me.panParamRic.Size = New System.Drawing.Size(763, 440)
        Me.panParamRic.Visible = False
        Me.gbOpzioni.Controls.Add(Me.panParamRic)
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.Location = New System.Drawing.Point(300, 8)
        Me.Label37.Size = New System.Drawing.Size(126, 20)
        Me.Label37.Text = "AUTOSCUOLA"
        Me.panParamRic.Controls.Add(Me.Label37)
        '
        'BtnSendRic
        '
        Me.BtnSendRic.Name = "BtnSendRic"
        Me.BtnSendRic.Location = New System.Drawing.Point(622, 560)
        Me.BtnSendRic.Size = New System.Drawing.Size(170, 40)
        Me.BtnSendRic.Text = "INVIA RICHIESTA"
        Me.gbOpzioni.Controls.Add(Me.BtnSendRic)
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.Location = New System.Drawing.Point(300, 80)
        Me.Label31.Size = New System.Drawing.Size(126, 20)
        Me.Label31.Text = "DAL"
        Me.panParamRic.Controls.Add(Me.Label31)
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Location = New System.Drawing.Point(300, 116)
        Me.Label32.Size = New System.Drawing.Size(126, 20)
        Me.Label32.Text = "AL"
        Me.panParamRic.Controls.Add(Me.Label32)
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Location = New System.Drawing.Point(300, 44)
        Me.Label34.Size = New System.Drawing.Size(126, 20)
        Me.Label34.Text = "DATA SINGOLA"
        Me.panParamRic.Controls.Add(Me.Label34)
        '
        'Label35
        '
        Me.Label35.Name = "Label35"
        Me.Label35.Location = New System.Drawing.Point(300, 152)
        Me.Label35.Size = New System.Drawing.Size(126, 20)
        Me.Label35.Text = "N. DOCUMENTO"
        Me.panParamRic.Controls.Add(Me.Label35)
        '
        'autosR
        '
        Me.autosR.Name = "autosR"
        Me.autosR.Location = New System.Drawing.Point(430, 6)
        Me.autosR.Size = New System.Drawing.Size(150, 22)
        Me.panParamRic.Controls.Add(Me.autosR)
        '
        'Label36
        '
        Me.panpass.Controls.Add(Me.Label36)
        '
        'ricDal
        '
        Me.ricDal.Name = "ricDal"
        Me.ricDal.Location = New System.Drawing.Point(430, 78)
        Me.ricDal.Size = New System.Drawing.Size(130, 24)
        Me.panParamRic.Controls.Add(Me.ricDal)
        '
        'ricAl
        '
        Me.ricAl.Name = "ricAl"
        Me.ricAl.Location = New System.Drawing.Point(430, 114)
        Me.ricAl.Size = New System.Drawing.Size(130, 24)
        Me.panParamRic.Controls.Add(Me.ricAl)
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Location = New System.Drawing.Point(8, 980)
        Me.RichTextBox2.Size = New System.Drawing.Size(300, 80)
        Me.RichTextBox2.Visible = False
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(8, 240)
        Me.Label11.Size = New System.Drawing.Size(280, 20)
        Me.Label11.Text = ""
        Me.panParamRic.Controls.Add(Me.Label11)
        '
        'ricSing
        '
        Me.ricSing.Name = "ricSing"
        Me.ricSing.Location = New System.Drawing.Point(430, 42)
        Me.ricSing.Size = New System.Drawing.Size(130, 24)
        Me.panParamRic.Controls.Add(Me.ricSing)
        '
        'panResocon
        '
        Me.panResocon.Name = "panResocon"
        Me.panResocon.Location = New System.Drawing.Point(16, 110)
        Me.panResocon.Size = New System.Drawing.Size(763, 440)
        Me.panResocon.Visible = False
        Me.gbOpzioni.Controls.Add(Me.panResocon)
        '
        'ricsing2
        '
        Me.ricsing2.Name = "ricsing2"
        Me.ricsing2.Location = New System.Drawing.Point(430, 42)
        Me.ricsing2.Size = New System.Drawing.Size(130, 24)
        Me.panResocon.Controls.Add(Me.ricsing2)
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(300, 44)
        Me.Label12.Size = New System.Drawing.Size(126, 20)
        Me.Label12.Text = "DATA"
        Me.panResocon.Controls.Add(Me.Label12)
        '
        'calendario2
        '
        Me.calendario2.Name = "calendario2"
        Me.calendario2.Location = New System.Drawing.Point(8, 8)
        Me.calendario2.Size = New System.Drawing.Size(230, 165)
        Me.panResocon.Controls.Add(Me.calendario2)
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(300, 80)
        Me.Label13.Size = New System.Drawing.Size(280, 20)
        Me.Label13.Text = ""
        Me.panResocon.Controls.Add(Me.Label13)
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.Location = New System.Drawing.Point(300, 8)
        Me.Label40.Size = New System.Drawing.Size(126, 20)
        Me.Label40.Text = "AUTOSCUOLA"
        Me.panResocon.Controls.Add(Me.Label40)
        '
        'autresocon
        '
        Me.autresocon.Name = "autresocon"
        Me.autresocon.Location = New System.Drawing.Point(430, 6)
        Me.autresocon.Size = New System.Drawing.Size(150, 22)
        Me.panResocon.Controls.Add(Me.autresocon)
        '
        'labRicerca
        '
        Me.labRicerca.Name = "labRicerca"
        Me.labRicerca.Location = New System.Drawing.Point(16, 84)
        Me.labRicerca.Size = New System.Drawing.Size(500, 20)
        Me.labRicerca.Text = "RICERCA AdE"
        Me.gbOpzioni.Controls.Add(Me.labRicerca)
        '
        'dalArc
        '
        Me.dalArc.Name = "dalArc"
        Me.dalArc.Location = New System.Drawing.Point(50, 6)
        Me.dalArc.Size = New System.Drawing.Size(130, 24)
        Me.panArch.Controls.Add(Me.dalArc)
        '
        'alArc
        '
        Me.alArc.Name = "alArc"
        Me.alArc.Location = New System.Drawing.Point(224, 6)
        Me.alArc.Size = New System.Drawing.Size(130, 24)
        Me.panArch.Controls.Add(Me.alArc)
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(6, 8)
        Me.Label33.Size = New System.Drawing.Size(40, 20)
        Me.Label33.Text = "DAL"
        Me.panArch.Controls.Add(Me.Label33)
        '
        'Label45
        '
        Me.Label45.Name = "Label45"
        Me.Label45.Location = New System.Drawing.Point(190, 8)
        Me.Label45.Size = New System.Drawing.Size(30, 20)
        Me.Label45.Text = "AL"
        Me.panArch.Controls.Add(Me.Label45)
        '
        'Label47
        '
        Me.Label47.Name = "Label47"
        Me.Label47.Location = New System.Drawing.Point(370, 8)
        Me.Label47.Size = New System.Drawing.Size(110, 20)
        Me.Label47.Text = "AUTOSCUOLA"
        Me.panArch.Controls.Add(Me.Label47)
        '
        'cbAutArc
        '
        Me.cbAutArc.Name = "cbAutArc"
        Me.cbAutArc.Location = New System.Drawing.Point(484, 6)
        Me.cbAutArc.Size = New System.Drawing.Size(150, 22)
        Me.panArch.Controls.Add(Me.cbAutArc)
        '
        'txtndocArc
        '
        Me.txtndocArc.Name = "txtndocArc"
        Me.txtndocArc.Location = New System.Drawing.Point(130, 42)
        Me.txtndocArc.Size = New System.Drawing.Size(150, 22)
        Me.panArch.Controls.Add(Me.txtndocArc)
        '
        'Label46
        '
        Me.Label46.Name = "Label46"
        Me.Label46.Location = New System.Drawing.Point(6, 44)
        Me.Label46.Size = New System.Drawing.Size(120, 20)
        Me.Label46.Text = "N. DOCUMENTO"
        Me.panArch.Controls.Add(Me.Label46)
        '
        'Button4
        '
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(300, 40)
        Me.Button4.Size = New System.Drawing.Size(110, 32)
        Me.Button4.Text = "CERCA"
        Me.panArch.Controls.Add(Me.Button4)
        '
        'panArch
        '
        Me.panArch.Name = "panArch"
        Me.panArch.Location = New System.Drawing.Point(8, 466)
        Me.panArch.Size = New System.Drawing.Size(984, 120)
        Me.panArch.Visible = False
        Me.gbRicerca.Controls.Add(Me.panArch)
        '
        'labRicCass
        '
        Me.labRicCass.Name = "labRicCass"
        Me.labRicCass.Location = New System.Drawing.Point(8, 466)
        Me.labRicCass.Size = New System.Drawing.Size(400, 20)
        Me.labRicCass.Text = "ARCHIVIO DOCUMENTI"
        Me.gbRicerca.Controls.Add(Me.labRicCass)
        '
        'Button8
        '
        Me.Button8.Name = "Button8"
        Me.Button8.Location = New System.Drawing.Point(6, 394)
        Me.Button8.Size = New System.Drawing.Size(140, 36)
        Me.Button8.Text = "STAMPA ELENCO"
        Me.panRicerca.Controls.Add(Me.Button8)
        '
        'dgDett columns
        '
        Me.dgidDett.Name = "dgidDett"
        Me.dgidDett.HeaderText = "ID"
        Me.dgDescrDett.Name = "dgDescrDett"
        Me.dgDescrDett.HeaderText = "DESCRIZIONE"
        Me.dgqtaDett.Name = "dgqtaDett"
        Me.dgqtaDett.HeaderText = "QTA"
        Me.dgImpDett.Name = "dgImpDett"
        Me.dgImpDett.HeaderText = "IMPORTO"
        Me.dgIvaDett.Name = "dgIvaDett"
        Me.dgIvaDett.HeaderText = "IVA"
        Me.dgTotDett.Name = "dgTotDett"
        Me.dgTotDett.HeaderText = "TOTALE"
        Me.dgIvaScoDett.Name = "dgIvaScoDett"
        Me.dgIvaScoDett.HeaderText = "COD. IVA"
        Me.dgDett.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgidDett, Me.dgDescrDett, Me.dgqtaDett, Me.dgImpDett, Me.dgIvaDett, Me.dgTotDett, Me.dgIvaScoDett})
        '
        'eleModelli columns
        '
        Me.elenomemodello.Name = "elenomemodello"
        Me.elenomemodello.HeaderText = "ELENCO"
        Me.elenomemodello.DataPropertyName = "nome"
        Me.elecodmodello.Name = "elecodmodello"
        Me.elecodmodello.HeaderText = "ID"
        Me.elecodmodello.DataPropertyName = "idprecomp"
        Me.eleModelli.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.elenomemodello, Me.elecodmodello})
        '
        'eledettagli columns
        '
        Me.eledettiddett.Name = "eledettiddett"
        Me.eledettiddett.HeaderText = "eledettiddett"
        Me.eledettiddett.DataPropertyName = "iddettprecom"
        Me.eleidmodello.Name = "eleidmodello"
        Me.eleidmodello.HeaderText = "eleidmodello"
        Me.eleidmodello.DataPropertyName = "precomp_idprecomp"
        Me.eledettqta.Name = "eledettqta"
        Me.eledettqta.HeaderText = "QTA"
        Me.eledettqta.DataPropertyName = "qta"
        Me.eledettdescr.Name = "eledettdescr"
        Me.eledettdescr.HeaderText = "DESCRIZIONE"
        Me.eledettdescr.DataPropertyName = "descr"
        Me.eledettimpo.Name = "eledettimpo"
        Me.eledettimpo.HeaderText = "IMPORTO"
        Me.eledettimpo.DataPropertyName = "importo"
        Me.eledettiva.Name = "eledettiva"
        Me.eledettiva.HeaderText = "IVA"
        Me.eledettiva.DataPropertyName = "iva"
        Me.eledetttot.Name = "eledetttot"
        Me.eledetttot.HeaderText = "TOTALE"
        Me.eledetttot.DataPropertyName = "totale"
        Me.eledettagli.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eledettiddett, Me.eleidmodello, Me.eledettqta, Me.eledettdescr, Me.eledettimpo, Me.eledettiva, Me.eledetttot})
        '
        'eledettfree columns
        '
        Me.eledettfreeid.Name = "eledettfreeid"
        Me.eledettfreeid.HeaderText = "eledettfreeid"
        Me.eledettfreeid.DataPropertyName = "iddettfree"
        Me.eledettfreedescr.Name = "eledettfreedescr"
        Me.eledettfreedescr.HeaderText = "DESCRIZIONE"
        Me.eledettfreedescr.DataPropertyName = "descr"
        Me.eledettfreeimpo.Name = "eledettfreeimpo"
        Me.eledettfreeimpo.HeaderText = "IMPORTO"
        Me.eledettfreeimpo.DataPropertyName = "importo"
        Me.eledettfreeiva.Name = "eledettfreeiva"
        Me.eledettfreeiva.HeaderText = "IVA"
        Me.eledettfreeiva.DataPropertyName = "iva"
        Me.eledettfree.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eledettfreeid, Me.eledettfreedescr, Me.eledettfreeimpo, Me.eledettfreeiva})
        '
        'dgRic columns
        '
        Me.ricScAut.Name = "ricScAut"
        Me.ricScAut.HeaderText = "AUT."
        Me.ricScAut.DataPropertyName = "codaut"
        Me.ricScData.Name = "ricScData"
        Me.ricScData.HeaderText = "DATA"
        Me.ricScData.DataPropertyName = "dataoraade"
        Me.ricScIdscontrino.Name = "ricScIdscontrino"
        Me.ricScIdscontrino.HeaderText = "ID"
        Me.ricScIdscontrino.DataPropertyName = "idscontrino"
        Me.ricsconsco.Name = "ricsconsco"
        Me.ricsconsco.HeaderText = "N. DOC."
        Me.ricsconsco.DataPropertyName = "prograde"
        Me.RicScoTipo.Name = "RicScoTipo"
        Me.RicScoTipo.HeaderText = "TIPO"
        Me.RicScoTipo.DataPropertyName = "tiposco"
        Me.RicScoTotale.Name = "RicScoTotale"
        Me.RicScoTotale.HeaderText = "TOTALE"
        Me.RicScoTotale.DataPropertyName = "totscon"
        Me.ricscostato.Name = "ricscostato"
        Me.ricscostato.HeaderText = "STATO"
        Me.ricscostato.DataPropertyName = "status"
        Me.ricscotp.Name = "ricscotp"
        Me.ricscotp.HeaderText = "PAG."
        Me.ricscotp.DataPropertyName = "tippag"
        Me.ricscoop.Name = "ricscoop"
        Me.ricscoop.HeaderText = "OPERATORE"
        Me.ricscoop.DataPropertyName = "nome"
        Me.ricscoRifermento.Name = "ricscoRifermento"
        Me.ricscoRifermento.HeaderText = "RIF."
        Me.ricscoRifermento.DataPropertyName = "riferimento"
        Me.ricScDatarif.Name = "ricScDatarif"
        Me.ricScDatarif.HeaderText = "DATA RIF."
        Me.ricScDatarif.DataPropertyName = "datariferim"
        Me.dgRic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ricScAut, Me.ricScData, Me.ricScIdscontrino, Me.ricsconsco, Me.RicScoTipo, Me.RicScoTotale, Me.ricscostato, Me.ricscotp, Me.ricscoop, Me.ricscoRifermento, Me.ricScDatarif})
        '
        'receipt e-mail/print templates (placeholders read by btnEmail_Click and btnPrint_Click)
        '
        Me.rtTesta.Text = "<html><body style=""font-family:Courier New;font-size:12px""><center><b>xxdenominazionexx</b><br>xxindirizzoxx<br>xxcapcittaprovxx<br>xxtelefonoxx-&nbsp;xxindirizzoemailxx<br>xxpartitaivaxx<br><br><b>DOCUMENTO&nbsp;COMMERCIALE<br>di&nbsp;vendita&nbsp;o&nbsp;prestazione</b><br>annullamentoscontrinoDocumento&nbsp;di&nbsp;riferimento:&nbsp;xxxnumeroedatariferimentoxxxfineannullamento</center><table width=""100%""><tr><td>DESCRIZIONE</td><td>IVA</td><td align=""right"">Prezzo(€)</td></tr>"
        Me.rtBody.Text = "<tr><td>xxdettagliosingoloxx<br>xxqtaxx-xximportosingoloxx</td><td>xxivaxx</td><td align=""right"">xximportodettaglioxx</td></tr>"
        Me.rtEsenzione.Text = "<tr><td colspan=""3"">xxesenzionexx</td></tr>"
        Me.rtFinale.Text = "</table><hr><table width=""100%""><tr><td><b>TOTALE COMPLESSIVO</b></td><td align=""right""><b>xxtotalecomplessivoxx</b></td></tr><tr><td>di cui IVA</td><td align=""right"">xximportoivaxx</td></tr><tr><td>Pagamento xxpagamentoxx</td><td align=""right"">xximportopagamentoxx</td></tr><tr><td>Importo pagato</td><td align=""right"">xximportopagatoxx</td></tr></table><br><center>xxdataoraxx<br>DOCUMENTO N. xxnumerodocumentoxx<br>iniziolotteriaCodice&nbsp;lotteriafinelotteria</center></body></html>"
        Me.dgidDett.Visible = False
        Me.elecodmodello.Visible = False
        Me.eledettiddett.Visible = False
        Me.eleidmodello.Visible = False
        Me.eledettfreeid.Visible = False
        Me.ricScIdscontrino.Visible = False
    End Sub

End Class
