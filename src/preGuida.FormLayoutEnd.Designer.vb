Partial Class preGuida
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim ColonnaDataCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaDataScadCandidato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaNvcCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaIdPatentePagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaCommissPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaIndirizzoCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaLocalitaCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaCivicoNumeroCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaCivicoLetteraCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaCAPCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaCodfiscCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaCognomeCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaNomeCandidatoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaNomePagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaDataPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaOraPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaStatoCandidato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaImportoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnnaTributoPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CoMMISSIONEPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaImportoNonPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ColonnaDatareg As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DatiTimbro As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CAPPagato As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TipologiaTributo As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ElenCommissione As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim EleDataMissione As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ELEScadPat As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ELEntrateLicenza As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ELETipotributo As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn46.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn46.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn46.Visible = False
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "orario"
        ColonnaDataCandidatoPagato.Format = "d"
        ColonnaDataCandidatoPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = ColonnaDataCandidatoPagato
        Me.DataGridViewTextBoxColumn47.HeaderText = "localita est"
        Me.DataGridViewTextBoxColumn47.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn47.Visible = False
        Me.DataGridViewTextBoxColumn47.Width = 120
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "stato"
        ColonnaDataScadCandidato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaDataScadCandidato.Format = "d"
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = ColonnaDataScadCandidato
        Me.DataGridViewTextBoxColumn48.HeaderText = "citta residenza"
        Me.DataGridViewTextBoxColumn48.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn48.Visible = False
        Me.DataGridViewTextBoxColumn48.Width = 85
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "pratica"
        ColonnaNvcCandidatoPagato.Format = "d"
        ColonnaNvcCandidatoPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = ColonnaNvcCandidatoPagato
        Me.DataGridViewTextBoxColumn49.HeaderText = "prov resid"
        Me.DataGridViewTextBoxColumn49.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn49.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn49.Visible = False
        Me.DataGridViewTextBoxColumn49.Width = 130
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "importo"
        ColonnaIdPatentePagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaIdPatentePagato.BackColor = System.Drawing.Color.White
        ColonnaIdPatentePagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = ColonnaIdPatentePagato
        Me.DataGridViewTextBoxColumn50.HeaderText = "toponimo"
        Me.DataGridViewTextBoxColumn50.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn50.Visible = False
        Me.DataGridViewTextBoxColumn50.Width = 48
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "tributo"
        ColonnaIndirizzoCandidatoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaIndirizzoCandidatoPagato.BackColor = System.Drawing.Color.White
        ColonnaIndirizzoCandidatoPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = ColonnaIndirizzoCandidatoPagato
        Me.DataGridViewTextBoxColumn51.HeaderText = "indirizzo"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn51.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn51.Visible = False
        Me.DataGridViewTextBoxColumn51.Width = 48
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "pratica"
        ColonnaLocalitaCandidatoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = ColonnaLocalitaCandidatoPagato
        Me.DataGridViewTextBoxColumn52.HeaderText = "ncivico"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn52.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn52.Visible = False
        Me.DataGridViewTextBoxColumn52.Width = 120
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "commissione"
        ColonnaCivicoNumeroCandidatoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = ColonnaCivicoNumeroCandidatoPagato
        Me.DataGridViewTextBoxColumn53.HeaderText = "n registro"
        Me.DataGridViewTextBoxColumn53.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn53.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn53.Visible = False
        Me.DataGridViewTextBoxColumn53.Width = 120
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "link"
        ColonnaCivicoLetteraCandidatoPagato.Format = "d"
        ColonnaCivicoLetteraCandidatoPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = ColonnaCivicoLetteraCandidatoPagato
        Me.DataGridViewTextBoxColumn54.HeaderText = "data registro"
        Me.DataGridViewTextBoxColumn54.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn54.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "commissione"
        ColonnaCAPCandidatoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = ColonnaCAPCandidatoPagato
        Me.DataGridViewTextBoxColumn55.HeaderText = "MOD. PAGAMENTO"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn55.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn55.Visible = False
        Me.DataGridViewTextBoxColumn55.Width = 180
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "link"
        ColonnaCodfiscCandidatoPagato.Format = "d"
        ColonnaCodfiscCandidatoPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = ColonnaCodfiscCandidatoPagato
        Me.DataGridViewTextBoxColumn56.HeaderText = "12 CIFRE BOLL."
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "npatente"
        ColonnaCognomeCandidatoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaCognomeCandidatoPagato.Format = "d"
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = ColonnaCognomeCandidatoPagato
        Me.DataGridViewTextBoxColumn57.HeaderText = "18 CIFRE BOLL."
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn57.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn57.Visible = False
        Me.DataGridViewTextBoxColumn57.Width = 130
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "datarilas"
        ColonnaNomeCandidatoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaNomeCandidatoPagato.Format = "d"
        Me.DataGridViewTextBoxColumn58.DefaultCellStyle = ColonnaNomeCandidatoPagato
        Me.DataGridViewTextBoxColumn58.HeaderText = "localitanumero"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn58.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "datascad"
        ColonnaNomePagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaNomePagato.Format = "d"
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle = ColonnaNomePagato
        Me.DataGridViewTextBoxColumn59.HeaderText = "turno"
        Me.DataGridViewTextBoxColumn59.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn59.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "datascad"
        ColonnaDataPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaDataPagato.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColonnaDataPagato.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = ColonnaDataPagato
        Me.DataGridViewTextBoxColumn60.HeaderText = "DATI TIMBRO"
        Me.DataGridViewTextBoxColumn60.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn60.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn60.Visible = False
        Me.DataGridViewTextBoxColumn60.Width = 220
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "modpagam"
        ColonnaOraPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaOraPagato.BackColor = System.Drawing.Color.White
        ColonnaOraPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColonnaOraPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = ColonnaOraPagato
        Me.DataGridViewTextBoxColumn61.HeaderText = "idpagamento"
        Me.DataGridViewTextBoxColumn61.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn61.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn61.Visible = False
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "npatente"
        ColonnaStatoCandidato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaStatoCandidato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = ColonnaStatoCandidato
        Me.DataGridViewTextBoxColumn62.HeaderText = "superiore"
        Me.DataGridViewTextBoxColumn62.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn62.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn62.Visible = False
        Me.DataGridViewTextBoxColumn62.Width = 400
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "datarilas"
        ColonnaImportoPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColonnaImportoPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = ColonnaImportoPagato
        Me.DataGridViewTextBoxColumn63.HeaderText = "localita"
        Me.DataGridViewTextBoxColumn63.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn63.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn63.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "stato"
        ColonnnaTributoPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = ColonnnaTributoPagato
        Me.DataGridViewTextBoxColumn64.HeaderText = "Stato Richiesta"
        Me.DataGridViewTextBoxColumn64.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn64.Visible = False
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "data"
        CoMMISSIONEPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        CoMMISSIONEPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = CoMMISSIONEPagato
        Me.DataGridViewTextBoxColumn65.HeaderText = "Data Missione"
        Me.DataGridViewTextBoxColumn65.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn65.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn65.Visible = False
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "pratica"
        ColonnaImportoNonPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaImportoNonPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = ColonnaImportoNonPagato
        Me.DataGridViewTextBoxColumn66.HeaderText = "Cod. Missione"
        Me.DataGridViewTextBoxColumn66.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn66.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn66.Visible = False
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "orario"
        ColonnaCommissPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColonnaCommissPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn67.DefaultCellStyle = ColonnaCommissPagato
        Me.DataGridViewTextBoxColumn67.HeaderText = "Fascia Oraria"
        Me.DataGridViewTextBoxColumn67.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        Me.DataGridViewTextBoxColumn67.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn67.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn67.Visible = False
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "link"
        ColonnaDatareg.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColonnaDatareg.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColonnaDatareg.Format = "C2"
        ColonnaDatareg.NullValue = Nothing
        Me.DataGridViewTextBoxColumn68.DefaultCellStyle = ColonnaDatareg
        Me.DataGridViewTextBoxColumn68.HeaderText = "elelink"
        Me.DataGridViewTextBoxColumn68.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        Me.DataGridViewTextBoxColumn68.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn68.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn68.Visible = False
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "stato"
        DatiTimbro.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn69.DefaultCellStyle = DatiTimbro
        Me.DataGridViewTextBoxColumn69.HeaderText = "Stato Richiesta"
        Me.DataGridViewTextBoxColumn69.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn69.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn69.Visible = False
        Me.DataGridViewTextBoxColumn69.Width = 90
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "importo"
        CAPPagato.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        CAPPagato.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CAPPagato.Format = "C2"
        CAPPagato.NullValue = Nothing
        Me.DataGridViewTextBoxColumn70.DefaultCellStyle = CAPPagato
        Me.DataGridViewTextBoxColumn70.HeaderText = "Importo"
        Me.DataGridViewTextBoxColumn70.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "tributo"
        TipologiaTributo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = TipologiaTributo
        Me.DataGridViewTextBoxColumn71.HeaderText = "Tipologia Tributo"
        Me.DataGridViewTextBoxColumn71.MaxInputLength = 18
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn71.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "commissione"
        ElenCommissione.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn72.DefaultCellStyle = ElenCommissione
        Me.DataGridViewTextBoxColumn72.HeaderText = "elecommissione"
        Me.DataGridViewTextBoxColumn72.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "link"
        Me.DataGridViewTextBoxColumn80.HeaderText = "localita"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn80.Visible = False
        '
        'eledata
        '
        Me.eledata.DataPropertyName = "data"
        EleDataMissione.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        EleDataMissione.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eledata.DefaultCellStyle = EleDataMissione
        Me.eledata.HeaderText = "Data Missione"
        Me.eledata.Name = "eledata"
        Me.eledata.ReadOnly = True
        Me.eledata.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.eledata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eledata.Width = 72
        '
        'elepratica
        '
        Me.elepratica.DataPropertyName = "pratica"
        Me.elepratica.HeaderText = "Cod. Missione"
        Me.elepratica.Name = "elepratica"
        Me.elepratica.ReadOnly = True
        Me.elepratica.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'eleorario
        '
        Me.eleorario.DataPropertyName = "orario"
        ELEScadPat.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ELEScadPat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleorario.DefaultCellStyle = ELEScadPat
        Me.eleorario.HeaderText = "Fascia Oraria"
        Me.eleorario.Name = "eleorario"
        Me.eleorario.ReadOnly = True
        Me.eleorario.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleorario.Width = 120
        '
        'elelink
        '
        Me.elelink.DataPropertyName = "link"
        Me.elelink.HeaderText = "elelink"
        Me.elelink.Name = "elelink"
        Me.elelink.ReadOnly = True
        Me.elelink.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elelink.Visible = False
        '
        'eleimporto
        '
        Me.eleimporto.DataPropertyName = "importo"
        ELEntrateLicenza.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ELEntrateLicenza.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ELEntrateLicenza.Format = "C2"
        ELEntrateLicenza.NullValue = Nothing
        Me.eleimporto.DefaultCellStyle = ELEntrateLicenza
        Me.eleimporto.HeaderText = "Importo"
        Me.eleimporto.Name = "eleimporto"
        Me.eleimporto.ReadOnly = True
        Me.eleimporto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eleimporto.Width = 80
        '
        'eletributo
        '
        Me.eletributo.DataPropertyName = "tributo"
        ELETipotributo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eletributo.DefaultCellStyle = ELETipotributo
        Me.eletributo.HeaderText = "Tipologia Tributo"
        Me.eletributo.Name = "eletributo"
        Me.eletributo.ReadOnly = True
        Me.eletributo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.eletributo.Width = 470
        '
        'elecommissione
        '
        Me.elecommissione.DataPropertyName = "commissione"
        Me.elecommissione.HeaderText = "elecommissione"
        Me.elecommissione.Name = "elecommissione"
        Me.elecommissione.ReadOnly = True
        Me.elecommissione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.elecommissione.Visible = False
        '
        'MaskedEditColumn1
        '
        Me.MaskedEditColumn1.HeaderText = "N° PATENTE"
        Me.MaskedEditColumn1.Mask = Nothing
        Me.MaskedEditColumn1.Name = "MaskedEditColumn1"
        Me.MaskedEditColumn1.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.MaskedEditColumn1.ReadOnly = True
        Me.MaskedEditColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MaskedEditColumn1.ValidatingType = Nothing
        Me.MaskedEditColumn1.Width = 90
        '
        'MaskedEditColumn2
        '
        Me.MaskedEditColumn2.HeaderText = "SCADENZA"
        Me.MaskedEditColumn2.Mask = Nothing
        Me.MaskedEditColumn2.Name = "MaskedEditColumn2"
        Me.MaskedEditColumn2.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.MaskedEditColumn2.ReadOnly = True
        Me.MaskedEditColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MaskedEditColumn2.ValidatingType = Nothing
        Me.MaskedEditColumn2.Width = 70
        '
        'preGuida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(1154, 647)
        Me.Controls.Add(Me.codicesedutaportale)
        Me.Controls.Add(Me.GroupCandidato)
        Me.Controls.Add(Me.groupEsito)
        Me.Controls.Add(Me.attesa)
        Me.Controls.Add(Me.groupBollettino)
        Me.Controls.Add(Me.GroupInserimento)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "preGuida"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nuova Prenotazione Esame Guida"
        Me.GroupCandidato.ResumeLayout(False)
        Me.GroupCandidato.PerformLayout()
        Me.GroupInserimento.ResumeLayout(False)
        Me.GroupInserimento.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.elecandidatiportale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verbali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinuto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picCheckCaptcha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picunCheckCaptcha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEleInserimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.attesa.ResumeLayout(False)
        Me.attesa.PerformLayout()
        CType(Me.pictNavig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBollettino.ResumeLayout(False)
        Me.groupBollettino.PerformLayout()
        Me.panPagopa.ResumeLayout(False)
        Me.panPagopa.PerformLayout()
        Me.PANNOPAGAM.ResumeLayout(False)
        Me.PANNOPAGAM.PerformLayout()
        Me.groupEsito.ResumeLayout(False)
        Me.groupEsito.PerformLayout()
        Me.GroupElenco.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.eleCandidati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.btnconsole.ResumeLayout(False)
        Me.GroupDati.ResumeLayout(False)
        Me.GroupDati.PerformLayout()
        Me.base.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
