<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userMobile
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtcodana = New System.Windows.Forms.TextBox()
        Me.txtcodautos = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtcog = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTipoiscr = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbPat = New System.Windows.Forms.ComboBox()
        Me.cmbCqc = New System.Windows.Forms.ComboBox()
        Me.cmbAdr = New System.Windows.Forms.ComboBox()
        Me.cmbNautica = New System.Windows.Forms.ComboBox()
        Me.btmconf = New System.Windows.Forms.Button()
        Me.btmback = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Codice"
        '
        'txtcodana
        '
        Me.txtcodana.Location = New System.Drawing.Point(150, 18)
        Me.txtcodana.Name = "txtcodana"
        Me.txtcodana.Size = New System.Drawing.Size(100, 22)
        Me.txtcodana.TabIndex = 1
        Me.txtcodana.ReadOnly = True
        '
        'txtcodautos
        '
        Me.txtcodautos.Location = New System.Drawing.Point(260, 18)
        Me.txtcodautos.Name = "txtcodautos"
        Me.txtcodautos.Size = New System.Drawing.Size(100, 22)
        Me.txtcodautos.TabIndex = 2
        Me.txtcodautos.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nominativo"
        '
        'txtcog
        '
        Me.txtcog.Location = New System.Drawing.Point(150, 48)
        Me.txtcog.Name = "txtcog"
        Me.txtcog.Size = New System.Drawing.Size(350, 22)
        Me.txtcog.TabIndex = 4
        Me.txtcog.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "E-mail"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(150, 78)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(350, 22)
        Me.txtemail.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Iscrizione"
        '
        'txtTipoiscr
        '
        Me.txtTipoiscr.Location = New System.Drawing.Point(150, 108)
        Me.txtTipoiscr.Name = "txtTipoiscr"
        Me.txtTipoiscr.Size = New System.Drawing.Size(350, 22)
        Me.txtTipoiscr.TabIndex = 8
        Me.txtTipoiscr.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Corso App"
        '
        'cmbPat
        '
        Me.cmbPat.Location = New System.Drawing.Point(150, 143)
        Me.cmbPat.Name = "cmbPat"
        Me.cmbPat.Size = New System.Drawing.Size(250, 24)
        Me.cmbPat.TabIndex = 10
        Me.cmbPat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPat.Items.AddRange(New Object() {"QUIZ AM", "QUIZ A1", "QUIZ A2", "QUIZ A", "QUIZ B1", "QUIZ B", "QUIZ C1", "QUIZ C", "QUIZ D1", "QUIZ D", "QUIZ C1-97", "QUIZ C1->C", "QUIZ D1->D", "QUIZ KB", "QUIZ REV. AM", "QUIZ REV. A1", "QUIZ REV. A2", "QUIZ REV. A", "QUIZ REV. B1", "QUIZ REV. B", "QUIZ REV. C", "QUIZ REV. D", "QUIZ REV. KB"})
        '
        'cmbCqc
        '
        Me.cmbCqc.Location = New System.Drawing.Point(150, 143)
        Me.cmbCqc.Name = "cmbCqc"
        Me.cmbCqc.Size = New System.Drawing.Size(250, 24)
        Me.cmbCqc.TabIndex = 11
        Me.cmbCqc.Visible = False
        Me.cmbCqc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCqc.Items.AddRange(New Object() {"COMUNE E MERCI", "COMUNE E PERSONE", "SPECIFICA PERSONE", "SPECIFICA MERCI", "SOLO COMUNE"})
        '
        'cmbAdr
        '
        Me.cmbAdr.Location = New System.Drawing.Point(150, 143)
        Me.cmbAdr.Name = "cmbAdr"
        Me.cmbAdr.Size = New System.Drawing.Size(250, 24)
        Me.cmbAdr.TabIndex = 12
        Me.cmbAdr.Visible = False
        Me.cmbAdr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAdr.Items.AddRange(New Object() {"ADR BASE", "ADR CISTERNA", "ADR RADIOATTIVI", "ADR ESPLOSIVI"})
        '
        'cmbNautica
        '
        Me.cmbNautica.Location = New System.Drawing.Point(150, 143)
        Me.cmbNautica.Name = "cmbNautica"
        Me.cmbNautica.Size = New System.Drawing.Size(250, 24)
        Me.cmbNautica.TabIndex = 13
        Me.cmbNautica.Visible = False
        Me.cmbNautica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNautica.Items.AddRange(New Object() {"QUIZ BASE", "QUIZ D1"})
        '
        'btmconf
        '
        Me.btmconf.Location = New System.Drawing.Point(260, 240)
        Me.btmconf.Name = "btmconf"
        Me.btmconf.Size = New System.Drawing.Size(120, 34)
        Me.btmconf.TabIndex = 14
        Me.btmconf.Text = "Conferma"
        Me.btmconf.UseVisualStyleBackColor = True
        '
        'btmback
        '
        Me.btmback.Location = New System.Drawing.Point(385, 240)
        Me.btmback.Name = "btmback"
        Me.btmback.Size = New System.Drawing.Size(120, 34)
        Me.btmback.TabIndex = 15
        Me.btmback.Text = "Annulla"
        Me.btmback.UseVisualStyleBackColor = True
        '
        'userMobile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtcodana)
        Me.Controls.Add(Me.txtcodautos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcog)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTipoiscr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbPat)
        Me.Controls.Add(Me.cmbCqc)
        Me.Controls.Add(Me.cmbAdr)
        Me.Controls.Add(Me.cmbNautica)
        Me.Controls.Add(Me.btmconf)
        Me.Controls.Add(Me.btmback)
        Me.Name = "userMobile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Utente App Mobile"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcodana As System.Windows.Forms.TextBox
    Friend WithEvents txtcodautos As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcog As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTipoiscr As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbPat As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCqc As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAdr As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNautica As System.Windows.Forms.ComboBox
    Friend WithEvents btmconf As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
End Class
