''' <summary>
''' Holds one row of a query result with the lowercase columns id, trasa, prajm and nazev, each
''' mapped by Name onto a capitalised property. It has the same four properties as
''' SpPS9DenniObedyKlientiResult, but here Prajm is VarChar(101) instead of NVarChar(36). Code that
''' moves values between the two classes must respect the shorter limit.
''' </summary>
Public Class SpPS9DenniObedyCivilistiResult
    
    Private _Id As System.Nullable(Of Integer)
    
    Private _Trasa As System.Nullable(Of Integer)
    
    Private _Prajm As System.String
    
    Private _Nazev As System.String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id.Equals(value) = false) Then
                Me._Id = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Trasa comes from an Int column and is Nothing when the query returns NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="trasa", Storage:="_Trasa", DbType:="Int")>  _
    Public Property Trasa() As System.Nullable(Of Integer)
        Get
            Return Me._Trasa
        End Get
        Set
            If (Me._Trasa.Equals(value) = false) Then
                Me._Trasa = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="VarChar(101)")>  _
    Public Property Prajm() As System.String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(50)")>  _
    Public Property Nazev() As System.String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
