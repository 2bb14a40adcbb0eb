''' <summary>
''' Holds one row of a query result mapped through LINQ to SQL. Each ColumnAttribute ties a public
''' property to a result column, and its Storage argument names the private field that the mapper
''' fills directly when it materializes a row. Because Storage names the field, loading a row never
''' runs the property setters; they run only when code assigns a property afterwards. No member
''' reads or combines another, so there is no call order to keep and no shared state beyond the
''' fields themselves. Nothing here raises change events or tracks edits, so assigning a property
''' has no effect outside this instance.
''' </summary>
Public Class SpPS9BeginSpojenaPlatbaDopreduResult
	''' <summary>
	''' Every field is a Nullable value or a String, so a NULL in any result column arrives as
	''' Nothing rather than a default such as 0 or False; code reading these properties has to test
	''' HasValue or Nothing first.
	''' </summary>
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
	''' <summary>
	''' NEOBEDY, OBEDY, FAKULTATIVNI, Celkem, MUZEPLATIT, NEBUDEPLATIT, STRAVA and ZAPLACENO map
	''' Money columns to Decimal, so amounts keep the money type's fractional digits without
	''' floating-point rounding.
	''' </summary>
	Private _NEOBEDY As System.Nullable(Of Decimal)
	Private _OBEDY As System.Nullable(Of Decimal)
	Private _FAKULTATIVNI As System.Nullable(Of Decimal)
	Private _Celkem As System.Nullable(Of Decimal)
	Private _MUZEPLATIT As System.Nullable(Of Decimal)
	Private _BUDEPLATIT As System.Nullable(Of Integer)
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
	''' The Bit column yields three states in this Nullable(Of Boolean): True, False, or Nothing
	''' when the column is NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit")>
	Public Property DVOJICE() As System.Nullable(Of Boolean)
		Get
			Return Me._DVOJICE
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			' Nullable.Equals compares HasValue before the value. Assigning Nothing over Nothing
			' or True over True leaves the field untouched, while True over Nothing assigns. Since
			' no event or flag follows, the check only avoids a redundant write.
			If ((Me._DVOJICE.Equals(value) = False)) Then
				Me._DVOJICE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
	Public Property ID() As System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._ID.Equals(value) = False)) Then
				Me._ID = value
			End If
		End Set
	End Property

	''' <summary>
	''' The NVarChar(10) length is only a mapping hint; the setter does not check it, so a longer
	''' string assigned in code is kept in full.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
	Public Property TITUL() As String
		Get
			Return Me._TITUL
		End Get
		Set(ByVal value As String)
			' The shared String.Equals compares ordinally and accepts Nothing on either side.
			' Nothing against Nothing counts as equal and skips the write, whereas Nothing against
			' "x", or "ab" against "AB", differs and assigns. Every String setter in this class
			' uses the same test.
			If (String.Equals(Me._TITUL, value) = False) Then
				Me._TITUL = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._PRAJM, value) = False) Then
				Me._PRAJM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
	Public Property OSCIS() As System.Nullable(Of Integer)
		Get
			Return Me._OSCIS
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._OSCIS.Equals(value) = False)) Then
				Me._OSCIS = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
	Public Property ULICE() As String
		Get
			Return Me._ULICE
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ULICE, value) = False) Then
				Me._ULICE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
	Public Property PSC() As String
		Get
			Return Me._PSC
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._PSC, value) = False) Then
				Me._PSC = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
	Public Property MESTO() As String
		Get
			Return Me._MESTO
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._MESTO, value) = False) Then
				Me._MESTO = value
			End If
		End Set
	End Property

	''' <summary>
	''' SIPO is the only decimal property here mapped to Decimal(18,0) instead of Money. Values
	''' loaded for it still arrive as System.Decimal, but with scale 0 and no fractional part.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)")>
	Public Property SIPO() As System.Nullable(Of Decimal)
		Get
			Return Me._SIPO
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._SIPO.Equals(value) = False)) Then
				Me._SIPO = value
			End If
		End Set
	End Property

	''' <summary>
	''' VarChar(4) is a non-Unicode column, yet it maps to an ordinary .NET String; the setter
	''' accepts any length and any characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>
	Public Property MESICROK() As String
		Get
			Return Me._MESICROK
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._MESICROK, value) = False) Then
				Me._MESICROK = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Money")>
	Public Property NEOBEDY() As System.Nullable(Of Decimal)
		Get
			Return Me._NEOBEDY
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._NEOBEDY.Equals(value) = False)) Then
				Me._NEOBEDY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Money")>
	Public Property OBEDY() As System.Nullable(Of Decimal)
		Get
			Return Me._OBEDY
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._OBEDY.Equals(value) = False)) Then
				Me._OBEDY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>
	Public Property FAKULTATIVNI() As System.Nullable(Of Decimal)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._FAKULTATIVNI.Equals(value) = False)) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property

	''' <summary>
	''' Name:="celkem" is the column name the mapper matches, in lower case, while the property and
	''' field use Celkem. Renaming the property does not affect loading, but changing Name does.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Celkem", DbType:="Money", Name:="celkem")>
	Public Property Celkem() As System.Nullable(Of Decimal)
		Get
			Return Me._Celkem
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._Celkem.Equals(value) = False)) Then
				Me._Celkem = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZEPLATIT", DbType:="Money")>
	Public Property MUZEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._MUZEPLATIT
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._MUZEPLATIT.Equals(value) = False)) Then
				Me._MUZEPLATIT = value
			End If
		End Set
	End Property

	''' <summary>
	''' BUDEPLATIT maps an Int column to Nullable(Of Integer), unlike the Money-typed MUZEPLATIT and
	''' NEBUDEPLATIT next to it. It holds whole numbers only, and adding it to either of those
	''' amounts in Visual Basic widens the result to Decimal.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")>
	Public Property BUDEPLATIT() As System.Nullable(Of Integer)
		Get
			Return Me._BUDEPLATIT
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._BUDEPLATIT.Equals(value) = False)) Then
				Me._BUDEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEBUDEPLATIT", DbType:="Money")>
	Public Property NEBUDEPLATIT() As System.Nullable(Of Decimal)
		Get
			Return Me._NEBUDEPLATIT
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._NEBUDEPLATIT.Equals(value) = False)) Then
				Me._NEBUDEPLATIT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>
	Public Property OKRSEK() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._OKRSEK.Equals(value) = False)) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>
	Public Property JMENO() As String
		Get
			Return Me._JMENO
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._JMENO, value) = False) Then
				Me._JMENO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
	Public Property PRIJMENI() As String
		Get
			Return Me._PRIJMENI
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._PRIJMENI, value) = False) Then
				Me._PRIJMENI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>
	Public Property SLOZENKA() As System.Nullable(Of Integer)
		Get
			Return Me._SLOZENKA
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._SLOZENKA.Equals(value) = False)) Then
				Me._SLOZENKA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>
	Public Property ZPUSOBUHRADY() As String
		Get
			Return Me._ZPUSOBUHRADY
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
				Me._ZPUSOBUHRADY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
	Public Property CJEDNACI() As String
		Get
			Return Me._CJEDNACI
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._CJEDNACI, value) = False) Then
				Me._CJEDNACI = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
	Public Property RODNE() As String
		Get
			Return Me._RODNE
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._RODNE, value) = False) Then
				Me._RODNE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVA", DbType:="Money")>
	Public Property STRAVA() As System.Nullable(Of Decimal)
		Get
			Return Me._STRAVA
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._STRAVA.Equals(value) = False)) Then
				Me._STRAVA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>
	Public Property NAZEVOKRSKU() As String
		Get
			Return Me._NAZEVOKRSKU
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
				Me._NAZEVOKRSKU = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPLACENO", DbType:="Money")>
	Public Property ZAPLACENO() As System.Nullable(Of Decimal)
		Get
			Return Me._ZAPLACENO
		End Get
		Set(ByVal value As System.Nullable(Of Decimal))
			If ((Me._ZAPLACENO.Equals(value) = False)) Then
				Me._ZAPLACENO = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>
	Public Property IDTRASY() As System.Nullable(Of Integer)
		Get
			Return Me._IDTRASY
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._IDTRASY.Equals(value) = False)) Then
				Me._IDTRASY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")>
	Public Property NAZEVTRASY() As String
		Get
			Return Me._NAZEVTRASY
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NAZEVTRASY, value) = False) Then
				Me._NAZEVTRASY = value
			End If
		End Set
	End Property

	''' <summary>
	''' OBEC and POZNAMKA come from VarChar columns (200 and 10 characters) while most text here is
	''' NVarChar. Both still land in String fields and use the same ordinal comparison in their
	''' setters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEC", DbType:="VarChar(200)")>
	Public Property OBEC() As String
		Get
			Return Me._OBEC
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._OBEC, value) = False) Then
				Me._OBEC = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10)")>
	Public Property POZNAMKA() As String
		Get
			Return Me._POZNAMKA
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._POZNAMKA, value) = False) Then
				Me._POZNAMKA = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>
	Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK_BARVA
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._OKRSEK_BARVA.Equals(value) = False)) Then
				Me._OKRSEK_BARVA = value
			End If
		End Set
	End Property

	''' <summary>
	''' OKRSEK_BARVA and TRASA_BARVA are nullable Integers, so a row without a value yields Nothing;
	''' reading .Value on such a row throws InvalidOperationException.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>
	Public Property TRASA_BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._TRASA_BARVA
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			' This is the same compare-then-assign pattern as every setter above: repeating an
			' equal value, including Nothing over Nothing, changes nothing.
			If ((Me._TRASA_BARVA.Equals(value) = False)) Then
				Me._TRASA_BARVA = value
			End If
		End Set
	End Property

End Class
