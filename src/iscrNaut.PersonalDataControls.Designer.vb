Partial Class iscrNaut
    Inherits System.Windows.Forms.Form

    Friend WithEvents BASE As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
    Friend WithEvents btmStampe As System.Windows.Forms.Button

    Friend WithEvents btmNote As System.Windows.Forms.Button
    Friend WithEvents request As System.Windows.Forms.RichTextBox
    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents response As System.Windows.Forms.RichTextBox
    Friend WithEvents PanPermesso As System.Windows.Forms.Panel
    Friend WithEvents staestPerm As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents schede As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage

    Friend WithEvents autoscuola As System.Windows.Forms.GroupBox
    Public WithEvents TIPOISCR As System.Windows.Forms.ComboBox
    Public WithEvents codautos As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datiscr As MiaData
    Friend WithEvents AnaRes As System.Windows.Forms.GroupBox
    Friend WithEvents btnCF As System.Windows.Forms.Button
    Public WithEvents azione As System.Windows.Forms.Label
    Public WithEvents CODCODF As System.Windows.Forms.Label
    Public WithEvents SESSO As System.Windows.Forms.ComboBox
    Public WithEvents datn As MiaData
    Friend WithEvents Ntel2 As MyTextBox
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents delfirma As System.Windows.Forms.Button
    Public WithEvents delfoto As System.Windows.Forms.Button
    Public WithEvents firma As System.Windows.Forms.PictureBox
    Public WithEvents foto As System.Windows.Forms.PictureBox
    Friend WithEvents Dtel2 As MyTextBox
    Friend WithEvents Dtel1 As MyTextBox
    Public WithEvents NCIVR As MyTextBox
    Public WithEvents Indr As MyTextBox
    Public WithEvents Topr As MyTextBox
    Public WithEvents Capr As MyTextBox
    Public WithEvents Locr As MyTextBox
    Public WithEvents Codf As MyTextBox
    Public WithEvents Loce As MyTextBox
    Public WithEvents SiglaEst As MyTextBox
    Public WithEvents Locn As MyTextBox
    Public WithEvents Cittadi As MyTextBox
    Public WithEvents Nom As MyTextBox
    Public WithEvents cog As MyTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents PROVR As System.Windows.Forms.ComboBox
End Class
