' Represents one row of a query result as a LINQ to SQL result object with an ID, PRAJM and ADRESA
' text, a Money-typed HODIN and a Bit-typed OK. Each Storage argument names the private field, so
' materialization fills the fields directly, and the guarded setters serve only code that changes
' a row afterwards.
Imports System.Data.Linq.Mapping
Public Class SpPS9BeginPece80HodinKlientiResult
    Private _ID As Global.System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ADRESA As String

    Private _HODIN As Global.System.Nullable(Of Decimal)

    Private _OK As Global.System.Nullable(Of Boolean)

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(40)")>
    Public Property ADRESA As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADRESA, value) = False) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places in SQL Server, but a Decimal set here from code is not
    ''' rounded to that scale.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="Money")>
    Public Property HODIN As Decimal?
        Get
            Return Me._HODIN
        End Get
        Set(ByVal value As Decimal?)
            If (Me._HODIN.Equals(value) = False) Then
                Me._HODIN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NULL Bit arrives as Nothing, so code testing OK has to handle three states, not just True
    ''' and False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OK", DbType:="Bit")>
    Public Property OK As Boolean?
        Get
            Return Me._OK
        End Get
        Set(ByVal value As Boolean?)
            If (Me._OK.Equals(value) = False) Then
                Me._OK = value
            End If
        End Set
    End Property
End Class
