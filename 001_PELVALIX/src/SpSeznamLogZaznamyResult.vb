' Represents one row of an eight-column stored-procedure result: a nullable Int in its first
' column, a user name, a nullable DateTime, an Entita string paired with the nullable IDEntity,
' and Akce, Popis and PočíTač strings. LINQ to SQL fills the private fields through Storage while
' reading rows, so the setters run only for later edits. Each setter compares the new value with
' the current one, by value for nullables and ordinally for strings, and stores it only when they
' differ.
Partial Public Class SpSeznamLogZaznamyResult
	
	Private _ID As System.Nullable(Of Integer)
	
	Private _UžIvatelskéJméNo As String
	
	Private _Datum As System.Nullable(Of Date)
	
	''' <summary>
	''' Entita and IDEntity come as separate columns; either can be NULL on its own, which gives
	''' Nothing for the string and an empty Nullable for the number.
	''' </summary>
	Private _Entita As String
	
	Private _IDEntity As System.Nullable(Of Integer)
	
	Private _Akce As String
	
	Private _Popis As String
	
	Private _PočíTač As String
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Uživatelské jméno", Storage:="_UžIvatelskéJméNo", DbType:="NVarChar(128)")>  _
	Public Property UžIvatelskéJméNo() As String
		Get
			Return Me._UžIvatelskéJméNo
		End Get
		Set
			If (String.Equals(Me._UžIvatelskéJméNo, value) = false) Then
				Me._UžIvatelskéJméNo = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Entita", DbType:="VarChar(50)")>  _
	Public Property Entita() As String
		Get
			Return Me._Entita
		End Get
		Set
			If (String.Equals(Me._Entita, value) = false) Then
				Me._Entita = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The space in "ID entity" is dropped in the property name, and Name keeps the mapping to the
	''' real column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ID entity", Storage:="_IDEntity", DbType:="Int")>  _
	Public Property IDEntity() As System.Nullable(Of Integer)
		Get
			Return Me._IDEntity
		End Get
		Set
			If (Me._IDEntity.Equals(value) = false) Then
				Me._IDEntity = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' VarChar(7) is the server width for Akce here, narrower than the VarChar(17) Akce in
	''' SpSeznamLogPrintResult.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Akce", DbType:="VarChar(7)")>  _
	Public Property Akce() As String
		Get
			Return Me._Akce
		End Get
		Set
			If (String.Equals(Me._Akce, value) = false) Then
				Me._Akce = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Popis is VarChar(128) on the server; the setter stores any length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="VarChar(128)")>  _
	Public Property Popis() As String
		Get
			Return Me._Popis
		End Get
		Set
			If (String.Equals(Me._Popis, value) = false) Then
				Me._Popis = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počítač", Storage:="_PočíTač", DbType:="VarChar(30)")>  _
	Public Property PočíTač() As String
		Get
			Return Me._PočíTač
		End Get
		Set
			If (String.Equals(Me._PočíTač, value) = false) Then
				Me._PočíTač = value
			End If
		End Set
	End Property
End Class
