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

    ''' <summary>
    ''' Adresa existuje (totéž co VALID)
    ''' </summary>
    ADRESA_OK = VALID
End Enum
