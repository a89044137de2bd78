' InitializeComponentPart4 of pagoPA: the correspondence, balance, mission and exam-outcome
' panels and the search result grid, which no other designer part sets up.
Partial Class pagoPA
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'labAutos
        '
        Me.GbMission.Controls.Add(Me.labAutos)
        '
        'Button7
        '
        Me.Panel9.Controls.Add(Me.Button7)
        '
        'Button9
        '
        Me.Panel10.Controls.Add(Me.Button9)
        '
        'btnBackMiss
        '
        Me.GbMission.Controls.Add(Me.btnBackMiss)
        '
        'btnConfMiss
        '
        Me.GbMission.Controls.Add(Me.btnConfMiss)
        '
        'gbCorrispondenze
        '
        Me.gbCorrispondenze.Name = "gbCorrispondenze"
        Me.gbCorrispondenze.Location = New System.Drawing.Point(40, 40)
        Me.gbCorrispondenze.Size = New System.Drawing.Size(700, 420)
        Me.gbCorrispondenze.Text = ""
        Me.gbCorrispondenze.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Location = New System.Drawing.Point(8, 26)
        Me.Panel9.Size = New System.Drawing.Size(660, 300)
        Me.gbCorrispondenze.Controls.Add(Me.Panel9)
        '
        'dgCorrisp
        '
        Me.dgCorrisp.Name = "dgCorrisp"
        Me.dgCorrisp.Location = New System.Drawing.Point(8, 26)
        Me.dgCorrisp.Size = New System.Drawing.Size(640, 220)
        Me.dgCorrisp.AllowUserToAddRows = False
        Me.dgCorrisp.RowHeadersVisible = False
        Me.dgCorrisp.ReadOnly = True
        Me.Panel9.Controls.Add(Me.dgCorrisp)
        '
        'txtImporti
        '
        Me.txtImporti.Name = "txtImporti"
        Me.txtImporti.Location = New System.Drawing.Point(8, 252)
        Me.txtImporti.Size = New System.Drawing.Size(150, 22)
        Me.Panel9.Controls.Add(Me.txtImporti)
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(164, 252)
        Me.Label17.Size = New System.Drawing.Size(130, 20)
        Me.Label17.Text = "IMPORTI"
        Me.Panel9.Controls.Add(Me.Label17)
        '
        'txtCodTar
        '
        Me.txtCodTar.Name = "txtCodTar"
        Me.txtCodTar.Location = New System.Drawing.Point(300, 252)
        Me.txtCodTar.Size = New System.Drawing.Size(150, 22)
        Me.Panel9.Controls.Add(Me.txtCodTar)
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(456, 252)
        Me.Label10.Size = New System.Drawing.Size(130, 20)
        Me.Label10.Text = "CODICE TARIFFA"
        Me.Panel9.Controls.Add(Me.Label10)
        '
        'Panel10
        '
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Location = New System.Drawing.Point(8, 26)
        Me.Panel10.Size = New System.Drawing.Size(660, 300)
        Me.gbsaldo.Controls.Add(Me.Panel10)
        '
        'dgsaldo
        '
        Me.dgsaldo.Name = "dgsaldo"
        Me.dgsaldo.Location = New System.Drawing.Point(8, 26)
        Me.dgsaldo.Size = New System.Drawing.Size(640, 220)
        Me.dgsaldo.AllowUserToAddRows = False
        Me.dgsaldo.RowHeadersVisible = False
        Me.dgsaldo.ReadOnly = True
        Me.Panel10.Controls.Add(Me.dgsaldo)
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.Location = New System.Drawing.Point(8, 252)
        Me.Label40.Size = New System.Drawing.Size(130, 20)
        Me.Label40.Text = "SALDO COMPLETO"
        Me.Panel10.Controls.Add(Me.Label40)
        '
        'gbsaldo
        '
        Me.gbsaldo.Name = "gbsaldo"
        Me.gbsaldo.Location = New System.Drawing.Point(40, 40)
        Me.gbsaldo.Size = New System.Drawing.Size(700, 420)
        Me.gbsaldo.Text = ""
        Me.gbsaldo.Visible = False
        '
        'GbMission
        '
        Me.GbMission.Name = "GbMission"
        Me.GbMission.Location = New System.Drawing.Point(40, 40)
        Me.GbMission.Size = New System.Drawing.Size(700, 420)
        Me.GbMission.Text = ""
        Me.GbMission.Visible = False
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Location = New System.Drawing.Point(8, 26)
        Me.Label33.Size = New System.Drawing.Size(130, 20)
        Me.Label33.Text = "CAUSALE"
        Me.GbMission.Controls.Add(Me.Label33)
        '
        'txtEsamin
        '
        Me.txtEsamin.Name = "txtEsamin"
        Me.txtEsamin.Location = New System.Drawing.Point(144, 26)
        Me.txtEsamin.Size = New System.Drawing.Size(150, 22)
        Me.GbMission.Controls.Add(Me.txtEsamin)
        '
        'gbEsitoEP
        '
        Me.gbEsitoEP.Name = "gbEsitoEP"
        Me.gbEsitoEP.Location = New System.Drawing.Point(40, 40)
        Me.gbEsitoEP.Size = New System.Drawing.Size(700, 420)
        Me.gbEsitoEP.Text = ""
        Me.gbEsitoEP.Visible = False
        '
        'Panel11
        '
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Location = New System.Drawing.Point(8, 26)
        Me.Panel11.Size = New System.Drawing.Size(660, 300)
        Me.gbEsitoEP.Controls.Add(Me.Panel11)
        '
        'Button18
        '
        Me.Button18.Name = "Button18"
        Me.Button18.Location = New System.Drawing.Point(8, 26)
        Me.Button18.Size = New System.Drawing.Size(110, 32)
        Me.Button18.Text = "CHIUDI"
        Me.Panel11.Controls.Add(Me.Button18)
        '
        'dgEsPa
        '
        Me.dgEsPa.Name = "dgEsPa"
        Me.dgEsPa.Location = New System.Drawing.Point(8, 64)
        Me.dgEsPa.Size = New System.Drawing.Size(640, 220)
        Me.dgEsPa.AllowUserToAddRows = False
        Me.dgEsPa.RowHeadersVisible = False
        Me.dgEsPa.ReadOnly = True
        Me.Panel11.Controls.Add(Me.dgEsPa)
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.Location = New System.Drawing.Point(8, 290)
        Me.Label42.Size = New System.Drawing.Size(130, 20)
        Me.Label42.Text = "ESITI ESAMI"
        Me.Panel11.Controls.Add(Me.Label42)
        '
        'dgCorrisp columns
        '
        Me.dgCorrispTarif.Name = "dgCorrispTarif"
        Me.dgCorrispTarif.HeaderText = "TARIFFARIO"
        Me.dgCorrispTrib.Name = "dgCorrispTrib"
        Me.dgCorrispTrib.HeaderText = "TRIBUTO"
        Me.dgCorrisp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgCorrispTarif, Me.dgCorrispTrib})
        '
        'dgsaldo columns
        '
        Me.dgSalTariffario.Name = "dgSalTariffario"
        Me.dgSalTariffario.HeaderText = "TARIFFARIO"
        Me.dgSalcodice.Name = "dgSalcodice"
        Me.dgSalcodice.HeaderText = "CODICE"
        Me.dgSalTributo.Name = "dgSalTributo"
        Me.dgSalTributo.HeaderText = "TRIBUTO"
        Me.dgSalQuanti.Name = "dgSalQuanti"
        Me.dgSalQuanti.HeaderText = "QUANTITA"
        Me.dgSalAbb.Name = "dgSalAbb"
        Me.dgSalAbb.HeaderText = "ABBINATI"
        Me.dgSalLib.Name = "dgSalLib"
        Me.dgSalLib.HeaderText = "LIBERI"
        Me.dgsaldo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgSalTariffario, Me.dgSalcodice, Me.dgSalTributo, Me.dgSalQuanti, Me.dgSalAbb, Me.dgSalLib})
        '
        'dgEsPa columns
        '
        Me.dgEsPaNom.Name = "dgEsPaNom"
        Me.dgEsPaNom.HeaderText = "NOMINATIVO"
        Me.dgEsPaDatn.Name = "dgEsPaDatn"
        Me.dgEsPaDatn.HeaderText = "DATA NASCITA"
        Me.dgEsPaIscr.Name = "dgEsPaIscr"
        Me.dgEsPaIscr.HeaderText = "ISCRIZIONE"
        Me.dgEsPaDatI.Name = "dgEsPaDatI"
        Me.dgEsPaDatI.HeaderText = "DATA ISCR."
        Me.dgEsPa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgEsPaNom, Me.dgEsPaDatn, Me.dgEsPaIscr, Me.dgEsPaDatI})
        '
        'dgRisult columns
        '
        Me.dgrN.Name = "dgrN"
        Me.dgrN.HeaderText = "N."
        Me.dgRidCarr.Name = "dgRidCarr"
        Me.dgRidCarr.HeaderText = "CARRELLO"
        Me.dgrIdrich.Name = "dgrIdrich"
        Me.dgrIdrich.HeaderText = "RICHIESTA"
        Me.dgRdatacreaz.Name = "dgRdatacreaz"
        Me.dgRdatacreaz.HeaderText = "DATA"
        Me.dgrTrib.Name = "dgrTrib"
        Me.dgrTrib.HeaderText = "TRIBUTO"
        Me.dgrStato.Name = "dgrStato"
        Me.dgrStato.HeaderText = "STATO"
        Me.dgrAbb.Name = "dgrAbb"
        Me.dgrAbb.HeaderText = "ABB."
        Me.dgrUrg.Name = "dgrUrg"
        Me.dgrUrg.HeaderText = "URG."
        Me.dgrCum.Name = "dgrCum"
        Me.dgrCum.HeaderText = "CUM."
        Me.dgrEse.Name = "dgrEse"
        Me.dgrEse.HeaderText = "ESE."
        Me.dgrPagatore.Name = "dgrPagatore"
        Me.dgrPagatore.HeaderText = "PAGATORE"
        Me.dgrEstPagam.Name = "dgrEstPagam"
        Me.dgrEstPagam.HeaderText = "ESTREMI PAG."
        Me.dgRidCarr.DataPropertyName = "idcarr"
        Me.dgrIdrich.DataPropertyName = "idrich"
        Me.dgRdatacreaz.DataPropertyName = "datac"
        Me.dgrTrib.DataPropertyName = "trib"
        Me.dgrStato.DataPropertyName = "stato"
        Me.dgrAbb.DataPropertyName = "abb"
        Me.dgrUrg.DataPropertyName = "urg"
        Me.dgrCum.DataPropertyName = "cum"
        Me.dgrEse.DataPropertyName = "ese"
        Me.dgrPagatore.DataPropertyName = "pagatore"
        Me.dgrEstPagam.DataPropertyName = "espag"
        Me.dgRisult.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgrN, Me.dgRidCarr, Me.dgrIdrich, Me.dgRdatacreaz, Me.dgrTrib, Me.dgrStato, Me.dgrAbb, Me.dgrUrg, Me.dgrCum, Me.dgrEse, Me.dgrPagatore, Me.dgrEstPagam})
    End Sub

End Class
