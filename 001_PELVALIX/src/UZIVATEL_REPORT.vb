' Maps rows of table dbo.UZIVATEL_REPORT to objects through LINQ to SQL attributes, so a
' DataContext can query, insert and update them. Each property setter first compares the new value
' with its backing field. Only when they differ does it raise PropertyChanging, store the value
' and then raise PropertyChanged with the property name. The LINQ to SQL change tracker listens to
' these events, so the field must be written between the two calls. On load, the Storage names
' make LINQ to SQL write the private fields directly, so materializing a row raises no events.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.UZIVATEL_REPORT")>  _
Public Class UZIVATEL_REPORT
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging raise,
	''' so a listener cannot tell from it which property is about to change; only PropertyChanged
	''' carries the name.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _UZIVATEL As String
	
	Private _REPORT As String
	
	Private _DATA As String
	
	Private _NEPTATSE As Boolean
	
	Private _ZAPATI As Boolean
	
	Private _BARVIT_RADKY As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' ID is the primary key and is produced by the database. It is left out of INSERT statements
	''' and, through AutoSync.OnInsert, read back into _ID after the insert, so a new object holds 0
	''' until SubmitChanges runs. UpdateCheck.Never on every column means no column takes part in
	''' optimistic concurrency checks.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				' PropertyChanging must fire before the field changes so the change tracker can
				' record the original value; moving it after the assignment would lose that value.
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The setter does not check length; the 128-character limit and NOT NULL are enforced by the
	''' database when changes are submitted. String.Equals is ordinal, case-sensitive and accepts
	''' Nothing on either side, so changing abc to ABC counts as a change and raises both events.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UZIVATEL", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UZIVATEL() As String
		Get
			Return Me._UZIVATEL
		End Get
		Set
			If (String.Equals(Me._UZIVATEL, value) = false) Then
				Me.SendPropertyChanging
				Me._UZIVATEL = value
				Me.SendPropertyChanged("UZIVATEL")
			End If
		End Set
	End Property
	
	''' <summary>
	''' REPORT is VarChar, not NVarChar, so it is stored as non-Unicode text of at most 100
	''' characters.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REPORT", DbType:="VarChar(100) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property REPORT() As String
		Get
			Return Me._REPORT
		End Get
		Set
			If (String.Equals(Me._REPORT, value) = false) Then
				Me.SendPropertyChanging
				Me._REPORT = value
				Me.SendPropertyChanged("REPORT")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DATA is the only nullable column in this class (Text, without CanBeNull:=False), so Nothing
	''' is a valid value here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATA", DbType:="Text", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DATA() As String
		Get
			Return Me._DATA
		End Get
		Set
			If (String.Equals(Me._DATA, value) = false) Then
				Me.SendPropertyChanging
				Me._DATA = value
				Me.SendPropertyChanged("DATA")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The three Bit NOT NULL columns map to plain Boolean, so a new object inserts False for any
	''' of them that was never set.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEPTATSE", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property NEPTATSE() As Boolean
		Get
			Return Me._NEPTATSE
		End Get
		Set
			If ((Me._NEPTATSE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._NEPTATSE = value
				Me.SendPropertyChanged("NEPTATSE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPATI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ZAPATI() As Boolean
		Get
			Return Me._ZAPATI
		End Get
		Set
			If ((Me._ZAPATI = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ZAPATI = value
				Me.SendPropertyChanged("ZAPATI")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVIT_RADKY", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property BARVIT_RADKY() As Boolean
		Get
			Return Me._BARVIT_RADKY
		End Get
		Set
			If ((Me._BARVIT_RADKY = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._BARVIT_RADKY = value
				Me.SendPropertyChanged("BARVIT_RADKY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the hidden delegate field VB creates for the event; the method is
	''' Overridable so a subclass can change how notifications are raised.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' A new PropertyChangedEventArgs is built per call from the name the setter passes, which must
	''' match the property name for bindings and listeners to react to the right member.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
