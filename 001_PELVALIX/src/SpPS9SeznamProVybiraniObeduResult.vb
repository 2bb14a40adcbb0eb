''' <summary>
''' Holds one row of a seven-column LINQ to SQL result. None of its ColumnAttributes sets Name, so
''' every column is matched by its property name. Each property is backed by the private field that
''' LINQ to SQL fills through Storage, and each setter writes only when the new value differs from
''' the stored one.
''' </summary>
Public Class SpPS9SeznamProVybiraniObeduResult
    Private _ID As System.Nullable(Of Integer)
    Private _PRAJM As String
    Private _OSCIS As System.Nullable(Of Integer)
    Private _ADRESA As String
    Private _POCET As System.Nullable(Of Decimal)
    Private _CELKEM As System.Nullable(Of Decimal)
    Private _CISOBEDAVS As String
    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create one instance per row before filling
    ''' the seven fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ADRESA holds up to 91 characters as returned by the query; the class does not split or
    ''' format it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' POCET is declared Money, so even a whole-number value arrives as a Decimal, for example 2 as
    ''' 2D, never as an Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CELKEM is read from its own column and is not computed from POCET here. If the query returns
    ''' NULL, HasValue is False even when POCET has a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CISOBEDAVS is text (VarChar(50)), so any digits in it stay as characters and are never
    ''' parsed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDAVS", DbType:="VarChar(50)")>
    Public Property CISOBEDAVS() As String
        Get
            Return Me._CISOBEDAVS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CISOBEDAVS, value) = false) Then
                Me._CISOBEDAVS = value
            End If
        End Set
    End Property
End Class
