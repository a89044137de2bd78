Partial Class schedaquiz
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(schedaquiz))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pictZoom = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LABPAGINA = New System.Windows.Forms.Label()
        Me.falso10 = New System.Windows.Forms.Label()
        Me.falso9 = New System.Windows.Forms.Label()
        Me.vero10 = New System.Windows.Forms.Label()
        Me.falso8 = New System.Windows.Forms.Label()
        Me.vero9 = New System.Windows.Forms.Label()
        Me.vero8 = New System.Windows.Forms.Label()
        Me.falso7 = New System.Windows.Forms.Label()
        Me.vero7 = New System.Windows.Forms.Label()
        Me.falso6 = New System.Windows.Forms.Label()
        Me.vero6 = New System.Windows.Forms.Label()
        Me.falso2 = New System.Windows.Forms.Label()
        Me.vero2 = New System.Windows.Forms.Label()
        Me.falso3 = New System.Windows.Forms.Label()
        Me.vero3 = New System.Windows.Forms.Label()
        Me.falso4 = New System.Windows.Forms.Label()
        Me.vero4 = New System.Windows.Forms.Label()
        Me.falso5 = New System.Windows.Forms.Label()
        Me.vero5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnesitoavanti = New System.Windows.Forms.Button()
        Me.btnesitoindietro = New System.Windows.Forms.Button()
        Me.lab10 = New System.Windows.Forms.Label()
        Me.lab9 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lab8 = New System.Windows.Forms.Label()
        Me.lab7 = New System.Windows.Forms.Label()
        Me.lab3 = New System.Windows.Forms.Label()
        Me.lab2 = New System.Windows.Forms.Label()
        Me.lab4 = New System.Windows.Forms.Label()
        Me.lab6 = New System.Windows.Forms.Label()
        Me.lab5 = New System.Windows.Forms.Label()
        Me.pict10 = New System.Windows.Forms.PictureBox()
        Me.pict9 = New System.Windows.Forms.PictureBox()
        Me.pict8 = New System.Windows.Forms.PictureBox()
        Me.pict7 = New System.Windows.Forms.PictureBox()
        Me.pict6 = New System.Windows.Forms.PictureBox()
        Me.pict5 = New System.Windows.Forms.PictureBox()
        Me.pict4 = New System.Windows.Forms.PictureBox()
        Me.pict3 = New System.Windows.Forms.PictureBox()
        Me.pict2 = New System.Windows.Forms.PictureBox()
        Me.falso1 = New System.Windows.Forms.Label()
        Me.vero1 = New System.Windows.Forms.Label()
        Me.lab1 = New System.Windows.Forms.Label()
        Me.pict1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbOrdine = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.labesito = New System.Windows.Forms.Label()
        Me.labrispnook = New System.Windows.Forms.Label()
        Me.labrispok = New System.Windows.Forms.Label()
        Me.labtotdom = New System.Windows.Forms.Label()
        Me.labnominativo = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.domandescheda = New System.Windows.Forms.DataGridView()
        Me.panAdr = New System.Windows.Forms.Panel()
        Me.panQuiz6 = New System.Windows.Forms.Panel()
        Me.selQ6p2 = New System.Windows.Forms.PictureBox()
        Me.selQ6p1 = New System.Windows.Forms.PictureBox()
        Me.selQ6p0 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.labQ6r2 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.labQ6r1 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.labQ6r0 = New System.Windows.Forms.Label()
        Me.labQ6 = New System.Windows.Forms.Label()
        Me.panQuiz7 = New System.Windows.Forms.Panel()
        Me.selQ7p2 = New System.Windows.Forms.PictureBox()
        Me.selQ7p1 = New System.Windows.Forms.PictureBox()
        Me.selQ7p0 = New System.Windows.Forms.PictureBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.labQ7r2 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.labQ7r1 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.labQ7r0 = New System.Windows.Forms.Label()
        Me.labQ7 = New System.Windows.Forms.Label()
        Me.panQuiz5 = New System.Windows.Forms.Panel()
        Me.selQ5p2 = New System.Windows.Forms.PictureBox()
        Me.selQ5p1 = New System.Windows.Forms.PictureBox()
        Me.selQ5p0 = New System.Windows.Forms.PictureBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.labQ5r2 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.labQ5r1 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.labQ5r0 = New System.Windows.Forms.Label()
        Me.labQ5 = New System.Windows.Forms.Label()
        Me.panQuiz4 = New System.Windows.Forms.Panel()
        Me.selQ4p2 = New System.Windows.Forms.PictureBox()
        Me.selQ4p1 = New System.Windows.Forms.PictureBox()
        Me.selQ4p0 = New System.Windows.Forms.PictureBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.labQ4r2 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.labQ4r1 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.labQ4r0 = New System.Windows.Forms.Label()
        Me.labQ4 = New System.Windows.Forms.Label()
        Me.panQuiz2 = New System.Windows.Forms.Panel()
        Me.selQ2p2 = New System.Windows.Forms.PictureBox()
        Me.selQ2p1 = New System.Windows.Forms.PictureBox()
        Me.selQ2p0 = New System.Windows.Forms.PictureBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.labQ2r2 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.labQ2r1 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.labQ2r0 = New System.Windows.Forms.Label()
        Me.labQ2 = New System.Windows.Forms.Label()
        Me.panQuiz3 = New System.Windows.Forms.Panel()
        Me.selQ3p2 = New System.Windows.Forms.PictureBox()
        Me.selQ3p1 = New System.Windows.Forms.PictureBox()
        Me.selQ3p0 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.labQ3r2 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.labQ3r1 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.labQ3r0 = New System.Windows.Forms.Label()
        Me.labQ3 = New System.Windows.Forms.Label()
        Me.panQuiz1 = New System.Windows.Forms.Panel()
        Me.selQ1p2 = New System.Windows.Forms.PictureBox()
        Me.selQ1p1 = New System.Windows.Forms.PictureBox()
        Me.selQ1p0 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.labQ1r2 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.labQ1r1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.labQ1r0 = New System.Windows.Forms.Label()
        Me.labQ1 = New System.Windows.Forms.Label()
        Me.panQuiz0 = New System.Windows.Forms.Panel()
        Me.selQ0p2 = New System.Windows.Forms.PictureBox()
        Me.selQ0p1 = New System.Windows.Forms.PictureBox()
        Me.selQ0p0 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.labQ0r2 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.labQ0r1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.labQ0r0 = New System.Windows.Forms.Label()
        Me.labQ0 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.labpaginakb = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.btnIndietro = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.adrEsito = New System.Windows.Forms.Label()
        Me.adrQnook = New System.Windows.Forms.Label()
        Me.adrQok = New System.Windows.Forms.Label()
        Me.adrTotQ = New System.Windows.Forms.Label()
        Me.adrNominativo = New System.Windows.Forms.Label()
        Me.panQuiz8 = New System.Windows.Forms.Panel()
        Me.selQ8p2 = New System.Windows.Forms.PictureBox()
        Me.selQ8p1 = New System.Windows.Forms.PictureBox()
        Me.selQ8p0 = New System.Windows.Forms.PictureBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.labQ8r2 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.labQ8r1 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.labQ8r0 = New System.Windows.Forms.Label()
        Me.labQ8 = New System.Windows.Forms.Label()
        Me.panQuiz9 = New System.Windows.Forms.Panel()
        Me.selQ9p2 = New System.Windows.Forms.PictureBox()
        Me.selQ9p1 = New System.Windows.Forms.PictureBox()
        Me.selQ9p0 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.labQ9r2 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.labQ9r1 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.labQ9r0 = New System.Windows.Forms.Label()
        Me.labQ9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.pictZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.domandescheda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panAdr.SuspendLayout()
        Me.panQuiz6.SuspendLayout()
        CType(Me.selQ6p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ6p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ6p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz7.SuspendLayout()
        CType(Me.selQ7p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ7p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ7p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz5.SuspendLayout()
        CType(Me.selQ5p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ5p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ5p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz4.SuspendLayout()
        CType(Me.selQ4p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ4p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ4p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz2.SuspendLayout()
        CType(Me.selQ2p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ2p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ2p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz3.SuspendLayout()
        CType(Me.selQ3p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ3p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ3p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz1.SuspendLayout()
        CType(Me.selQ1p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ1p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ1p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz0.SuspendLayout()
        CType(Me.selQ0p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ0p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ0p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.panQuiz8.SuspendLayout()
        CType(Me.selQ8p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ8p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ8p0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuiz9.SuspendLayout()
        CType(Me.selQ9p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ9p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selQ9p0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pictZoom)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LABPAGINA)
        Me.Panel1.Controls.Add(Me.falso10)
        Me.Panel1.Controls.Add(Me.falso9)
        Me.Panel1.Controls.Add(Me.vero10)
        Me.Panel1.Controls.Add(Me.falso8)
        Me.Panel1.Controls.Add(Me.vero9)
        Me.Panel1.Controls.Add(Me.vero8)
        Me.Panel1.Controls.Add(Me.falso7)
        Me.Panel1.Controls.Add(Me.vero7)
        Me.Panel1.Controls.Add(Me.falso6)
        Me.Panel1.Controls.Add(Me.vero6)
        Me.Panel1.Controls.Add(Me.falso2)
        Me.Panel1.Controls.Add(Me.vero2)
        Me.Panel1.Controls.Add(Me.falso3)
        Me.Panel1.Controls.Add(Me.vero3)
        Me.Panel1.Controls.Add(Me.falso4)
        Me.Panel1.Controls.Add(Me.vero4)
        Me.Panel1.Controls.Add(Me.falso5)
        Me.Panel1.Controls.Add(Me.vero5)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.btnesitoavanti)
        Me.Panel1.Controls.Add(Me.btnesitoindietro)
        Me.Panel1.Controls.Add(Me.lab10)
        Me.Panel1.Controls.Add(Me.lab9)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.lab8)
        Me.Panel1.Controls.Add(Me.lab7)
        Me.Panel1.Controls.Add(Me.lab3)
        Me.Panel1.Controls.Add(Me.lab2)
        Me.Panel1.Controls.Add(Me.lab4)
        Me.Panel1.Controls.Add(Me.lab6)
        Me.Panel1.Controls.Add(Me.lab5)
        Me.Panel1.Controls.Add(Me.pict10)
        Me.Panel1.Controls.Add(Me.pict9)
        Me.Panel1.Controls.Add(Me.pict8)
        Me.Panel1.Controls.Add(Me.pict7)
        Me.Panel1.Controls.Add(Me.pict6)
        Me.Panel1.Controls.Add(Me.pict5)
        Me.Panel1.Controls.Add(Me.pict4)
        Me.Panel1.Controls.Add(Me.pict3)
        Me.Panel1.Controls.Add(Me.pict2)
        Me.Panel1.Controls.Add(Me.falso1)
        Me.Panel1.Controls.Add(Me.vero1)
        Me.Panel1.Controls.Add(Me.lab1)
        Me.Panel1.Controls.Add(Me.pict1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(2, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1025, 1804)
        Me.Panel1.TabIndex = 0
        '
        'pictZoom
        '
        Me.pictZoom.BackColor = System.Drawing.Color.White
        Me.pictZoom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictZoom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictZoom.Location = New System.Drawing.Point(365, 1332)
        Me.pictZoom.Name = "pictZoom"
        Me.pictZoom.Size = New System.Drawing.Size(300, 300)
        Me.pictZoom.TabIndex = 101
        Me.pictZoom.TabStop = False
        Me.pictZoom.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(695, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 24)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "= NON DATA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gray
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(649, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 24)
        Me.Label8.TabIndex = 99
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(505, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 24)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "= ERRATA"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(298, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 24)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "= CORRETTA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightCoral
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(459, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 24)
        Me.Label3.TabIndex = 95
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LawnGreen
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(252, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 24)
        Me.Label2.TabIndex = 94
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(65, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 24)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Doppio Click ZOOM"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LABPAGINA
        '
        Me.LABPAGINA.BackColor = System.Drawing.Color.Transparent
        Me.LABPAGINA.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LABPAGINA.ForeColor = System.Drawing.Color.White
        Me.LABPAGINA.Location = New System.Drawing.Point(373, 1726)
        Me.LABPAGINA.Name = "LABPAGINA"
        Me.LABPAGINA.Size = New System.Drawing.Size(253, 31)
        Me.LABPAGINA.TabIndex = 92
        Me.LABPAGINA.Text = "PAGINA"
        Me.LABPAGINA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso10
        '
        Me.falso10.BackColor = System.Drawing.Color.White
        Me.falso10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso10.Location = New System.Drawing.Point(865, 1624)
        Me.falso10.Name = "falso10"
        Me.falso10.Size = New System.Drawing.Size(90, 24)
        Me.falso10.TabIndex = 91
        Me.falso10.Text = "FALSO"
        Me.falso10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso9
        '
        Me.falso9.BackColor = System.Drawing.Color.White
        Me.falso9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso9.Location = New System.Drawing.Point(865, 1474)
        Me.falso9.Name = "falso9"
        Me.falso9.Size = New System.Drawing.Size(90, 24)
        Me.falso9.TabIndex = 89
        Me.falso9.Text = "FALSO"
        Me.falso9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero10
        '
        Me.vero10.BackColor = System.Drawing.Color.White
        Me.vero10.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero10.Location = New System.Drawing.Point(865, 1579)
        Me.vero10.Name = "vero10"
        Me.vero10.Size = New System.Drawing.Size(90, 24)
        Me.vero10.TabIndex = 90
        Me.vero10.Text = "VERO"
        Me.vero10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso8
        '
        Me.falso8.BackColor = System.Drawing.Color.White
        Me.falso8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso8.Location = New System.Drawing.Point(865, 1318)
        Me.falso8.Name = "falso8"
        Me.falso8.Size = New System.Drawing.Size(90, 24)
        Me.falso8.TabIndex = 87
        Me.falso8.Text = "FALSO"
        Me.falso8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero9
        '
        Me.vero9.BackColor = System.Drawing.Color.White
        Me.vero9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero9.Location = New System.Drawing.Point(865, 1429)
        Me.vero9.Name = "vero9"
        Me.vero9.Size = New System.Drawing.Size(90, 24)
        Me.vero9.TabIndex = 88
        Me.vero9.Text = "VERO"
        Me.vero9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero8
        '
        Me.vero8.BackColor = System.Drawing.Color.White
        Me.vero8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero8.Location = New System.Drawing.Point(865, 1273)
        Me.vero8.Name = "vero8"
        Me.vero8.Size = New System.Drawing.Size(90, 24)
        Me.vero8.TabIndex = 86
        Me.vero8.Text = "VERO"
        Me.vero8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso7
        '
        Me.falso7.BackColor = System.Drawing.Color.White
        Me.falso7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso7.Location = New System.Drawing.Point(865, 1163)
        Me.falso7.Name = "falso7"
        Me.falso7.Size = New System.Drawing.Size(90, 24)
        Me.falso7.TabIndex = 85
        Me.falso7.Text = "FALSO"
        Me.falso7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero7
        '
        Me.vero7.BackColor = System.Drawing.Color.White
        Me.vero7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero7.Location = New System.Drawing.Point(865, 1118)
        Me.vero7.Name = "vero7"
        Me.vero7.Size = New System.Drawing.Size(90, 24)
        Me.vero7.TabIndex = 84
        Me.vero7.Text = "VERO"
        Me.vero7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso6
        '
        Me.falso6.BackColor = System.Drawing.Color.White
        Me.falso6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso6.Location = New System.Drawing.Point(865, 1011)
        Me.falso6.Name = "falso6"
        Me.falso6.Size = New System.Drawing.Size(90, 24)
        Me.falso6.TabIndex = 83
        Me.falso6.Text = "FALSO"
        Me.falso6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero6
        '
        Me.vero6.BackColor = System.Drawing.Color.White
        Me.vero6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero6.Location = New System.Drawing.Point(865, 966)
        Me.vero6.Name = "vero6"
        Me.vero6.Size = New System.Drawing.Size(90, 24)
        Me.vero6.TabIndex = 82
        Me.vero6.Text = "VERO"
        Me.vero6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso2
        '
        Me.falso2.BackColor = System.Drawing.Color.White
        Me.falso2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso2.Location = New System.Drawing.Point(865, 392)
        Me.falso2.Name = "falso2"
        Me.falso2.Size = New System.Drawing.Size(90, 24)
        Me.falso2.TabIndex = 81
        Me.falso2.Text = "FALSO"
        Me.falso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero2
        '
        Me.vero2.BackColor = System.Drawing.Color.White
        Me.vero2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero2.Location = New System.Drawing.Point(865, 347)
        Me.vero2.Name = "vero2"
        Me.vero2.Size = New System.Drawing.Size(90, 24)
        Me.vero2.TabIndex = 80
        Me.vero2.Text = "VERO"
        Me.vero2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso3
        '
        Me.falso3.BackColor = System.Drawing.Color.White
        Me.falso3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso3.Location = New System.Drawing.Point(865, 546)
        Me.falso3.Name = "falso3"
        Me.falso3.Size = New System.Drawing.Size(90, 24)
        Me.falso3.TabIndex = 79
        Me.falso3.Text = "FALSO"
        Me.falso3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero3
        '
        Me.vero3.BackColor = System.Drawing.Color.White
        Me.vero3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero3.Location = New System.Drawing.Point(865, 501)
        Me.vero3.Name = "vero3"
        Me.vero3.Size = New System.Drawing.Size(90, 24)
        Me.vero3.TabIndex = 78
        Me.vero3.Text = "VERO"
        Me.vero3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso4
        '
        Me.falso4.BackColor = System.Drawing.Color.White
        Me.falso4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso4.Location = New System.Drawing.Point(865, 699)
        Me.falso4.Name = "falso4"
        Me.falso4.Size = New System.Drawing.Size(90, 24)
        Me.falso4.TabIndex = 77
        Me.falso4.Text = "FALSO"
        Me.falso4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero4
        '
        Me.vero4.BackColor = System.Drawing.Color.White
        Me.vero4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero4.Location = New System.Drawing.Point(865, 654)
        Me.vero4.Name = "vero4"
        Me.vero4.Size = New System.Drawing.Size(90, 24)
        Me.vero4.TabIndex = 76
        Me.vero4.Text = "VERO"
        Me.vero4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'falso5
        '
        Me.falso5.BackColor = System.Drawing.Color.White
        Me.falso5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso5.Location = New System.Drawing.Point(865, 853)
        Me.falso5.Name = "falso5"
        Me.falso5.Size = New System.Drawing.Size(90, 24)
        Me.falso5.TabIndex = 75
        Me.falso5.Text = "FALSO"
        Me.falso5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero5
        '
        Me.vero5.BackColor = System.Drawing.Color.White
        Me.vero5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero5.Location = New System.Drawing.Point(866, 808)
        Me.vero5.Name = "vero5"
        Me.vero5.Size = New System.Drawing.Size(90, 24)
        Me.vero5.TabIndex = 74
        Me.vero5.Text = "VERO"
        Me.vero5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(3, 1731)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 70)
        Me.Button1.TabIndex = 69
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(685, 1723)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 31)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "AVANTI"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnesitoavanti
        '
        Me.btnesitoavanti.AutoSize = True
        Me.btnesitoavanti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnesitoavanti.BackgroundImage = CType(resources.GetObject("btnesitoavanti.BackgroundImage"), System.Drawing.Image)
        Me.btnesitoavanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnesitoavanti.FlatAppearance.BorderSize = 0
        Me.btnesitoavanti.Location = New System.Drawing.Point(682, 1754)
        Me.btnesitoavanti.Margin = New System.Windows.Forms.Padding(0)
        Me.btnesitoavanti.Name = "btnesitoavanti"
        Me.btnesitoavanti.Size = New System.Drawing.Size(156, 41)
        Me.btnesitoavanti.TabIndex = 71
        Me.btnesitoavanti.UseVisualStyleBackColor = False
        '
        'btnesitoindietro
        '
        Me.btnesitoindietro.AutoSize = True
        Me.btnesitoindietro.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnesitoindietro.BackgroundImage = CType(resources.GetObject("btnesitoindietro.BackgroundImage"), System.Drawing.Image)
        Me.btnesitoindietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnesitoindietro.Enabled = False
        Me.btnesitoindietro.FlatAppearance.BorderSize = 0
        Me.btnesitoindietro.Location = New System.Drawing.Point(171, 1754)
        Me.btnesitoindietro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnesitoindietro.Name = "btnesitoindietro"
        Me.btnesitoindietro.Size = New System.Drawing.Size(156, 41)
        Me.btnesitoindietro.TabIndex = 70
        Me.btnesitoindietro.UseVisualStyleBackColor = False
        '
        'lab10
        '
        Me.lab10.BackColor = System.Drawing.Color.White
        Me.lab10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab10.Location = New System.Drawing.Point(231, 1539)
        Me.lab10.Name = "lab10"
        Me.lab10.Size = New System.Drawing.Size(613, 150)
        Me.lab10.TabIndex = 68
        Me.lab10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab9
        '
        Me.lab9.BackColor = System.Drawing.Color.White
        Me.lab9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab9.Location = New System.Drawing.Point(231, 1385)
        Me.lab9.Name = "lab9"
        Me.lab9.Size = New System.Drawing.Size(613, 150)
        Me.lab9.TabIndex = 67
        Me.lab9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Enabled = False
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(174, 1723)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(151, 31)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "INDIETRO"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab8
        '
        Me.lab8.BackColor = System.Drawing.Color.White
        Me.lab8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab8.Location = New System.Drawing.Point(231, 1231)
        Me.lab8.Name = "lab8"
        Me.lab8.Size = New System.Drawing.Size(613, 150)
        Me.lab8.TabIndex = 66
        Me.lab8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab7
        '
        Me.lab7.BackColor = System.Drawing.Color.White
        Me.lab7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab7.Location = New System.Drawing.Point(231, 1077)
        Me.lab7.Name = "lab7"
        Me.lab7.Size = New System.Drawing.Size(613, 150)
        Me.lab7.TabIndex = 65
        Me.lab7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab3
        '
        Me.lab3.BackColor = System.Drawing.Color.White
        Me.lab3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab3.Location = New System.Drawing.Point(231, 461)
        Me.lab3.Name = "lab3"
        Me.lab3.Size = New System.Drawing.Size(613, 150)
        Me.lab3.TabIndex = 64
        Me.lab3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab2
        '
        Me.lab2.BackColor = System.Drawing.Color.White
        Me.lab2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab2.Location = New System.Drawing.Point(231, 307)
        Me.lab2.Name = "lab2"
        Me.lab2.Size = New System.Drawing.Size(613, 150)
        Me.lab2.TabIndex = 63
        Me.lab2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab4
        '
        Me.lab4.BackColor = System.Drawing.Color.White
        Me.lab4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab4.Location = New System.Drawing.Point(231, 615)
        Me.lab4.Name = "lab4"
        Me.lab4.Size = New System.Drawing.Size(613, 150)
        Me.lab4.TabIndex = 62
        Me.lab4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab6
        '
        Me.lab6.BackColor = System.Drawing.Color.White
        Me.lab6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab6.Location = New System.Drawing.Point(231, 923)
        Me.lab6.Name = "lab6"
        Me.lab6.Size = New System.Drawing.Size(613, 150)
        Me.lab6.TabIndex = 61
        Me.lab6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lab5
        '
        Me.lab5.BackColor = System.Drawing.Color.White
        Me.lab5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab5.Location = New System.Drawing.Point(231, 769)
        Me.lab5.Name = "lab5"
        Me.lab5.Size = New System.Drawing.Size(613, 150)
        Me.lab5.TabIndex = 60
        Me.lab5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pict10
        '
        Me.pict10.BackColor = System.Drawing.Color.White
        Me.pict10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict10.Location = New System.Drawing.Point(75, 1539)
        Me.pict10.Name = "pict10"
        Me.pict10.Size = New System.Drawing.Size(150, 150)
        Me.pict10.TabIndex = 59
        Me.pict10.TabStop = False
        Me.pict10.Tag = "9"
        '
        'pict9
        '
        Me.pict9.BackColor = System.Drawing.Color.White
        Me.pict9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict9.Location = New System.Drawing.Point(75, 1385)
        Me.pict9.Name = "pict9"
        Me.pict9.Size = New System.Drawing.Size(150, 150)
        Me.pict9.TabIndex = 58
        Me.pict9.TabStop = False
        Me.pict9.Tag = "8"
        '
        'pict8
        '
        Me.pict8.BackColor = System.Drawing.Color.White
        Me.pict8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict8.Location = New System.Drawing.Point(75, 1231)
        Me.pict8.Name = "pict8"
        Me.pict8.Size = New System.Drawing.Size(150, 150)
        Me.pict8.TabIndex = 57
        Me.pict8.TabStop = False
        Me.pict8.Tag = "7"
        '
        'pict7
        '
        Me.pict7.BackColor = System.Drawing.Color.White
        Me.pict7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict7.Location = New System.Drawing.Point(75, 1077)
        Me.pict7.Name = "pict7"
        Me.pict7.Size = New System.Drawing.Size(150, 150)
        Me.pict7.TabIndex = 56
        Me.pict7.TabStop = False
        Me.pict7.Tag = "6"
        '
        'pict6
        '
        Me.pict6.BackColor = System.Drawing.Color.White
        Me.pict6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict6.Location = New System.Drawing.Point(75, 923)
        Me.pict6.Name = "pict6"
        Me.pict6.Size = New System.Drawing.Size(150, 150)
        Me.pict6.TabIndex = 55
        Me.pict6.TabStop = False
        Me.pict6.Tag = "5"
        '
        'pict5
        '
        Me.pict5.BackColor = System.Drawing.Color.White
        Me.pict5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict5.Location = New System.Drawing.Point(75, 769)
        Me.pict5.Name = "pict5"
        Me.pict5.Size = New System.Drawing.Size(150, 150)
        Me.pict5.TabIndex = 54
        Me.pict5.TabStop = False
        Me.pict5.Tag = "4"
        '
        'pict4
        '
        Me.pict4.BackColor = System.Drawing.Color.White
        Me.pict4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict4.Location = New System.Drawing.Point(75, 615)
        Me.pict4.Name = "pict4"
        Me.pict4.Size = New System.Drawing.Size(150, 150)
        Me.pict4.TabIndex = 53
        Me.pict4.TabStop = False
        Me.pict4.Tag = "3"
        '
        'pict3
        '
        Me.pict3.BackColor = System.Drawing.Color.White
        Me.pict3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict3.Location = New System.Drawing.Point(75, 461)
        Me.pict3.Name = "pict3"
        Me.pict3.Size = New System.Drawing.Size(150, 150)
        Me.pict3.TabIndex = 52
        Me.pict3.TabStop = False
        Me.pict3.Tag = "2"
        '
        'pict2
        '
        Me.pict2.BackColor = System.Drawing.Color.White
        Me.pict2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict2.Location = New System.Drawing.Point(75, 307)
        Me.pict2.Name = "pict2"
        Me.pict2.Size = New System.Drawing.Size(150, 150)
        Me.pict2.TabIndex = 16
        Me.pict2.TabStop = False
        Me.pict2.Tag = "1"
        '
        'falso1
        '
        Me.falso1.BackColor = System.Drawing.Color.White
        Me.falso1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.falso1.Location = New System.Drawing.Point(865, 242)
        Me.falso1.Name = "falso1"
        Me.falso1.Size = New System.Drawing.Size(90, 24)
        Me.falso1.TabIndex = 15
        Me.falso1.Text = "FALSO"
        Me.falso1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vero1
        '
        Me.vero1.BackColor = System.Drawing.Color.White
        Me.vero1.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vero1.Location = New System.Drawing.Point(865, 197)
        Me.vero1.Name = "vero1"
        Me.vero1.Size = New System.Drawing.Size(90, 24)
        Me.vero1.TabIndex = 14
        Me.vero1.Text = "VERO"
        Me.vero1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab1
        '
        Me.lab1.BackColor = System.Drawing.Color.White
        Me.lab1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab1.Location = New System.Drawing.Point(231, 153)
        Me.lab1.Name = "lab1"
        Me.lab1.Size = New System.Drawing.Size(613, 150)
        Me.lab1.TabIndex = 13
        Me.lab1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pict1
        '
        Me.pict1.BackColor = System.Drawing.Color.White
        Me.pict1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pict1.Location = New System.Drawing.Point(75, 153)
        Me.pict1.Name = "pict1"
        Me.pict1.Size = New System.Drawing.Size(150, 150)
        Me.pict1.TabIndex = 12
        Me.pict1.TabStop = False
        Me.pict1.Tag = "0"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.cmbOrdine)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.labesito)
        Me.Panel2.Controls.Add(Me.labrispnook)
        Me.Panel2.Controls.Add(Me.labrispok)
        Me.Panel2.Controls.Add(Me.labtotdom)
        Me.Panel2.Controls.Add(Me.labnominativo)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(78, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(865, 118)
        Me.Panel2.TabIndex = 0
        '
        'cmbOrdine
        '
        Me.cmbOrdine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrdine.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOrdine.FormattingEnabled = True
        Me.cmbOrdine.Items.AddRange(New Object() {"QUESITI", "ERRATE", "NON DATE"})
        Me.cmbOrdine.Location = New System.Drawing.Point(658, 44)
        Me.cmbOrdine.Name = "cmbOrdine"
        Me.cmbOrdine.Size = New System.Drawing.Size(174, 27)
        Me.cmbOrdine.TabIndex = 98
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Yellow
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(668, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(148, 24)
        Me.Label9.TabIndex = 97
        Me.Label9.Text = "ORDINA PER"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labesito
        '
        Me.labesito.BackColor = System.Drawing.Color.White
        Me.labesito.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labesito.Location = New System.Drawing.Point(690, 82)
        Me.labesito.Name = "labesito"
        Me.labesito.Size = New System.Drawing.Size(162, 27)
        Me.labesito.TabIndex = 5
        Me.labesito.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labrispnook
        '
        Me.labrispnook.BackColor = System.Drawing.Color.White
        Me.labrispnook.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labrispnook.Location = New System.Drawing.Point(498, 85)
        Me.labrispnook.Name = "labrispnook"
        Me.labrispnook.Size = New System.Drawing.Size(41, 24)
        Me.labrispnook.TabIndex = 4
        Me.labrispnook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labrispok
        '
        Me.labrispok.BackColor = System.Drawing.Color.White
        Me.labrispok.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labrispok.Location = New System.Drawing.Point(300, 85)
        Me.labrispok.Name = "labrispok"
        Me.labrispok.Size = New System.Drawing.Size(41, 24)
        Me.labrispok.TabIndex = 3
        Me.labrispok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labtotdom
        '
        Me.labtotdom.BackColor = System.Drawing.Color.White
        Me.labtotdom.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labtotdom.Location = New System.Drawing.Point(105, 85)
        Me.labtotdom.Name = "labtotdom"
        Me.labtotdom.Size = New System.Drawing.Size(41, 24)
        Me.labtotdom.TabIndex = 2
        Me.labtotdom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labnominativo
        '
        Me.labnominativo.BackColor = System.Drawing.Color.White
        Me.labnominativo.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labnominativo.Location = New System.Drawing.Point(13, 14)
        Me.labnominativo.Name = "labnominativo"
        Me.labnominativo.Size = New System.Drawing.Size(562, 55)
        Me.labnominativo.TabIndex = 1
        Me.labnominativo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(631, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(221, 61)
        Me.Label10.TabIndex = 99
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(843, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 47)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "RISPOSTA CORRETTA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'domandescheda
        '
        Me.domandescheda.AllowUserToAddRows = False
        Me.domandescheda.AllowUserToDeleteRows = False
        Me.domandescheda.AllowUserToOrderColumns = True
        Me.domandescheda.AllowUserToResizeColumns = False
        Me.domandescheda.AllowUserToResizeRows = False
        Me.domandescheda.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.domandescheda.Location = New System.Drawing.Point(55, 63)
        Me.domandescheda.Name = "domandescheda"
        Me.domandescheda.ReadOnly = True
        Me.domandescheda.Size = New System.Drawing.Size(549, 156)
        Me.domandescheda.TabIndex = 16
        Me.domandescheda.Visible = False
        '
        'panAdr
        '
        Me.panAdr.Controls.Add(Me.PictureBox1)
        Me.panAdr.Controls.Add(Me.panQuiz6)
        Me.panAdr.Controls.Add(Me.panQuiz7)
        Me.panAdr.Controls.Add(Me.panQuiz5)
        Me.panAdr.Controls.Add(Me.panQuiz4)
        Me.panAdr.Controls.Add(Me.panQuiz2)
        Me.panAdr.Controls.Add(Me.panQuiz3)
        Me.panAdr.Controls.Add(Me.panQuiz1)
        Me.panAdr.Controls.Add(Me.panQuiz0)
        Me.panAdr.Controls.Add(Me.Label11)
        Me.panAdr.Controls.Add(Me.Label13)
        Me.panAdr.Controls.Add(Me.Label14)
        Me.panAdr.Controls.Add(Me.Label15)
        Me.panAdr.Controls.Add(Me.Label16)
        Me.panAdr.Controls.Add(Me.labpaginakb)
        Me.panAdr.Controls.Add(Me.Button2)
        Me.panAdr.Controls.Add(Me.btnAvanti)
        Me.panAdr.Controls.Add(Me.btnIndietro)
        Me.panAdr.Controls.Add(Me.Panel4)
        Me.panAdr.Controls.Add(Me.domandescheda)
        Me.panAdr.Controls.Add(Me.panQuiz8)
        Me.panAdr.Controls.Add(Me.panQuiz9)
        Me.panAdr.Location = New System.Drawing.Point(3, -1)
        Me.panAdr.Name = "panAdr"
        Me.panAdr.Size = New System.Drawing.Size(1025, 1890)
        Me.panAdr.TabIndex = 1
        Me.panAdr.Visible = False
        '
        'panQuiz6
        '
        Me.panQuiz6.BackColor = System.Drawing.Color.White
        Me.panQuiz6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz6.Controls.Add(Me.selQ6p2)
        Me.panQuiz6.Controls.Add(Me.selQ6p1)
        Me.panQuiz6.Controls.Add(Me.selQ6p0)
        Me.panQuiz6.Controls.Add(Me.Label59)
        Me.panQuiz6.Controls.Add(Me.labQ6r2)
        Me.panQuiz6.Controls.Add(Me.Label62)
        Me.panQuiz6.Controls.Add(Me.labQ6r1)
        Me.panQuiz6.Controls.Add(Me.Label64)
        Me.panQuiz6.Controls.Add(Me.Label65)
        Me.panQuiz6.Controls.Add(Me.labQ6r0)
        Me.panQuiz6.Controls.Add(Me.labQ6)
        Me.panQuiz6.Location = New System.Drawing.Point(40, 1141)
        Me.panQuiz6.Name = "panQuiz6"
        Me.panQuiz6.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz6.TabIndex = 105
        '
        'selQ6p2
        '
        Me.selQ6p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ6p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ6p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ6p2.Name = "selQ6p2"
        Me.selQ6p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ6p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ6p2.TabIndex = 78
        Me.selQ6p2.TabStop = False
        Me.selQ6p2.Visible = False
        '
        'selQ6p1
        '
        Me.selQ6p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ6p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ6p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ6p1.Name = "selQ6p1"
        Me.selQ6p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ6p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ6p1.TabIndex = 77
        Me.selQ6p1.TabStop = False
        Me.selQ6p1.Visible = False
        '
        'selQ6p0
        '
        Me.selQ6p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ6p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ6p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ6p0.Name = "selQ6p0"
        Me.selQ6p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ6p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ6p0.TabIndex = 76
        Me.selQ6p0.TabStop = False
        Me.selQ6p0.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(20, 120)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(21, 17)
        Me.Label59.TabIndex = 72
        Me.Label59.Text = "3)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ6r2
        '
        Me.labQ6r2.BackColor = System.Drawing.Color.White
        Me.labQ6r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ6r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ6r2.Name = "labQ6r2"
        Me.labQ6r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ6r2.TabIndex = 71
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(20, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 17)
        Me.Label62.TabIndex = 70
        Me.Label62.Text = "2)"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ6r1
        '
        Me.labQ6r1.BackColor = System.Drawing.Color.White
        Me.labQ6r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ6r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ6r1.Name = "labQ6r1"
        Me.labQ6r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ6r1.TabIndex = 69
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(20, 40)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(21, 17)
        Me.Label64.TabIndex = 68
        Me.Label64.Text = "1)"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.DeepPink
        Me.Label65.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(39, 38)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ6r0
        '
        Me.labQ6r0.BackColor = System.Drawing.Color.White
        Me.labQ6r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ6r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ6r0.Name = "labQ6r0"
        Me.labQ6r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ6r0.TabIndex = 65
        '
        'labQ6
        '
        Me.labQ6.BackColor = System.Drawing.Color.Pink
        Me.labQ6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ6.Location = New System.Drawing.Point(40, 0)
        Me.labQ6.Name = "labQ6"
        Me.labQ6.Size = New System.Drawing.Size(925, 38)
        Me.labQ6.TabIndex = 64
        Me.labQ6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz7
        '
        Me.panQuiz7.BackColor = System.Drawing.Color.White
        Me.panQuiz7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz7.Controls.Add(Me.selQ7p2)
        Me.panQuiz7.Controls.Add(Me.selQ7p1)
        Me.panQuiz7.Controls.Add(Me.selQ7p0)
        Me.panQuiz7.Controls.Add(Me.Label68)
        Me.panQuiz7.Controls.Add(Me.labQ7r2)
        Me.panQuiz7.Controls.Add(Me.Label70)
        Me.panQuiz7.Controls.Add(Me.labQ7r1)
        Me.panQuiz7.Controls.Add(Me.Label72)
        Me.panQuiz7.Controls.Add(Me.Label73)
        Me.panQuiz7.Controls.Add(Me.labQ7r0)
        Me.panQuiz7.Controls.Add(Me.labQ7)
        Me.panQuiz7.Location = New System.Drawing.Point(40, 1305)
        Me.panQuiz7.Name = "panQuiz7"
        Me.panQuiz7.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz7.TabIndex = 107
        '
        'selQ7p2
        '
        Me.selQ7p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ7p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ7p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ7p2.Name = "selQ7p2"
        Me.selQ7p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ7p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ7p2.TabIndex = 78
        Me.selQ7p2.TabStop = False
        Me.selQ7p2.Visible = False
        '
        'selQ7p1
        '
        Me.selQ7p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ7p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ7p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ7p1.Name = "selQ7p1"
        Me.selQ7p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ7p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ7p1.TabIndex = 77
        Me.selQ7p1.TabStop = False
        Me.selQ7p1.Visible = False
        '
        'selQ7p0
        '
        Me.selQ7p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ7p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ7p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ7p0.Name = "selQ7p0"
        Me.selQ7p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ7p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ7p0.TabIndex = 76
        Me.selQ7p0.TabStop = False
        Me.selQ7p0.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(20, 120)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(21, 17)
        Me.Label68.TabIndex = 72
        Me.Label68.Text = "3)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ7r2
        '
        Me.labQ7r2.BackColor = System.Drawing.Color.White
        Me.labQ7r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ7r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ7r2.Name = "labQ7r2"
        Me.labQ7r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ7r2.TabIndex = 71
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(20, 80)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(21, 17)
        Me.Label70.TabIndex = 70
        Me.Label70.Text = "2)"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ7r1
        '
        Me.labQ7r1.BackColor = System.Drawing.Color.White
        Me.labQ7r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ7r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ7r1.Name = "labQ7r1"
        Me.labQ7r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ7r1.TabIndex = 69
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(20, 40)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(21, 17)
        Me.Label72.TabIndex = 68
        Me.Label72.Text = "1)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.DeepPink
        Me.Label73.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(0, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(39, 38)
        Me.Label73.TabIndex = 67
        Me.Label73.Text = "8"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ7r0
        '
        Me.labQ7r0.BackColor = System.Drawing.Color.White
        Me.labQ7r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ7r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ7r0.Name = "labQ7r0"
        Me.labQ7r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ7r0.TabIndex = 65
        '
        'labQ7
        '
        Me.labQ7.BackColor = System.Drawing.Color.Pink
        Me.labQ7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ7.Location = New System.Drawing.Point(40, 0)
        Me.labQ7.Name = "labQ7"
        Me.labQ7.Size = New System.Drawing.Size(925, 38)
        Me.labQ7.TabIndex = 64
        Me.labQ7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz5
        '
        Me.panQuiz5.BackColor = System.Drawing.Color.White
        Me.panQuiz5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz5.Controls.Add(Me.selQ5p2)
        Me.panQuiz5.Controls.Add(Me.selQ5p1)
        Me.panQuiz5.Controls.Add(Me.selQ5p0)
        Me.panQuiz5.Controls.Add(Me.Label76)
        Me.panQuiz5.Controls.Add(Me.labQ5r2)
        Me.panQuiz5.Controls.Add(Me.Label78)
        Me.panQuiz5.Controls.Add(Me.labQ5r1)
        Me.panQuiz5.Controls.Add(Me.Label80)
        Me.panQuiz5.Controls.Add(Me.Label81)
        Me.panQuiz5.Controls.Add(Me.labQ5r0)
        Me.panQuiz5.Controls.Add(Me.labQ5)
        Me.panQuiz5.Location = New System.Drawing.Point(40, 977)
        Me.panQuiz5.Name = "panQuiz5"
        Me.panQuiz5.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz5.TabIndex = 106
        '
        'selQ5p2
        '
        Me.selQ5p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ5p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ5p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ5p2.Name = "selQ5p2"
        Me.selQ5p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ5p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ5p2.TabIndex = 78
        Me.selQ5p2.TabStop = False
        Me.selQ5p2.Visible = False
        '
        'selQ5p1
        '
        Me.selQ5p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ5p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ5p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ5p1.Name = "selQ5p1"
        Me.selQ5p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ5p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ5p1.TabIndex = 77
        Me.selQ5p1.TabStop = False
        Me.selQ5p1.Visible = False
        '
        'selQ5p0
        '
        Me.selQ5p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ5p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ5p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ5p0.Name = "selQ5p0"
        Me.selQ5p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ5p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ5p0.TabIndex = 76
        Me.selQ5p0.TabStop = False
        Me.selQ5p0.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(20, 120)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(21, 17)
        Me.Label76.TabIndex = 72
        Me.Label76.Text = "3)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ5r2
        '
        Me.labQ5r2.BackColor = System.Drawing.Color.White
        Me.labQ5r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ5r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ5r2.Name = "labQ5r2"
        Me.labQ5r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ5r2.TabIndex = 71
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(20, 80)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(21, 17)
        Me.Label78.TabIndex = 70
        Me.Label78.Text = "2)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ5r1
        '
        Me.labQ5r1.BackColor = System.Drawing.Color.White
        Me.labQ5r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ5r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ5r1.Name = "labQ5r1"
        Me.labQ5r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ5r1.TabIndex = 69
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.White
        Me.Label80.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(20, 40)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 17)
        Me.Label80.TabIndex = 68
        Me.Label80.Text = "1)"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.DeepPink
        Me.Label81.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(39, 38)
        Me.Label81.TabIndex = 67
        Me.Label81.Text = "6"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ5r0
        '
        Me.labQ5r0.BackColor = System.Drawing.Color.White
        Me.labQ5r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ5r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ5r0.Name = "labQ5r0"
        Me.labQ5r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ5r0.TabIndex = 65
        '
        'labQ5
        '
        Me.labQ5.BackColor = System.Drawing.Color.Pink
        Me.labQ5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ5.Location = New System.Drawing.Point(40, 0)
        Me.labQ5.Name = "labQ5"
        Me.labQ5.Size = New System.Drawing.Size(925, 38)
        Me.labQ5.TabIndex = 64
        Me.labQ5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz4
        '
        Me.panQuiz4.BackColor = System.Drawing.Color.White
        Me.panQuiz4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz4.Controls.Add(Me.selQ4p2)
        Me.panQuiz4.Controls.Add(Me.selQ4p1)
        Me.panQuiz4.Controls.Add(Me.selQ4p0)
        Me.panQuiz4.Controls.Add(Me.Label84)
        Me.panQuiz4.Controls.Add(Me.labQ4r2)
        Me.panQuiz4.Controls.Add(Me.Label86)
        Me.panQuiz4.Controls.Add(Me.labQ4r1)
        Me.panQuiz4.Controls.Add(Me.Label88)
        Me.panQuiz4.Controls.Add(Me.Label89)
        Me.panQuiz4.Controls.Add(Me.labQ4r0)
        Me.panQuiz4.Controls.Add(Me.labQ4)
        Me.panQuiz4.Location = New System.Drawing.Point(40, 813)
        Me.panQuiz4.Name = "panQuiz4"
        Me.panQuiz4.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz4.TabIndex = 104
        '
        'selQ4p2
        '
        Me.selQ4p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ4p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ4p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ4p2.Name = "selQ4p2"
        Me.selQ4p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ4p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ4p2.TabIndex = 78
        Me.selQ4p2.TabStop = False
        Me.selQ4p2.Visible = False
        '
        'selQ4p1
        '
        Me.selQ4p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ4p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ4p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ4p1.Name = "selQ4p1"
        Me.selQ4p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ4p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ4p1.TabIndex = 77
        Me.selQ4p1.TabStop = False
        Me.selQ4p1.Visible = False
        '
        'selQ4p0
        '
        Me.selQ4p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ4p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ4p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ4p0.Name = "selQ4p0"
        Me.selQ4p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ4p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ4p0.TabIndex = 76
        Me.selQ4p0.TabStop = False
        Me.selQ4p0.Visible = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(20, 120)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(21, 17)
        Me.Label84.TabIndex = 72
        Me.Label84.Text = "3)"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ4r2
        '
        Me.labQ4r2.BackColor = System.Drawing.Color.White
        Me.labQ4r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ4r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ4r2.Name = "labQ4r2"
        Me.labQ4r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ4r2.TabIndex = 71
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(20, 80)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(21, 17)
        Me.Label86.TabIndex = 70
        Me.Label86.Text = "2)"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ4r1
        '
        Me.labQ4r1.BackColor = System.Drawing.Color.White
        Me.labQ4r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ4r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ4r1.Name = "labQ4r1"
        Me.labQ4r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ4r1.TabIndex = 69
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(20, 40)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(21, 17)
        Me.Label88.TabIndex = 68
        Me.Label88.Text = "1)"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.DeepPink
        Me.Label89.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(0, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(39, 38)
        Me.Label89.TabIndex = 67
        Me.Label89.Text = "5"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ4r0
        '
        Me.labQ4r0.BackColor = System.Drawing.Color.White
        Me.labQ4r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ4r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ4r0.Name = "labQ4r0"
        Me.labQ4r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ4r0.TabIndex = 65
        '
        'labQ4
        '
        Me.labQ4.BackColor = System.Drawing.Color.Pink
        Me.labQ4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ4.Location = New System.Drawing.Point(40, 0)
        Me.labQ4.Name = "labQ4"
        Me.labQ4.Size = New System.Drawing.Size(925, 38)
        Me.labQ4.TabIndex = 64
        Me.labQ4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz2
        '
        Me.panQuiz2.BackColor = System.Drawing.Color.White
        Me.panQuiz2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz2.Controls.Add(Me.selQ2p2)
        Me.panQuiz2.Controls.Add(Me.selQ2p1)
        Me.panQuiz2.Controls.Add(Me.selQ2p0)
        Me.panQuiz2.Controls.Add(Me.Label46)
        Me.panQuiz2.Controls.Add(Me.labQ2r2)
        Me.panQuiz2.Controls.Add(Me.Label48)
        Me.panQuiz2.Controls.Add(Me.labQ2r1)
        Me.panQuiz2.Controls.Add(Me.Label50)
        Me.panQuiz2.Controls.Add(Me.Label51)
        Me.panQuiz2.Controls.Add(Me.labQ2r0)
        Me.panQuiz2.Controls.Add(Me.labQ2)
        Me.panQuiz2.Location = New System.Drawing.Point(40, 485)
        Me.panQuiz2.Name = "panQuiz2"
        Me.panQuiz2.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz2.TabIndex = 102
        '
        'selQ2p2
        '
        Me.selQ2p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ2p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ2p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ2p2.Name = "selQ2p2"
        Me.selQ2p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ2p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ2p2.TabIndex = 78
        Me.selQ2p2.TabStop = False
        Me.selQ2p2.Visible = False
        '
        'selQ2p1
        '
        Me.selQ2p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ2p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ2p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ2p1.Name = "selQ2p1"
        Me.selQ2p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ2p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ2p1.TabIndex = 77
        Me.selQ2p1.TabStop = False
        Me.selQ2p1.Visible = False
        '
        'selQ2p0
        '
        Me.selQ2p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ2p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ2p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ2p0.Name = "selQ2p0"
        Me.selQ2p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ2p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ2p0.TabIndex = 76
        Me.selQ2p0.TabStop = False
        Me.selQ2p0.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(20, 120)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 17)
        Me.Label46.TabIndex = 72
        Me.Label46.Text = "3)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ2r2
        '
        Me.labQ2r2.BackColor = System.Drawing.Color.White
        Me.labQ2r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ2r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ2r2.Name = "labQ2r2"
        Me.labQ2r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ2r2.TabIndex = 71
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(20, 80)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(21, 17)
        Me.Label48.TabIndex = 70
        Me.Label48.Text = "2)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ2r1
        '
        Me.labQ2r1.BackColor = System.Drawing.Color.White
        Me.labQ2r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ2r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ2r1.Name = "labQ2r1"
        Me.labQ2r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ2r1.TabIndex = 69
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(20, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 17)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "1)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.DeepPink
        Me.Label51.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(0, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 38)
        Me.Label51.TabIndex = 67
        Me.Label51.Text = "3"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ2r0
        '
        Me.labQ2r0.BackColor = System.Drawing.Color.White
        Me.labQ2r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ2r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ2r0.Name = "labQ2r0"
        Me.labQ2r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ2r0.TabIndex = 65
        '
        'labQ2
        '
        Me.labQ2.BackColor = System.Drawing.Color.Pink
        Me.labQ2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ2.Location = New System.Drawing.Point(40, 0)
        Me.labQ2.Name = "labQ2"
        Me.labQ2.Size = New System.Drawing.Size(925, 38)
        Me.labQ2.TabIndex = 64
        Me.labQ2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz3
        '
        Me.panQuiz3.BackColor = System.Drawing.Color.White
        Me.panQuiz3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz3.Controls.Add(Me.selQ3p2)
        Me.panQuiz3.Controls.Add(Me.selQ3p1)
        Me.panQuiz3.Controls.Add(Me.selQ3p0)
        Me.panQuiz3.Controls.Add(Me.Label36)
        Me.panQuiz3.Controls.Add(Me.labQ3r2)
        Me.panQuiz3.Controls.Add(Me.Label38)
        Me.panQuiz3.Controls.Add(Me.labQ3r1)
        Me.panQuiz3.Controls.Add(Me.Label41)
        Me.panQuiz3.Controls.Add(Me.Label43)
        Me.panQuiz3.Controls.Add(Me.labQ3r0)
        Me.panQuiz3.Controls.Add(Me.labQ3)
        Me.panQuiz3.Location = New System.Drawing.Point(40, 649)
        Me.panQuiz3.Name = "panQuiz3"
        Me.panQuiz3.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz3.TabIndex = 103
        '
        'selQ3p2
        '
        Me.selQ3p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ3p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ3p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ3p2.Name = "selQ3p2"
        Me.selQ3p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ3p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ3p2.TabIndex = 78
        Me.selQ3p2.TabStop = False
        Me.selQ3p2.Visible = False
        '
        'selQ3p1
        '
        Me.selQ3p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ3p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ3p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ3p1.Name = "selQ3p1"
        Me.selQ3p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ3p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ3p1.TabIndex = 77
        Me.selQ3p1.TabStop = False
        Me.selQ3p1.Visible = False
        '
        'selQ3p0
        '
        Me.selQ3p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ3p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ3p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ3p0.Name = "selQ3p0"
        Me.selQ3p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ3p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ3p0.TabIndex = 76
        Me.selQ3p0.TabStop = False
        Me.selQ3p0.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(20, 120)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 17)
        Me.Label36.TabIndex = 72
        Me.Label36.Text = "3)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ3r2
        '
        Me.labQ3r2.BackColor = System.Drawing.Color.White
        Me.labQ3r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ3r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ3r2.Name = "labQ3r2"
        Me.labQ3r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ3r2.TabIndex = 71
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(20, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(21, 17)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "2)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ3r1
        '
        Me.labQ3r1.BackColor = System.Drawing.Color.White
        Me.labQ3r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ3r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ3r1.Name = "labQ3r1"
        Me.labQ3r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ3r1.TabIndex = 69
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(20, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(21, 17)
        Me.Label41.TabIndex = 68
        Me.Label41.Text = "1)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.DeepPink
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(0, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(39, 38)
        Me.Label43.TabIndex = 67
        Me.Label43.Text = "4"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ3r0
        '
        Me.labQ3r0.BackColor = System.Drawing.Color.White
        Me.labQ3r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ3r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ3r0.Name = "labQ3r0"
        Me.labQ3r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ3r0.TabIndex = 65
        '
        'labQ3
        '
        Me.labQ3.BackColor = System.Drawing.Color.Pink
        Me.labQ3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ3.Location = New System.Drawing.Point(40, 0)
        Me.labQ3.Name = "labQ3"
        Me.labQ3.Size = New System.Drawing.Size(925, 38)
        Me.labQ3.TabIndex = 64
        Me.labQ3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz1
        '
        Me.panQuiz1.BackColor = System.Drawing.Color.White
        Me.panQuiz1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz1.Controls.Add(Me.selQ1p2)
        Me.panQuiz1.Controls.Add(Me.selQ1p1)
        Me.panQuiz1.Controls.Add(Me.selQ1p0)
        Me.panQuiz1.Controls.Add(Me.Label27)
        Me.panQuiz1.Controls.Add(Me.labQ1r2)
        Me.panQuiz1.Controls.Add(Me.Label30)
        Me.panQuiz1.Controls.Add(Me.labQ1r1)
        Me.panQuiz1.Controls.Add(Me.Label32)
        Me.panQuiz1.Controls.Add(Me.Label33)
        Me.panQuiz1.Controls.Add(Me.labQ1r0)
        Me.panQuiz1.Controls.Add(Me.labQ1)
        Me.panQuiz1.Location = New System.Drawing.Point(41, 321)
        Me.panQuiz1.Name = "panQuiz1"
        Me.panQuiz1.Size = New System.Drawing.Size(966, 160)
        Me.panQuiz1.TabIndex = 102
        '
        'selQ1p2
        '
        Me.selQ1p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ1p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ1p2.Location = New System.Drawing.Point(930, 120)
        Me.selQ1p2.Name = "selQ1p2"
        Me.selQ1p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ1p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ1p2.TabIndex = 78
        Me.selQ1p2.TabStop = False
        Me.selQ1p2.Visible = False
        '
        'selQ1p1
        '
        Me.selQ1p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ1p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ1p1.Location = New System.Drawing.Point(930, 80)
        Me.selQ1p1.Name = "selQ1p1"
        Me.selQ1p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ1p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ1p1.TabIndex = 77
        Me.selQ1p1.TabStop = False
        Me.selQ1p1.Visible = False
        '
        'selQ1p0
        '
        Me.selQ1p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ1p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ1p0.Location = New System.Drawing.Point(930, 40)
        Me.selQ1p0.Name = "selQ1p0"
        Me.selQ1p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ1p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ1p0.TabIndex = 76
        Me.selQ1p0.TabStop = False
        Me.selQ1p0.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(21, 17)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "3)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ1r2
        '
        Me.labQ1r2.BackColor = System.Drawing.Color.White
        Me.labQ1r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ1r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ1r2.Name = "labQ1r2"
        Me.labQ1r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ1r2.TabIndex = 71
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(20, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 17)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "2)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ1r1
        '
        Me.labQ1r1.BackColor = System.Drawing.Color.White
        Me.labQ1r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ1r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ1r1.Name = "labQ1r1"
        Me.labQ1r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ1r1.TabIndex = 69
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(20, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 17)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "1)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.DeepPink
        Me.Label33.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 38)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "2"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ1r0
        '
        Me.labQ1r0.BackColor = System.Drawing.Color.White
        Me.labQ1r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ1r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ1r0.Name = "labQ1r0"
        Me.labQ1r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ1r0.TabIndex = 65
        '
        'labQ1
        '
        Me.labQ1.BackColor = System.Drawing.Color.Pink
        Me.labQ1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ1.Location = New System.Drawing.Point(39, 0)
        Me.labQ1.Name = "labQ1"
        Me.labQ1.Size = New System.Drawing.Size(925, 38)
        Me.labQ1.TabIndex = 64
        Me.labQ1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz0
        '
        Me.panQuiz0.BackColor = System.Drawing.Color.White
        Me.panQuiz0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz0.Controls.Add(Me.selQ0p2)
        Me.panQuiz0.Controls.Add(Me.selQ0p1)
        Me.panQuiz0.Controls.Add(Me.selQ0p0)
        Me.panQuiz0.Controls.Add(Me.Label25)
        Me.panQuiz0.Controls.Add(Me.labQ0r2)
        Me.panQuiz0.Controls.Add(Me.Label23)
        Me.panQuiz0.Controls.Add(Me.labQ0r1)
        Me.panQuiz0.Controls.Add(Me.Label21)
        Me.panQuiz0.Controls.Add(Me.Label22)
        Me.panQuiz0.Controls.Add(Me.labQ0r0)
        Me.panQuiz0.Controls.Add(Me.labQ0)
        Me.panQuiz0.Location = New System.Drawing.Point(40, 157)
        Me.panQuiz0.Name = "panQuiz0"
        Me.panQuiz0.Size = New System.Drawing.Size(967, 160)
        Me.panQuiz0.TabIndex = 101
        '
        'selQ0p2
        '
        Me.selQ0p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ0p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ0p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ0p2.Name = "selQ0p2"
        Me.selQ0p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ0p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ0p2.TabIndex = 75
        Me.selQ0p2.TabStop = False
        Me.selQ0p2.Visible = False
        '
        'selQ0p1
        '
        Me.selQ0p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ0p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ0p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ0p1.Name = "selQ0p1"
        Me.selQ0p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ0p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ0p1.TabIndex = 74
        Me.selQ0p1.TabStop = False
        Me.selQ0p1.Visible = False
        '
        'selQ0p0
        '
        Me.selQ0p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ0p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ0p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ0p0.Name = "selQ0p0"
        Me.selQ0p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ0p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ0p0.TabIndex = 73
        Me.selQ0p0.TabStop = False
        Me.selQ0p0.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(20, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 17)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "3)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ0r2
        '
        Me.labQ0r2.BackColor = System.Drawing.Color.White
        Me.labQ0r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ0r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ0r2.Name = "labQ0r2"
        Me.labQ0r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ0r2.TabIndex = 71
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(20, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 17)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "2)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ0r1
        '
        Me.labQ0r1.BackColor = System.Drawing.Color.White
        Me.labQ0r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ0r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ0r1.Name = "labQ0r1"
        Me.labQ0r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ0r1.TabIndex = 69
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 17)
        Me.Label21.TabIndex = 68
        Me.Label21.Text = "1)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.DeepPink
        Me.Label22.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 38)
        Me.Label22.TabIndex = 67
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ0r0
        '
        Me.labQ0r0.BackColor = System.Drawing.Color.White
        Me.labQ0r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ0r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ0r0.Name = "labQ0r0"
        Me.labQ0r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ0r0.TabIndex = 65
        '
        'labQ0
        '
        Me.labQ0.BackColor = System.Drawing.Color.Pink
        Me.labQ0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ0.Location = New System.Drawing.Point(40, 0)
        Me.labQ0.Name = "labQ0"
        Me.labQ0.Size = New System.Drawing.Size(925, 38)
        Me.labQ0.TabIndex = 64
        Me.labQ0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(529, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(232, 24)
        Me.Label11.TabIndex = 100
        Me.Label11.Text = "= RISPOSTA SCELTA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(332, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 24)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = "= ERRATA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(125, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(148, 24)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "= CORRETTA"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightCoral
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(286, 126)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 24)
        Me.Label15.TabIndex = 95
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LawnGreen
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(79, 126)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 24)
        Me.Label16.TabIndex = 94
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labpaginakb
        '
        Me.labpaginakb.BackColor = System.Drawing.Color.Transparent
        Me.labpaginakb.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labpaginakb.ForeColor = System.Drawing.Color.White
        Me.labpaginakb.Location = New System.Drawing.Point(399, 1847)
        Me.labpaginakb.Name = "labpaginakb"
        Me.labpaginakb.Size = New System.Drawing.Size(253, 31)
        Me.labpaginakb.TabIndex = 92
        Me.labpaginakb.Text = "PAGINA"
        Me.labpaginakb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(3, 1825)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 62)
        Me.Button2.TabIndex = 69
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnAvanti
        '
        Me.btnAvanti.AutoSize = True
        Me.btnAvanti.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnAvanti.BackgroundImage = CType(resources.GetObject("btnAvanti.BackgroundImage"), System.Drawing.Image)
        Me.btnAvanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAvanti.FlatAppearance.BorderSize = 0
        Me.btnAvanti.Location = New System.Drawing.Point(706, 1843)
        Me.btnAvanti.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.Size = New System.Drawing.Size(185, 41)
        Me.btnAvanti.TabIndex = 71
        Me.btnAvanti.UseVisualStyleBackColor = False
        '
        'btnIndietro
        '
        Me.btnIndietro.AutoSize = True
        Me.btnIndietro.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btnIndietro.BackgroundImage = CType(resources.GetObject("btnIndietro.BackgroundImage"), System.Drawing.Image)
        Me.btnIndietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnIndietro.Enabled = False
        Me.btnIndietro.FlatAppearance.BorderSize = 0
        Me.btnIndietro.Location = New System.Drawing.Point(166, 1841)
        Me.btnIndietro.Margin = New System.Windows.Forms.Padding(0)
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.Size = New System.Drawing.Size(185, 41)
        Me.btnIndietro.TabIndex = 70
        Me.btnIndietro.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.adrEsito)
        Me.Panel4.Controls.Add(Me.adrQnook)
        Me.Panel4.Controls.Add(Me.adrQok)
        Me.Panel4.Controls.Add(Me.adrTotQ)
        Me.Panel4.Controls.Add(Me.adrNominativo)
        Me.Panel4.Location = New System.Drawing.Point(78, -1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(865, 118)
        Me.Panel4.TabIndex = 0
        '
        'adrEsito
        '
        Me.adrEsito.BackColor = System.Drawing.Color.White
        Me.adrEsito.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adrEsito.Location = New System.Drawing.Point(690, 82)
        Me.adrEsito.Name = "adrEsito"
        Me.adrEsito.Size = New System.Drawing.Size(162, 27)
        Me.adrEsito.TabIndex = 5
        Me.adrEsito.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adrQnook
        '
        Me.adrQnook.BackColor = System.Drawing.Color.White
        Me.adrQnook.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adrQnook.Location = New System.Drawing.Point(498, 85)
        Me.adrQnook.Name = "adrQnook"
        Me.adrQnook.Size = New System.Drawing.Size(41, 24)
        Me.adrQnook.TabIndex = 4
        Me.adrQnook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'adrQok
        '
        Me.adrQok.BackColor = System.Drawing.Color.White
        Me.adrQok.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adrQok.Location = New System.Drawing.Point(300, 85)
        Me.adrQok.Name = "adrQok"
        Me.adrQok.Size = New System.Drawing.Size(41, 24)
        Me.adrQok.TabIndex = 3
        Me.adrQok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'adrTotQ
        '
        Me.adrTotQ.BackColor = System.Drawing.Color.White
        Me.adrTotQ.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adrTotQ.Location = New System.Drawing.Point(105, 85)
        Me.adrTotQ.Name = "adrTotQ"
        Me.adrTotQ.Size = New System.Drawing.Size(41, 24)
        Me.adrTotQ.TabIndex = 2
        Me.adrTotQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'adrNominativo
        '
        Me.adrNominativo.BackColor = System.Drawing.Color.White
        Me.adrNominativo.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adrNominativo.Location = New System.Drawing.Point(13, 14)
        Me.adrNominativo.Name = "adrNominativo"
        Me.adrNominativo.Size = New System.Drawing.Size(839, 55)
        Me.adrNominativo.TabIndex = 1
        Me.adrNominativo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panQuiz8
        '
        Me.panQuiz8.BackColor = System.Drawing.Color.White
        Me.panQuiz8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz8.Controls.Add(Me.selQ8p2)
        Me.panQuiz8.Controls.Add(Me.selQ8p1)
        Me.panQuiz8.Controls.Add(Me.selQ8p0)
        Me.panQuiz8.Controls.Add(Me.Label92)
        Me.panQuiz8.Controls.Add(Me.labQ8r2)
        Me.panQuiz8.Controls.Add(Me.Label94)
        Me.panQuiz8.Controls.Add(Me.labQ8r1)
        Me.panQuiz8.Controls.Add(Me.Label96)
        Me.panQuiz8.Controls.Add(Me.Label28)
        Me.panQuiz8.Controls.Add(Me.labQ8r0)
        Me.panQuiz8.Controls.Add(Me.labQ8)
        Me.panQuiz8.Location = New System.Drawing.Point(40, 1469)
        Me.panQuiz8.Name = "panQuiz8"
        Me.panQuiz8.Size = New System.Drawing.Size(967, 164)
        Me.panQuiz8.TabIndex = 108
        '
        'selQ8p2
        '
        Me.selQ8p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ8p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ8p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ8p2.Name = "selQ8p2"
        Me.selQ8p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ8p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ8p2.TabIndex = 78
        Me.selQ8p2.TabStop = False
        Me.selQ8p2.Visible = False
        '
        'selQ8p1
        '
        Me.selQ8p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ8p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ8p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ8p1.Name = "selQ8p1"
        Me.selQ8p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ8p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ8p1.TabIndex = 77
        Me.selQ8p1.TabStop = False
        Me.selQ8p1.Visible = False
        '
        'selQ8p0
        '
        Me.selQ8p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ8p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ8p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ8p0.Name = "selQ8p0"
        Me.selQ8p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ8p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ8p0.TabIndex = 76
        Me.selQ8p0.TabStop = False
        Me.selQ8p0.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(20, 120)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(21, 17)
        Me.Label92.TabIndex = 72
        Me.Label92.Text = "3)"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ8r2
        '
        Me.labQ8r2.BackColor = System.Drawing.Color.White
        Me.labQ8r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ8r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ8r2.Name = "labQ8r2"
        Me.labQ8r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ8r2.TabIndex = 71
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(20, 82)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(21, 17)
        Me.Label94.TabIndex = 70
        Me.Label94.Text = "2)"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ8r1
        '
        Me.labQ8r1.BackColor = System.Drawing.Color.White
        Me.labQ8r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ8r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ8r1.Name = "labQ8r1"
        Me.labQ8r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ8r1.TabIndex = 69
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(20, 43)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(21, 17)
        Me.Label96.TabIndex = 68
        Me.Label96.Text = "1)"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.DeepPink
        Me.Label28.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(39, 38)
        Me.Label28.TabIndex = 67
        Me.Label28.Text = "9"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ8r0
        '
        Me.labQ8r0.BackColor = System.Drawing.Color.White
        Me.labQ8r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ8r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ8r0.Name = "labQ8r0"
        Me.labQ8r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ8r0.TabIndex = 65
        '
        'labQ8
        '
        Me.labQ8.BackColor = System.Drawing.Color.Pink
        Me.labQ8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ8.Location = New System.Drawing.Point(40, 0)
        Me.labQ8.Name = "labQ8"
        Me.labQ8.Size = New System.Drawing.Size(925, 38)
        Me.labQ8.TabIndex = 64
        Me.labQ8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panQuiz9
        '
        Me.panQuiz9.BackColor = System.Drawing.Color.White
        Me.panQuiz9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panQuiz9.Controls.Add(Me.selQ9p2)
        Me.panQuiz9.Controls.Add(Me.selQ9p1)
        Me.panQuiz9.Controls.Add(Me.selQ9p0)
        Me.panQuiz9.Controls.Add(Me.Label49)
        Me.panQuiz9.Controls.Add(Me.labQ9r2)
        Me.panQuiz9.Controls.Add(Me.Label53)
        Me.panQuiz9.Controls.Add(Me.labQ9r1)
        Me.panQuiz9.Controls.Add(Me.Label55)
        Me.panQuiz9.Controls.Add(Me.Label56)
        Me.panQuiz9.Controls.Add(Me.labQ9r0)
        Me.panQuiz9.Controls.Add(Me.labQ9)
        Me.panQuiz9.Location = New System.Drawing.Point(40, 1637)
        Me.panQuiz9.Name = "panQuiz9"
        Me.panQuiz9.Size = New System.Drawing.Size(967, 164)
        Me.panQuiz9.TabIndex = 109
        '
        'selQ9p2
        '
        Me.selQ9p2.BackgroundImage = My.Resources.Resources.checked
        Me.selQ9p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ9p2.Location = New System.Drawing.Point(931, 120)
        Me.selQ9p2.Name = "selQ9p2"
        Me.selQ9p2.Size = New System.Drawing.Size(34, 34)
        Me.selQ9p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ9p2.TabIndex = 78
        Me.selQ9p2.TabStop = False
        Me.selQ9p2.Visible = False
        '
        'selQ9p1
        '
        Me.selQ9p1.BackgroundImage = My.Resources.Resources.checked
        Me.selQ9p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ9p1.Location = New System.Drawing.Point(931, 80)
        Me.selQ9p1.Name = "selQ9p1"
        Me.selQ9p1.Size = New System.Drawing.Size(34, 34)
        Me.selQ9p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ9p1.TabIndex = 77
        Me.selQ9p1.TabStop = False
        Me.selQ9p1.Visible = False
        '
        'selQ9p0
        '
        Me.selQ9p0.BackgroundImage = My.Resources.Resources.checked
        Me.selQ9p0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selQ9p0.Location = New System.Drawing.Point(931, 40)
        Me.selQ9p0.Name = "selQ9p0"
        Me.selQ9p0.Size = New System.Drawing.Size(34, 34)
        Me.selQ9p0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selQ9p0.TabIndex = 76
        Me.selQ9p0.TabStop = False
        Me.selQ9p0.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(20, 120)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 17)
        Me.Label49.TabIndex = 72
        Me.Label49.Text = "3)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ9r2
        '
        Me.labQ9r2.BackColor = System.Drawing.Color.White
        Me.labQ9r2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ9r2.Location = New System.Drawing.Point(41, 120)
        Me.labQ9r2.Name = "labQ9r2"
        Me.labQ9r2.Size = New System.Drawing.Size(884, 34)
        Me.labQ9r2.TabIndex = 71
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(20, 80)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(21, 17)
        Me.Label53.TabIndex = 70
        Me.Label53.Text = "2)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labQ9r1
        '
        Me.labQ9r1.BackColor = System.Drawing.Color.White
        Me.labQ9r1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ9r1.Location = New System.Drawing.Point(41, 80)
        Me.labQ9r1.Name = "labQ9r1"
        Me.labQ9r1.Size = New System.Drawing.Size(884, 34)
        Me.labQ9r1.TabIndex = 69
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(20, 40)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(21, 17)
        Me.Label55.TabIndex = 68
        Me.Label55.Text = "1)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.DeepPink
        Me.Label56.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(39, 38)
        Me.Label56.TabIndex = 67
        Me.Label56.Text = "10"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labQ9r0
        '
        Me.labQ9r0.BackColor = System.Drawing.Color.White
        Me.labQ9r0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ9r0.Location = New System.Drawing.Point(41, 40)
        Me.labQ9r0.Name = "labQ9r0"
        Me.labQ9r0.Size = New System.Drawing.Size(884, 34)
        Me.labQ9r0.TabIndex = 65
        '
        'labQ9
        '
        Me.labQ9.BackColor = System.Drawing.Color.Pink
        Me.labQ9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labQ9.Location = New System.Drawing.Point(40, 0)
        Me.labQ9.Name = "labQ9"
        Me.labQ9.Size = New System.Drawing.Size(925, 38)
        Me.labQ9.TabIndex = 64
        Me.labQ9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.checked
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(489, 117)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 110
        Me.PictureBox1.TabStop = False
        '
        'schedaquiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1047, 691)
        Me.Controls.Add(Me.panAdr)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "schedaquiz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Visualizzazinoe Scheda"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pictZoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.domandescheda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAdr.ResumeLayout(False)
        Me.panAdr.PerformLayout()
        Me.panQuiz6.ResumeLayout(False)
        Me.panQuiz6.PerformLayout()
        CType(Me.selQ6p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ6p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ6p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz7.ResumeLayout(False)
        Me.panQuiz7.PerformLayout()
        CType(Me.selQ7p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ7p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ7p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz5.ResumeLayout(False)
        Me.panQuiz5.PerformLayout()
        CType(Me.selQ5p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ5p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ5p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz4.ResumeLayout(False)
        Me.panQuiz4.PerformLayout()
        CType(Me.selQ4p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ4p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ4p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz2.ResumeLayout(False)
        Me.panQuiz2.PerformLayout()
        CType(Me.selQ2p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ2p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ2p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz3.ResumeLayout(False)
        Me.panQuiz3.PerformLayout()
        CType(Me.selQ3p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ3p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ3p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz1.ResumeLayout(False)
        Me.panQuiz1.PerformLayout()
        CType(Me.selQ1p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ1p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ1p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz0.ResumeLayout(False)
        Me.panQuiz0.PerformLayout()
        CType(Me.selQ0p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ0p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ0p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.panQuiz8.ResumeLayout(False)
        Me.panQuiz8.PerformLayout()
        CType(Me.selQ8p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ8p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ8p0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuiz9.ResumeLayout(False)
        Me.panQuiz9.PerformLayout()
        CType(Me.selQ9p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ9p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selQ9p0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
