''' <summary>
''' Holds one row of a query result with an ID, a name, a record count and a Money balance. It
''' follows the same field-backed pattern as SpPS9CisPohyblivostResult and computes none of the
''' values itself.
''' </summary>
Public Class SpPS9CisPokladnyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As System.String
    
    Private _ZáZnamů As System.Nullable(Of Integer)
    
    Private _StavPokladny As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(50) is a non-Unicode SQL type, unlike the NVarChar name column of
    ''' SpPS9CisPohyblivostResult. Which characters survive into this String depends on the column's
    ''' collation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(50)")>  _
    Public Property NáZev() As System.String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Záznamů", Storage:="_ZáZnamů", DbType:="Int")>  _
    Public Property ZáZnamů() As System.Nullable(Of Integer)
        Get
            Return Me._ZáZnamů
        End Get
        Set
            If (Me._ZáZnamů.Equals(value) = false) Then
                Me._ZáZnamů = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Stav pokladny", Storage:="_StavPokladny", DbType:="Money")>  _
    Public Property StavPokladny() As System.Nullable(Of Decimal)
        Get
            Return Me._StavPokladny
        End Get
        Set
            ' Decimal equality ignores scale. With 1200.5000 stored, assigning 1200.5 compares
            ' equal, so the field keeps the four-place value that came from the Money column.
            If (Me._StavPokladny.Equals(value) = false) Then
                Me._StavPokladny = value
            End If
        End Set
    End Property
End Class
