Public Class SpPS9SeznamKontaktuResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PříJmení As String
    
    Private _JméNo As String
    
    Private _Telefon As String
    
    Private _TypKontaktu As String
    
    Private _NáZevVztahu As String
    
    Private _JeVýChozí_ As String
    
    Private _ANONYM As System.Nullable(Of Boolean)
    
    Private _PSEUDO As System.Nullable(Of Boolean)
    
    Private _Informace As String
    
    Private _INFORMOVAT As System.Nullable(Of Boolean)
    
    Private _Heslo As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení", Storage:="_PříJmení", DbType:="NVarChar(20)")>  _
    Public Property PříJmení() As String
        Get
            Return Me._PříJmení
        End Get
        Set
            If (String.Equals(Me._PříJmení, value) = false) Then
                Me._PříJmení = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jméno", Storage:="_JméNo", DbType:="NVarChar(15)")>  _
    Public Property JméNo() As String
        Get
            Return Me._JméNo
        End Get
        Set
            If (String.Equals(Me._JméNo, value) = false) Then
                Me._JméNo = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Telefon", DbType:="NVarChar(30)")>  _
    Public Property Telefon() As String
        Get
            Return Me._Telefon
        End Get
        Set
            If (String.Equals(Me._Telefon, value) = false) Then
                Me._Telefon = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ kontaktu", Storage:="_TypKontaktu", DbType:="NVarChar(50)")>  _
    Public Property TypKontaktu() As String
        Get
            Return Me._TypKontaktu
        End Get
        Set
            If (String.Equals(Me._TypKontaktu, value) = false) Then
                Me._TypKontaktu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název vztahu", Storage:="_NáZevVztahu", DbType:="NVarChar(20)")>  _
    Public Property NáZevVztahu() As String
        Get
            Return Me._NáZevVztahu
        End Get
        Set
            If (String.Equals(Me._NáZevVztahu, value) = false) Then
                Me._NáZevVztahu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Je výchozí?", Storage:="_JeVýChozí_", DbType:="VarChar(3)")>  _
    Public Property JeVýChozí_() As String
        Get
            Return Me._JeVýChozí_
        End Get
        Set
            If (String.Equals(Me._JeVýChozí_, value) = false) Then
                Me._JeVýChozí_ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit")>  _
    Public Property ANONYM() As System.Nullable(Of Boolean)
        Get
            Return Me._ANONYM
        End Get
        Set
            If (Me._ANONYM.Equals(value) = false) Then
                Me._ANONYM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSEUDO", DbType:="Bit")>  _
    Public Property PSEUDO() As System.Nullable(Of Boolean)
        Get
            Return Me._PSEUDO
        End Get
        Set
            If (Me._PSEUDO.Equals(value) = false) Then
                Me._PSEUDO = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Informace", DbType:="VarChar(7)")>  _
    Public Property Informace() As String
        Get
            Return Me._Informace
        End Get
        Set
            If (String.Equals(Me._Informace, value) = false) Then
                Me._Informace = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INFORMOVAT", DbType:="Bit")>  _
    Public Property INFORMOVAT() As System.Nullable(Of Boolean)
        Get
            Return Me._INFORMOVAT
        End Get
        Set
            If (Me._INFORMOVAT.Equals(value) = false) Then
                Me._INFORMOVAT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Heslo", DbType:="VarChar(50)")>  _
    Public Property Heslo() As String
        Get
            Return Me._Heslo
        End Get
        Set
            If (String.Equals(Me._Heslo, value) = false) Then
                Me._Heslo = value
            End If
        End Set
    End Property
End Class
