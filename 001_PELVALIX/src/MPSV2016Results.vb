''' <summary>
''' Six row classes describe result sets through LINQ to SQL column mappings. Each property pairs
''' with a private backing field named in its Storage argument, so the mapping engine fills the
''' field directly while application code goes through the property. Nullable types let a database
''' NULL arrive as Nothing, and every setter assigns only when the new value differs from the stored
''' one. The classes share no state and need no call order beyond construction, then property
''' access. Four start with the same six columns (ID through OKPCILOVA) and differ in the counters
''' or flags after them; the other two hold just a name, with or without an ID.
''' </summary>
Public Class SpMPSV2016DSResult
	
	''' <summary>
	''' Backing field written directly by LINQ to SQL through the Storage mapping, so the setter's
	''' equality check is skipped when rows are loaded. A new instance starts with Nothing (HasValue
	''' False) until a row fills it.
	''' </summary>
	Private _ID As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' Holds the prajm column. NVarChar(36) in the mapping describes the column only; nothing here
	''' limits the length of a string assigned in memory.
	''' </summary>
	Private _Prajm As String
	
	Private _OSCIS As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' Three-state value: True, False or Nothing for a NULL column. In a VB If statement, Nothing
	''' is treated as False, so code that must tell NULL from False has to test HasValue first.
	''' </summary>
	Private _MUZ As Global.System.Nullable(Of Boolean)
	
	''' <summary>
	''' Nullable Date that receives the DateTime column; a NULL birth-date cell in the source
	''' arrives as Nothing rather than Date.MinValue.
	''' </summary>
	Private _Narozendne As Global.System.Nullable(Of Date)
	
	Private _OKPCILOVA As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' The Integer counters from here on are nullable, so arithmetic over them follows VB lifted
	''' rules: 3 + Nothing gives Nothing, not 3, and a total built from these fields becomes Nothing
	''' if any single term is NULL unless callers substitute a default with GetValueOrDefault or
	''' If(x, 0).
	''' </summary>
	Private _Pocetdnu As Global.System.Nullable(Of Integer)
	
	Private _Hodinambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Beznapece As Global.System.Nullable(Of Integer)
	
	Private _Hygiena As Global.System.Nullable(Of Integer)
	
	Private _KontaktSP As Global.System.Nullable(Of Integer)
	
	Private _Vychovne As Global.System.Nullable(Of Integer)
	
	Private _Pravazajmy As Global.System.Nullable(Of Integer)
	
	Private _Terapeuticke As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' In this class mastravu is an Int column, while the class with Bit flags maps a column of the
	''' same name to Boolean; code that reads Mastravu from several result types cannot treat them
	''' interchangeably.
	''' </summary>
	Private _Mastravu As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' LINQ to SQL creates each row through this parameterless constructor before filling the
	''' Storage fields, so giving it a required parameter or removing it would stop the rows from
	''' being materialized.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' No Name argument is given, so the mapped column name is the member name, ID. Renaming this
	''' property changes the column the mapping looks for; the same holds for OSCIS, MUZ and
	''' OKPCILOVA below.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			' Nullable(Of Integer).Equals compares both the HasValue state and the value. With _ID
			' = 5, assigning 5 leaves the field untouched, assigning 7 or Nothing overwrites it,
			' and assigning Nothing when the field is already Nothing counts as equal and skips
			' the write.
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name pins the column to prajm independently of the property name, so the property can be
	''' renamed without touching the mapping, but the Storage string must still match the field name
	''' exactly or the mapping fails at run time.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
	Public Property Prajm() As String
		Get
			Return Me._Prajm
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and compares ordinally:
			' Nothing versus Nothing is equal, but Nothing versus an empty string is not, so
			' assigning "" to a field holding Nothing does store the empty string. Case
			' differences also count, so "abc" replaces "ABC".
			If (String.Equals(Me._Prajm, value) = false) Then
				Me._Prajm = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
	Public Property OSCIS() As Global.System.Nullable(Of Integer)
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
	''' A Bit column maps to Boolean; declaring it Nullable keeps a NULL cell from failing
	''' materialization.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
	Public Property MUZ() As Global.System.Nullable(Of Boolean)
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
	Public Property Narozendne() As Global.System.Nullable(Of Date)
		Get
			Return Me._Narozendne
		End Get
		Set
			' Date equality compares only ticks and ignores the Kind, so assigning the same
			' instant marked Utc over one marked Local is treated as equal and leaves the stored
			' Kind unchanged.
			If (Me._Narozendne.Equals(value) = false) Then
				Me._Narozendne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>  _
	Public Property OKPCILOVA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._OKPCILOVA
		End Get
		Set
			If (Me._OKPCILOVA.Equals(value) = false) Then
				Me._OKPCILOVA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' pocetdnu recurs with the same mapping in three of the classes, so code filling it from one
	''' result type can be reused only where the column types also agree.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>  _
	Public Property Pocetdnu() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pocetdnu
		End Get
		Set
			If (Me._Pocetdnu.Equals(value) = false) Then
				Me._Pocetdnu = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The next columns of this class are plain Int counts with no suffix, unlike the per-setting
	''' variants in the last class, which split the same kinds of counts into three columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>  _
	Public Property Hodinambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hodinambulantnich
		End Get
		Set
			If (Me._Hodinambulantnich.Equals(value) = false) Then
				Me._Hodinambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>  _
	Public Property Beznapece() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Beznapece
		End Get
		Set
			If (Me._Beznapece.Equals(value) = false) Then
				Me._Beznapece = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>  _
	Public Property Hygiena() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hygiena
		End Get
		Set
			If (Me._Hygiena.Equals(value) = false) Then
				Me._Hygiena = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>  _
	Public Property KontaktSP() As Global.System.Nullable(Of Integer)
		Get
			Return Me._KontaktSP
		End Get
		Set
			If (Me._KontaktSP.Equals(value) = false) Then
				Me._KontaktSP = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>  _
	Public Property Vychovne() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Vychovne
		End Get
		Set
			If (Me._Vychovne.Equals(value) = false) Then
				Me._Vychovne = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>  _
	Public Property Pravazajmy() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pravazajmy
		End Get
		Set
			If (Me._Pravazajmy.Equals(value) = false) Then
				Me._Pravazajmy = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>  _
	Public Property Terapeuticke() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Terapeuticke
		End Get
		Set
			If (Me._Terapeuticke.Equals(value) = false) Then
				Me._Terapeuticke = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>  _
	Public Property Mastravu() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Mastravu
		End Get
		Set
			If (Me._Mastravu.Equals(value) = false) Then
				Me._Mastravu = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Two-column row: an Int ID and a name. Both may come back NULL, so callers that use ID as a key
''' must check HasValue.
''' </summary>
Public Class SpMPSV2016FakVazaneResult
	
	Private _ID As Global.System.Nullable(Of Integer)
	
	Private _Nazev As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Declared NVarChar(128) here, whereas the name-only class declares its nazev column
	''' VarChar(150); both map to the same String property type, so values from either compare and
	''' assign without conversion in code.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>  _
	Public Property Nazev() As String
		Get
			Return Me._Nazev
		End Get
		Set
			If (String.Equals(Me._Nazev, value) = false) Then
				Me._Nazev = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Name-only row with no ID column, so its rows can be told apart only by the name text, and
''' duplicate names remain separate objects.
''' </summary>
Public Class SpMPSV2016FakVolneResult
	
	Private _Nazev As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' VarChar is a non-Unicode column type; the property still holds a .NET String, and the setter
	''' compares values ordinally regardless of the column's collation.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>  _
	Public Property Nazev() As String
		Get
			Return Me._Nazev
		End Get
		Set
			If (String.Equals(Me._Nazev, value) = false) Then
				Me._Nazev = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Starts with the same six identifying columns as the other person-level rows, then adds two Int
''' counts and a run of nullable Bit flags instead of the Int counters used elsewhere.
''' </summary>
Public Class SpMPSV2016CHBResult
	
	Private _ID As Global.System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _OSCIS As Global.System.Nullable(Of Integer)
	
	Private _MUZ As Global.System.Nullable(Of Boolean)
	
	Private _Narozendne As Global.System.Nullable(Of Date)
	
	Private _OKPCILOVA As Global.System.Nullable(Of Integer)
	
	Private _Pocetdnu As Global.System.Nullable(Of Integer)
	
	Private _Hodinpobytovych As Global.System.Nullable(Of Integer)
	
	Private _Navstevpobytovych As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' Unlike the Int column of the same name in two other classes, mastravu is a Bit flag here, so
	''' Mastravu reads as a nullable Boolean in this type.
	''' </summary>
	Private _Mastravu As Global.System.Nullable(Of Boolean)
	
	Private _Pomocdomapobytovych As Global.System.Nullable(Of Boolean)
	
	Private _Kontaktpobytovych As Global.System.Nullable(Of Boolean)
	
	Private _Vychovnepobytovych As Global.System.Nullable(Of Boolean)
	
	Private _Pravazajmypobytovych As Global.System.Nullable(Of Boolean)
	
	Private _Terapeutickepobytovych As Global.System.Nullable(Of Boolean)
	
	Private _Pomocstravapobytovych As Global.System.Nullable(Of Boolean)
	
	''' <summary>
	''' Required for materialization in the same way as the other result types; it performs no
	''' initialization, so all fields start as Nothing.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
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
	Public Property OSCIS() As Global.System.Nullable(Of Integer)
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
	''' Same unnamed mapping as in the other person-level rows: the column must be called MUZ in the
	''' result set for this field to be filled.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>  _
	Public Property MUZ() As Global.System.Nullable(Of Boolean)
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
	Public Property Narozendne() As Global.System.Nullable(Of Date)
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
	Public Property OKPCILOVA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._OKPCILOVA
		End Get
		Set
			If (Me._OKPCILOVA.Equals(value) = false) Then
				Me._OKPCILOVA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>  _
	Public Property Pocetdnu() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pocetdnu
		End Get
		Set
			If (Me._Pocetdnu.Equals(value) = false) Then
				Me._Pocetdnu = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' hodinpobytovych and navstevpobytovych keep the Int type they also have in the last class, so
	''' only the flag columns below differ in type between the two.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>  _
	Public Property Hodinpobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hodinpobytovych
		End Get
		Set
			If (Me._Hodinpobytovych.Equals(value) = false) Then
				Me._Hodinpobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>  _
	Public Property Navstevpobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Navstevpobytovych
		End Get
		Set
			If (Me._Navstevpobytovych.Equals(value) = false) Then
				Me._Navstevpobytovych = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable Boolean setter: with the field False, assigning Nothing is a change and is stored;
	''' assigning False again is skipped.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>  _
	Public Property Mastravu() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Mastravu
		End Get
		Set
			If (Me._Mastravu.Equals(value) = false) Then
				Me._Mastravu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>  _
	Public Property Pomocdomapobytovych() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Pomocdomapobytovych
		End Get
		Set
			If (Me._Pomocdomapobytovych.Equals(value) = false) Then
				Me._Pomocdomapobytovych = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' kontaktpobytovych is a Bit flag in this class but an Int count in the last class, even
	''' though the column name is identical.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>  _
	Public Property Kontaktpobytovych() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Kontaktpobytovych
		End Get
		Set
			If (Me._Kontaktpobytovych.Equals(value) = false) Then
				Me._Kontaktpobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>  _
	Public Property Vychovnepobytovych() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Vychovnepobytovych
		End Get
		Set
			If (Me._Vychovnepobytovych.Equals(value) = false) Then
				Me._Vychovnepobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>  _
	Public Property Pravazajmypobytovych() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Pravazajmypobytovych
		End Get
		Set
			If (Me._Pravazajmypobytovych.Equals(value) = false) Then
				Me._Pravazajmypobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>  _
	Public Property Terapeutickepobytovych() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Terapeutickepobytovych
		End Get
		Set
			If (Me._Terapeutickepobytovych.Equals(value) = false) Then
				Me._Terapeutickepobytovych = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Last flag of the row; like the others it is filled through Storage, so the setter body runs
	''' only when application code assigns the property.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>  _
	Public Property Pomocstravapobytovych() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._Pomocstravapobytovych
		End Get
		Set
			If (Me._Pomocstravapobytovych.Equals(value) = false) Then
				Me._Pomocstravapobytovych = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Row with the six shared identifying columns plus two Int counts; it has no pocetdnu column, so
''' code that expects a day count cannot read one from this type.
''' </summary>
Public Class SpMPSV2016OAResult
	
	Private _ID As Global.System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _OSCIS As Global.System.Nullable(Of Integer)
	
	Private _MUZ As Global.System.Nullable(Of Boolean)
	
	Private _Narozendne As Global.System.Nullable(Of Date)
	
	Private _OKPCILOVA As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' hodinterennich and navstevterennich share their names and Int types with the last class, so
	''' values from this row can be compared with that class's corresponding properties directly.
	''' </summary>
	Private _Hodinterennich As Global.System.Nullable(Of Integer)
	
	Private _Navstevterennich As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Unnamed mapping again: the result set must expose a column called ID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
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
	Public Property OSCIS() As Global.System.Nullable(Of Integer)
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
	Public Property MUZ() As Global.System.Nullable(Of Boolean)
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
	Public Property Narozendne() As Global.System.Nullable(Of Date)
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
	Public Property OKPCILOVA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._OKPCILOVA
		End Get
		Set
			If (Me._OKPCILOVA.Equals(value) = false) Then
				Me._OKPCILOVA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>  _
	Public Property Hodinterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hodinterennich
		End Get
		Set
			If (Me._Hodinterennich.Equals(value) = false) Then
				Me._Hodinterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>  _
	Public Property Navstevterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Navstevterennich
		End Get
		Set
			If (Me._Navstevterennich.Equals(value) = false) Then
				Me._Navstevterennich = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Widest row: the six shared identifying columns, pocetdnu and mastravu, then counts split three
''' ways, each kind of count appearing with a terennich, ambulantnich and pobytovych suffix. Every
''' one of them is a nullable Int, so a per-kind total across the three variants is Nothing if any
''' variant is NULL.
''' </summary>
Public Class SpMPSV2016ODLResult
	
	Private _ID As Global.System.Nullable(Of Integer)
	
	Private _Prajm As String
	
	Private _OSCIS As Global.System.Nullable(Of Integer)
	
	Private _MUZ As Global.System.Nullable(Of Boolean)
	
	Private _Narozendne As Global.System.Nullable(Of Date)
	
	Private _OKPCILOVA As Global.System.Nullable(Of Integer)
	
	Private _Pocetdnu As Global.System.Nullable(Of Integer)
	
	Private _Hodinterennich As Global.System.Nullable(Of Integer)
	
	Private _Hodinambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Hodinpobytovych As Global.System.Nullable(Of Integer)
	
	Private _Navstevterennich As Global.System.Nullable(Of Integer)
	
	Private _Navstevambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Navstevpobytovych As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' Int here, matching the first class and unlike the Bit column of the same name in the
	''' flag-based class.
	''' </summary>
	Private _Mastravu As Global.System.Nullable(Of Integer)
	
	Private _Beznapeceterennich As Global.System.Nullable(Of Integer)
	
	Private _Beznapeceambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Beznapecepobytovych As Global.System.Nullable(Of Integer)
	
	Private _Hygienaterennich As Global.System.Nullable(Of Integer)
	
	Private _Hygienaambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Hygienapobytovych As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' The contact counts use kontaktsp for two variants and plain kontakt for the third; the
	''' column names in the mappings below must match those spellings exactly.
	''' </summary>
	Private _Kontaktspterennich As Global.System.Nullable(Of Integer)
	
	Private _Kontaktspambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Kontaktpobytovych As Global.System.Nullable(Of Integer)
	
	Private _Vychovneterennich As Global.System.Nullable(Of Integer)
	
	Private _Vychovneambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Vychovnepobytovych As Global.System.Nullable(Of Integer)
	
	Private _Pravazajmyterennich As Global.System.Nullable(Of Integer)
	
	Private _Pravazajmyambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Pravazajmypobytovych As Global.System.Nullable(Of Integer)
	
	Private _Terapeuticketerennich As Global.System.Nullable(Of Integer)
	
	Private _Terapeutickeambulantnich As Global.System.Nullable(Of Integer)
	
	Private _Terapeutickepobytovych As Global.System.Nullable(Of Integer)
	
	''' <summary>
	''' Parameterless constructor used when rows of this type are materialized; the fields stay
	''' Nothing until the mapping fills them.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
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
	Public Property OSCIS() As Global.System.Nullable(Of Integer)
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
	Public Property MUZ() As Global.System.Nullable(Of Boolean)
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
	Public Property Narozendne() As Global.System.Nullable(Of Date)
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
	Public Property OKPCILOVA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._OKPCILOVA
		End Get
		Set
			If (Me._OKPCILOVA.Equals(value) = false) Then
				Me._OKPCILOVA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>  _
	Public Property Pocetdnu() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pocetdnu
		End Get
		Set
			If (Me._Pocetdnu.Equals(value) = false) Then
				Me._Pocetdnu = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The three hour counts appear in the order terennich, ambulantnich, pobytovych; the same
	''' order repeats for every kind of count below, which helps when adding a fourth variant
	''' consistently.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>  _
	Public Property Hodinterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hodinterennich
		End Get
		Set
			If (Me._Hodinterennich.Equals(value) = false) Then
				Me._Hodinterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>  _
	Public Property Hodinambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hodinambulantnich
		End Get
		Set
			If (Me._Hodinambulantnich.Equals(value) = false) Then
				Me._Hodinambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>  _
	Public Property Hodinpobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hodinpobytovych
		End Get
		Set
			If (Me._Hodinpobytovych.Equals(value) = false) Then
				Me._Hodinpobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>  _
	Public Property Navstevterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Navstevterennich
		End Get
		Set
			If (Me._Navstevterennich.Equals(value) = false) Then
				Me._Navstevterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>  _
	Public Property Navstevambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Navstevambulantnich
		End Get
		Set
			If (Me._Navstevambulantnich.Equals(value) = false) Then
				Me._Navstevambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>  _
	Public Property Navstevpobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Navstevpobytovych
		End Get
		Set
			If (Me._Navstevpobytovych.Equals(value) = false) Then
				Me._Navstevpobytovych = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Same setter rule as the others: assigning 0 over Nothing is a change and is stored, so 0 and
	''' NULL stay distinguishable after a round trip through the property.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>  _
	Public Property Mastravu() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Mastravu
		End Get
		Set
			If (Me._Mastravu.Equals(value) = false) Then
				Me._Mastravu = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>  _
	Public Property Beznapeceterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Beznapeceterennich
		End Get
		Set
			If (Me._Beznapeceterennich.Equals(value) = false) Then
				Me._Beznapeceterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>  _
	Public Property Beznapeceambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Beznapeceambulantnich
		End Get
		Set
			If (Me._Beznapeceambulantnich.Equals(value) = false) Then
				Me._Beznapeceambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapecepobytovych", Storage:="_Beznapecepobytovych", DbType:="Int")>  _
	Public Property Beznapecepobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Beznapecepobytovych
		End Get
		Set
			If (Me._Beznapecepobytovych.Equals(value) = false) Then
				Me._Beznapecepobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>  _
	Public Property Hygienaterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hygienaterennich
		End Get
		Set
			If (Me._Hygienaterennich.Equals(value) = false) Then
				Me._Hygienaterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>  _
	Public Property Hygienaambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hygienaambulantnich
		End Get
		Set
			If (Me._Hygienaambulantnich.Equals(value) = false) Then
				Me._Hygienaambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienapobytovych", Storage:="_Hygienapobytovych", DbType:="Int")>  _
	Public Property Hygienapobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Hygienapobytovych
		End Get
		Set
			If (Me._Hygienapobytovych.Equals(value) = false) Then
				Me._Hygienapobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>  _
	Public Property Kontaktspterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Kontaktspterennich
		End Get
		Set
			If (Me._Kontaktspterennich.Equals(value) = false) Then
				Me._Kontaktspterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>  _
	Public Property Kontaktspambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Kontaktspambulantnich
		End Get
		Set
			If (Me._Kontaktspambulantnich.Equals(value) = false) Then
				Me._Kontaktspambulantnich = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' kontaktpobytovych in this class is an Int count, while the flag-based class maps the same
	''' column name to a nullable Boolean.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Int")>  _
	Public Property Kontaktpobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Kontaktpobytovych
		End Get
		Set
			If (Me._Kontaktpobytovych.Equals(value) = false) Then
				Me._Kontaktpobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>  _
	Public Property Vychovneterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Vychovneterennich
		End Get
		Set
			If (Me._Vychovneterennich.Equals(value) = false) Then
				Me._Vychovneterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>  _
	Public Property Vychovneambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Vychovneambulantnich
		End Get
		Set
			If (Me._Vychovneambulantnich.Equals(value) = false) Then
				Me._Vychovneambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Int")>  _
	Public Property Vychovnepobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Vychovnepobytovych
		End Get
		Set
			If (Me._Vychovnepobytovych.Equals(value) = false) Then
				Me._Vychovnepobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>  _
	Public Property Pravazajmyterennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pravazajmyterennich
		End Get
		Set
			If (Me._Pravazajmyterennich.Equals(value) = false) Then
				Me._Pravazajmyterennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>  _
	Public Property Pravazajmyambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pravazajmyambulantnich
		End Get
		Set
			If (Me._Pravazajmyambulantnich.Equals(value) = false) Then
				Me._Pravazajmyambulantnich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Int")>  _
	Public Property Pravazajmypobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Pravazajmypobytovych
		End Get
		Set
			If (Me._Pravazajmypobytovych.Equals(value) = false) Then
				Me._Pravazajmypobytovych = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>  _
	Public Property Terapeuticketerennich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Terapeuticketerennich
		End Get
		Set
			If (Me._Terapeuticketerennich.Equals(value) = false) Then
				Me._Terapeuticketerennich = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>  _
	Public Property Terapeutickeambulantnich() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Terapeutickeambulantnich
		End Get
		Set
			If (Me._Terapeutickeambulantnich.Equals(value) = false) Then
				Me._Terapeutickeambulantnich = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Final mapped column of the widest row; together with the two siblings above it, a NULL in
	''' any of the three leaves its property Nothing, independent of the others.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Int")>  _
	Public Property Terapeutickepobytovych() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Terapeutickepobytovych
		End Get
		Set
			If (Me._Terapeutickepobytovych.Equals(value) = false) Then
				Me._Terapeutickepobytovych = value
			End If
		End Set
	End Property
End Class
