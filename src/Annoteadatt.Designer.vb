<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Annoteadatt
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.eleAnnotazioni = New System.Windows.Forms.ListView()
        Me.colCodice = New System.Windows.Forms.ColumnHeader()
        Me.colDescrizione = New System.Windows.Forms.ColumnHeader()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'eleAnnotazioni
        '
        Me.eleAnnotazioni.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCodice, Me.colDescrizione})
        Me.eleAnnotazioni.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleAnnotazioni.FullRowSelect = True
        Me.eleAnnotazioni.GridLines = True
        Me.eleAnnotazioni.HideSelection = False
        Me.eleAnnotazioni.Location = New System.Drawing.Point(12, 12)
        Me.eleAnnotazioni.Name = "eleAnnotazioni"
        Me.eleAnnotazioni.Size = New System.Drawing.Size(760, 400)
        Me.eleAnnotazioni.TabIndex = 0
        Me.eleAnnotazioni.UseCompatibleStateImageBehavior = False
        Me.eleAnnotazioni.View = System.Windows.Forms.View.Details
        '
        'colCodice
        '
        Me.colCodice.Text = "CODICE"
        Me.colCodice.Width = 80
        '
        'colDescrizione
        '
        Me.colDescrizione.Text = "SIGNIFICATO"
        Me.colDescrizione.Width = 655
        '
        'btmback
        '
        Me.btmback.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.btmback.BackgroundImage = My.Resources.Resources.back
        Me.btmback.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btmback.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btmback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btmback.Location = New System.Drawing.Point(704, 420)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(68, 68)
        Me.btmback.TabIndex = 1
        Me.btmback.UseVisualStyleBackColor = False
        '
        'Annoteadatt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.CancelButton = Me.btmback
        Me.ClientSize = New System.Drawing.Size(784, 496)
        Me.Controls.Add(Me.btmback)
        Me.Controls.Add(Me.eleAnnotazioni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Annoteadatt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Legenda Annotazioni e Codici Comunitari"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents eleAnnotazioni As System.Windows.Forms.ListView
    Friend WithEvents colCodice As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDescrizione As System.Windows.Forms.ColumnHeader
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
