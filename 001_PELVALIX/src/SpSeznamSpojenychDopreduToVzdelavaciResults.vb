''' <summary>
''' Holds rows that LINQ to SQL fills from query result sets, with one class for each result shape
''' and each column kept in a private field behind a property. The ColumnAttribute on each property
''' ties it to a result column, either by the property's own name or by an explicit Name. Its
''' Storage value lets LINQ to SQL write the private field directly, so the setters run only when
''' application code assigns a value. Every setter compares the incoming value with the stored one
''' and assigns only when they differ, and no event or change record follows. The classes share no
''' state and need no order of calls beyond construction followed by reading or assigning
''' properties.
''' </summary>
Public Class SpSeznamSpojenychUkonuNaStvrzenceDopreduResult

	Private _NAZEV As String

	''' <summary>
	''' A nullable Boolean carries three states from a Bit column: True, False, and Nothing when the
	''' column is NULL.
	''' </summary>
	Private _FAKULTATIVNI As System.Nullable(Of Boolean)

	Private _JEDNOTKA_NA_STVRZENCE As String

	''' <summary>
	''' Money columns map to Decimal, and a SQL Server money value keeps four decimal places, so 3
	''' arrives as 3.0000 with that scale.
	''' </summary>
	Private _POCETX As System.Nullable(Of Decimal)

	Private _CENAX As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	''' <summary>
	''' STRAVA is the only column this class has that
	''' SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult lacks; the other six match in name,
	''' type and length.
	''' </summary>
	Private _STRAVA As System.Nullable(Of Integer)

	''' <summary>
	''' LINQ to SQL creates each row object through this parameterless constructor and then fills
	''' its fields, so removing it or adding required parameters would stop materialization.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

	''' <summary>
	''' Storage names the backing field, so rows loaded from the database bypass the setter below.
	''' NVarChar(150) allows up to 150 Unicode characters, but nothing in this property checks the
	''' length of an assigned string.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(150)")>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			' The shared String.Equals is null-safe, ordinal and case-sensitive: Nothing against
			' Nothing counts as equal and skips the assignment, while "Abc" against "abc" counts
			' as different and replaces the value.
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me._NAZEV = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			' Nullable.Equals returns True for two empty values, so assigning Nothing over Nothing
			' does nothing. Assigning False over Nothing compares as different and stores False.
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			' Decimal equality ignores scale. If the field holds 2.5 and 2.50 is assigned, they
			' compare equal, the field keeps 2.5, and ToString returns "2.5", not "2.50".
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property

	''' <summary>
	''' Nothing here derives CELKEM from POCETX and CENAX. It holds whatever the result column
	''' carries, and assigning POCETX or CENAX leaves it unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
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
	''' STRAVA is read as Int into a nullable Integer here, whereas Strava in SpSeznamUkonuResult is
	''' a Money column held as Decimal.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVA", DbType:="Int")>  _
	Public Property STRAVA() As System.Nullable(Of Integer)
		Get
			Return Me._STRAVA
		End Get
		Set
			' Integer equality is exact. Setting 0 over Nothing counts as a change and stores 0,
			' while setting Nothing over 0 clears the field.
			If (Me._STRAVA.Equals(value) = false) Then
				Me._STRAVA = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Carries the same six columns, with the same types and lengths, as
''' SpSeznamSpojenychUkonuNaStvrzenceDopreduResult, but without STRAVA. It is a separate class, so
''' instances of the two cannot be assigned to each other.
''' </summary>
Public Class SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult

	Private _NAZEV As String

	Private _FAKULTATIVNI As System.Nullable(Of Boolean)

	Private _JEDNOTKA_NA_STVRZENCE As String

	Private _POCETX As System.Nullable(Of Decimal)

	Private _CENAX As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	''' <summary>
	''' This parameterless constructor is the one LINQ to SQL uses before it writes each field
	''' through its Storage name.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

	''' <summary>
	''' NAZEV is NVarChar(150) here, like the class above, while SpSeznamUkonuNaStvrzenceResult
	''' declares the same name as VarChar(150).
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(150)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			' The comparison uses the numeric value only, so 1.0000 read from a money column and 1
			' assigned in code count as equal and leave the field untouched.
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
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
End Class

''' <summary>
''' Eleven nullable columns per row: two dates, six strings and three integers, several of them
''' bound by explicit column names that contain spaces or accented letters.
''' </summary>
Public Class SpSeznamStiznostiResult

	''' <summary>
	''' ID is nullable, so a row whose ID column is NULL loads with Nothing rather than 0.
	''' </summary>
	Private _ID As System.Nullable(Of Integer)

	Private _DatumStížNosti As System.Nullable(Of Date)

	Private _StěžOvatel As String

	Private _PřIjal As String

	Private _VyřIzuje As String

	Private _DatumVyříZení As System.Nullable(Of Date)

	Private _ObeznáMen As String

	Private _Okrsek As String

	Private _Typ As String

	Private _VYRIZUJE_BARVA As System.Nullable(Of Integer)

	Private _PRIJAL_BARVA As System.Nullable(Of Integer)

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

	''' <summary>
	''' An explicit Name is needed because the column "Datum stížnosti" contains a space and cannot
	''' be a property name. Without it, LINQ to SQL would look for a column spelled like the
	''' property.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum stížnosti", Storage:="_DatumStížNosti", DbType:="DateTime")>  _
	Public Property DatumStížNosti() As System.Nullable(Of Date)
		Get
			Return Me._DatumStížNosti
		End Get
		Set
			' DateTime equality compares ticks and ignores Kind, so assigning the same instant
			' with a different Kind is skipped and the field keeps its original Kind.
			If (Me._DatumStížNosti.Equals(value) = false) Then
				Me._DatumStížNosti = value
			End If
		End Set
	End Property

	''' <summary>
	''' VarChar(128) is a non-Unicode column type, unlike the NVarChar columns beside it. The .NET
	''' String here holds any characters, and the property imposes no limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Stěžovatel", Storage:="_StěžOvatel", DbType:="VarChar(128)")>  _
	Public Property StěžOvatel() As String
		Get
			Return Me._StěžOvatel
		End Get
		Set
			If (String.Equals(Me._StěžOvatel, value) = false) Then
				Me._StěžOvatel = value
			End If
		End Set
	End Property

	''' <summary>
	''' Name spells the column "Přijal", while the property uses the capitalization PřIjal; the
	''' attribute, not the property name, decides the match.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Přijal", Storage:="_PřIjal", DbType:="NVarChar(36)")>  _
	Public Property PřIjal() As String
		Get
			Return Me._PřIjal
		End Get
		Set
			If (String.Equals(Me._PřIjal, value) = false) Then
				Me._PřIjal = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Vyřizuje", Storage:="_VyřIzuje", DbType:="NVarChar(36)")>  _
	Public Property VyřIzuje() As String
		Get
			Return Me._VyřIzuje
		End Get
		Set
			If (String.Equals(Me._VyřIzuje, value) = false) Then
				Me._VyřIzuje = value
			End If
		End Set
	End Property

	''' <summary>
	''' Like DatumStížNosti, this is a nullable DateTime, so a row with no value in this column
	''' loads as Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum vyřízení", Storage:="_DatumVyříZení", DbType:="DateTime")>  _
	Public Property DatumVyříZení() As System.Nullable(Of Date)
		Get
			Return Me._DatumVyříZení
		End Get
		Set
			If (Me._DatumVyříZení.Equals(value) = false) Then
				Me._DatumVyříZení = value
			End If
		End Set
	End Property

	''' <summary>
	''' Name keeps the column spelling "Obeznámen", which differs from the property ObeznáMen only
	''' in the case of one letter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obeznámen", Storage:="_ObeznáMen", DbType:="VarChar(128)")>  _
	Public Property ObeznáMen() As String
		Get
			Return Me._ObeznáMen
		End Get
		Set
			If (String.Equals(Me._ObeznáMen, value) = false) Then
				Me._ObeznáMen = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
	Public Property Okrsek() As String
		Get
			Return Me._Okrsek
		End Get
		Set
			If (String.Equals(Me._Okrsek, value) = false) Then
				Me._Okrsek = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Typ", DbType:="VarChar(10)")>  _
	Public Property Typ() As String
		Get
			Return Me._Typ
		End Get
		Set
			If (String.Equals(Me._Typ, value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property

	''' <summary>
	''' VYRIZUJE_BARVA and PRIJAL_BARVA are plain nullable Int columns. No code here relates them to
	''' VyřIzuje or PřIjal.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE_BARVA", DbType:="Int")>  _
	Public Property VYRIZUJE_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._VYRIZUJE_BARVA
		End Get
		Set
			If (Me._VYRIZUJE_BARVA.Equals(value) = false) Then
				Me._VYRIZUJE_BARVA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJAL_BARVA", DbType:="Int")>  _
	Public Property PRIJAL_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._PRIJAL_BARVA
		End Get
		Set
			If (Me._PRIJAL_BARVA.Equals(value) = false) Then
				Me._PRIJAL_BARVA = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Eleven columns per row, mixing integers, one date and strings, with four properties bound
''' through an explicit Name.
''' </summary>
Public Class SpSeznamTestySobestacnostiResult

	Private _ID As System.Nullable(Of Integer)

	Private _PořAdí As System.Nullable(Of Integer)

	Private _Datum As System.Nullable(Of Date)

	Private _TypTestu As String

	Private _Klient As String

	Private _Okrsek As String

	Private _Ulice As String

	Private _MěSto As String

	Private _Text As String

	Private _PočEtBodů As System.Nullable(Of Integer)

	Private _Hodnocení As String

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

	''' <summary>
	''' The column "Pořadí" differs from the property PořAdí in case, so the explicit Name carries
	''' the exact spelling.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pořadí", Storage:="_PořAdí", DbType:="Int")>  _
	Public Property PořAdí() As System.Nullable(Of Integer)
		Get
			Return Me._PořAdí
		End Get
		Set
			If (Me._PořAdí.Equals(value) = false) Then
				Me._PořAdí = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property

	''' <summary>
	''' The column "Typ testu" contains a space, so the property TypTestu needs an explicit Name.
	''' VarChar(4) allows at most four non-Unicode characters in the column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ testu", Storage:="_TypTestu", DbType:="VarChar(4)")>  _
	Public Property TypTestu() As String
		Get
			Return Me._TypTestu
		End Get
		Set
			If (String.Equals(Me._TypTestu, value) = false) Then
				Me._TypTestu = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
	Public Property Klient() As String
		Get
			Return Me._Klient
		End Get
		Set
			If (String.Equals(Me._Klient, value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property

	''' <summary>
	''' Okrsek here has the same NVarChar(25) type as Okrsek in SpSeznamStiznostiResult, but the two
	''' classes share no field or base type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
	Public Property Okrsek() As String
		Get
			Return Me._Okrsek
		End Get
		Set
			If (String.Equals(Me._Okrsek, value) = false) Then
				Me._Okrsek = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>  _
	Public Property Ulice() As String
		Get
			Return Me._Ulice
		End Get
		Set
			If (String.Equals(Me._Ulice, value) = false) Then
				Me._Ulice = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>  _
	Public Property MěSto() As String
		Get
			Return Me._MěSto
		End Get
		Set
			If (String.Equals(Me._MěSto, value) = false) Then
				Me._MěSto = value
			End If
		End Set
	End Property

	''' <summary>
	''' Text is a plain VarChar(100) column mapped by its property name, so no Name is given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Text", DbType:="VarChar(100)")>  _
	Public Property Text() As String
		Get
			Return Me._Text
		End Get
		Set
			If (String.Equals(Me._Text, value) = false) Then
				Me._Text = value
			End If
		End Set
	End Property

	''' <summary>
	''' The column "Počet bodů" contains a space, so it needs the explicit Name. An Int column loads
	''' into a nullable Integer, with NULL becoming Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet bodů", Storage:="_PočEtBodů", DbType:="Int")>  _
	Public Property PočEtBodů() As System.Nullable(Of Integer)
		Get
			Return Me._PočEtBodů
		End Get
		Set
			If (Me._PočEtBodů.Equals(value) = false) Then
				Me._PočEtBodů = value
			End If
		End Set
	End Property

	''' <summary>
	''' Hodnocení is a stored VarChar(35) string. Nothing here computes it from PočEtBodů.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodnocení", DbType:="VarChar(35)")>  _
	Public Property Hodnocení() As String
		Get
			Return Me._Hodnocení
		End Get
		Set
			If (String.Equals(Me._Hodnocení, value) = false) Then
				Me._Hodnocení = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Seven columns per row. Cena and Strava are both Money, and POCET_PECE and BARVA are nullable
''' integers.
''' </summary>
Public Class SpSeznamUkonuResult

	Private _ID As System.Nullable(Of Integer)

	Private _NáZev As String

	Private _Cena As System.Nullable(Of Decimal)

	Private _Strava As System.Nullable(Of Decimal)

	Private _ČEtnost As String

	Private _POCET_PECE As System.Nullable(Of Integer)

	Private _BARVA As System.Nullable(Of Integer)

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

	''' <summary>
	''' The column "Název" differs from the property NáZev in case. It is VarChar(150), the same
	''' width as NAZEV in the other classes.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(150)")>  _
	Public Property NáZev() As String
		Get
			Return Me._NáZev
		End Get
		Set
			If (String.Equals(Me._NáZev, value) = false) Then
				Me._NáZev = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cena", DbType:="Money")>  _
	Public Property Cena() As System.Nullable(Of Decimal)
		Get
			Return Me._Cena
		End Get
		Set
			If (Me._Cena.Equals(value) = false) Then
				Me._Cena = value
			End If
		End Set
	End Property

	''' <summary>
	''' Strava is Money held as Decimal here, while STRAVA in
	''' SpSeznamSpojenychUkonuNaStvrzenceDopreduResult is an Int column held as Integer.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Strava", DbType:="Money")>  _
	Public Property Strava() As System.Nullable(Of Decimal)
		Get
			Return Me._Strava
		End Get
		Set
			If (Me._Strava.Equals(value) = false) Then
				Me._Strava = value
			End If
		End Set
	End Property

	''' <summary>
	''' The column "Četnost" differs from the property ČEtnost in case. VarChar(255) is the widest
	''' string column in this class.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Četnost", Storage:="_ČEtnost", DbType:="VarChar(255)")>  _
	Public Property ČEtnost() As String
		Get
			Return Me._ČEtnost
		End Get
		Set
			If (String.Equals(Me._ČEtnost, value) = false) Then
				Me._ČEtnost = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_PECE", DbType:="Int")>  _
	Public Property POCET_PECE() As System.Nullable(Of Integer)
		Get
			Return Me._POCET_PECE
		End Get
		Set
			If (Me._POCET_PECE.Equals(value) = false) Then
				Me._POCET_PECE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>  _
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
End Class

''' <summary>
''' Four columns per row: a name, a Money price, a unit and a frequency string.
''' </summary>
Public Class SpSeznamUkonuNaRozhodnutiResult

	Private _NAZEV As String

	Private _CENA As System.Nullable(Of Decimal)

	Private _JEDNOTKA As String

	Private _CETNOST As String

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>  _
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

	''' <summary>
	''' JEDNOTKA is NVarChar(10), far narrower than the NVarChar(50) JEDNOTKA_NA_STVRZENCE in the
	''' classes around it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CETNOST", DbType:="VarChar(255)")>  _
	Public Property CETNOST() As String
		Get
			Return Me._CETNOST
		End Get
		Set
			If (String.Equals(Me._CETNOST, value) = false) Then
				Me._CETNOST = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Holds the same six columns as SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult, except that
''' NAZEV is VarChar(150) here instead of NVarChar(150).
''' </summary>
Public Class SpSeznamUkonuNaStvrzenceResult

	Private _NAZEV As String

	Private _FAKULTATIVNI As System.Nullable(Of Boolean)

	Private _JEDNOTKA_NA_STVRZENCE As String

	Private _POCETX As System.Nullable(Of Decimal)

	Private _CENAX As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	Public Sub New()
		MyBase.New
	End Sub

	''' <summary>
	''' The VarChar type only describes the column. The String property accepts any characters, and
	''' the setter does not convert or trim them.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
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
End Class

''' <summary>
''' Extends the six columns of SpSeznamUkonuNaStvrzenceResult with a TYP column of type VarChar(15),
''' placed between FAKULTATIVNI and JEDNOTKA_NA_STVRZENCE.
''' </summary>
Public Class SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult

	Private _NAZEV As String

	Private _FAKULTATIVNI As System.Nullable(Of Boolean)

	Private _TYP As String

	Private _JEDNOTKA_NA_STVRZENCE As String

	Private _POCETX As System.Nullable(Of Decimal)

	Private _CENAX As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	''' <summary>
	''' TYP is matched by its property name. The same concept appears as Typ with Name "typ" and
	''' VarChar(8) in SpSeznamUkonuNaStvrzence_seskupResult.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(15)")>  _
	Public Property TYP() As String
		Get
			Return Me._TYP
		End Get
		Set
			If (String.Equals(Me._TYP, value) = false) Then
				Me._TYP = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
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
End Class

''' <summary>
''' Six columns with no FAKULTATIVNI member, unlike its siblings. The row carries a Typ string
''' alongside the name, unit and the three Money values.
''' </summary>
Public Class SpSeznamUkonuNaStvrzence_seskupResult

	Private _NAZEV As String

	Private _JEDNOTKA_NA_STVRZENCE As String

	Private _Typ As String

	Private _POCETX As System.Nullable(Of Decimal)

	Private _CENAX As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="NVarChar(50)")>  _
	Public Property JEDNOTKA_NA_STVRZENCE() As String
		Get
			Return Me._JEDNOTKA_NA_STVRZENCE
		End Get
		Set
			If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = false) Then
				Me._JEDNOTKA_NA_STVRZENCE = value
			End If
		End Set
	End Property

	''' <summary>
	''' Name spells the column in lowercase as "typ", while the property is Typ. VarChar(8) is
	''' narrower than the VarChar(15) TYP of SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="VarChar(8)")>  _
	Public Property Typ() As String
		Get
			Return Me._Typ
		End Get
		Set
			If (String.Equals(Me._Typ, value) = false) Then
				Me._Typ = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETX", DbType:="Money")>  _
	Public Property POCETX() As System.Nullable(Of Decimal)
		Get
			Return Me._POCETX
		End Get
		Set
			If (Me._POCETX.Equals(value) = false) Then
				Me._POCETX = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAX", DbType:="Money")>  _
	Public Property CENAX() As System.Nullable(Of Decimal)
		Get
			Return Me._CENAX
		End Get
		Set
			If (Me._CENAX.Equals(value) = false) Then
				Me._CENAX = value
			End If
		End Set
	End Property

	''' <summary>
	''' The value is stored as read, with no check that it equals POCETX times CENAX.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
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
End Class

''' <summary>
''' Five columns per row, covering name, frequency, Money price, a unit and the nullable Bit flag
''' FAKULTATIVNI.
''' </summary>
Public Class SpSeznamUkonuOOOResult

	Private _NAZEV As String

	Private _CETNOST As String

	Private _CENA As System.Nullable(Of Decimal)

	Private _JEDNOTKA As String

	Private _FAKULTATIVNI As System.Nullable(Of Boolean)

	Public Sub New()
		MyBase.New
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CETNOST", DbType:="VarChar(255)")>  _
	Public Property CETNOST() As String
		Get
			Return Me._CETNOST
		End Get
		Set
			If (String.Equals(Me._CETNOST, value) = false) Then
				Me._CETNOST = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>  _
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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)")>  _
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

	''' <summary>
	''' An empty Bit value leaves the flag as Nothing. Code reading it must test HasValue, or use
	''' GetValueOrDefault to get False, before treating it as a Boolean.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Holds the smallest row in this set: a nullable Int ID and a VarChar(150) NAZEV.
''' </summary>
Public Class SpSeznamUkonuRevizeResult

	Private _ID As System.Nullable(Of Integer)

	Private _NAZEV As String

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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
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
End Class

''' <summary>
''' Eleven columns per row, mixing Int, SmallInt, DateTime, Decimal(9,2), Money and string types,
''' with two SmallInt columns held as nullable Short.
''' </summary>
Public Class SpSeznamVzdelavaciAktivityResult

	Private _ID As System.Nullable(Of Integer)

	Private _Datum As System.Nullable(Of Date)

	''' <summary>
	''' SmallInt maps to Short, which holds -32768 to 32767. Assigning a larger Integer in code
	''' would need a conversion that fails outside that range.
	''' </summary>
	Private _STAV_ID As System.Nullable(Of Short)

	Private _Stav As String

	Private _Forma As String

	Private _NáZev As String

	Private _Hodiny As System.Nullable(Of Decimal)

	Private _Kredity As System.Nullable(Of Short)

	Private _Cena As System.Nullable(Of Decimal)

	Private _ÚčAstníCi As System.Nullable(Of Integer)

	Private _CelkováCena As System.Nullable(Of Decimal)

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

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV_ID", DbType:="SmallInt")>  _
	Public Property STAV_ID() As System.Nullable(Of Short)
		Get
			Return Me._STAV_ID
		End Get
		Set
			If (Me._STAV_ID.Equals(value) = false) Then
				Me._STAV_ID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Stav is a VarChar(11) string returned next to STAV_ID. Nothing in this class keeps the two
	''' in agreement.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stav", DbType:="VarChar(11)")>  _
	Public Property Stav() As String
		Get
			Return Me._Stav
		End Get
		Set
			If (String.Equals(Me._Stav, value) = false) Then
				Me._Stav = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="VarChar(62)")>  _
	Public Property Forma() As String
		Get
			Return Me._Forma
		End Get
		Set
			If (String.Equals(Me._Forma, value) = false) Then
				Me._Forma = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(128)")>  _
	Public Property NáZev() As String
		Get
			Return Me._NáZev
		End Get
		Set
			If (String.Equals(Me._NáZev, value) = false) Then
				Me._NáZev = value
			End If
		End Set
	End Property

	''' <summary>
	''' Decimal(9,2) allows nine digits, two of them after the point, so the column holds values up
	''' to 9999999.99. The Decimal property itself accepts larger values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodiny", DbType:="Decimal(9,2)")>  _
	Public Property Hodiny() As System.Nullable(Of Decimal)
		Get
			Return Me._Hodiny
		End Get
		Set
			If (Me._Hodiny.Equals(value) = false) Then
				Me._Hodiny = value
			End If
		End Set
	End Property

	''' <summary>
	''' Kredity is SmallInt, like STAV_ID, and loads into a nullable Short.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kredity", DbType:="SmallInt")>  _
	Public Property Kredity() As System.Nullable(Of Short)
		Get
			Return Me._Kredity
		End Get
		Set
			If (Me._Kredity.Equals(value) = false) Then
				Me._Kredity = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cena", DbType:="Money")>  _
	Public Property Cena() As System.Nullable(Of Decimal)
		Get
			Return Me._Cena
		End Get
		Set
			If (Me._Cena.Equals(value) = false) Then
				Me._Cena = value
			End If
		End Set
	End Property

	''' <summary>
	''' The column "Účastníci" differs from the property ÚčAstníCi in case, so the explicit Name
	''' carries the exact spelling.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Účastníci", Storage:="_ÚčAstníCi", DbType:="Int")>  _
	Public Property ÚčAstníCi() As System.Nullable(Of Integer)
		Get
			Return Me._ÚčAstníCi
		End Get
		Set
			If (Me._ÚčAstníCi.Equals(value) = false) Then
				Me._ÚčAstníCi = value
			End If
		End Set
	End Property

	''' <summary>
	''' CelkováCena comes from its own column, named "Celková cena" with a space. No code here
	''' multiplies Cena by ÚčAstníCi, so changing either leaves this value as it was.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celková cena", Storage:="_CelkováCena", DbType:="Money")>  _
	Public Property CelkováCena() As System.Nullable(Of Decimal)
		Get
			Return Me._CelkováCena
		End Get
		Set
			If (Me._CelkováCena.Equals(value) = false) Then
				Me._CelkováCena = value
			End If
		End Set
	End Property
End Class
