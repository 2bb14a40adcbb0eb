''' <summary>
''' Holds a link's display text and target, both fixed when it is constructed, together with a
''' visited flag that stays writable afterwards. The flag's setter only stores a new value when it
''' differs from the one already held.
''' </summary>
Friend Class LinkBlock
    Private _linkText As String
    Private _link As String
    Private _isVisitedLink As Boolean

    Public Sub New(ByVal linkText As String, ByVal link As String, ByVal isVisitedLink As Boolean)
        _linkText = linkText
        _link = link
        _isVisitedLink = isVisitedLink
    End Sub

    Public ReadOnly Property LinkText() As String
        Get
            Return _linkText
        End Get
    End Property

    Public ReadOnly Property Link() As String
        Get
            Return _link
        End Get
    End Property

    Public Property IsVisitedLink() As Boolean
        Get
            Return _isVisitedLink
        End Get
        Set(ByVal value As Boolean)
            If _isVisitedLink <> value Then
                _isVisitedLink = value
            End If
        End Set
    End Property

End Class
