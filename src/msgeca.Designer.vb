<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class msgeca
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
        Me.avviso = New System.Windows.Forms.Label()
        Me.rtbAvviso = New System.Windows.Forms.RichTextBox()
        Me.BtmMsg = New System.Windows.Forms.Button()
        Me.btnindietro = New System.Windows.Forms.Button()
        Me.btndownload = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'avviso
        '
        Me.avviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.avviso.ForeColor = System.Drawing.Color.Navy
        Me.avviso.Location = New System.Drawing.Point(12, 12)
        Me.avviso.Name = "avviso"
        Me.avviso.Size = New System.Drawing.Size(536, 170)
        Me.avviso.TabIndex = 0
        Me.avviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rtbAvviso
        '
        Me.rtbAvviso.Location = New System.Drawing.Point(12, 12)
        Me.rtbAvviso.Name = "rtbAvviso"
        Me.rtbAvviso.ReadOnly = True
        Me.rtbAvviso.Size = New System.Drawing.Size(536, 170)
        Me.rtbAvviso.TabIndex = 1
        Me.rtbAvviso.Visible = False
        '
        'BtmMsg
        '
        Me.BtmMsg.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtmMsg.Location = New System.Drawing.Point(448, 192)
        Me.BtmMsg.Name = "BtmMsg"
        Me.BtmMsg.Size = New System.Drawing.Size(100, 32)
        Me.BtmMsg.TabIndex = 2
        Me.BtmMsg.Text = "OK"
        '
        'btnindietro
        '
        Me.btnindietro.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnindietro.Location = New System.Drawing.Point(12, 192)
        Me.btnindietro.Name = "btnindietro"
        Me.btnindietro.Size = New System.Drawing.Size(100, 32)
        Me.btnindietro.TabIndex = 3
        Me.btnindietro.Text = "INDIETRO"
        '
        'btndownload
        '
        Me.btndownload.Location = New System.Drawing.Point(230, 192)
        Me.btndownload.Name = "btndownload"
        Me.btndownload.Size = New System.Drawing.Size(100, 32)
        Me.btndownload.TabIndex = 4
        Me.btndownload.Text = "DOWNLOAD"
        Me.btndownload.Visible = False
        '
        'msgeca
        '
        Me.AcceptButton = Me.BtmMsg
        Me.CancelButton = Me.btnindietro
        Me.ClientSize = New System.Drawing.Size(560, 236)
        Me.Controls.Add(Me.avviso)
        Me.Controls.Add(Me.rtbAvviso)
        Me.Controls.Add(Me.BtmMsg)
        Me.Controls.Add(Me.btnindietro)
        Me.Controls.Add(Me.btndownload)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "msgeca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge.C.A. - Avviso"
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents avviso As System.Windows.Forms.Label
    Friend WithEvents rtbAvviso As System.Windows.Forms.RichTextBox
    Friend WithEvents BtmMsg As System.Windows.Forms.Button
    Friend WithEvents btnindietro As System.Windows.Forms.Button
    Friend WithEvents btndownload As System.Windows.Forms.Button
End Class
