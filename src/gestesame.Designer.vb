<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class gestesame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.btnTeoria = New System.Windows.Forms.Button()
        Me.btnCQC = New System.Windows.Forms.Button()
        Me.btnGuida = New System.Windows.Forms.Button()
        Me.btnEsamican = New System.Windows.Forms.Button()
        Me.btnNavigatore = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnTeoria
        '
        Me.btnTeoria.Location = New System.Drawing.Point(20, 20)
        Me.btnTeoria.Name = "btnTeoria"
        Me.btnTeoria.Size = New System.Drawing.Size(300, 50)
        Me.btnTeoria.Text = "ESAMI DI TEORIA"
        Me.btnTeoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnTeoria)
        '
        'btnCQC
        '
        Me.btnCQC.Location = New System.Drawing.Point(20, 78)
        Me.btnCQC.Name = "btnCQC"
        Me.btnCQC.Size = New System.Drawing.Size(300, 50)
        Me.btnCQC.Text = "ESAMI QUIZ C.Q.C."
        Me.btnCQC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnCQC)
        '
        'btnGuida
        '
        Me.btnGuida.Location = New System.Drawing.Point(20, 136)
        Me.btnGuida.Name = "btnGuida"
        Me.btnGuida.Size = New System.Drawing.Size(300, 50)
        Me.btnGuida.Text = "ESAMI DI GUIDA"
        Me.btnGuida.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnGuida)
        '
        'btnEsamican
        '
        Me.btnEsamican.Location = New System.Drawing.Point(20, 194)
        Me.btnEsamican.Name = "btnEsamican"
        Me.btnEsamican.Size = New System.Drawing.Size(300, 50)
        Me.btnEsamican.Text = "ESAMI DEL CANDIDATO"
        Me.btnEsamican.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnEsamican)
        '
        'btnNavigatore
        '
        Me.btnNavigatore.Location = New System.Drawing.Point(20, 252)
        Me.btnNavigatore.Name = "btnNavigatore"
        Me.btnNavigatore.Size = New System.Drawing.Size(300, 50)
        Me.btnNavigatore.Text = "NAVIGATORE ESAMI"
        Me.btnNavigatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnNavigatore)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 320)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(300, 40)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'gestesame
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(340, 380)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gestesame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Esami"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnTeoria As System.Windows.Forms.Button
    Friend WithEvents btnCQC As System.Windows.Forms.Button
    Friend WithEvents btnGuida As System.Windows.Forms.Button
    Friend WithEvents btnEsamican As System.Windows.Forms.Button
    Friend WithEvents btnNavigatore As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
