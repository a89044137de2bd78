Partial Class iscrAltro
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    Friend WithEvents dataC1 As GarbeTo.MiaData
    Friend WithEvents CBpC1 As System.Windows.Forms.CheckBox
    Friend WithEvents ann2B As System.Windows.Forms.ComboBox
    Friend WithEvents ann4B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1B As System.Windows.Forms.ComboBox
    Friend WithEvents CBpA As System.Windows.Forms.CheckBox
    Friend WithEvents dataB As GarbeTo.MiaData
    Friend WithEvents ann3B1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBpB As System.Windows.Forms.CheckBox
    Friend WithEvents ann2B1 As System.Windows.Forms.ComboBox
    Friend WithEvents ann1B1 As System.Windows.Forms.ComboBox
    Friend WithEvents dataB1 As GarbeTo.MiaData
    Friend WithEvents CBpA2 As System.Windows.Forms.CheckBox
    Friend WithEvents ann5A As System.Windows.Forms.ComboBox
    Friend WithEvents CBpB1 As System.Windows.Forms.CheckBox
    Friend WithEvents dataA As GarbeTo.MiaData
    Friend WithEvents ann4A As System.Windows.Forms.ComboBox
    Friend WithEvents ann3A As System.Windows.Forms.ComboBox
    Friend WithEvents ann2A As System.Windows.Forms.ComboBox
    Friend WithEvents ann1A As System.Windows.Forms.ComboBox
    Friend WithEvents dataA2 As GarbeTo.MiaData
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
    Friend WithEvents ann1A2 As System.Windows.Forms.ComboBox
    Friend WithEvents dataA1 As GarbeTo.MiaData
    Friend WithEvents ann3AM As System.Windows.Forms.ComboBox
    Friend WithEvents CBpA1 As System.Windows.Forms.CheckBox
    Friend WithEvents ann2AM As System.Windows.Forms.ComboBox
    Friend WithEvents CBpAM As System.Windows.Forms.CheckBox
    Friend WithEvents ann1AM As System.Windows.Forms.ComboBox
    Friend WithEvents PanArchivio As System.Windows.Forms.Panel
    Friend WithEvents PanPermesso As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents emissP As GarbeTo.MiaData
    Friend WithEvents emissM As GarbeTo.MiaData
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
#End Region

End Class
