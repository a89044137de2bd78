Partial Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    Public WithEvents Loce As MyTextBox
    Public WithEvents SiglaEst As MyTextBox
    Public WithEvents Locn As MyTextBox
    Public WithEvents Cittadi As MyTextBox
    Public WithEvents Nom As MyTextBox
    Public WithEvents cog As MyTextBox
    Friend WithEvents Label42 As Label
    Public WithEvents PROVR As ComboBox
    Friend WithEvents Label20 As Label
    Public WithEvents STAEST As ComboBox
    Public WithEvents PROVN As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Abilitaz As GroupBox
    Friend WithEvents PanAbilit As Panel

    Friend WithEvents dataAM As MiaData
    Friend WithEvents ann5DE As ComboBox
    Friend WithEvents ann4DE As ComboBox
    Friend WithEvents ann5D1E As ComboBox
    Friend WithEvents ann3DE As ComboBox
    Friend WithEvents ann2DE As ComboBox
    Friend WithEvents ann4D1E As ComboBox
    Friend WithEvents ann1DE As ComboBox

    Friend WithEvents dataDE As MiaData
    Friend WithEvents ann5CE As ComboBox
    Friend WithEvents CBpDE As CheckBox
    Friend WithEvents ann3D1E As ComboBox
    Friend WithEvents ann2D1E As ComboBox
    Friend WithEvents ann4CE As ComboBox
    Friend WithEvents ann1D1E As ComboBox

    Friend WithEvents dataD1E As MiaData
    Friend WithEvents ann5C1E As ComboBox
    Friend WithEvents CBpD1E As CheckBox
    Friend WithEvents ann3CE As ComboBox
End Class
