Public Class SpPs9SeznamKontrolResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Datum As String
    
    Private _ČAsOd As String
    
    Private _ČAsDo As String
    
    Private _Provedl As String
    
    Private _VěC As String
    
    Private _DULEZITOST As System.Nullable(Of Integer)
    
    Private _DůLežItost As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="VarChar(30)")>  _
    Public Property Datum() As String
        Get
            Return Me._Datum
        End Get
        Set
            If (String.Equals(Me._Datum, value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čas od", Storage:="_ČAsOd", DbType:="VarChar(5)")>  _
    Public Property ČAsOd() As String
        Get
            Return Me._ČAsOd
        End Get
        Set
            If (String.Equals(Me._ČAsOd, value) = false) Then
                Me._ČAsOd = value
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
End Class
