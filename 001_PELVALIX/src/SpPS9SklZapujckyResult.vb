' Represents one row of a result for LINQ to SQL. Each nullable property is bound by
' ColumnAttribute to a private Storage field and a SQL type, with Name used wherever the column
' text holds spaces or diacritics. The layout resembles the stock document classes, plus a Klient
' column and two money amounts. Setters store a value only when it differs, and nothing is derived
' inside the class.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SklZapujckyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Klient As String
	
	Private _Datum As System.Nullable(Of Date)
	
	Private _Doklad As String
	
	Private _HodnotaVěCí As System.Nullable(Of Decimal)
	
	Private _PůJčOvné As System.Nullable(Of Decimal)
	
	Private _PočEtPoložEk As System.Nullable(Of Integer)
	
	Private _Popis As String
	
	Private _ČíSlo As System.Nullable(Of Integer)
	
	Private _Rok As System.Nullable(Of Integer)
	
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
	''' NVarChar(36) is the same type and width as KLIENT in SpPS9SeznamUkonuBezPecovatelkyResult;
	''' the class does not check the length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
	Public Property Klient() As String
		Get
			Return Me._Klient
		End Get
		Set
			If ((String.Equals(Me._Klient, value) = false)) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SmallDateTime rounds to the minute in the database, so values read here carry no seconds.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="SmallDateTime")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doklad", DbType:="VarChar(10)")>  _
	Public Property Doklad() As String
		Get
			Return Me._Doklad
		End Get
		Set
			If ((String.Equals(Me._Doklad, value) = false)) Then
				Me._Doklad = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column Hodnota věcí contains a space, so Name is required and the property name drops
	''' it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HodnotaVěCí", Name:="Hodnota věcí", DbType:="Money")>  _
	Public Property HodnotaVěCí() As System.Nullable(Of Decimal)
		Get
			Return Me._HodnotaVěCí
		End Get
		Set
			If (Me._HodnotaVěCí.Equals(value) = false) Then
				Me._HodnotaVěCí = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Půjčovné is typed Money here but SmallMoney in SpPS9SklPolozkyResult; both arrive as
	''' Decimal?, so the .NET side does not reflect the difference in range.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PůJčOvné", Name:="Půjčovné", DbType:="Money")>  _
	Public Property PůJčOvné() As System.Nullable(Of Decimal)
		Get
			Return Me._PůJčOvné
		End Get
		Set
			If (Me._PůJčOvné.Equals(value) = false) Then
				Me._PůJčOvné = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PočEtPoložEk", Name:="Počet položek", DbType:="Int")>  _
	Public Property PočEtPoložEk() As System.Nullable(Of Integer)
		Get
			Return Me._PočEtPoložEk
		End Get
		Set
			If (Me._PočEtPoložEk.Equals(value) = false) Then
				Me._PočEtPoložEk = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' VarChar(80) is a non-Unicode database column; the property is an ordinary String with no
	''' length check.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="VarChar(80)")>  _
	Public Property Popis() As String
		Get
			Return Me._Popis
		End Get
		Set
			If ((String.Equals(Me._Popis, value) = false)) Then
				Me._Popis = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Číslo and Rok are independent Int columns; any pairing of them happens outside this class.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ČíSlo", Name:="Číslo", DbType:="Int")>  _
	Public Property ČíSlo() As System.Nullable(Of Integer)
		Get
			Return Me._ČíSlo
		End Get
		Set
			If (Me._ČíSlo.Equals(value) = false) Then
				Me._ČíSlo = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rok", DbType:="Int")>  _
	Public Property Rok() As System.Nullable(Of Integer)
		Get
			Return Me._Rok
		End Get
		Set
			If (Me._Rok.Equals(value) = false) Then
				Me._Rok = value
			End If
		End Set
	End Property
End Class
