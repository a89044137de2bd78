Partial Class dettaglio
    Inherits System.Windows.Forms.Form

    ' Layout of the panel "base" and of the request groups shown one at a time by the readers
    ' (GroupCert, groupRIN, GroupDup with pandup/panconv), plus the check boxes CBpC1, CBpD1, CBpD
    ' and CBrC of PanAbilit.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'CBpC1
        '
        Me.CBpC1.BackColor = System.Drawing.Color.Transparent
        Me.CBpC1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpC1.Location = New System.Drawing.Point(180, 177)
        Me.CBpC1.Name = "CBpC1"
        Me.CBpC1.Size = New System.Drawing.Size(33, 22)
        Me.CBpC1.TabIndex = 61
        Me.CBpC1.Tag = "6"
        Me.CBpC1.UseVisualStyleBackColor = False
        '
        'CBpD1
        '
        Me.CBpD1.BackColor = System.Drawing.Color.Transparent
        Me.CBpD1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD1.Location = New System.Drawing.Point(180, 225)
        Me.CBpD1.Name = "CBpD1"
        Me.CBpD1.Size = New System.Drawing.Size(33, 22)
        Me.CBpD1.TabIndex = 81
        Me.CBpD1.Tag = "8"
        Me.CBpD1.UseVisualStyleBackColor = False
        '
        'CBpD
        '
        Me.CBpD.BackColor = System.Drawing.Color.Transparent
        Me.CBpD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBpD.Location = New System.Drawing.Point(180, 249)
        Me.CBpD.Name = "CBpD"
        Me.CBpD.Size = New System.Drawing.Size(33, 22)
        Me.CBpD.TabIndex = 91
        Me.CBpD.Tag = "9"
        Me.CBpD.UseVisualStyleBackColor = False
        '
        'CBrC
        '
        Me.CBrC.BackColor = System.Drawing.Color.Transparent
        Me.CBrC.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBrC.Location = New System.Drawing.Point(121, 201)
        Me.CBrC.Name = "CBrC"
        Me.CBrC.Size = New System.Drawing.Size(34, 22)
        Me.CBrC.TabIndex = 70
        Me.CBrC.Tag = "7"
        Me.CBrC.UseVisualStyleBackColor = False
        Me.base.Controls.Add(Me.gAutProt)
        Me.base.Controls.Add(Me.gAnagr)
        Me.base.Controls.Add(Me.GroupInt)
        Me.base.Controls.Add(Me.GroupPatCQC)
        Me.base.Controls.Add(Me.gMedico)
        Me.base.Controls.Add(Me.BtnAcquisisci)
        Me.base.Controls.Add(Me.btnProt)
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.Navy
        Me.base.Location = New System.Drawing.Point(0, 0)
        Me.base.Name = "base"
        Me.base.Size = New System.Drawing.Size(1150, 711)
        Me.base.TabIndex = 0
        Me.base.Controls.Add(Me.GroupCert)
        '
        'GroupCert
        '
        Me.GroupCert.BackColor = System.Drawing.Color.Navy
        Me.GroupCert.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCert.ForeColor = System.Drawing.Color.Yellow
        Me.GroupCert.Location = New System.Drawing.Point(12, 307)
        Me.GroupCert.Name = "GroupCert"
        Me.GroupCert.Size = New System.Drawing.Size(1127, 140)
        Me.GroupCert.TabIndex = 201
        Me.GroupCert.TabStop = False
        Me.GroupCert.Text = " Dati Certificato Medico "
        Me.GroupCert.Visible = False
        Me.GroupCert.Controls.Add(Me.Label36)
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(16, 13)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(126, 17)
        Me.Label36.TabIndex = 202
        Me.Label36.Text = "PAT. RICHIESTA"
        Me.GroupCert.Controls.Add(Me.cmPatrich)
        '
        'cmPatrich
        '
        Me.cmPatrich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmPatrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmPatrich.ReadOnly = True
        Me.cmPatrich.Location = New System.Drawing.Point(16, 30)
        Me.cmPatrich.Name = "cmPatrich"
        Me.cmPatrich.Size = New System.Drawing.Size(120, 25)
        Me.cmPatrich.TabIndex = 203
        Me.GroupCert.Controls.Add(Me.Label43)
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(150, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(171, 17)
        Me.Label43.TabIndex = 204
        Me.Label43.Text = "ABILITAZ. POSSEDUTE"
        Me.GroupCert.Controls.Add(Me.cmAbiposs)
        '
        'cmAbiposs
        '
        Me.cmAbiposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmAbiposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmAbiposs.ReadOnly = True
        Me.cmAbiposs.Location = New System.Drawing.Point(150, 30)
        Me.cmAbiposs.Name = "cmAbiposs"
        Me.cmAbiposs.Size = New System.Drawing.Size(150, 25)
        Me.cmAbiposs.TabIndex = 205
        Me.GroupCert.Controls.Add(Me.Label49)
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(315, 13)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 17)
        Me.Label49.TabIndex = 206
        Me.Label49.Text = "N. PATENTE"
        Me.GroupCert.Controls.Add(Me.cmPatposs)
        '
        'cmPatposs
        '
        Me.cmPatposs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmPatposs.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmPatposs.ReadOnly = True
        Me.cmPatposs.Location = New System.Drawing.Point(315, 30)
        Me.cmPatposs.Name = "cmPatposs"
        Me.cmPatposs.Size = New System.Drawing.Size(150, 25)
        Me.cmPatposs.TabIndex = 207
        Me.GroupCert.Controls.Add(Me.Label55)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(480, 13)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(99, 17)
        Me.Label55.TabIndex = 208
        Me.Label55.Text = "ANNOTAZIONI"
        Me.GroupCert.Controls.Add(Me.cmann1)
        '
        'cmann1
        '
        Me.cmann1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmann1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmann1.ReadOnly = True
        Me.cmann1.Location = New System.Drawing.Point(480, 30)
        Me.cmann1.Name = "cmann1"
        Me.cmann1.Size = New System.Drawing.Size(60, 25)
        Me.cmann1.TabIndex = 209
        Me.GroupCert.Controls.Add(Me.cmann2)
        '
        'cmann2
        '
        Me.cmann2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmann2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmann2.ReadOnly = True
        Me.cmann2.Location = New System.Drawing.Point(546, 30)
        Me.cmann2.Name = "cmann2"
        Me.cmann2.Size = New System.Drawing.Size(60, 25)
        Me.cmann2.TabIndex = 210
        Me.GroupCert.Controls.Add(Me.cmann3)
        '
        'cmann3
        '
        Me.cmann3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmann3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmann3.ReadOnly = True
        Me.cmann3.Location = New System.Drawing.Point(612, 30)
        Me.cmann3.Name = "cmann3"
        Me.cmann3.Size = New System.Drawing.Size(60, 25)
        Me.cmann3.TabIndex = 211
        Me.GroupCert.Controls.Add(Me.cmann4)
        '
        'cmann4
        '
        Me.cmann4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmann4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmann4.ReadOnly = True
        Me.cmann4.Location = New System.Drawing.Point(678, 30)
        Me.cmann4.Name = "cmann4"
        Me.cmann4.Size = New System.Drawing.Size(60, 25)
        Me.cmann4.TabIndex = 212
        Me.GroupCert.Controls.Add(Me.cmann5)
        '
        'cmann5
        '
        Me.cmann5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmann5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmann5.ReadOnly = True
        Me.cmann5.Location = New System.Drawing.Point(744, 30)
        Me.cmann5.Name = "cmann5"
        Me.cmann5.Size = New System.Drawing.Size(60, 25)
        Me.cmann5.TabIndex = 213
        Me.GroupCert.Controls.Add(Me.Label56)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(830, 13)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(144, 17)
        Me.Label56.TabIndex = 214
        Me.Label56.Text = "LOCALITA' VISITA"
        Me.GroupCert.Controls.Add(Me.cmLocvisita)
        '
        'cmLocvisita
        '
        Me.cmLocvisita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmLocvisita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmLocvisita.ReadOnly = True
        Me.cmLocvisita.Location = New System.Drawing.Point(830, 30)
        Me.cmLocvisita.Name = "cmLocvisita"
        Me.cmLocvisita.Size = New System.Drawing.Size(280, 25)
        Me.cmLocvisita.TabIndex = 215
        Me.GroupCert.Controls.Add(Me.Label44)
        Me.GroupCert.Controls.Add(Me.Label46)
        Me.GroupCert.Controls.Add(Me.Label95)
        Me.GroupCert.Controls.Add(Me.Label50)
        Me.GroupCert.Controls.Add(Me.Label57)
        Me.GroupCert.Controls.Add(Me.Label61)
        Me.GroupCert.Controls.Add(Me.Label101)
        Me.GroupCert.Controls.Add(Me.cmEmail)
        '
        'cmEmail
        '
        Me.cmEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmEmail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmEmail.ReadOnly = True
        Me.cmEmail.Location = New System.Drawing.Point(16, 109)
        Me.cmEmail.Name = "cmEmail"
        Me.cmEmail.Size = New System.Drawing.Size(200, 25)
        Me.cmEmail.TabIndex = 216
        Me.GroupCert.Controls.Add(Me.cmtelefono)
        '
        'cmtelefono
        '
        Me.cmtelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmtelefono.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmtelefono.ReadOnly = True
        Me.cmtelefono.Location = New System.Drawing.Point(228, 109)
        Me.cmtelefono.Name = "cmtelefono"
        Me.cmtelefono.Size = New System.Drawing.Size(110, 25)
        Me.cmtelefono.TabIndex = 217
        Me.GroupCert.Controls.Add(Me.cmTipdoc)
        '
        'cmTipdoc
        '
        Me.cmTipdoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmTipdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmTipdoc.ReadOnly = True
        Me.cmTipdoc.Location = New System.Drawing.Point(348, 109)
        Me.cmTipdoc.Name = "cmTipdoc"
        Me.cmTipdoc.Size = New System.Drawing.Size(175, 25)
        Me.cmTipdoc.TabIndex = 218
        Me.GroupCert.Controls.Add(Me.cmNdoc)
        '
        'cmNdoc
        '
        Me.cmNdoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmNdoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmNdoc.ReadOnly = True
        Me.cmNdoc.Location = New System.Drawing.Point(533, 109)
        Me.cmNdoc.Name = "cmNdoc"
        Me.cmNdoc.Size = New System.Drawing.Size(135, 25)
        Me.cmNdoc.TabIndex = 219
        Me.GroupCert.Controls.Add(Me.cmemidoc)
        '
        'cmemidoc
        '
        Me.cmemidoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmemidoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmemidoc.ReadOnly = True
        Me.cmemidoc.Location = New System.Drawing.Point(678, 109)
        Me.cmemidoc.Name = "cmemidoc"
        Me.cmemidoc.Size = New System.Drawing.Size(90, 25)
        Me.cmemidoc.TabIndex = 220
        Me.GroupCert.Controls.Add(Me.cmLuogodoc)
        '
        'cmLuogodoc
        '
        Me.cmLuogodoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmLuogodoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmLuogodoc.ReadOnly = True
        Me.cmLuogodoc.Location = New System.Drawing.Point(775, 109)
        Me.cmLuogodoc.Name = "cmLuogodoc"
        Me.cmLuogodoc.Size = New System.Drawing.Size(240, 25)
        Me.cmLuogodoc.TabIndex = 221
        Me.GroupCert.Controls.Add(Me.cmScaddoc)
        '
        'cmScaddoc
        '
        Me.cmScaddoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.cmScaddoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmScaddoc.ReadOnly = True
        Me.cmScaddoc.Location = New System.Drawing.Point(1026, 109)
        Me.cmScaddoc.Name = "cmScaddoc"
        Me.cmScaddoc.Size = New System.Drawing.Size(90, 25)
        Me.cmScaddoc.TabIndex = 222
        Me.base.Controls.Add(Me.groupRIN)
        '
        'groupRIN
        '
        Me.groupRIN.BackColor = System.Drawing.Color.Navy
        Me.groupRIN.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupRIN.ForeColor = System.Drawing.Color.Yellow
        Me.groupRIN.Location = New System.Drawing.Point(12, 307)
        Me.groupRIN.Name = "groupRIN"
        Me.groupRIN.Size = New System.Drawing.Size(1127, 140)
        Me.groupRIN.TabIndex = 223
        Me.groupRIN.TabStop = False
        Me.groupRIN.Text = " Dati Rinnovo "
        Me.groupRIN.Visible = False
        Me.groupRIN.Controls.Add(Me.Label51)
        Me.groupRIN.Controls.Add(Me.NpatpossR)
        '
        'NpatpossR
        '
        Me.NpatpossR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NpatpossR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NpatpossR.ReadOnly = True
        Me.NpatpossR.Location = New System.Drawing.Point(18, 55)
        Me.NpatpossR.Name = "NpatpossR"
        Me.NpatpossR.Size = New System.Drawing.Size(150, 25)
        Me.NpatpossR.TabIndex = 224
        Me.groupRIN.Controls.Add(Me.Label86)
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(185, 38)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 17)
        Me.Label86.TabIndex = 225
        Me.Label86.Text = "RILASCIATA IL"
        Me.groupRIN.Controls.Add(Me.emissR)
        '
        'emissR
        '
        Me.emissR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.emissR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emissR.ReadOnly = True
        Me.emissR.Location = New System.Drawing.Point(185, 55)
        Me.emissR.Name = "emissR"
        Me.emissR.Size = New System.Drawing.Size(100, 25)
        Me.emissR.TabIndex = 226
        Me.groupRIN.Controls.Add(Me.Label89)
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(300, 38)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(171, 17)
        Me.Label89.TabIndex = 227
        Me.Label89.Text = "ABILITAZ. POSSEDUTE"
        Me.groupRIN.Controls.Add(Me.AbiPossR)
        '
        'AbiPossR
        '
        Me.AbiPossR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiPossR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiPossR.ReadOnly = True
        Me.AbiPossR.Location = New System.Drawing.Point(300, 55)
        Me.AbiPossR.Name = "AbiPossR"
        Me.AbiPossR.Size = New System.Drawing.Size(240, 25)
        Me.AbiPossR.TabIndex = 228
        Me.groupRIN.Controls.Add(Me.BtmAbiliR)
        Me.groupRIN.Controls.Add(Me.Label90)
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(660, 38)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(144, 17)
        Me.Label90.TabIndex = 229
        Me.Label90.Text = "LOCALITA' VISITA"
        Me.groupRIN.Controls.Add(Me.Locv)
        '
        'Locv
        '
        Me.Locv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Locv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locv.ReadOnly = True
        Me.Locv.Location = New System.Drawing.Point(660, 55)
        Me.Locv.Name = "Locv"
        Me.Locv.Size = New System.Drawing.Size(280, 25)
        Me.Locv.TabIndex = 230
        Me.groupRIN.Controls.Add(Me.Label91)
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(950, 38)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 17)
        Me.Label91.TabIndex = 231
        Me.Label91.Text = "PROV."
        Me.groupRIN.Controls.Add(Me.provv)
        '
        'provv
        '
        Me.provv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provv.ReadOnly = True
        Me.provv.Location = New System.Drawing.Point(950, 55)
        Me.provv.Name = "provv"
        Me.provv.Size = New System.Drawing.Size(60, 25)
        Me.provv.TabIndex = 232
        Me.groupRIN.Controls.Add(Me.Label88)
        Me.groupRIN.Controls.Add(Me.Label81)
        Me.groupRIN.Controls.Add(Me.Label82)
        Me.groupRIN.Controls.Add(Me.Label87)
        Me.groupRIN.Controls.Add(Me.Label85)
        Me.groupRIN.Controls.Add(Me.Label92)
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(640, 92)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(81, 17)
        Me.Label92.TabIndex = 233
        Me.Label92.Text = "INDIRIZZO"
        Me.groupRIN.Controls.Add(Me.LocSpedD)
        '
        'LocSpedD
        '
        Me.LocSpedD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LocSpedD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocSpedD.ReadOnly = True
        Me.LocSpedD.Location = New System.Drawing.Point(21, 109)
        Me.LocSpedD.Name = "LocSpedD"
        Me.LocSpedD.Size = New System.Drawing.Size(180, 25)
        Me.LocSpedD.TabIndex = 234
        Me.groupRIN.Controls.Add(Me.provspedD)
        '
        'provspedD
        '
        Me.provspedD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provspedD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provspedD.ReadOnly = True
        Me.provspedD.Location = New System.Drawing.Point(210, 109)
        Me.provspedD.Name = "provspedD"
        Me.provspedD.Size = New System.Drawing.Size(60, 25)
        Me.provspedD.TabIndex = 235
        Me.groupRIN.Controls.Add(Me.capspedD)
        '
        'capspedD
        '
        Me.capspedD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.capspedD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capspedD.ReadOnly = True
        Me.capspedD.Location = New System.Drawing.Point(410, 109)
        Me.capspedD.Name = "capspedD"
        Me.capspedD.Size = New System.Drawing.Size(80, 25)
        Me.capspedD.TabIndex = 236
        Me.groupRIN.Controls.Add(Me.topospedD)
        '
        'topospedD
        '
        Me.topospedD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.topospedD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topospedD.ReadOnly = True
        Me.topospedD.Location = New System.Drawing.Point(520, 109)
        Me.topospedD.Name = "topospedD"
        Me.topospedD.Size = New System.Drawing.Size(110, 25)
        Me.topospedD.TabIndex = 237
        Me.groupRIN.Controls.Add(Me.indispedD)
        '
        'indispedD
        '
        Me.indispedD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.indispedD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indispedD.ReadOnly = True
        Me.indispedD.Location = New System.Drawing.Point(640, 109)
        Me.indispedD.Name = "indispedD"
        Me.indispedD.Size = New System.Drawing.Size(370, 25)
        Me.indispedD.TabIndex = 238
        Me.groupRIN.Controls.Add(Me.ncivspedD)
        '
        'ncivspedD
        '
        Me.ncivspedD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncivspedD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncivspedD.ReadOnly = True
        Me.ncivspedD.Location = New System.Drawing.Point(1021, 109)
        Me.ncivspedD.Name = "ncivspedD"
        Me.ncivspedD.Size = New System.Drawing.Size(80, 25)
        Me.ncivspedD.TabIndex = 239
        Me.base.Controls.Add(Me.GroupDup)
        '
        'GroupDup
        '
        Me.GroupDup.BackColor = System.Drawing.Color.Navy
        Me.GroupDup.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupDup.ForeColor = System.Drawing.Color.Yellow
        Me.GroupDup.Location = New System.Drawing.Point(12, 307)
        Me.GroupDup.Name = "GroupDup"
        Me.GroupDup.Size = New System.Drawing.Size(1127, 140)
        Me.GroupDup.TabIndex = 240
        Me.GroupDup.TabStop = False
        Me.GroupDup.Text = " Dati Duplicato / Conversione "
        Me.GroupDup.Visible = False
        Me.GroupDup.Controls.Add(Me.pandup)
        '
        'pandup
        '
        Me.pandup.Location = New System.Drawing.Point(6, 20)
        Me.pandup.Name = "pandup"
        Me.pandup.Size = New System.Drawing.Size(1115, 62)
        Me.pandup.TabIndex = 241
        Me.pandup.Visible = False
        Me.GroupDup.Controls.Add(Me.panconv)
        '
        'panconv
        '
        Me.panconv.Location = New System.Drawing.Point(6, 20)
        Me.panconv.Name = "panconv"
        Me.panconv.Size = New System.Drawing.Size(1115, 62)
        Me.panconv.TabIndex = 242
        Me.panconv.Visible = False
        Me.GroupDup.Controls.Add(Me.Label93)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(21, 92)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(162, 17)
        Me.Label93.TabIndex = 243
        Me.Label93.Text = "LOCALITA' RECAPITO"
        Me.GroupDup.Controls.Add(Me.Label94)
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(210, 92)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(81, 17)
        Me.Label94.TabIndex = 244
        Me.Label94.Text = "PROVINCIA"
        Me.GroupDup.Controls.Add(Me.Label97)
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(410, 92)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 17)
        Me.Label97.TabIndex = 245
        Me.Label97.Text = "C.A.P."
        Me.GroupDup.Controls.Add(Me.Label98)
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(520, 92)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(72, 17)
        Me.Label98.TabIndex = 246
        Me.Label98.Text = "TOPONIMO"
        Me.GroupDup.Controls.Add(Me.Label99)
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(640, 92)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(81, 17)
        Me.Label99.TabIndex = 247
        Me.Label99.Text = "INDIRIZZO"
        Me.GroupDup.Controls.Add(Me.Label100)
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(1021, 92)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(81, 17)
        Me.Label100.TabIndex = 248
        Me.Label100.Text = "N. CIVICO"
        Me.GroupDup.Controls.Add(Me.LocSpedR)
        '
        'LocSpedR
        '
        Me.LocSpedR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LocSpedR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocSpedR.ReadOnly = True
        Me.LocSpedR.Location = New System.Drawing.Point(21, 109)
        Me.LocSpedR.Name = "LocSpedR"
        Me.LocSpedR.Size = New System.Drawing.Size(180, 25)
        Me.LocSpedR.TabIndex = 249
        Me.GroupDup.Controls.Add(Me.provspedR)
        '
        'provspedR
        '
        Me.provspedR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.provspedR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provspedR.ReadOnly = True
        Me.provspedR.Location = New System.Drawing.Point(210, 109)
        Me.provspedR.Name = "provspedR"
        Me.provspedR.Size = New System.Drawing.Size(60, 25)
        Me.provspedR.TabIndex = 250
        Me.GroupDup.Controls.Add(Me.CapSpedR)
        '
        'CapSpedR
        '
        Me.CapSpedR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CapSpedR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapSpedR.ReadOnly = True
        Me.CapSpedR.Location = New System.Drawing.Point(410, 109)
        Me.CapSpedR.Name = "CapSpedR"
        Me.CapSpedR.Size = New System.Drawing.Size(80, 25)
        Me.CapSpedR.TabIndex = 251
        Me.GroupDup.Controls.Add(Me.topoSpedR)
        '
        'topoSpedR
        '
        Me.topoSpedR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.topoSpedR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topoSpedR.ReadOnly = True
        Me.topoSpedR.Location = New System.Drawing.Point(520, 109)
        Me.topoSpedR.Name = "topoSpedR"
        Me.topoSpedR.Size = New System.Drawing.Size(110, 25)
        Me.topoSpedR.TabIndex = 252
        Me.GroupDup.Controls.Add(Me.indiSpedR)
        '
        'indiSpedR
        '
        Me.indiSpedR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.indiSpedR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indiSpedR.ReadOnly = True
        Me.indiSpedR.Location = New System.Drawing.Point(640, 109)
        Me.indiSpedR.Name = "indiSpedR"
        Me.indiSpedR.Size = New System.Drawing.Size(370, 25)
        Me.indiSpedR.TabIndex = 253
        Me.GroupDup.Controls.Add(Me.ncivSpedR)
        '
        'ncivSpedR
        '
        Me.ncivSpedR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncivSpedR.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncivSpedR.ReadOnly = True
        Me.ncivSpedR.Location = New System.Drawing.Point(1021, 109)
        Me.ncivSpedR.Name = "ncivSpedR"
        Me.ncivSpedR.Size = New System.Drawing.Size(80, 25)
        Me.ncivSpedR.TabIndex = 254
        Me.pandup.Controls.Add(Me.Label84)
        Me.pandup.Controls.Add(Me.Label83)
        Me.pandup.Controls.Add(Me.Label79)
        Me.pandup.Controls.Add(Me.npatpossD)
        Me.pandup.Controls.Add(Me.ncqccardD)
        Me.pandup.Controls.Add(Me.BtmAbiliD)
        Me.pandup.Controls.Add(Me.corsmoddup)
        Me.pandup.Controls.Add(Me.abipossD)
        '
        'abipossD
        '
        Me.abipossD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abipossD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abipossD.ReadOnly = True
        Me.abipossD.Location = New System.Drawing.Point(262, 31)
        Me.abipossD.Name = "abipossD"
        Me.abipossD.Size = New System.Drawing.Size(150, 25)
        Me.abipossD.TabIndex = 255
        Me.pandup.Controls.Add(Me.Label104)
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(420, 14)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(108, 17)
        Me.Label104.TabIndex = 256
        Me.Label104.Text = "DA ELIMINARE"
        Me.pandup.Controls.Add(Me.abieliD)
        '
        'abieliD
        '
        Me.abieliD.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.abieliD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abieliD.ReadOnly = True
        Me.abieliD.Location = New System.Drawing.Point(420, 31)
        Me.abieliD.Name = "abieliD"
        Me.abieliD.Size = New System.Drawing.Size(90, 25)
        Me.abieliD.TabIndex = 257
        Me.pandup.Controls.Add(Me.Label105)
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(725, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(630, 17)
        Me.Label105.TabIndex = 258
        Me.Label105.Text = "CORSO: TIPO / CQC / INIZIO / FINE / AUTOSC. / PROV. / DECRETO / COMUN."
        Me.pandup.Controls.Add(Me.corstipodup)
        '
        'corstipodup
        '
        Me.corstipodup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corstipodup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corstipodup.ReadOnly = True
        Me.corstipodup.Location = New System.Drawing.Point(725, 31)
        Me.corstipodup.Name = "corstipodup"
        Me.corstipodup.Size = New System.Drawing.Size(46, 25)
        Me.corstipodup.TabIndex = 259
        Me.pandup.Controls.Add(Me.corscqcdup)
        '
        'corscqcdup
        '
        Me.corscqcdup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corscqcdup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corscqcdup.ReadOnly = True
        Me.corscqcdup.Location = New System.Drawing.Point(773, 31)
        Me.corscqcdup.Name = "corscqcdup"
        Me.corscqcdup.Size = New System.Drawing.Size(46, 25)
        Me.corscqcdup.TabIndex = 260
        Me.pandup.Controls.Add(Me.corsinidup)
        '
        'corsinidup
        '
        Me.corsinidup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corsinidup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corsinidup.ReadOnly = True
        Me.corsinidup.Location = New System.Drawing.Point(821, 31)
        Me.corsinidup.Name = "corsinidup"
        Me.corsinidup.Size = New System.Drawing.Size(46, 25)
        Me.corsinidup.TabIndex = 261
        Me.pandup.Controls.Add(Me.corsfinedup)
        '
        'corsfinedup
        '
        Me.corsfinedup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corsfinedup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corsfinedup.ReadOnly = True
        Me.corsfinedup.Location = New System.Drawing.Point(869, 31)
        Me.corsfinedup.Name = "corsfinedup"
        Me.corsfinedup.Size = New System.Drawing.Size(46, 25)
        Me.corsfinedup.TabIndex = 262
        Me.pandup.Controls.Add(Me.corsautdup)
        '
        'corsautdup
        '
        Me.corsautdup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corsautdup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corsautdup.ReadOnly = True
        Me.corsautdup.Location = New System.Drawing.Point(917, 31)
        Me.corsautdup.Name = "corsautdup"
        Me.corsautdup.Size = New System.Drawing.Size(46, 25)
        Me.corsautdup.TabIndex = 263
        Me.pandup.Controls.Add(Me.corsprovdup)
        '
        'corsprovdup
        '
        Me.corsprovdup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corsprovdup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corsprovdup.ReadOnly = True
        Me.corsprovdup.Location = New System.Drawing.Point(965, 31)
        Me.corsprovdup.Name = "corsprovdup"
        Me.corsprovdup.Size = New System.Drawing.Size(46, 25)
        Me.corsprovdup.TabIndex = 264
        Me.pandup.Controls.Add(Me.corsndecdup)
        '
        'corsndecdup
        '
        Me.corsndecdup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corsndecdup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corsndecdup.ReadOnly = True
        Me.corsndecdup.Location = New System.Drawing.Point(1013, 31)
        Me.corsndecdup.Name = "corsndecdup"
        Me.corsndecdup.Size = New System.Drawing.Size(46, 25)
        Me.corsndecdup.TabIndex = 265
        Me.pandup.Controls.Add(Me.corsdcomdup)
        '
        'corsdcomdup
        '
        Me.corsdcomdup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.corsdcomdup.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corsdcomdup.ReadOnly = True
        Me.corsdcomdup.Location = New System.Drawing.Point(1061, 31)
        Me.corsdcomdup.Name = "corsdcomdup"
        Me.corsdcomdup.Size = New System.Drawing.Size(46, 25)
        Me.corsdcomdup.TabIndex = 266
        Me.panconv.Controls.Add(Me.Label67)
        Me.panconv.Controls.Add(Me.Label68)
        Me.panconv.Controls.Add(Me.Label66)
        Me.panconv.Controls.Add(Me.Label73)
        Me.panconv.Controls.Add(Me.Label72)
        Me.panconv.Controls.Add(Me.Label74)
        Me.panconv.Controls.Add(Me.Label71)
        Me.panconv.Controls.Add(Me.BtmAbiliC)
        Me.panconv.Controls.Add(Me.AbiRichC)
        '
        'AbiRichC
        '
        Me.AbiRichC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiRichC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiRichC.ReadOnly = True
        Me.AbiRichC.Location = New System.Drawing.Point(20, 31)
        Me.AbiRichC.Name = "AbiRichC"
        Me.AbiRichC.Size = New System.Drawing.Size(165, 25)
        Me.AbiRichC.TabIndex = 267
        Me.panconv.Controls.Add(Me.AbiPossC)
        '
        'AbiPossC
        '
        Me.AbiPossC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiPossC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiPossC.ReadOnly = True
        Me.AbiPossC.Location = New System.Drawing.Point(195, 31)
        Me.AbiPossC.Name = "AbiPossC"
        Me.AbiPossC.Size = New System.Drawing.Size(130, 25)
        Me.AbiPossC.TabIndex = 268
        Me.panconv.Controls.Add(Me.AbiElimC)
        '
        'AbiElimC
        '
        Me.AbiElimC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AbiElimC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbiElimC.ReadOnly = True
        Me.AbiElimC.Location = New System.Drawing.Point(337, 31)
        Me.AbiElimC.Name = "AbiElimC"
        Me.AbiElimC.Size = New System.Drawing.Size(120, 25)
        Me.AbiElimC.TabIndex = 269
        Me.panconv.Controls.Add(Me.NpatpossC)
        '
        'NpatpossC
        '
        Me.NpatpossC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NpatpossC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NpatpossC.ReadOnly = True
        Me.NpatpossC.Location = New System.Drawing.Point(580, 31)
        Me.NpatpossC.Name = "NpatpossC"
        Me.NpatpossC.Size = New System.Drawing.Size(120, 25)
        Me.NpatpossC.TabIndex = 270
        Me.panconv.Controls.Add(Me.ncqccardC)
        '
        'ncqccardC
        '
        Me.ncqccardC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncqccardC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ncqccardC.ReadOnly = True
        Me.ncqccardC.Location = New System.Drawing.Point(711, 31)
        Me.ncqccardC.Name = "ncqccardC"
        Me.ncqccardC.Size = New System.Drawing.Size(120, 25)
        Me.ncqccardC.TabIndex = 271
        Me.panconv.Controls.Add(Me.NpatEstC)
        '
        'NpatEstC
        '
        Me.NpatEstC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NpatEstC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NpatEstC.ReadOnly = True
        Me.NpatEstC.Location = New System.Drawing.Point(844, 31)
        Me.NpatEstC.Name = "NpatEstC"
        Me.NpatEstC.Size = New System.Drawing.Size(150, 25)
        Me.NpatEstC.TabIndex = 272
        Me.panconv.Controls.Add(Me.scadpatest)
        '
        'scadpatest
        '
        Me.scadpatest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.scadpatest.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scadpatest.ReadOnly = True
        Me.scadpatest.Location = New System.Drawing.Point(1002, 31)
        Me.scadpatest.Name = "scadpatest"
        Me.scadpatest.Size = New System.Drawing.Size(100, 25)
        Me.scadpatest.TabIndex = 273
        Me.panconv.Controls.Add(Me.Label106)
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(844, -2)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(60, 17)
        Me.Label106.TabIndex = 274
        Me.Label106.Text = "STATO"
        Me.panconv.Controls.Add(Me.staest)
        '
        'staest
        '
        Me.staest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.staest.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staest.ReadOnly = True
        Me.staest.Location = New System.Drawing.Point(905, 0)
        Me.staest.Name = "staest"
        Me.staest.Size = New System.Drawing.Size(90, 25)
        Me.staest.TabIndex = 275
        Me.base.Controls.Add(Me.gbAnomalie)
        '
        'gbAnomalie
        '
        Me.gbAnomalie.BackColor = System.Drawing.Color.Navy
        Me.gbAnomalie.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAnomalie.ForeColor = System.Drawing.Color.Yellow
        Me.gbAnomalie.Location = New System.Drawing.Point(800, 625)
        Me.gbAnomalie.Name = "gbAnomalie"
        Me.gbAnomalie.Size = New System.Drawing.Size(240, 84)
        Me.gbAnomalie.TabIndex = 276
        Me.gbAnomalie.TabStop = False
        Me.gbAnomalie.Text = " Anomalie "
        Me.gbAnomalie.Controls.Add(Me.anomalie)
        '
        'anomalie
        '
        Me.anomalie.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anomalie.Location = New System.Drawing.Point(6, 24)
        Me.anomalie.Name = "anomalie"
        Me.anomalie.Size = New System.Drawing.Size(228, 55)
        Me.anomalie.TabIndex = 277
        Me.base.Controls.Add(Me.Label108)
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(360, 625)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(126, 17)
        Me.Label108.TabIndex = 278
        Me.Label108.Text = "NOTE RICHIESTA"
        Me.base.Controls.Add(Me.noteRich)
        '
        'noteRich
        '
        Me.noteRich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteRich.Multiline = True
        Me.noteRich.ReadOnly = True
        Me.noteRich.Location = New System.Drawing.Point(360, 645)
        Me.noteRich.Name = "noteRich"
        Me.noteRich.Size = New System.Drawing.Size(430, 60)
        Me.noteRich.TabIndex = 279
        Me.GAbilitazioni.Controls.Add(Me.btnVediAnnot)
        Me.base.Controls.Add(Me.BtmBack)
        '
        'BtmBack
        '
        Me.BtmBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtmBack.BackgroundImage = My.Resources.Resources.annulla
        Me.BtmBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtmBack.CausesValidation = False
        Me.BtmBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtmBack.Location = New System.Drawing.Point(1060, 638)
        Me.BtmBack.Name = "BtmBack"
        Me.BtmBack.Size = New System.Drawing.Size(68, 68)
        Me.BtmBack.TabIndex = 280
        Me.ToolTip1.SetToolTip(Me.BtmBack, "Chiude il dettaglio")
        Me.BtmBack.UseVisualStyleBackColor = False
        Me.base.Controls.Add(Me.Label109)
        '
        'Label109
        '
        Me.Label109.Name = "Label109"
        Me.Label109.Visible = False
    End Sub
End Class
