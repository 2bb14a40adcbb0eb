' Holds one row of a four-column stored-procedure result, with the ID and ROZHODNUTI columns read
' as nullable integers and the other two as strings. No column here sets Name, so every column is
' matched by its property name, and LINQ to SQL fills the fields directly through Storage.
Partial Public Class SpSeznamKlientuCteckyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _PRAJM As String
	
	Private _ADRESA As String
	
	''' <summary>
	''' A NULL in this Int column yields an empty Nullable, which differs from 0; read it with
	''' HasValue or GetValueOrDefault.
	''' </summary>
	Private _ROZHODNUTI As System.Nullable(Of Integer)
	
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
	''' NVarChar(36) holds Unicode text, so diacritics come through unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
	Public Property PRAJM() As String
		Get
			Return Me._PRAJM
		End Get
		Set
			If (String.Equals(Me._PRAJM, value) = false) Then
				Me._PRAJM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>  _
	Public Property ADRESA() As String
		Get
			Return Me._ADRESA
		End Get
		Set
			If (String.Equals(Me._ADRESA, value) = false) Then
				Me._ADRESA = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI", DbType:="Int")>  _
	Public Property ROZHODNUTI() As System.Nullable(Of Integer)
		Get
			Return Me._ROZHODNUTI
		End Get
		Set
			If (Me._ROZHODNUTI.Equals(value) = false) Then
				Me._ROZHODNUTI = value
			End If
		End Set
	End Property
End Class
