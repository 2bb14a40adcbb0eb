' Represents one row of a query result as a LINQ to SQL result object with an ID, a name column,
' and Ulice, PSČ and Město address columns. Each ColumnAttribute names a private field as Storage,
' so values go straight into the fields, and Name is given where the returned column name differs
' from the member name.
Imports System.Data.Linq.Mapping
Public Class SpPS9BeginPracovnikResult
    Private _ID As Global.System.Nullable(Of Integer)

    Private _PříJmeníAJméNo As String

    Private _Ulice As String

    Private _PSČ As String

    Private _MěSto As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name gives the column exactly as returned, with spaces that a VB identifier cannot hold;
    ''' without it LINQ to SQL would look for a column named after the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(36)")>
    Public Property PříJmeníAJméNo As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PříJmeníAJméNo, value) = False) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>
    Public Property Ulice As String
        Get
            Return Me._Ulice
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Ulice, value) = False) Then
                Me._Ulice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is needed because the member name already equals the column name; NVarChar(5) is
    ''' metadata only, and longer strings set from code are kept whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSČ", DbType:="NVarChar(5)")>
    Public Property PSČ As String
        Get
            Return Me._PSČ
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSČ, value) = False) Then
                Me._PSČ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name is given because the column spelling differs from the member name in letter case.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>
    Public Property MěSto As String
        Get
            Return Me._MěSto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MěSto, value) = False) Then
                Me._MěSto = value
            End If
        End Set
    End Property
End Class
