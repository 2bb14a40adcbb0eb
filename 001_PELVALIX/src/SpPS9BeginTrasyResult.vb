''' <summary>
''' Maps one seven-column result row through LINQ to SQL, with the mapper filling the private fields
''' named in each Storage argument. Where a column name has accents or a question mark, the
''' attribute's Name value carries it exactly, because the property names cannot reproduce it.
''' </summary>
Public Class SpPS9BeginTrasyResult
	Private _ID As System.Nullable(Of Integer)
	Private _NáZev As String
	Private _Zkratka As String
	Private _Skupina As String
	Private _VíKendová_ As System.Nullable(Of Boolean)
	Private _PoznáMka As String
	Private _Barva As System.Nullable(Of Integer)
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
	''' Name:="Název" matches the accented column exactly, while the property spelling NáZev differs
	''' in letter case; mapping depends on Name, not on the property name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NáZev", DbType:="NVarChar(30)", Name:="Název")>
	Public Property NáZev() As String
		Get
			Return Me._NáZev
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NáZev, value) = False) Then
				Me._NáZev = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Zkratka", DbType:="NVarChar(5)")>
	Public Property Zkratka() As String
		Get
			Return Me._Zkratka
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._Zkratka, value) = False) Then
				Me._Zkratka = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Skupina", DbType:="NVarChar(128)")>
	Public Property Skupina() As String
		Get
			Return Me._Skupina
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._Skupina, value) = False) Then
				Me._Skupina = value
			End If
		End Set
	End Property

	''' <summary>
	''' The column "Víkendová?" ends with a question mark, which a Visual Basic identifier cannot
	''' contain, so Name carries the exact column name and the property ends in an underscore
	''' instead.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VíKendová_", DbType:="Bit", Name:="Víkendová?")>
	Public Property VíKendová_() As System.Nullable(Of Boolean)
		Get
			Return Me._VíKendová_
		End Get
		Set(ByVal value As System.Nullable(Of Boolean))
			If ((Me._VíKendová_.Equals(value) = False)) Then
				Me._VíKendová_ = value
			End If
		End Set
	End Property

	''' <summary>
	''' NText has no length in the mapping, so PoznáMka may hold text of any size; its setter uses
	''' the same ordinal String.Equals test as the other text properties.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PoznáMka", DbType:="NText", Name:="Poznámka")>
	Public Property PoznáMka() As String
		Get
			Return Me._PoznáMka
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._PoznáMka, value) = False) Then
				Me._PoznáMka = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barva", DbType:="Int")>
	Public Property Barva() As System.Nullable(Of Integer)
		Get
			Return Me._Barva
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If ((Me._Barva.Equals(value) = False)) Then
				Me._Barva = value
			End If
		End Set
	End Property

End Class
