Public Class SpPs9SeznamKontrol2015Result
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Datum As System.Nullable(Of Date)
    
    Private _ČAsDo As String
    
    Private _Provedl As String
    
    Private _VěC As String
    
    Private _DULEZITOST As System.Nullable(Of Integer)
    
    Private _DůLežItost As String
    
    Private _Skupina1 As String
    
    Private _Skupina2 As String
    
    Private _Dokumenty As System.Nullable(Of Integer)
    
    Private _ZAMEK As System.Nullable(Of Boolean)
    
    Private _PRECTENO As System.Nullable(Of Boolean)
    
    Private _ODBER_ID As System.Nullable(Of Integer)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čas do", Storage:="_ČAsDo", DbType:="VarChar(5)")>  _
    Public Property ČAsDo() As String
        Get
            Return Me._ČAsDo
        End Get
        Set
            If (String.Equals(Me._ČAsDo, value) = false) Then
                Me._ČAsDo = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Provedl", DbType:="VarChar(35)")>  _
    Public Property Provedl() As String
        Get
            Return Me._Provedl
        End Get
        Set
            If (String.Equals(Me._Provedl, value) = false) Then
                Me._Provedl = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Věc", Storage:="_VěC", DbType:="VarChar(200)")>  _
    Public Property VěC() As String
        Get
            Return Me._VěC
        End Get
        Set
            If (String.Equals(Me._VěC, value) = false) Then
                Me._VěC = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DULEZITOST", DbType:="Int")>  _
    Public Property DULEZITOST() As System.Nullable(Of Integer)
        Get
            Return Me._DULEZITOST
        End Get
        Set
            If (Me._DULEZITOST.Equals(value) = false) Then
                Me._DULEZITOST = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Důležitost", Storage:="_DůLežItost", DbType:="VarChar(16)")>  _
    Public Property DůLežItost() As String
        Get
            Return Me._DůLežItost
        End Get
        Set
            If (String.Equals(Me._DůLežItost, value) = false) Then
                Me._DůLežItost = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 1", Storage:="_Skupina1", DbType:="VarChar(50)")>  _
    Public Property Skupina1() As String
        Get
            Return Me._Skupina1
        End Get
        Set
            If (String.Equals(Me._Skupina1, value) = false) Then
                Me._Skupina1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 2", Storage:="_Skupina2", DbType:="VarChar(50)")>  _
    Public Property Skupina2() As String
        Get
            Return Me._Skupina2
        End Get
        Set
            If (String.Equals(Me._Skupina2, value) = false) Then
                Me._Skupina2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dokumenty", DbType:="Int")>  _
    Public Property Dokumenty() As System.Nullable(Of Integer)
        Get
            Return Me._Dokumenty
        End Get
        Set
            If (Me._Dokumenty.Equals(value) = false) Then
                Me._Dokumenty = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit")>  _
    Public Property ZAMEK() As System.Nullable(Of Boolean)
        Get
            Return Me._ZAMEK
        End Get
        Set
            If (Me._ZAMEK.Equals(value) = false) Then
                Me._ZAMEK = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit")>  _
    Public Property PRECTENO() As System.Nullable(Of Boolean)
        Get
            Return Me._PRECTENO
        End Get
        Set
            If (Me._PRECTENO.Equals(value) = false) Then
                Me._PRECTENO = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODBER_ID", DbType:="Int")>  _
    Public Property ODBER_ID() As System.Nullable(Of Integer)
        Get
            Return Me._ODBER_ID
        End Get
        Set
            If (Me._ODBER_ID.Equals(value) = false) Then
                Me._ODBER_ID = value
            End If
        End Set
    End Property
End Class
