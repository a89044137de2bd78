Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'privCb2no
        '
        Me.privCb2no.Location = New System.Drawing.Point(445, 300)
        Me.privCb2no.Name = "privCb2no"
        Me.privCb2no.Size = New System.Drawing.Size(217, 32)
        Me.privCb2no.TabIndex = 3
        Me.privCb2no.Text = "Rifiuta il consenso"
        Me.privCb2no.UseVisualStyleBackColor = True
        '
        'privCb2ok
        '
        Me.privCb2ok.AutoSize = True
        Me.privCb2ok.Checked = True
        Me.privCb2ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb2ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb2ok.Location = New System.Drawing.Point(46, 300)
        Me.privCb2ok.Name = "privCb2ok"
        Me.privCb2ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb2ok.TabIndex = 2
        Me.privCb2ok.Text = "Conferisce il consenso"
        Me.privCb2ok.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(42, 240)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(591, 57)
        Me.Label69.TabIndex = 16
        Me.Label69.Text = "Acconsente all'utillizzo della propria immagine su foto o video da utilizzare su s" & _
    "iti o pagine internet di competenza dell'autoscuola"
        '
        'privCb1no
        '
        Me.privCb1no.AutoSize = True
        Me.privCb1no.Location = New System.Drawing.Point(445, 160)
        Me.privCb1no.Name = "privCb1no"
        Me.privCb1no.Size = New System.Drawing.Size(217, 32)
        Me.privCb1no.TabIndex = 1
        Me.privCb1no.Text = "Rifiuta il consenso"
        Me.privCb1no.UseVisualStyleBackColor = True
        '
        'privCb1ok
        '
        Me.privCb1ok.AutoSize = True
        Me.privCb1ok.Checked = True
        Me.privCb1ok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.privCb1ok.ForeColor = System.Drawing.Color.LawnGreen
        Me.privCb1ok.Location = New System.Drawing.Point(46, 160)
        Me.privCb1ok.Name = "privCb1ok"
        Me.privCb1ok.Size = New System.Drawing.Size(254, 32)
        Me.privCb1ok.TabIndex = 0
        Me.privCb1ok.Text = "Conferisce il consenso"
        Me.privCb1ok.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(42, 62)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(448, 26)
        Me.Label70.TabIndex = 13
        Me.Label70.Text = "CONSENSO AL TRATTAMENTO DEI DATI"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(42, 105)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(591, 56)
        Me.Label75.TabIndex = 5
        Me.Label75.Text = "Acconsente di ricevere messaggi di cortesia (ad es. avviso scadenza patente, comu" & _
    "nicazioni riguardo servizi dell'autoscuola o la propria iscrizione)"
        '
        'request
        '
        Me.request.Location = New System.Drawing.Point(1155, 20)
        Me.request.Name = "request"
        Me.request.Size = New System.Drawing.Size(446, 229)
        Me.request.TabIndex = 44
        Me.request.Text = ""
        Me.request.Visible = False
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Yellow
        Me.Label59.Location = New System.Drawing.Point(1431, 109)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(154, 46)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "ABILITAZIONI POSSEDUTE"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Visible = False
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Yellow
        Me.Label58.Location = New System.Drawing.Point(1224, 108)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(154, 46)
        Me.Label58.TabIndex = 58
        Me.Label58.Text = "ABILITAZIONI RICHIESTE"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.Visible = False
        '
        'attesa
        '
        Me.attesa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.attesa.Controls.Add(Me.Label148)
        Me.attesa.Location = New System.Drawing.Point(355, 159)
        Me.attesa.Name = "attesa"
        Me.attesa.Size = New System.Drawing.Size(448, 90)
        Me.attesa.TabIndex = 16
        Me.attesa.TabStop = False
        Me.attesa.Visible = False
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Times New Roman", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Yellow
        Me.Label148.Location = New System.Drawing.Point(4, 29)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(441, 50)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Attendere ... invio richiesta in corso ..."
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "DESCRIZIONE COSTO"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 310
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "modificata"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "IMPORTO"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.HeaderText = "TIPO DI ADDEBITO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 310
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn5.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 260
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "iddett"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'txtNote
        '
        Me.txtNote.BackColor = System.Drawing.Color.White
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(1184, 297)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1015, 50)
        Me.txtNote.TabIndex = 3
        Me.txtNote.Visible = False
        '
        'tPatrich
        '
        Me.tPatrich.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatrich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatrich.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatrich.Location = New System.Drawing.Point(1223, 155)
        Me.tPatrich.LostFocusColor = System.Drawing.Color.White
        Me.tPatrich.MaxLength = 35
        Me.tPatrich.Multiline = True
        Me.tPatrich.Name = "tPatrich"
        Me.tPatrich.ReadOnly = True
        Me.tPatrich.Size = New System.Drawing.Size(155, 56)
        Me.tPatrich.TabIndex = 3
        Me.tPatrich.Visible = False
        '
        'tPatPoss
        '
        Me.tPatPoss.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tPatPoss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPatPoss.GotFocusColor = System.Drawing.Color.Yellow
        Me.tPatPoss.Location = New System.Drawing.Point(1430, 155)
        Me.tPatPoss.LostFocusColor = System.Drawing.Color.White
        Me.tPatPoss.MaxLength = 35
        Me.tPatPoss.Multiline = True
        Me.tPatPoss.Name = "tPatPoss"
        Me.tPatPoss.ReadOnly = True
        Me.tPatPoss.Size = New System.Drawing.Size(155, 56)
        Me.tPatPoss.TabIndex = 4
        Me.tPatPoss.Visible = False
        '
        'iscrEsame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1158, 694)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.tPatrich)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.tPatPoss)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.request)
        Me.Controls.Add(Me.attesa)
        Me.Controls.Add(Me.BASE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "iscrEsame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conseguimento per Esame"
        Me.BASE.ResumeLayout(False)
        Me.schede.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.groupPatente.ResumeLayout(False)
        Me.groupPatente.PerformLayout()
        Me.autoscuola.ResumeLayout(False)
        Me.autoscuola.PerformLayout()
        Me.GroupProint.ResumeLayout(False)
        Me.GroupProint.PerformLayout()
        Me.Groupdocum.ResumeLayout(False)
        Me.Groupdocum.PerformLayout()
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupPag.ResumeLayout(False)
        Me.GroupPag.PerformLayout()
        Me.panPagopa.ResumeLayout(False)
        Me.panPagopa.PerformLayout()
        Me.Pannopag.ResumeLayout(False)
        Me.Panrecucre.ResumeLayout(False)
        Me.Panrecucre.PerformLayout()
        Me.Abilitaz.ResumeLayout(False)
        Me.Abilitaz.PerformLayout()
        Me.PanAbilit.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.panCertpagoPA.ResumeLayout(False)
        Me.panCertpagoPA.PerformLayout()
        Me.panCMselPag.ResumeLayout(False)
        Me.panCMselPag.PerformLayout()
        Me.panCMnopag.ResumeLayout(False)
        Me.panCMnopag.PerformLayout()
        Me.GroupProtRinn.ResumeLayout(False)
        Me.GroupProtRinn.PerformLayout()
        Me.GroupMedico.ResumeLayout(False)
        Me.GroupMedico.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrivacy.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
