''' <summary>
''' Holds one row of a query result with an ID, a VarChar(20) name, an Int count and four Money
''' amounts. Money columns arrive as nullable Decimal with four decimal places. The class compares,
''' totals and checks none of them, and LINQ to SQL fills the fields through Storage without calling
''' the setters.
''' </summary>
Public Class SpPS9CisSkupinyUkonuResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As System.String
    
    Private _ÚKonů As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Celk_čEtnostPéčE is typed Money, not Int like ÚKonů, so it can carry fractional values such
    ''' as 12.5000.
    ''' </summary>
    Private _Celk_čEtnostPéčE As System.Nullable(Of Decimal)
    
    Private _Celk_CenaPéčE As System.Nullable(Of Decimal)
    
    Private _LetošNíCenaPéčE As System.Nullable(Of Decimal)
    
    Private _LoňSkáCenaPéčE As System.Nullable(Of Decimal)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(20)")>  _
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
    
    ''' <summary>
    ''' ÚKonů is an Int count and is Nothing when the query returns NULL for it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkonů", Storage:="_ÚKonů", DbType:="Int")>  _
    Public Property ÚKonů() As System.Nullable(Of Integer)
        Get
            Return Me._ÚKonů
        End Get
        Set
            If (Me._ÚKonů.Equals(value) = false) Then
                Me._ÚKonů = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celk. četnost péče", Storage:="_Celk_čEtnostPéčE", DbType:="Money")>  _
    Public Property Celk_čEtnostPéčE() As System.Nullable(Of Decimal)
        Get
            Return Me._Celk_čEtnostPéčE
        End Get
        Set
            ' Decimal.Equals compares value, not scale. Assigning 12.5 while 12.5000 is stored
            ' skips the write, so the field keeps its Money scale.
            If (Me._Celk_čEtnostPéčE.Equals(value) = false) Then
                Me._Celk_čEtnostPéčE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celk. cena péče", Storage:="_Celk_CenaPéčE", DbType:="Money")>  _
    Public Property Celk_CenaPéčE() As System.Nullable(Of Decimal)
        Get
            Return Me._Celk_CenaPéčE
        End Get
        Set
            If (Me._Celk_CenaPéčE.Equals(value) = false) Then
                Me._Celk_CenaPéčE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Letošní cena péče", Storage:="_LetošNíCenaPéčE", DbType:="Money")>  _
    Public Property LetošNíCenaPéčE() As System.Nullable(Of Decimal)
        Get
            Return Me._LetošNíCenaPéčE
        End Get
        Set
            ' LetošNíCenaPéčE and LoňSkáCenaPéčE are independent columns. Any difference or ratio
            ' between them has to be computed by the caller.
            If (Me._LetošNíCenaPéčE.Equals(value) = false) Then
                Me._LetošNíCenaPéčE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Loňská cena péče", Storage:="_LoňSkáCenaPéčE", DbType:="Money")>  _
    Public Property LoňSkáCenaPéčE() As System.Nullable(Of Decimal)
        Get
            Return Me._LoňSkáCenaPéčE
        End Get
        Set
            If (Me._LoňSkáCenaPéčE.Equals(value) = false) Then
                Me._LoňSkáCenaPéčE = value
            End If
        End Set
    End Property
End Class
