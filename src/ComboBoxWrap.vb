Namespace HortLaptopApp
    ''' <summary>Combo box of the payment forms (tributes list): a ComboBox.</summary>
    Public Class ComboBoxWrap
        Inherits ComboBox
    End Class
End Namespace
