' Maps the view dbo.vwInterval to objects whose properties use mixed-case names while the database
' columns are lowercase. Each ColumnAttribute's Name gives the column, and Storage gives the field
' that LINQ to SQL writes directly. Apart from Id, all columns are nullable and arrive as Nothing
' when NULL. Setters compare via = or Nullable.Equals and assign only on change, raising no
' events. With no IsPrimaryKey member, the type is read-only for a DataContext.
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwInterval")> _
Public Class VwInterval
    
    Private _Id As Integer
    
    Private _Klient As System.Nullable(Of Integer)
    
    Private _Dzahajeni As System.Nullable(Of Date)
    
    Private _Dukonceni As System.Nullable(Of Date)
    
    Private _Typ As System.Nullable(Of Byte)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Name:="id" is what ties the property Id to the column id; without it, the column name would
    ''' follow the property name Id. IDENTITY in DbType does not make ID generated or a key here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            If ((Me._Id = value)  _
                = false) Then
                Me._Id = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Klient is Nullable(Of Integer), so a row without a client value yields Nothing, and
    ''' comparisons must handle that case before using Value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Klient() As System.Nullable(Of Integer)
        Get
            Return Me._Klient
        End Get
        Set
            If (Me._Klient.Equals(value) = false) Then
                Me._Klient = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing in the mapping orders Dzahajeni before Dukonceni. Either one may be Nothing, so code
    ''' comparing the two needs HasValue checks first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dzahajeni", Storage:="_Dzahajeni", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Dzahajeni() As System.Nullable(Of Date)
        Get
            Return Me._Dzahajeni
        End Get
        Set
            If (Me._Dzahajeni.Equals(value) = false) Then
                Me._Dzahajeni = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dukonceni", Storage:="_Dukonceni", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Dukonceni() As System.Nullable(Of Date)
        Get
            Return Me._Dukonceni
        End Get
        Set
            If (Me._Dukonceni.Equals(value) = false) Then
                Me._Dukonceni = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, with a range of 0 to 255, and Nullable(Of Byte) lets a NULL typ arrive
    ''' as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property Typ() As System.Nullable(Of Byte)
        Get
            Return Me._Typ
        End Get
        Set
            If (Me._Typ.Equals(value) = false) Then
                Me._Typ = value
            End If
        End Set
    End Property
End Class
