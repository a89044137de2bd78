<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dettcrediti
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
        Me.codpoeratore = New System.Windows.Forms.TextBox()
        Me.impProtRC = New System.Windows.Forms.Button()
        Me.eleCrediti = New System.Windows.Forms.DataGridView()
        Me.btnChiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Codice operatore"
        Me.codpoeratore.Location = New System.Drawing.Point(130, 12)
        Me.codpoeratore.Name = "codpoeratore"
        Me.codpoeratore.Size = New System.Drawing.Size(100, 20)
        Me.codpoeratore.ReadOnly = True
        Me.impProtRC.Location = New System.Drawing.Point(560, 410)
        Me.impProtRC.Name = "impProtRC"
        Me.impProtRC.Size = New System.Drawing.Size(240, 34)
        Me.impProtRC.Text = "IMPOSTA PROTOCOLLO RECUPERO CREDITO"
        Me.eleCrediti.Location = New System.Drawing.Point(12, 45)
        Me.eleCrediti.Name = "eleCrediti"
        Me.eleCrediti.Size = New System.Drawing.Size(790, 355)
        Me.eleCrediti.AllowUserToAddRows = False
        Me.eleCrediti.ReadOnly = True
        Me.eleCrediti.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.eleCrediti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eleCrediti.Columns.Add("crtipo", "Tipo")
        Me.eleCrediti.Columns.Add("crautos", "Autoscuola")
        Me.eleCrediti.Columns.Add("crprotocollo", "Protocollo")
        Me.eleCrediti.Columns.Add("crcognome", "Cognome")
        Me.eleCrediti.Columns.Add("crnome", "Nome")
        Me.eleCrediti.Columns.Add("crdata", "Data")
        Me.eleCrediti.Columns.Add("crimporto", "Importo")
        Me.btnChiudi.Location = New System.Drawing.Point(12, 410)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(110, 34)
        Me.btnChiudi.Text = "CHIUDI"
        Me.ClientSize = New System.Drawing.Size(820, 460)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.codpoeratore, Me.impProtRC, Me.eleCrediti, Me.btnChiudi})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dettcrediti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Crediti da Recuperare"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents codpoeratore As System.Windows.Forms.TextBox
    Friend WithEvents impProtRC As System.Windows.Forms.Button
    Friend WithEvents eleCrediti As System.Windows.Forms.DataGridView
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
End Class
