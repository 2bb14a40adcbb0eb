''' <summary>
''' Plain holder pairing a KLIENT number and a DATUM date with a VS string.
''' </summary>
Public Class RADA_VS
    Public KLIENT As Integer
    Public DATUM As Date
    Public VS As String
End Class
