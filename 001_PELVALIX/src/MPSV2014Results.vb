' Maps query result rows onto plain classes that LINQ to SQL can fill: each Column attribute gives
' the result column name (or falls back to the property name) and, through Storage, the private
' field that the materializer writes into directly. Because of that, the public setters run only
' when application code assigns a value. The six classes share no base type and never call one
' another, and each is matched to its result set only by column names and types. Four of them
' start with the same six columns (ID, Prajm, OSCIS, MUZ, Narozendne, OKPCILOVA) with the same
' types, then add their own count or flag columns. Every field is Nullable or String, so a NULL in
' any column arrives as Nothing instead of failing the read.
Imports System.Data.Linq.Mapping

''' <summary>
''' Fifteen mapped columns: the six shared leading ones, Pocetdnu, then eight integer columns.
''' Mastravu is an Int here, but the CHB class maps a column of the same name as Bit, so code that
''' handles both classes cannot treat Mastravu as one type.
''' </summary>
Public Class SpMPSV2014DSResult
    ''' <summary>
    ''' LINQ to SQL fills this field directly through the Storage setting on ID. A NULL ID column
    ''' leaves it with HasValue False.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The mapping declares this column as NVarChar(36), but the class enforces no length. NULL
    ''' arrives as Nothing, which the setter's comparison treats as different from an empty string.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Has three states: True, False, or Nothing when the bit column is NULL.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    ''' <summary>
    ''' The column is DateTime, so any time-of-day part is kept as returned. NULL leaves the field
    ''' as Nothing.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Beznapece As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create one instance per result row
    ''' before it writes the Storage fields. It does nothing beyond the Object constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the result column must be named ID. Storage sends the materializer to
    ''' _ID, which bypasses the setter below.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable Equals compares HasValue first and then the values. With _ID = 5, assigning
            ' 5 skips the write, while assigning 6 or Nothing overwrites it; with _ID = Nothing,
            ' assigning Nothing skips. Either way the field ends up equal to Value, and the check
            ' only avoids a redundant write.
            If (_ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The explicit Name binds the lower-case column prajm. Renaming the property leaves the
    ''' mapping intact, but renaming the column means this Name must change too.
    ''' </summary>
    <Column(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' Shared String.Equals is ordinal and handles Nothing. Nothing against Nothing counts
            ' as equal, Nothing against "" does not, and "ab" against "AB" differ, so a change of
            ' case alone is stored.
            If (String.Equals(_Prajm, Value) = False) Then
                Me._Prajm = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like ID and OKPCILOVA, this has no Name, so the result column must be spelled exactly OSCIS.
    ''' </summary>
    <Column(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (_OSCIS.Equals(Value) = False) Then
                Me._OSCIS = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit column read into Nullable(Of Boolean). Values are never converted from an integer
    ''' here, so the result column must really be bit-typed.
    ''' </summary>
    <Column(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (_MUZ.Equals(Value) = False) Then
                Me._MUZ = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Callers must check HasValue before they read .Value, because .Value throws
    ''' InvalidOperationException when the column was NULL.
    ''' </summary>
    <Column(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (_Narozendne.Equals(Value) = False) Then
                Me._Narozendne = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last of the six columns that DS, CHB, OA and ODL declare identically. It is also mapped
    ''' by property name.
    ''' </summary>
    <Column(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (_OKPCILOVA.Equals(Value) = False) Then
                Me._OKPCILOVA = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DS, CHB and ODL declare this column, but OA has no Pocetdnu member.
    ''' </summary>
    <Column(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (_Pocetdnu.Equals(Value) = False) Then
                Me._Pocetdnu = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' In DS, only the ambulantnich variant of the hours column is present. ODL carries this column
    ''' alongside its terennich and pobytovych siblings.
    ''' </summary>
    <Column(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If (_Hodinambulantnich.Equals(Value) = False) Then
                Me._Hodinambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>
    Public Property Beznapece() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set
            If (_Beznapece.Equals(Value) = False) Then
                Me._Beznapece = Value
            End If
        End Set
    End Property

    <Column(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set
            If (_Hygiena.Equals(Value) = False) Then
                Me._Hygiena = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The mapped Name keeps the mixed-case spelling kontaktSP. The ODL class uses the lower-case
    ''' kontaktsp prefix for its split columns.
    ''' </summary>
    <Column(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set
            If (_KontaktSP.Equals(Value) = False) Then
                Me._KontaktSP = Value
            End If
        End Set
    End Property

    <Column(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set
            If (_Vychovne.Equals(Value) = False) Then
                Me._Vychovne = Value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If (_Pravazajmy.Equals(Value) = False) Then
                Me._Pravazajmy = Value
            End If
        End Set
    End Property

    <Column(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If (_Terapeuticke.Equals(Value) = False) Then
                Me._Terapeuticke = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int here and in ODL, but Bit in the CHB class. Values from this column therefore cannot be
    ''' copied between those classes without a conversion.
    ''' </summary>
    <Column(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If (_Mastravu.Equals(Value) = False) Then
                Me._Mastravu = Value
            End If
        End Set
    End Property
End Class


''' <summary>
''' A two-column row with an ID and a name. It carries none of the columns that the larger classes
''' share.
''' </summary>
Public Class SpMPSV2014FakVazaneResult
	Private _ID As System.Nullable(Of Integer)

	Private _Nazev As String

	''' <summary>
	''' Parameterless constructor for LINQ to SQL materialization. It has no other setup.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

	<Column(Storage:="_ID", DbType:="Int")>
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (_ID.Equals(Value) = False) Then
				Me._ID = Value
			End If
		End Set
	End Property

	''' <summary>
	''' Declared NVarChar(128). FakVolne maps its own nazev as VarChar(150), so the two Nazev
	''' properties differ in declared width and character type, even though both are String.
	''' </summary>
	<Column(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
	Public Property Nazev() As String
		Get
			Return Me._Nazev
		End Get
		Set
			' The ordinal comparison means that trailing spaces returned by the column count as a
			' difference. For example, "A" and "A " are stored as distinct values.
			If (String.Equals(_Nazev, Value) = False) Then
				Me._Nazev = Value
			End If
		End Set
    End Property
End Class


''' <summary>
''' A single-column row that holds only a name and has no ID. Nothing ties it to FakVazane except
''' the shared column name nazev.
''' </summary>
Public Class SpMPSV2014FakVolneResult
    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' VarChar(150) is a non-Unicode declaration. The property is still a .NET String, so callers
    ''' see no difference in type.
    ''' </summary>
    <Column(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(_Nazev, Value) = False) Then
                Me._Nazev = Value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Sixteen mapped columns: the shared six, Pocetdnu, two integer pobytovych columns for hours and
''' visits, and seven Bit flags. Several columns that DS and ODL read as integers appear here as
''' Nullable(Of Boolean).
''' </summary>
Public Class SpMPSV2014CHBResult
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' One of only two non-shared integer fields in this class. All the other added fields are
    ''' Boolean.
    ''' </summary>
    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' A Boolean here, whereas the same-named field in DS and ODL is an Integer.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Boolean)

    Private _Pomocdomapobytovych As System.Nullable(Of Boolean)

    Private _Kontaktpobytovych As System.Nullable(Of Boolean)

    Private _Vychovnepobytovych As System.Nullable(Of Boolean)

    Private _Pravazajmypobytovych As System.Nullable(Of Boolean)

    Private _Terapeutickepobytovych As System.Nullable(Of Boolean)

    Private _Pomocstravapobytovych As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Parameterless constructor needed for LINQ to SQL to create a row object.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (_ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    <Column(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(_Prajm, Value) = False) Then
                Me._Prajm = Value
            End If
        End Set
    End Property

    <Column(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (_OSCIS.Equals(Value) = False) Then
                Me._OSCIS = Value
            End If
        End Set
    End Property

    <Column(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (_MUZ.Equals(Value) = False) Then
                Me._MUZ = Value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (_Narozendne.Equals(Value) = False) Then
                Me._Narozendne = Value
            End If
        End Set
    End Property

    <Column(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (_OKPCILOVA.Equals(Value) = False) Then
                Me._OKPCILOVA = Value
            End If
        End Set
    End Property

    <Column(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (_Pocetdnu.Equals(Value) = False) Then
                Me._Pocetdnu = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name must be hodinpobytovych, the same name that ODL maps for its integer field
    ''' of that name.
    ''' </summary>
    <Column(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If (_Hodinpobytovych.Equals(Value) = False) Then
                Me._Hodinpobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If (_Navstevpobytovych.Equals(Value) = False) Then
                Me._Navstevpobytovych = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped as Bit, so the result column for this class must be bit-typed. The DS and ODL
    ''' mappings of mastravu expect Int.
    ''' </summary>
    <Column(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>
    Public Property Mastravu() As System.Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set
            ' With _Mastravu = False, assigning Nothing stores Nothing, because False does not
            ' equal an empty Nullable. Assigning False again skips the write.
            If (_Mastravu.Equals(Value) = False) Then
                Me._Mastravu = Value
            End If
        End Set
    End Property

    <Column(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>
    Public Property Pomocdomapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set
            If (_Pomocdomapobytovych.Equals(Value) = False) Then
                Me._Pomocdomapobytovych = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same column name, kontaktpobytovych, is mapped as Int in ODL. Each class reads it with
    ''' its own declared type.
    ''' </summary>
    <Column(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If (_Kontaktpobytovych.Equals(Value) = False) Then
                Me._Kontaktpobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If (_Vychovnepobytovych.Equals(Value) = False) Then
                Me._Vychovnepobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If (_Pravazajmypobytovych.Equals(Value) = False) Then
                Me._Pravazajmypobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            If (_Terapeutickepobytovych.Equals(Value) = False) Then
                Me._Terapeutickepobytovych = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last Bit flag in CHB, and no other class in this file declares it.
    ''' </summary>
    <Column(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>
    Public Property Pomocstravapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set
            If (_Pomocstravapobytovych.Equals(Value) = False) Then
                Me._Pomocstravapobytovych = Value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Eight mapped columns: the shared six plus two terennich integers for hours and visits. It is the
''' only one of the four larger classes with no Pocetdnu member.
''' </summary>
Public Class SpMPSV2014OAResult
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Same column name and type as the ODL field of the same name.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    ''' <summary>
    ''' Parameterless constructor required for materialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (_ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    <Column(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(_Prajm, Value) = False) Then
                Me._Prajm = Value
            End If
        End Set
    End Property

    <Column(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (_OSCIS.Equals(Value) = False) Then
                Me._OSCIS = Value
            End If
        End Set
    End Property

    <Column(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (_MUZ.Equals(Value) = False) Then
                Me._MUZ = Value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (_Narozendne.Equals(Value) = False) Then
                Me._Narozendne = Value
            End If
        End Set
    End Property

    <Column(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (_OKPCILOVA.Equals(Value) = False) Then
                Me._OKPCILOVA = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped by the explicit lower-case name hodinterennich. A NULL column arrives as Nothing.
    ''' </summary>
    <Column(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If (_Hodinterennich.Equals(Value) = False) Then
                Me._Hodinterennich = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The visits counterpart of Hodinterennich, mapped the same way.
    ''' </summary>
    <Column(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (_Navstevterennich.Equals(Value) = False) Then
                Me._Navstevterennich = Value
            End If
        End Set
    End Property
End Class


''' <summary>
''' The widest class, with thirty-two mapped columns: the shared six, Pocetdnu, hours and visits for
''' each of terennich, ambulantnich and pobytovych, Mastravu, and six further column groups, each
''' split three ways by those suffixes. Every non-shared column is Int.
''' </summary>
Public Class SpMPSV2014ODLResult
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' Integer, matching DS. The CHB class declares the same field as Boolean.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Integer)

    Private _Beznapeceterennich As System.Nullable(Of Integer)

    Private _Beznapeceambulantnich As System.Nullable(Of Integer)

    Private _Beznapecepobytovych As System.Nullable(Of Integer)

    Private _Hygienaterennich As System.Nullable(Of Integer)

    Private _Hygienaambulantnich As System.Nullable(Of Integer)

    Private _Hygienapobytovych As System.Nullable(Of Integer)

    Private _Kontaktspterennich As System.Nullable(Of Integer)

    Private _Kontaktspambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' The name has no sp, unlike its terennich and ambulantnich siblings. It follows the column
    ''' name kontaktpobytovych that the mapping below binds.
    ''' </summary>
    Private _Kontaktpobytovych As System.Nullable(Of Integer)

    Private _Vychovneterennich As System.Nullable(Of Integer)

    Private _Vychovneambulantnich As System.Nullable(Of Integer)

    Private _Vychovnepobytovych As System.Nullable(Of Integer)

    Private _Pravazajmyterennich As System.Nullable(Of Integer)

    Private _Pravazajmyambulantnich As System.Nullable(Of Integer)

    Private _Pravazajmypobytovych As System.Nullable(Of Integer)

    Private _Terapeuticketerennich As System.Nullable(Of Integer)

    Private _Terapeutickeambulantnich As System.Nullable(Of Integer)

    Private _Terapeutickepobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' Parameterless constructor used by LINQ to SQL to create each row object.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Column(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (_ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    <Column(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(_Prajm, Value) = False) Then
                Me._Prajm = Value
            End If
        End Set
    End Property

    <Column(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (_OSCIS.Equals(Value) = False) Then
                Me._OSCIS = Value
            End If
        End Set
    End Property

    <Column(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (_MUZ.Equals(Value) = False) Then
                Me._MUZ = Value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If (_Narozendne.Equals(Value) = False) Then
                Me._Narozendne = Value
            End If
        End Set
    End Property

    <Column(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (_OKPCILOVA.Equals(Value) = False) Then
                Me._OKPCILOVA = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same mapping as in DS and CHB, so all three classes read pocetdnu as Int.
    ''' </summary>
    <Column(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (_Pocetdnu.Equals(Value) = False) Then
                Me._Pocetdnu = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The first of three hours columns. Its ambulantnich and pobytovych variants follow with the
    ''' same type and mapping pattern.
    ''' </summary>
    <Column(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If (_Hodinterennich.Equals(Value) = False) Then
                Me._Hodinterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If (_Hodinambulantnich.Equals(Value) = False) Then
                Me._Hodinambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If (_Hodinpobytovych.Equals(Value) = False) Then
                Me._Hodinpobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (_Navstevterennich.Equals(Value) = False) Then
                Me._Navstevterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set
            If (_Navstevambulantnich.Equals(Value) = False) Then
                Me._Navstevambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If (_Navstevpobytovych.Equals(Value) = False) Then
                Me._Navstevpobytovych = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read as Int here. A bit-typed mastravu column fits the CHB class instead.
    ''' </summary>
    <Column(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If (_Mastravu.Equals(Value) = False) Then
                Me._Mastravu = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Begins a group of six column families, each split into terennich, ambulantnich and
    ''' pobytovych variants, and all mapped the same way.
    ''' </summary>
    <Column(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceterennich
        End Get
        Set
            If (_Beznapeceterennich.Equals(Value) = False) Then
                Me._Beznapeceterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceambulantnich
        End Get
        Set
            If (_Beznapeceambulantnich.Equals(Value) = False) Then
                Me._Beznapeceambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="beznapecepobytovych", Storage:="_Beznapecepobytovych", DbType:="Int")>
    Public Property Beznapecepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapecepobytovych
        End Get
        Set
            If (_Beznapecepobytovych.Equals(Value) = False) Then
                Me._Beznapecepobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set
            If (_Hygienaterennich.Equals(Value) = False) Then
                Me._Hygienaterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaambulantnich
        End Get
        Set
            If (_Hygienaambulantnich.Equals(Value) = False) Then
                Me._Hygienaambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="hygienapobytovych", Storage:="_Hygienapobytovych", DbType:="Int")>
    Public Property Hygienapobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienapobytovych
        End Get
        Set
            If (_Hygienapobytovych.Equals(Value) = False) Then
                Me._Hygienapobytovych = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name uses the lower-case kontaktsp prefix, unlike the kontaktSP spelling in DS.
    ''' </summary>
    <Column(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set
            If (_Kontaktspterennich.Equals(Value) = False) Then
                Me._Kontaktspterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspambulantnich
        End Get
        Set
            If (_Kontaktspambulantnich.Equals(Value) = False) Then
                Me._Kontaktspambulantnich = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name drops the sp found in kontaktspterennich and kontaktspambulantnich, and CHB
    ''' maps this same name as Bit. Here it is read as Int, so the result column must be
    ''' integer-typed for this class.
    ''' </summary>
    <Column(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Int")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If (_Kontaktpobytovych.Equals(Value) = False) Then
                Me._Kontaktpobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set
            If (_Vychovneterennich.Equals(Value) = False) Then
                Me._Vychovneterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneambulantnich
        End Get
        Set
            If (_Vychovneambulantnich.Equals(Value) = False) Then
                Me._Vychovneambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Int")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If (_Vychovnepobytovych.Equals(Value) = False) Then
                Me._Vychovnepobytovych = Value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set
            If (_Pravazajmyterennich.Equals(Value) = False) Then
                Me._Pravazajmyterennich = Value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyambulantnich
        End Get
        Set
            If (_Pravazajmyambulantnich.Equals(Value) = False) Then
                Me._Pravazajmyambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Int")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If (_Pravazajmypobytovych.Equals(Value) = False) Then
                Me._Pravazajmypobytovych = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts the last three-way family. Like every ODL field outside the shared six, it is
    ''' Nullable(Of Integer).
    ''' </summary>
    <Column(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set
            If (_Terapeuticketerennich.Equals(Value) = False) Then
                Me._Terapeuticketerennich = Value
            End If
        End Set
    End Property

    <Column(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set
            If (_Terapeutickeambulantnich.Equals(Value) = False) Then
                Me._Terapeutickeambulantnich = Value
            End If
        End Set
    End Property

    <Column(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Int")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            ' Same guard as every setter in the file. With the field at 3, assigning 3 skips the
            ' write, and assigning Nothing stores Nothing.
            If (_Terapeutickepobytovych.Equals(Value) = False) Then
                Me._Terapeutickepobytovych = Value
            End If
        End Set
    End Property
End Class
