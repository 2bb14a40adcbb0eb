''' <summary>
''' Three-member enum separating two text formats from Obrazek, with implicit values.
''' </summary>
Public Enum EnumInfoPanelFormat
    Text
    TextMultiline
    Obrazek
End Enum
