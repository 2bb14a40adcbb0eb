''' <summary>
''' Holds one record as two string properties, STUPEN and SLOVY, and one integer property, POCET,
''' each reading and writing its own private field directly with no validation, conversion or change
''' notification.
''' </summary>
Public Class ZavislostGrafData

    Private _STUPEN As String
    Public Property STUPEN() As String
        Get
            Return _STUPEN
        End Get
        Set(value As String)
            _STUPEN = value
        End Set
    End Property

    Private _SLOVY As String
    Public Property SLOVY() As String
        Get
            Return _SLOVY
        End Get
        Set(value As String)
            _SLOVY = value
        End Set
    End Property

    Private _POCET As Integer
    Public Property POCET() As Integer
        Get
            Return _POCET
        End Get
        Set(value As Integer)
            _POCET = value
        End Set
    End Property

End Class
