''' <summary>
''' Holds a dictionary of validation errors and builds its message from the dictionary values alone,
''' one per line; a Nothing dictionary gives empty text.
''' </summary>
Public Class ValidacniException
    Inherits Exception
    Private ReadOnly chyby As Dictionary(Of String, String)

    Sub New(ByVal chyby As Dictionary(Of String, String))
        Me.chyby = chyby
    End Sub

    Public Overrides ReadOnly Property Message As String
        Get
            Return ToString()
        End Get
    End Property

    Public Overrides Function ToString() As String
        If chyby Is Nothing Then
            Return ""
        End If

        Dim sb = New System.Text.StringBuilder()
        For Each kvp In chyby
            ' Keys are ignored, and every value gets a trailing CRLF, so two entries "A" and "B"
            ' give "A\r\nB\r\n".
            sb.Append(kvp.Value).Append(vbCrLf)
        Next
        Return sb.ToString()
    End Function

End Class
