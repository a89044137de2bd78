<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class menucontab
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
        Me.btnAcconti = New System.Windows.Forms.Button()
        Me.btnSchecont = New System.Windows.Forms.Button()
        Me.btnResocon = New System.Windows.Forms.Button()
        Me.btnConteggi = New System.Windows.Forms.Button()
        Me.btnFatturaz = New System.Windows.Forms.Button()
        Me.btnDatifisc = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnAcconti
        '
        Me.btnAcconti.Location = New System.Drawing.Point(20, 20)
        Me.btnAcconti.Name = "btnAcconti"
        Me.btnAcconti.Size = New System.Drawing.Size(300, 50)
        Me.btnAcconti.Text = "ACCONTI DEL CANDIDATO"
        Me.btnAcconti.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnAcconti)
        '
        'btnSchecont
        '
        Me.btnSchecont.Location = New System.Drawing.Point(20, 78)
        Me.btnSchecont.Name = "btnSchecont"
        Me.btnSchecont.Size = New System.Drawing.Size(300, 50)
        Me.btnSchecont.Text = "SCHEDA CONTABILE"
        Me.btnSchecont.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnSchecont)
        '
        'btnResocon
        '
        Me.btnResocon.Location = New System.Drawing.Point(20, 136)
        Me.btnResocon.Name = "btnResocon"
        Me.btnResocon.Size = New System.Drawing.Size(300, 50)
        Me.btnResocon.Text = "RESOCONTO CASSA"
        Me.btnResocon.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnResocon)
        '
        'btnConteggi
        '
        Me.btnConteggi.Location = New System.Drawing.Point(20, 194)
        Me.btnConteggi.Name = "btnConteggi"
        Me.btnConteggi.Size = New System.Drawing.Size(300, 50)
        Me.btnConteggi.Text = "RESOCONTO ISCRIZIONI"
        Me.btnConteggi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnConteggi)
        '
        'btnFatturaz
        '
        Me.btnFatturaz.Location = New System.Drawing.Point(20, 252)
        Me.btnFatturaz.Name = "btnFatturaz"
        Me.btnFatturaz.Size = New System.Drawing.Size(300, 50)
        Me.btnFatturaz.Text = "FATTURAZIONE"
        Me.btnFatturaz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnFatturaz)
        '
        'btnDatifisc
        '
        Me.btnDatifisc.Location = New System.Drawing.Point(20, 310)
        Me.btnDatifisc.Name = "btnDatifisc"
        Me.btnDatifisc.Size = New System.Drawing.Size(300, 50)
        Me.btnDatifisc.Text = "DATI FISCALI"
        Me.btnDatifisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Me.btnDatifisc)
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(20, 378)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(300, 40)
        Me.btmback.Text = "INDIETRO"
        Me.Controls.Add(Me.btmback)
        '
        'menucontab
        '
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(340, 438)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "menucontab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contabilita'"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnAcconti As System.Windows.Forms.Button
    Friend WithEvents btnSchecont As System.Windows.Forms.Button
    Friend WithEvents btnResocon As System.Windows.Forms.Button
    Friend WithEvents btnConteggi As System.Windows.Forms.Button
    Friend WithEvents btnFatturaz As System.Windows.Forms.Button
    Friend WithEvents btnDatifisc As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
