Partial Class newguide
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewTextBoxColumn67.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn67.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn67.Visible = False
        DataGridViewTextBoxColumn67.Width = 170
        DataGridViewTextBoxColumn68.DataPropertyName = "soldi"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridViewTextBoxColumn68.DefaultCellStyle = DataGridViewCellStyle90
        DataGridViewTextBoxColumn68.HeaderText = "euro"
        DataGridViewTextBoxColumn68.MinimumWidth = 2
        DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        DataGridViewTextBoxColumn68.ReadOnly = True
        DataGridViewTextBoxColumn68.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn68.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn68.Visible = False
        DataGridViewTextBoxColumn68.Width = 80
        DataGridViewTextBoxColumn69.DataPropertyName = "operatore_idoperatore"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle91.Format = "C2"
        DataGridViewCellStyle91.NullValue = Nothing
        DataGridViewTextBoxColumn69.DefaultCellStyle = DataGridViewCellStyle91
        DataGridViewTextBoxColumn69.HeaderText = "codice operatore"
        DataGridViewTextBoxColumn69.MinimumWidth = 218
        DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        DataGridViewTextBoxColumn69.ReadOnly = True
        DataGridViewTextBoxColumn69.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn69.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn69.Visible = False
        DataGridViewTextBoxColumn69.Width = 218
        DataGridViewTextBoxColumn70.DataPropertyName = "targa"
        DataGridViewTextBoxColumn70.HeaderText = "Targa"
        DataGridViewTextBoxColumn70.MinimumWidth = 218
        DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        DataGridViewTextBoxColumn70.ReadOnly = True
        DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn70.Visible = False
        DataGridViewTextBoxColumn70.Width = 218
        DataGridViewTextBoxColumn71.DataPropertyName = "targa"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn71.DefaultCellStyle = DataGridViewCellStyle92
        DataGridViewTextBoxColumn71.HeaderText = "tipoguida"
        DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        DataGridViewTextBoxColumn71.ReadOnly = True
        DataGridViewTextBoxColumn71.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn71.Visible = False
        DataGridViewTextBoxColumn71.Width = 80
        DataGridViewTextBoxColumn72.DataPropertyName = "cognome"
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn72.DefaultCellStyle = DataGridViewCellStyle93
        DataGridViewTextBoxColumn72.HeaderText = "codana"
        DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        DataGridViewTextBoxColumn72.ReadOnly = True
        DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn72.Visible = False
        DataGridViewTextBoxColumn72.Width = 170
        DataGridViewTextBoxColumn73.DataPropertyName = "durata"
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn73.DefaultCellStyle = DataGridViewCellStyle94
        DataGridViewTextBoxColumn73.HeaderText = "id guida"
        DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        DataGridViewTextBoxColumn73.ReadOnly = True
        DataGridViewTextBoxColumn73.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn73.Visible = False
        DataGridViewTextBoxColumn73.Width = 75
        DataGridViewTextBoxColumn74.DataPropertyName = "orainizio"
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn74.DefaultCellStyle = DataGridViewCellStyle95
        DataGridViewTextBoxColumn74.HeaderText = "timestamp"
        DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        DataGridViewTextBoxColumn74.ReadOnly = True
        DataGridViewTextBoxColumn74.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn74.Visible = False
        DataGridViewTextBoxColumn74.Width = 60
        DataGridViewTextBoxColumn75.DataPropertyName = "targa"
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn75.DefaultCellStyle = DataGridViewCellStyle96
        DataGridViewTextBoxColumn75.HeaderText = "note"
        DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        DataGridViewTextBoxColumn75.ReadOnly = True
        DataGridViewTextBoxColumn75.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn75.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn75.Visible = False
        DataGridViewTextBoxColumn75.Width = 150
        DataGridViewTextBoxColumn76.DataPropertyName = "idIstruttori"
        DataGridViewTextBoxColumn76.HeaderText = "stato"
        DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        DataGridViewTextBoxColumn76.ReadOnly = True
        DataGridViewTextBoxColumn76.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn76.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn76.Visible = False
        DataGridViewTextBoxColumn76.Width = 40
        DataGridViewTextBoxColumn77.DataPropertyName = "iscritti_cod_ana"
        DataGridViewTextBoxColumn77.HeaderText = "codice"
        DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        DataGridViewTextBoxColumn77.ReadOnly = True
        DataGridViewTextBoxColumn77.Visible = False
        DataGridViewTextBoxColumn77.Width = 370
        DataGridViewTextBoxColumn78.DataPropertyName = "idnewguiesa"
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn78.DefaultCellStyle = DataGridViewCellStyle97
        DataGridViewTextBoxColumn78.HeaderText = "codicein guiesa"
        DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        DataGridViewTextBoxColumn78.ReadOnly = True
        DataGridViewTextBoxColumn78.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn78.Visible = False
        DataGridViewTextBoxColumn78.Width = 170
        DataGridViewTextBoxColumn79.DataPropertyName = "nominativo"
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle98
        DataGridViewTextBoxColumn79.HeaderText = "COGNOME"
        DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        DataGridViewTextBoxColumn79.ReadOnly = True
        DataGridViewTextBoxColumn79.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn79.Width = 370
        DataGridViewTextBoxColumn80.DataPropertyName = "soldi"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle99.NullValue = Nothing
        DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle99
        DataGridViewTextBoxColumn80.HeaderText = "NOME"
        DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        DataGridViewTextBoxColumn80.ReadOnly = True
        DataGridViewTextBoxColumn80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn80.Width = 350
        DataGridViewTextBoxColumn81.DataPropertyName = "operatore_idoperatore"
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle100.Format = "C2"
        DataGridViewCellStyle100.NullValue = Nothing
        DataGridViewTextBoxColumn81.DefaultCellStyle = DataGridViewCellStyle100
        DataGridViewTextBoxColumn81.HeaderText = "PAGATO"
        DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        DataGridViewTextBoxColumn81.ReadOnly = True
        DataGridViewTextBoxColumn81.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn81.Visible = False
        DataGridViewTextBoxColumn81.Width = 150
        DataGridViewTextBoxColumn82.DataPropertyName = "nome"
        DataGridViewTextBoxColumn82.HeaderText = "Operatore"
        DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        DataGridViewTextBoxColumn82.ReadOnly = True
        DataGridViewTextBoxColumn82.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridViewTextBoxColumn82.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn82.Visible = False
        DataGridViewTextBoxColumn82.Width = 370
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1424, 696)
        Me.Controls.Add(Me.GroupGuideEsami)
        Me.Controls.Add(Me.GroupCandEsame)
        Me.Controls.Add(Me.gbNotifiche)
        Me.Controls.Add(Me.gbGuida)
        Me.Controls.Add(Me.dgvalutazioni)
        Me.Controls.Add(Me.btnCloseCal)
        Me.Controls.Add(Me.calendario)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.labDom)
        Me.Controls.Add(Me.barraMenu)
        Me.Controls.Add(Me.labSab)
        Me.Controls.Add(Me.labLun)
        Me.Controls.Add(Me.labMar)
        Me.Controls.Add(Me.labVen)
        Me.Controls.Add(Me.labMer)
        Me.Controls.Add(Me.labGio)
        Me.Controls.Add(Me.eleIstrut)
        Me.Controls.Add(Me.gbVal)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "newguide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " "
        Me.base.ResumeLayout(False)
        CType(Me.orari, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barraMenu.ResumeLayout(False)
        Me.barraMenu.PerformLayout()
        CType(Me.eleIstrut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbGuida.ResumeLayout(False)
        Me.gbGuida.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.OptMenuGrid.ResumeLayout(False)
        Me.GroupGuideEsami.ResumeLayout(False)
        Me.GroupGuideEsami.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.eleGuideEsame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupCandEsame.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.fotoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNotifiche.ResumeLayout(False)
        Me.gbNotifiche.PerformLayout()
        Me.gbVal.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.dgVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvalutazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdomcand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgsabcand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvencand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dggiocand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgmercand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgmarcand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgluncand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
