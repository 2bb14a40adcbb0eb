''' <summary>
''' LINQ to SQL entity classes for four tables: per-user popup, grid and combo settings, and UKONH
''' rows that each point at one UKON row through a foreign key. UZIVATEL_GRIDY, UZIVATEL_COMBO and
''' UKONH raise PropertyChanging before and PropertyChanged after each real value change, which lets
''' a DataContext track edits itself. UZIVATEL_POPUP raises no events and marks no primary key, so
''' LINQ to SQL can read its rows but will not insert, update or delete them. In UKONH, the raw UKON
''' key and the UKONUKON reference are kept in step, and once the reference is loaded or assigned
''' the key can only change through the reference.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.UZIVATEL_POPUP")>  _
Public Class UZIVATEL_POPUP
	
	''' <summary>
	''' Each backing field is named in a ColumnAttribute Storage, so LINQ to SQL writes it directly
	''' when it materializes a row, without running the property setter.
	''' </summary>
	Private _ID As Integer
	
	Private _LOGIN As String
	
	Private _AGENDA As String
	
	Private _DATA As String
	
	Private _FILTR As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The database generates the value, and AutoSync.Always reads it back after both inserts and
	''' updates.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			' The field is written only when the value differs, and no change event is raised in
			' this class.
			If ((Me._ID = value)  _
						= false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' String.Equals compares ordinally and case-sensitively, so changing "Jan" to "jan" counts as
	''' a change. CanBeNull false marks the column as non-nullable.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property LOGIN() As String
		Get
			Return Me._LOGIN
		End Get
		Set
			If (String.Equals(Me._LOGIN, value) = false) Then
				Me._LOGIN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AGENDA", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property AGENDA() As String
		Get
			Return Me._AGENDA
		End Get
		Set
			If (String.Equals(Me._AGENDA, value) = false) Then
				Me._AGENDA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DATA is the only string column here without CanBeNull false, so Nothing is allowed. Like
	''' every column in these classes it uses UpdateCheck.Never, so it is left out of optimistic
	''' concurrency checks and the last write wins.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATA", DbType:="Text", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DATA() As String
		Get
			Return Me._DATA
		End Get
		Set
			If (String.Equals(Me._DATA, value) = false) Then
				Me._DATA = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' FILTR is non-Unicode VarChar, unlike the NVarChar LOGIN and AGENDA columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILTR", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FILTR() As String
		Get
			Return Me._FILTR
		End Get
		Set
			If (String.Equals(Me._FILTR, value) = false) Then
				Me._FILTR = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Same columns as UZIVATEL_POPUP, with USERNAME in place of LOGIN, but here ID is the primary key
''' and every setter raises change notifications.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.UZIVATEL_GRIDY")>  _
Public Class UZIVATEL_GRIDY
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging raise.
	''' It signals that some property is about to change without allocating per call.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _USERNAME As String
	
	Private _AGENDA As String
	
	Private _DATA As String
	
	Private _FILTR As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' AutoSync.OnInsert reads the identity back only after an insert, because an existing key
	''' never changes.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				' PropertyChanging must fire before the field is overwritten, so a listening
				' DataContext can still capture the original value.
				Me.SendPropertyChanging
				Me._ID = value
				' PropertyChanged fires after the write and carries the property name, so
				' listeners can read the new value.
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERNAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property USERNAME() As String
		Get
			Return Me._USERNAME
		End Get
		Set
			' An assignment of an equal string raises no events.
			If (String.Equals(Me._USERNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._USERNAME = value
				Me.SendPropertyChanged("USERNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AGENDA", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property AGENDA() As String
		Get
			Return Me._AGENDA
		End Get
		Set
			If (String.Equals(Me._AGENDA, value) = false) Then
				Me.SendPropertyChanging
				Me._AGENDA = value
				Me.SendPropertyChanged("AGENDA")
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILTR", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FILTR() As String
		Get
			Return Me._FILTR
		End Get
		Set
			If (String.Equals(Me._FILTR, value) = false) Then
				Me.SendPropertyChanging
				Me._FILTR = value
				Me.SendPropertyChanged("FILTR")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the delegate field that Visual Basic creates for the event. It is
	''' Nothing until a handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' A new args object is created on each call because, unlike the changing event, this one names
	''' the property.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Me.PropertyChangedEvent Is Nothing) = False Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' A per-user setting keyed by user, form and combo name. It stores two non-null filter strings of
''' up to 256 characters each.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.UZIVATEL_COMBO")>  _
Public Class UZIVATEL_COMBO
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _UZIVATEL As String
	
	Private _FORM As String
	
	Private _COMBO_NAME As String
	
	Private _FILTR As String
	
	Private _ACTIVEFILTERSTRING As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Same identity and primary key mapping as UZIVATEL_GRIDY.ID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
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
	''' FORM and COMBO_NAME are limited to VarChar(64), shorter than the 128-character user column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORM", DbType:="VarChar(64) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FORM() As String
		Get
			Return Me._FORM
		End Get
		Set
			If (String.Equals(Me._FORM, value) = false) Then
				Me.SendPropertyChanging
				Me._FORM = value
				Me.SendPropertyChanged("FORM")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMBO_NAME", DbType:="VarChar(64) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property COMBO_NAME() As String
		Get
			Return Me._COMBO_NAME
		End Get
		Set
			If (String.Equals(Me._COMBO_NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._COMBO_NAME = value
				Me.SendPropertyChanged("COMBO_NAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILTR", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property FILTR() As String
		Get
			Return Me._FILTR
		End Get
		Set
			If (String.Equals(Me._FILTR, value) = false) Then
				Me.SendPropertyChanging
				Me._FILTR = value
				Me.SendPropertyChanged("FILTR")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ACTIVEFILTERSTRING is non-nullable like FILTR, so it must be set to a string, possibly
	''' empty, before a new row is submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVEFILTERSTRING", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ACTIVEFILTERSTRING() As String
		Get
			Return Me._ACTIVEFILTERSTRING
		End Get
		Set
			If (String.Equals(Me._ACTIVEFILTERSTRING, value) = false) Then
				Me.SendPropertyChanging
				Me._ACTIVEFILTERSTRING = value
				Me.SendPropertyChanged("ACTIVEFILTERSTRING")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Me.PropertyChangedEvent Is Nothing) = False Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' A dated price row for one UKON. UKON holds the raw key and UKONUKON the loaded parent object.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.UKONH")>  _
Public Class UKONH
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	''' <summary>
	''' The association setter below also writes this field directly, bypassing the UKON property
	''' and its events.
	''' </summary>
	Private _UKON As Integer
	
	Private _DATUM As Date
	
	Private _CENA As Decimal
	
	''' <summary>
	''' Holds the lazily loaded or explicitly assigned parent, and reports whether either has
	''' happened.
	''' </summary>
	Private _UKONUKON As Global.System.Data.Linq.EntityRef(Of UKON)
	
	Public Sub New()
		MyBase.New
		' Leaves the reference in its default, unassigned state, so HasLoadedOrAssignedValue
		' starts out false.
		Me._UKONUKON = CType(Nothing,Global.System.Data.Linq.EntityRef(Of UKON))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UKON() As Integer
		Get
			Return Me._UKON
		End Get
		Set
			If ((Me._UKON = value)  _
						= false) Then
				' Once the parent has been read or assigned, a raw key change would disagree with
				' it, so this throws. For example, after reading row.UKONUKON, setting row.UKON =
				' 5 fails, and the parent must be changed through UKONUKON instead.
				If Me._UKONUKON.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._UKON = value
				Me.SendPropertyChanged("UKON")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DATUM() As Date
		Get
			Return Me._DATUM
		End Get
		Set
			' SQL datetime cannot hold dates before 1753, so a new row still carrying the default
			' Date value must have DATUM set before submit.
			If ((Me._DATUM = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DATUM = value
				Me.SendPropertyChanged("DATUM")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Money column stores four decimal places.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CENA() As Decimal
		Get
			Return Me._CENA
		End Get
		Set
			If ((Me._CENA = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CENA = value
				Me.SendPropertyChanged("CENA")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ThisKey UKON matches UKON.ID. DeleteOnNull means that setting UKONUKON to Nothing and
	''' submitting deletes this UKONH row rather than clearing its key.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKONH_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property UKONUKON() As UKON
		Get
			Return Me._UKONUKON.Entity
		End Get
		Set
			Dim previousValue As UKON = Me._UKONUKON.Entity
			' The setter proceeds when the parent really changes, or when nothing has been loaded
			' or assigned yet. The first assignment therefore always runs and marks the reference
			' as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._UKONUKON.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' Unlinks both sides from the old parent: the reference held here and this row
					' in the old parent's UKONHs collection.
					Me._UKONUKON.Entity = Nothing
					previousValue.UKONHs.Remove(Me)
				End If
				Me._UKONUKON.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					' Links both sides to the new parent, then copies the parent's current ID into
					' the raw key field. Assigning a UKON with ID 7 leaves UKON equal to 7, and an
					' unsaved parent still has ID 0.
					value.UKONHs.Add(Me)
					Me._UKON = value.ID
				Else
					' Nothing converts to 0 for an Integer, so the raw key becomes 0.
					Me._UKON = Nothing
				End If
				' Only "UKONUKON" is announced. No PropertyChanged for "UKON" is raised, even
				' though the key field changed.
				Me.SendPropertyChanged("UKONUKON")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Identical to the other classes: it raises the shared empty-name args, and only when a
	''' handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Me.PropertyChangedEvent Is Nothing) = False Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
