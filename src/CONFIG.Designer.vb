<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CONFIG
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabAutoscuola = New System.Windows.Forms.TabPage()
        Me.tabOperatori = New System.Windows.Forms.TabPage()
        Me.gridAutoscuole = New System.Windows.Forms.DataGridView()
        Me.gridOperatori = New System.Windows.Forms.DataGridView()
        Me.btmback = New System.Windows.Forms.Button()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(10, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(880, 490)
        Me.Controls.Add(Me.TabControl1)
        '
        'tabAutoscuola
        '
        Me.tabAutoscuola.Location = New System.Drawing.Point(4, 22)
        Me.tabAutoscuola.Name = "tabAutoscuola"
        Me.tabAutoscuola.Size = New System.Drawing.Size(872, 464)
        Me.tabAutoscuola.Text = "DATI AUTOSCUOLA"
        Me.TabControl1.Controls.Add(Me.tabAutoscuola)
        '
        'tabOperatori
        '
        Me.tabOperatori.Location = New System.Drawing.Point(4, 22)
        Me.tabOperatori.Name = "tabOperatori"
        Me.tabOperatori.Size = New System.Drawing.Size(872, 464)
        Me.tabOperatori.Text = "OPERATORI"
        Me.TabControl1.Controls.Add(Me.tabOperatori)
        '
        'gridAutoscuole
        '
        Me.gridAutoscuole.AllowUserToAddRows = False
        Me.gridAutoscuole.Location = New System.Drawing.Point(5, 5)
        Me.gridAutoscuole.Name = "gridAutoscuole"
        Me.gridAutoscuole.Size = New System.Drawing.Size(860, 450)
        Me.tabAutoscuola.Controls.Add(Me.gridAutoscuole)
        '
        'gridOperatori
        '
        Me.gridOperatori.AllowUserToAddRows = False
        Me.gridOperatori.Location = New System.Drawing.Point(5, 5)
        Me.gridOperatori.Name = "gridOperatori"
        Me.gridOperatori.Size = New System.Drawing.Size(860, 450)
        Me.tabOperatori.Controls.Add(Me.gridOperatori)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(10, 510)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 36)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(770, 510)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(120, 36)
        Me.btmconf.Text = "SALVA"
        Me.Controls.Add(Me.btmconf)
        '
        'CONFIG
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CONFIG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostazioni Ge.C.A."
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabAutoscuola As System.Windows.Forms.TabPage
    Friend WithEvents tabOperatori As System.Windows.Forms.TabPage
    Friend WithEvents gridAutoscuole As System.Windows.Forms.DataGridView
    Friend WithEvents gridOperatori As System.Windows.Forms.DataGridView
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
End Class
