''' <summary>
''' Instances are equal when KLIENT, MESIC and ROK all match, so each object stands for one client
''' in one month of one year.
''' </summary>
Friend Class MESIC_KLIENT : Implements IEquatable(Of MESIC_KLIENT)
  Public MESIC As Integer
  Public ROK As Short
  Public KLIENT As Integer

  Public Overloads Function Equals(ByVal other As MESIC_KLIENT) As Boolean Implements System.IEquatable(Of MESIC_KLIENT).Equals
    If Me.KLIENT = other.KLIENT AndAlso Me.MESIC = other.MESIC AndAlso Me.ROK = other.ROK Then
      Return True
    Else
      Return False
    End If
  End Function
End Class
