Partial Class newguide
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ora"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 55
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "candiato"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Candidato"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 160
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "soldi"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "€uro"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "operatore_idoperatore"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "codice operatore"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "targa"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Targa"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "targa"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "cognome"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "COGNOME"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 218
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 230
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "nome"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn8.HeaderText = "NOME"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 230
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "targa"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.HeaderText = "TARGA "
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 218
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 218
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DESCRIZIONE"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn10.HeaderText = "DESCRIZIONE VEICOLO"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 200
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "idIstruttori"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn11.HeaderText = "codice istrut"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "cancella"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn12.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 40
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "sequenza"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn13.HeaderText = "Ora"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "candiato"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn14.HeaderText = "Candidato"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 218
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "soldi"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn15.HeaderText = "€uro"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 60
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "operatore_idoperatore"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn16.HeaderText = "codice operatore"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "targa"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn17.HeaderText = "Targa"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 218
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 218
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "sequenza"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ora"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Visible = False
        Me.DataGridViewTextBoxColumn18.Width = 40
        '
        'EsCogno
        '
        Me.EsCogno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EsCogno.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsCogno.GotFocusColor = System.Drawing.Color.Yellow
        Me.EsCogno.Location = New System.Drawing.Point(8, 47)
        Me.EsCogno.LostFocusColor = System.Drawing.Color.White
        Me.EsCogno.MaxLength = 80
        Me.EsCogno.Name = "EsCogno"
        Me.EsCogno.ReadOnly = True
        Me.EsCogno.Size = New System.Drawing.Size(428, 26)
        Me.EsCogno.TabIndex = 67
        '
        'escodana
        '
        Me.escodana.DataPropertyName = "iscritti_cod_ana"
        Me.escodana.HeaderText = "codice"
        Me.escodana.Name = "escodana"
        Me.escodana.ReadOnly = True
        Me.escodana.Visible = False
        '
        'esguiesa
        '
        Me.esguiesa.DataPropertyName = "idcanguiesa"
        Me.esguiesa.HeaderText = "codicein guiesa"
        Me.esguiesa.Name = "esguiesa"
        Me.esguiesa.Visible = False
        '
        'esNord
        '
        Me.esNord.HeaderText = "N°"
        Me.esNord.Name = "esNord"
        Me.esNord.Width = 30
        '
        'esNominativo
        '
        Me.esNominativo.DataPropertyName = "nominativo"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.esNominativo.DefaultCellStyle = DataGridViewCellStyle19
        Me.esNominativo.HeaderText = "NOMINATIVO CANDIDATO"
        Me.esNominativo.Name = "esNominativo"
        Me.esNominativo.ReadOnly = True
        Me.esNominativo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.esNominativo.Width = 270
        '
        'essoldi
        '
        Me.essoldi.DataPropertyName = "soldi"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "C2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.essoldi.DefaultCellStyle = DataGridViewCellStyle20
        Me.essoldi.HeaderText = "IMP. PAGATO"
        Me.essoldi.Name = "essoldi"
        Me.essoldi.ReadOnly = True
        Me.essoldi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.essoldi.Width = 90
        '
        'esOperatore
        '
        Me.esOperatore.DataPropertyName = "operatore_idoperatore"
        Me.esOperatore.HeaderText = "Operatore"
        Me.esOperatore.Name = "esOperatore"
        Me.esOperatore.Visible = False
        '
        'esnomoper
        '
        Me.esnomoper.DataPropertyName = "nome"
        Me.esnomoper.HeaderText = "NOMINATIVO OPERATORE"
        Me.esnomoper.Name = "esnomoper"
        Me.esnomoper.Width = 270
        '
        'txtnotifica
        '
        Me.txtnotifica.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnotifica.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtnotifica.Location = New System.Drawing.Point(15, 119)
        Me.txtnotifica.LostFocusColor = System.Drawing.Color.White
        Me.txtnotifica.MaxLength = 500
        Me.txtnotifica.Multiline = True
        Me.txtnotifica.Name = "txtnotifica"
        Me.txtnotifica.Size = New System.Drawing.Size(551, 155)
        Me.txtnotifica.TabIndex = 0
        '
        'txtdayguida
        '
        Me.txtdayguida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdayguida.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtdayguida.Location = New System.Drawing.Point(581, 471)
        Me.txtdayguida.LostFocusColor = System.Drawing.Color.White
        Me.txtdayguida.Name = "txtdayguida"
        Me.txtdayguida.ReadOnly = True
        Me.txtdayguida.Size = New System.Drawing.Size(91, 26)
        Me.txtdayguida.TabIndex = 62
        Me.txtdayguida.Visible = False
        '
        'txtLocguida
        '
        Me.txtLocguida.BackColor = System.Drawing.SystemColors.Control
        Me.txtLocguida.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocguida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocguida.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtLocguida.Location = New System.Drawing.Point(384, 367)
        Me.txtLocguida.LostFocusColor = System.Drawing.Color.White
        Me.txtLocguida.MaxLength = 25
        Me.txtLocguida.Name = "txtLocguida"
        Me.txtLocguida.Size = New System.Drawing.Size(312, 26)
        Me.txtLocguida.TabIndex = 5
        '
        'txtNominativo
        '
        Me.txtNominativo.BackColor = System.Drawing.SystemColors.Control
        Me.txtNominativo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNominativo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominativo.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNominativo.Location = New System.Drawing.Point(131, 8)
        Me.txtNominativo.LostFocusColor = System.Drawing.Color.White
        Me.txtNominativo.MaxLength = 80
        Me.txtNominativo.Name = "txtNominativo"
        Me.txtNominativo.ReadOnly = True
        Me.txtNominativo.Size = New System.Drawing.Size(369, 26)
        Me.txtNominativo.TabIndex = 0
        Me.txtNominativo.TabStop = False
        '
        'txtTarga
        '
        Me.txtTarga.BackColor = System.Drawing.SystemColors.Control
        Me.txtTarga.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTarga.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarga.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTarga.Location = New System.Drawing.Point(214, 30)
        Me.txtTarga.LostFocusColor = System.Drawing.Color.White
        Me.txtTarga.MaxLength = 8
        Me.txtTarga.Name = "txtTarga"
        Me.txtTarga.Size = New System.Drawing.Size(139, 26)
        Me.txtTarga.TabIndex = 1
        '
        'rigoingrid
        '
        Me.rigoingrid.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rigoingrid.GotFocusColor = System.Drawing.Color.Yellow
        Me.rigoingrid.Location = New System.Drawing.Point(489, 471)
        Me.rigoingrid.LostFocusColor = System.Drawing.Color.White
        Me.rigoingrid.Name = "rigoingrid"
        Me.rigoingrid.ReadOnly = True
        Me.rigoingrid.Size = New System.Drawing.Size(66, 26)
        Me.rigoingrid.TabIndex = 58
        Me.rigoingrid.Visible = False
        '
        'txtidguida
        '
        Me.txtidguida.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidguida.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtidguida.Location = New System.Drawing.Point(371, 410)
        Me.txtidguida.LostFocusColor = System.Drawing.Color.White
        Me.txtidguida.Name = "txtidguida"
        Me.txtidguida.ReadOnly = True
        Me.txtidguida.Size = New System.Drawing.Size(111, 26)
        Me.txtidguida.TabIndex = 54
        Me.txtidguida.Visible = False
        '
        'txtidcandidato
        '
        Me.txtidcandidato.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtidcandidato.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtidcandidato.Location = New System.Drawing.Point(345, 475)
        Me.txtidcandidato.LostFocusColor = System.Drawing.Color.White
        Me.txtidcandidato.Name = "txtidcandidato"
        Me.txtidcandidato.ReadOnly = True
        Me.txtidcandidato.Size = New System.Drawing.Size(66, 26)
        Me.txtidcandidato.TabIndex = 27
        Me.txtidcandidato.Visible = False
        '
        'txtDurata
        '
        Me.txtDurata.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDurata.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtDurata.Location = New System.Drawing.Point(521, 85)
        Me.txtDurata.LostFocusColor = System.Drawing.Color.White
        Me.txtDurata.Name = "txtDurata"
        Me.txtDurata.ReadOnly = True
        Me.txtDurata.Size = New System.Drawing.Size(102, 26)
        Me.txtDurata.TabIndex = 2
        '
        'txtOraF
        '
        Me.txtOraF.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOraF.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtOraF.Location = New System.Drawing.Point(345, 85)
        Me.txtOraF.LostFocusColor = System.Drawing.Color.White
        Me.txtOraF.Name = "txtOraF"
        Me.txtOraF.ReadOnly = True
        Me.txtOraF.Size = New System.Drawing.Size(66, 26)
        Me.txtOraF.TabIndex = 1
        '
        'txtOraI
        '
        Me.txtOraI.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOraI.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtOraI.Location = New System.Drawing.Point(160, 85)
        Me.txtOraI.LostFocusColor = System.Drawing.Color.White
        Me.txtOraI.Name = "txtOraI"
        Me.txtOraI.ReadOnly = True
        Me.txtOraI.Size = New System.Drawing.Size(66, 26)
        Me.txtOraI.TabIndex = 0
        '
        'txtNote
        '
        Me.txtNote.BackColor = System.Drawing.SystemColors.Control
        Me.txtNote.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNote.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtNote.Location = New System.Drawing.Point(13, 367)
        Me.txtNote.LostFocusColor = System.Drawing.Color.White
        Me.txtNote.MaxLength = 60
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(338, 56)
        Me.txtNote.TabIndex = 4
        '
        'istrCogn
        '
        Me.istrCogn.DataPropertyName = "cognome"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.istrCogn.DefaultCellStyle = DataGridViewCellStyle21
        Me.istrCogn.HeaderText = "COGNOME"
        Me.istrCogn.Name = "istrCogn"
        Me.istrCogn.ReadOnly = True
        Me.istrCogn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.istrCogn.Width = 170
        '
        'istrDurata
        '
        Me.istrDurata.DataPropertyName = "durata"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.istrDurata.DefaultCellStyle = DataGridViewCellStyle22
        Me.istrDurata.HeaderText = "DURATA"
        Me.istrDurata.Name = "istrDurata"
        Me.istrDurata.ReadOnly = True
        Me.istrDurata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.istrDurata.Width = 75
        '
        'istrOrainizio
        '
        Me.istrOrainizio.DataPropertyName = "orainizio"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.istrOrainizio.DefaultCellStyle = DataGridViewCellStyle23
        Me.istrOrainizio.HeaderText = "ORA INIZIO"
        Me.istrOrainizio.Name = "istrOrainizio"
        Me.istrOrainizio.ReadOnly = True
        Me.istrOrainizio.Width = 60
        '
        'istrTarga
        '
        Me.istrTarga.DataPropertyName = "targa"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.istrTarga.DefaultCellStyle = DataGridViewCellStyle24
        Me.istrTarga.HeaderText = "TARGA"
        Me.istrTarga.Name = "istrTarga"
        Me.istrTarga.ReadOnly = True
        '
        'istrIdIstr
        '
        Me.istrIdIstr.DataPropertyName = "idIstruttori"
        Me.istrIdIstr.HeaderText = "codice istrut"
        Me.istrIdIstr.Name = "istrIdIstr"
        Me.istrIdIstr.ReadOnly = True
        Me.istrIdIstr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.istrIdIstr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.istrIdIstr.Visible = False
        Me.istrIdIstr.Width = 40
        '
        'istridcell
        '
        Me.istridcell.DataPropertyName = "idcell"
        Me.istridcell.HeaderText = "idcell"
        Me.istridcell.Name = "istridcell"
        Me.istridcell.ReadOnly = True
        '
        'txtTotOk
        '
        Me.txtTotOk.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotOk.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTotOk.Location = New System.Drawing.Point(643, 67)
        Me.txtTotOk.LostFocusColor = System.Drawing.Color.White
        Me.txtTotOk.Name = "txtTotOk"
        Me.txtTotOk.ReadOnly = True
        Me.txtTotOk.Size = New System.Drawing.Size(52, 29)
        Me.txtTotOk.TabIndex = 108
        Me.txtTotOk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotNo
        '
        Me.txtTotNo.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotNo.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTotNo.Location = New System.Drawing.Point(724, 67)
        Me.txtTotNo.LostFocusColor = System.Drawing.Color.White
        Me.txtTotNo.Name = "txtTotNo"
        Me.txtTotNo.ReadOnly = True
        Me.txtTotNo.Size = New System.Drawing.Size(52, 29)
        Me.txtTotNo.TabIndex = 107
        Me.txtTotNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotProve
        '
        Me.txtTotProve.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotProve.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtTotProve.Location = New System.Drawing.Point(549, 67)
        Me.txtTotProve.LostFocusColor = System.Drawing.Color.White
        Me.txtTotProve.Name = "txtTotProve"
        Me.txtTotProve.ReadOnly = True
        Me.txtTotProve.Size = New System.Drawing.Size(52, 29)
        Me.txtTotProve.TabIndex = 105
        Me.txtTotProve.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtProveFatte
        '
        Me.txtProveFatte.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveFatte.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtProveFatte.Location = New System.Drawing.Point(441, 67)
        Me.txtProveFatte.LostFocusColor = System.Drawing.Color.White
        Me.txtProveFatte.Name = "txtProveFatte"
        Me.txtProveFatte.ReadOnly = True
        Me.txtProveFatte.Size = New System.Drawing.Size(52, 29)
        Me.txtProveFatte.TabIndex = 103
        Me.txtProveFatte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIstr
        '
        Me.txtIstr.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIstr.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtIstr.Location = New System.Drawing.Point(10, 67)
        Me.txtIstr.LostFocusColor = System.Drawing.Color.White
        Me.txtIstr.Name = "txtIstr"
        Me.txtIstr.ReadOnly = True
        Me.txtIstr.Size = New System.Drawing.Size(381, 29)
        Me.txtIstr.TabIndex = 100
        '
        'dgValdescr
        '
        Me.dgValdescr.DataPropertyName = "descriz"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.NullValue = Nothing
        Me.dgValdescr.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgValdescr.HeaderText = "PROVA DI CAPACITA'"
        Me.dgValdescr.Name = "dgValdescr"
        Me.dgValdescr.ReadOnly = True
        Me.dgValdescr.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgValdescr.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgValdescr.Width = 680
        '
        'dgValesito
        '
        Me.dgValesito.DataPropertyName = "voto"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgValesito.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgValesito.HeaderText = "ESITO"
        Me.dgValesito.Name = "dgValesito"
        Me.dgValesito.ReadOnly = True
        Me.dgValesito.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgValesito.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgValesito.Width = 85
        '
        'dgValOk
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgValOk.DefaultCellStyle = DataGridViewCellStyle27
        Me.dgValOk.HeaderText = "OK"
        Me.dgValOk.Name = "dgValOk"
        Me.dgValOk.Width = 40
        '
        'dgValNo
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgValNo.DefaultCellStyle = DataGridViewCellStyle28
        Me.dgValNo.HeaderText = "NO"
        Me.dgValNo.Name = "dgValNo"
        Me.dgValNo.Width = 40
        '
        'colOra
        '
        Me.colOra.DataPropertyName = "sequenza"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOra.DefaultCellStyle = DataGridViewCellStyle29
        Me.colOra.HeaderText = "Ora"
        Me.colOra.Name = "colOra"
        Me.colOra.ReadOnly = True
        Me.colOra.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colOra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colOra.Width = 55
        '
        'dgdomcand
        '
        Me.dgdomcand.AllowDrop = True
        Me.dgdomcand.AllowUserToAddRows = False
        Me.dgdomcand.AllowUserToDeleteRows = False
        Me.dgdomcand.AllowUserToResizeColumns = False
        Me.dgdomcand.AllowUserToResizeRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgdomcand.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgdomcand.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgdomcand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgdomcand.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.dgdomcand.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgdomcand.ColumnHeadersHeight = 30
        Me.dgdomcand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgdomcand.ColumnHeadersVisible = False
        Me.dgdomcand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.domcand, Me.domsoldi, Me.domoperatore, Me.domtarga, Me.domMod, Me.domimgeuro, Me.domimgmod, Me.domCodAna, Me.domIdguida, Me.domNote, Me.domStato, Me.domLuogo})
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgdomcand.DefaultCellStyle = DataGridViewCellStyle31
        Me.dgdomcand.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgdomcand.Location = New System.Drawing.Point(1222, 3)
        Me.dgdomcand.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgdomcand.Name = "dgdomcand"
        Me.dgdomcand.ReadOnly = True
        Me.dgdomcand.RowHeadersVisible = False
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.White
        Me.dgdomcand.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.dgdomcand.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.dgdomcand.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgdomcand.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgdomcand.RowTemplate.DividerHeight = 2
        Me.dgdomcand.RowTemplate.Height = 58
        Me.dgdomcand.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgdomcand.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdomcand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgdomcand.Size = New System.Drawing.Size(187, 611)
        Me.dgdomcand.TabIndex = 19
        Me.dgdomcand.Tag = "6"
        '
        'domcand
        '
        Me.domcand.DataPropertyName = "candiato"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.domcand.DefaultCellStyle = DataGridViewCellStyle33
        Me.domcand.HeaderText = "Candidato"
        Me.domcand.Name = "domcand"
        Me.domcand.ReadOnly = True
        Me.domcand.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.domcand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.domcand.Width = 140
        '
        'domsoldi
        '
        Me.domsoldi.DataPropertyName = "soldi"
        Me.domsoldi.HeaderText = "€uro"
        Me.domsoldi.Name = "domsoldi"
        Me.domsoldi.ReadOnly = True
        Me.domsoldi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.domsoldi.Visible = False
        Me.domsoldi.Width = 60
        '
        'domoperatore
        '
        Me.domoperatore.DataPropertyName = "operatore_idoperatore"
        Me.domoperatore.HeaderText = "codice operatore"
        Me.domoperatore.Name = "domoperatore"
        Me.domoperatore.ReadOnly = True
        Me.domoperatore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.domoperatore.Visible = False
        '
        'domtarga
        '
        Me.domtarga.DataPropertyName = "targa"
        Me.domtarga.HeaderText = "Targa"
        Me.domtarga.Name = "domtarga"
        Me.domtarga.ReadOnly = True
        Me.domtarga.Visible = False
        Me.domtarga.Width = 70
        '
        'domMod
        '
        Me.domMod.HeaderText = "tipoguida"
        Me.domMod.Name = "domMod"
        Me.domMod.ReadOnly = True
        Me.domMod.Visible = False
        '
        'domimgeuro
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.domimgeuro.DefaultCellStyle = DataGridViewCellStyle34
        Me.domimgeuro.HeaderText = "euro"
        Me.domimgeuro.Name = "domimgeuro"
        Me.domimgeuro.ReadOnly = True
        Me.domimgeuro.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.domimgeuro.Width = 22
        '
        'domimgmod
        '
        Me.domimgmod.HeaderText = "guida"
        Me.domimgmod.Name = "domimgmod"
        Me.domimgmod.ReadOnly = True
        Me.domimgmod.Width = 28
        '
        'domCodAna
        '
        Me.domCodAna.HeaderText = "codana"
        Me.domCodAna.Name = "domCodAna"
        Me.domCodAna.ReadOnly = True
        Me.domCodAna.Visible = False
        '
        'domIdguida
        '
        Me.domIdguida.HeaderText = "id guida"
        Me.domIdguida.Name = "domIdguida"
        Me.domIdguida.ReadOnly = True
        Me.domIdguida.Visible = False
        '
        'domNote
        '
        Me.domNote.HeaderText = "note"
        Me.domNote.Name = "domNote"
        Me.domNote.ReadOnly = True
        Me.domNote.Visible = False
        '
        'domStato
        '
        Me.domStato.HeaderText = "stato"
        Me.domStato.Name = "domStato"
        Me.domStato.ReadOnly = True
        Me.domStato.Visible = False
        '
        'domLuogo
        '
        Me.domLuogo.HeaderText = "luogo"
        Me.domLuogo.Name = "domLuogo"
        Me.domLuogo.ReadOnly = True
        Me.domLuogo.Visible = False
        '
        'dgsabcand
        '
        Me.dgsabcand.AllowDrop = True
        Me.dgsabcand.AllowUserToAddRows = False
        Me.dgsabcand.AllowUserToDeleteRows = False
        Me.dgsabcand.AllowUserToResizeColumns = False
        Me.dgsabcand.AllowUserToResizeRows = False
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgsabcand.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle35
        Me.dgsabcand.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgsabcand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgsabcand.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.dgsabcand.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgsabcand.ColumnHeadersHeight = 30
        Me.dgsabcand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgsabcand.ColumnHeadersVisible = False
        Me.dgsabcand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sabcand, Me.sabsoldi, Me.saboperatore, Me.sabtarga, Me.sabMod, Me.sabimgeuro, Me.sabimgmod, Me.sabCodAna, Me.sabIdGuida, Me.sabNote, Me.sabStato, Me.sabLuogo})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgsabcand.DefaultCellStyle = DataGridViewCellStyle36
        Me.dgsabcand.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgsabcand.Location = New System.Drawing.Point(1029, 3)
        Me.dgsabcand.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgsabcand.Name = "dgsabcand"
        Me.dgsabcand.ReadOnly = True
        Me.dgsabcand.RowHeadersVisible = False
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.White
        Me.dgsabcand.RowsDefaultCellStyle = DataGridViewCellStyle37
        Me.dgsabcand.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.dgsabcand.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgsabcand.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgsabcand.RowTemplate.DividerHeight = 2
        Me.dgsabcand.RowTemplate.Height = 58
        Me.dgsabcand.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgsabcand.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgsabcand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgsabcand.Size = New System.Drawing.Size(187, 611)
        Me.dgsabcand.TabIndex = 17
        Me.dgsabcand.Tag = "5"
        '
        'sabcand
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.sabcand.DefaultCellStyle = DataGridViewCellStyle38
        Me.sabcand.HeaderText = "candidato"
        Me.sabcand.Name = "sabcand"
        Me.sabcand.ReadOnly = True
        Me.sabcand.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.sabcand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.sabcand.Width = 140
        '
        'sabsoldi
        '
        Me.sabsoldi.HeaderText = "soldi"
        Me.sabsoldi.Name = "sabsoldi"
        Me.sabsoldi.ReadOnly = True
        Me.sabsoldi.Visible = False
        '
        'saboperatore
        '
        Me.saboperatore.HeaderText = "operatore"
        Me.saboperatore.Name = "saboperatore"
        Me.saboperatore.ReadOnly = True
        Me.saboperatore.Visible = False
        '
        'sabtarga
        '
        Me.sabtarga.HeaderText = "targa"
        Me.sabtarga.Name = "sabtarga"
        Me.sabtarga.ReadOnly = True
        Me.sabtarga.Visible = False
        '
        'sabMod
        '
        Me.sabMod.HeaderText = "tipoguida"
        Me.sabMod.Name = "sabMod"
        Me.sabMod.ReadOnly = True
        Me.sabMod.Visible = False
        '
        'sabimgeuro
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.sabimgeuro.DefaultCellStyle = DataGridViewCellStyle39
        Me.sabimgeuro.HeaderText = "euro"
        Me.sabimgeuro.Name = "sabimgeuro"
        Me.sabimgeuro.ReadOnly = True
        Me.sabimgeuro.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.sabimgeuro.Width = 22
        '
        'sabimgmod
        '
        Me.sabimgmod.HeaderText = "guida"
        Me.sabimgmod.Name = "sabimgmod"
        Me.sabimgmod.ReadOnly = True
        Me.sabimgmod.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.sabimgmod.Width = 28
        '
        'sabCodAna
        '
        Me.sabCodAna.HeaderText = "Column1"
        Me.sabCodAna.Name = "sabCodAna"
        Me.sabCodAna.ReadOnly = True
        Me.sabCodAna.Visible = False
        '
        'sabIdGuida
        '
        Me.sabIdGuida.HeaderText = "id guida"
        Me.sabIdGuida.Name = "sabIdGuida"
        Me.sabIdGuida.ReadOnly = True
        Me.sabIdGuida.Visible = False
        '
        'sabNote
        '
        Me.sabNote.HeaderText = "note"
        Me.sabNote.Name = "sabNote"
        Me.sabNote.ReadOnly = True
        Me.sabNote.Visible = False
        '
        'sabStato
        '
        Me.sabStato.HeaderText = "stato"
        Me.sabStato.Name = "sabStato"
        Me.sabStato.ReadOnly = True
        Me.sabStato.Visible = False
        '
        'sabLuogo
        '
        Me.sabLuogo.HeaderText = "luogo"
        Me.sabLuogo.Name = "sabLuogo"
        Me.sabLuogo.ReadOnly = True
        Me.sabLuogo.Visible = False
        '
        'dgvencand
        '
        Me.dgvencand.AllowDrop = True
        Me.dgvencand.AllowUserToAddRows = False
        Me.dgvencand.AllowUserToDeleteRows = False
        Me.dgvencand.AllowUserToResizeColumns = False
        Me.dgvencand.AllowUserToResizeRows = False
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvencand.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.dgvencand.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgvencand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvencand.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.dgvencand.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvencand.ColumnHeadersHeight = 30
        Me.dgvencand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvencand.ColumnHeadersVisible = False
        Me.dgvencand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vencand, Me.vensoldi, Me.venoperatore, Me.ventarga, Me.venMod, Me.venimgeuro, Me.venimgmod, Me.venCodAna, Me.venIdguida, Me.venNote, Me.venStato, Me.venLuogo})
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvencand.DefaultCellStyle = DataGridViewCellStyle41
        Me.dgvencand.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgvencand.Location = New System.Drawing.Point(836, 3)
        Me.dgvencand.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgvencand.Name = "dgvencand"
        Me.dgvencand.ReadOnly = True
        Me.dgvencand.RowHeadersVisible = False
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.White
        Me.dgvencand.RowsDefaultCellStyle = DataGridViewCellStyle42
        Me.dgvencand.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.dgvencand.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvencand.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvencand.RowTemplate.DividerHeight = 2
        Me.dgvencand.RowTemplate.Height = 58
        Me.dgvencand.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvencand.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvencand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvencand.Size = New System.Drawing.Size(187, 611)
        Me.dgvencand.TabIndex = 15
        Me.dgvencand.Tag = "4"
        '
        'vencand
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.vencand.DefaultCellStyle = DataGridViewCellStyle43
        Me.vencand.HeaderText = "candidato"
        Me.vencand.Name = "vencand"
        Me.vencand.ReadOnly = True
        Me.vencand.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vencand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.vencand.Width = 140
        '
        'vensoldi
        '
        Me.vensoldi.HeaderText = "soldi"
        Me.vensoldi.Name = "vensoldi"
        Me.vensoldi.ReadOnly = True
        Me.vensoldi.Visible = False
        '
        'venoperatore
        '
        Me.venoperatore.HeaderText = "operatore"
        Me.venoperatore.Name = "venoperatore"
        Me.venoperatore.ReadOnly = True
        Me.venoperatore.Visible = False
        '
        'ventarga
        '
        Me.ventarga.HeaderText = "targa"
        Me.ventarga.Name = "ventarga"
        Me.ventarga.ReadOnly = True
        Me.ventarga.Visible = False
        '
        'venMod
        '
        Me.venMod.HeaderText = "tipoguida"
        Me.venMod.Name = "venMod"
        Me.venMod.ReadOnly = True
        Me.venMod.Visible = False
        '
        'venimgeuro
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.venimgeuro.DefaultCellStyle = DataGridViewCellStyle44
        Me.venimgeuro.HeaderText = "euro"
        Me.venimgeuro.Name = "venimgeuro"
        Me.venimgeuro.ReadOnly = True
        Me.venimgeuro.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.venimgeuro.Width = 22
        '
        'venimgmod
        '
        Me.venimgmod.HeaderText = "guida"
        Me.venimgmod.Name = "venimgmod"
        Me.venimgmod.ReadOnly = True
        Me.venimgmod.Width = 28
        '
        'venCodAna
        '
        Me.venCodAna.HeaderText = "codana"
        Me.venCodAna.Name = "venCodAna"
        Me.venCodAna.ReadOnly = True
        Me.venCodAna.Visible = False
        '
        'venIdguida
        '
        Me.venIdguida.HeaderText = "id guida"
        Me.venIdguida.Name = "venIdguida"
        Me.venIdguida.ReadOnly = True
        Me.venIdguida.Visible = False
        '
        'venNote
        '
        Me.venNote.HeaderText = "note"
        Me.venNote.Name = "venNote"
        Me.venNote.ReadOnly = True
        Me.venNote.Visible = False
        '
        'venStato
        '
        Me.venStato.HeaderText = "stato"
        Me.venStato.Name = "venStato"
        Me.venStato.ReadOnly = True
        Me.venStato.Visible = False
        '
        'venLuogo
        '
        Me.venLuogo.HeaderText = "luogo"
        Me.venLuogo.Name = "venLuogo"
        Me.venLuogo.ReadOnly = True
        Me.venLuogo.Visible = False
        '
        'dggiocand
        '
        Me.dggiocand.AllowDrop = True
        Me.dggiocand.AllowUserToAddRows = False
        Me.dggiocand.AllowUserToDeleteRows = False
        Me.dggiocand.AllowUserToResizeColumns = False
        Me.dggiocand.AllowUserToResizeRows = False
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dggiocand.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle45
        Me.dggiocand.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dggiocand.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dggiocand.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.dggiocand.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dggiocand.ColumnHeadersHeight = 30
        Me.dggiocand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dggiocand.ColumnHeadersVisible = False
        Me.dggiocand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.giocand, Me.giosoldi, Me.giooperatore, Me.giotarga, Me.gioMod, Me.gioimgeuro, Me.gioimgmod, Me.gioCodAna, Me.gioIdGuida, Me.gioNote, Me.gioStato, Me.gioLuogo})
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dggiocand.DefaultCellStyle = DataGridViewCellStyle46
        Me.dggiocand.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dggiocand.Location = New System.Drawing.Point(643, 3)
        Me.dggiocand.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dggiocand.Name = "dggiocand"
        Me.dggiocand.ReadOnly = True
        Me.dggiocand.RowHeadersVisible = False
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.White
        Me.dggiocand.RowsDefaultCellStyle = DataGridViewCellStyle47
        Me.dggiocand.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.dggiocand.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dggiocand.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dggiocand.RowTemplate.DividerHeight = 2
        Me.dggiocand.RowTemplate.Height = 58
        Me.dggiocand.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dggiocand.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dggiocand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dggiocand.Size = New System.Drawing.Size(187, 611)
        Me.dggiocand.TabIndex = 13
        Me.dggiocand.Tag = "3"
        '
        'giocand
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.giocand.DefaultCellStyle = DataGridViewCellStyle48
        Me.giocand.HeaderText = "candidato"
        Me.giocand.Name = "giocand"
        Me.giocand.ReadOnly = True
        Me.giocand.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.giocand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.giocand.Width = 140
        '
        'giosoldi
        '
        Me.giosoldi.HeaderText = "soldi"
        Me.giosoldi.Name = "giosoldi"
        Me.giosoldi.ReadOnly = True
        Me.giosoldi.Visible = False
        '
        'giooperatore
        '
        Me.giooperatore.HeaderText = "operatore"
        Me.giooperatore.Name = "giooperatore"
        Me.giooperatore.ReadOnly = True
        Me.giooperatore.Visible = False
        '
        'giotarga
        '
        Me.giotarga.HeaderText = "targa"
        Me.giotarga.Name = "giotarga"
        Me.giotarga.ReadOnly = True
        Me.giotarga.Visible = False
        '
        'gioMod
        '
        Me.gioMod.HeaderText = "tipoguida"
        Me.gioMod.Name = "gioMod"
        Me.gioMod.ReadOnly = True
        Me.gioMod.Visible = False
        '
        'gioimgeuro
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.gioimgeuro.DefaultCellStyle = DataGridViewCellStyle49
        Me.gioimgeuro.HeaderText = "euro"
        Me.gioimgeuro.Name = "gioimgeuro"
        Me.gioimgeuro.ReadOnly = True
        Me.gioimgeuro.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gioimgeuro.Width = 22
        '
        'gioimgmod
        '
        Me.gioimgmod.HeaderText = "guida"
        Me.gioimgmod.Name = "gioimgmod"
        Me.gioimgmod.ReadOnly = True
    End Sub
End Class
