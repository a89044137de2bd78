Partial Class iscrAltro
    Inherits System.Windows.Forms.Form

    Friend WithEvents dataCE As MiaData
    Friend WithEvents CBpCE As System.Windows.Forms.CheckBox
    Friend WithEvents ann3C1E As System.Windows.Forms.ComboBox
    Friend WithEvents CBpBE As System.Windows.Forms.CheckBox
    Friend WithEvents ann2C1E As System.Windows.Forms.ComboBox
    Friend WithEvents CBpD As System.Windows.Forms.CheckBox
    Friend WithEvents ann1C1E As System.Windows.Forms.ComboBox
    Friend WithEvents CBpC1E As System.Windows.Forms.CheckBox
    Friend WithEvents ann5BE As System.Windows.Forms.ComboBox
    Friend WithEvents dataC1E As MiaData
    Friend WithEvents ann4BE As System.Windows.Forms.ComboBox
    Friend WithEvents ann3BE As System.Windows.Forms.ComboBox
    Friend WithEvents ann2BE As System.Windows.Forms.ComboBox
    Friend WithEvents ann5D As System.Windows.Forms.ComboBox
    Friend WithEvents ann1BE As System.Windows.Forms.ComboBox
    Friend WithEvents dataBE As MiaData
    Friend WithEvents ann4D As System.Windows.Forms.ComboBox
    Friend WithEvents ann3D As System.Windows.Forms.ComboBox
    Friend WithEvents CBpD1 As System.Windows.Forms.CheckBox
    Friend WithEvents ann2D As System.Windows.Forms.ComboBox
    Friend WithEvents ann5D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1D As System.Windows.Forms.ComboBox
    Friend WithEvents dataD As MiaData
    Friend WithEvents ann4D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3D1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBpC As System.Windows.Forms.CheckBox
    Friend WithEvents ann2D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann5C As System.Windows.Forms.ComboBox
    Friend WithEvents ann1D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann5B As System.Windows.Forms.ComboBox
    Friend WithEvents dataD1 As MiaData
    Friend WithEvents ann4C As System.Windows.Forms.ComboBox
    Friend WithEvents ann5C1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3C As System.Windows.Forms.ComboBox
    Friend WithEvents ann2C As System.Windows.Forms.ComboBox
    Friend WithEvents ann4C1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann4B As System.Windows.Forms.ComboBox
    Friend WithEvents ann1C As System.Windows.Forms.ComboBox
    Friend WithEvents ann3C1 As System.Windows.Forms.ComboBox
    Friend WithEvents dataC As MiaData
    Friend WithEvents ann5B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann2C1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3B As System.Windows.Forms.ComboBox
    Friend WithEvents ann1C1 As System.Windows.Forms.ComboBox
End Class
