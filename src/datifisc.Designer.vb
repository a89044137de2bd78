<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class datifisc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ' School fiscal data: the fields and layout of newfatturaz's "Dati Fatturazione Elettronica"
    ' panel, plus the tax agency portal credentials read by cassa.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtIban = New MyTextBox()
        Me.txtIst = New MyTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.modpagam = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.soci = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.liquidaz = New System.Windows.Forms.ComboBox()
        Me.provsigla = New System.Windows.Forms.ComboBox()
        Me.provEstesa = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nRea = New MyTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.BIS = New MyTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.fatPiva = New MyTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.fatEmail = New MyTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.fatTelefono = New MyTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.fatCap = New MyTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.fatProv = New MyTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fatLocalita = New MyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fatIndirizzo = New MyTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fatDenom = New MyTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fatRegime = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.base = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.regimesigle = New System.Windows.Forms.ComboBox()
        Me.pagamSigle = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtPinCas = New MyTextBox()
        Me.txtPassCas = New MyTextBox()
        Me.txtCFCas = New MyTextBox()
        Me.cbUtenza = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtcfaz = New MyTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbTipaz = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gridAutos = New System.Windows.Forms.DataGridView()
        Me.fatCodautos = New System.Windows.Forms.ComboBox()
        Me.base.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'base
        '
        Me.base.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.base.Controls.Add(Me.Panel1)
        Me.base.Dock = System.Windows.Forms.DockStyle.Fill
        Me.base.Name = "base"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.txtIban)
        Me.Panel1.Controls.Add(Me.txtIst)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.modpagam)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.soci)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.liquidaz)
        Me.Panel1.Controls.Add(Me.provsigla)
        Me.Panel1.Controls.Add(Me.provEstesa)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.nRea)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.BIS)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.fatPiva)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.fatEmail)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.fatTelefono)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.fatCap)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.fatProv)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.fatLocalita)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.fatIndirizzo)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.fatDenom)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.btmback)
        Me.Panel1.Controls.Add(Me.btmconf)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.fatRegime)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.fatCodautos)
        Me.Panel1.Controls.Add(Me.txtCFCas)
        Me.Panel1.Controls.Add(Me.txtPassCas)
        Me.Panel1.Controls.Add(Me.txtPinCas)
        Me.Panel1.Controls.Add(Me.cbUtenza)
        Me.Panel1.Controls.Add(Me.cbTipaz)
        Me.Panel1.Controls.Add(Me.txtcfaz)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.ForeColor = System.Drawing.Color.Yellow
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1012, 760)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(321, 425)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(288, 22)
        Me.Label27.TabIndex = 166
        Me.Label27.Text = "DATI PAGAMENTO BONIFICO"
        '
        'txtIban
        '
        Me.txtIban.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIban.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIban.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtIban.Location = New System.Drawing.Point(718, 483)
        Me.txtIban.LostFocusColor = System.Drawing.Color.White
        Me.txtIban.MaxLength = 34
        Me.txtIban.Name = "txtIban"
        Me.txtIban.Size = New System.Drawing.Size(245, 25)
        Me.txtIban.TabIndex = 18
        '
        'txtIst
        '
        Me.txtIst.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIst.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIst.GotFocusColor = System.Drawing.Color.Yellow
        Me.txtIst.Location = New System.Drawing.Point(325, 483)
        Me.txtIst.LostFocusColor = System.Drawing.Color.White
        Me.txtIst.MaxLength = 40
        Me.txtIst.Name = "txtIst"
        Me.txtIst.Size = New System.Drawing.Size(362, 25)
        Me.txtIst.TabIndex = 17
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(715, 463)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 17)
        Me.Label26.TabIndex = 165
        Me.Label26.Text = "IBAN"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(322, 463)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 17)
        Me.Label20.TabIndex = 164
        Me.Label20.Text = "ISTITUTO FINANZIARIO"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(11, 423)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(243, 22)
        Me.Label25.TabIndex = 163
        Me.Label25.Text = "MODALITA PAGAMENTO"
        '
        'modpagam
        '
        Me.modpagam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.modpagam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modpagam.FormattingEnabled = True
        Me.modpagam.IntegralHeight = False
        Me.modpagam.ItemHeight = 17
        Me.modpagam.Items.AddRange(New Object() {"*** SELEZIONARE ***", "CONTANTI", "ASSEGNO", "ASSEGNO CIRCOLARE", "BONIFICO", "CARTA DI PAGAMENTO", "BOLL. DI C/C POSTALE"})
        Me.modpagam.Location = New System.Drawing.Point(17, 483)
        Me.modpagam.Name = "modpagam"
        Me.modpagam.Size = New System.Drawing.Size(269, 25)
        Me.modpagam.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(15, 463)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(274, 17)
        Me.Label24.TabIndex = 162
        Me.Label24.Text = "MODALITA' PAGAMENTO  PREFERITA"
        '
        'soci
        '
        Me.soci.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.soci.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soci.FormattingEnabled = True
        Me.soci.IntegralHeight = False
        Me.soci.ItemHeight = 17
        Me.soci.Items.AddRange(New Object() {"***selezionare***", "SOCIO UNICO", "PIU' SOCI"})
        Me.soci.Location = New System.Drawing.Point(760, 354)
        Me.soci.Name = "soci"
        Me.soci.Size = New System.Drawing.Size(230, 25)
        Me.soci.TabIndex = 15
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(757, 336)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(175, 17)
        Me.Label19.TabIndex = 159
        Me.Label19.Text = "SOCIO UNICO/PIU' SOCI"
        '
        'liquidaz
        '
        Me.liquidaz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.liquidaz.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.liquidaz.FormattingEnabled = True
        Me.liquidaz.IntegralHeight = False
        Me.liquidaz.ItemHeight = 17
        Me.liquidaz.Items.AddRange(New Object() {"***selezionare***", "IN LIQUIDAZIONE", "NON IN LIQUIDAZIONE"})
        Me.liquidaz.Location = New System.Drawing.Point(505, 354)
        Me.liquidaz.Name = "liquidaz"
        Me.liquidaz.Size = New System.Drawing.Size(230, 25)
        Me.liquidaz.TabIndex = 14
        '
        'provsigla
        '
        Me.provsigla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provsigla.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provsigla.FormattingEnabled = True
        Me.provsigla.IntegralHeight = False
        Me.provsigla.ItemHeight = 17
        Me.provsigla.Items.AddRange(New Object() {"***selezionare***"})
        Me.provsigla.Location = New System.Drawing.Point(251, 294)
        Me.provsigla.Name = "provsigla"
        Me.provsigla.Size = New System.Drawing.Size(65, 25)
        Me.provsigla.TabIndex = 157
        Me.provsigla.Visible = False
        '
        'provEstesa
        '
        Me.provEstesa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.provEstesa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provEstesa.FormattingEnabled = True
        Me.provEstesa.IntegralHeight = False
        Me.provEstesa.ItemHeight = 17
        Me.provEstesa.Items.AddRange(New Object() {"***selezionare***"})
        Me.provEstesa.Location = New System.Drawing.Point(16, 357)
        Me.provEstesa.Name = "provEstesa"
        Me.provEstesa.Size = New System.Drawing.Size(257, 25)
        Me.provEstesa.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(502, 336)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(185, 17)
        Me.Label21.TabIndex = 155
        Me.Label21.Text = "STATO DI LIQUIDAZIONE"
        '
        'nRea
        '
        Me.nRea.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nRea.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nRea.GotFocusColor = System.Drawing.Color.Yellow
        Me.nRea.Location = New System.Drawing.Point(305, 357)
        Me.nRea.LostFocusColor = System.Drawing.Color.White
        Me.nRea.MaxLength = 10
        Me.nRea.Name = "nRea"
        Me.nRea.Size = New System.Drawing.Size(165, 25)
        Me.nRea.TabIndex = 13
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(302, 336)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 17)
        Me.Label22.TabIndex = 154
        Me.Label22.Text = "NUM. ISCRIZIONE REA"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(15, 336)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(141, 17)
        Me.Label23.TabIndex = 153
        Me.Label23.Text = "PROVINCIA CCIAA"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(12, 297)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 22)
        Me.Label18.TabIndex = 147
        Me.Label18.Text = "DATI ISCRIZIONE REA"
        '
        'BIS
        '
        Me.BIS.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BIS.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BIS.GotFocusColor = System.Drawing.Color.Yellow
        Me.BIS.Location = New System.Drawing.Point(820, 76)
        Me.BIS.LostFocusColor = System.Drawing.Color.White
        Me.BIS.MaxLength = 1
        Me.BIS.Name = "BIS"
        Me.BIS.Size = New System.Drawing.Size(33, 32)
        Me.BIS.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(784, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 21)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "SEZIONALE"
        '
        'fatPiva
        '
        Me.fatPiva.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatPiva.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatPiva.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatPiva.Location = New System.Drawing.Point(439, 76)
        Me.fatPiva.LostFocusColor = System.Drawing.Color.White
        Me.fatPiva.MaxLength = 11
        Me.fatPiva.Name = "fatPiva"
        Me.fatPiva.Size = New System.Drawing.Size(189, 29)
        Me.fatPiva.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(278, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 23)
        Me.Label8.TabIndex = 140
        Me.Label8.Text = "PARTITA I.V.A."
        '
        'fatEmail
        '
        Me.fatEmail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatEmail.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatEmail.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatEmail.Location = New System.Drawing.Point(559, 168)
        Me.fatEmail.LostFocusColor = System.Drawing.Color.White
        Me.fatEmail.MaxLength = 256
        Me.fatEmail.Name = "fatEmail"
        Me.fatEmail.Size = New System.Drawing.Size(441, 25)
        Me.fatEmail.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(556, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(216, 17)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "INDIRIZZO EMAIL CONTATTO"
        '
        'fatTelefono
        '
        Me.fatTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatTelefono.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatTelefono.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatTelefono.Location = New System.Drawing.Point(332, 169)
        Me.fatTelefono.LostFocusColor = System.Drawing.Color.White
        Me.fatTelefono.MaxLength = 12
        Me.fatTelefono.Name = "fatTelefono"
        Me.fatTelefono.Size = New System.Drawing.Size(171, 25)
        Me.fatTelefono.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(329, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 17)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = "RECAPITO TELEFONICO"
        '
        'fatCap
        '
        Me.fatCap.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatCap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatCap.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatCap.Location = New System.Drawing.Point(867, 232)
        Me.fatCap.LostFocusColor = System.Drawing.Color.White
        Me.fatCap.MaxLength = 5
        Me.fatCap.Name = "fatCap"
        Me.fatCap.Size = New System.Drawing.Size(66, 25)
        Me.fatCap.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(866, 211)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 17)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "C.A.P."
        '
        'fatProv
        '
        Me.fatProv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatProv.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatProv.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatProv.Location = New System.Drawing.Point(952, 232)
        Me.fatProv.LostFocusColor = System.Drawing.Color.White
        Me.fatProv.MaxLength = 2
        Me.fatProv.Name = "fatProv"
        Me.fatProv.Size = New System.Drawing.Size(41, 25)
        Me.fatProv.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(949, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 17)
        Me.Label6.TabIndex = 130
        Me.Label6.Text = "PROV."
        '
        'fatLocalita
        '
        Me.fatLocalita.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatLocalita.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatLocalita.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatLocalita.Location = New System.Drawing.Point(663, 232)
        Me.fatLocalita.LostFocusColor = System.Drawing.Color.White
        Me.fatLocalita.MaxLength = 60
        Me.fatLocalita.Name = "fatLocalita"
        Me.fatLocalita.Size = New System.Drawing.Size(183, 25)
        Me.fatLocalita.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(660, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 17)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "LOCALITA'"
        '
        'fatIndirizzo
        '
        Me.fatIndirizzo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatIndirizzo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatIndirizzo.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatIndirizzo.Location = New System.Drawing.Point(282, 232)
        Me.fatIndirizzo.LostFocusColor = System.Drawing.Color.White
        Me.fatIndirizzo.MaxLength = 60
        Me.fatIndirizzo.Name = "fatIndirizzo"
        Me.fatIndirizzo.Size = New System.Drawing.Size(360, 25)
        Me.fatIndirizzo.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(279, 211)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 17)
        Me.Label4.TabIndex = 126
        Me.Label4.Text = "INDIRIZZO"
        '
        'fatDenom
        '
        Me.fatDenom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.fatDenom.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatDenom.GotFocusColor = System.Drawing.Color.Yellow
        Me.fatDenom.Location = New System.Drawing.Point(16, 232)
        Me.fatDenom.LostFocusColor = System.Drawing.Color.White
        Me.fatDenom.MaxLength = 80
        Me.fatDenom.Name = "fatDenom"
        Me.fatDenom.Size = New System.Drawing.Size(245, 25)
        Me.fatDenom.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(15, 211)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 17)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "DENOMINAZIONE"
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = My.Resources.Resources.annulla
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.CausesValidation = False
        Me.btmback.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmback.FlatAppearance.BorderSize = 3
        Me.btmback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(10, 594)
        Me.btmback.Margin = New System.Windows.Forms.Padding(0)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 19
        Me.btmback.UseVisualStyleBackColor = False
        '
        'btmconf
        '
        Me.btmconf.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmconf.BackgroundImage = My.Resources.Resources.conferma
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmconf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btmconf.FlatAppearance.BorderSize = 3
        Me.btmconf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btmconf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btmconf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmconf.Location = New System.Drawing.Point(932, 594)
        Me.btmconf.Margin = New System.Windows.Forms.Padding(0)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(68, 68)
        Me.btmconf.TabIndex = 21
        Me.btmconf.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 24)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "AUTOSCUOLA"
        '
        'fatRegime
        '
        Me.fatRegime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fatRegime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatRegime.FormattingEnabled = True
        Me.fatRegime.Items.AddRange(New Object() {"*SELEZIONA*", "ORDINARIO", "REG. MINIMI", "REG. FORFETTARIO", "ALTRO"})
        Me.fatRegime.Location = New System.Drawing.Point(16, 169)
        Me.fatRegime.Name = "fatRegime"
        Me.fatRegime.Size = New System.Drawing.Size(270, 25)
        Me.fatRegime.TabIndex = 4
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(15, 148)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(128, 17)
        Me.Label58.TabIndex = 116
        Me.Label58.Text = "REGIME FISCALE"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(732, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(235, 21)
        Me.Label17.TabIndex = 146
        Me.Label17.Text = "(MULTISEDI UNICA P. IVA)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(371, 542)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(270, 26)
        Me.Label11.TabIndex = 143
        Me.Label11.Text = "CHIAVE ATTIVAZIONE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'fatCodautos
        '
        Me.fatCodautos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fatCodautos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fatCodautos.FormattingEnabled = True
        Me.fatCodautos.ItemHeight = 22
        Me.fatCodautos.Location = New System.Drawing.Point(177, 75)
        Me.fatCodautos.Name = "fatCodautos"
        Me.fatCodautos.Size = New System.Drawing.Size(76, 30)
        Me.fatCodautos.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(100, 640)
        Me.Label29.Size = New System.Drawing.Size(130, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "TIPO AZIENDA"
        '
        'cbTipaz
        '
        Me.cbTipaz.Location = New System.Drawing.Point(234, 638)
        Me.cbTipaz.Size = New System.Drawing.Size(220, 25)
        Me.cbTipaz.Name = "cbTipaz"
        Me.cbTipaz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(474, 640)
        Me.Label31.Size = New System.Drawing.Size(130, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "C.F. AZIENDA"
        '
        'txtcfaz
        '
        Me.txtcfaz.Location = New System.Drawing.Point(604, 638)
        Me.txtcfaz.Size = New System.Drawing.Size(180, 25)
        Me.txtcfaz.Name = "txtcfaz"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(100, 680)
        Me.Label32.Size = New System.Drawing.Size(130, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "TIPO UTENZA"
        '
        'cbUtenza
        '
        Me.cbUtenza.Location = New System.Drawing.Point(234, 678)
        Me.cbUtenza.Size = New System.Drawing.Size(220, 25)
        Me.cbUtenza.Name = "cbUtenza"
        Me.cbUtenza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(474, 680)
        Me.Label28.Size = New System.Drawing.Size(130, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "C.F. UTENTE"
        '
        'txtCFCas
        '
        Me.txtCFCas.Location = New System.Drawing.Point(604, 678)
        Me.txtCFCas.Size = New System.Drawing.Size(180, 25)
        Me.txtCFCas.Name = "txtCFCas"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(100, 720)
        Me.Label36.Size = New System.Drawing.Size(130, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "PASSWORD"
        '
        'txtPassCas
        '
        Me.txtPassCas.Location = New System.Drawing.Point(234, 718)
        Me.txtPassCas.Size = New System.Drawing.Size(220, 25)
        Me.txtPassCas.Name = "txtPassCas"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(474, 720)
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "PIN"
        '
        'txtPinCas
        '
        Me.txtPinCas.Location = New System.Drawing.Point(604, 718)
        Me.txtPinCas.Size = New System.Drawing.Size(180, 25)
        Me.txtPinCas.Name = "txtPinCas"
        Me.cbTipaz.Items.AddRange(New Object() {"***selezionare***", "1 - PERSONA FISICA", "2 - PERSONA GIURIDICA"})
        Me.cbUtenza.Items.AddRange(New Object() {"***selezionare***", "1 - ME STESSO", "2 - INCARICATO"})
        Me.txtPassCas.UseSystemPasswordChar = True
        Me.txtPinCas.UseSystemPasswordChar = True
        '
        'regimesigle, pagamSigle, gridAutos: hidden code lists and the datifatt rows
        '
        Me.regimesigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.regimesigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regimesigle.FormattingEnabled = True
        Me.regimesigle.Items.AddRange(New Object() {"*SELEZIONA*", "RF01", "RF02", "RF19", "RF18"})
        Me.regimesigle.Name = "regimesigle"
        Me.regimesigle.Size = New System.Drawing.Size(190, 25)
        Me.regimesigle.TabIndex = 12
        Me.regimesigle.Visible = False
        Me.pagamSigle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pagamSigle.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagamSigle.FormattingEnabled = True
        Me.pagamSigle.ItemHeight = 17
        Me.pagamSigle.Items.AddRange(New Object() {"*** SELEZIONARE ***", "MP01", "MP02", "MP03", "MP05", "MP08", "MP18"})
        Me.pagamSigle.Name = "pagamSigle"
        Me.pagamSigle.Size = New System.Drawing.Size(238, 25)
        Me.pagamSigle.TabIndex = 5
        Me.pagamSigle.Visible = False
        Me.gridAutos.Name = "gridAutos"
        Me.gridAutos.AllowUserToAddRows = False
        Me.gridAutos.Visible = False
        '
        'datifisc
        '
        Me.ClientSize = New System.Drawing.Size(1012, 760)
        Me.Controls.Add(Me.regimesigle)
        Me.Controls.Add(Me.pagamSigle)
        Me.Controls.Add(Me.gridAutos)
        Me.Controls.Add(Me.base)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "datifisc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dati Fiscali Autoscuole"
        CType(Me.gridAutos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.base.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub


    Friend WithEvents Label27 As Label
    Friend WithEvents txtIban As MyTextBox
    Friend WithEvents txtIst As MyTextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents modpagam As ComboBox
    Friend WithEvents Label24 As Label
    Friend WithEvents soci As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents liquidaz As ComboBox
    Friend WithEvents provsigla As ComboBox
    Friend WithEvents provEstesa As ComboBox
    Friend WithEvents Label21 As Label
    Friend WithEvents nRea As MyTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents BIS As MyTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents fatPiva As MyTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents fatEmail As MyTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents fatTelefono As MyTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents fatCap As MyTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents fatProv As MyTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents fatLocalita As MyTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents fatIndirizzo As MyTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents fatDenom As MyTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents btmback As Button
    Friend WithEvents btmconf As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents fatRegime As ComboBox
    Friend WithEvents Label58 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents base As Panel
    Friend WithEvents Label36 As Label
    Friend WithEvents regimesigle As ComboBox
    Friend WithEvents pagamSigle As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents txtPinCas As MyTextBox
    Friend WithEvents txtPassCas As MyTextBox
    Friend WithEvents txtCFCas As MyTextBox
    Friend WithEvents cbUtenza As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents txtcfaz As MyTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents cbTipaz As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents gridAutos As DataGridView
    Public WithEvents fatCodautos As ComboBox
End Class
