' Holds three numeric fields, MESIC, ROK and PECOVATELKA, and compares instances by value, so two
' instances count as equal only when all three fields match.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Friend Class MESIC_PECOVATELKA
    Implements IEquatable(Of MESIC_PECOVATELKA)
    Public MESIC As Integer
    Public ROK As Int16
    Public PECOVATELKA As Integer

    ''' <summary>
    ''' Argument other must not be Nothing, since its fields are read directly.
    ''' </summary>
    Public Overloads Function Equals(ByVal other As MESIC_PECOVATELKA) As Boolean Implements IEquatable(Of MESIC_PECOVATELKA).Equals
        If Me.PECOVATELKA = other.PECOVATELKA AndAlso Me.MESIC = other.MESIC AndAlso Me.ROK = other.ROK Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
