' Maps rows of the view dbo.vwKontrolaOdbery to objects. LINQ to SQL fills the private fields
' through the Storage names, and the setters, which store only a value that differs from the
' current one, raise no events. No member carries IsPrimaryKey, so the DataContext neither
' identity-maps these objects by key nor allows insert, update or delete through them. NOT NULL
' columns map to non-nullable Integer and Boolean, while PRECTENO_KDY is Nullable(Of Date).
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwKontrolaOdbery")>  _
Public Class VwKontrolaOdbery
	
	Private _ID As Integer
	
	Private _KONTROLA As Integer
	
	Private _UZIVATEL As String
	
	Private _PRECTENO As Boolean
	
	Private _PRECTENO_KDY As System.Nullable(Of Date)
	
	Private _PRECTENO_KDE As String
	
	Private _HVEZDICKA As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Although the DbType says IDENTITY, ID is neither IsDbGenerated nor IsPrimaryKey here, so
	''' LINQ to SQL reads it as an ordinary integer column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' KONTROLA and ID are plain Integer, so a NULL arriving in either column would make
	''' materialization of the row fail.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTROLA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property KONTROLA() As Integer
		Get
			Return Me._KONTROLA
		End Get
		Set
			If ((Me._KONTROLA = value)  _
						= false) Then
				Me._KONTROLA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull:=False declares the column non-nullable to LINQ to SQL, but the setter still
	''' accepts Nothing without complaint.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UZIVATEL", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UZIVATEL() As String
		Get
			Return Me._UZIVATEL
		End Get
		Set
			If (String.Equals(Me._UZIVATEL, value) = false) Then
				Me._UZIVATEL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PRECTENO() As Boolean
		Get
			Return Me._PRECTENO
		End Get
		Set
			If ((Me._PRECTENO = value)  _
						= false) Then
				Me._PRECTENO = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' A NULL in the view becomes Nothing; because of the Nullable Equals check, setting Nothing
	''' over Nothing leaves the field as it is.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO_KDY", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PRECTENO_KDY() As System.Nullable(Of Date)
		Get
			Return Me._PRECTENO_KDY
		End Get
		Set
			If (Me._PRECTENO_KDY.Equals(value) = false) Then
				Me._PRECTENO_KDY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' PRECTENO_KDE is a nullable VarChar(30); String.Equals compares ordinally, so only an exact
	''' match skips the assignment.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO_KDE", DbType:="VarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PRECTENO_KDE() As String
		Get
			Return Me._PRECTENO_KDE
		End Get
		Set
			If (String.Equals(Me._PRECTENO_KDE, value) = false) Then
				Me._PRECTENO_KDE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HVEZDICKA", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property HVEZDICKA() As Boolean
		Get
			Return Me._HVEZDICKA
		End Get
		Set
			If ((Me._HVEZDICKA = value)  _
						= false) Then
				Me._HVEZDICKA = value
			End If
		End Set
	End Property
End Class
