Partial Class iscrAltro
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim dataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dataDE.Size = New System.Drawing.Size(92, 21)
        Me.dataDE.TabIndex = 99
        Me.dataDE.Tag = "14"
        Me.dataDE.Visible = False
        Me.dataD1E.BackColor = System.Drawing.Color.Transparent
        Me.dataD1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1E.Location = New System.Drawing.Point(249, 347)
        Me.dataD1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD1E.Name = "dataD1E"
        Me.dataD1E.Size = New System.Drawing.Size(92, 21)
        Me.dataD1E.TabIndex = 92
        Me.dataD1E.Tag = "13"
        Me.dataD1E.Visible = False
        Me.dataCE.BackColor = System.Drawing.Color.Transparent
        Me.dataCE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataCE.Location = New System.Drawing.Point(249, 323)
        Me.dataCE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataCE.Name = "dataCE"
        Me.dataCE.Size = New System.Drawing.Size(92, 21)
        Me.dataCE.TabIndex = 85
        Me.dataCE.Tag = "12"
        Me.dataCE.Visible = False
        Me.dataC1E.BackColor = System.Drawing.Color.Transparent
        Me.dataC1E.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1E.Location = New System.Drawing.Point(249, 299)
        Me.dataC1E.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1E.Name = "dataC1E"
        Me.dataC1E.Size = New System.Drawing.Size(92, 21)
        Me.dataC1E.TabIndex = 78
        Me.dataC1E.Tag = "11"
        Me.dataC1E.Visible = False
        Me.dataBE.BackColor = System.Drawing.Color.Transparent
        Me.dataBE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataBE.Location = New System.Drawing.Point(249, 275)
        Me.dataBE.Margin = New System.Windows.Forms.Padding(9)
        Me.dataBE.Name = "dataBE"
        Me.dataBE.Size = New System.Drawing.Size(92, 21)
        Me.dataBE.TabIndex = 71
        Me.dataBE.Tag = "10"
        Me.dataBE.Visible = False
        Me.dataD.BackColor = System.Drawing.Color.Transparent
        Me.dataD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD.Location = New System.Drawing.Point(249, 251)
        Me.dataD.Margin = New System.Windows.Forms.Padding(9)
        Me.dataD.Name = "dataD"
        Me.dataD.Size = New System.Drawing.Size(92, 21)
        Me.dataD.TabIndex = 64
        Me.dataD.Tag = "9"
        Me.dataD.Visible = False
        Me.dataD1.BackColor = System.Drawing.Color.Transparent
        Me.dataD1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataD1.Location = New System.Drawing.Point(249, 227)
        Me.dataD1.Margin = New System.Windows.Forms.Padding(0)
        Me.dataD1.Name = "dataD1"
        Me.dataD1.Size = New System.Drawing.Size(92, 21)
        Me.dataD1.TabIndex = 57
        Me.dataD1.Tag = "8"
        Me.dataD1.Visible = False
        Me.dataC.BackColor = System.Drawing.Color.Transparent
        Me.dataC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC.Location = New System.Drawing.Point(249, 203)
        Me.dataC.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC.Name = "dataC"
        Me.dataC.Size = New System.Drawing.Size(92, 21)
        Me.dataC.TabIndex = 50
        Me.dataC.Tag = "7"
        Me.dataC.Visible = False
        Me.dataC1.BackColor = System.Drawing.Color.Transparent
        Me.dataC1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataC1.Location = New System.Drawing.Point(249, 179)
        Me.dataC1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataC1.Name = "dataC1"
        Me.dataC1.Size = New System.Drawing.Size(92, 21)
        Me.dataC1.TabIndex = 43
        Me.dataC1.Tag = "6"
        Me.dataC1.Visible = False
        Me.dataB.BackColor = System.Drawing.Color.Transparent
        Me.dataB.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB.Location = New System.Drawing.Point(249, 155)
        Me.dataB.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB.Name = "dataB"
        Me.dataB.Size = New System.Drawing.Size(92, 21)
        Me.dataB.TabIndex = 36
        Me.dataB.Tag = "5"
        Me.dataB.Visible = False
        Me.dataB1.BackColor = System.Drawing.Color.Transparent
        Me.dataB1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataB1.Location = New System.Drawing.Point(249, 131)
        Me.dataB1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataB1.Name = "dataB1"
        Me.dataB1.Size = New System.Drawing.Size(92, 21)
        Me.dataB1.TabIndex = 29
        Me.dataB1.Tag = "4"
        Me.dataB1.Visible = False
        Me.dataA.BackColor = System.Drawing.Color.Transparent
        Me.dataA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA.Location = New System.Drawing.Point(249, 107)
        Me.dataA.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA.Name = "dataA"
        Me.dataA.Size = New System.Drawing.Size(92, 21)
        Me.dataA.TabIndex = 22
        Me.dataA.Tag = "3"
        Me.dataA.Visible = False
        Me.dataA2.BackColor = System.Drawing.Color.Transparent
        Me.dataA2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA2.Location = New System.Drawing.Point(249, 83)
        Me.dataA2.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA2.Name = "dataA2"
        Me.dataA2.Size = New System.Drawing.Size(92, 21)
        Me.dataA2.TabIndex = 15
        Me.dataA2.Tag = "2"
        Me.dataA2.Visible = False
        Me.dataA1.BackColor = System.Drawing.Color.Transparent
        Me.dataA1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataA1.Location = New System.Drawing.Point(249, 59)
        Me.dataA1.Margin = New System.Windows.Forms.Padding(9)
        Me.dataA1.Name = "dataA1"
        Me.dataA1.Size = New System.Drawing.Size(92, 21)
        Me.dataA1.TabIndex = 8
        Me.dataA1.Tag = "1"
        Me.dataA1.Visible = False
        Me.ppStampa.BackColor = System.Drawing.Color.White
        Me.ppStampa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ppStampa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppStampa.GotFocusColor = System.Drawing.Color.Yellow
        Me.ppStampa.Location = New System.Drawing.Point(574, 85)
        Me.ppStampa.LostFocusColor = System.Drawing.Color.White
        Me.ppStampa.MaxLength = 16
        Me.ppStampa.Name = "ppStampa"
        Me.ppStampa.ReadOnly = True
        Me.ppStampa.Size = New System.Drawing.Size(210, 25)
        Me.ppStampa.TabIndex = 4
        Me.ppStampa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ppDatins.BackColor = System.Drawing.Color.Transparent
        Me.ppDatins.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppDatins.ForeColor = System.Drawing.Color.Black
        Me.ppDatins.Location = New System.Drawing.Point(151, 85)
        Me.ppDatins.Margin = New System.Windows.Forms.Padding(6)
        Me.ppDatins.Name = "ppDatins"
        Me.ppDatins.Size = New System.Drawing.Size(90, 29)
        Me.ppDatins.TabIndex = 1
        Me.nregpp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nregpp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nregpp.GotFocusColor = System.Drawing.Color.Yellow
        Me.nregpp.Location = New System.Drawing.Point(798, 85)
        Me.nregpp.LostFocusColor = System.Drawing.Color.White
        Me.nregpp.Margin = New System.Windows.Forms.Padding(0)
        Me.nregpp.MaxLength = 6
        Me.nregpp.Name = "nregpp"
        Me.nregpp.Size = New System.Drawing.Size(61, 25)
        Me.nregpp.TabIndex = 5
        Me.nregpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.datregPP.BackColor = System.Drawing.Color.Transparent
        Me.datregPP.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datregPP.Location = New System.Drawing.Point(876, 84)
        Me.datregPP.Margin = New System.Windows.Forms.Padding(0)
        Me.datregPP.Name = "datregPP"
        Me.datregPP.Size = New System.Drawing.Size(95, 29)
        Me.datregPP.TabIndex = 6
        Me.ppDescrCM.BackColor = System.Drawing.Color.White
        Me.ppDescrCM.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ppDescrCM.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppDescrCM.GotFocusColor = System.Drawing.Color.Yellow
        Me.ppDescrCM.Location = New System.Drawing.Point(444, 97)
        Me.ppDescrCM.LostFocusColor = System.Drawing.Color.White
        Me.ppDescrCM.MaxLength = 60
        Me.ppDescrCM.Name = "ppDescrCM"
        Me.ppDescrCM.Size = New System.Drawing.Size(399, 25)
        Me.ppDescrCM.TabIndex = 2
        Me.ppDatVis.BackColor = System.Drawing.Color.Transparent
        Me.ppDatVis.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppDatVis.ForeColor = System.Drawing.Color.Black
        Me.ppDatVis.Location = New System.Drawing.Point(45, 98)
        Me.ppDatVis.Margin = New System.Windows.Forms.Padding(6)
        Me.ppDatVis.Name = "ppDatVis"
        Me.ppDatVis.Size = New System.Drawing.Size(95, 29)
        Me.ppDatVis.TabIndex = 0
        Me.idRichPApp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.idRichPApp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idRichPApp.GotFocusColor = System.Drawing.Color.Yellow
        Me.idRichPApp.Location = New System.Drawing.Point(16, 52)
        Me.idRichPApp.LostFocusColor = System.Drawing.Color.White
        Me.idRichPApp.MaxLength = 15
        Me.idRichPApp.Name = "idRichPApp"
        Me.idRichPApp.ReadOnly = True
        Me.idRichPApp.Size = New System.Drawing.Size(132, 25)
        Me.idRichPApp.TabIndex = 0
        Me.idRichPApp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pagopapp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.pagopapp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagopapp.GotFocusColor = System.Drawing.Color.Yellow
        Me.pagopapp.Location = New System.Drawing.Point(259, 52)
        Me.pagopapp.LostFocusColor = System.Drawing.Color.White
        Me.pagopapp.MaxLength = 17
        Me.pagopapp.Name = "pagopapp"
        Me.pagopapp.Size = New System.Drawing.Size(173, 25)
        Me.pagopapp.TabIndex = 3
        Me.pagopapp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ppIdPagam.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ppIdPagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppIdPagam.GotFocusColor = System.Drawing.Color.Yellow
        Me.ppIdPagam.Location = New System.Drawing.Point(859, 43)
        Me.ppIdPagam.LostFocusColor = System.Drawing.Color.White
        Me.ppIdPagam.MaxLength = 20
        Me.ppIdPagam.Name = "ppIdPagam"
        Me.ppIdPagam.ReadOnly = True
        Me.ppIdPagam.Size = New System.Drawing.Size(173, 25)
        Me.ppIdPagam.TabIndex = 3
        dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDescr.DefaultCellStyle = dataGridViewCellStyle7
        Me.dgDescr.HeaderText = "DESCRIZIONE COSTO"
        Me.dgDescr.Name = "dgDescr"
        Me.dgDescr.ReadOnly = True
        Me.dgDescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgDescr.Width = 310
        Me.dgModi.HeaderText = "modificata"
        Me.dgModi.Name = "dgModi"
        Me.dgModi.ReadOnly = True
        Me.dgModi.Visible = False
        dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle8.Format = "C2"
        dataGridViewCellStyle8.NullValue = Nothing
        Me.dgImp.DefaultCellStyle = dataGridViewCellStyle8
        Me.dgImp.HeaderText = "IMPORTO"
        Me.dgImp.Name = "dgImp"
        Me.dgImp.ReadOnly = True
        Me.dgImp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgImp.Width = 110
        dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgMulti.DefaultCellStyle = dataGridViewCellStyle9
        Me.dgMulti.HeaderText = "TIPO DI ADDEBITO"
        Me.dgMulti.Name = "dgMulti"
        Me.dgMulti.ReadOnly = True
        Me.dgMulti.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgMulti.Width = 310
        dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgCompr.DefaultCellStyle = dataGridViewCellStyle10
        Me.dgCompr.HeaderText = "DA ESCLUDERE DAL CONTEGGIO"
        Me.dgCompr.Name = "dgCompr"
        Me.dgCompr.ReadOnly = True
        Me.dgCompr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgCompr.Width = 260
        Me.dgIdDett.HeaderText = "iddett"
        Me.dgIdDett.Name = "dgIdDett"
        Me.dgIdDett.ReadOnly = True
        Me.dgIdDett.Visible = False
        Me.txtCausale.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCausale.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCausale.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtCausale.Location = New System.Drawing.Point(318, 367)
        Me.txtCausale.LostFocusColor = System.Drawing.Color.White
        Me.txtCausale.MaxLength = 100
        Me.txtCausale.Multiline = True
        Me.txtCausale.Name = "txtCausale"
        Me.txtCausale.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCausale.Size = New System.Drawing.Size(395, 83)
        Me.txtCausale.TabIndex = 3
        Me.txtCausale.Visible = False
        Me.dataaccold.BackColor = System.Drawing.Color.Transparent
        Me.dataaccold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dataaccold.Location = New System.Drawing.Point(748, 450)
        Me.dataaccold.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.dataaccold.Name = "dataaccold"
        Me.dataaccold.Size = New System.Drawing.Size(109, 33)
        Me.dataaccold.TabIndex = 62
        Me.dataaccold.Visible = False
        Me.moti11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.moti11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moti11.GotFocusColor = System.Drawing.Color.Yellow
        Me.moti11.Location = New System.Drawing.Point(207, 497)
        Me.moti11.LostFocusColor = System.Drawing.Color.White
        Me.moti11.MaxLength = 60
        Me.moti11.Name = "moti11"
        Me.moti11.Size = New System.Drawing.Size(620, 26)
        Me.moti11.TabIndex = 5
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(273, 632)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 200
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(1015, 50)
        Me.txtNote.TabIndex = 45
        Me.txtNote.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1154, 616)
        Me.Controls.Add(Me.BASE)
        Me.Controls.Add(Me.attesa)
        Me.Controls.Add(Me.txtNote)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "iscrAltro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nuova Iscrizione"
        Me.BASE.ResumeLayout(False)
        Me.BASE.PerformLayout()
        Me.schede.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.autoscuola.ResumeLayout(False)
        Me.autoscuola.PerformLayout()
        Me.AnaRes.ResumeLayout(False)
        Me.AnaRes.PerformLayout()
        Me.GroupScans.ResumeLayout(False)
        CType(Me.firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDiacri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupArchivio.ResumeLayout(False)
        Me.GroupArchivio.PerformLayout()
        Me.PanArchivio.ResumeLayout(False)
        Me.PanArchivio.PerformLayout()
        Me.PanPermesso.ResumeLayout(False)
        Me.PanPermesso.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Abilitaz.ResumeLayout(False)
        Me.Abilitaz.PerformLayout()
        Me.panPagopa.ResumeLayout(False)
        Me.panPagopa.PerformLayout()
        Me.PanAbilit.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupPag.ResumeLayout(False)
        Me.GroupPag.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picCheckppg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picunCheckppg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgPrezzi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrivacy.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
