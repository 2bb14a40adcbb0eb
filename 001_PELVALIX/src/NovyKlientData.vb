''' <summary>
''' Plain data holder with no logic of its own; the first flag starts True, the other two start
''' False, and NAROZEN may stay empty.
''' </summary>
Class NovyKlientData
    Public Property PRIMO_ZADAT As Boolean = True
    Public Property Z_KNIHY_SETRENI As Boolean = False
    Public Property Z_KNIHY_DPS As Boolean = False
    Public Property OKRSEK As Integer
    Public Property JMENO As String
    Public Property PRIJMENI As String
    Public Property RODNECISLO As String
    Public Property NAROZEN As Date?
End Class
