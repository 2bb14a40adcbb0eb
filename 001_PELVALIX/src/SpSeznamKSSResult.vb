' Carries one row of a fourteen-column stored-procedure result that mixes nullable integers, a
' nullable date and strings. LINQ to SQL creates the object through the parameterless constructor
' and then fills the private fields named in each Storage setting, bypassing the setters. Each
' setter stores the new value only when it differs from the current one, and raises nothing either
' way.
Partial Public Class SpSeznamKSSResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _Klient As String
	
	Private _Adresa As String
	
	Private _OsobníčíSlo As System.Nullable(Of Integer)
	
	Private _VěK As System.Nullable(Of Integer)
	
	Private _KlíčOvýPracovníK As String
	
	Private _CíLováSkupina As String
	
	Private _Okrsek As String
	
	''' <summary>
	''' The DateTime column maps to Nullable(Of Date); a NULL date gives an empty value, so callers
	''' must test HasValue before reading Value or it throws.
	''' </summary>
	Private _Datum As System.Nullable(Of Date)
	
	Private _ŘEšEnýChPotřEb As System.Nullable(Of Integer)
	
	''' <summary>
	''' The trailing underscore replaces the question mark in the column name "Platné?", since VB
	''' identifiers cannot contain one.
	''' </summary>
	Private _Platné_ As String
	
	''' <summary>
	''' In "Akt. klient?" the period and the question mark both become underscores and the space is
	''' dropped, giving this field's name.
	''' </summary>
	Private _Akt_Klient_ As String
	
	Private _SlužBa As String
	
	''' <summary>
	''' This column has no Name setting, so LINQ to SQL matches it by the property name
	''' PRACOVNIK_BARVA itself.
	''' </summary>
	Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)
	
	''' <summary>
	''' LINQ to SQL needs this parameterless constructor to create each row object before it fills
	''' the fields.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
	Public Property Klient() As String
		Get
			Return Me._Klient
		End Get
		Set
			' The shared String.Equals is ordinal, case-sensitive and null-safe: "ABC" replacing
			' "abc" counts as a change and is stored, while Nothing replacing Nothing does not.
			If (String.Equals(Me._Klient, value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Adresa", DbType:="NVarChar(91)")>  _
	Public Property Adresa() As String
		Get
			Return Me._Adresa
		End Get
		Set
			If (String.Equals(Me._Adresa, value) = false) Then
				Me._Adresa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>  _
	Public Property OsobníčíSlo() As System.Nullable(Of Integer)
		Get
			Return Me._OsobníčíSlo
		End Get
		Set
			If (Me._OsobníčíSlo.Equals(value) = false) Then
				Me._OsobníčíSlo = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Věk", Storage:="_VěK", DbType:="Int")>  _
	Public Property VěK() As System.Nullable(Of Integer)
		Get
			Return Me._VěK
		End Get
		Set
			If (Me._VěK.Equals(value) = false) Then
				Me._VěK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Klíčový pracovník", Storage:="_KlíčOvýPracovníK", DbType:="NVarChar(36)")>  _
	Public Property KlíčOvýPracovníK() As String
		Get
			Return Me._KlíčOvýPracovníK
		End Get
		Set
			If (String.Equals(Me._KlíčOvýPracovníK, value) = false) Then
				Me._KlíčOvýPracovníK = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cílová skupina", Storage:="_CíLováSkupina", DbType:="NVarChar(128)")>  _
	Public Property CíLováSkupina() As String
		Get
			Return Me._CíLováSkupina
		End Get
		Set
			If (String.Equals(Me._CíLováSkupina, value) = false) Then
				Me._CíLováSkupina = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			' Date equality compares ticks only, so a value with the same ticks but a different
			' Kind counts as equal and is not stored.
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Řešených potřeb", Storage:="_ŘEšEnýChPotřEb", DbType:="Int")>  _
	Public Property ŘEšEnýChPotřEb() As System.Nullable(Of Integer)
		Get
			Return Me._ŘEšEnýChPotřEb
		End Get
		Set
			If (Me._ŘEšEnýChPotřEb.Equals(value) = false) Then
				Me._ŘEšEnýChPotřEb = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' VarChar(3) is the server-side width only; the property accepts longer strings without
	''' complaint.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platné?", Storage:="_Platné_", DbType:="VarChar(3)")>  _
	Public Property Platné_() As String
		Get
			Return Me._Platné_
		End Get
		Set
			If (String.Equals(Me._Platné_, value) = false) Then
				Me._Platné_ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Akt. klient?", Storage:="_Akt_Klient_", DbType:="VarChar(3)")>  _
	Public Property Akt_Klient_() As String
		Get
			Return Me._Akt_Klient_
		End Get
		Set
			If (String.Equals(Me._Akt_Klient_, value) = false) Then
				Me._Akt_Klient_ = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Služba", Storage:="_SlužBa", DbType:="NVarChar(128)")>  _
	Public Property SlužBa() As String
		Get
			Return Me._SlužBa
		End Get
		Set
			If (String.Equals(Me._SlužBa, value) = false) Then
				Me._SlužBa = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>  _
	Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._PRACOVNIK_BARVA
		End Get
		Set
			If (Me._PRACOVNIK_BARVA.Equals(value) = false) Then
				Me._PRACOVNIK_BARVA = value
			End If
		End Set
	End Property
End Class
