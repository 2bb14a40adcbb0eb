''' <summary>
''' Three-member enum with implicit values 0 to 2; JEDNO_DATUM is the default.
''' </summary>
Public Enum MonthlyReportParamType
    JEDNO_DATUM
    DVA_DATUMY
    MESIC_A_ROK
End Enum
