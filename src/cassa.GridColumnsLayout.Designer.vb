Partial Class cassa
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle163 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle164 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle167 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle168 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle169 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle170 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle171 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle172 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle173 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle163.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle163.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle163.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle163.NullValue = Nothing
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle163
        Me.DataGridViewTextBoxColumn32.HeaderText = "iddett"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn32.Visible = False
        Me.DataGridViewTextBoxColumn32.Width = 120
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "descr"
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle164.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle164.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle164
        Me.DataGridViewTextBoxColumn33.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn33.Visible = False
        Me.DataGridViewTextBoxColumn33.Width = 400
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "importo"
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle165.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle165.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle165.Format = "C2"
        DataGridViewCellStyle165.NullValue = Nothing
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle165
        Me.DataGridViewTextBoxColumn34.HeaderText = "Importo"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn34.Visible = False
        Me.DataGridViewTextBoxColumn34.Width = 110
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "iva"
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle166.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle166.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle166
        Me.DataGridViewTextBoxColumn35.HeaderText = "I.V.A."
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn35.Visible = False
        Me.DataGridViewTextBoxColumn35.Width = 50
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "datariferim"
        DataGridViewCellStyle167.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle167.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle167.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle167
        Me.DataGridViewTextBoxColumn36.HeaderText = "Data Orario Annullamento"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn36.Visible = False
        Me.DataGridViewTextBoxColumn36.Width = 120
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "totscon"
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle168.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle168.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle168.Format = "G"
        DataGridViewCellStyle168.NullValue = Nothing
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle168
        Me.DataGridViewTextBoxColumn37.HeaderText = "Aliquota IVA % Natura Esenzione"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn37.Width = 130
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "status"
        DataGridViewCellStyle169.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle169.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle169.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle169.NullValue = Nothing
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle169
        Me.DataGridViewTextBoxColumn38.HeaderText = "Descrizione Natura"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn38.Width = 150
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "tippag"
        DataGridViewCellStyle170.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle170.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle170.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle170.Format = "C2"
        DataGridViewCellStyle170.NullValue = Nothing
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle170
        Me.DataGridViewTextBoxColumn39.HeaderText = "Imponibile"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn39.Width = 110
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "tiposco"
        DataGridViewCellStyle171.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle171.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle171.Format = "C2"
        DataGridViewCellStyle171.NullValue = Nothing
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle171
        Me.DataGridViewTextBoxColumn40.HeaderText = "Imposta Dovuta"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn40.Width = 110
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "riferimento"
        DataGridViewCellStyle172.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle172.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle172.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle172.Format = "C2"
        DataGridViewCellStyle172.NullValue = Nothing
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle172
        Me.DataGridViewTextBoxColumn41.HeaderText = "Imponibile Resi"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn41.Visible = False
        Me.DataGridViewTextBoxColumn41.Width = 110
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "datariferim"
        DataGridViewCellStyle173.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle173.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle173.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle173.Format = "C2"
        DataGridViewCellStyle173.NullValue = Nothing
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle173
        Me.DataGridViewTextBoxColumn42.HeaderText = "Imponibile Annulli"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn42.Width = 110
        '
        'cassa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 687)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.gridAutos)
        Me.Controls.Add(Me.dgAllelenchi)
        Me.Controls.Add(Me.rtEsenzione)
        Me.Controls.Add(Me.rtBody)
        Me.Controls.Add(Me.rtFinale)
        Me.Controls.Add(Me.rtTesta)
        Me.Controls.Add(Me.wb1)
        Me.Controls.Add(Me.gbOpzioni)
        Me.Controls.Add(Me.gbRicerca)
        Me.Controls.Add(Me.gbPIN)
        Me.Controls.Add(Me.base)
        Me.Controls.Add(Me.gbElenchi)
        Me.Controls.Add(Me.gbAddDett)
        Me.Controls.Add(Me.gbdettfree)
        Me.Controls.Add(Me.gbResoconAdE)
        Me.Controls.Add(Me.gbStaScon)
        Me.Controls.Add(Me.frmNomeModello)
        Me.Controls.Add(Me.attesa)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "cassa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cassa Telematica"
        Me.base.ResumeLayout(False)
        Me.panCalc.ResumeLayout(False)
        Me.panCalc.PerformLayout()
        Me.PanAde.ResumeLayout(False)
        Me.PanAde.PerformLayout()
        Me.panElenchi.ResumeLayout(False)
        CType(Me.dgSelEle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panDesc.ResumeLayout(False)
        CType(Me.dgSelDett, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panDett.ResumeLayout(False)
        CType(Me.dgDett, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbStaScon.ResumeLayout(False)
        Me.gbStaScon.PerformLayout()
        Me.attesa.ResumeLayout(False)
        Me.gbRicerca.ResumeLayout(False)
        Me.panRicerca.ResumeLayout(False)
        CType(Me.dgRic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panArch.ResumeLayout(False)
        Me.panArch.PerformLayout()
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbElenchi.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.eleModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.eledettagli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmNomeModello.ResumeLayout(False)
        Me.frmNomeModello.PerformLayout()
        CType(Me.dgAllelenchi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAddDett.ResumeLayout(False)
        Me.gbAddDett.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.eledettfree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbdettfree.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.gbOpzioni.ResumeLayout(False)
        Me.panButton.ResumeLayout(False)
        Me.panResocon.ResumeLayout(False)
        Me.panResocon.PerformLayout()
        Me.panParamRic.ResumeLayout(False)
        Me.panParamRic.PerformLayout()
        Me.panpass.ResumeLayout(False)
        Me.panpass.PerformLayout()
        Me.gbPIN.ResumeLayout(False)
        Me.gbPIN.PerformLayout()
        Me.gbResoconAdE.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.dgResAde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
