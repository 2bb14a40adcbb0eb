''' <summary>
''' Friend enum of three members, visible only inside this assembly.
''' </summary>
Friend Enum KonzoleTextTyp
    NORMAL
    SYSTEM
    CHYBA
End Enum
