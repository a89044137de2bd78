Partial Class iscrCorso
    Inherits System.Windows.Forms.Form
    Friend WithEvents ann3C As ComboBox
    Friend WithEvents ann2C As ComboBox
    Friend WithEvents ann4C1 As ComboBox
    Friend WithEvents ann4B As ComboBox
    Friend WithEvents ann1C As ComboBox
    Friend WithEvents ann3C1 As ComboBox
    Friend WithEvents dataC As MiaData
    Friend WithEvents ann5B1 As ComboBox
    Friend WithEvents ann2C1 As ComboBox
    Friend WithEvents ann3B As ComboBox
    Friend WithEvents ann1C1 As ComboBox
    Friend WithEvents dataC1 As MiaData
    Friend WithEvents CBpC1 As CheckBox
    Friend WithEvents ann2B As ComboBox
    Friend WithEvents ann4B1 As ComboBox
    Friend WithEvents ann1B As ComboBox
    Friend WithEvents CBpA As CheckBox
    Friend WithEvents dataB As MiaData
    Friend WithEvents ann3B1 As ComboBox
    Friend WithEvents CBpB As CheckBox
    Friend WithEvents ann2B1 As ComboBox
    Friend WithEvents ann1B1 As ComboBox
    Friend WithEvents dataB1 As MiaData
    Friend WithEvents CBpA2 As CheckBox
    Friend WithEvents ann5A As ComboBox
    Friend WithEvents CBpB1 As CheckBox
    Friend WithEvents dataA As MiaData
    Friend WithEvents ann4A As ComboBox
    Friend WithEvents ann3A As ComboBox
    Friend WithEvents ann2A As ComboBox
    Friend WithEvents ann1A As ComboBox
    Friend WithEvents dataA2 As MiaData
    Friend WithEvents ann5A2 As ComboBox
    Friend WithEvents ann5A1 As ComboBox
    Friend WithEvents ann4A2 As ComboBox

End Class
