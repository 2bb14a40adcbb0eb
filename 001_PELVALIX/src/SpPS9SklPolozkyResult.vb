' Represents one row of a result whose column names contain Czech letters and spaces, mapped for
' LINQ to SQL through ColumnAttribute. Each property's Name gives the exact column text, Storage
' gives the private field the mapper fills, and DbType gives the SQL type. Setters write only
' changed values, and nothing is computed locally.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SklPolozkyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	''' <summary>
	''' VB accepts letters such as ó and č in identifiers, so the fields keep the diacritics of the
	''' column names; the Storage strings must match them character for character.
	''' </summary>
	Private _KóD As String
	
	Private _NáZev As String
	
	Private _PočEt As System.Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _PrůMěRnáCena As System.Nullable(Of Decimal)
	
	Private _Hodnota As System.Nullable(Of Decimal)
	
	Private _VýChozíCena As System.Nullable(Of Decimal)
	
	Private _PůJčOvné As System.Nullable(Of Decimal)
	
	Private _PříJemky As System.Nullable(Of Integer)
	
	Private _VýDejky As System.Nullable(Of Integer)
	
	Private _ZáPujčKy As System.Nullable(Of Integer)
	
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
	''' Name carries the column text Kód exactly, so the property spelling KóD is free to differ
	''' from it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KóD", Name:="Kód", DbType:="VarChar(10)")>  _
	Public Property KóD() As String
		Get
			Return Me._KóD
		End Get
		Set
			If ((String.Equals(Me._KóD, value) = false)) Then
				Me._KóD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NáZev", Name:="Název", DbType:="VarChar(50)")>  _
	Public Property NáZev() As String
		Get
			Return Me._NáZev
		End Get
		Set
			If ((String.Equals(Me._NáZev, value) = false)) Then
				Me._NáZev = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Typed Money, so a quantity can carry up to four decimal places, e.g. 0.25.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PočEt", Name:="Počet", DbType:="Money")>  _
	Public Property PočEt() As System.Nullable(Of Decimal)
		Get
			Return Me._PočEt
		End Get
		Set
			If (Me._PočEt.Equals(value) = false) Then
				Me._PočEt = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Jednotka", DbType:="VarChar(5)")>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If ((String.Equals(Me._Jednotka, value) = false)) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' A column name containing a space cannot be an identifier, so this Name string is the only
	''' link to the column; editing it or the Storage string breaks the mapping.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PrůMěRnáCena", Name:="Průměrná cena", DbType:="Money")>  _
	Public Property PrůMěRnáCena() As System.Nullable(Of Decimal)
		Get
			Return Me._PrůMěRnáCena
		End Get
		Set
			If (Me._PrůMěRnáCena.Equals(value) = false) Then
				Me._PrůMěRnáCena = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Hodnota has no Name, so it is matched by its property name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodnota", DbType:="Money")>  _
	Public Property Hodnota() As System.Nullable(Of Decimal)
		Get
			Return Me._Hodnota
		End Get
		Set
			If (Me._Hodnota.Equals(value) = false) Then
				Me._Hodnota = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VýChozíCena", Name:="Výchozí cena", DbType:="Money")>  _
	Public Property VýChozíCena() As System.Nullable(Of Decimal)
		Get
			Return Me._VýChozíCena
		End Get
		Set
			If (Me._VýChozíCena.Equals(value) = false) Then
				Me._VýChozíCena = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Půjčovné is SmallMoney here but Money in SpPS9SklZapujckyResult. SmallMoney is limited to
	''' about ±214,748.3647, while both properties are plain Decimal?.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PůJčOvné", Name:="Půjčovné", DbType:="SmallMoney")>  _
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
	
	''' <summary>
	''' Příjemky, Výdejky and Zápujčky are Int columns reaching Integer? properties; a NULL gives
	''' Nothing rather than 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PříJemky", Name:="Příjemky", DbType:="Int")>  _
	Public Property PříJemky() As System.Nullable(Of Integer)
		Get
			Return Me._PříJemky
		End Get
		Set
			If (Me._PříJemky.Equals(value) = false) Then
				Me._PříJemky = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VýDejky", Name:="Výdejky", DbType:="Int")>  _
	Public Property VýDejky() As System.Nullable(Of Integer)
		Get
			Return Me._VýDejky
		End Get
		Set
			If (Me._VýDejky.Equals(value) = false) Then
				Me._VýDejky = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZáPujčKy", Name:="Zápujčky", DbType:="Int")>  _
	Public Property ZáPujčKy() As System.Nullable(Of Integer)
		Get
			Return Me._ZáPujčKy
		End Get
		Set
			' As in every setter here, an equal value leaves the field untouched, and Nothing
			' compared with Nothing counts as equal.
			If (Me._ZáPujčKy.Equals(value) = false) Then
				Me._ZáPujčKy = value
			End If
		End Set
	End Property
End Class
