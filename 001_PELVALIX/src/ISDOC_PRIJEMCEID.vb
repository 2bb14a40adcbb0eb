''' <summary>
''' Enum with explicit values 0 to 4; NIC is 0, so an uninitialized variable holds NIC.
''' </summary>
Public Enum ISDOC_PRIJEMCEID
    NIC = 0
    PRIJMENI_ULICE = 1
    OSCIS = 2
    RC = 3
    ID = 4
End Enum
