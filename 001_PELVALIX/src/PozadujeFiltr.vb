''' <summary>
''' Five-member enum; Zadny is 0, the default for a new variable.
''' </summary>
Public Enum PozadujeFiltr
    Zadny
    TextBox
    ComboBox
    ComboBoxString
    ComboBoxImage
End Enum
