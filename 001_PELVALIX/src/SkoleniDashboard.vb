''' <summary>
''' Holds an integer ID, a DateTime and three strings in properties backed by private fields. Unlike
''' the mapped entities, it carries no table mapping, validation or change notification. Each setter
''' stores its value unchanged, so Nothing strings and default dates pass through as given.
''' </summary>
Public Class SkoleniDashboard

    Private _ID As Integer
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            _ID = value
        End Set
    End Property

    Private _datum As DateTime
    Public Property datum() As DateTime
        Get
            Return _datum
        End Get
        Set(value As DateTime)
            _datum = value
        End Set
    End Property

    Private _dbguid As String
    Public Property dbguid() As String
        Get
            Return _dbguid
        End Get
        Set(value As String)
            _dbguid = value
        End Set
    End Property

    Private _ico As String
    Public Property ico() As String
        Get
            Return _ico
        End Get
        Set(value As String)
            _ico = value
        End Set
    End Property

    Private _poznamka As String
    Public Property poznamka() As String
        Get
            Return _poznamka
        End Get
        Set(value As String)
            _poznamka = value
        End Set
    End Property


End Class
