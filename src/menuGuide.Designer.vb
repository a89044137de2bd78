<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class menuGuide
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
        Me.btnAgenda = New System.Windows.Forms.Button()
        Me.btnGuiobb = New System.Windows.Forms.Button()
        Me.btnConguall = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnAgenda
        '
        Me.btnAgenda.Location = New System.Drawing.Point(20, 20)
        Me.btnAgenda.Name = "btnAgenda"
        Me.btnAgenda.Size = New System.Drawing.Size(300, 50)
        Me.btnAgenda.Text = "AGENDA GUIDE"
        Me.btnAgenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnAgenda)
        '
        'btnGuiobb
        '
        Me.btnGuiobb.Location = New System.Drawing.Point(20, 78)
        Me.btnGuiobb.Name = "btnGuiobb"
        Me.btnGuiobb.Size = New System.Drawing.Size(300, 50)
        Me.btnGuiobb.Text = "GUIDE CERTIFICATE"
        Me.btnGuiobb.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnGuiobb)
        '
        'btnConguall
        '
        Me.btnConguall.Location = New System.Drawing.Point(20, 136)
        Me.btnConguall.Name = "btnConguall"
        Me.btnConguall.Size = New System.Drawing.Size(300, 50)
        Me.btnConguall.Text = "GUIDE ACCOMPAGNATE"
        Me.btnConguall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnConguall)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 204)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(300, 40)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'menuGuide
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(340, 264)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "menuGuide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guide"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnAgenda As System.Windows.Forms.Button
    Friend WithEvents btnGuiobb As System.Windows.Forms.Button
    Friend WithEvents btnConguall As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
