Partial Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    Friend WithEvents ann4B As System.Windows.Forms.ComboBox
    Friend WithEvents ann1C As System.Windows.Forms.ComboBox
    Friend WithEvents ann3C1 As System.Windows.Forms.ComboBox
    Friend WithEvents dataC As MiaData
    Friend WithEvents ann5B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann2C1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3B As System.Windows.Forms.ComboBox
    Friend WithEvents ann1C1 As System.Windows.Forms.ComboBox
    Friend WithEvents dataC1 As MiaData
    Friend WithEvents CBpC1 As System.Windows.Forms.CheckBox
    Friend WithEvents ann2B As System.Windows.Forms.ComboBox
    Friend WithEvents ann4B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1B As System.Windows.Forms.ComboBox
    Friend WithEvents CBpA As System.Windows.Forms.CheckBox
    Friend WithEvents dataB As MiaData
    Friend WithEvents ann3B1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBpB As System.Windows.Forms.CheckBox
    Friend WithEvents ann2B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1B1 As System.Windows.Forms.ComboBox
    Friend WithEvents dataB1 As MiaData
    Friend WithEvents CBpA2 As System.Windows.Forms.CheckBox
    Friend WithEvents ann5A As System.Windows.Forms.ComboBox
    Friend WithEvents CBpB1 As System.Windows.Forms.CheckBox
    Friend WithEvents dataA As MiaData
    Friend WithEvents ann4A As System.Windows.Forms.ComboBox
    Friend WithEvents ann3A As System.Windows.Forms.ComboBox
    Friend WithEvents ann2A As System.Windows.Forms.ComboBox
    Friend WithEvents ann1A As System.Windows.Forms.ComboBox
    Friend WithEvents dataA2 As MiaData
    Friend WithEvents ann5A2 As System.Windows.Forms.ComboBox
    Friend WithEvents ann5A1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann4A2 As System.Windows.Forms.ComboBox
    Friend WithEvents ann3A2 As System.Windows.Forms.ComboBox
    Friend WithEvents ann4A1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann2A2 As System.Windows.Forms.ComboBox
    Friend WithEvents ann5AM As System.Windows.Forms.ComboBox
    Friend WithEvents ann3A1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann4AM As System.Windows.Forms.ComboBox
    Friend WithEvents ann2A1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1A1 As System.Windows.Forms.ComboBox

End Class
