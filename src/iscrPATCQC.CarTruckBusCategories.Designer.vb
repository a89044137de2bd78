Partial Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    Friend WithEvents CBpBE As CheckBox
    Friend WithEvents ann2C1E As ComboBox
    Friend WithEvents CBpD As CheckBox
    Friend WithEvents ann1C1E As ComboBox
    Friend WithEvents CBpC1E As CheckBox
    Friend WithEvents ann5BE As ComboBox
    Friend WithEvents dataC1E As MiaData
    Friend WithEvents ann4BE As ComboBox
    Friend WithEvents ann3BE As ComboBox
    Friend WithEvents ann2BE As ComboBox
    Friend WithEvents ann5D As ComboBox
    Friend WithEvents ann1BE As ComboBox
    Friend WithEvents dataBE As MiaData
    Friend WithEvents ann4D As ComboBox
    Friend WithEvents ann3D As ComboBox
    Friend WithEvents CBpD1 As CheckBox
    Friend WithEvents ann2D As ComboBox
    Friend WithEvents ann5D1 As ComboBox
    Friend WithEvents ann1D As ComboBox
    Friend WithEvents dataD As MiaData
    Friend WithEvents ann4D1 As ComboBox
    Friend WithEvents ann3D1 As ComboBox
    Friend WithEvents CBpC As CheckBox
    Friend WithEvents ann2D1 As ComboBox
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
    Friend WithEvents ann5B1 As ComboBox
    Friend WithEvents ann2C1 As ComboBox
End Class
