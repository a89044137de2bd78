<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stampe
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stampe))
        Me.BtnStampanti = New System.Windows.Forms.Button()
        Me.vedianteprima = New System.Windows.Forms.PrintPreviewControl()
        Me.EleDocumenti = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.StaDocPdfvuoti = New System.Windows.Forms.Button()
        Me.StaDocPdf = New System.Windows.Forms.Button()
        Me.BtnAnteprima = New System.Windows.Forms.Button()
        Me.documentodastampare = New System.Drawing.Printing.PrintDocument()
        Me.impostapagina = New System.Windows.Forms.PageSetupDialog()
        Me.finestrastampa = New System.Windows.Forms.PrintDialog()
        Me.finestraanteprima = New System.Windows.Forms.PrintPreviewDialog()
        Me.stafirma = New System.Windows.Forms.CheckBox()
        Me.eledocumentipdf = New System.Windows.Forms.ComboBox()
        Me.staautentica = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.stanumero = New System.Windows.Forms.CheckBox()
        Me.nostamcurante = New System.Windows.Forms.CheckBox()
        Me.panbollettino = New System.Windows.Forms.Panel()
        Me.btnSalvaMarg = New System.Windows.Forms.Button()
        Me.mSin = New System.Windows.Forms.NumericUpDown()
        Me.mSup = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nccp = New GarbeTo.MyTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ImpCentesimi = New GarbeTo.MyTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ImpEuro = New GarbeTo.MyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.intestazione = New GarbeTo.MyTextBox()
        Me.tipBollettino = New System.Windows.Forms.ComboBox()
        Me.eledocAnteprime = New System.Windows.Forms.ComboBox()
        Me.singolo2112 = New System.Windows.Forms.CheckBox()
        Me.staregcqc = New System.Windows.Forms.CheckBox()
        Me.singolo746c = New System.Windows.Forms.CheckBox()
        Me.pict1 = New System.Windows.Forms.PictureBox()
        Me.pict2 = New System.Windows.Forms.PictureBox()
        Me.pict3 = New System.Windows.Forms.PictureBox()
        Me.pantt2112 = New System.Windows.Forms.Panel()
        Me.pict4 = New System.Windows.Forms.PictureBox()
        Me.cbProtocollo = New System.Windows.Forms.CheckBox()
        Me.panCertMed = New System.Windows.Forms.Panel()
        Me.pictcurante = New System.Windows.Forms.PictureBox()
        Me.pictAuten = New System.Windows.Forms.PictureBox()
        Me.testolibero = New GarbeTo.MyTextBox()
        Me.panCQC = New System.Windows.Forms.Panel()
        Me.pictCQC = New System.Windows.Forms.PictureBox()
        Me.pan746 = New System.Windows.Forms.Panel()
        Me.pictfirmacap = New System.Windows.Forms.PictureBox()
        Me.stafirmacap = New System.Windows.Forms.CheckBox()
        Me.pictsingolocqc = New System.Windows.Forms.PictureBox()
        Me.pan746Altro = New System.Windows.Forms.Panel()
        Me.pictfirma2 = New System.Windows.Forms.PictureBox()
        Me.stafirma2 = New System.Windows.Forms.CheckBox()
        Me.panbollettino.SuspendLayout()
        CType(Me.mSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mSup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pantt2112.SuspendLayout()
        CType(Me.pict4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panCertMed.SuspendLayout()
        CType(Me.pictcurante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictAuten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panCQC.SuspendLayout()
        CType(Me.pictCQC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan746.SuspendLayout()
        CType(Me.pictfirmacap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictsingolocqc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan746Altro.SuspendLayout()
        CType(Me.pictfirma2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnStampanti
        '
        Me.BtnStampanti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnStampanti.BackgroundImage = My.Resources.Resources.stampante
        Me.BtnStampanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnStampanti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnStampanti.FlatAppearance.BorderSize = 3
        Me.BtnStampanti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnStampanti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnStampanti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnStampanti.Location = New System.Drawing.Point(531, 393)
        Me.BtnStampanti.Name = "BtnStampanti"
        Me.BtnStampanti.Size = New System.Drawing.Size(67, 67)
        Me.BtnStampanti.TabIndex = 6
        Me.BtnStampanti.UseVisualStyleBackColor = False
        '
        'vedianteprima
        '
        Me.vedianteprima.AutoZoom = False
        Me.vedianteprima.Location = New System.Drawing.Point(225, 457)
        Me.vedianteprima.Name = "vedianteprima"
        Me.vedianteprima.Size = New System.Drawing.Size(276, 368)
        Me.vedianteprima.TabIndex = 4
        Me.vedianteprima.Visible = False
        Me.vedianteprima.Zoom = 0.29512403763900802R
        '
        'EleDocumenti
        '
        Me.EleDocumenti.DropDownHeight = 300
        Me.EleDocumenti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EleDocumenti.DropDownWidth = 511
        Me.EleDocumenti.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EleDocumenti.FormattingEnabled = True
        Me.EleDocumenti.IntegralHeight = False
        Me.EleDocumenti.ItemHeight = 21
        Me.EleDocumenti.Items.AddRange(New Object() {"**** SELEZIONARE IL DOCUMENTO ****", "", "**DOCUMENTAZIONE SANITARIA", "CERTIFICATO ANAMNESTICO NUOVO CONSEGUIMENTO", "CERTIFICATO ANAMNESTICO PER DUPLICATI PATENTE", "CERTIFICATO ANAMNESTICO PER CONFERMA VALIDITA'", "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE", "PERMESSO PROVVISORIO DI GUIDA RINNOVO PATENTE", "QUESTIONARIO SU SONNOLENZA DIURNA", "AUTODICHIARAZIONE SANITARIA COVID-19", "NOTA INFORMATIVA DSA", "NAUTICA - CERTIFICATO ANAMNESTICO", "NAUTICA - CERTIFICATO MEDICO", "NAUTICA - CERTIFICATO CARDIOLOGO", "NAUTICA - CERTIFICATO DEFRIBILLATORE", "NAUTICA - QUESTIONARIO SONNOLENZA", "PORTO D'ARMI - CERTIFICATO ANAMNESTICO", "", "**AUTOCERTIFICAZIONI", "DATA E LUOGO DI NASCITA", "RESIDENZA", "CITTADINANZA", "RESIDENZA E CITTADINANZA", "RESIDENZA E CITTADINANZA PER MINORI", "POSSESSO E NUMERO DI CODICE FISCALE", "AUTODICHIARAZIONE COVID-19 (GENERICA)", "", "**DICHIARAZIONI SOSTITUVE ATTO DI NOTORIETA'", "ISCRITTI RESIDENTI FUORI PROVINCIA", "AUTENTICA FOTO  (PATENTE CQC)", "CORREZIONE DATI PATENTE (ALLINEAMENTO DATI RINNOVO)", "POSSESSO PERMESSO DI SOGGIORNO", "ASSENZA DI PROVVEDIMENTI SU PATENTE (CONVERSIONE ESTERA)", "DICHIARAZIONE LIBERA", "", "**MODULISTICA M.C.T.C", "SCELTA TIPO PATENTE A - CAMBIO AUTOMATICO/MECCANICO", "RICHIESTA LINGUA E SUPPORTO AUDIO ESAMI QUIZ INFORMATIZZATO", "PERMESSO PROVVISORIO DI GUIDA ATTESA VISITA COMM. MEDICA", "RICHIESTA PER SOTTOPORSI A REVISIONE PATENTE", "DOMANDA PER INFORMAZIONI/VARIAZIONI PRATICHE", "MODULI E ISTANZA PER GUIDA ACCOMPAGNATA", "RICHIESTA PERMESSO INTERNAZIONE DI GUIDA", "LIBERATORIA ESAME DI GUIDA", "PERMESSO PROVVISORIO QUALIFICAZIONE CQC", "RICEVUTA PRENOTAZIONE ESPERIMENTO GUIDA", "", "**MODELLI RICHIESTE", "FRONTESPIZIO PER MODELLO TT2112 'SEMPLICE'", "FRONTESPIZIO PER MODELLO TT2112 'INFORMATIVO'", "MODELLO TT2112", "MODELLO TT2112 FORMATO A3", "MODELLO TT2112 SOLO DATI PER PRESTAMPATI", "MODELLO TT746 'ALTRA RICHIESTA'", "MODELLO TT746", "MODELLO TT746C (CAP E CQC)", "MODELLO TT746C (CAP E CQC) SOLO DATI PER PRESTAMPATI", "MODELLO TT746C (CAP E CQC) FORMATO A3", "", "**BOLLETTINI PAGAMENTO", "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)", "BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)", "", "**ATTESTATO", "ATTESTATO CORSO GUIDE CERTIFICATE", "ATTESTATO CORSO GUIDA ACCOMPAGNATA", "ATTESTATO RECUPERO PUNTI", "ATTESTATO CORSO C.Q.C.", "ATTESTATO CORSO PRIMO SOCCORSO", "", "**VARIE", "FAC-SIMILE FOGLIO ROSA", "TESSERA CODICE FISCALE", "ACCETTAZIONE TARIFFARIO", "CONTRATTO", "INFORMATIVA PRIVACY", "", "**MODULISTICA NAUTICA", "DOMANDA X CAPITANERIA - 'MODULO UNICO'", "DISPONIBILITA' ESAMI", "DICHIARAZIONE DOMICILIO (SE DIVERSO DA RESIDENZA)", "DOMANDA PER MOTORIZZAZIONE"})
        Me.EleDocumenti.Location = New System.Drawing.Point(12, 59)
        Me.EleDocumenti.Name = "EleDocumenti"
        Me.EleDocumenti.Size = New System.Drawing.Size(586, 29)
        Me.EleDocumenti.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(8, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Selezionare il Documento da Stampare"
        '
        'BtnBack
        '
        Me.BtnBack.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnBack.BackgroundImage = My.Resources.Resources.BackP
        Me.BtnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBack.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnBack.FlatAppearance.BorderSize = 3
        Me.BtnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBack.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BtnBack.Location = New System.Drawing.Point(12, 393)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(67, 67)
        Me.BtnBack.TabIndex = 2
        Me.BtnBack.UseVisualStyleBackColor = False
        '
        'StaDocPdfvuoti
        '
        Me.StaDocPdfvuoti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.StaDocPdfvuoti.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StaDocPdfvuoti.FlatAppearance.BorderSize = 3
        Me.StaDocPdfvuoti.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StaDocPdfvuoti.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StaDocPdfvuoti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StaDocPdfvuoti.Image = CType(resources.GetObject("StaDocPdfvuoti.Image"), System.Drawing.Image)
        Me.StaDocPdfvuoti.Location = New System.Drawing.Point(313, 393)
        Me.StaDocPdfvuoti.Name = "StaDocPdfvuoti"
        Me.StaDocPdfvuoti.Size = New System.Drawing.Size(67, 67)
        Me.StaDocPdfvuoti.TabIndex = 4
        Me.StaDocPdfvuoti.UseVisualStyleBackColor = False
        '
        'StaDocPdf
        '
        Me.StaDocPdf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.StaDocPdf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.StaDocPdf.FlatAppearance.BorderSize = 3
        Me.StaDocPdf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StaDocPdf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StaDocPdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StaDocPdf.Image = CType(resources.GetObject("StaDocPdf.Image"), System.Drawing.Image)
        Me.StaDocPdf.Location = New System.Drawing.Point(225, 393)
        Me.StaDocPdf.Name = "StaDocPdf"
        Me.StaDocPdf.Size = New System.Drawing.Size(67, 67)
        Me.StaDocPdf.TabIndex = 3
        Me.StaDocPdf.UseVisualStyleBackColor = False
        '
        'BtnAnteprima
        '
        Me.BtnAnteprima.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnAnteprima.BackgroundImage = My.Resources.Resources.anteprima
        Me.BtnAnteprima.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnteprima.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnAnteprima.FlatAppearance.BorderSize = 3
        Me.BtnAnteprima.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnAnteprima.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnAnteprima.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnteprima.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAnteprima.Location = New System.Drawing.Point(442, 393)
        Me.BtnAnteprima.Name = "BtnAnteprima"
        Me.BtnAnteprima.Size = New System.Drawing.Size(67, 67)
        Me.BtnAnteprima.TabIndex = 5
        Me.BtnAnteprima.UseVisualStyleBackColor = False
        '
        'finestrastampa
        '
        Me.finestrastampa.UseEXDialog = True
        '
        'finestraanteprima
        '
        Me.finestraanteprima.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.finestraanteprima.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.finestraanteprima.ClientSize = New System.Drawing.Size(400, 300)
        Me.finestraanteprima.Enabled = True
        Me.finestraanteprima.Icon = CType(resources.GetObject("finestraanteprima.Icon"), System.Drawing.Icon)
        Me.finestraanteprima.Name = "PrintPreviewDialog1"
        Me.finestraanteprima.Visible = False
        '
        'stafirma
        '
        Me.stafirma.AutoSize = True
        Me.stafirma.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stafirma.ForeColor = System.Drawing.Color.Yellow
        Me.stafirma.Location = New System.Drawing.Point(16, 22)
        Me.stafirma.Name = "stafirma"
        Me.stafirma.Size = New System.Drawing.Size(236, 25)
        Me.stafirma.TabIndex = 0
        Me.stafirma.Text = "  Stampa Firma sul Modello"
        Me.stafirma.UseVisualStyleBackColor = True
        '
        'eledocumentipdf
        '
        Me.eledocumentipdf.DropDownHeight = 300
        Me.eledocumentipdf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.eledocumentipdf.DropDownWidth = 511
        Me.eledocumentipdf.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eledocumentipdf.FormattingEnabled = True
        Me.eledocumentipdf.IntegralHeight = False
        Me.eledocumentipdf.ItemHeight = 15
        Me.eledocumentipdf.Items.AddRange(New Object() {"**** SELEZIONARE IL DOCUMENTO ****", "", "", "anamnnuovoconseguimento", "anamnduplicato", "anamnrinnovo", "cermedico", "permprovvirinnovo", "sonnolenza", "covsan", "informativadsa", "nauAnamn", "cmnautica", "nauCardio", "nauDefri", "nauSonno", "anamnarmi", "", "AUTOCERTIFICAZIONI", "DICHIARAZIONE", "DICHIARAZIONE", "DICHIARAZIONE", "DICHIARAZIONE", "dichmin", "DICHIARAZIONE", "covgen", "", "DICHIARAZIONI SOSTITUVE ATTO DI NOTORIETA'", "fuoriprov", "dichcqc", "corrrinnovo", "soggiorno", "estera", "libera", "", "MODULISTICA M.C.T.C", "patentea", "audio", "permcm", "domrevis", "variazione", "istguiacc", "permint", "liberatoria", "PERMESSOCQC", "permesp", "", "MODELLI RICHIESTE", "FRONTESPIZIO PER MODELLO TT2112 'SEMPLICE'", "FRONTESPIZIO PER MODELLO TT2112 'INFORMATIVO'", "MODELLO TT2112", "MODELLO TT2112 FORMATO A3", "MODELLO TT2112 SOLO DATI PER PRESTAMPATI", "MODELLO TT746 'ALTRA RICHIESTA'", "MODELLO TT746 ", "MODELLO TT746C (CAP E CQC)", "MODELLO TT746C (CAP E CQC) SOLO DATI PER PRESTAMPATI", "MODELLO TT746C (CAP E CQC) FORMATO A3", "", "BOLLETTINI PAGAMENTO", "BOLLETTINO 9001 SOLO DATI (STAMPA SU BOLLETTINO)", "BOLLETTINO 4028 SOLO DATI (STAMPA SU BOLLETTINO)", "", "ATTESTATI VARI", "guicert", "guiacc", "recpunti", "ATTESTATO CORSO C.Q.C.", "ATTESTATO CORSO PRIMO SOCCORSO", "", "VARIE", "basefr", "basecf", "tariffe", "contratto", "privacy", "", "NAUTICA", "domnautica", "dichesami", "dichdomic", "modnaut"})
        Me.eledocumentipdf.Location = New System.Drawing.Point(16, -3)
        Me.eledocumentipdf.Name = "eledocumentipdf"
        Me.eledocumentipdf.Size = New System.Drawing.Size(511, 23)
        Me.eledocumentipdf.TabIndex = 14
        Me.eledocumentipdf.Visible = False
        '
        'staautentica
        '
        Me.staautentica.AutoSize = True
        Me.staautentica.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staautentica.ForeColor = System.Drawing.Color.Yellow
        Me.staautentica.Location = New System.Drawing.Point(16, 22)
        Me.staautentica.Name = "staautentica"
        Me.staautentica.Size = New System.Drawing.Size(354, 25)
        Me.staautentica.TabIndex = 15
        Me.staautentica.Text = "  Stampa Dichiarazione Autenticazione Foto"
        Me.staautentica.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(424, 19)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Digitare motivazione 'ALTRA RICHIESTA'"
        '
        'stanumero
        '
        Me.stanumero.AutoSize = True
        Me.stanumero.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stanumero.ForeColor = System.Drawing.Color.Yellow
        Me.stanumero.Location = New System.Drawing.Point(16, 68)
        Me.stanumero.Name = "stanumero"
        Me.stanumero.Size = New System.Drawing.Size(320, 25)
        Me.stanumero.TabIndex = 1
        Me.stanumero.Text = "  Include N° Registro e Data nel timbro"
        Me.stanumero.UseVisualStyleBackColor = True
        '
        'nostamcurante
        '
        Me.nostamcurante.AutoSize = True
        Me.nostamcurante.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nostamcurante.ForeColor = System.Drawing.Color.Yellow
        Me.nostamcurante.Location = New System.Drawing.Point(16, 68)
        Me.nostamcurante.Name = "nostamcurante"
        Me.nostamcurante.Size = New System.Drawing.Size(353, 25)
        Me.nostamcurante.TabIndex = 20
        Me.nostamcurante.Text = "  Esclude la 'Dichiarazione Medico Curante'"
        Me.nostamcurante.UseVisualStyleBackColor = True
        '
        'panbollettino
        '
        Me.panbollettino.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panbollettino.Controls.Add(Me.btnSalvaMarg)
        Me.panbollettino.Controls.Add(Me.mSin)
        Me.panbollettino.Controls.Add(Me.mSup)
        Me.panbollettino.Controls.Add(Me.Label10)
        Me.panbollettino.Controls.Add(Me.Label9)
        Me.panbollettino.Controls.Add(Me.Label8)
        Me.panbollettino.Controls.Add(Me.nccp)
        Me.panbollettino.Controls.Add(Me.Label7)
        Me.panbollettino.Controls.Add(Me.Label6)
        Me.panbollettino.Controls.Add(Me.ImpCentesimi)
        Me.panbollettino.Controls.Add(Me.Label4)
        Me.panbollettino.Controls.Add(Me.ImpEuro)
        Me.panbollettino.Controls.Add(Me.Label5)
        Me.panbollettino.Controls.Add(Me.Label3)
        Me.panbollettino.Controls.Add(Me.intestazione)
        Me.panbollettino.Controls.Add(Me.tipBollettino)
        Me.panbollettino.Location = New System.Drawing.Point(12, 103)
        Me.panbollettino.Name = "panbollettino"
        Me.panbollettino.Size = New System.Drawing.Size(586, 261)
        Me.panbollettino.TabIndex = 22
        Me.panbollettino.Visible = False
        '
        'btnSalvaMarg
        '
        Me.btnSalvaMarg.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnSalvaMarg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvaMarg.Location = New System.Drawing.Point(466, 226)
        Me.btnSalvaMarg.Name = "btnSalvaMarg"
        Me.btnSalvaMarg.Size = New System.Drawing.Size(94, 26)
        Me.btnSalvaMarg.TabIndex = 19
        Me.btnSalvaMarg.Text = "S A L V A"
        Me.btnSalvaMarg.UseVisualStyleBackColor = False
        '
        'mSin
        '
        Me.mSin.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mSin.Location = New System.Drawing.Point(374, 227)
        Me.mSin.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.mSin.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.mSin.Name = "mSin"
        Me.mSin.Size = New System.Drawing.Size(57, 26)
        Me.mSin.TabIndex = 18
        '
        'mSup
        '
        Me.mSup.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mSup.Location = New System.Drawing.Point(153, 225)
        Me.mSup.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.mSup.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.mSup.Name = "mSup"
        Me.mSup.Size = New System.Drawing.Size(57, 26)
        Me.mSup.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(243, 227)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 19)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Margine Sinistro"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(11, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 19)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Margine Superiore"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(11, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 19)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "INTESTATO A"
        '
        'nccp
        '
        Me.nccp.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nccp.GotFocusColor = System.Drawing.Color.Yellow
        Me.nccp.Location = New System.Drawing.Point(12, 84)
        Me.nccp.LostFocusColor = System.Drawing.Color.White
        Me.nccp.MaxLength = 15
        Me.nccp.Name = "nccp"
        Me.nccp.Size = New System.Drawing.Size(285, 32)
        Me.nccp.TabIndex = 1
        Me.nccp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(11, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "N° CCP"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(344, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 36)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "€uro"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImpCentesimi
        '
        Me.ImpCentesimi.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpCentesimi.GotFocusColor = System.Drawing.Color.Yellow
        Me.ImpCentesimi.Location = New System.Drawing.Point(527, 86)
        Me.ImpCentesimi.LostFocusColor = System.Drawing.Color.White
        Me.ImpCentesimi.MaxLength = 2
        Me.ImpCentesimi.Name = "ImpCentesimi"
        Me.ImpCentesimi.Size = New System.Drawing.Size(33, 32)
        Me.ImpCentesimi.TabIndex = 3
        Me.ImpCentesimi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(346, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "IMPORTO"
        '
        'ImpEuro
        '
        Me.ImpEuro.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpEuro.GotFocusColor = System.Drawing.Color.Yellow
        Me.ImpEuro.Location = New System.Drawing.Point(423, 86)
        Me.ImpEuro.LostFocusColor = System.Drawing.Color.White
        Me.ImpEuro.MaxLength = 5
        Me.ImpEuro.Name = "ImpEuro"
        Me.ImpEuro.Size = New System.Drawing.Size(92, 32)
        Me.ImpEuro.TabIndex = 2
        Me.ImpEuro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(512, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 31)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = ","
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(11, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 19)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "TIPO BOLLETTINO"
        '
        'intestazione
        '
        Me.intestazione.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intestazione.GotFocusColor = System.Drawing.Color.Yellow
        Me.intestazione.Location = New System.Drawing.Point(12, 154)
        Me.intestazione.LostFocusColor = System.Drawing.Color.White
        Me.intestazione.MaxLength = 50
        Me.intestazione.Multiline = True
        Me.intestazione.Name = "intestazione"
        Me.intestazione.Size = New System.Drawing.Size(548, 48)
        Me.intestazione.TabIndex = 4
        Me.intestazione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tipBollettino
        '
        Me.tipBollettino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tipBollettino.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipBollettino.FormattingEnabled = True
        Me.tipBollettino.Items.AddRange(New Object() {"C.C.P. A DUE SEZIONI", "C.C.P. A TRE SEZIONI"})
        Me.tipBollettino.Location = New System.Drawing.Point(15, 26)
        Me.tipBollettino.Name = "tipBollettino"
        Me.tipBollettino.Size = New System.Drawing.Size(545, 25)
        Me.tipBollettino.TabIndex = 0
        '
        'eledocAnteprime
        '
        Me.eledocAnteprime.DropDownHeight = 300
        Me.eledocAnteprime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.eledocAnteprime.DropDownWidth = 511
        Me.eledocAnteprime.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eledocAnteprime.FormattingEnabled = True
        Me.eledocAnteprime.IntegralHeight = False
        Me.eledocAnteprime.ItemHeight = 15
        Me.eledocAnteprime.Items.AddRange(New Object() {"**** SELEZIONARE IL DOCUMENTO ****", "******", "**DOCUMENTAZIONE SANITARIA", "AAPDF**CERTIFICATO ANAMNESTICO NUOVO CONSEGUIMENTO", "AAPDF**CERTIFICATO ANAMNESTICO PER DUPLICATI PATENTE", "AAPDF**CERTIFICATO ANAMNESTICO PER CONFERMA VALIDITA'", "AAPDF**CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE", "AAPDF**PERMESSO PROVVISORIO DI GUIDA RINNOVO PATENTE", "AAPDF**QUESTIONARIO SU SONNOLENZA DIURNA", "AAPDF**AUTODICHIARAZIONE SANITARIA COVID-19", "**PDF**NOTA INFORMATIVA DSA", "**PDF**NAUTICA - CERTIFICATO ANAMNESTICO", "**PDF**NAUTICA - CERTIFICATO MEDICO", "**PDF**NAUTICA - CERTIFICATO CARDIOLOGO", "**PDF**NAUTICA - CARTIFICATO DEFRIBBILLATORE", "**PDF**NAUTICA - QUESTIONARIO SONNOLENZA", "**PDF**PORTO D'ARMI - CERTIFICATO ANAMNESTICO", "******", "**AUTOCERTIFICAZIONI", "AAPDF**DATA E LUOGO DI NASCITA", "AAPDF**RESIDENZA", "AAPDF**CITTADINANZA", "AAPDF**RESIDENZA E CITTADINANZA", "AAPDF**RESIDENZA E CITTADINANZA PER MINORI", "AAPDF**POSSESSO E NUMERO DI CODICE FISCALE", "AAPDF**AUTODICHIARAZIONE SANITARIA COVID-19", "******", "**DICHIARAZIONI SOSTITUVE ATTO DI NOTORIETA'", "AAPDF**ISCRITTI RESIDENTI FUORI PROVINCIA", "AAPDF**AUTENTICA FOTO  (PATENTE CQC)", "AAPDF**CORREZIONE DATI PATENTE (ALLINEAMENTO DATI RINNOVO)", "AAPDF**POSSESSO PERMESSO DI SOGGIORNO", "AAPDF**ASSENZA DI PROVVEDIMENTI SU PATENTE (CONVERSIONE ESTERA)", "AAPDF**DICHIARAZIONE LIBERA", "******", "**MODULISTICA M.C.T.C", "AAPDF**SCELTA TIPO PATENTE A - CAMBIO AUTOMATICO/MECCANICO", "AAPDF**RICHIESTA LINGUA E SUPPORTO AUDIO ESAMI QUIZ INFORMATIZZATO", "AAPDF**PERMESSO PROVVISORIO DI GUIDA ATTESA VISITA COMM. MEDICA", "AAPDF**RICHIESTA PER SOTTOPORSI A REVISIONE PATENTE", "AAPDF**DOMANDA PER INFORMAZIONI/VARIAZIONI PRATICHE", "AAPDF**MODULI E ISTANZA PER GUIDA ACCOMPAGNATA", "AAPDF**RICHIESTA PERMESSO INTERNAZIONE DI GUIDA", "AA**LIBERATORIA ESAME DI GUIDA", "AA**PERMESSO PROVVISORIO QUALIFICAZIONE CQC", "PDF**RICEVUTA PRENOTAZIONE ESPERIMENTO GUIDA", "******", "**MODELLI RICHIESTE", "PDF**FRONTESPIZIO PER MODELLO TT2112 'SEMPLICE'", "PDF**FRONTESPIZIO PER MODELLO TT2112 'INFORMATIVO'", "PDF**MODELLO TT2112", "PDF**MODELLO TT2112 FORMATO A3", "PDF**MODELLO TT2112 SOLO DATI PER PRESTAMPATI", "PDF**MODELLO TT746 'ALTRA RICHIESTA'", "PDF**MODELLO TT746", "PDF**MODELLO TT746C (CAP E CQC)", "PDF**MODELLO TT746C (CAP E CQC) SOLO DATI PER PRESTAMPATI", "PDF*MODELLO TT746C FORMATO A3", "******", "**BOLLETTINI PAGAMENTO", "AA**BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)", "AA**BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)", "******", "**ATTESTATI VARI", "AAPDF**ATTESTATO CORSO GUIDE CERTIFICATE", "AAPDF**ATTESTATO CORSO GUIDA ACCOMPAGNATA", "AAPDF**ATTESTATO RECUPERO PUNTI", "AA**ATTESTATO CORSO C.Q.C.", "AA**ATTESTATO CORSO PRIMO SOCCORSO", "******", "**VARIE", "PDF**FAC-SIMILE FOGLIO ROSA", "AAPDF**TESSERA CODICE FISCALE", "AAPDF**ACCETTAZIONE TARIFFARIO", "AAPDF**CONTRATTO", "AAPDF**PRIVACY", "******", "**MODULI NAUTICA", "PDF**DOMANDA UNICA", "PDF**DISPONIBILITA ESAMI", "PDF**DICHIARAZIONE DOMICILIO", "PDF**DOMANDA MCTC"})
        Me.eledocAnteprime.Location = New System.Drawing.Point(29, -3)
        Me.eledocAnteprime.Name = "eledocAnteprime"
        Me.eledocAnteprime.Size = New System.Drawing.Size(565, 23)
        Me.eledocAnteprime.TabIndex = 24
        Me.eledocAnteprime.Visible = False
        '
        'singolo2112
        '
        Me.singolo2112.AutoSize = True
        Me.singolo2112.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.singolo2112.ForeColor = System.Drawing.Color.Yellow
        Me.singolo2112.Location = New System.Drawing.Point(16, 171)
        Me.singolo2112.Name = "singolo2112"
        Me.singolo2112.Size = New System.Drawing.Size(202, 25)
        Me.singolo2112.TabIndex = 3
        Me.singolo2112.Text = "  Stampa Copia Ufficio"
        Me.singolo2112.UseVisualStyleBackColor = True
        '
        'staregcqc
        '
        Me.staregcqc.AutoSize = True
        Me.staregcqc.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.staregcqc.ForeColor = System.Drawing.Color.Yellow
        Me.staregcqc.Location = New System.Drawing.Point(16, 22)
        Me.staregcqc.Name = "staregcqc"
        Me.staregcqc.Size = New System.Drawing.Size(297, 25)
        Me.staregcqc.TabIndex = 27
        Me.staregcqc.Text = "  Non stampare sezione N° Registro"
        Me.staregcqc.UseVisualStyleBackColor = True
        '
        'singolo746c
        '
        Me.singolo746c.AutoSize = True
        Me.singolo746c.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.singolo746c.ForeColor = System.Drawing.Color.Yellow
        Me.singolo746c.Location = New System.Drawing.Point(16, 68)
        Me.singolo746c.Name = "singolo746c"
        Me.singolo746c.Size = New System.Drawing.Size(205, 25)
        Me.singolo746c.TabIndex = 1
        Me.singolo746c.Text = "  Stampa Pagine Interne"
        Me.singolo746c.UseVisualStyleBackColor = True
        '
        'pict1
        '
        Me.pict1.Image = CType(resources.GetObject("pict1.Image"), System.Drawing.Image)
        Me.pict1.Location = New System.Drawing.Point(16, 18)
        Me.pict1.Name = "pict1"
        Me.pict1.Size = New System.Drawing.Size(27, 23)
        Me.pict1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pict1.TabIndex = 36
        Me.pict1.TabStop = False
        Me.pict1.Visible = False
        '
        'pict2
        '
        Me.pict2.Image = CType(resources.GetObject("pict2.Image"), System.Drawing.Image)
        Me.pict2.Location = New System.Drawing.Point(16, 68)
        Me.pict2.Name = "pict2"
        Me.pict2.Size = New System.Drawing.Size(27, 23)
        Me.pict2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pict2.TabIndex = 37
        Me.pict2.TabStop = False
        Me.pict2.Visible = False
        '
        'pict3
        '
        Me.pict3.Image = CType(resources.GetObject("pict3.Image"), System.Drawing.Image)
        Me.pict3.Location = New System.Drawing.Point(16, 171)
        Me.pict3.Name = "pict3"
        Me.pict3.Size = New System.Drawing.Size(27, 23)
        Me.pict3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pict3.TabIndex = 38
        Me.pict3.TabStop = False
        Me.pict3.Visible = False
        '
        'pantt2112
        '
        Me.pantt2112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pantt2112.Controls.Add(Me.pict4)
        Me.pantt2112.Controls.Add(Me.cbProtocollo)
        Me.pantt2112.Controls.Add(Me.pict3)
        Me.pantt2112.Controls.Add(Me.pict1)
        Me.pantt2112.Controls.Add(Me.pict2)
        Me.pantt2112.Controls.Add(Me.stanumero)
        Me.pantt2112.Controls.Add(Me.stafirma)
        Me.pantt2112.Controls.Add(Me.singolo2112)
        Me.pantt2112.Location = New System.Drawing.Point(12, 103)
        Me.pantt2112.Name = "pantt2112"
        Me.pantt2112.Size = New System.Drawing.Size(586, 261)
        Me.pantt2112.TabIndex = 1
        Me.pantt2112.Visible = False
        '
        'pict4
        '
        Me.pict4.Image = CType(resources.GetObject("pict4.Image"), System.Drawing.Image)
        Me.pict4.Location = New System.Drawing.Point(16, 121)
        Me.pict4.Name = "pict4"
        Me.pict4.Size = New System.Drawing.Size(27, 23)
        Me.pict4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pict4.TabIndex = 40
        Me.pict4.TabStop = False
        Me.pict4.Visible = False
        '
        'cbProtocollo
        '
        Me.cbProtocollo.AutoSize = True
        Me.cbProtocollo.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProtocollo.ForeColor = System.Drawing.Color.Yellow
        Me.cbProtocollo.Location = New System.Drawing.Point(16, 121)
        Me.cbProtocollo.Name = "cbProtocollo"
        Me.cbProtocollo.Size = New System.Drawing.Size(244, 25)
        Me.cbProtocollo.TabIndex = 2
        Me.cbProtocollo.Text = "  Stampa Numero Protocollo"
        Me.cbProtocollo.UseVisualStyleBackColor = True
        '
        'panCertMed
        '
        Me.panCertMed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCertMed.Controls.Add(Me.pictcurante)
        Me.panCertMed.Controls.Add(Me.pictAuten)
        Me.panCertMed.Controls.Add(Me.staautentica)
        Me.panCertMed.Controls.Add(Me.nostamcurante)
        Me.panCertMed.Location = New System.Drawing.Point(12, 103)
        Me.panCertMed.Name = "panCertMed"
        Me.panCertMed.Size = New System.Drawing.Size(586, 261)
        Me.panCertMed.TabIndex = 40
        Me.panCertMed.Visible = False
        '
        'pictcurante
        '
        Me.pictcurante.Image = CType(resources.GetObject("pictcurante.Image"), System.Drawing.Image)
        Me.pictcurante.Location = New System.Drawing.Point(16, 68)
        Me.pictcurante.Name = "pictcurante"
        Me.pictcurante.Size = New System.Drawing.Size(27, 23)
        Me.pictcurante.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictcurante.TabIndex = 40
        Me.pictcurante.TabStop = False
        Me.pictcurante.Visible = False
        '
        'pictAuten
        '
        Me.pictAuten.Image = CType(resources.GetObject("pictAuten.Image"), System.Drawing.Image)
        Me.pictAuten.Location = New System.Drawing.Point(16, 22)
        Me.pictAuten.Name = "pictAuten"
        Me.pictAuten.Size = New System.Drawing.Size(27, 23)
        Me.pictAuten.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictAuten.TabIndex = 39
        Me.pictAuten.TabStop = False
        Me.pictAuten.Visible = False
        '
        'testolibero
        '
        Me.testolibero.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.testolibero.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testolibero.GotFocusColor = System.Drawing.Color.Yellow
        Me.testolibero.Location = New System.Drawing.Point(16, 101)
        Me.testolibero.LostFocusColor = System.Drawing.Color.White
        Me.testolibero.MaxLength = 194
        Me.testolibero.Multiline = True
        Me.testolibero.Name = "testolibero"
        Me.testolibero.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.testolibero.Size = New System.Drawing.Size(530, 140)
        Me.testolibero.TabIndex = 16
        '
        'panCQC
        '
        Me.panCQC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panCQC.Controls.Add(Me.pictCQC)
        Me.panCQC.Controls.Add(Me.staregcqc)
        Me.panCQC.Location = New System.Drawing.Point(12, 103)
        Me.panCQC.Name = "panCQC"
        Me.panCQC.Size = New System.Drawing.Size(586, 261)
        Me.panCQC.TabIndex = 41
        Me.panCQC.Visible = False
        '
        'pictCQC
        '
        Me.pictCQC.Image = CType(resources.GetObject("pictCQC.Image"), System.Drawing.Image)
        Me.pictCQC.Location = New System.Drawing.Point(16, 22)
        Me.pictCQC.Name = "pictCQC"
        Me.pictCQC.Size = New System.Drawing.Size(27, 23)
        Me.pictCQC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictCQC.TabIndex = 39
        Me.pictCQC.TabStop = False
        Me.pictCQC.Visible = False
        '
        'pan746
        '
        Me.pan746.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pan746.Controls.Add(Me.pictfirmacap)
        Me.pan746.Controls.Add(Me.stafirmacap)
        Me.pan746.Controls.Add(Me.pictsingolocqc)
        Me.pan746.Controls.Add(Me.singolo746c)
        Me.pan746.Location = New System.Drawing.Point(12, 103)
        Me.pan746.Name = "pan746"
        Me.pan746.Size = New System.Drawing.Size(586, 261)
        Me.pan746.TabIndex = 1
        Me.pan746.Visible = False
        '
        'pictfirmacap
        '
        Me.pictfirmacap.Image = CType(resources.GetObject("pictfirmacap.Image"), System.Drawing.Image)
        Me.pictfirmacap.Location = New System.Drawing.Point(16, 22)
        Me.pictfirmacap.Name = "pictfirmacap"
        Me.pictfirmacap.Size = New System.Drawing.Size(27, 23)
        Me.pictfirmacap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictfirmacap.TabIndex = 42
        Me.pictfirmacap.TabStop = False
        Me.pictfirmacap.Visible = False
        '
        'stafirmacap
        '
        Me.stafirmacap.AutoSize = True
        Me.stafirmacap.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stafirmacap.ForeColor = System.Drawing.Color.Yellow
        Me.stafirmacap.Location = New System.Drawing.Point(16, 22)
        Me.stafirmacap.Name = "stafirmacap"
        Me.stafirmacap.Size = New System.Drawing.Size(236, 25)
        Me.stafirmacap.TabIndex = 0
        Me.stafirmacap.Text = "  Stampa Firma sul Modello"
        Me.stafirmacap.UseVisualStyleBackColor = True
        '
        'pictsingolocqc
        '
        Me.pictsingolocqc.Image = CType(resources.GetObject("pictsingolocqc.Image"), System.Drawing.Image)
        Me.pictsingolocqc.Location = New System.Drawing.Point(16, 68)
        Me.pictsingolocqc.Name = "pictsingolocqc"
        Me.pictsingolocqc.Size = New System.Drawing.Size(27, 23)
        Me.pictsingolocqc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictsingolocqc.TabIndex = 40
        Me.pictsingolocqc.TabStop = False
        Me.pictsingolocqc.Visible = False
        '
        'pan746Altro
        '
        Me.pan746Altro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pan746Altro.Controls.Add(Me.pictfirma2)
        Me.pan746Altro.Controls.Add(Me.Label2)
        Me.pan746Altro.Controls.Add(Me.stafirma2)
        Me.pan746Altro.Controls.Add(Me.testolibero)
        Me.pan746Altro.Location = New System.Drawing.Point(12, 103)
        Me.pan746Altro.Name = "pan746Altro"
        Me.pan746Altro.Size = New System.Drawing.Size(586, 261)
        Me.pan746Altro.TabIndex = 43
        Me.pan746Altro.Visible = False
        '
        'pictfirma2
        '
        Me.pictfirma2.Image = CType(resources.GetObject("pictfirma2.Image"), System.Drawing.Image)
        Me.pictfirma2.Location = New System.Drawing.Point(15, 16)
        Me.pictfirma2.Name = "pictfirma2"
        Me.pictfirma2.Size = New System.Drawing.Size(27, 23)
        Me.pictfirma2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictfirma2.TabIndex = 36
        Me.pictfirma2.TabStop = False
        Me.pictfirma2.Visible = False
        '
        'stafirma2
        '
        Me.stafirma2.AutoSize = True
        Me.stafirma2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stafirma2.ForeColor = System.Drawing.Color.Yellow
        Me.stafirma2.Location = New System.Drawing.Point(15, 20)
        Me.stafirma2.Name = "stafirma2"
        Me.stafirma2.Size = New System.Drawing.Size(236, 25)
        Me.stafirma2.TabIndex = 13
        Me.stafirma2.Text = "  Stampa Firma sul Modello"
        Me.stafirma2.UseVisualStyleBackColor = True
        '
        'Stampe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(613, 468)
        Me.Controls.Add(Me.eledocAnteprime)
        Me.Controls.Add(Me.StaDocPdf)
        Me.Controls.Add(Me.eledocumentipdf)
        Me.Controls.Add(Me.BtnAnteprima)
        Me.Controls.Add(Me.StaDocPdfvuoti)
        Me.Controls.Add(Me.BtnBack)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EleDocumenti)
        Me.Controls.Add(Me.vedianteprima)
        Me.Controls.Add(Me.BtnStampanti)
        Me.Controls.Add(Me.pan746)
        Me.Controls.Add(Me.panCQC)
        Me.Controls.Add(Me.pan746Altro)
        Me.Controls.Add(Me.panbollettino)
        Me.Controls.Add(Me.panCertMed)
        Me.Controls.Add(Me.pantt2112)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Stampe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Stampe Ge.C.A. Future"
        Me.panbollettino.ResumeLayout(False)
        Me.panbollettino.PerformLayout()
        CType(Me.mSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mSup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pantt2112.ResumeLayout(False)
        Me.pantt2112.PerformLayout()
        CType(Me.pict4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panCertMed.ResumeLayout(False)
        Me.panCertMed.PerformLayout()
        CType(Me.pictcurante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictAuten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panCQC.ResumeLayout(False)
        Me.panCQC.PerformLayout()
        CType(Me.pictCQC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan746.ResumeLayout(False)
        Me.pan746.PerformLayout()
        CType(Me.pictfirmacap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictsingolocqc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan746Altro.ResumeLayout(False)
        Me.pan746Altro.PerformLayout()
        CType(Me.pictfirma2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
