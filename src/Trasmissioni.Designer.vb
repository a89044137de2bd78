<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trasmiss
    Inherits System.Windows.Forms.Form


    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Picoperaz9 As System.Windows.Forms.PictureBox
    Friend WithEvents Picoperaz8 As System.Windows.Forms.PictureBox
    Friend WithEvents Picoperaz7 As System.Windows.Forms.PictureBox
    Friend WithEvents Picoperaz6 As System.Windows.Forms.PictureBox
    Friend WithEvents Picoperaz3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents request As System.Windows.Forms.RichTextBox
    Friend WithEvents response As System.Windows.Forms.RichTextBox
    Friend WithEvents annulla As System.Windows.Forms.Button
    Friend WithEvents invio As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CancCredMedico As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rispostaced As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents prgProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents picopmed11 As System.Windows.Forms.PictureBox
    Friend WithEvents picopmed7 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents btnBackWebbrowser As System.Windows.Forms.Button
    Friend WithEvents response2 As System.Windows.Forms.RichTextBox
    Friend WithEvents request2 As System.Windows.Forms.RichTextBox

    Friend WithEvents Picoperaz5 As System.Windows.Forms.PictureBox
    Friend WithEvents Picoperaz2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picoperaz4 As System.Windows.Forms.PictureBox
    Friend WithEvents picoperaz1 As System.Windows.Forms.PictureBox
    Friend WithEvents picstam1 As System.Windows.Forms.PictureBox
    Friend WithEvents picstam3 As System.Windows.Forms.PictureBox
    Friend WithEvents picstam2 As System.Windows.Forms.PictureBox
    Friend WithEvents picstam4 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn12 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn11 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn10 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn9 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn8 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn7 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn6 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn5 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn4 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn3 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn2 As System.Windows.Forms.PictureBox
    Friend WithEvents picOprinn1 As System.Windows.Forms.PictureBox
    Public WithEvents Oprinn1 As System.Windows.Forms.CheckBox
    Friend WithEvents picstamrinn3 As System.Windows.Forms.PictureBox
    Friend WithEvents picstamrinn2 As System.Windows.Forms.PictureBox
    Friend WithEvents picstamrinn1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupCertMed As System.Windows.Forms.GroupBox
    Friend WithEvents picopmed1 As System.Windows.Forms.PictureBox
    Friend WithEvents opmed1 As System.Windows.Forms.CheckBox
    Friend WithEvents opmed2 As System.Windows.Forms.CheckBox
    Friend WithEvents opmed5 As System.Windows.Forms.CheckBox
    Friend WithEvents stamcermed2 As System.Windows.Forms.CheckBox
    Friend WithEvents stamcermed1 As System.Windows.Forms.CheckBox
    Friend WithEvents opmed3 As System.Windows.Forms.CheckBox
    Friend WithEvents opmed10 As System.Windows.Forms.CheckBox
    Friend WithEvents opmed9 As System.Windows.Forms.CheckBox
    Friend WithEvents opmed6 As System.Windows.Forms.CheckBox
    Friend WithEvents picopmed10 As System.Windows.Forms.PictureBox
    Friend WithEvents picopmed9 As System.Windows.Forms.PictureBox
    Friend WithEvents picstamcermed2 As System.Windows.Forms.PictureBox
    Friend WithEvents picopmed6 As System.Windows.Forms.PictureBox
    Friend WithEvents picopmed5 As System.Windows.Forms.PictureBox
    Friend WithEvents picstamcermed1 As System.Windows.Forms.PictureBox
    Friend WithEvents picopmed3 As System.Windows.Forms.PictureBox
    Friend WithEvents picopmed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panwebvis As System.Windows.Forms.Panel
    Friend WithEvents Panbase As System.Windows.Forms.Panel
    Friend WithEvents GroupStampCerMed As System.Windows.Forms.GroupBox
    Friend WithEvents picstamcermed4 As System.Windows.Forms.PictureBox
    Friend WithEvents picstamcermed3 As System.Windows.Forms.PictureBox

End Class
