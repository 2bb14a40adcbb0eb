' Declares plain row classes that LINQ to SQL fills from the result sets of queries or procedures,
' one class per result shape. Each class pairs private nullable or string fields with public
' properties whose ColumnAttribute names the field as Storage, so the mapper writes the fields
' directly when it builds a row. Caller code afterwards goes through the setters, which assign
' only when the value differs. No field is computed from another, and no class refers to another,
' so each is filled and read on its own. There is no change notification, so setting a property
' only changes the in-memory object.
Imports System.Linq.Expressions

''' <summary>
''' One row per result record with a worker, a time span, an hour count, a time string and a note;
''' every column is nullable, so any property can come back as Nothing when the column is NULL.
''' </summary>
Public Class SpPrintOdpracDenResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRACOVNIK As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _CASOD As System.Nullable(Of Date)

    Private _CASDO As System.Nullable(Of Date)

    Private _HODIN As System.Nullable(Of Decimal)

    Private _CAS_HHMM As String

    Private _POZNAMKA As String

    ''' <summary>
    ''' LINQ to SQL builds result objects through a public parameterless constructor before filling
    ''' the fields, so this constructor must stay public and take no arguments.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Storage points the mapper at the private field, so rows are loaded without running the
    ''' setter; renaming the field without updating Storage breaks materialization, and the setter's
    ''' compare-before-assign logic only applies to assignments made by other code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable equality treats two Nothing values as equal and a value against Nothing as
            ' unequal, e.g. field 5 and value Nothing gives False and stores Nothing, while
            ' Nothing and Nothing skips the assignment.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)")>
    Public Property PRACOVNIK() As String
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            ' String.Equals compares ordinally and case-sensitively and accepts Nothing on either
            ' side, so "Abc" replaces "abc", Nothing replaces "", and an identical string leaves
            ' the field untouched.
            If (String.Equals(Me._PRACOVNIK, value) = false) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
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

    ''' <summary>
    ''' CASOD and CASDO are held independently; nothing here checks that one precedes the other, so
    ''' any ordering comes only from the data source.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASOD", DbType:="DateTime")>
    Public Property CASOD() As System.Nullable(Of Date)
        Get
            Return Me._CASOD
        End Get
        Set
            If (Me._CASOD.Equals(value) = false) Then
                Me._CASOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASDO", DbType:="DateTime")>
    Public Property CASDO() As System.Nullable(Of Date)
        Get
            Return Me._CASDO
        End Get
        Set
            If (Me._CASDO.Equals(value) = false) Then
                Me._CASDO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money arrives as Decimal with four decimal places; Decimal equality ignores scale, so with
    ''' 7.5000 stored, setting 7.5 compares equal and the field keeps 7.5000, which still prints
    ''' with four decimals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="Money")>
    Public Property HODIN() As System.Nullable(Of Decimal)
        Get
            Return Me._HODIN
        End Get
        Set
            If (Me._HODIN.Equals(value) = false) Then
                Me._HODIN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CAS_HHMM is a separate string column, not derived from HODIN in this class, so changing one
    ''' does not update the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS_HHMM", DbType:="VarChar(20)")>
    Public Property CAS_HHMM() As String
        Get
            Return Me._CAS_HHMM
        End Get
        Set
            If (String.Equals(Me._CAS_HHMM, value) = false) Then
                Me._CAS_HHMM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(255)")>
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
End Class

''' <summary>
''' Per-worker row with hour and amount totals; the three Money columns are nullable Decimals and
''' none is calculated from the others here.
''' </summary>
Public Class SpPrintOdpracMesicResult

    Private _ID As System.Nullable(Of Integer)

    Private _PRACOVNIK As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _HODIN As System.Nullable(Of Decimal)

    Private _PECE_CELKEM As System.Nullable(Of Decimal)

    Private _PODIL_PRACE As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)")>
    Public Property PRACOVNIK() As String
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (String.Equals(Me._PRACOVNIK, value) = false) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="Money")>
    Public Property HODIN() As System.Nullable(Of Decimal)
        Get
            Return Me._HODIN
        End Get
        Set
            If (Me._HODIN.Equals(value) = false) Then
                Me._HODIN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECE_CELKEM", DbType:="Money")>
    Public Property PECE_CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._PECE_CELKEM
        End Get
        Set
            If (Me._PECE_CELKEM.Equals(value) = false) Then
                Me._PECE_CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PODIL_PRACE comes back as a Money value like the other totals, with four decimal places, and
    ''' can be Nothing independently of HODIN and PECE_CELKEM.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODIL_PRACE", DbType:="Money")>
    Public Property PODIL_PRACE() As System.Nullable(Of Decimal)
        Get
            Return Me._PODIL_PRACE
        End Get
        Set
            If (Me._PODIL_PRACE.Equals(value) = false) Then
                Me._PODIL_PRACE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row keyed by name with a description, an integer column and two decimal amounts; nothing ties
''' rows together or sums them here.
''' </summary>
Public Class SpPrintOdpracSnimekDneGrafResult

    Private _NAZEV As String

    Private _DLOUHYNAZEV As String

    Private _BARVA As System.Nullable(Of Integer)

    Private _HODIN As System.Nullable(Of Decimal)

    Private _CENA As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(35)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DLOUHYNAZEV", DbType:="VarChar(150)")>
    Public Property DLOUHYNAZEV() As String
        Get
            Return Me._DLOUHYNAZEV
        End Get
        Set
            If (String.Equals(Me._DLOUHYNAZEV, value) = false) Then
                Me._DLOUHYNAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' BARVA is a nullable Integer copied from the column unchanged; no conversion or range check
    ''' is applied to it in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>
    Public Property BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set
            If (Me._BARVA.Equals(value) = false) Then
                Me._BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney, unlike Money elsewhere, holds only -214,748.3648 to 214,748.3647 with four
    ''' decimals; the Decimal property accepts larger values in memory, but the column range limits
    ''' what the source can deliver.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="SmallMoney")>
    Public Property HODIN() As System.Nullable(Of Decimal)
        Get
            Return Me._HODIN
        End Get
        Set
            If (Me._HODIN.Equals(value) = false) Then
                Me._HODIN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set
            If (Me._CENA.Equals(value) = false) Then
                Me._CENA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Detail row with a text key, name, unit, start date and three amounts plus hours; CELKEM is read
''' as delivered, not recomputed here.
''' </summary>
Public Class SpPrintOdpracSnimekDneGrafDetailResult

    Private _KLIENT As String

    Private _NAZEV As String

    Private _JEDNOTKA As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _POCET As System.Nullable(Of Decimal)

    Private _CENAUKONU As System.Nullable(Of Decimal)

    Private _CELKEM As System.Nullable(Of Decimal)

    Private _HODIN As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set
            If (String.Equals(Me._KLIENT, value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set
            If (String.Equals(Me._JEDNOTKA, value) = false) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD
        End Get
        Set
            If (Me._DATUMOD.Equals(value) = false) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' POCET is SmallMoney, so delivered counts have at most four decimal places and stay within
    ''' about plus or minus 214,748.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CELKEM is not checked against POCET times CENAUKONU; with POCET 2 and CENAUKONU 150.0000 the
    ''' column may still hold any value the source computed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(15,8) allows seven integer digits and eight decimals, up to 9,999,999.99999999,
    ''' giving finer hour fractions than the Money hour columns of the other classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODIN", DbType:="Decimal(15,8)")>
    Public Property HODIN() As System.Nullable(Of Decimal)
        Get
            Return Me._HODIN
        End Get
        Set
            If (Me._HODIN.Equals(value) = false) Then
                Me._HODIN = value
            End If
        End Set
    End Property
End Class
