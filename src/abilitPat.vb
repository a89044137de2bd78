''' <summary>A licence category code, for the forms that list the categories without their own copy.</summary>
Public Structure abilitPat
    Dim codab As Integer
End Structure
