Partial Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificare nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(57, 17)
        Me.Label91.TabIndex = 74
        Me.Label91.Text = "N° CIV."
        Me.Label91.Visible = false
        '
        'Label89
        '
        Me.Label89.AutoSize = true
        Me.Label89.Enabled = false
        Me.Label89.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(1382, 368)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(51, 17)
        Me.Label89.TabIndex = 86
        Me.Label89.Text = "PROV."
        Me.Label89.Visible = false
        '
        'ProvSped
        '
        Me.ProvSped.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProvSped.Enabled = false
        Me.ProvSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ProvSped.FormattingEnabled = true
        Me.ProvSped.IntegralHeight = false
        Me.ProvSped.ItemHeight = 17
        Me.ProvSped.Location = New System.Drawing.Point(1385, 385)
        Me.ProvSped.Name = "ProvSped"
        Me.ProvSped.Size = New System.Drawing.Size(56, 25)
        Me.ProvSped.TabIndex = 23
        Me.ProvSped.Visible = false
        '
        'Label90
        '
        Me.Label90.AutoSize = true
        Me.Label90.Enabled = false
        Me.Label90.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(1463, 368)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(48, 17)
        Me.Label90.TabIndex = 75
        Me.Label90.Text = "C.A.P."
        Me.Label90.Visible = false
        '
        'Label93
        '
        Me.Label93.AutoSize = true
        Me.Label93.Enabled = false
        Me.Label93.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(1577, 368)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(88, 17)
        Me.Label93.TabIndex = 70
        Me.Label93.Text = "TOPONIMO"
        Me.Label93.Visible = false
        '
        'Label94
        '
        Me.Label94.AutoSize = true
        Me.Label94.Enabled = false
        Me.Label94.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(1168, 368)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(163, 17)
        Me.Label94.TabIndex = 66
        Me.Label94.Text = "LOCALITA' RECAPITO"
        Me.Label94.Visible = false
        '
        'spedpat3
        '
        Me.spedpat3.AutoSize = true
        Me.spedpat3.BackColor = System.Drawing.Color.Transparent
        Me.spedpat3.Enabled = false
        Me.spedpat3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.spedpat3.ForeColor = System.Drawing.Color.White
        Me.spedpat3.Location = New System.Drawing.Point(1727, 333)
        Me.spedpat3.Name = "spedpat3"
        Me.spedpat3.Size = New System.Drawing.Size(75, 21)
        Me.spedpat3.TabIndex = 21
        Me.spedpat3.Text = "ALTRO"
        Me.spedpat3.UseVisualStyleBackColor = false
        Me.spedpat3.Visible = false
        '
        'spedpat2
        '
        Me.spedpat2.AutoSize = true
        Me.spedpat2.BackColor = System.Drawing.Color.Transparent
        Me.spedpat2.Enabled = false
        Me.spedpat2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.spedpat2.ForeColor = System.Drawing.Color.White
        Me.spedpat2.Location = New System.Drawing.Point(1576, 333)
        Me.spedpat2.Name = "spedpat2"
        Me.spedpat2.Size = New System.Drawing.Size(128, 21)
        Me.spedpat2.TabIndex = 20
        Me.spedpat2.TabStop = true
        Me.spedpat2.Text = "AUTOSCUOLA"
        Me.spedpat2.UseVisualStyleBackColor = false
        Me.spedpat2.Visible = false
        '
        'spedpat1
        '
        Me.spedpat1.AutoSize = true
        Me.spedpat1.BackColor = System.Drawing.Color.Transparent
        Me.spedpat1.Enabled = false
        Me.spedpat1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.spedpat1.ForeColor = System.Drawing.Color.White
        Me.spedpat1.Location = New System.Drawing.Point(1444, 333)
        Me.spedpat1.Name = "spedpat1"
        Me.spedpat1.Size = New System.Drawing.Size(109, 21)
        Me.spedpat1.TabIndex = 19
        Me.spedpat1.Text = "RESIDENZA"
        Me.spedpat1.UseVisualStyleBackColor = false
        Me.spedpat1.Visible = false
        '
        'Label95
        '
        Me.Label95.AutoSize = true
        Me.Label95.Enabled = false
        Me.Label95.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Yellow
        Me.Label95.Location = New System.Drawing.Point(1168, 334)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(257, 17)
        Me.Label95.TabIndex = 60
        Me.Label95.Text = "RECAPITO SPEDIZIONE PATENTE"
        Me.Label95.Visible = false
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.attesa.Controls.Add(Me.Label148)
        Me.attesa.Location = New System.Drawing.Point(356, 170)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(448, 90)
        Me.attesa.TabIndex = 21
        Me.attesa.TabStop = false
        Me.attesa.Visible = false
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Times New Roman", 18!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Yellow
        Me.Label148.Location = New System.Drawing.Point(4, 29)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(441, 50)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Attendere ... invio richiesta in corso ..."
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'response
        '
        Me.response.Location = New System.Drawing.Point(1245, 88)
        Me.response.Name = "response"
        Me.response.Size = New System.Drawing.Size(401, 242)
        Me.response.TabIndex = 22
        Me.response.Text = ""
        Me.response.Visible = false
        '
        'request
        '
        Me.request.Location = New System.Drawing.Point(1245, 398)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(401, 242)
        Me.request.TabIndex = 23
        Me.request.Text = ""
        Me.request.Visible = false
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = true
        '
        'txtNote
        '
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(1171, 36)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = true
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1015, 50)
        Me.txtNote.TabIndex = 20
        Me.txtNote.Visible = false
        '
        'indiSped
        '
        Me.indiSped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.indiSped.Enabled = false
        Me.indiSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.indiSped.GotFocusColor = System.Drawing.Color.Yellow
        Me.indiSped.Location = New System.Drawing.Point(1684, 385)
        Me.indiSped.LostFocusColor = System.Drawing.Color.White
        Me.indiSped.MaxLength = 60
        Me.indiSped.Name = "indiSped"
        Me.indiSped.Size = New System.Drawing.Size(402, 25)
        Me.indiSped.TabIndex = 26
        Me.indiSped.Visible = false
        '
        'ncivSped
        '
        Me.ncivSped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ncivSped.Enabled = false
        Me.ncivSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ncivSped.GotFocusColor = System.Drawing.Color.Yellow
        Me.ncivSped.Location = New System.Drawing.Point(2111, 385)
        Me.ncivSped.LostFocusColor = System.Drawing.Color.White
        Me.ncivSped.MaxLength = 6
        Me.ncivSped.Name = "ncivSped"
        Me.ncivSped.Size = New System.Drawing.Size(67, 25)
        Me.ncivSped.TabIndex = 27
        Me.ncivSped.Visible = false
        '
        'LocSped
        '
        Me.LocSped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LocSped.Enabled = false
        Me.LocSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LocSped.GotFocusColor = System.Drawing.Color.Yellow
        Me.LocSped.Location = New System.Drawing.Point(1171, 385)
        Me.LocSped.LostFocusColor = System.Drawing.Color.White
        Me.LocSped.MaxLength = 35
        Me.LocSped.Name = "LocSped"
        Me.LocSped.Size = New System.Drawing.Size(194, 25)
        Me.LocSped.TabIndex = 22
        Me.LocSped.Visible = false
        '
        'topoSped
        '
        Me.topoSped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.topoSped.Enabled = false
        Me.topoSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.topoSped.GotFocusColor = System.Drawing.Color.Yellow
        Me.topoSped.Location = New System.Drawing.Point(1580, 385)
        Me.topoSped.LostFocusColor = System.Drawing.Color.White
        Me.topoSped.MaxLength = 6
        Me.topoSped.Name = "topoSped"
        Me.topoSped.Size = New System.Drawing.Size(83, 25)
        Me.topoSped.TabIndex = 25
        Me.topoSped.Visible = false
        '
        'CapSped
        '
        Me.CapSped.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CapSped.Enabled = false
        Me.CapSped.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.CapSped.GotFocusColor = System.Drawing.Color.Yellow
        Me.CapSped.Location = New System.Drawing.Point(1462, 385)
        Me.CapSped.LostFocusColor = System.Drawing.Color.White
        Me.CapSped.MaxLength = 5
        Me.CapSped.Name = "CapSped"
        Me.CapSped.Size = New System.Drawing.Size(68, 25)
        Me.CapSped.TabIndex = 24
        Me.CapSped.Visible = false
        '
        'iscrPATCQC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1153, 694)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.response)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.indiSped)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.spedpat1)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.spedpat2)
        Me.Controls.Add(Me.spedpat3)
        Me.Controls.Add(Me.ProvSped)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.ncivSped)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.LocSped)
        Me.Controls.Add(Me.topoSped)
        Me.Controls.Add(Me.CapSped)
        Me.Controls.Add(Me.BASE)
        Me.Controls.Add(Me.attesa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.Name = "iscrPATCQC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Richiesta Patente C.Q.C. "
        Me.BASE.ResumeLayout(false)
        Me.schede.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.Groupdocum.ResumeLayout(false)
        Me.Groupdocum.PerformLayout
        Me.autoscuola.ResumeLayout(false)
        Me.autoscuola.PerformLayout
        Me.GroupProint.ResumeLayout(false)
        Me.GroupProint.PerformLayout
        Me.AnaRes.ResumeLayout(false)
        Me.AnaRes.PerformLayout
        Me.GroupScans.ResumeLayout(false)
        CType(Me.firma,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.foto,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picDiacri,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupPag.ResumeLayout(false)
        Me.GroupPag.PerformLayout
        Me.panPagopa.ResumeLayout(false)
        Me.panPagopa.PerformLayout
        Me.Pannopag.ResumeLayout(false)
        Me.Panrecucre.ResumeLayout(false)
        Me.Panrecucre.PerformLayout
        Me.GroupPatCQC.ResumeLayout(false)
        Me.GroupPatCQC.PerformLayout
        Me.TabPage4.ResumeLayout(false)
        Me.Abilitaz.ResumeLayout(false)
        Me.Abilitaz.PerformLayout
        Me.PanAbilit.ResumeLayout(false)
        Me.TabPage3.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.Panel2.ResumeLayout(false)
        CType(Me.dgPrezzi,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabPrivacy.ResumeLayout(false)
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.attesa.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
