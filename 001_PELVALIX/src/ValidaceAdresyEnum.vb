''' <summary>
''' Stavy validace adresy
''' </summary>
Public Enum ValidaceAdresyEnum
    ''' <summary>
    ''' Valid
    ''' </summary>
    VALID

    ''' <summary>
    ''' Invalid
    ''' </summary>
    INVALID

    ''' <summary>
    ''' Neexistuje GPS lokace
    ''' </summary>
    NO_GPS
End Enum
