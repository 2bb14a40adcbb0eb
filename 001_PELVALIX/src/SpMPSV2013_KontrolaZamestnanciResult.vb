''' <summary>
''' A three-column row shape for LINQ to SQL with ID, PRAJM and OSCIS, all nullable. No property
''' carries a Name, so each member name is also the column name it binds to, and the private field
''' named by Storage receives the value during materialization.
''' </summary>
Public Class SpMPSV2013_KontrolaZamestnanciResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _OSCIS As System.Nullable(Of Integer)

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
    ''' Upper-case PRAJM is the column name here because Name is omitted, unlike the lower-case
    ''' prajm mapping in the other shapes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' Ordinal comparison: "x" over "X" stores, and Nothing over Nothing is skipped.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
End Class
