Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    Friend WithEvents ann5C As ComboBox
    Friend WithEvents ann1D1 As ComboBox
    Friend WithEvents ann5B As ComboBox
    Friend WithEvents dataD1 As MiaData
    Friend WithEvents ann4C As ComboBox
    Friend WithEvents ann5C1 As ComboBox
    Friend WithEvents ann3C As ComboBox
    Friend WithEvents ann2C As ComboBox
    Friend WithEvents ann4C1 As ComboBox
    Friend WithEvents ann4B As ComboBox
    Friend WithEvents ann1C As ComboBox
    Friend WithEvents ann3C1 As ComboBox
    Friend WithEvents dataC As MiaData
    Friend WithEvents ann5B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann2C1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3B As System.Windows.Forms.ComboBox
    Friend WithEvents ann1C1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBrC1 As System.Windows.Forms.CheckBox
    Friend WithEvents dataC1 As MiaData
    Friend WithEvents CBpC1 As System.Windows.Forms.CheckBox
    Friend WithEvents ann2B As System.Windows.Forms.ComboBox
    Friend WithEvents ann4B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1B As System.Windows.Forms.ComboBox
    Friend WithEvents CBpA As System.Windows.Forms.CheckBox
    Friend WithEvents dataB As MiaData
    Friend WithEvents ann3B1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBrB As System.Windows.Forms.CheckBox
    Friend WithEvents CBrA As System.Windows.Forms.CheckBox
    Friend WithEvents CBpB As System.Windows.Forms.CheckBox
    Friend WithEvents ann2B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1B1 As System.Windows.Forms.ComboBox
    Friend WithEvents dataB1 As MiaData
    Friend WithEvents CBpA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CBrB1 As System.Windows.Forms.CheckBox
End Class
