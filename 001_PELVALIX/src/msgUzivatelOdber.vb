''' <summary>
''' Plain data holder with no behaviour; SEVERITY starts at 0, NOTIFIKACE at -1, and PRECTENO_KDY
''' may be Nothing.
''' </summary>
Class msgUzivatelOdber
    Public Property JMENO As String
    Public Property VYBRAN As Boolean
    Public Property SEVERITY As Integer = 0
    Public Property PRECTENO As Boolean
    Public Property PRECTENO_KDY As Date?
    Public Property NOTIFIKACE As Long = -1

End Class
