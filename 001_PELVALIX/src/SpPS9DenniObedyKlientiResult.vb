''' <summary>
''' Holds one row of a query result with the same four lowercase-named columns as
''' SpPS9DenniObedyCivilistiResult, mapped by Name onto capitalised properties. Prajm here is
''' Unicode NVarChar(36), so it can carry characters that a VarChar column cannot. Values are loaded
''' into the Storage fields, and only assignments made in code pass through the change-checked
''' setters.
''' </summary>
Public Class SpPS9DenniObedyKlientiResult
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As System.String
        Get
            Return Me._Prajm
        End Get
        Set
            ' String.Equals is ordinal, so a Prajm that differs only in case or accents counts as
            ' a change and is stored.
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
