''' <summary>
''' Two row classes that LINQ to SQL fills from query results, one object per row, each holding the
''' same 34 columns in private fields exposed through properties tagged with ColumnAttribute. No
''' Name is given on any attribute, so each column is matched to the property of the same name. The
''' Storage argument points the mapper at the private field, so values read from the database go
''' straight into the fields without running the setters. The setters compare before they assign and
''' raise no events, so code writing a property only updates the field. Neither class computes
''' anything; each holds exactly what the columns delivered or what code later set.
''' </summary>
Public Class Spps9SeznamDluznikuViceMesicuSpojenychResult
	''' <summary>
	''' Value-typed columns are held as Nullable so that a database NULL stays distinct from a real
	''' zero, False or default date; a field left at Nothing means the column was NULL or was never
	''' filled.
	''' </summary>
	Private _DATUM As System.Nullable(Of Date)

	Private _DVOJICE As System.Nullable(Of Boolean)

	Private _ID As System.Nullable(Of Integer)

	''' <summary>
	''' String columns need no Nullable wrapper because a String can already be Nothing, which is
	''' how a NULL column arrives here.
	''' </summary>
	Private _TITUL As String

	Private _PRAJM As String

	Private _OSCIS As System.Nullable(Of Integer)

	Private _ULICE As String

	Private _PSC As String

	Private _MESTO As String

	''' <summary>
	''' This is the only amount stored as Decimal(18,0); the others below use Money, so this one
	''' carries no fractional digits from the database while they carry four.
	''' </summary>
	Private _SIPO As System.Nullable(Of Decimal)

	Private _MESICROK As String

	''' <summary>
	''' NEOBEDY through NEBUDEPLATIT, STRAVA and ZAPLACENO are all Money columns held as Nullable(Of
	''' Decimal); no field in the class is derived from the others.
	''' </summary>
	Private _NEOBEDY As System.Nullable(Of Decimal)

	Private _OBEDY As System.Nullable(Of Decimal)

	Private _FAKULTATIVNI As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	Private _MUZEPLATIT As System.Nullable(Of Decimal)

	Private _BUDEPLATIT As System.Nullable(Of Decimal)

	Private _NEBUDEPLATIT As System.Nullable(Of Decimal)

	Private _OKRSEK As System.Nullable(Of Integer)

	Private _JMENO As String

	Private _PRIJMENI As String

	Private _SLOZENKA As System.Nullable(Of Integer)

	Private _ZPUSOBUHRADY As String

	Private _CJEDNACI As String

	Private _RODNE As String

	Private _STRAVA As System.Nullable(Of Decimal)

	Private _NAZEVOKRSKU As String

	Private _ZAPLACENO As System.Nullable(Of Decimal)

	Private _IDTRASY As System.Nullable(Of Integer)

	Private _NAZEVTRASY As String

	Private _OBEC As String

	Private _POZNAMKA As String

	''' <summary>
	''' The last two fields are plain Int columns like OKRSEK and IDTRASY, held nullable for the
	''' same NULL handling.
	''' </summary>
	Private _OKRSEK_BARVA As System.Nullable(Of Integer)

	Private _TRASA_BARVA As System.Nullable(Of Integer)

	''' <summary>
	''' LINQ to SQL needs a public parameterless constructor to create each row object before
	''' filling its fields; nothing is initialised here, so every property reads Nothing until set.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

	''' <summary>
	''' The Storage string names the backing field the mapper uses directly; the DbType text
	''' describes the column's database type and is not checked by the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
	Public Property DATUM() As System.Nullable(Of Date)
		Get
			' The result can be Nothing, so callers must test HasValue before reading Value, or
			' Value throws InvalidOperationException.
			Return Me._DATUM
		End Get
		Set
			' Nullable.Equals treats two Nothing values as equal and Nothing versus a date as
			' unequal: field Nothing and value Nothing skips the assignment, while field Nothing
			' and value set to a date stores it.
			If (Me._DATUM.Equals(value) = false)  _
						Then
				Me._DATUM = value
			End If
		End Set
	End Property

	''' <summary>
	''' A Bit column mapped to Nullable(Of Boolean) gives three states: True, False and Nothing for
	''' NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit")>  _
	Public Property DVOJICE() As System.Nullable(Of Boolean)
		Get
			Return Me._DVOJICE
		End Get
		Set
			' False and Nothing are not equal here, so setting False over a field that holds
			' Nothing does assign.
			If (Me._DVOJICE.Equals(value) = false)  _
						Then
				Me._DVOJICE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			' With the field holding 5, setting 5 makes Equals return True and the assignment is
			' skipped; setting 6 stores it.
			If (Me._ID.Equals(value) = false)  _
						Then
				Me._ID = value
			End If
		End Set
	End Property

	''' <summary>
	''' NVarChar(10) limits length only on the database side; the setter accepts and keeps a longer
	''' string unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>  _
	Public Property TITUL() As String
		Get
			Return Me._TITUL
		End Get
		Set
			' The shared String.Equals compares ordinally and accepts Nothing on either side:
			' "abc" over "ABC" is stored as different, and "" over Nothing is stored because an
			' empty string does not equal Nothing.
			If (String.Equals(Me._TITUL, value) = false)  _
						Then
				Me._TITUL = value
			End If
		End Set
	End Property

	''' <summary>
	''' A value longer than 36 characters stays in the object as given; the limit only applies if
	''' the value is written back to a column of this type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			If (String.Equals(Me._PRAJM, value) = false)  _
						Then
				Me._PRAJM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
	Public Property OSCIS() As System.Nullable(Of Integer)
		Get
			Return Me._OSCIS
		End Get
		Set
			If (Me._OSCIS.Equals(value) = false)  _
						Then
				Me._OSCIS = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>  _
	Public Property ULICE() As String
		Get
			Return Me._ULICE
		End Get
		Set
			If (String.Equals(Me._ULICE, value) = false)  _
						Then
				Me._ULICE = value
			End If
		End Set
	End Property

	''' <summary>
	''' Held as text rather than a number, so a value such as "01234" keeps its leading zero.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>  _
	Public Property PSC() As String
		Get
			Return Me._PSC
		End Get
		Set
			If (String.Equals(Me._PSC, value) = false)  _
						Then
				Me._PSC = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>  _
	Public Property MESTO() As String
		Get
			Return Me._MESTO
		End Get
		Set
			If (String.Equals(Me._MESTO, value) = false)  _
						Then
				Me._MESTO = value
			End If
		End Set
	End Property

	''' <summary>
	''' Scale 0 means values read from the database are whole numbers; a fractional value set in
	''' code is still stored in the object as given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)")>  _
	Public Property SIPO() As System.Nullable(Of Decimal)
		Get
			Return Me._SIPO
		End Get
		Set
			If (Me._SIPO.Equals(value) = false)  _
						Then
				Me._SIPO = value
			End If
		End Set
	End Property

	''' <summary>
	''' VarChar is non-Unicode on the database side and holds at most 4 characters there; the String
	''' property itself has no such limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>  _
	Public Property MESICROK() As String
		Get
			Return Me._MESICROK
		End Get
		Set
			If (String.Equals(Me._MESICROK, value) = false)  _
						Then
				Me._MESICROK = value
			End If
		End Set
	End Property

	''' <summary>
	''' Money keeps four decimal places, so 10.5 arrives as 10.5000; Decimal equality ignores
	''' trailing zeros, so setting 10.5 over 10.5000 is treated as equal and skipped.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Money")>  _
	Public Property NEOBEDY() As System.Nullable(Of Decimal)
		Get
			Return Me._NEOBEDY
		End Get
		Set
			If (Me._NEOBEDY.Equals(value) = false)  _
						Then
				Me._NEOBEDY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Money")>  _
	Public Property OBEDY() As System.Nullable(Of Decimal)
		Get
			Return Me._OBEDY
		End Get
		Set
			If (Me._OBEDY.Equals(value) = false)  _
						Then
				Me._OBEDY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Decimal)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false)  _
						Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	''' <summary>
	''' The class does not recompute this from the other amounts; whatever the column or the caller
	''' provided is returned, even if it differs from their sum.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			If (Me._CELKEM.Equals(value) = false)  _
						Then
				Me._CELKEM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZEPLATIT", DbType:="Money")>  _
	Public Property MUZEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._MUZEPLATIT
		End Get
		Set
			If (Me._MUZEPLATIT.Equals(value) = false)  _
						Then
				Me._MUZEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Money")>  _
	Public Property BUDEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._BUDEPLATIT
		End Get
		Set
			If (Me._BUDEPLATIT.Equals(value) = false)  _
						Then
				Me._BUDEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEBUDEPLATIT", DbType:="Money")>  _
	Public Property NEBUDEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._NEBUDEPLATIT
		End Get
		Set
			If (Me._NEBUDEPLATIT.Equals(value) = false)  _
						Then
				Me._NEBUDEPLATIT = value
			End If
		End Set
	End Property

	''' <summary>
	''' An Int column; Nothing here means NULL, not zero, so a lookup on this value must handle a
	''' missing number.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>  _
	Public Property OKRSEK() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (Me._OKRSEK.Equals(value) = false)  _
						Then
				Me._OKRSEK = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>  _
	Public Property JMENO() As String
		Get
			Return Me._JMENO
		End Get
		Set
			If (String.Equals(Me._JMENO, value) = false)  _
						Then
				Me._JMENO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>  _
	Public Property PRIJMENI() As String
		Get
			Return Me._PRIJMENI
		End Get
		Set
			If (String.Equals(Me._PRIJMENI, value) = false)  _
						Then
				Me._PRIJMENI = value
			End If
		End Set
	End Property

	''' <summary>
	''' Held as a nullable integer, so a column that is NULL reads back as Nothing rather than 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>  _
	Public Property SLOZENKA() As System.Nullable(Of Integer)
		Get
			Return Me._SLOZENKA
		End Get
		Set
			If (Me._SLOZENKA.Equals(value) = false)  _
						Then
				Me._SLOZENKA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>  _
	Public Property ZPUSOBUHRADY() As String
		Get
			Return Me._ZPUSOBUHRADY
		End Get
		Set
			If (String.Equals(Me._ZPUSOBUHRADY, value) = false)  _
						Then
				Me._ZPUSOBUHRADY = value
			End If
		End Set
	End Property

	''' <summary>
	''' Non-Unicode VarChar(100) on the database side; characters outside the column's code page may
	''' not survive storage there, though the String here keeps them.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(100)")>  _
	Public Property CJEDNACI() As String
		Get
			Return Me._CJEDNACI
		End Get
		Set
			If (String.Equals(Me._CJEDNACI, value) = false)  _
						Then
				Me._CJEDNACI = value
			End If
		End Set
	End Property

	''' <summary>
	''' The setter does not check the format or length of this text; only the NVarChar(13) column
	''' bounds it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>  _
	Public Property RODNE() As String
		Get
			Return Me._RODNE
		End Get
		Set
			If (String.Equals(Me._RODNE, value) = false)  _
						Then
				Me._RODNE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVA", DbType:="Money")>  _
	Public Property STRAVA() As System.Nullable(Of Decimal)
		Get
			Return Me._STRAVA
		End Get
		Set
			If (Me._STRAVA.Equals(value) = false)  _
						Then
				Me._STRAVA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>  _
	Public Property NAZEVOKRSKU() As String
		Get
			Return Me._NAZEVOKRSKU
		End Get
		Set
			If (String.Equals(Me._NAZEVOKRSKU, value) = false)  _
						Then
				Me._NAZEVOKRSKU = value
			End If
		End Set
	End Property

	''' <summary>
	''' In VB arithmetic a Nothing operand gives Nothing, so ZAPLACENO being Nothing plus 100 yields
	''' Nothing rather than 100.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPLACENO", DbType:="Money")>  _
	Public Property ZAPLACENO() As System.Nullable(Of Decimal)
		Get
			Return Me._ZAPLACENO
		End Get
		Set
			If (Me._ZAPLACENO.Equals(value) = false)  _
						Then
				Me._ZAPLACENO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>  _
	Public Property IDTRASY() As System.Nullable(Of Integer)
		Get
			Return Me._IDTRASY
		End Get
		Set
			If (Me._IDTRASY.Equals(value) = false)  _
						Then
				Me._IDTRASY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(40)")>  _
	Public Property NAZEVTRASY() As String
		Get
			Return Me._NAZEVTRASY
		End Get
		Set
			If (String.Equals(Me._NAZEVTRASY, value) = false)  _
						Then
				Me._NAZEVTRASY = value
			End If
		End Set
	End Property

	''' <summary>
	''' The widest text column at VarChar(200); again the setter enforces no length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEC", DbType:="VarChar(200)")>  _
	Public Property OBEC() As String
		Get
			Return Me._OBEC
		End Get
		Set
			If (String.Equals(Me._OBEC, value) = false)  _
						Then
				Me._OBEC = value
			End If
		End Set
	End Property

	''' <summary>
	''' VarChar(10), non-Unicode, unlike most of the other text columns, which are NVarChar.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10)")>  _
	Public Property POZNAMKA() As String
		Get
			Return Me._POZNAMKA
		End Get
		Set
			If (String.Equals(Me._POZNAMKA, value) = false)  _
						Then
				Me._POZNAMKA = value
			End If
		End Set
	End Property

	''' <summary>
	''' Int column held as Nullable(Of Integer); the class applies no range to it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>  _
	Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK_BARVA
		End Get
		Set
			If (Me._OKRSEK_BARVA.Equals(value) = false)  _
						Then
				Me._OKRSEK_BARVA = value
			End If
		End Set
	End Property

	''' <summary>
	''' The last mapped column; every property in this class follows the same read-through getter
	''' and compare-then-assign setter pattern.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>  _
	Public Property TRASA_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._TRASA_BARVA
		End Get
		Set
			If (Me._TRASA_BARVA.Equals(value) = false)  _
						Then
				Me._TRASA_BARVA = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Repeats the first class column for column, with the same field types, Storage names and DbTypes;
''' the two are distinct types, so a row of one cannot be passed where the other is expected, and
''' values move between them only by copying each property.
''' </summary>
Public Class Spps9SeznamDluznikuViceMesicuSpojenychDopreduResult
	''' <summary>
	''' A change to a column's type or storage here has to be matched in its attribute below, and in
	''' the first class if both are to keep the same shape.
	''' </summary>
	Private _DATUM As System.Nullable(Of Date)

	Private _DVOJICE As System.Nullable(Of Boolean)

	Private _ID As System.Nullable(Of Integer)

	Private _TITUL As String

	Private _PRAJM As String

	Private _OSCIS As System.Nullable(Of Integer)

	Private _ULICE As String

	Private _PSC As String

	Private _MESTO As String

	Private _SIPO As System.Nullable(Of Decimal)

	Private _MESICROK As String

	Private _NEOBEDY As System.Nullable(Of Decimal)

	Private _OBEDY As System.Nullable(Of Decimal)

	Private _FAKULTATIVNI As System.Nullable(Of Decimal)

	Private _CELKEM As System.Nullable(Of Decimal)

	Private _MUZEPLATIT As System.Nullable(Of Decimal)

	Private _BUDEPLATIT As System.Nullable(Of Decimal)

	Private _NEBUDEPLATIT As System.Nullable(Of Decimal)

	Private _OKRSEK As System.Nullable(Of Integer)

	Private _JMENO As String

	Private _PRIJMENI As String

	Private _SLOZENKA As System.Nullable(Of Integer)

	Private _ZPUSOBUHRADY As String

	Private _CJEDNACI As String

	Private _RODNE As String

	Private _STRAVA As System.Nullable(Of Decimal)

	Private _NAZEVOKRSKU As String

	Private _ZAPLACENO As System.Nullable(Of Decimal)

	Private _IDTRASY As System.Nullable(Of Integer)

	Private _NAZEVTRASY As String

	Private _OBEC As String

	Private _POZNAMKA As String

	Private _OKRSEK_BARVA As System.Nullable(Of Integer)

	Private _TRASA_BARVA As System.Nullable(Of Integer)

	''' <summary>
	''' MyBase.New only runs Object's constructor; no field gets a default, matching the first
	''' class.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub

	''' <summary>
	''' The compiler does not check the Storage string, so renaming the field without updating this
	''' text breaks only at run time, when LINQ to SQL reads the mapping.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
	Public Property DATUM() As System.Nullable(Of Date)
		Get
			Return Me._DATUM
		End Get
		Set
			' DateTime equality compares ticks only, so two values on the same day with different
			' times are unequal and assigned, while values differing only in Kind count as equal
			' and are skipped.
			If (Me._DATUM.Equals(value) = false)  _
						Then
				Me._DATUM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit")>  _
	Public Property DVOJICE() As System.Nullable(Of Boolean)
		Get
			Return Me._DVOJICE
		End Get
		Set
			If (Me._DVOJICE.Equals(value) = false)  _
						Then
				Me._DVOJICE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			' Nothing versus 0 counts as a change here, so clearing the field to Nothing after a 0
			' does assign.
			If (Me._ID.Equals(value) = false)  _
						Then
				Me._ID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>  _
	Public Property TITUL() As String
		Get
			Return Me._TITUL
		End Get
		Set
			' String.Equals is case-sensitive, so "Ing" over "ING" replaces the stored value.
			If (String.Equals(Me._TITUL, value) = false)  _
						Then
				Me._TITUL = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			If (String.Equals(Me._PRAJM, value) = false)  _
						Then
				Me._PRAJM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
	Public Property OSCIS() As System.Nullable(Of Integer)
		Get
			Return Me._OSCIS
		End Get
		Set
			If (Me._OSCIS.Equals(value) = false)  _
						Then
				Me._OSCIS = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>  _
	Public Property ULICE() As String
		Get
			Return Me._ULICE
		End Get
		Set
			If (String.Equals(Me._ULICE, value) = false)  _
						Then
				Me._ULICE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>  _
	Public Property PSC() As String
		Get
			Return Me._PSC
		End Get
		Set
			If (String.Equals(Me._PSC, value) = false)  _
						Then
				Me._PSC = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>  _
	Public Property MESTO() As String
		Get
			Return Me._MESTO
		End Get
		Set
			If (String.Equals(Me._MESTO, value) = false)  _
						Then
				Me._MESTO = value
			End If
		End Set
	End Property

	''' <summary>
	''' Same Decimal(18,0) mapping as in the first class, so rows of either type read this column as
	''' a whole number.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)")>  _
	Public Property SIPO() As System.Nullable(Of Decimal)
		Get
			Return Me._SIPO
		End Get
		Set
			If (Me._SIPO.Equals(value) = false)  _
						Then
				Me._SIPO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>  _
	Public Property MESICROK() As String
		Get
			Return Me._MESICROK
		End Get
		Set
			If (String.Equals(Me._MESICROK, value) = false)  _
						Then
				Me._MESICROK = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Money")>  _
	Public Property NEOBEDY() As System.Nullable(Of Decimal)
		Get
			Return Me._NEOBEDY
		End Get
		Set
			' Decimal.Equals compares numeric value, so 0 and 0.00 are equal and setting one over
			' the other leaves the field as it was.
			If (Me._NEOBEDY.Equals(value) = false)  _
						Then
				Me._NEOBEDY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Money")>  _
	Public Property OBEDY() As System.Nullable(Of Decimal)
		Get
			Return Me._OBEDY
		End Get
		Set
			If (Me._OBEDY.Equals(value) = false)  _
						Then
				Me._OBEDY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>  _
	Public Property FAKULTATIVNI() As System.Nullable(Of Decimal)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false)  _
						Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
	Public Property CELKEM() As System.Nullable(Of Decimal)
		Get
			Return Me._CELKEM
		End Get
		Set
			' As in the first class, no relation between this total and the other Money fields is
			' enforced.
			If (Me._CELKEM.Equals(value) = false)  _
						Then
				Me._CELKEM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZEPLATIT", DbType:="Money")>  _
	Public Property MUZEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._MUZEPLATIT
		End Get
		Set
			If (Me._MUZEPLATIT.Equals(value) = false)  _
						Then
				Me._MUZEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Money")>  _
	Public Property BUDEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._BUDEPLATIT
		End Get
		Set
			If (Me._BUDEPLATIT.Equals(value) = false)  _
						Then
				Me._BUDEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEBUDEPLATIT", DbType:="Money")>  _
	Public Property NEBUDEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._NEBUDEPLATIT
		End Get
		Set
			If (Me._NEBUDEPLATIT.Equals(value) = false)  _
						Then
				Me._NEBUDEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>  _
	Public Property OKRSEK() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (Me._OKRSEK.Equals(value) = false)  _
						Then
				Me._OKRSEK = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>  _
	Public Property JMENO() As String
		Get
			Return Me._JMENO
		End Get
		Set
			' NVarChar(15) for this column and NVarChar(20) for PRIJMENI bound the text only in
			' the database.
			If (String.Equals(Me._JMENO, value) = false)  _
						Then
				Me._JMENO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>  _
	Public Property PRIJMENI() As String
		Get
			Return Me._PRIJMENI
		End Get
		Set
			If (String.Equals(Me._PRIJMENI, value) = false)  _
						Then
				Me._PRIJMENI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>  _
	Public Property SLOZENKA() As System.Nullable(Of Integer)
		Get
			Return Me._SLOZENKA
		End Get
		Set
			If (Me._SLOZENKA.Equals(value) = false)  _
						Then
				Me._SLOZENKA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>  _
	Public Property ZPUSOBUHRADY() As String
		Get
			Return Me._ZPUSOBUHRADY
		End Get
		Set
			If (String.Equals(Me._ZPUSOBUHRADY, value) = false)  _
						Then
				Me._ZPUSOBUHRADY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(100)")>  _
	Public Property CJEDNACI() As String
		Get
			Return Me._CJEDNACI
		End Get
		Set
			If (String.Equals(Me._CJEDNACI, value) = false)  _
						Then
				Me._CJEDNACI = value
			End If
		End Set
	End Property

	''' <summary>
	''' Stored as text of up to 13 characters on the database side, so any separators in it are kept
	''' as given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>  _
	Public Property RODNE() As String
		Get
			Return Me._RODNE
		End Get
		Set
			If (String.Equals(Me._RODNE, value) = false)  _
						Then
				Me._RODNE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVA", DbType:="Money")>  _
	Public Property STRAVA() As System.Nullable(Of Decimal)
		Get
			Return Me._STRAVA
		End Get
		Set
			If (Me._STRAVA.Equals(value) = false)  _
						Then
				Me._STRAVA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>  _
	Public Property NAZEVOKRSKU() As String
		Get
			Return Me._NAZEVOKRSKU
		End Get
		Set
			If (String.Equals(Me._NAZEVOKRSKU, value) = false)  _
						Then
				Me._NAZEVOKRSKU = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPLACENO", DbType:="Money")>  _
	Public Property ZAPLACENO() As System.Nullable(Of Decimal)
		Get
			' Returns Nothing for a NULL column; sums built from this value with VB lifted
			' operators also become Nothing.
			Return Me._ZAPLACENO
		End Get
		Set
			If (Me._ZAPLACENO.Equals(value) = false)  _
						Then
				Me._ZAPLACENO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>  _
	Public Property IDTRASY() As System.Nullable(Of Integer)
		Get
			Return Me._IDTRASY
		End Get
		Set
			If (Me._IDTRASY.Equals(value) = false)  _
						Then
				Me._IDTRASY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(40)")>  _
	Public Property NAZEVTRASY() As String
		Get
			Return Me._NAZEVTRASY
		End Get
		Set
			If (String.Equals(Me._NAZEVTRASY, value) = false)  _
						Then
				Me._NAZEVTRASY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEC", DbType:="VarChar(200)")>  _
	Public Property OBEC() As String
		Get
			Return Me._OBEC
		End Get
		Set
			If (String.Equals(Me._OBEC, value) = false)  _
						Then
				Me._OBEC = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10)")>  _
	Public Property POZNAMKA() As String
		Get
			Return Me._POZNAMKA
		End Get
		Set
			' Any text is accepted; the VarChar(10) limit applies only in the database.
			If (String.Equals(Me._POZNAMKA, value) = false)  _
						Then
				Me._POZNAMKA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>  _
	Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK_BARVA
		End Get
		Set
			If (Me._OKRSEK_BARVA.Equals(value) = false)  _
						Then
				Me._OKRSEK_BARVA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>  _
	Public Property TRASA_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._TRASA_BARVA
		End Get
		Set
			' The final column of this row type; its compare-then-assign step matches every other
			' nullable property in both classes.
			If (Me._TRASA_BARVA.Equals(value) = false)  _
						Then
				Me._TRASA_BARVA = value
			End If
		End Set
	End Property
End Class
