''' <summary>
''' Token types produced by clsParser: plain words and comments, quoted string literals, line breaks
''' stored as CRLF, and GO batch separators, each keeping its text so the batches can be rebuilt.
''' </summary>
Class Lexem
    Public text As String
    Public Sub New(ByVal text As String)
        Me.text = text
    End Sub
End Class
Class LexemQuote
    Inherits Lexem
    Public Sub New(ByVal text As String)
        MyBase.New(text)
    End Sub
End Class
Class LexemCommand
    Inherits Lexem
    Public Sub New(ByVal text As String)
        MyBase.New(text)
    End Sub
End Class
Class LexemNewLine
    Inherits Lexem
    Public Sub New()
        MyBase.New(vbCrLf)
    End Sub
End Class
Class LexemGo
    Inherits Lexem
    Public Sub New()
        MyBase.New("GO")
    End Sub
End Class
