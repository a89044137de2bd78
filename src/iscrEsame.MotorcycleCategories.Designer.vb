Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    Friend WithEvents ann5A As ComboBox
    Friend WithEvents CBpB1 As CheckBox
    Friend WithEvents dataA As MiaData
    Friend WithEvents CBrA2 As CheckBox
    Friend WithEvents ann4A As ComboBox
    Friend WithEvents ann3A As ComboBox
    Friend WithEvents ann2A As ComboBox
    Friend WithEvents ann1A As ComboBox
    Friend WithEvents dataA2 As MiaData
    Friend WithEvents ann5A2 As ComboBox
    Friend WithEvents ann5A1 As ComboBox
    Friend WithEvents ann4A2 As ComboBox
    Friend WithEvents ann3A2 As ComboBox
    Friend WithEvents ann4A1 As ComboBox
    Friend WithEvents ann2A2 As ComboBox
    Friend WithEvents ann5AM As ComboBox
    Friend WithEvents ann3A1 As ComboBox
    Friend WithEvents ann4AM As ComboBox
    Friend WithEvents ann2A1 As ComboBox
    Friend WithEvents ann1A1 As ComboBox
    Friend WithEvents ann1A2 As ComboBox
    Friend WithEvents CBrA1 As CheckBox
    Friend WithEvents dataA1 As MiaData
    Friend WithEvents ann3AM As ComboBox
    Friend WithEvents CBpA1 As CheckBox
    Friend WithEvents ann2AM As ComboBox
    Friend WithEvents CBrAM As CheckBox
    Friend WithEvents CBpAM As CheckBox
    Friend WithEvents ann1AM As ComboBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents tPatPoss As MyTextBox
    Friend WithEvents tPatrich As MyTextBox
    Friend WithEvents request As RichTextBox
    Friend WithEvents attesa As GroupBox
    Friend WithEvents Label148 As Label
End Class
