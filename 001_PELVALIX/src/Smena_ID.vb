''' <summary>
''' Pairs an integer ID with a TYP string as a key, matching only when both fields are equal.
''' </summary>
Friend Class SMENA_ID
    Implements IEquatable(Of SMENA_ID)

    Public ID As Integer
    Public TYP As String


    Public Sub New(ID As Integer, TYP As String)
        Me.ID = ID
        Me.TYP = TYP
    End Sub

    Public Overloads Function Equals(other As SMENA_ID) As Boolean Implements IEquatable(Of SMENA_ID).Equals
        If Me.ID = other.ID AndAlso Me.TYP = other.TYP Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Overrides Function GetHashCode() As Integer
        ' Equal ID and TYP give equal part hashes, so equal keys get equal XOR results.
        Return Me.ID.GetHashCode Xor Me.TYP.GetHashCode
    End Function

End Class
