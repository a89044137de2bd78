Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    Friend WithEvents CBpDE As CheckBox
    Friend WithEvents CBrD1E As CheckBox
    Friend WithEvents CBpD1E As CheckBox
    Friend WithEvents CBrBE As CheckBox
    Friend WithEvents CBrCE As CheckBox
    Friend WithEvents CBeBE As CheckBox
    Friend WithEvents CBpCE As CheckBox
    Friend WithEvents CBpBE As CheckBox
    Friend WithEvents CBpD As CheckBox
    Friend WithEvents CBrC1E As CheckBox
    Friend WithEvents CBpC1E As CheckBox
    Friend WithEvents CBrD As CheckBox
    Friend WithEvents CBeD As CheckBox
    Friend WithEvents CBrD1 As CheckBox
    Friend WithEvents CBeD1 As CheckBox
    Friend WithEvents CBpD1 As CheckBox
    Friend WithEvents CBrC As CheckBox
    Friend WithEvents CBeC As CheckBox
    Friend WithEvents CBpC As CheckBox
    Friend WithEvents CBeC1 As CheckBox
    Friend WithEvents CBeB As CheckBox
    Friend WithEvents CBrC1 As CheckBox
    Friend WithEvents CBeB1 As CheckBox
    Friend WithEvents CBpC1 As CheckBox
    Friend WithEvents CBpA As CheckBox
    Friend WithEvents CBrB As CheckBox
    Friend WithEvents CBrA As CheckBox
    Friend WithEvents CBpB As CheckBox
    Friend WithEvents CBeA As CheckBox
    Friend WithEvents CBpA2 As CheckBox
    Friend WithEvents CBrB1 As CheckBox
    Friend WithEvents CBpB1 As CheckBox
    Friend WithEvents CBrA2 As CheckBox
    Friend WithEvents CBeA2 As CheckBox
    Friend WithEvents CBeA1 As CheckBox
    Friend WithEvents CBeAM As CheckBox
    Friend WithEvents CBrA1 As CheckBox
End Class
