Partial Class iscrCorso
    Inherits System.Windows.Forms.Form

    Friend WithEvents ann4C1E As System.Windows.Forms.ComboBox
    Friend WithEvents ann1CE As System.Windows.Forms.ComboBox
    Friend WithEvents dataCE As GarbeTo.MiaData
    Friend WithEvents CBpCE As System.Windows.Forms.CheckBox
    Friend WithEvents ann3C1E As System.Windows.Forms.ComboBox
    Friend WithEvents CBpBE As System.Windows.Forms.CheckBox
    Friend WithEvents ann2C1E As System.Windows.Forms.ComboBox
    Friend WithEvents CBpD As System.Windows.Forms.CheckBox
    Friend WithEvents ann1C1E As System.Windows.Forms.ComboBox
    Friend WithEvents CBpC1E As System.Windows.Forms.CheckBox
    Friend WithEvents ann5BE As System.Windows.Forms.ComboBox
    Friend WithEvents dataC1E As GarbeTo.MiaData
    Friend WithEvents ann4BE As System.Windows.Forms.ComboBox
    Friend WithEvents ann3BE As System.Windows.Forms.ComboBox
    Friend WithEvents ann2BE As System.Windows.Forms.ComboBox
    Friend WithEvents ann5D As System.Windows.Forms.ComboBox
    Friend WithEvents ann1BE As System.Windows.Forms.ComboBox
    Friend WithEvents dataBE As GarbeTo.MiaData
    Friend WithEvents ann4D As System.Windows.Forms.ComboBox
    Friend WithEvents ann3D As System.Windows.Forms.ComboBox
    Friend WithEvents CBpD1 As System.Windows.Forms.CheckBox
    Friend WithEvents ann2D As System.Windows.Forms.ComboBox
    Friend WithEvents ann5D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1D As System.Windows.Forms.ComboBox
    Friend WithEvents dataD As GarbeTo.MiaData
    Friend WithEvents ann4D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3D1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBpC As System.Windows.Forms.CheckBox
    Friend WithEvents ann2D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann5C As System.Windows.Forms.ComboBox
    Friend WithEvents ann1D1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann5B As System.Windows.Forms.ComboBox
    Friend WithEvents dataD1 As GarbeTo.MiaData
    Friend WithEvents ann4C As System.Windows.Forms.ComboBox
    Friend WithEvents ann5C1 As System.Windows.Forms.ComboBox

End Class
