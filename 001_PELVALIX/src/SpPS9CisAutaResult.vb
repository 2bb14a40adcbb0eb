' Holds one result row of thirteen columns read through LINQ to SQL. Each ColumnAttribute binds a
' property to a private Nullable or String field through its Storage name. LINQ to SQL fills those
' fields directly when it builds the row, so the property setters run only when other code assigns
' values. Each setter compares the new value with the stored one and assigns only when they
' differ. Nothing else happens on assignment: no validation, no notification. The class carries no
' TableAttribute, so it describes the shape of returned rows rather than a mapped table.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisAutaResult

    ''' <summary>
    ''' Every field starts as Nothing, and a NULL column leaves it Nothing, which is why even the
    ''' identifier is Nullable.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _SPZ As String

    Private _Popis As String

    Private _SpotřEbaLéToMěSto As System.Nullable(Of Decimal)

    Private _SpotřEbaLéToSilnice As System.Nullable(Of Decimal)

    Private _SpotřEbaZimaMěSto As System.Nullable(Of Decimal)

    Private _SpotřEbaZimaSilnice As System.Nullable(Of Decimal)

    Private _Palivo As String

    Private _ProjetoKč As System.Nullable(Of Decimal)

    Private _ProjetoPHML As System.Nullable(Of Decimal)

    Private _ProjetoKm As System.Nullable(Of Integer)

    Private _TachometrKm As System.Nullable(Of Integer)

    Private _PrůM_SpotřEbaL_100Km As System.Nullable(Of Decimal)

    Public Sub New()
        ' LINQ to SQL needs this public parameterless constructor to create each row object before
        ' it writes the fields.
        MyBase.New
    End Sub

    ''' <summary>
    ''' With no Name given, the column name is taken from the property, here ID. The DbType Int
    ''' reads into a 32-bit Integer wrapped in Nullable, so a NULL arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable.Equals counts two Nothing values as equal and otherwise compares the
            ' numbers. Assigning 7 over 7, or Nothing over Nothing, leaves the field as it was; 7
            ' over Nothing stores 7.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPZ", DbType:="VarChar(10)")>
    Public Property SPZ() As String
        Get
            Return Me._SPZ
        End Get
        Set
            ' The shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side. So "AB" over "ab" is stored, while Nothing over Nothing is skipped.
            ' VarChar(10) is only the declared column size; the setter takes a string of any
            ' length.
            If (String.Equals(Me._SPZ, value) = False) Then
                Me._SPZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="VarChar(20)")>
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = False) Then
                Me._Popis = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name holds the exact column text, with spaces and diacritics, which cannot serve as a
    ''' property name. Both Name and Storage are plain strings. Renaming the field or the column
    ''' without updating them breaks the mapping at run time, not at compile time. SmallMoney
    ''' carries four decimal places within roughly plus or minus 214,748.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Spotřeba léto město", Storage:="_SpotřEbaLéToMěSto", DbType:="SmallMoney")>
    Public Property SpotřEbaLéToMěSto() As System.Nullable(Of Decimal)
        Get
            Return Me._SpotřEbaLéToMěSto
        End Get
        Set
            ' Decimal equality is numeric, so 5.0 and 5.00 compare equal. Assigning 5.00 over a
            ' stored 5.0 is skipped, and the field keeps its one-digit scale.
            If (Me._SpotřEbaLéToMěSto.Equals(value) = False) Then
                Me._SpotřEbaLéToMěSto = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Spotřeba léto silnice", Storage:="_SpotřEbaLéToSilnice", DbType:="SmallMoney")>
    Public Property SpotřEbaLéToSilnice() As System.Nullable(Of Decimal)
        Get
            Return Me._SpotřEbaLéToSilnice
        End Get
        Set
            If (Me._SpotřEbaLéToSilnice.Equals(value) = False) Then
                Me._SpotřEbaLéToSilnice = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Spotřeba zima město", Storage:="_SpotřEbaZimaMěSto", DbType:="SmallMoney")>
    Public Property SpotřEbaZimaMěSto() As System.Nullable(Of Decimal)
        Get
            Return Me._SpotřEbaZimaMěSto
        End Get
        Set
            If (Me._SpotřEbaZimaMěSto.Equals(value) = False) Then
                Me._SpotřEbaZimaMěSto = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Spotřeba zima silnice", Storage:="_SpotřEbaZimaSilnice", DbType:="SmallMoney")>
    Public Property SpotřEbaZimaSilnice() As System.Nullable(Of Decimal)
        Get
            Return Me._SpotřEbaZimaSilnice
        End Get
        Set
            If (Me._SpotřEbaZimaSilnice.Equals(value) = False) Then
                Me._SpotřEbaZimaSilnice = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Palivo", DbType:="VarChar(10)")>
    Public Property Palivo() As String
        Get
            Return Me._Palivo
        End Get
        Set
            If (String.Equals(Me._Palivo, value) = False) Then
                Me._Palivo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money is the eight-byte currency type with four decimal places; like SmallMoney, it reads
    ''' into Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Projeto (Kč)", Storage:="_ProjetoKč", DbType:="Money")>
    Public Property ProjetoKč() As System.Nullable(Of Decimal)
        Get
            Return Me._ProjetoKč
        End Get
        Set
            If (Me._ProjetoKč.Equals(value) = False) Then
                Me._ProjetoKč = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The class derives nothing. This value, ProjetoKč and the average further down are stored as
    ''' read, not computed from one another.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Projeto PHM (l)", Storage:="_ProjetoPHML", DbType:="Money")>
    Public Property ProjetoPHML() As System.Nullable(Of Decimal)
        Get
            Return Me._ProjetoPHML
        End Get
        Set
            If (Me._ProjetoPHML.Equals(value) = False) Then
                Me._ProjetoPHML = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Projeto (km)", Storage:="_ProjetoKm", DbType:="Int")>
    Public Property ProjetoKm() As System.Nullable(Of Integer)
        Get
            Return Me._ProjetoKm
        End Get
        Set
            If (Me._ProjetoKm.Equals(value) = False) Then
                Me._ProjetoKm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TachometrKm and ProjetoKm are independent Int columns. No rule here relates them, so either
    ''' may be Nothing or hold any Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Tachometr (km)", Storage:="_TachometrKm", DbType:="Int")>
    Public Property TachometrKm() As System.Nullable(Of Integer)
        Get
            Return Me._TachometrKm
        End Get
        Set
            If (Me._TachometrKm.Equals(value) = False) Then
                Me._TachometrKm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name replaces the dot, spaces and slash of the column name with underscores.
    ''' Only the Name string ties it to the real column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Prům. spotřeba (l/100 km)", Storage:="_PrůM_SpotřEbaL_100Km", DbType:="Money")>
    Public Property PrůM_SpotřEbaL_100Km() As System.Nullable(Of Decimal)
        Get
            Return Me._PrůM_SpotřEbaL_100Km
        End Get
        Set
            If (Me._PrůM_SpotřEbaL_100Km.Equals(value) = False) Then
                Me._PrůM_SpotřEbaL_100Km = value
            End If
        End Set
    End Property
End Class
