<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class menuCorsi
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
        Me.btnCorsi = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnCorsi
        '
        Me.btnCorsi.Location = New System.Drawing.Point(20, 20)
        Me.btnCorsi.Name = "btnCorsi"
        Me.btnCorsi.Size = New System.Drawing.Size(300, 50)
        Me.btnCorsi.Text = "GESTIONE CORSI"
        Me.btnCorsi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnCorsi)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 88)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(300, 40)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'menuCorsi
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(340, 148)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "menuCorsi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Corsi"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnCorsi As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
