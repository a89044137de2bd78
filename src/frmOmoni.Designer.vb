<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOmoni
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents eleIscritti As System.Windows.Forms.DataGridView
    Friend WithEvents eleRecapiti As System.Windows.Forms.DataGridView
    Friend WithEvents btmconf As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.eleIscritti = New System.Windows.Forms.DataGridView()
        Me.eleRecapiti = New System.Windows.Forms.DataGridView()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eleRecapiti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        For Each g As DataGridView In {Me.eleIscritti, Me.eleRecapiti}
            g.AllowUserToAddRows = False
            g.AllowUserToDeleteRows = False
            g.Location = New System.Drawing.Point(12, 12)
            g.MultiSelect = False
            g.ReadOnly = True
            g.RowHeadersVisible = False
            g.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            g.Size = New System.Drawing.Size(760, 330)
        Next
        Me.eleIscritti.Name = "eleIscritti"
        Me.eleIscritti.TabIndex = 0
        Me.eleRecapiti.Name = "eleRecapiti"
        Me.eleRecapiti.TabIndex = 1
        Me.eleRecapiti.Visible = False
        Me.btmconf.BackgroundImage = Global.GarbeTo.My.Resources.Resources.conferma
        Me.btmconf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmconf.Location = New System.Drawing.Point(672, 350)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(45, 45)
        Me.btmconf.TabIndex = 2
        Me.btmback.BackgroundImage = Global.GarbeTo.My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btmback.Location = New System.Drawing.Point(727, 350)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(45, 45)
        Me.btmback.TabIndex = 3
        Me.ClientSize = New System.Drawing.Size(784, 405)
        Me.Controls.Add(Me.eleIscritti)
        Me.Controls.Add(Me.eleRecapiti)
        Me.Controls.Add(Me.btmconf)
        Me.Controls.Add(Me.btmback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOmoni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Iscrizioni Presenti in Archivio"
        CType(Me.eleIscritti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eleRecapiti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
