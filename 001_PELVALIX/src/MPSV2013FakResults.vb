''' <summary>
''' Two small row shapes that LINQ to SQL can fill from a result set: one holds only a nazev text
''' column, the other a nullable ID plus nazev. During materialization each value goes straight into
''' the private field named by Storage, so the setters run only when code assigns a property.
''' </summary>
Public Class SpMPSV2013FakVolneResult
    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
Public Class SpMPSV2013FakVazaneResult
    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This nazev mapping is NVarChar(128), while the class above maps nazev as VarChar(150), so
    ''' the two shapes describe different source columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
