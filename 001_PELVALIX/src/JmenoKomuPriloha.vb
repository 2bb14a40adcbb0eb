''' <summary>
''' Value type of three public String fields, copied whole on assignment.
''' </summary>
Public Structure JmenoKomuPriloha
    Public JMENO As String
    Public KOMU As String
    Public PRILOHA As String

End Structure
