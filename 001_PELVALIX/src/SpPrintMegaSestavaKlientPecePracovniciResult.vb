''' <summary>
''' Carries one row of a LINQ to SQL query result pairing the NVarChar(36) text PRACOVNIK with the
''' nullable integer POCET.
''' </summary>
Public Class SpPrintMegaSestavaKlientPecePracovniciResult

    Private _PRACOVNIK As String

    ''' <summary>
    ''' Integer here, whereas POCET in SpPrintMegaSestavaKlientPeceResult is a Money Decimal, so the
    ''' two need a conversion to be exchanged.
    ''' </summary>
    Private _POCET As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)")>
    Public Property PRACOVNIK() As String
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As String)
            ' A change in letter case alone is stored.
            If (String.Equals(Me._PRACOVNIK, value) = false) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>
    Public Property POCET() As System.Nullable(Of Integer)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
End Class
