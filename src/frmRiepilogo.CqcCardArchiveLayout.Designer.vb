Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		Me.Label88.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label88.ForeColor = System.Drawing.Color.White
		Me.Label88.Location = New System.Drawing.Point(1001, 35)
		Me.Label88.Name = "Label88"
		Me.Label88.Size = New System.Drawing.Size(116, 17)
		Me.Label88.TabIndex = 69
		Me.Label88.Text = "PROT. PRECED."
		'
		'Label94
		'
		Me.Label94.AutoSize = True
		Me.Label94.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label94.ForeColor = System.Drawing.Color.White
		Me.Label94.Location = New System.Drawing.Point(814, 35)
		Me.Label94.Name = "Label94"
		Me.Label94.Size = New System.Drawing.Size(118, 17)
		Me.Label94.TabIndex = 64
		Me.Label94.Text = "N° C.Q.C. CARD"
		'
		'Label96
		'
		Me.Label96.AutoSize = True
		Me.Label96.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label96.ForeColor = System.Drawing.Color.White
		Me.Label96.Location = New System.Drawing.Point(10, 35)
		Me.Label96.Name = "Label96"
		Me.Label96.Size = New System.Drawing.Size(149, 17)
		Me.Label96.TabIndex = 57
		Me.Label96.Text = "MOTIVO RICHIESTA"
		'
		'Label97
		'
		Me.Label97.AutoSize = True
		Me.Label97.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label97.ForeColor = System.Drawing.Color.White
		Me.Label97.Location = New System.Drawing.Point(588, 35)
		Me.Label97.Name = "Label97"
		Me.Label97.Size = New System.Drawing.Size(197, 17)
		Me.Label97.TabIndex = 54
		Me.Label97.Text = "ABILITAZIONI POSSEDUTE"
		'
		'Label98
		'
		Me.Label98.AutoSize = True
		Me.Label98.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label98.ForeColor = System.Drawing.Color.White
		Me.Label98.Location = New System.Drawing.Point(274, 35)
		Me.Label98.Name = "Label98"
		Me.Label98.Size = New System.Drawing.Size(89, 17)
		Me.Label98.TabIndex = 33
		Me.Label98.Text = "TIPO C.Q.C."
		Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'motirichiesta
		'
		Me.motirichiesta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.motirichiesta.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.motirichiesta.GotFocusColor = System.Drawing.Color.Yellow
		Me.motirichiesta.Location = New System.Drawing.Point(13, 55)
		Me.motirichiesta.LostFocusColor = System.Drawing.Color.White
		Me.motirichiesta.MaxLength = 10
		Me.motirichiesta.Name = "motirichiesta"
        Me.motirichiesta.ReadOnly = True
		Me.motirichiesta.Size = New System.Drawing.Size(250, 25)
		Me.motirichiesta.TabIndex = 0
		'
		'abiposscqc
		'
		Me.abiposscqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.abiposscqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.abiposscqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.abiposscqc.Location = New System.Drawing.Point(591, 55)
		Me.abiposscqc.LostFocusColor = System.Drawing.Color.White
		Me.abiposscqc.MaxLength = 10
		Me.abiposscqc.Name = "abiposscqc"
        Me.abiposscqc.ReadOnly = True
		Me.abiposscqc.Size = New System.Drawing.Size(191, 25)
		Me.abiposscqc.TabIndex = 3
		'
		'motrichCQC
		'
		Me.motrichCQC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.motrichCQC.DropDownWidth = 300
		Me.motrichCQC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.motrichCQC.FormattingEnabled = True
		Me.motrichCQC.IntegralHeight = False
		Me.motrichCQC.ItemHeight = 17
		Me.motrichCQC.Items.AddRange(New Object() {"", "DETERIORAMENTO", "EMISS. CQC PER TITOLO", "ESAME CON ATT. PROV.", "ESAMI", "RINNOVO DOCUMENTO"})
		Me.motrichCQC.Location = New System.Drawing.Point(413, 22)
		Me.motrichCQC.Name = "motrichCQC"
		Me.motrichCQC.Size = New System.Drawing.Size(237, 25)
		Me.motrichCQC.TabIndex = 81
        Me.motrichCQC.Visible = False
		'
		'motrichCQCcod
		'
		Me.motrichCQCcod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.motrichCQCcod.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.motrichCQCcod.FormattingEnabled = True
		Me.motrichCQCcod.IntegralHeight = False
		Me.motrichCQCcod.Items.AddRange(New Object() {"", "D", "I", "Z", "N", "R"})
		Me.motrichCQCcod.Location = New System.Drawing.Point(165, 22)
		Me.motrichCQCcod.Name = "motrichCQCcod"
		Me.motrichCQCcod.Size = New System.Drawing.Size(237, 23)
		Me.motrichCQCcod.TabIndex = 111
        Me.motrichCQCcod.Visible = False
		'
		'PanIta
		'
		Me.PanIta.Controls.Add(Me.Label91)
		Me.PanIta.Controls.Add(Me.provcorso)
		Me.PanIta.Controls.Add(Me.Label89)
		Me.PanIta.Controls.Add(Me.autcorso)
		Me.PanIta.Controls.Add(Me.tipocorso)
		Me.PanIta.Controls.Add(Me.tippagcqc)
		Me.PanIta.Controls.Add(Me.Label92)
		Me.PanIta.Controls.Add(Me.Label87)
		Me.PanIta.Controls.Add(Me.Label93)
		Me.PanIta.Controls.Add(Me.finecorso)
		Me.PanIta.Controls.Add(Me.protrichpat)
		Me.PanIta.Controls.Add(Me.idpagasscqc)
		Me.PanIta.Controls.Add(Me.Label90)
		Me.PanIta.Location = New System.Drawing.Point(7, 95)
		Me.PanIta.Name = "PanIta"
		Me.PanIta.Size = New System.Drawing.Size(1115, 50)
		Me.PanIta.TabIndex = 7
		'
		'Label91
		'
		Me.Label91.AutoSize = True
		Me.Label91.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label91.ForeColor = System.Drawing.Color.White
		Me.Label91.Location = New System.Drawing.Point(455, 0)
		Me.Label91.Name = "Label91"
		Me.Label91.Size = New System.Drawing.Size(177, 17)
		Me.Label91.TabIndex = 77
		Me.Label91.Text = "AUTOSC.  PROV. CORSO"
		Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'provcorso
		'
		Me.provcorso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.provcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.provcorso.GotFocusColor = System.Drawing.Color.Yellow
		Me.provcorso.Location = New System.Drawing.Point(550, 21)
		Me.provcorso.LostFocusColor = System.Drawing.Color.White
		Me.provcorso.MaxLength = 10
		Me.provcorso.Name = "provcorso"
        Me.provcorso.ReadOnly = True
		Me.provcorso.Size = New System.Drawing.Size(68, 25)
		Me.provcorso.TabIndex = 4
		'
		'Label89
		'
		Me.Label89.AutoSize = True
		Me.Label89.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label89.ForeColor = System.Drawing.Color.White
		Me.Label89.Location = New System.Drawing.Point(193, 0)
		Me.Label89.Name = "Label89"
		Me.Label89.Size = New System.Drawing.Size(96, 17)
		Me.Label89.TabIndex = 75
		Me.Label89.Text = "TIPO CORSO"
		Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'autcorso
		'
		Me.autcorso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.autcorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.autcorso.GotFocusColor = System.Drawing.Color.Yellow
		Me.autcorso.Location = New System.Drawing.Point(456, 21)
		Me.autcorso.LostFocusColor = System.Drawing.Color.White
		Me.autcorso.MaxLength = 10
		Me.autcorso.Name = "autcorso"
        Me.autcorso.ReadOnly = True
		Me.autcorso.Size = New System.Drawing.Size(68, 25)
		Me.autcorso.TabIndex = 3
		'
		'tipocorso
		'
		Me.tipocorso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tipocorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tipocorso.GotFocusColor = System.Drawing.Color.Yellow
		Me.tipocorso.Location = New System.Drawing.Point(192, 21)
		Me.tipocorso.LostFocusColor = System.Drawing.Color.White
		Me.tipocorso.MaxLength = 35
		Me.tipocorso.Name = "tipocorso"
        Me.tipocorso.ReadOnly = True
		Me.tipocorso.Size = New System.Drawing.Size(97, 25)
		Me.tipocorso.TabIndex = 1
		'
		'tippagcqc
		'
		Me.tippagcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tippagcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tippagcqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.tippagcqc.Location = New System.Drawing.Point(678, 21)
		Me.tippagcqc.LostFocusColor = System.Drawing.Color.White
		Me.tippagcqc.MaxLength = 35
		Me.tippagcqc.Name = "tippagcqc"
        Me.tippagcqc.ReadOnly = True
		Me.tippagcqc.Size = New System.Drawing.Size(212, 25)
		Me.tippagcqc.TabIndex = 5
		'
		'Label92
		'
		Me.Label92.AutoSize = True
		Me.Label92.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label92.ForeColor = System.Drawing.Color.White
		Me.Label92.Location = New System.Drawing.Point(950, 0)
		Me.Label92.Name = "Label92"
		Me.Label92.Size = New System.Drawing.Size(157, 17)
		Me.Label92.TabIndex = 51
		Me.Label92.Text = "IDENT.  PAGAMENTO"
		'
		'Label87
		'
		Me.Label87.AutoSize = True
		Me.Label87.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label87.ForeColor = System.Drawing.Color.White
		Me.Label87.Location = New System.Drawing.Point(327, 0)
		Me.Label87.Name = "Label87"
		Me.Label87.Size = New System.Drawing.Size(95, 17)
		Me.Label87.TabIndex = 70
		Me.Label87.Text = "FINE CORSO"
		'
		'Label93
		'
		Me.Label93.AutoSize = True
		Me.Label93.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label93.ForeColor = System.Drawing.Color.White
		Me.Label93.Location = New System.Drawing.Point(692, 0)
		Me.Label93.Name = "Label93"
		Me.Label93.Size = New System.Drawing.Size(187, 17)
		Me.Label93.TabIndex = 14
		Me.Label93.Text = "MODALITA' PAGAMENTO"
		'
		'finecorso
		'
		Me.finecorso.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.finecorso.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.finecorso.GotFocusColor = System.Drawing.Color.Yellow
		Me.finecorso.Location = New System.Drawing.Point(325, 21)
		Me.finecorso.LostFocusColor = System.Drawing.Color.White
		Me.finecorso.MaxLength = 10
		Me.finecorso.Name = "finecorso"
        Me.finecorso.ReadOnly = True
		Me.finecorso.Size = New System.Drawing.Size(92, 25)
		Me.finecorso.TabIndex = 2
		'
		'protrichpat
		'
		Me.protrichpat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.protrichpat.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.protrichpat.GotFocusColor = System.Drawing.Color.Yellow
		Me.protrichpat.Location = New System.Drawing.Point(23, 21)
		Me.protrichpat.LostFocusColor = System.Drawing.Color.White
		Me.protrichpat.MaxLength = 6
		Me.protrichpat.Name = "protrichpat"
        Me.protrichpat.ReadOnly = True
		Me.protrichpat.Size = New System.Drawing.Size(113, 25)
		Me.protrichpat.TabIndex = 0
		'
		'idpagasscqc
		'
		Me.idpagasscqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.idpagasscqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.idpagasscqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.idpagasscqc.Location = New System.Drawing.Point(949, 21)
		Me.idpagasscqc.LostFocusColor = System.Drawing.Color.White
		Me.idpagasscqc.MaxLength = 20
		Me.idpagasscqc.Name = "idpagasscqc"
        Me.idpagasscqc.ReadOnly = True
		Me.idpagasscqc.Size = New System.Drawing.Size(159, 25)
		Me.idpagasscqc.TabIndex = 6
		'
		'Label90
		'
		Me.Label90.AutoSize = True
		Me.Label90.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label90.ForeColor = System.Drawing.Color.White
		Me.Label90.Location = New System.Drawing.Point(8, 0)
		Me.Label90.Name = "Label90"
		Me.Label90.Size = New System.Drawing.Size(162, 17)
		Me.Label90.TabIndex = 63
		Me.Label90.Text = "PROT. RICH. PATENTE"
		'
		'GrouppatCQCRil
		'
		Me.GrouppatCQCRil.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.GrouppatCQCRil.Controls.Add(Me.tipocqcril)
		Me.GrouppatCQCRil.Controls.Add(Me.Label110)
		Me.GrouppatCQCRil.Controls.Add(Me.scadperscqc)
		Me.GrouppatCQCRil.Controls.Add(Me.Label109)
		Me.GrouppatCQCRil.Controls.Add(Me.scadpatcqc)
		Me.GrouppatCQCRil.Controls.Add(Me.emipatcqc)
		Me.GrouppatCQCRil.Controls.Add(Me.Label104)
		Me.GrouppatCQCRil.Controls.Add(Me.Label105)
		Me.GrouppatCQCRil.Controls.Add(Me.scadmerccqc)
		Me.GrouppatCQCRil.Controls.Add(Me.npatcqc)
		Me.GrouppatCQCRil.Controls.Add(Me.Label106)
		Me.GrouppatCQCRil.Controls.Add(Me.Label108)
		Me.GrouppatCQCRil.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GrouppatCQCRil.ForeColor = System.Drawing.Color.Yellow
		Me.GrouppatCQCRil.Location = New System.Drawing.Point(171, 519)
		Me.GrouppatCQCRil.Name = "GrouppatCQCRil"
		Me.GrouppatCQCRil.Size = New System.Drawing.Size(507, 151)
		Me.GrouppatCQCRil.TabIndex = 3
		Me.GrouppatCQCRil.TabStop = False
		Me.GrouppatCQCRil.Text = " Dati Documento Rilasciato "
        Me.GrouppatCQCRil.Visible = False
		'
		'tipocqcril
		'
		Me.tipocqcril.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tipocqcril.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tipocqcril.GotFocusColor = System.Drawing.Color.Yellow
		Me.tipocqcril.Location = New System.Drawing.Point(11, 114)
		Me.tipocqcril.LostFocusColor = System.Drawing.Color.White
		Me.tipocqcril.MaxLength = 35
		Me.tipocqcril.Name = "tipocqcril"
        Me.tipocqcril.ReadOnly = True
		Me.tipocqcril.Size = New System.Drawing.Size(181, 25)
		Me.tipocqcril.TabIndex = 3
		'
		'Label110
		'
		Me.Label110.AutoSize = True
		Me.Label110.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label110.ForeColor = System.Drawing.Color.White
		Me.Label110.Location = New System.Drawing.Point(11, 94)
		Me.Label110.Name = "Label110"
		Me.Label110.Size = New System.Drawing.Size(89, 17)
		Me.Label110.TabIndex = 85
		Me.Label110.Text = "TIPO C.Q.C."
		Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'scadperscqc
		'
		Me.scadperscqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scadperscqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scadperscqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.scadperscqc.Location = New System.Drawing.Point(365, 114)
		Me.scadperscqc.LostFocusColor = System.Drawing.Color.White
		Me.scadperscqc.MaxLength = 35
		Me.scadperscqc.Name = "scadperscqc"
        Me.scadperscqc.ReadOnly = True
		Me.scadperscqc.Size = New System.Drawing.Size(123, 25)
		Me.scadperscqc.TabIndex = 5
		'
		'Label109
		'
		Me.Label109.AutoSize = True
		Me.Label109.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label109.ForeColor = System.Drawing.Color.White
		Me.Label109.Location = New System.Drawing.Point(365, 94)
		Me.Label109.Name = "Label109"
		Me.Label109.Size = New System.Drawing.Size(123, 17)
		Me.Label109.TabIndex = 84
		Me.Label109.Text = "SCAD. PERSONE"
		Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'scadpatcqc
		'
		Me.scadpatcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scadpatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scadpatcqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.scadpatcqc.Location = New System.Drawing.Point(391, 55)
		Me.scadpatcqc.LostFocusColor = System.Drawing.Color.White
		Me.scadpatcqc.MaxLength = 35
		Me.scadpatcqc.Name = "scadpatcqc"
        Me.scadpatcqc.ReadOnly = True
		Me.scadpatcqc.Size = New System.Drawing.Size(97, 25)
		Me.scadpatcqc.TabIndex = 2
		'
		'emipatcqc
		'
		Me.emipatcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.emipatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.emipatcqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.emipatcqc.Location = New System.Drawing.Point(212, 55)
		Me.emipatcqc.LostFocusColor = System.Drawing.Color.White
		Me.emipatcqc.MaxLength = 35
		Me.emipatcqc.Name = "emipatcqc"
        Me.emipatcqc.ReadOnly = True
		Me.emipatcqc.Size = New System.Drawing.Size(97, 25)
		Me.emipatcqc.TabIndex = 1
		'
		'Label104
		'
		Me.Label104.AutoSize = True
		Me.Label104.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label104.ForeColor = System.Drawing.Color.White
		Me.Label104.Location = New System.Drawing.Point(210, 35)
		Me.Label104.Name = "Label104"
		Me.Label104.Size = New System.Drawing.Size(84, 17)
		Me.Label104.TabIndex = 79
		Me.Label104.Text = "EMESSO IL"
		'
		'Label105
		'
		Me.Label105.AutoSize = True
		Me.Label105.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label105.ForeColor = System.Drawing.Color.White
		Me.Label105.Location = New System.Drawing.Point(392, 35)
		Me.Label105.Name = "Label105"
		Me.Label105.Size = New System.Drawing.Size(88, 17)
		Me.Label105.TabIndex = 77
		Me.Label105.Text = "SCADENZA"
		'
		'scadmerccqc
		'
		Me.scadmerccqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scadmerccqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scadmerccqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.scadmerccqc.Location = New System.Drawing.Point(212, 114)
		Me.scadmerccqc.LostFocusColor = System.Drawing.Color.White
		Me.scadmerccqc.MaxLength = 35
		Me.scadmerccqc.Name = "scadmerccqc"
        Me.scadmerccqc.ReadOnly = True
		Me.scadmerccqc.Size = New System.Drawing.Size(123, 25)
		Me.scadmerccqc.TabIndex = 4
		'
		'npatcqc
		'
		Me.npatcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.npatcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.npatcqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.npatcqc.Location = New System.Drawing.Point(11, 55)
		Me.npatcqc.LostFocusColor = System.Drawing.Color.White
		Me.npatcqc.MaxLength = 15
		Me.npatcqc.Name = "npatcqc"
        Me.npatcqc.ReadOnly = True
		Me.npatcqc.Size = New System.Drawing.Size(140, 25)
		Me.npatcqc.TabIndex = 0
		'
		'Label106
		'
		Me.Label106.AutoSize = True
		Me.Label106.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label106.ForeColor = System.Drawing.Color.White
		Me.Label106.Location = New System.Drawing.Point(11, 35)
		Me.Label106.Name = "Label106"
		Me.Label106.Size = New System.Drawing.Size(140, 17)
		Me.Label106.TabIndex = 75
		Me.Label106.Text = "RILAS. DOCUM. N°"
		Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label108
		'
		Me.Label108.AutoSize = True
		Me.Label108.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label108.ForeColor = System.Drawing.Color.White
		Me.Label108.Location = New System.Drawing.Point(212, 94)
		Me.Label108.Name = "Label108"
		Me.Label108.Size = New System.Drawing.Size(103, 17)
		Me.Label108.TabIndex = 14
		Me.Label108.Text = "SCAD. MERCI"
		Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupCQCcard
		'
		Me.GroupCQCcard.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.GroupCQCcard.Controls.Add(Me.Label123)
		Me.GroupCQCcard.Controls.Add(Me.provcorsocard)
		Me.GroupCQCcard.Controls.Add(Me.statoestcqc)
		Me.GroupCQCcard.Controls.Add(Me.Label124)
		Me.GroupCQCcard.Controls.Add(Me.ncqccardest)
		Me.GroupCQCcard.Controls.Add(Me.scadcqcestp)
		Me.GroupCQCcard.Controls.Add(Me.npatestcqc)
		Me.GroupCQCcard.Controls.Add(Me.autcorsocard)
		Me.GroupCQCcard.Controls.Add(Me.Label118)
		Me.GroupCQCcard.Controls.Add(Me.Label117)
		Me.GroupCQCcard.Controls.Add(Me.tipocorsocard)
		Me.GroupCQCcard.Controls.Add(Me.Label111)
		Me.GroupCQCcard.Controls.Add(Me.Label126)
		Me.GroupCQCcard.Controls.Add(Me.tipocqccard)
		Me.GroupCQCcard.Controls.Add(Me.scadcqcestm)
		Me.GroupCQCcard.Controls.Add(Me.Label114)
		Me.GroupCQCcard.Controls.Add(Me.finecorsocard)
		Me.GroupCQCcard.Controls.Add(Me.Label115)
		Me.GroupCQCcard.Controls.Add(Me.tipocqcest)
		Me.GroupCQCcard.Controls.Add(Me.Label113)
		Me.GroupCQCcard.Controls.Add(Me.Label119)
		Me.GroupCQCcard.Controls.Add(Me.Label116)
		Me.GroupCQCcard.Controls.Add(Me.Label120)
		Me.GroupCQCcard.Controls.Add(Me.protpreccqccard)
		Me.GroupCQCcard.Controls.Add(Me.motirichiestacard)
		Me.GroupCQCcard.Controls.Add(Me.abiposscqccard)
		Me.GroupCQCcard.Controls.Add(Me.Label112)
		Me.GroupCQCcard.Controls.Add(Me.ComboBox1)
		Me.GroupCQCcard.Controls.Add(Me.ComboBox2)
		Me.GroupCQCcard.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupCQCcard.ForeColor = System.Drawing.Color.Yellow
		Me.GroupCQCcard.Location = New System.Drawing.Point(3, 364)
		Me.GroupCQCcard.Name = "GroupCQCcard"
		Me.GroupCQCcard.Size = New System.Drawing.Size(1135, 151)
		Me.GroupCQCcard.TabIndex = 2
		Me.GroupCQCcard.TabStop = False
		Me.GroupCQCcard.Text = " Dati Richiesta "
        Me.GroupCQCcard.Visible = False
		'
		'Label123
		'
		Me.Label123.AutoSize = True
		Me.Label123.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label123.ForeColor = System.Drawing.Color.White
		Me.Label123.Location = New System.Drawing.Point(952, 94)
		Me.Label123.Name = "Label123"
		Me.Label123.Size = New System.Drawing.Size(177, 17)
		Me.Label123.TabIndex = 77
		Me.Label123.Text = "AUTOSC.  PROV. CORSO"
		Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'provcorsocard
		'
		Me.provcorsocard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.provcorsocard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.provcorsocard.GotFocusColor = System.Drawing.Color.Yellow
		Me.provcorsocard.Location = New System.Drawing.Point(1047, 114)
		Me.provcorsocard.LostFocusColor = System.Drawing.Color.White
		Me.provcorsocard.MaxLength = 10
		Me.provcorsocard.Name = "provcorsocard"
        Me.provcorsocard.ReadOnly = True
		Me.provcorsocard.Size = New System.Drawing.Size(68, 25)
		Me.provcorsocard.TabIndex = 13
		'
		'statoestcqc
		'
		Me.statoestcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.statoestcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.statoestcqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.statoestcqc.Location = New System.Drawing.Point(797, 55)
		Me.statoestcqc.LostFocusColor = System.Drawing.Color.White
		Me.statoestcqc.MaxLength = 15
		Me.statoestcqc.Name = "statoestcqc"
        Me.statoestcqc.ReadOnly = True
		Me.statoestcqc.Size = New System.Drawing.Size(318, 25)
		Me.statoestcqc.TabIndex = 4
		'
		'Label124
		'
		Me.Label124.AutoSize = True
		Me.Label124.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label124.ForeColor = System.Drawing.Color.White
		Me.Label124.Location = New System.Drawing.Point(721, 94)
		Me.Label124.Name = "Label124"
		Me.Label124.Size = New System.Drawing.Size(96, 17)
		Me.Label124.TabIndex = 75
		Me.Label124.Text = "TIPO CORSO"
		Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ncqccardest
		'
		Me.ncqccardest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ncqccardest.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ncqccardest.GotFocusColor = System.Drawing.Color.Yellow
		Me.ncqccardest.Location = New System.Drawing.Point(13, 114)
		Me.ncqccardest.LostFocusColor = System.Drawing.Color.White
		Me.ncqccardest.MaxLength = 35
		Me.ncqccardest.Name = "ncqccardest"
        Me.ncqccardest.ReadOnly = True
		Me.ncqccardest.Size = New System.Drawing.Size(132, 25)
		Me.ncqccardest.TabIndex = 5
		'
		'scadcqcestp
		'
		Me.scadcqcestp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scadcqcestp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scadcqcestp.GotFocusColor = System.Drawing.Color.Yellow
		Me.scadcqcestp.Location = New System.Drawing.Point(467, 114)
		Me.scadcqcestp.LostFocusColor = System.Drawing.Color.White
		Me.scadcqcestp.MaxLength = 35
		Me.scadcqcestp.Name = "scadcqcestp"
        Me.scadcqcestp.ReadOnly = True
		Me.scadcqcestp.Size = New System.Drawing.Size(104, 25)
		Me.scadcqcestp.TabIndex = 8
		'
		'npatestcqc
		'
		Me.npatestcqc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.npatestcqc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.npatestcqc.GotFocusColor = System.Drawing.Color.Yellow
		Me.npatestcqc.Location = New System.Drawing.Point(444, 55)
		Me.npatestcqc.LostFocusColor = System.Drawing.Color.White
		Me.npatestcqc.MaxLength = 15
		Me.npatestcqc.Name = "npatestcqc"
        Me.npatestcqc.ReadOnly = True
		Me.npatestcqc.Size = New System.Drawing.Size(125, 25)
		Me.npatestcqc.TabIndex = 2
		'
		'autcorsocard
		'
		Me.autcorsocard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.autcorsocard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.autcorsocard.GotFocusColor = System.Drawing.Color.Yellow
		Me.autcorsocard.Location = New System.Drawing.Point(953, 114)
		Me.autcorsocard.LostFocusColor = System.Drawing.Color.White
		Me.autcorsocard.MaxLength = 10
		Me.autcorsocard.Name = "autcorsocard"
        Me.autcorsocard.ReadOnly = True
		Me.autcorsocard.Size = New System.Drawing.Size(68, 25)
		Me.autcorsocard.TabIndex = 12
		'
		'Label118
		'
		Me.Label118.AutoSize = True
		Me.Label118.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label118.ForeColor = System.Drawing.Color.White
		Me.Label118.Location = New System.Drawing.Point(468, 94)
		Me.Label118.Name = "Label118"
		Me.Label118.Size = New System.Drawing.Size(96, 17)
		Me.Label118.TabIndex = 84
		Me.Label118.Text = "SCAD. PERS."
		Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label117
		'
		Me.Label117.AutoSize = True
		Me.Label117.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label117.ForeColor = System.Drawing.Color.White
		Me.Label117.Location = New System.Drawing.Point(794, 35)
		Me.Label117.Name = "Label117"
		Me.Label117.Size = New System.Drawing.Size(206, 17)
		Me.Label117.TabIndex = 85
		Me.Label117.Text = "STATO ESTERO DI RILASCIO"
		Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'tipocorsocard
		'
		Me.tipocorsocard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tipocorsocard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tipocorsocard.GotFocusColor = System.Drawing.Color.Yellow
		Me.tipocorsocard.Location = New System.Drawing.Point(720, 114)
		Me.tipocorsocard.LostFocusColor = System.Drawing.Color.White
		Me.tipocorsocard.MaxLength = 35
		Me.tipocorsocard.Name = "tipocorsocard"
        Me.tipocorsocard.ReadOnly = True
		Me.tipocorsocard.Size = New System.Drawing.Size(97, 25)
		Me.tipocorsocard.TabIndex = 10
		'
		'Label111
		'
		Me.Label111.AutoSize = True
		Me.Label111.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label111.ForeColor = System.Drawing.Color.White
		Me.Label111.Location = New System.Drawing.Point(445, 35)
		Me.Label111.Name = "Label111"
		Me.Label111.Size = New System.Drawing.Size(118, 17)
		Me.Label111.TabIndex = 74
		Me.Label111.Text = "N° PAT. ESTERA"
		Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label126
		'
		Me.Label126.AutoSize = True
		Me.Label126.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label126.ForeColor = System.Drawing.Color.White
		Me.Label126.Location = New System.Drawing.Point(834, 94)
		Me.Label126.Name = "Label126"
		Me.Label126.Size = New System.Drawing.Size(95, 17)
		Me.Label126.TabIndex = 70
		Me.Label126.Text = "FINE CORSO"
		'
		'tipocqccard
		'
		Me.tipocqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tipocqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tipocqccard.GotFocusColor = System.Drawing.Color.Yellow
		Me.tipocqccard.Location = New System.Drawing.Point(276, 55)
		Me.tipocqccard.LostFocusColor = System.Drawing.Color.White
		Me.tipocqccard.MaxLength = 15
		Me.tipocqccard.Name = "tipocqccard"
        Me.tipocqccard.ReadOnly = True
		Me.tipocqccard.Size = New System.Drawing.Size(148, 25)
		Me.tipocqccard.TabIndex = 1
		'
		'scadcqcestm
		'
		Me.scadcqcestm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scadcqcestm.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scadcqcestm.GotFocusColor = System.Drawing.Color.Yellow
		Me.scadcqcestm.Location = New System.Drawing.Point(339, 114)
		Me.scadcqcestm.LostFocusColor = System.Drawing.Color.White
		Me.scadcqcestm.MaxLength = 35
		Me.scadcqcestm.Name = "scadcqcestm"
        Me.scadcqcestm.ReadOnly = True
		Me.scadcqcestm.Size = New System.Drawing.Size(104, 25)
		Me.scadcqcestm.TabIndex = 7
		'
		'Label114
		'
		Me.Label114.AutoSize = True
		Me.Label114.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label114.ForeColor = System.Drawing.Color.White
		Me.Label114.Location = New System.Drawing.Point(11, 35)
		Me.Label114.Name = "Label114"
		Me.Label114.Size = New System.Drawing.Size(149, 17)
		Me.Label114.TabIndex = 57
		Me.Label114.Text = "MOTIVO RICHIESTA"
		'
		'finecorsocard
		'
		Me.finecorsocard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.finecorsocard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.finecorsocard.GotFocusColor = System.Drawing.Color.Yellow
		Me.finecorsocard.Location = New System.Drawing.Point(837, 114)
		Me.finecorsocard.LostFocusColor = System.Drawing.Color.White
		Me.finecorsocard.MaxLength = 10
		Me.finecorsocard.Name = "finecorsocard"
        Me.finecorsocard.ReadOnly = True
		Me.finecorsocard.Size = New System.Drawing.Size(92, 25)
		Me.finecorsocard.TabIndex = 11
		'
		'Label115
		'
		Me.Label115.AutoSize = True
		Me.Label115.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label115.ForeColor = System.Drawing.Color.White
		Me.Label115.Location = New System.Drawing.Point(588, 35)
		Me.Label115.Name = "Label115"
		Me.Label115.Size = New System.Drawing.Size(197, 17)
		Me.Label115.TabIndex = 54
		Me.Label115.Text = "ABILITAZIONI POSSEDUTE"
		'
		'tipocqcest
		'
		Me.tipocqcest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tipocqcest.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tipocqcest.GotFocusColor = System.Drawing.Color.Yellow
		Me.tipocqcest.Location = New System.Drawing.Point(171, 114)
		Me.tipocqcest.LostFocusColor = System.Drawing.Color.White
		Me.tipocqcest.MaxLength = 15
		Me.tipocqcest.Name = "tipocqcest"
        Me.tipocqcest.ReadOnly = True
		Me.tipocqcest.Size = New System.Drawing.Size(148, 25)
		Me.tipocqcest.TabIndex = 6
		'
		'Label113
		'
		Me.Label113.AutoSize = True
		Me.Label113.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label113.ForeColor = System.Drawing.Color.White
		Me.Label113.Location = New System.Drawing.Point(11, 94)
		Me.Label113.Name = "Label113"
		Me.Label113.Size = New System.Drawing.Size(132, 17)
		Me.Label113.TabIndex = 64
		Me.Label113.Text = "N° C.Q.C. ESTERA"
		'
		'Label119
		'
		Me.Label119.AutoSize = True
		Me.Label119.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label119.ForeColor = System.Drawing.Color.White
		Me.Label119.Location = New System.Drawing.Point(340, 94)
		Me.Label119.Name = "Label119"
		Me.Label119.Size = New System.Drawing.Size(103, 17)
		Me.Label119.TabIndex = 82
		Me.Label119.Text = "SCAD. MERCI"
		Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label116
		'
		Me.Label116.AutoSize = True
		Me.Label116.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label116.ForeColor = System.Drawing.Color.White
		Me.Label116.Location = New System.Drawing.Point(274, 35)
		Me.Label116.Name = "Label116"
		Me.Label116.Size = New System.Drawing.Size(89, 17)
		Me.Label116.TabIndex = 33
		Me.Label116.Text = "TIPO C.Q.C."
		Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label120
		'
		Me.Label120.AutoSize = True
		Me.Label120.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label120.ForeColor = System.Drawing.Color.White
		Me.Label120.Location = New System.Drawing.Point(169, 94)
		Me.Label120.Name = "Label120"
		Me.Label120.Size = New System.Drawing.Size(149, 17)
		Me.Label120.TabIndex = 80
		Me.Label120.Text = "TIPO C.Q.C. ESTERA"
		Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'protpreccqccard
		'
		Me.protpreccqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.protpreccqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.protpreccqccard.GotFocusColor = System.Drawing.Color.Yellow
		Me.protpreccqccard.Location = New System.Drawing.Point(590, 114)
		Me.protpreccqccard.LostFocusColor = System.Drawing.Color.White
		Me.protpreccqccard.MaxLength = 10
		Me.protpreccqccard.Name = "protpreccqccard"
        Me.protpreccqccard.ReadOnly = True
		Me.protpreccqccard.Size = New System.Drawing.Size(111, 25)
		Me.protpreccqccard.TabIndex = 9
		'
		'motirichiestacard
		'
		Me.motirichiestacard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.motirichiestacard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.motirichiestacard.GotFocusColor = System.Drawing.Color.Yellow
		Me.motirichiestacard.Location = New System.Drawing.Point(13, 55)
		Me.motirichiestacard.LostFocusColor = System.Drawing.Color.White
		Me.motirichiestacard.MaxLength = 10
		Me.motirichiestacard.Name = "motirichiestacard"
        Me.motirichiestacard.ReadOnly = True
        Me.motirichiestacard.Size = New System.Drawing.Size(250, 25)
		Me.motirichiestacard.TabIndex = 0
		'
		'abiposscqccard
		'
		Me.abiposscqccard.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.abiposscqccard.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.abiposscqccard.GotFocusColor = System.Drawing.Color.Yellow
		Me.abiposscqccard.Location = New System.Drawing.Point(591, 55)
		Me.abiposscqccard.LostFocusColor = System.Drawing.Color.White
		Me.abiposscqccard.MaxLength = 10
		Me.abiposscqccard.Name = "abiposscqccard"
        Me.abiposscqccard.ReadOnly = True
		Me.abiposscqccard.Size = New System.Drawing.Size(191, 25)
		Me.abiposscqccard.TabIndex = 3
		'
		'Label112
		'
		Me.Label112.AutoSize = True
		Me.Label112.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label112.ForeColor = System.Drawing.Color.White
		Me.Label112.Location = New System.Drawing.Point(590, 94)
		Me.Label112.Name = "Label112"
		Me.Label112.Size = New System.Drawing.Size(116, 17)
		Me.Label112.TabIndex = 69
		Me.Label112.Text = "PROT. PRECED."
		'
		'ComboBox1
		'
		Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox1.DropDownWidth = 300
		Me.ComboBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox1.FormattingEnabled = True
		Me.ComboBox1.IntegralHeight = False
		Me.ComboBox1.ItemHeight = 17
		Me.ComboBox1.Items.AddRange(New Object() {"", "DETERIORAMENTO", "EMISS. CQC PER TITOLO", "ESAME CON ATT. PROV.", "ESAMI", "RINNOVO DOCUMENTO"})
		Me.ComboBox1.Location = New System.Drawing.Point(413, 22)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(237, 25)
		Me.ComboBox1.TabIndex = 81
        Me.ComboBox1.Visible = False
		'
		'ComboBox2
		'
		Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBox2.FormattingEnabled = True
		Me.ComboBox2.IntegralHeight = False
		Me.ComboBox2.Items.AddRange(New Object() {"", "D", "I", "Z", "N", "R"})
		Me.ComboBox2.Location = New System.Drawing.Point(165, 22)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size(237, 23)
		Me.ComboBox2.TabIndex = 111
        Me.ComboBox2.Visible = False
		'
		'base
		'
		Me.base.BackColor = System.Drawing.Color.Navy
		Me.base.Controls.Add(Me.btnAnteprima)
		Me.base.Controls.Add(Me.btnStampa)
		Me.base.Controls.Add(Me.btnBack)
		Me.base.Controls.Add(Me.autoscuola)
		Me.base.Controls.Add(Me.GroupBox2)
		Me.base.Controls.Add(Me.AnaRes)
		Me.base.Controls.Add(Me.GroupPatRil)
		Me.base.Controls.Add(Me.GroupeSAMI)
		Me.base.Controls.Add(Me.GrouppatCQCRil)
		Me.base.Controls.Add(Me.GroupInt)
		Me.base.Controls.Add(Me.GroupArc)
		Me.base.Controls.Add(Me.GroupDupl)
		Me.base.Controls.Add(Me.GroupRinn)
		Me.base.Controls.Add(Me.GroupCQCcard)
		Me.base.Controls.Add(Me.GroupPatCQC)
		Me.base.Location = New System.Drawing.Point(0, 0)
		Me.base.Name = "base"
		Me.base.Size = New System.Drawing.Size(1144, 675)
		Me.base.TabIndex = 12
		'
		'GroupArc
		'
		Me.GroupArc.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.GroupArc.Controls.Add(Me.scaperA)
		Me.GroupArc.Controls.Add(Me.Label65)
		Me.GroupArc.Controls.Add(Me.tipcqcA)
		Me.GroupArc.Controls.Add(Me.scamerA)
		Me.GroupArc.Controls.Add(Me.Label95)
		Me.GroupArc.Controls.Add(Me.Label100)
		Me.GroupArc.Controls.Add(Me.btnAbilitA)
		Me.GroupArc.Controls.Add(Me.scapatA)
		Me.GroupArc.Controls.Add(Me.Label66)
		Me.GroupArc.Controls.Add(Me.npatpossA)
		Me.GroupArc.Controls.Add(Me.Label67)
		Me.GroupArc.Controls.Add(Me.emipatA)
		Me.GroupArc.Controls.Add(Me.Label99)
		Me.GroupArc.Controls.Add(Me.Label121)
		Me.GroupArc.Controls.Add(Me.abipossA)
		Me.GroupArc.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupArc.ForeColor = System.Drawing.Color.Yellow
		Me.GroupArc.Location = New System.Drawing.Point(5, 369)
		Me.GroupArc.Name = "GroupArc"
		Me.GroupArc.Size = New System.Drawing.Size(1135, 142)
		Me.GroupArc.TabIndex = 8
		Me.GroupArc.TabStop = False
		Me.GroupArc.Text = " Dati Documenti Posseduti  "
        Me.GroupArc.Visible = False
		'
		'scaperA
		'
		Me.scaperA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scaperA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scaperA.GotFocusColor = System.Drawing.Color.Yellow
		Me.scaperA.Location = New System.Drawing.Point(1022, 90)
		Me.scaperA.LostFocusColor = System.Drawing.Color.White
		Me.scaperA.MaxLength = 35
		Me.scaperA.Name = "scaperA"
        Me.scaperA.ReadOnly = True
		Me.scaperA.Size = New System.Drawing.Size(104, 25)
		Me.scaperA.TabIndex = 7
		'
		'Label65
		'
		Me.Label65.AutoSize = True
		Me.Label65.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label65.ForeColor = System.Drawing.Color.White
		Me.Label65.Location = New System.Drawing.Point(1023, 70)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(96, 17)
		Me.Label65.TabIndex = 90
		Me.Label65.Text = "SCAD. PERS."
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'tipcqcA
		'
		Me.tipcqcA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.tipcqcA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tipcqcA.GotFocusColor = System.Drawing.Color.Yellow
		Me.tipcqcA.Location = New System.Drawing.Point(679, 92)
		Me.tipcqcA.LostFocusColor = System.Drawing.Color.White
		Me.tipcqcA.MaxLength = 15
		Me.tipcqcA.Name = "tipcqcA"
        Me.tipcqcA.ReadOnly = True
		Me.tipcqcA.Size = New System.Drawing.Size(196, 25)
		Me.tipcqcA.TabIndex = 5
		'
		'scamerA
		'
		Me.scamerA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scamerA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scamerA.GotFocusColor = System.Drawing.Color.Yellow
		Me.scamerA.Location = New System.Drawing.Point(900, 91)
		Me.scamerA.LostFocusColor = System.Drawing.Color.White
		Me.scamerA.MaxLength = 35
		Me.scamerA.Name = "scamerA"
        Me.scamerA.ReadOnly = True
		Me.scamerA.Size = New System.Drawing.Size(104, 25)
		Me.scamerA.TabIndex = 6
		'
		'Label95
		'
		Me.Label95.AutoSize = True
		Me.Label95.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label95.ForeColor = System.Drawing.Color.White
		Me.Label95.Location = New System.Drawing.Point(901, 71)
		Me.Label95.Name = "Label95"
		Me.Label95.Size = New System.Drawing.Size(103, 17)
		Me.Label95.TabIndex = 89
		Me.Label95.Text = "SCAD. MERCI"
		Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label100
		'
		Me.Label100.AutoSize = True
		Me.Label100.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label100.ForeColor = System.Drawing.Color.White
		Me.Label100.Location = New System.Drawing.Point(677, 72)
		Me.Label100.Name = "Label100"
		Me.Label100.Size = New System.Drawing.Size(89, 17)
		Me.Label100.TabIndex = 88
		Me.Label100.Text = "TIPO C.Q.C."
		Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'scapatA
		'
		Me.scapatA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.scapatA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.scapatA.GotFocusColor = System.Drawing.Color.Yellow
		Me.scapatA.Location = New System.Drawing.Point(249, 92)
		Me.scapatA.LostFocusColor = System.Drawing.Color.White
		Me.scapatA.MaxLength = 10
		Me.scapatA.Name = "scapatA"
        Me.scapatA.ReadOnly = True
		Me.scapatA.Size = New System.Drawing.Size(83, 25)
		Me.scapatA.TabIndex = 2
		'
		'Label66
		'
		Me.Label66.AutoSize = True
		Me.Label66.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label66.ForeColor = System.Drawing.Color.White
		Me.Label66.Location = New System.Drawing.Point(246, 72)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(88, 17)
		Me.Label66.TabIndex = 76
		Me.Label66.Text = "SCADENZA"
		'
		'npatpossA
		'
		Me.npatpossA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.npatpossA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.npatpossA.GotFocusColor = System.Drawing.Color.Yellow
		Me.npatpossA.Location = New System.Drawing.Point(11, 92)
		Me.npatpossA.LostFocusColor = System.Drawing.Color.White
		Me.npatpossA.MaxLength = 15
		Me.npatpossA.Name = "npatpossA"
        Me.npatpossA.ReadOnly = True
		Me.npatpossA.Size = New System.Drawing.Size(113, 25)
		Me.npatpossA.TabIndex = 0
		'
		'Label67
		'
		Me.Label67.AutoSize = True
		Me.Label67.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label67.ForeColor = System.Drawing.Color.White
		Me.Label67.Location = New System.Drawing.Point(14, 72)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(102, 17)
		Me.Label67.TabIndex = 74
		Me.Label67.Text = "N° PAT. POSS."
		Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'emipatA
		'
		Me.emipatA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.emipatA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.emipatA.GotFocusColor = System.Drawing.Color.Yellow
		Me.emipatA.Location = New System.Drawing.Point(145, 92)
		Me.emipatA.LostFocusColor = System.Drawing.Color.White
		Me.emipatA.MaxLength = 10
		Me.emipatA.Name = "emipatA"
        Me.emipatA.ReadOnly = True
		Me.emipatA.Size = New System.Drawing.Size(83, 25)
		Me.emipatA.TabIndex = 1
		'
		'Label99
		'
		Me.Label99.AutoSize = True
		Me.Label99.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label99.ForeColor = System.Drawing.Color.White
		Me.Label99.Location = New System.Drawing.Point(144, 72)
		Me.Label99.Name = "Label99"
		Me.Label99.Size = New System.Drawing.Size(87, 17)
		Me.Label99.TabIndex = 69
		Me.Label99.Text = "EMISSIONE"
		'
		'Label121
		'
		Me.Label121.AutoSize = True
		Me.Label121.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label121.ForeColor = System.Drawing.Color.White
		Me.Label121.Location = New System.Drawing.Point(356, 72)
		Me.Label121.Name = "Label121"
		Me.Label121.Size = New System.Drawing.Size(197, 17)
		Me.Label121.TabIndex = 54
		Me.Label121.Text = "ABILITAZIONI POSSEDUTE"
		'
		'abipossA
		'
		Me.abipossA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.abipossA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.abipossA.GotFocusColor = System.Drawing.Color.Yellow
		Me.abipossA.Location = New System.Drawing.Point(357, 92)
		Me.abipossA.LostFocusColor = System.Drawing.Color.White
		Me.abipossA.MaxLength = 10
		Me.abipossA.Name = "abipossA"
        Me.abipossA.ReadOnly = True
		Me.abipossA.Size = New System.Drawing.Size(192, 25)
		Me.abipossA.TabIndex = 3
		'
		'frmRiepilogo
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1142, 681)
		Me.Controls.Add(Me.base)
		Me.Controls.Add(Me.GroupAbilitazioni)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.Name = "frmRiepilogo"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Scheda Riepilogativa"
		Me.autoscuola.ResumeLayout(False)
		Me.autoscuola.PerformLayout()
		Me.AnaRes.ResumeLayout(False)
		Me.AnaRes.PerformLayout()
		CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupeSAMI.ResumeLayout(False)
		Me.GroupeSAMI.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupInt.ResumeLayout(False)
		Me.GroupInt.PerformLayout()
		Me.GroupRinn.ResumeLayout(False)
		Me.GroupRinn.PerformLayout()
		Me.GroupPatRil.ResumeLayout(False)
		Me.GroupPatRil.PerformLayout()
		Me.PanAbilit.ResumeLayout(False)
		Me.PanAbilit.PerformLayout()
		Me.GroupAbilitazioni.ResumeLayout(False)
		Me.GroupAbilitazioni.PerformLayout()
		Me.GroupDupl.ResumeLayout(False)
		Me.GroupDupl.PerformLayout()
		Me.Panconv.ResumeLayout(False)
		Me.Panconv.PerformLayout()
		Me.GroupPatCQC.ResumeLayout(False)
		Me.GroupPatCQC.PerformLayout()
		Me.PanIta.ResumeLayout(False)
		Me.PanIta.PerformLayout()
		Me.GrouppatCQCRil.ResumeLayout(False)
		Me.GrouppatCQCRil.PerformLayout()
		Me.GroupCQCcard.ResumeLayout(False)
		Me.GroupCQCcard.PerformLayout()
		Me.base.ResumeLayout(False)
		Me.GroupArc.ResumeLayout(False)
		Me.GroupArc.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
End Class
