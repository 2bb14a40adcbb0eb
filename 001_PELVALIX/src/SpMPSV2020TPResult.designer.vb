Option Strict Off
Option Explicit On

Partial Public Class SpMPSV2020TPResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    Private _MUZ As System.Nullable(Of Boolean)
    
    Private _Narozendne As System.Nullable(Of Date)
    
    Private _OKPCILOVA As System.Nullable(Of Integer)
    
    Private _Kontaktsp As System.Nullable(Of Boolean)
    
    Private _Pravazajmy As System.Nullable(Of Boolean)
    
    Private _Terapeuticke As System.Nullable(Of Boolean)
    
    Private _Hlaselekomunikace As System.Nullable(Of Boolean)
    
    Private _Zachranka As System.Nullable(Of Boolean)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (Me._MUZ.Equals(value) = false) Then
                Me._MUZ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>  _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>  _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktsp", Storage:="_Kontaktsp", DbType:="Bit")>  _
    Public Property Kontaktsp() As System.Nullable(Of Boolean)
        Get
            Return Me._Kontaktsp
        End Get
        Set
            If (Me._Kontaktsp.Equals(value) = false) Then
                Me._Kontaktsp = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Bit")>  _
    Public Property Pravazajmy() As System.Nullable(Of Boolean)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If (Me._Pravazajmy.Equals(value) = false) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Bit")>  _
    Public Property Terapeuticke() As System.Nullable(Of Boolean)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If (Me._Terapeuticke.Equals(value) = false) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hlaselekomunikace", Storage:="_Hlaselekomunikace", DbType:="Bit")>  _
    Public Property Hlaselekomunikace() As System.Nullable(Of Boolean)
        Get
            Return Me._Hlaselekomunikace
        End Get
        Set
            If (Me._Hlaselekomunikace.Equals(value) = false) Then
                Me._Hlaselekomunikace = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zachranka", Storage:="_Zachranka", DbType:="Bit")>  _
    Public Property Zachranka() As System.Nullable(Of Boolean)
        Get
            Return Me._Zachranka
        End Get
        Set
            If (Me._Zachranka.Equals(value) = false) Then
                Me._Zachranka = value
            End If
        End Set
    End Property
    
End Class
