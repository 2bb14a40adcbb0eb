' Maps rows of dbo.VersionTracking4 to objects with the same three columns and rules as
' VersionTracking: an identity ID, a nullable SmallInt Verze and a nullable DateTime Datum.
' Setters assign only a value that differs from the current one and raise no events. Without an
' IsPrimaryKey member, LINQ to SQL reads these rows but will not insert, update or delete them.
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VersionTracking4")> _
Public Class VersionTracking4
    
    Private _ID As Integer
    
    Private _Verze As System.Nullable(Of Short)
    
    Private _Datum As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' ID is flagged IsDbGenerated with AutoSync.Always but is not a key, so it identifies nothing
    ''' to the DataContext; an object not read from the database holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Verze", DbType:="SmallInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Verze() As System.Nullable(Of Short)
        Get
            Return Me._Verze
        End Get
        Set
            ' For example, with _Verze holding 2 and value Nothing, Equals returns False and the
            ' field becomes Nothing; 2 over 2 skips the assignment.
            If (Me._Verze.Equals(value) = false) Then
                Me._Verze = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            ' Date comparison inside Equals uses ticks and ignores DateTimeKind, so the same
            ' instant with a different Kind counts as unchanged.
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
End Class
