''' <summary>
''' Holds one worker's row, with an active flag that starts False and an optional personal number
''' and colour.
''' </summary>
Public Class VybranyPracovnik
    Public Property AKTIVNI As Boolean = False

    Public Property ID As Integer
    Public Property Pracovnik As String
    Public Property Status As String
    Public Property OsobniCislo As Integer?
    Public Property BARVA As Integer?
End Class
