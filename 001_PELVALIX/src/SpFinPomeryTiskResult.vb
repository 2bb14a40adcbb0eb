' Holds one row of a two-sided financial result set, mapped with LINQ to SQL column attributes so
' the materializer can fill it by column name. Apart from ID, PARTNER_ID and the KR/PR pair, the
' fields form two parallel blocks, KF and PF, whose suffixes, CLR types and DbTypes match one for
' one. A change to a column in one block therefore has a twin to check in the other. There is no
' Table attribute, so instances are plain row shapes rather than tracked entities. Each column's
' Storage names its private field, so LINQ to SQL writes the fields directly while callers go
' through the property setters.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class SpFinPomeryTiskResult
	
	''' <summary>
	''' Every value-typed field in this class is Nullable, so a NULL in the incoming result set
	''' becomes Nothing instead of making materialization fail; check HasValue before reading Value.
	''' </summary>
	Private _ID As System.Nullable(Of Integer)
	
	''' <summary>
	''' PARTNER_ID is an Int column like ID but independent of it; nothing in this class relates the
	''' two values or requires either one to be set.
	''' </summary>
	Private _PARTNER_ID As System.Nullable(Of Integer)
	
	''' <summary>
	''' KRCJEDNACI and PRCJEDNACI are the only NVarChar(40) columns here; the String type does not
	''' enforce that limit, so a longer value set in code is kept in memory as given.
	''' </summary>
	Private _KRCJEDNACI As String
	
	Private _PRCJEDNACI As String
	
	''' <summary>
	''' The KF block starts here and runs to _KFZTPPRISPEVEK, sorted by suffix ignoring case; the PF
	''' block below uses the same order, so fields at matching positions always pair up.
	''' </summary>
	Private _Kfclenspb As System.Nullable(Of Boolean)
	
	''' <summary>
	''' The three CO text fields on each side are NVarChar(20) and numbered 1 to 3, like the
	''' DALSIPRIJEM and DALSIVYDAJ amount fields; nothing in this class ties a text to an amount.
	''' </summary>
	Private _KFCOJEDALSIPRIJEM1 As String
	
	Private _KFCOJEDALSIPRIJEM2 As String
	
	Private _KFCOJEDALSIPRIJEM3 As String
	
	Private _KFCOJEDALSIVYDAJ1 As String
	
	Private _KFCOJEDALSIVYDAJ2 As String
	
	Private _KFCOJEDALSIVYDAJ3 As String
	
	''' <summary>
	''' Money-typed fields map to Decimal; SQL money keeps four fractional digits, so an amount such
	''' as 12.5 comes back numerically equal to 12.5000.
	''' </summary>
	Private _KFDALSIPRIJEM1 As System.Nullable(Of Decimal)
	
	Private _KFDALSIPRIJEM2 As System.Nullable(Of Decimal)
	
	Private _KFDALSIPRIJEM3 As System.Nullable(Of Decimal)
	
	Private _KFDALSIVYDAJ1 As System.Nullable(Of Decimal)
	
	Private _KFDALSIVYDAJ2 As System.Nullable(Of Decimal)
	
	Private _KFDALSIVYDAJ3 As System.Nullable(Of Decimal)
	
	''' <summary>
	''' Most KF fields from here on are Money; the exceptions in this run are FINPOMERYPARTNERA,
	''' ROZHODNUTI and TYPDUCHODU as Int, and SPOLPOSUZ as TinyInt.
	''' </summary>
	Private _KFDIETAPRISPEVEK As System.Nullable(Of Decimal)
	
	Private _KFDUCHOD As System.Nullable(Of Decimal)
	
	Private _KFFINPOMERYPARTNERA As System.Nullable(Of Integer)
	
	Private _KFNAJEM As System.Nullable(Of Decimal)
	
	Private _KFPLBEZMOCNOST As System.Nullable(Of Decimal)
	
	Private _KFPLPRISPEVKY As System.Nullable(Of Decimal)
	
	Private _KFPRIJEM As System.Nullable(Of Decimal)
	
	Private _KFROZHODNUTI As System.Nullable(Of Integer)
	
	Private _KFSOCPOTREBNOST As System.Nullable(Of Decimal)
	
	''' <summary>
	''' TinyInt maps to Byte, so this field holds 0 to 255; converting a larger Integer such as 300
	''' to Byte throws OverflowException before the setter is reached.
	''' </summary>
	Private _KFSPOLPOSUZ As System.Nullable(Of Byte)
	
	Private _KFTYPDUCHODU As System.Nullable(Of Integer)
	
	Private _KFZMDOMACNOST As System.Nullable(Of Decimal)
	
	Private _KFZMVYZIVA As System.Nullable(Of Decimal)
	
	Private _KFZTPPRISPEVEK As System.Nullable(Of Decimal)
	
	''' <summary>
	''' The PF block mirrors the KF block field for field; apart from the prefix, the only mapping
	''' difference is the explicit column Name on Kfclenspb.
	''' </summary>
	Private _PFclenspb As System.Nullable(Of Boolean)
	
	Private _PFCOJEDALSIPRIJEM1 As String
	
	Private _PFCOJEDALSIPRIJEM2 As String
	
	Private _PFCOJEDALSIPRIJEM3 As String
	
	Private _PFCOJEDALSIVYDAJ1 As String
	
	Private _PFCOJEDALSIVYDAJ2 As String
	
	Private _PFCOJEDALSIVYDAJ3 As String
	
	Private _PFDALSIPRIJEM1 As System.Nullable(Of Decimal)
	
	Private _PFDALSIPRIJEM2 As System.Nullable(Of Decimal)
	
	Private _PFDALSIPRIJEM3 As System.Nullable(Of Decimal)
	
	Private _PFDALSIVYDAJ1 As System.Nullable(Of Decimal)
	
	Private _PFDALSIVYDAJ2 As System.Nullable(Of Decimal)
	
	Private _PFDALSIVYDAJ3 As System.Nullable(Of Decimal)
	
	Private _PFDIETAPRISPEVEK As System.Nullable(Of Decimal)
	
	Private _PFDUCHOD As System.Nullable(Of Decimal)
	
	Private _PFFINPOMERYPARTNERA As System.Nullable(Of Integer)
	
	Private _PFNAJEM As System.Nullable(Of Decimal)
	
	Private _PFPLBEZMOCNOST As System.Nullable(Of Decimal)
	
	Private _PFPLPRISPEVKY As System.Nullable(Of Decimal)
	
	Private _PFPRIJEM As System.Nullable(Of Decimal)
	
	Private _PFROZHODNUTI As System.Nullable(Of Integer)
	
	Private _PFSOCPOTREBNOST As System.Nullable(Of Decimal)
	
	Private _PFSPOLPOSUZ As System.Nullable(Of Byte)
	
	Private _PFTYPDUCHODU As System.Nullable(Of Integer)
	
	Private _PFZMDOMACNOST As System.Nullable(Of Decimal)
	
	Private _PFZMVYZIVA As System.Nullable(Of Decimal)
	
	Private _PFZTPPRISPEVEK As System.Nullable(Of Decimal)
	
	''' <summary>
	''' The public parameterless constructor lets LINQ to SQL create one instance per row before it
	''' assigns fields through their Storage names; with only parameterized constructors the rows
	''' could not be materialized.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' ID has no IsPrimaryKey flag and the class has no Table attribute, so LINQ to SQL does no
	''' identity tracking here; two rows with the same ID stay separate objects.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			' Each setter assigns only when the new value differs. Nullable Equals treats Nothing
			' as equal to Nothing and unequal to any number, so going from Nothing to 5 assigns,
			' while 5 over 5 does not. No change event is raised either way, so the check only
			' skips a redundant write.
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARTNER_ID", DbType:="Int")>  _
	Public Property PARTNER_ID() As System.Nullable(Of Integer)
		Get
			Return Me._PARTNER_ID
		End Get
		Set
			' Same compare-then-assign guard as ID; zero or negative numbers are accepted, because
			' the setter checks only equality.
			If (Me._PARTNER_ID.Equals(value) = false) Then
				Me._PARTNER_ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Because Storage points at _KRCJEDNACI, a row loaded from the database bypasses this setter;
	''' only code that assigns the property runs the comparison.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KRCJEDNACI", DbType:="NVarChar(40)")>  _
	Public Property KRCJEDNACI() As String
		Get
			Return Me._KRCJEDNACI
		End Get
		Set
			' This is the shared two-argument String.Equals, so it accepts Nothing on either side
			' without throwing and compares ordinally: Nothing against Nothing is equal, while
			' "ab" against "AB" differs and is assigned.
			If (String.Equals(Me._KRCJEDNACI, value) = false) Then
				Me._KRCJEDNACI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRCJEDNACI", DbType:="NVarChar(40)")>  _
	Public Property PRCJEDNACI() As String
		Get
			Return Me._PRCJEDNACI
		End Get
		Set
			' PRCJEDNACI uses the same String.Equals guard as KRCJEDNACI; clearing it means
			' assigning Nothing, since the class has no separate reset.
			If (String.Equals(Me._PRCJEDNACI, value) = false) Then
				Me._PRCJEDNACI = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name sets the result column to lowercase kfclenspb while the property keeps its mixed-case
	''' name; every other column in the class is matched by its member name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kfclenspb", DbType:="Bit", Name:="kfclenspb")>  _
	Public Property Kfclenspb() As System.Nullable(Of Boolean)
		Get
			Return Me._Kfclenspb
		End Get
		Set
			' A Bit column mapped to Nullable(Of Boolean) has three states; in VB an If on a
			' Nothing value takes the False branch, so Nothing and False look alike there.
			If (Me._Kfclenspb.Equals(value) = false) Then
				Me._Kfclenspb = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFCOJEDALSIPRIJEM1", DbType:="NVarChar(20)")>  _
	Public Property KFCOJEDALSIPRIJEM1() As String
		Get
			Return Me._KFCOJEDALSIPRIJEM1
		End Get
		Set
			If (String.Equals(Me._KFCOJEDALSIPRIJEM1, value) = false) Then
				Me._KFCOJEDALSIPRIJEM1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFCOJEDALSIPRIJEM2", DbType:="NVarChar(20)")>  _
	Public Property KFCOJEDALSIPRIJEM2() As String
		Get
			Return Me._KFCOJEDALSIPRIJEM2
		End Get
		Set
			If (String.Equals(Me._KFCOJEDALSIPRIJEM2, value) = false) Then
				Me._KFCOJEDALSIPRIJEM2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFCOJEDALSIPRIJEM3", DbType:="NVarChar(20)")>  _
	Public Property KFCOJEDALSIPRIJEM3() As String
		Get
			Return Me._KFCOJEDALSIPRIJEM3
		End Get
		Set
			If (String.Equals(Me._KFCOJEDALSIPRIJEM3, value) = false) Then
				Me._KFCOJEDALSIPRIJEM3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFCOJEDALSIVYDAJ1", DbType:="NVarChar(20)")>  _
	Public Property KFCOJEDALSIVYDAJ1() As String
		Get
			Return Me._KFCOJEDALSIVYDAJ1
		End Get
		Set
			If (String.Equals(Me._KFCOJEDALSIVYDAJ1, value) = false) Then
				Me._KFCOJEDALSIVYDAJ1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFCOJEDALSIVYDAJ2", DbType:="NVarChar(20)")>  _
	Public Property KFCOJEDALSIVYDAJ2() As String
		Get
			Return Me._KFCOJEDALSIVYDAJ2
		End Get
		Set
			If (String.Equals(Me._KFCOJEDALSIVYDAJ2, value) = false) Then
				Me._KFCOJEDALSIVYDAJ2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFCOJEDALSIVYDAJ3", DbType:="NVarChar(20)")>  _
	Public Property KFCOJEDALSIVYDAJ3() As String
		Get
			Return Me._KFCOJEDALSIVYDAJ3
		End Get
		Set
			If (String.Equals(Me._KFCOJEDALSIVYDAJ3, value) = false) Then
				Me._KFCOJEDALSIVYDAJ3 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' KFDALSIPRIJEM1 begins the six numbered KF amounts, two groups of 1 to 3 named DALSIPRIJEM
	''' and DALSIVYDAJ; the class keeps no totals or links between them.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDALSIPRIJEM1", DbType:="Money")>  _
	Public Property KFDALSIPRIJEM1() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDALSIPRIJEM1
		End Get
		Set
			' Decimal equality compares numeric value, not scale: with 1.0 stored, assigning 1.00
			' counts as equal and is skipped, so the field keeps the 1.0 value and its scale.
			If (Me._KFDALSIPRIJEM1.Equals(value) = false) Then
				Me._KFDALSIPRIJEM1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDALSIPRIJEM2", DbType:="Money")>  _
	Public Property KFDALSIPRIJEM2() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDALSIPRIJEM2
		End Get
		Set
			If (Me._KFDALSIPRIJEM2.Equals(value) = false) Then
				Me._KFDALSIPRIJEM2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDALSIPRIJEM3", DbType:="Money")>  _
	Public Property KFDALSIPRIJEM3() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDALSIPRIJEM3
		End Get
		Set
			If (Me._KFDALSIPRIJEM3.Equals(value) = false) Then
				Me._KFDALSIPRIJEM3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDALSIVYDAJ1", DbType:="Money")>  _
	Public Property KFDALSIVYDAJ1() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDALSIVYDAJ1
		End Get
		Set
			If (Me._KFDALSIVYDAJ1.Equals(value) = false) Then
				Me._KFDALSIVYDAJ1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDALSIVYDAJ2", DbType:="Money")>  _
	Public Property KFDALSIVYDAJ2() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDALSIVYDAJ2
		End Get
		Set
			If (Me._KFDALSIVYDAJ2.Equals(value) = false) Then
				Me._KFDALSIVYDAJ2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDALSIVYDAJ3", DbType:="Money")>  _
	Public Property KFDALSIVYDAJ3() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDALSIVYDAJ3
		End Get
		Set
			If (Me._KFDALSIVYDAJ3.Equals(value) = false) Then
				Me._KFDALSIVYDAJ3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDIETAPRISPEVEK", DbType:="Money")>  _
	Public Property KFDIETAPRISPEVEK() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDIETAPRISPEVEK
		End Get
		Set
			' Assigning a Decimal with more than four fractional digits, such as 0.12345, keeps
			' all the digits in memory; the four-digit limit of money applies only in the
			' database.
			If (Me._KFDIETAPRISPEVEK.Equals(value) = false) Then
				Me._KFDIETAPRISPEVEK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFDUCHOD", DbType:="Money")>  _
	Public Property KFDUCHOD() As System.Nullable(Of Decimal)
		Get
			Return Me._KFDUCHOD
		End Get
		Set
			If (Me._KFDUCHOD.Equals(value) = false) Then
				Me._KFDUCHOD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFFINPOMERYPARTNERA", DbType:="Int")>  _
	Public Property KFFINPOMERYPARTNERA() As System.Nullable(Of Integer)
		Get
			Return Me._KFFINPOMERYPARTNERA
		End Get
		Set
			If (Me._KFFINPOMERYPARTNERA.Equals(value) = false) Then
				Me._KFFINPOMERYPARTNERA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFNAJEM", DbType:="Money")>  _
	Public Property KFNAJEM() As System.Nullable(Of Decimal)
		Get
			Return Me._KFNAJEM
		End Get
		Set
			If (Me._KFNAJEM.Equals(value) = false) Then
				Me._KFNAJEM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFPLBEZMOCNOST", DbType:="Money")>  _
	Public Property KFPLBEZMOCNOST() As System.Nullable(Of Decimal)
		Get
			Return Me._KFPLBEZMOCNOST
		End Get
		Set
			If (Me._KFPLBEZMOCNOST.Equals(value) = false) Then
				Me._KFPLBEZMOCNOST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFPLPRISPEVKY", DbType:="Money")>  _
	Public Property KFPLPRISPEVKY() As System.Nullable(Of Decimal)
		Get
			Return Me._KFPLPRISPEVKY
		End Get
		Set
			If (Me._KFPLPRISPEVKY.Equals(value) = false) Then
				Me._KFPLPRISPEVKY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFPRIJEM", DbType:="Money")>  _
	Public Property KFPRIJEM() As System.Nullable(Of Decimal)
		Get
			Return Me._KFPRIJEM
		End Get
		Set
			If (Me._KFPRIJEM.Equals(value) = false) Then
				Me._KFPRIJEM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFROZHODNUTI", DbType:="Int")>  _
	Public Property KFROZHODNUTI() As System.Nullable(Of Integer)
		Get
			Return Me._KFROZHODNUTI
		End Get
		Set
			If (Me._KFROZHODNUTI.Equals(value) = false) Then
				Me._KFROZHODNUTI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFSOCPOTREBNOST", DbType:="Money")>  _
	Public Property KFSOCPOTREBNOST() As System.Nullable(Of Decimal)
		Get
			Return Me._KFSOCPOTREBNOST
		End Get
		Set
			If (Me._KFSOCPOTREBNOST.Equals(value) = false) Then
				Me._KFSOCPOTREBNOST = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' KFSPOLPOSUZ and its PF twin are the only TinyInt columns, so they are the only properties
	''' typed Nullable(Of Byte); comparing them with Integer literals widens them without loss.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFSPOLPOSUZ", DbType:="TinyInt")>  _
	Public Property KFSPOLPOSUZ() As System.Nullable(Of Byte)
		Get
			Return Me._KFSPOLPOSUZ
		End Get
		Set
			If (Me._KFSPOLPOSUZ.Equals(value) = false) Then
				Me._KFSPOLPOSUZ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFTYPDUCHODU", DbType:="Int")>  _
	Public Property KFTYPDUCHODU() As System.Nullable(Of Integer)
		Get
			Return Me._KFTYPDUCHODU
		End Get
		Set
			' KFTYPDUCHODU is an Int next to the Money-typed KFDUCHOD; they are separate columns,
			' and this class keeps no link between them.
			If (Me._KFTYPDUCHODU.Equals(value) = false) Then
				Me._KFTYPDUCHODU = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFZMDOMACNOST", DbType:="Money")>  _
	Public Property KFZMDOMACNOST() As System.Nullable(Of Decimal)
		Get
			Return Me._KFZMDOMACNOST
		End Get
		Set
			If (Me._KFZMDOMACNOST.Equals(value) = false) Then
				Me._KFZMDOMACNOST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFZMVYZIVA", DbType:="Money")>  _
	Public Property KFZMVYZIVA() As System.Nullable(Of Decimal)
		Get
			Return Me._KFZMVYZIVA
		End Get
		Set
			If (Me._KFZMVYZIVA.Equals(value) = false) Then
				Me._KFZMVYZIVA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KFZTPPRISPEVEK", DbType:="Money")>  _
	Public Property KFZTPPRISPEVEK() As System.Nullable(Of Decimal)
		Get
			Return Me._KFZTPPRISPEVEK
		End Get
		Set
			' KFZTPPRISPEVEK is the last KF property; the PF properties that follow keep the same
			' order as their fields.
			If (Me._KFZTPPRISPEVEK.Equals(value) = false) Then
				Me._KFZTPPRISPEVEK = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike Kfclenspb, this mapping has no Name, so the result column is matched by the member
	''' name PFclenspb itself.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFclenspb", DbType:="Bit")>  _
	Public Property PFclenspb() As System.Nullable(Of Boolean)
		Get
			Return Me._PFclenspb
		End Get
		Set
			If (Me._PFclenspb.Equals(value) = false) Then
				Me._PFclenspb = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' PF text fields repeat the KF ones: NVarChar(20), numbered 1 to 3, with the same ordinal,
	''' Nothing-aware comparison in the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFCOJEDALSIPRIJEM1", DbType:="NVarChar(20)")>  _
	Public Property PFCOJEDALSIPRIJEM1() As String
		Get
			Return Me._PFCOJEDALSIPRIJEM1
		End Get
		Set
			If (String.Equals(Me._PFCOJEDALSIPRIJEM1, value) = false) Then
				Me._PFCOJEDALSIPRIJEM1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFCOJEDALSIPRIJEM2", DbType:="NVarChar(20)")>  _
	Public Property PFCOJEDALSIPRIJEM2() As String
		Get
			Return Me._PFCOJEDALSIPRIJEM2
		End Get
		Set
			If (String.Equals(Me._PFCOJEDALSIPRIJEM2, value) = false) Then
				Me._PFCOJEDALSIPRIJEM2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFCOJEDALSIPRIJEM3", DbType:="NVarChar(20)")>  _
	Public Property PFCOJEDALSIPRIJEM3() As String
		Get
			Return Me._PFCOJEDALSIPRIJEM3
		End Get
		Set
			If (String.Equals(Me._PFCOJEDALSIPRIJEM3, value) = false) Then
				Me._PFCOJEDALSIPRIJEM3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFCOJEDALSIVYDAJ1", DbType:="NVarChar(20)")>  _
	Public Property PFCOJEDALSIVYDAJ1() As String
		Get
			Return Me._PFCOJEDALSIVYDAJ1
		End Get
		Set
			If (String.Equals(Me._PFCOJEDALSIVYDAJ1, value) = false) Then
				Me._PFCOJEDALSIVYDAJ1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFCOJEDALSIVYDAJ2", DbType:="NVarChar(20)")>  _
	Public Property PFCOJEDALSIVYDAJ2() As String
		Get
			Return Me._PFCOJEDALSIVYDAJ2
		End Get
		Set
			If (String.Equals(Me._PFCOJEDALSIVYDAJ2, value) = false) Then
				Me._PFCOJEDALSIVYDAJ2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFCOJEDALSIVYDAJ3", DbType:="NVarChar(20)")>  _
	Public Property PFCOJEDALSIVYDAJ3() As String
		Get
			Return Me._PFCOJEDALSIVYDAJ3
		End Get
		Set
			If (String.Equals(Me._PFCOJEDALSIVYDAJ3, value) = false) Then
				Me._PFCOJEDALSIVYDAJ3 = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' PF amounts use the same Money mapping as their KF counterparts, so the four-digit scale and
	''' value-based equality apply here too.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDALSIPRIJEM1", DbType:="Money")>  _
	Public Property PFDALSIPRIJEM1() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDALSIPRIJEM1
		End Get
		Set
			If (Me._PFDALSIPRIJEM1.Equals(value) = false) Then
				Me._PFDALSIPRIJEM1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDALSIPRIJEM2", DbType:="Money")>  _
	Public Property PFDALSIPRIJEM2() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDALSIPRIJEM2
		End Get
		Set
			If (Me._PFDALSIPRIJEM2.Equals(value) = false) Then
				Me._PFDALSIPRIJEM2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDALSIPRIJEM3", DbType:="Money")>  _
	Public Property PFDALSIPRIJEM3() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDALSIPRIJEM3
		End Get
		Set
			If (Me._PFDALSIPRIJEM3.Equals(value) = false) Then
				Me._PFDALSIPRIJEM3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDALSIVYDAJ1", DbType:="Money")>  _
	Public Property PFDALSIVYDAJ1() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDALSIVYDAJ1
		End Get
		Set
			If (Me._PFDALSIVYDAJ1.Equals(value) = false) Then
				Me._PFDALSIVYDAJ1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDALSIVYDAJ2", DbType:="Money")>  _
	Public Property PFDALSIVYDAJ2() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDALSIVYDAJ2
		End Get
		Set
			If (Me._PFDALSIVYDAJ2.Equals(value) = false) Then
				Me._PFDALSIVYDAJ2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDALSIVYDAJ3", DbType:="Money")>  _
	Public Property PFDALSIVYDAJ3() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDALSIVYDAJ3
		End Get
		Set
			If (Me._PFDALSIVYDAJ3.Equals(value) = false) Then
				Me._PFDALSIVYDAJ3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDIETAPRISPEVEK", DbType:="Money")>  _
	Public Property PFDIETAPRISPEVEK() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDIETAPRISPEVEK
		End Get
		Set
			If (Me._PFDIETAPRISPEVEK.Equals(value) = false) Then
				Me._PFDIETAPRISPEVEK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFDUCHOD", DbType:="Money")>  _
	Public Property PFDUCHOD() As System.Nullable(Of Decimal)
		Get
			Return Me._PFDUCHOD
		End Get
		Set
			If (Me._PFDUCHOD.Equals(value) = false) Then
				Me._PFDUCHOD = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Int maps to Nullable(Of Integer), so assigning a Decimal here needs an explicit conversion
	''' under Option Strict On; with Option Strict Off VB converts using banker's rounding, and 2.5
	''' becomes 2.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFFINPOMERYPARTNERA", DbType:="Int")>  _
	Public Property PFFINPOMERYPARTNERA() As System.Nullable(Of Integer)
		Get
			Return Me._PFFINPOMERYPARTNERA
		End Get
		Set
			If (Me._PFFINPOMERYPARTNERA.Equals(value) = false) Then
				Me._PFFINPOMERYPARTNERA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFNAJEM", DbType:="Money")>  _
	Public Property PFNAJEM() As System.Nullable(Of Decimal)
		Get
			Return Me._PFNAJEM
		End Get
		Set
			If (Me._PFNAJEM.Equals(value) = false) Then
				Me._PFNAJEM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFPLBEZMOCNOST", DbType:="Money")>  _
	Public Property PFPLBEZMOCNOST() As System.Nullable(Of Decimal)
		Get
			Return Me._PFPLBEZMOCNOST
		End Get
		Set
			If (Me._PFPLBEZMOCNOST.Equals(value) = false) Then
				Me._PFPLBEZMOCNOST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFPLPRISPEVKY", DbType:="Money")>  _
	Public Property PFPLPRISPEVKY() As System.Nullable(Of Decimal)
		Get
			Return Me._PFPLPRISPEVKY
		End Get
		Set
			If (Me._PFPLPRISPEVKY.Equals(value) = false) Then
				Me._PFPLPRISPEVKY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFPRIJEM", DbType:="Money")>  _
	Public Property PFPRIJEM() As System.Nullable(Of Decimal)
		Get
			Return Me._PFPRIJEM
		End Get
		Set
			If (Me._PFPRIJEM.Equals(value) = false) Then
				Me._PFPRIJEM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFROZHODNUTI", DbType:="Int")>  _
	Public Property PFROZHODNUTI() As System.Nullable(Of Integer)
		Get
			Return Me._PFROZHODNUTI
		End Get
		Set
			If (Me._PFROZHODNUTI.Equals(value) = false) Then
				Me._PFROZHODNUTI = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFSOCPOTREBNOST", DbType:="Money")>  _
	Public Property PFSOCPOTREBNOST() As System.Nullable(Of Decimal)
		Get
			Return Me._PFSOCPOTREBNOST
		End Get
		Set
			If (Me._PFSOCPOTREBNOST.Equals(value) = false) Then
				Me._PFSOCPOTREBNOST = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' PFSPOLPOSUZ keeps the TinyInt to Byte mapping of its KF twin; changing the DbType on only
	''' one side would give the two blocks different CLR types.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFSPOLPOSUZ", DbType:="TinyInt")>  _
	Public Property PFSPOLPOSUZ() As System.Nullable(Of Byte)
		Get
			Return Me._PFSPOLPOSUZ
		End Get
		Set
			If (Me._PFSPOLPOSUZ.Equals(value) = false) Then
				Me._PFSPOLPOSUZ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFTYPDUCHODU", DbType:="Int")>  _
	Public Property PFTYPDUCHODU() As System.Nullable(Of Integer)
		Get
			Return Me._PFTYPDUCHODU
		End Get
		Set
			If (Me._PFTYPDUCHODU.Equals(value) = false) Then
				Me._PFTYPDUCHODU = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFZMDOMACNOST", DbType:="Money")>  _
	Public Property PFZMDOMACNOST() As System.Nullable(Of Decimal)
		Get
			Return Me._PFZMDOMACNOST
		End Get
		Set
			If (Me._PFZMDOMACNOST.Equals(value) = false) Then
				Me._PFZMDOMACNOST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFZMVYZIVA", DbType:="Money")>  _
	Public Property PFZMVYZIVA() As System.Nullable(Of Decimal)
		Get
			Return Me._PFZMVYZIVA
		End Get
		Set
			If (Me._PFZMVYZIVA.Equals(value) = false) Then
				Me._PFZMVYZIVA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' PFZTPPRISPEVEK closes the PF block, at the same position as KFZTPPRISPEVEK in the KF block.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PFZTPPRISPEVEK", DbType:="Money")>  _
	Public Property PFZTPPRISPEVEK() As System.Nullable(Of Decimal)
		Get
			Return Me._PFZTPPRISPEVEK
		End Get
		Set
			' If value is Nothing while a number is stored, Equals returns False and the field is
			' cleared to Nothing; no setter in this class rejects a value.
			If (Me._PFZTPPRISPEVEK.Equals(value) = false) Then
				Me._PFZTPPRISPEVEK = value
			End If
		End Set
	End Property
	
End Class
