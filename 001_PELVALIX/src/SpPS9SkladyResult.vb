' Represents one row of a result for LINQ to SQL. Each nullable property is bound through
' ColumnAttribute to a private Storage field, and Name carries column texts that contain spaces,
' diacritics or parentheses. Setters store a value only when it differs from the current one.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class SpPS9SkladyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _NáZev As String
	
	''' <summary>
	''' Both count fields are Integer?, so a NULL column yields Nothing rather than 0.
	''' </summary>
	Private _VytvořEnýChPříJemek As System.Nullable(Of Integer)
	
	Private _VytvořEnýChVýDejek As System.Nullable(Of Integer)
	
	Private _HodnotaKč As System.Nullable(Of Decimal)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NáZev", Name:="Název", DbType:="VarChar(100)")>  _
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
	''' The column name contains a space, so this Name string is the only link; changing the column
	''' text means updating it here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VytvořEnýChPříJemek", Name:="Vytvořených příjemek", DbType:="Int")>  _
	Public Property VytvořEnýChPříJemek() As System.Nullable(Of Integer)
		Get
			Return Me._VytvořEnýChPříJemek
		End Get
		Set
			If (Me._VytvořEnýChPříJemek.Equals(value) = false) Then
				Me._VytvořEnýChPříJemek = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VytvořEnýChVýDejek", Name:="Vytvořených výdejek", DbType:="Int")>  _
	Public Property VytvořEnýChVýDejek() As System.Nullable(Of Integer)
		Get
			Return Me._VytvořEnýChVýDejek
		End Get
		Set
			If (Me._VytvořEnýChVýDejek.Equals(value) = false) Then
				Me._VytvořEnýChVýDejek = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column name Hodnota (Kč) contains parentheses and a space, so the Name mapping is
	''' required. Money carries four decimal places into the Decimal?.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HodnotaKč", Name:="Hodnota (Kč)", DbType:="Money")>  _
	Public Property HodnotaKč() As System.Nullable(Of Decimal)
		Get
			Return Me._HodnotaKč
		End Get
		Set
			If (Me._HodnotaKč.Equals(value) = false) Then
				Me._HodnotaKč = value
			End If
		End Set
	End Property
End Class
