''' <summary>
''' Web client whose requests time out after a configurable number of milliseconds, five seconds
''' unless changed, and whose relative addresses resolve against the address passed to the
''' constructor.
''' </summary>
Public Class ExtendedWebClient
    Inherits System.Net.WebClient
    Private m_timeout As Int32 = 5000
    Public Property Timeout() As Int32
        Get
            Return m_timeout
        End Get
        Set(ByVal value As Int32)
            m_timeout = value
        End Set
    End Property
    Public Sub New(ByVal address As Uri)
        MyBase.New()
        GetWebRequest(address)
        Me.BaseAddress = address.ToString()
    End Sub
    Protected Overrides Function GetWebRequest(ByVal address As System.Uri) As System.Net.WebRequest
        Dim request As System.Net.WebRequest = MyBase.GetWebRequest(address)
        ' The timeout is applied to each request as it is created, so changing Timeout affects
        ' later downloads.
        request.Timeout = m_timeout
        Return request
    End Function
End Class
