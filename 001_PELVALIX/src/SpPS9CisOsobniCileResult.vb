' Holds one result row of three columns read through LINQ to SQL: the Int ID, the VarChar(50)
' NáZev and the much longer VarChar(2500) ZněNíCíLe. Each property is backed by the field named in
' its Storage string. The setters use an ordinal string or Nullable comparison and assign only on
' a difference.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisOsobniCileResult

    Private _ID As System.Nullable(Of Integer)

    Private _NáZev As String

    Private _ZněNíCíLe As String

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(50)")>
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = False) Then
                Me._NáZev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(2500) allows far longer text than the name column. Display code that shows it needs
    ''' to handle text of that length, or Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Znění cíle", Storage:="_ZněNíCíLe", DbType:="VarChar(2500)")>
    Public Property ZněNíCíLe() As String
        Get
            Return Me._ZněNíCíLe
        End Get
        Set
            ' The ordinal comparison runs over the whole string, so even one changed character at
            ' the end counts as a new value and is stored.
            If (String.Equals(Me._ZněNíCíLe, value) = False) Then
                Me._ZněNíCíLe = value
            End If
        End Set
    End Property
End Class
