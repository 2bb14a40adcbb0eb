' Holds query result rows as LINQ to SQL result objects. SpPS9BeginPece2014Result is a wide row of
' text, Money amounts, Int codes and Bit flags, and SpPS9BeginPece2014AddOnResult carries only ID
' and HODIN. The two lock row types carry a TYPZAMKU, one keyed by KLIENT and one with a DATUMOD
' to DATUMDO range. Each mapped property names its private backing field in
' ColumnAttribute.Storage, so LINQ to SQL writes column values straight into the fields while
' materializing, and the setters run only when other code assigns. No class here calls another;
' they share only column names such as ID, HODIN and TYPZAMKU, and these classes do no matching of
' rows by those values.
Imports System.Data.Linq.Mapping
Public Class SpPS9BeginPece2014Result
    ''' <summary>
    ''' LINQ to SQL fills this field through the Storage string on ID, so renaming the field without
    ''' changing that string breaks the mapping.
    ''' </summary>
    Private _ID As Global.System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _NAZEV As String

    Private _PRUMCENA As Global.System.Nullable(Of Decimal)

    Private _POCETUKONU As Global.System.Nullable(Of Decimal)

    Private _CELKOVACENA As Global.System.Nullable(Of Decimal)

    Private _UKONYID As Global.System.Nullable(Of Integer)

    Private _FAKULTATIVNI As Global.System.Nullable(Of Boolean)

    Private _MINUT As Global.System.Nullable(Of Decimal)

    Private _ADRESA As String

    Private _Barva As Global.System.Nullable(Of Integer)

    Private _JEDNOTKA As String

    Private _OBEDOVY As Global.System.Nullable(Of Boolean)

    Private _ZAMEK As Global.System.Nullable(Of Integer)

    Private _HODIN As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            ' Nullable.Equals counts two Nothing values as equal: with _ID = Nothing and value =
            ' Nothing nothing is assigned, while _ID = 5 and value = Nothing stores Nothing.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType is metadata for LINQ to SQL only; the setter does not shorten values longer than 36
    ''' characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive, and Nothing differs from an empty
            ' string, so setting "" over Nothing, or "Abc" over "abc", does assign.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode column type, unlike the NVarChar of PRAJM and ADRESA; the String
    ''' property itself accepts any characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(197)")>
    Public Property NAZEV As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money columns are read as Decimal?, so a SQL NULL arrives as Nothing rather than 0, and
    ''' arithmetic over these properties has to check HasValue first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRUMCENA", DbType:="Money")>
    Public Property PRUMCENA As Decimal?
        Get
            Return Me._PRUMCENA
        End Get
        Set(ByVal value As Decimal?)
            If (Me._PRUMCENA.Equals(value) = False) Then
                Me._PRUMCENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETUKONU", DbType:="Money")>
    Public Property POCETUKONU As Decimal?
        Get
            Return Me._POCETUKONU
        End Get
        Set(ByVal value As Decimal?)
            If (Me._POCETUKONU.Equals(value) = False) Then
                Me._POCETUKONU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKOVACENA", DbType:="Money")>
    Public Property CELKOVACENA As Decimal?
        Get
            Return Me._CELKOVACENA
        End Get
        Set(ByVal value As Decimal?)
            If (Me._CELKOVACENA.Equals(value) = False) Then
                Me._CELKOVACENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONYID", DbType:="Int")>
    Public Property UKONYID As Integer?
        Get
            Return Me._UKONYID
        End Get
        Set(ByVal value As Integer?)
            If (Me._UKONYID.Equals(value) = False) Then
                Me._UKONYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>
    Public Property FAKULTATIVNI As Boolean?
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As Boolean?)
            If (Me._FAKULTATIVNI.Equals(value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MINUT", DbType:="Money")>
    Public Property MINUT As Decimal?
        Get
            Return Me._MINUT
        End Get
        Set(ByVal value As Decimal?)
            If (Me._MINUT.Equals(value) = False) Then
                Me._MINUT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(40)")>
    Public Property ADRESA As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADRESA, value) = False) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barva", DbType:="Int")>
    Public Property Barva As Integer?
        Get
            Return Me._Barva
        End Get
        Set(ByVal value As Integer?)
            If (Me._Barva.Equals(value) = False) Then
                Me._Barva = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property JEDNOTKA As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA, value) = False) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit")>
    Public Property OBEDOVY As Boolean?
        Get
            Return Me._OBEDOVY
        End Get
        Set(ByVal value As Boolean?)
            If (Me._OBEDOVY.Equals(value) = False) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Int")>
    Public Property ZAMEK As Integer?
        Get
            Return Me._ZAMEK
        End Get
        Set(ByVal value As Integer?)
            If (Me._ZAMEK.Equals(value) = False) Then
                Me._ZAMEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Carries no ColumnAttribute, so LINQ to SQL leaves it Nothing when building a row; only code
    ''' can set it, and its setter assigns without the equality check the other properties use.
    ''' </summary>
    Public Property HODIN As Decimal?
        Get
            Return _HODIN
        End Get
        Set(value As Decimal?)
            _HODIN = value
        End Set
    End Property

End Class

''' <summary>
''' Two-column row whose ID and HODIN names match properties of SpPS9BeginPece2014Result; here HODIN
''' is mapped as Money, whereas there it has no mapping.
''' </summary>
Public Class SpPS9BeginPece2014AddOnResult
    Private _ID As Global.System.Nullable(Of Integer)
    Private _HODIN As Global.System.Nullable(Of Decimal)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="Money")>
    Public Property HODIN As Decimal?
        Get
            Return Me._HODIN
        End Get
        Set(ByVal value As Decimal?)
            If (Me._HODIN.Equals(value) = False) Then
                ' With _HODIN = 2.5 and value = 2.50 the Decimal values compare equal, so the
                ' field keeps 2.5 and its scale is unchanged.
                Me._HODIN = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Lock row keyed by KLIENT; its ID property is only another view of KLIENT and adds no column of
''' its own.
''' </summary>
Public Class SpPS9BeginPece2014AddOnZamekResult1
    Private _KLIENT As Global.System.Nullable(Of Integer)

    Private _TYPZAMKU As Global.System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int")>
    Public Property KLIENT As Integer?
        Get
            Return Me._KLIENT
        End Get
        Set(ByVal value As Integer?)
            If (Me._KLIENT.Equals(value) = False) Then
                ' Because ID reads this same field, assigning KLIENT also changes what ID returns.
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPZAMKU", DbType:="Int")>
    Public Property TYPZAMKU As Integer?
        Get
            Return Me._TYPZAMKU
        End Get
        Set(ByVal value As Integer?)
            If (Me._TYPZAMKU.Equals(value) = False) Then
                Me._TYPZAMKU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID řádku agendy péče, ke kterému zámek patří, tj. klient (není sloupcem výsledku).
    ''' </summary>
    Friend ReadOnly Property ID As Integer?
        Get
            ' Returns the KLIENT field, so ID and KLIENT always give the same value; being
            ' ReadOnly and Friend, ID cannot be assigned and is visible only inside this assembly.
            Return Me._KLIENT
        End Get
    End Property
End Class

''' <summary>
''' Lock row without a KLIENT column, so nothing in it ties a row to a client; the class does not
''' compare DATUMOD with DATUMDO, so either may be Nothing or come after the other.
''' </summary>
Public Class SpPS9BeginPece2014AddOnZamekResult2
    Private _TYPZAMKU As Global.System.Nullable(Of Integer)

    Private _DATUMOD As Global.System.Nullable(Of Date)

    Private _DATUMDO As Global.System.Nullable(Of Date)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPZAMKU", DbType:="Int")>
    Public Property TYPZAMKU As Integer?
        Get
            Return Me._TYPZAMKU
        End Get
        Set(ByVal value As Integer?)
            If (Me._TYPZAMKU.Equals(value) = False) Then
                Me._TYPZAMKU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD As Date?
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As Date?)
            ' Nullable(Of Date).Equals compares the full DateTime, so a value on the same day but
            ' at a different time of day is unequal and gets stored.
            If (Me._DATUMOD.Equals(value) = False) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime")>
    Public Property DATUMDO As Date?
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As Date?)
            If (Me._DATUMDO.Equals(value) = False) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property
End Class
