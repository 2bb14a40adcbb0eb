''' <summary>
''' Holds an integer ID and its text, and ToString returns only the text, so display controls show
''' it.
''' </summary>
Public Class clsProvedeni
    Public Property ID As Integer
    Public Property PROVEDENI As String

    Public Sub New(ByVal id As Integer, ByVal provedeni As String)
        Me.ID = id
        Me.PROVEDENI = provedeni
    End Sub

    Public Overrides Function ToString() As String
        Return PROVEDENI
    End Function
End Class
