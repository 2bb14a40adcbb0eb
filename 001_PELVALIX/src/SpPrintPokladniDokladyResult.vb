''' <summary>
''' Holds one row of a LINQ to SQL result set with a text party, an amount, two dates, a note, a
''' name and an operation text, all nullable. The mapper fills the private fields named in each
''' Storage argument directly, and later assignments go through setters that store a value only when
''' it differs from the current one.
''' </summary>
Public Class SpPrintPokladniDokladyResult

    Private _ODKOHO As String

    Private _CASTKA As System.Nullable(Of Decimal)

    Private _DATUM As System.Nullable(Of Date)

    Private _OBDOBI As System.Nullable(Of Date)

    Private _POZNAMKA As String

    Private _NazevPokladny As String

    Private _Operace As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODKOHO", DbType:="NVarChar(130)")>
    Public Property ODKOHO() As String
        Get
            Return Me._ODKOHO
        End Get
        Set
            If (String.Equals(Me._ODKOHO, value) = false) Then
                Me._ODKOHO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CASTKA arrives as Money with four decimals; 100 and 100.0000 compare equal, so setting 100
    ''' over 100.0000 keeps the stored scale.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASTKA", DbType:="Money")>
    Public Property CASTKA() As System.Nullable(Of Decimal)
        Get
            Return Me._CASTKA
        End Get
        Set
            If (Me._CASTKA.Equals(value) = false) Then
                Me._CASTKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDOBI", DbType:="DateTime")>
    Public Property OBDOBI() As System.Nullable(Of Date)
        Get
            Return Me._OBDOBI
        End Get
        Set
            If (Me._OBDOBI.Equals(value) = false) Then
                Me._OBDOBI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(255)")>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage must match the mixed-case field name exactly, so _NazevPokladny and _Operace cannot
    ''' be renamed without updating the attribute.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazevPokladny", DbType:="VarChar(50)")>
    Public Property NazevPokladny() As String
        Get
            Return Me._NazevPokladny
        End Get
        Set
            If (String.Equals(Me._NazevPokladny, value) = false) Then
                Me._NazevPokladny = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Operace", DbType:="VarChar(15)")>
    Public Property Operace() As String
        Get
            Return Me._Operace
        End Get
        Set
            If (String.Equals(Me._Operace, value) = false) Then
                Me._Operace = value
            End If
        End Set
    End Property
End Class
