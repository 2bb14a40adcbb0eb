''' <summary>
''' Contract requiring a read-write Nazev String and a clear method.
''' </summary>
Public Interface ObecnyFiltr
    Property Nazev As String
    Sub clear()
End Interface
