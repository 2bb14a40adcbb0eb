' Defines plain row classes that LINQ to SQL fills from stored-procedure result sets, one class
' per result shape. Each public property carries a ColumnAttribute whose Storage names its private
' backing field. When rows are read, the mapper writes straight into those fields, so the property
' setters run only when other code assigns values. Instances start with every field set to Nothing
' and raise no change notifications, so edits made after loading stay in memory. Four of the
' classes begin with the same six columns and then differ in the columns that follow; the other
' two hold only a name, with or without an ID.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' One row of a fourteen-column result: the six shared leading columns, then eight nullable Int
''' columns. Its column list matches SpMPSV20XXDSResult except that it has no Beznapece column. Code
''' that handles both types must treat that column as absent here, not as zero.
''' </summary>
Public Class SpMPSV20XXCDSResult

    ''' <summary>
    ''' Every field is either a Nullable value or a String. A NULL in any result column therefore
    ''' arrives as Nothing, where a non-nullable Integer target would make materialization fail.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Holds the text of the prajm column. It stays Nothing when the column is NULL, so callers
    ''' that read string members must allow for a null reference.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor. It creates each row object through it
    ''' before writing the column values into the Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The attribute gives no Name, so the mapped column name defaults to the property name ID.
    ''' Renaming the property would change which result column is read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals treats two empty values as equal and an empty value as
            ' unequal to any number. Assigning Nothing over Nothing skips the write, while
            ' assigning 5 over Nothing, or Nothing over 5, stores the new value.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType describes the column as Unicode text of at most 36 characters. The setter does not
    ''' check length, so a longer string is accepted in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is null-safe, ordinal and case-sensitive. Nothing against
            ' Nothing counts as equal, but "ab" against "AB" does not, so a change that only
            ' alters case is still stored.
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Uses the same Nullable comparison as ID, so OSCIS changes only when its presence or
            ' its number actually differs.
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A SQL Bit column maps to Nullable(Of Boolean), giving three states: Nothing for NULL, True
    ''' for 1 and False for 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Equals tells Nothing apart from False, so clearing a False value to Nothing is
            ' stored rather than skipped.
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The explicit lowercase Name binds the property to the column spelled narozendne, independent
    ''' of the property's capitalization. The other named columns in these classes follow the same
    ''' pattern.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals relies on DateTime.Equals, which compares tick counts and
            ' ignores Kind. A new value with the same ticks but a different Kind is therefore not
            ' written, and the old Kind is kept.
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the pocetdnu Int column. Nothing here means the result carried NULL, which is distinct
    ''' from a count of 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps hodinambulantnich as an Int. Any fractional amount would have to be rounded or
    ''' truncated before it reaches this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name keeps the mixed-case column spelling kontaktSP, while the property is spelled
    ''' KontaktSP.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' In this class mastravu is an Int column. SpMPSV20XXCHBResult maps a column of the same name
    ''' as Bit/Boolean, so values cannot be copied between the two types without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' The same guarded assignment used by every Nullable property here. With no
            ' notification raised, the only effect of the guard is to skip writing a value equal
            ' to the stored one.
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One row of a fifteen-column result with the same layout as SpMPSV20XXCDSResult plus a beznapece
''' Int column. That extra column sits between Hodinambulantnich and Hygiena in field order. Because
''' mapping is by column name and not by position, that order does not affect how rows are filled.
''' </summary>
Public Class SpMPSV20XXDSResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' Backing field for the one column that this class has and the CDS result class lacks.
    ''' </summary>
    Private _Beznapece As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The unnamed ID, OSCIS, MUZ and OKPCILOVA columns map by property name here too, so their
    ''' result columns must keep exactly these names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' Prajm uses the same null-safe, case-sensitive string comparison as in the other row
            ' classes.
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps beznapece as a nullable Int. A result set that omits this column cannot fill this
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>
    Public Property Beznapece() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Setting the value to Nothing when it already holds a number stores Nothing, because
            ' an empty Nullable is never equal to a set one.
            If (Me._Beznapece.Equals(value) = False) Then
                Me._Beznapece = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' As in the CDS class, mastravu is an Int here and not a Bit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A two-column row pairing a nullable Int ID with a name. It shares no columns with the
''' person-level classes apart from a column called ID.
''' </summary>
Public Class SpMPSV20XXFakVazaneResult

    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' The ID can be Nothing when the result holds NULL. Reading ID.Value in that case
            ' throws InvalidOperationException, so HasValue is the check that code keyed on this
            ' field relies on.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nazev is typed NVarChar(128) here, while the FakVolne class maps a column of the same name
    ''' as VarChar(150). The two name properties therefore differ in both length limit and Unicode
    ''' type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            ' Assigning an empty string over Nothing is stored, because the shared String.Equals
            ' reports Nothing and an empty string as different.
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A single-column row holding only a name. With no ID column, two rows with the same name cannot
''' be told apart through this type.
''' </summary>
Public Class SpMPSV20XXFakVolneResult

    Private _Nazev As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' VarChar marks the column as non-Unicode text of at most 150 characters. As elsewhere, the
    ''' property accepts any string length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One row of a sixteen-column result. It has the six shared leading columns and pocetdnu, then two
''' Int columns, then seven nullable Boolean columns mapped from Bit.
''' </summary>
Public Class SpMPSV20XXCHBResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' Hodinpobytovych and Navstevpobytovych are the only Int columns after pocetdnu in this class;
    ''' everything after them is a Bit.
    ''' </summary>
    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' Unlike the CDS and DS row classes, this Mastravu is a Nullable(Of Boolean). It records
    ''' presence as True, False or NULL rather than a number.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Boolean)

    Private _Pomocdomapobytovych As System.Nullable(Of Boolean)

    Private _Kontaktpobytovych As System.Nullable(Of Boolean)

    Private _Vychovnepobytovych As System.Nullable(Of Boolean)

    Private _Pravazajmypobytovych As System.Nullable(Of Boolean)

    Private _Terapeutickepobytovych As System.Nullable(Of Boolean)

    Private _Pomocstravapobytovych As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps hodinpobytovych as Int, so a NULL arrives as Nothing and not as 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinpobytovych.Equals(value) = False) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevpobytovych.Equals(value) = False) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Bit DbType here matches the Boolean storage field. A result that returned an Int under
    ''' this column name would not match the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>
    Public Property Mastravu() As System.Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' For the Boolean columns, switching a stored False to True, or either value to
            ' Nothing, passes the Equals check and is written.
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Begins the run of Bit columns whose names end in pobytovych. Each is an independent nullable
    ''' flag, with no rule tying it to the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>
    Public Property Pomocdomapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Pomocdomapobytovych.Equals(value) = False) Then
                Me._Pomocdomapobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Kontaktpobytovych.Equals(value) = False) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Vychovnepobytovych.Equals(value) = False) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Pravazajmypobytovych.Equals(value) = False) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Terapeutickepobytovych.Equals(value) = False) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last of the seven Bit columns. None of the flags is checked against the counts in
    ''' Hodinpobytovych or Navstevpobytovych.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>
    Public Property Pomocstravapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Pomocstravapobytovych.Equals(value) = False) Then
                Me._Pomocstravapobytovych = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One row of an eight-column result: the six shared leading columns followed by two Int columns.
''' It is the only person-level class here without a pocetdnu column.
''' </summary>
Public Class SpMPSV20XXOAResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Backing fields for the two Int columns specific to this result, hodinterennich and
    ''' navstevterennich.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps hodinterennich as a nullable Int, filled directly into _Hodinterennich when rows are
    ''' read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps navstevterennich as a nullable Int. Callers summing it across rows have to skip or
    ''' substitute Nothing values, since adding Nothing to a Nullable yields Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
End Class
