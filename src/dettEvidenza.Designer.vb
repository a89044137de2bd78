<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dettEvidenza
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ldata = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ltipo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.levento = New System.Windows.Forms.TextBox()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btnApri = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 22)
        Me.Label1.Text = "DATA :"
        Me.Controls.Add(Me.Label1)
        '
        'ldata
        '
        Me.ldata.Location = New System.Drawing.Point(130, 20)
        Me.ldata.Name = "ldata"
        Me.ldata.Size = New System.Drawing.Size(370, 22)
        Me.ldata.Text = ""
        Me.ldata.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.ldata)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.Text = "TIPO :"
        Me.Controls.Add(Me.Label2)
        '
        'ltipo
        '
        Me.ltipo.Location = New System.Drawing.Point(130, 50)
        Me.ltipo.Name = "ltipo"
        Me.ltipo.Size = New System.Drawing.Size(370, 22)
        Me.ltipo.Text = ""
        Me.ltipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.ltipo)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.Text = "EVENTO :"
        Me.Controls.Add(Me.Label3)
        '
        'levento
        '
        Me.levento.Location = New System.Drawing.Point(130, 80)
        Me.levento.Name = "levento"
        Me.levento.Size = New System.Drawing.Size(370, 110)
        Me.levento.Multiline = True
        Me.levento.ReadOnly = True
        Me.Controls.Add(Me.levento)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 205)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 36)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'btnApri
        '
        Me.btnApri.Location = New System.Drawing.Point(380, 205)
        Me.btnApri.Name = "btnApri"
        Me.btnApri.Size = New System.Drawing.Size(120, 36)
        Me.btnApri.Text = "APRI SEDUTA"
        Me.btnApri.Visible = False
        Me.Controls.Add(Me.btnApri)
        '
        'dettEvidenza
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(520, 260)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dettEvidenza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dettaglio Evidenza"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ldata As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ltipo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents levento As System.Windows.Forms.TextBox
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btnApri As System.Windows.Forms.Button
End Class
