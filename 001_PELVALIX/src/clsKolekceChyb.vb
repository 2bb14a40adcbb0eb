''' <summary>
''' This exception wraps a list of errors of any type T. Its Message comes from ToString, which
''' reads each element's Message property through reflection and writes each one on its own line.
''' </summary>
Public Class clsKolekceChyb(Of T)
    Inherits Exception
    Public Property Exceptions As New List(Of T)
    Public Overrides ReadOnly Property Message As String
        Get
            Return ToString()
        End Get
    End Property
    Public Sub New()
        Exceptions = New List(Of T)
    End Sub
    Public Sub New(ByVal _Exception As T)
        Exceptions = New List(Of T)
        Exceptions.Add(_Exception)
    End Sub
    Public Sub New(ByVal _Exceptions As List(Of T))
        Me.Exceptions = _Exceptions
    End Sub
    Public Overrides Function ToString() As String
        Dim sb As New Text.StringBuilder()
        For Each _e In Exceptions
            sb.Append(_e.GetType().GetProperty("Message").GetValue(_e, Nothing)).Append(vbNewLine)
        Next
        Return sb.ToString()
    End Function
End Class
