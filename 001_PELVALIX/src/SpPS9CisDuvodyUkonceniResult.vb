' Holds one result row of five columns read through LINQ to SQL: an Int ID, a VarChar name and
' three Int columns. Each property is backed by the private field named in its Storage string,
' which LINQ to SQL fills directly. Each setter assigns only on a changed value.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisDuvodyUkonceniResult

    Private _ID As System.Nullable(Of Integer)

    Private _NáZev As String

    Private _PoužIto As System.Nullable(Of Integer)

    Private _Letos As System.Nullable(Of Integer)

    Private _Loni As System.Nullable(Of Integer)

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
    ''' VarChar(50) is a non-Unicode column, unlike the NVarChar(30) NáZev columns of the other
    ''' result classes here. Its text passes through the database code page before it reaches this
    ''' String.
    ''' </summary>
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
    ''' Name is needed because the column Použito differs from the property name PoužIto.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Použito", Storage:="_PoužIto", DbType:="Int")>
    Public Property PoužIto() As System.Nullable(Of Integer)
        Get
            Return Me._PoužIto
        End Get
        Set
            If (Me._PoužIto.Equals(value) = False) Then
                Me._PoužIto = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Letos and Loni carry no Name, so the columns in the result must be called the same as the
    ''' properties. A mismatch leaves the field Nothing rather than raising an error.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Letos", DbType:="Int")>
    Public Property Letos() As System.Nullable(Of Integer)
        Get
            Return Me._Letos
        End Get
        Set
            If (Me._Letos.Equals(value) = False) Then
                Me._Letos = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Loni", DbType:="Int")>
    Public Property Loni() As System.Nullable(Of Integer)
        Get
            Return Me._Loni
        End Get
        Set
            If (Me._Loni.Equals(value) = False) Then
                Me._Loni = value
            End If
        End Set
    End Property
End Class
