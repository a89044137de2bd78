<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creaelenchi
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cAutosc = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cTipo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dData = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tAula = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tFo = New System.Windows.Forms.TextBox()
        Me.btnAddData = New System.Windows.Forms.Button()
        Me.btnDelData = New System.Windows.Forms.Button()
        Me.EleDateAut = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tIniCogn = New System.Windows.Forms.TextBox()
        Me.codric = New System.Windows.Forms.TextBox()
        Me.btnCercaCand = New System.Windows.Forms.Button()
        Me.cLingua = New System.Windows.Forms.ComboBox()
        Me.cAudio = New System.Windows.Forms.ComboBox()
        Me.tTurno = New System.Windows.Forms.TextBox()
        Me.btnAddCand = New System.Windows.Forms.Button()
        Me.btnDelCand = New System.Windows.Forms.Button()
        Me.EleCand = New System.Windows.Forms.DataGridView()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "Autoscuola"
        Me.cAutosc.Location = New System.Drawing.Point(95, 12)
        Me.cAutosc.Name = "cAutosc"
        Me.cAutosc.Size = New System.Drawing.Size(90, 21)
        Me.cAutosc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Label2.Location = New System.Drawing.Point(195, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 20)
        Me.Label2.Text = "Tipo"
        Me.cTipo.Location = New System.Drawing.Point(240, 12)
        Me.cTipo.Name = "cTipo"
        Me.cTipo.Size = New System.Drawing.Size(90, 21)
        Me.cTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Label3.Location = New System.Drawing.Point(340, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.Text = "Data"
        Me.dData.Location = New System.Drawing.Point(385, 12)
        Me.dData.Name = "dData"
        Me.dData.Size = New System.Drawing.Size(120, 20)
        Me.dData.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label4.Location = New System.Drawing.Point(515, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 20)
        Me.Label4.Text = "Aula"
        Me.tAula.Location = New System.Drawing.Point(555, 12)
        Me.tAula.Name = "tAula"
        Me.tAula.Size = New System.Drawing.Size(40, 20)
        Me.Label5.Location = New System.Drawing.Point(605, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 20)
        Me.Label5.Text = "F.O."
        Me.tFo.Location = New System.Drawing.Point(640, 12)
        Me.tFo.Name = "tFo"
        Me.tFo.Size = New System.Drawing.Size(40, 20)
        Me.btnAddData.Location = New System.Drawing.Point(690, 8)
        Me.btnAddData.Name = "btnAddData"
        Me.btnAddData.Size = New System.Drawing.Size(95, 28)
        Me.btnAddData.Text = "AGGIUNGI"
        Me.btnDelData.Location = New System.Drawing.Point(790, 8)
        Me.btnDelData.Name = "btnDelData"
        Me.btnDelData.Size = New System.Drawing.Size(95, 28)
        Me.btnDelData.Text = "ELIMINA"
        Me.EleDateAut.Location = New System.Drawing.Point(12, 45)
        Me.EleDateAut.Name = "EleDateAut"
        Me.EleDateAut.Size = New System.Drawing.Size(873, 180)
        Me.EleDateAut.AllowUserToAddRows = False
        Me.EleDateAut.ReadOnly = True
        Me.EleDateAut.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EleDateAut.MultiSelect = False
        Me.Label6.Location = New System.Drawing.Point(12, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.Text = "Candidato"
        Me.tIniCogn.Location = New System.Drawing.Point(95, 237)
        Me.tIniCogn.Name = "tIniCogn"
        Me.tIniCogn.Size = New System.Drawing.Size(280, 20)
        Me.tIniCogn.ReadOnly = True
        Me.codric.Location = New System.Drawing.Point(380, 237)
        Me.codric.Name = "codric"
        Me.codric.Size = New System.Drawing.Size(60, 20)
        Me.codric.Text = "0"
        Me.codric.ReadOnly = True
        Me.btnCercaCand.Location = New System.Drawing.Point(445, 233)
        Me.btnCercaCand.Name = "btnCercaCand"
        Me.btnCercaCand.Size = New System.Drawing.Size(90, 28)
        Me.btnCercaCand.Text = "CERCA"
        Me.cLingua.Location = New System.Drawing.Point(540, 237)
        Me.cLingua.Name = "cLingua"
        Me.cLingua.Size = New System.Drawing.Size(70, 21)
        Me.cLingua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cAudio.Location = New System.Drawing.Point(615, 237)
        Me.cAudio.Name = "cAudio"
        Me.cAudio.Size = New System.Drawing.Size(50, 21)
        Me.cAudio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tTurno.Location = New System.Drawing.Point(670, 237)
        Me.tTurno.Name = "tTurno"
        Me.tTurno.Size = New System.Drawing.Size(30, 20)
        Me.btnAddCand.Location = New System.Drawing.Point(705, 233)
        Me.btnAddCand.Name = "btnAddCand"
        Me.btnAddCand.Size = New System.Drawing.Size(90, 28)
        Me.btnAddCand.Text = "AGGIUNGI"
        Me.btnDelCand.Location = New System.Drawing.Point(800, 233)
        Me.btnDelCand.Name = "btnDelCand"
        Me.btnDelCand.Size = New System.Drawing.Size(85, 28)
        Me.btnDelCand.Text = "ELIMINA"
        Me.EleCand.Location = New System.Drawing.Point(12, 270)
        Me.EleCand.Name = "EleCand"
        Me.EleCand.Size = New System.Drawing.Size(873, 200)
        Me.EleCand.AllowUserToAddRows = False
        Me.EleCand.ReadOnly = True
        Me.EleCand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.btnChiudi.Location = New System.Drawing.Point(12, 478)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(110, 34)
        Me.btnChiudi.Text = "CHIUDI"
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.cAutosc, Me.Label2, Me.cTipo, Me.Label3, Me.dData, Me.Label4, Me.tAula, Me.Label5, Me.tFo, Me.btnAddData, Me.btnDelData, Me.EleDateAut, Me.Label6, Me.tIniCogn, Me.codric, Me.btnCercaCand, Me.cLingua, Me.cAudio, Me.tTurno, Me.btnAddCand, Me.btnDelCand, Me.EleCand, Me.btnChiudi})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "creaelenchi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Creazione Elenchi Prenotazione Automatica"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cAutosc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dData As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tAula As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tFo As System.Windows.Forms.TextBox
    Friend WithEvents btnAddData As System.Windows.Forms.Button
    Friend WithEvents btnDelData As System.Windows.Forms.Button
    Friend WithEvents EleDateAut As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tIniCogn As System.Windows.Forms.TextBox
    Friend WithEvents codric As System.Windows.Forms.TextBox
    Friend WithEvents btnCercaCand As System.Windows.Forms.Button
    Friend WithEvents cLingua As System.Windows.Forms.ComboBox
    Friend WithEvents cAudio As System.Windows.Forms.ComboBox
    Friend WithEvents tTurno As System.Windows.Forms.TextBox
    Friend WithEvents btnAddCand As System.Windows.Forms.Button
    Friend WithEvents btnDelCand As System.Windows.Forms.Button
    Friend WithEvents EleCand As System.Windows.Forms.DataGridView
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
End Class
