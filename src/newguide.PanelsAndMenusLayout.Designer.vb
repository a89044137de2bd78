<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newguide
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents lData6 As System.Windows.Forms.Label
    Friend WithEvents lData5 As System.Windows.Forms.Label
    Friend WithEvents lData4 As System.Windows.Forms.Label
    Friend WithEvents lData3 As System.Windows.Forms.Label
    Friend WithEvents ldata2 As System.Windows.Forms.Label
    Friend WithEvents lData1 As System.Windows.Forms.Label
    Friend WithEvents lData0 As System.Windows.Forms.Label
    Friend WithEvents scrollam As System.Windows.Forms.VScrollBar
    Friend WithEvents orari As System.Windows.Forms.DataGridView
    Friend WithEvents labDom As System.Windows.Forms.Label
    Friend WithEvents labSab As System.Windows.Forms.Label
    Friend WithEvents labVen As System.Windows.Forms.Label
    Friend WithEvents labGio As System.Windows.Forms.Label
    Friend WithEvents labMer As System.Windows.Forms.Label
    Friend WithEvents labLun As System.Windows.Forms.Label
    Friend WithEvents barraMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tSettimana As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LAutConn As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cbIstruttori As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnConfig As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnNotCand As System.Windows.Forms.Button
    Friend WithEvents btnAccetta As System.Windows.Forms.Button
    Friend WithEvents btnRifiuta As System.Windows.Forms.Button
    Friend WithEvents btnScheda As System.Windows.Forms.Button
    Friend WithEvents btnWA As System.Windows.Forms.Button
    Friend WithEvents OptMenuGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsBlocco As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsNP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsIV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsSblocco As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBloccoCont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsImpCon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRemoveCon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupGuideEsami As System.Windows.Forms.GroupBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btmadd As System.Windows.Forms.Button
    Friend WithEvents btmedit As System.Windows.Forms.Button
    Friend WithEvents btmdel As System.Windows.Forms.Button
    Friend WithEvents eleGuideEsame As System.Windows.Forms.DataGridView
    Friend WithEvents GroupCandEsame As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents labTipoGuida As System.Windows.Forms.Label
    Friend WithEvents txtngrid As System.Windows.Forms.Label
    Friend WithEvents txtesacand As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtsoldies As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents fotoes As System.Windows.Forms.PictureBox
    Friend WithEvents esRecuBtn As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents esBackbtn As System.Windows.Forms.Button
    Friend WithEvents esModifica As System.Windows.Forms.Label
    Friend WithEvents esConbtn As System.Windows.Forms.Button
    Friend WithEvents gbNotifiche As System.Windows.Forms.GroupBox
    Friend WithEvents gettone As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnBackNot As System.Windows.Forms.Button
    Friend WithEvents btnSendNot As System.Windows.Forms.Button
    Friend WithEvents gbVal As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents dgVal As System.Windows.Forms.DataGridView
    Friend WithEvents dgvalutazioni As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EsCogno As GarbeTo.MyTextBox
    Friend WithEvents txtnotifica As GarbeTo.MyTextBox
    Friend WithEvents txtdayguida As GarbeTo.MyTextBox
    Friend WithEvents istrCogn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents istrDurata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents istrOrainizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents istrTarga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents istrIdIstr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents istridcell As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtTotOk As GarbeTo.MyTextBox
    Friend WithEvents txtTotNo As GarbeTo.MyTextBox
    Friend WithEvents txtTotProve As GarbeTo.MyTextBox
    Friend WithEvents txtProveFatte As GarbeTo.MyTextBox
    Friend WithEvents txtIstr As GarbeTo.MyTextBox
    Friend WithEvents dgValdescr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgValesito As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgValOk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgValNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabsoldi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saboperatore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabtarga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabMod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabimgeuro As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sabimgmod As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents sabCodAna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabIdGuida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabNote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabStato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sabLuogo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lunMod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lunImgeuro As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents lunImgMod As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents lunCodAna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lunIdGuida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lunNote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lunStato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lunLuogo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.btnRifiuta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnRifiuta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRifiuta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRifiuta.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRifiuta.ForeColor = System.Drawing.Color.Black
        Me.btnRifiuta.Location = New System.Drawing.Point(256, 293)
        Me.btnRifiuta.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRifiuta.Name = "btnRifiuta"
        Me.btnRifiuta.Size = New System.Drawing.Size(118, 72)
        Me.btnRifiuta.TabIndex = 3
        Me.btnRifiuta.Text = "RIFIUTA RICHIESTA GUIDA"
        Me.btnRifiuta.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnRifiuta, "Imposta messaggio di rifiuto prenotazione guida")
        Me.btnRifiuta.UseVisualStyleBackColor = False
        '
        'btnScheda
        '
        Me.btnScheda.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnScheda.BackgroundImage = My.Resources.Resources.modifica
        Me.btnScheda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnScheda.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnScheda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScheda.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScheda.Location = New System.Drawing.Point(646, 410)
        Me.btnScheda.Name = "btnScheda"
        Me.btnScheda.Size = New System.Drawing.Size(57, 59)
        Me.btnScheda.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btnScheda, "Scheda di valutazione della prova di capacità")
        Me.btnScheda.UseVisualStyleBackColor = False
        '
        'btnWA
        '
        Me.btnWA.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnWA.BackgroundImage = My.Resources.Resources.whap
        Me.btnWA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnWA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWA.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWA.Location = New System.Drawing.Point(580, 410)
        Me.btnWA.Name = "btnWA"
        Me.btnWA.Size = New System.Drawing.Size(57, 59)
        Me.btnWA.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btnWA, "Avvisa il candidato su WhatsApp")
        Me.btnWA.UseVisualStyleBackColor = False
        '
        'labDataGiorno
        '
        Me.labDataGiorno.BackColor = System.Drawing.Color.Transparent
        Me.labDataGiorno.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labDataGiorno.ForeColor = System.Drawing.Color.White
        Me.labDataGiorno.Location = New System.Drawing.Point(13, 55)
        Me.labDataGiorno.Name = "labDataGiorno"
        Me.labDataGiorno.Size = New System.Drawing.Size(620, 24)
        Me.labDataGiorno.Text = ""
        '
        'labOraInizio
        '
        Me.labOraInizio.BackColor = System.Drawing.Color.Transparent
        Me.labOraInizio.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOraInizio.ForeColor = System.Drawing.Color.White
        Me.labOraInizio.Location = New System.Drawing.Point(40, 88)
        Me.labOraInizio.Name = "labOraInizio"
        Me.labOraInizio.Size = New System.Drawing.Size(115, 22)
        Me.labOraInizio.Text = "ORA INIZIO"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(240, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.Text = "ORA FINE"
        '
        'labOraFine
        '
        Me.labOraFine.BackColor = System.Drawing.Color.Transparent
        Me.labOraFine.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labOraFine.ForeColor = System.Drawing.Color.White
        Me.labOraFine.Location = New System.Drawing.Point(420, 88)
        Me.labOraFine.Name = "labOraFine"
        Me.labOraFine.Size = New System.Drawing.Size(100, 22)
        Me.labOraFine.Text = "DURATA"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(628, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 22)
        Me.Label3.Text = "min."
        '
        'foto
        '
        Me.foto.BackColor = System.Drawing.Color.White
        Me.foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.foto.Location = New System.Drawing.Point(580, 200)
        Me.foto.Name = "foto"
        Me.foto.Size = New System.Drawing.Size(120, 150)
        Me.foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.foto.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(5, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 22)
        Me.Label4.Text = "TIPO GUIDA"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(214, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 22)
        Me.Label5.Text = "TARGA"
        '
        'cbModGui
        '
        Me.cbModGui.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbModGui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModGui.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModGui.FormattingEnabled = True
        Me.cbModGui.Items.AddRange(New Object() {"ORDINARIA", "A - NOTTURNA", "B - EXTRAURBANA", "C - AUTOSTRADA", "ESAME"})
        Me.cbModGui.Location = New System.Drawing.Point(5, 30)
        Me.cbModGui.Name = "cbModGui"
        Me.cbModGui.Size = New System.Drawing.Size(195, 27)
        '
        'labSenderTag
        '
        Me.labSenderTag.BackColor = System.Drawing.Color.Transparent
        Me.labSenderTag.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labSenderTag.ForeColor = System.Drawing.Color.White
        Me.labSenderTag.Location = New System.Drawing.Point(13, 440)
        Me.labSenderTag.Name = "labSenderTag"
        Me.labSenderTag.Size = New System.Drawing.Size(100, 22)
        Me.labSenderTag.Text = ""
        Me.labSenderTag.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(370, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 22)
        Me.Label6.Text = "EURO"
        '
        'txtSoldi
        '
        Me.txtSoldi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSoldi.Location = New System.Drawing.Point(370, 30)
        Me.txtSoldi.Name = "txtSoldi"
        Me.txtSoldi.Size = New System.Drawing.Size(100, 26)
        '
        'gbGuida
        '
        Me.gbGuida.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gbGuida.Controls.Add(Me.Panel4)
        Me.gbGuida.Controls.Add(Me.labDataGiorno)
        Me.gbGuida.Controls.Add(Me.gDelBtn)
        Me.gbGuida.Controls.Add(Me.labOraInizio)
        Me.gbGuida.Controls.Add(Me.txtOraI)
        Me.gbGuida.Controls.Add(Me.Label2)
        Me.gbGuida.Controls.Add(Me.txtOraF)
        Me.gbGuida.Controls.Add(Me.labOraFine)
        Me.gbGuida.Controls.Add(Me.txtDurata)
        Me.gbGuida.Controls.Add(Me.Label3)
        Me.gbGuida.Controls.Add(Me.Panel1)
        Me.gbGuida.Controls.Add(Me.Label16)
        Me.gbGuida.Controls.Add(Me.foto)
        Me.gbGuida.Controls.Add(Me.Label14)
        Me.gbGuida.Controls.Add(Me.btnAccetta)
        Me.gbGuida.Controls.Add(Me.btnRifiuta)
        Me.gbGuida.Controls.Add(Me.Label7)
        Me.gbGuida.Controls.Add(Me.txtNote)
        Me.gbGuida.Controls.Add(Me.Label8)
        Me.gbGuida.Controls.Add(Me.txtLocguida)
        Me.gbGuida.Controls.Add(Me.btnNotCand)
        Me.gbGuida.Controls.Add(Me.btnWA)
        Me.gbGuida.Controls.Add(Me.btnScheda)
        Me.gbGuida.Controls.Add(Me.txtidguida)
        Me.gbGuida.Controls.Add(Me.txtidcandidato)
        Me.gbGuida.Controls.Add(Me.rigoingrid)
        Me.gbGuida.Controls.Add(Me.txtdayguida)
        Me.gbGuida.Controls.Add(Me.labSenderTag)
        Me.gbGuida.Controls.Add(Me.gBackbtn)
        Me.gbGuida.Controls.Add(Me.btmguide)
        Me.gbGuida.Controls.Add(Me.btmguiobb)
        Me.gbGuida.Controls.Add(Me.gConfbtn)
        Me.gbGuida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGuida.ForeColor = System.Drawing.Color.White
        Me.gbGuida.Location = New System.Drawing.Point(355, 60)
        Me.gbGuida.Name = "gbGuida"
        Me.gbGuida.Size = New System.Drawing.Size(715, 590)
        Me.gbGuida.TabStop = False
        Me.gbGuida.Text = "PRENOTAZIONE GUIDA"
        Me.gbGuida.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(13, 200)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(540, 60)
        Me.Label16.Text = "Candidato: cercarlo in archivio con il pulsante di ricerca oppure sceglierlo dall'elenco."
        '
        'cbNominativi
        '
        Me.cbNominativi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNominativi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNominativi.FormattingEnabled = True
        Me.cbNominativi.Items.AddRange(New Object() {" "})
        Me.cbNominativi.Location = New System.Drawing.Point(131, 8)
        Me.cbNominativi.Name = "cbNominativi"
        Me.cbNominativi.Size = New System.Drawing.Size(369, 27)
        Me.cbNominativi.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.txtNominativo)
        Me.Panel4.Controls.Add(Me.cbNominativi)
        Me.Panel4.Controls.Add(Me.BTMRECU)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(6, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(703, 44)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cbModGui)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtTarga)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtSoldi)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.cbStatoGuida)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(6, 120)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(703, 70)
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(5, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 22)
        Me.Label15.Text = "CANDIDATO"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(13, 270)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 22)
        Me.Label14.Text = "RICHIESTA GUIDA DALL'APP"
        '
        'cbStatoGuida
        '
        Me.cbStatoGuida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStatoGuida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatoGuida.FormattingEnabled = True
        Me.cbStatoGuida.Items.AddRange(New Object() {"PRENOTATA", "CONFERMATA", "RICHIESTA", "RIFIUTATA", "SVOLTA"})
        Me.cbStatoGuida.Location = New System.Drawing.Point(490, 30)
        Me.cbStatoGuida.Name = "cbStatoGuida"
        Me.cbStatoGuida.Size = New System.Drawing.Size(200, 27)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(13, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 22)
        Me.Label10.Text = ""
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(490, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 22)
        Me.Label9.Text = "STATO"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(384, 347)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(312, 20)
        Me.Label8.Text = "LUOGO DI PARTENZA"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(13, 347)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(338, 20)
        Me.Label7.Text = "NOTE"
        '
        'OptMenuGrid
        '
        Me.OptMenuGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBlocco, Me.tsSblocco, Me.ToolStripSeparator1, Me.tsNP, Me.tsIV, Me.tsF, Me.tsM, Me.tsD, Me.tsP, Me.tsR, Me.tsG, Me.tsT, Me.tsL, Me.tsW, Me.tsZ, Me.tsU, Me.ToolStripSeparator2, Me.tsBloccoCont, Me.tsImpCon, Me.tsRemoveCon, Me.ToolStripSeparator8, Me.tsDelete, Me.ToolStripSeparator3, Me.OPZIONISTAMPEToolStripMenuItem})
        Me.OptMenuGrid.Name = "OptMenuGrid"
        Me.OptMenuGrid.Size = New System.Drawing.Size(261, 500)
        '
        'tsBlocco
        '
        Me.tsBlocco.Name = "tsBlocco"
        Me.tsBlocco.Size = New System.Drawing.Size(260, 22)
        Me.tsBlocco.Text = "BLOCCA ORARIO"
        '
        'tsNP
        '
        Me.tsNP.Name = "tsNP"
        Me.tsNP.Size = New System.Drawing.Size(260, 22)
        Me.tsNP.Tag = "NP"
        Me.tsNP.Text = "Imposta lettera NP"
        '
        'tsIV
        '
        Me.tsIV.Name = "tsIV"
        Me.tsIV.Size = New System.Drawing.Size(260, 22)
        Me.tsIV.Tag = "IV"
        Me.tsIV.Text = "Imposta lettera IV"
        '
        'tsF
        '
        Me.tsF.Name = "tsF"
        Me.tsF.Size = New System.Drawing.Size(260, 22)
        Me.tsF.Tag = "F"
        Me.tsF.Text = "Imposta lettera F"
        '
        'tsM
        '
        Me.tsM.Name = "tsM"
        Me.tsM.Size = New System.Drawing.Size(260, 22)
        Me.tsM.Tag = "M"
        Me.tsM.Text = "Imposta lettera M"
        '
        'tsD
        '
        Me.tsD.Name = "tsD"
        Me.tsD.Size = New System.Drawing.Size(260, 22)
        Me.tsD.Tag = "D"
        Me.tsD.Text = "Imposta lettera D"
        '
        'tsP
        '
        Me.tsP.Name = "tsP"
        Me.tsP.Size = New System.Drawing.Size(260, 22)
        Me.tsP.Tag = "P"
        Me.tsP.Text = "Imposta lettera P"
        '
        'tsR
        '
        Me.tsR.Name = "tsR"
        Me.tsR.Size = New System.Drawing.Size(260, 22)
        Me.tsR.Tag = "R"
        Me.tsR.Text = "Imposta lettera R"
        '
        'tsG
        '
        Me.tsG.Name = "tsG"
        Me.tsG.Size = New System.Drawing.Size(260, 22)
        Me.tsG.Tag = "G"
        Me.tsG.Text = "Imposta lettera G"
        '
        'tsT
        '
        Me.tsT.Name = "tsT"
        Me.tsT.Size = New System.Drawing.Size(260, 22)
        Me.tsT.Tag = "T"
        Me.tsT.Text = "Imposta lettera T"
        '
        'tsL
        '
        Me.tsL.Name = "tsL"
        Me.tsL.Size = New System.Drawing.Size(260, 22)
        Me.tsL.Tag = "L"
        Me.tsL.Text = "Imposta lettera L"
        '
        'tsW
        '
        Me.tsW.Name = "tsW"
        Me.tsW.Size = New System.Drawing.Size(260, 22)
        Me.tsW.Tag = "W"
        Me.tsW.Text = "Imposta lettera W"
        '
        'tsZ
        '
        Me.tsZ.Name = "tsZ"
        Me.tsZ.Size = New System.Drawing.Size(260, 22)
        Me.tsZ.Tag = "Z"
        Me.tsZ.Text = "Imposta lettera Z"
        '
        'tsU
        '
        Me.tsU.Name = "tsU"
        Me.tsU.Size = New System.Drawing.Size(260, 22)
        Me.tsU.Tag = "U"
        Me.tsU.Text = "Imposta lettera U"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(257, 6)
        '
        'tsSblocco
        '
        Me.tsSblocco.Name = "tsSblocco"
        Me.tsSblocco.Size = New System.Drawing.Size(260, 22)
        Me.tsSblocco.Text = "SBLOCCA ORARIO"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(257, 6)
        '
        'tsBloccoCont
        '
        Me.tsBloccoCont.Name = "tsBloccoCont"
        Me.tsBloccoCont.Size = New System.Drawing.Size(260, 22)
        Me.tsBloccoCont.Text = "BLOCCA ORARIO CONTINUATO"
        '
        'tsImpCon
        '
        Me.tsImpCon.Name = "tsImpCon"
        Me.tsImpCon.Size = New System.Drawing.Size(260, 22)
        Me.tsImpCon.Text = "IMPOSTA GUIDA CONTINUATA"
        '
        'tsRemoveCon
        '
        Me.tsRemoveCon.Name = "tsRemoveCon"
        Me.tsRemoveCon.Size = New System.Drawing.Size(260, 22)
        Me.tsRemoveCon.Text = "RIMUOVI GUIDA CONTINUATA"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(257, 6)
        '
        'tsDelete
        '
        Me.tsDelete.Name = "tsDelete"
        Me.tsDelete.Size = New System.Drawing.Size(260, 22)
        Me.tsDelete.Text = "CANCELLA GUIDA"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(257, 6)
        '
        'OPZIONISTAMPEToolStripMenuItem
        '
        Me.OPZIONISTAMPEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stPiano, Me.antStPiano, Me.ToolStripSeparator4, Me.stSelez, Me.antStSelez, Me.ToolStripSeparator5, Me.stSchedaVal})
        Me.OPZIONISTAMPEToolStripMenuItem.Name = "OPZIONISTAMPEToolStripMenuItem"
        Me.OPZIONISTAMPEToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.OPZIONISTAMPEToolStripMenuItem.Text = "OPZIONI STAMPE"
        '
        'stPiano
        '
        Me.stPiano.Name = "stPiano"
        Me.stPiano.Size = New System.Drawing.Size(260, 22)
        Me.stPiano.Text = "STAMPA PIANO GUIDE"
        '
        'antStPiano
        '
        Me.antStPiano.Name = "antStPiano"
        Me.antStPiano.Size = New System.Drawing.Size(260, 22)
        Me.antStPiano.Text = "ANTEPRIMA PIANO GUIDE"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(257, 6)
        '
        'stSelez
        '
        Me.stSelez.Name = "stSelez"
        Me.stSelez.Size = New System.Drawing.Size(260, 22)
        Me.stSelez.Text = "STAMPA SELEZIONE"
        '
        'antStSelez
        '
        Me.antStSelez.Name = "antStSelez"
        Me.antStSelez.Size = New System.Drawing.Size(260, 22)
        Me.antStSelez.Text = "ANTEPRIMA SELEZIONE"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(257, 6)
        '
        'stSchedaVal
        '
        Me.stSchedaVal.Name = "stSchedaVal"
        Me.stSchedaVal.Size = New System.Drawing.Size(260, 22)
        Me.stSchedaVal.Text = "STAMPA SCHEDA VALUTAZIONE"
        '
        'GroupGuideEsami
        '
        Me.GroupGuideEsami.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupGuideEsami.Controls.Add(Me.Panel2)
        Me.GroupGuideEsami.Controls.Add(Me.eleGuideEsame)
        Me.GroupGuideEsami.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGuideEsami.ForeColor = System.Drawing.Color.White
        Me.GroupGuideEsami.Location = New System.Drawing.Point(300, 80)
        Me.GroupGuideEsami.Name = "GroupGuideEsami"
        Me.GroupGuideEsami.Size = New System.Drawing.Size(820, 500)
        Me.GroupGuideEsami.TabStop = False
        Me.GroupGuideEsami.Text = "GUIDE D'ESAME"
        Me.GroupGuideEsami.Visible = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBack.BackgroundImage = My.Resources.Resources.back
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(740, 4)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(55, 50)
        Me.btnBack.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnBack, "Torna al planning")
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btmadd)
        Me.Panel2.Controls.Add(Me.btmedit)
        Me.Panel2.Controls.Add(Me.btmdel)
        Me.Panel2.Controls.Add(Me.btnBack)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(6, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(808, 60)
        '
        'btmadd
        '
        Me.btmadd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmadd.BackgroundImage = My.Resources.Resources.add
        Me.btmadd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmadd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btmadd.Location = New System.Drawing.Point(10, 4)
        Me.btmadd.Name = "btmadd"
        Me.btmadd.Size = New System.Drawing.Size(55, 50)
        Me.btmadd.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btmadd, "Aggiunge un candidato")
        Me.btmadd.UseVisualStyleBackColor = False
        '
        'btmedit
        '
        Me.btmedit.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmedit.BackgroundImage = My.Resources.Resources.modifica
        Me.btmedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmedit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmedit.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btmedit.Location = New System.Drawing.Point(75, 4)
        Me.btmedit.Name = "btmedit"
        Me.btmedit.Size = New System.Drawing.Size(55, 50)
        Me.btmedit.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btmedit, "Modifica il candidato selezionato")
        Me.btmedit.UseVisualStyleBackColor = False
        '
        'btmdel
        '
        Me.btmdel.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmdel.BackgroundImage = My.Resources.Resources.delfoto
        Me.btmdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmdel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmdel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btmdel.Location = New System.Drawing.Point(140, 4)
        Me.btmdel.Name = "btmdel"
        Me.btmdel.Size = New System.Drawing.Size(55, 50)
        Me.btmdel.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btmdel, "Elimina il candidato selezionato")
        Me.btmdel.UseVisualStyleBackColor = False
        '
        'eleGuideEsame
        '
        Me.eleGuideEsame.AllowUserToAddRows = False
        Me.eleGuideEsame.AllowUserToDeleteRows = False
        Me.eleGuideEsame.AllowUserToResizeRows = False
        Me.eleGuideEsame.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.eleGuideEsame.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleGuideEsame.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.escodana, Me.esguiesa, Me.esNord, Me.esNominativo, Me.essoldi, Me.esOperatore, Me.esnomoper})
        Me.eleGuideEsame.Location = New System.Drawing.Point(6, 88)
        Me.eleGuideEsame.MultiSelect = False
        Me.eleGuideEsame.Name = "eleGuideEsame"
        Me.eleGuideEsame.ReadOnly = True
        Me.eleGuideEsame.RowHeadersVisible = False
        Me.eleGuideEsame.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleGuideEsame.Size = New System.Drawing.Size(808, 400)
        '
        'GroupCandEsame
        '
        Me.GroupCandEsame.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupCandEsame.Controls.Add(Me.Panel3)
        Me.GroupCandEsame.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCandEsame.ForeColor = System.Drawing.Color.White
        Me.GroupCandEsame.Location = New System.Drawing.Point(450, 150)
        Me.GroupCandEsame.Name = "GroupCandEsame"
        Me.GroupCandEsame.Size = New System.Drawing.Size(560, 300)
        Me.GroupCandEsame.TabStop = False
        Me.GroupCandEsame.Text = "CANDIDATO GUIDA D'ESAME"
        Me.GroupCandEsame.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.labTipoGuida)
        Me.Panel3.Controls.Add(Me.txtngrid)
        Me.Panel3.Controls.Add(Me.EsCogno)
        Me.Panel3.Controls.Add(Me.esRecuBtn)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtsoldies)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.txtesacand)
        Me.Panel3.Controls.Add(Me.fotoes)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.esModifica)
        Me.Panel3.Controls.Add(Me.esBackbtn)
        Me.Panel3.Controls.Add(Me.esConbtn)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(6, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(548, 270)
        '
        'labTipoGuida
        '
        Me.labTipoGuida.BackColor = System.Drawing.Color.Transparent
        Me.labTipoGuida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labTipoGuida.ForeColor = System.Drawing.Color.White
        Me.labTipoGuida.Location = New System.Drawing.Point(8, 10)
        Me.labTipoGuida.Name = "labTipoGuida"
        Me.labTipoGuida.Size = New System.Drawing.Size(400, 22)
        Me.labTipoGuida.Text = "GUIDA D'ESAME"
        '
        'txtngrid
        '
        Me.txtngrid.BackColor = System.Drawing.Color.Transparent
        Me.txtngrid.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtngrid.ForeColor = System.Drawing.Color.White
        Me.txtngrid.Location = New System.Drawing.Point(450, 10)
        Me.txtngrid.Name = "txtngrid"
        Me.txtngrid.Size = New System.Drawing.Size(80, 22)
        Me.txtngrid.Text = ""
        Me.txtngrid.Visible = False
        '
        'txtesacand
        '
        Me.txtesacand.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtesacand.Location = New System.Drawing.Point(120, 112)
        Me.txtesacand.Name = "txtesacand"
        Me.txtesacand.Size = New System.Drawing.Size(60, 26)
        Me.txtesacand.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(120, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 20)
        Me.Label13.Text = ""
        Me.Label13.Visible = False
        '
        'txtsoldies
        '
        Me.txtsoldies.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsoldies.Location = New System.Drawing.Point(8, 112)
        Me.txtsoldies.Name = "txtsoldies"
        Me.txtsoldies.Size = New System.Drawing.Size(100, 26)
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(8, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.Text = "EURO"
        '
        'fotoes
        '
        Me.fotoes.BackColor = System.Drawing.Color.White
        Me.fotoes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fotoes.Location = New System.Drawing.Point(420, 90)
        Me.fotoes.Name = "fotoes"
        Me.fotoes.Size = New System.Drawing.Size(120, 150)
        Me.fotoes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.fotoes.TabStop = False
        '
        'esRecuBtn
        '
        Me.esRecuBtn.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.esRecuBtn.BackgroundImage = My.Resources.Resources.cercaomo
        Me.esRecuBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.esRecuBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.esRecuBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.esRecuBtn.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esRecuBtn.Location = New System.Drawing.Point(442, 47)
        Me.esRecuBtn.Name = "esRecuBtn"
        Me.esRecuBtn.Size = New System.Drawing.Size(55, 28)
        Me.esRecuBtn.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.esRecuBtn, "Seleziona candidato da archivio")
        Me.esRecuBtn.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(400, 20)
        Me.Label12.Text = ""
        '
        'esBackbtn
        '
        Me.esBackbtn.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.esBackbtn.BackgroundImage = My.Resources.Resources.back
        Me.esBackbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.esBackbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.esBackbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.esBackbtn.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esBackbtn.Location = New System.Drawing.Point(8, 200)
        Me.esBackbtn.Name = "esBackbtn"
        Me.esBackbtn.Size = New System.Drawing.Size(60, 60)
        Me.esBackbtn.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.esBackbtn, "Annulla")
        Me.esBackbtn.UseVisualStyleBackColor = False
        '
        'esModifica
        '
        Me.esModifica.BackColor = System.Drawing.Color.Transparent
        Me.esModifica.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esModifica.ForeColor = System.Drawing.Color.White
        Me.esModifica.Location = New System.Drawing.Point(80, 220)
        Me.esModifica.Name = "esModifica"
        Me.esModifica.Size = New System.Drawing.Size(200, 22)
        Me.esModifica.Text = "MODIFICA"
        Me.esModifica.Visible = False
        '
        'esConbtn
        '
        Me.esConbtn.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.esConbtn.BackgroundImage = My.Resources.Resources.conferma
        Me.esConbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.esConbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.esConbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.esConbtn.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esConbtn.Location = New System.Drawing.Point(340, 200)
        Me.esConbtn.Name = "esConbtn"
        Me.esConbtn.Size = New System.Drawing.Size(60, 60)
        Me.esConbtn.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.esConbtn, "Salva i dati in archivio")
        Me.esConbtn.UseVisualStyleBackColor = False
        '
        'anteprima
        '
        Me.anteprima.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.anteprima.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.anteprima.ClientSize = New System.Drawing.Size(400, 300)
        Me.anteprima.Document = Me.documentodastampare
        Me.anteprima.Enabled = True
        Me.anteprima.Name = "anteprima"
        Me.anteprima.Visible = False
        '
        'documentodastampare
        '
        Me.documentodastampare.DocumentName = "Piano guide"
        '
        'finestrastampa
        '
        Me.finestrastampa.Document = Me.documentodastampare
        Me.finestrastampa.UseEXDialog = True
        '
        'gbNotifiche
        '
        Me.gbNotifiche.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gbNotifiche.Controls.Add(Me.gettone)
        Me.gbNotifiche.Controls.Add(Me.Label17)
        Me.gbNotifiche.Controls.Add(Me.txtnotifica)
        Me.gbNotifiche.Controls.Add(Me.btnBackNot)
        Me.gbNotifiche.Controls.Add(Me.btnSendNot)
        Me.gbNotifiche.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNotifiche.ForeColor = System.Drawing.Color.White
        Me.gbNotifiche.Location = New System.Drawing.Point(420, 150)
        Me.gbNotifiche.Name = "gbNotifiche"
        Me.gbNotifiche.Size = New System.Drawing.Size(585, 340)
        Me.gbNotifiche.TabStop = False
        Me.gbNotifiche.Text = "NOTIFICA"
        Me.gbNotifiche.Visible = False
        '
        'gettone
        '
        Me.gettone.BackColor = System.Drawing.Color.Transparent
        Me.gettone.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gettone.ForeColor = System.Drawing.Color.White
        Me.gettone.Location = New System.Drawing.Point(15, 30)
        Me.gettone.Name = "gettone"
        Me.gettone.Size = New System.Drawing.Size(550, 22)
        Me.gettone.Text = ""
        Me.gettone.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(15, 95)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(551, 22)
        Me.Label17.Text = "TESTO DELLA NOTIFICA"
        '
        'btnBackNot
        '
        Me.btnBackNot.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnBackNot.BackgroundImage = My.Resources.Resources.back
        Me.btnBackNot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackNot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBackNot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackNot.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackNot.Location = New System.Drawing.Point(15, 280)
        Me.btnBackNot.Name = "btnBackNot"
        Me.btnBackNot.Size = New System.Drawing.Size(55, 50)
        Me.btnBackNot.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnBackNot, "Annulla")
        Me.btnBackNot.UseVisualStyleBackColor = False
        '
        'btnSendNot
        '
        Me.btnSendNot.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnSendNot.BackgroundImage = My.Resources.Resources.conferma
        Me.btnSendNot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSendNot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSendNot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendNot.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendNot.Location = New System.Drawing.Point(511, 280)
        Me.btnSendNot.Name = "btnSendNot"
        Me.btnSendNot.Size = New System.Drawing.Size(55, 50)
        Me.btnSendNot.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnSendNot, "Invia la notifica")
        Me.btnSendNot.UseVisualStyleBackColor = False
        '
        'gbVal
        '
        Me.gbVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gbVal.Controls.Add(Me.Panel5)
        Me.gbVal.Controls.Add(Me.dgVal)
        Me.gbVal.Controls.Add(Me.Button2)
        Me.gbVal.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbVal.ForeColor = System.Drawing.Color.White
        Me.gbVal.Location = New System.Drawing.Point(300, 50)
        Me.gbVal.Name = "gbVal"
        Me.gbVal.Size = New System.Drawing.Size(820, 600)
        Me.gbVal.TabStop = False
        Me.gbVal.Text = "SCHEDA DI VALUTAZIONE"
        Me.gbVal.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.txtIstr)
        Me.Panel5.Controls.Add(Me.txtProveFatte)
        Me.Panel5.Controls.Add(Me.txtTotProve)
        Me.Panel5.Controls.Add(Me.txtTotOk)
        Me.Panel5.Controls.Add(Me.txtTotNo)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(6, 22)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(808, 105)
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(10, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(381, 20)
        Me.Label18.Text = "ISTRUTTORE"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(420, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.Text = "PROVE"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(549, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 20)
        Me.Label20.Text = "TOTALE"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(643, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 20)
        Me.Label21.Text = "OK"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(724, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 20)
        Me.Label22.Text = "NO"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Button2.BackgroundImage = My.Resources.Resources.back
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(6, 535)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 55)
        Me.Button2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button2, "Chiude la scheda")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'dgVal
        '
        Me.dgVal.AllowUserToAddRows = False
        Me.dgVal.AllowUserToDeleteRows = False
        Me.dgVal.AllowUserToResizeRows = False
        Me.dgVal.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgVal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgVal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgValdescr, Me.dgValesito, Me.dgValOk, Me.dgValNo})
        Me.dgVal.Location = New System.Drawing.Point(6, 130)
        Me.dgVal.MultiSelect = False
        Me.dgVal.Name = "dgVal"
        Me.dgVal.ReadOnly = True
        Me.dgVal.RowHeadersVisible = False
        Me.dgVal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgVal.Size = New System.Drawing.Size(808, 400)
        '
        'dgvalutazioni
        '
        Me.dgvalutazioni.AllowUserToAddRows = False
        Me.dgvalutazioni.AllowUserToDeleteRows = False
        Me.dgvalutazioni.AllowUserToResizeRows = False
        Me.dgvalutazioni.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgvalutazioni.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvalutazioni.Location = New System.Drawing.Point(0, 0)
        Me.dgvalutazioni.MultiSelect = False
        Me.dgvalutazioni.Name = "dgvalutazioni"
        Me.dgvalutazioni.ReadOnly = True
        Me.dgvalutazioni.RowHeadersVisible = False
        Me.dgvalutazioni.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvalutazioni.Size = New System.Drawing.Size(10, 10)
        Me.dgvalutazioni.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
    End Sub

End Class
