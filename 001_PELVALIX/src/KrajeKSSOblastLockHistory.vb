' Maps the SQL Server tables dbo.KRAJE, dbo.KSSOBLAST and dbo.LOCK_HISTORY to LINQ to SQL entity
' classes through Table, Column and Association attributes. Each column setter works the same way:
' it compares the new value with the stored one, raises PropertyChanging, writes the backing
' field, then raises PropertyChanged with the property's name, which lets a DataContext or bound
' UI follow edits. KRAJE and KSSOBLAST hold EntitySet collections whose attach and detach
' callbacks set the back-reference on each child. KSSOBLAST also holds an EntityRef to OKPSLUZBY
' that it keeps in step with its OKPSLUZBA key column. LOCK_HISTORY has no associations, and each
' of its columns except ID is nullable.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="dbo.KRAJE")>  _
Public Class KRAJE
	Inherits Object
       Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging event of every
	''' KRAJE object, so a listener cannot tell from these args which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _ZKRATKA As String
	
	Private _NAZEV As String
	
	Private _KRAJSKEMESTO As String
	
	''' <summary>
	''' Holds the PUSOBNOST rows whose KRAJ column equals this row's ID, as declared by the
	''' association on PUSOBNOSTs.
	''' </summary>
	Private _PUSOBNOSTs As EntitySet(Of PUSOBNOST)
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Sub New()
		MyBase.New
           ' The two callbacks run whenever an entity is added to or removed from the set, so the
           ' child's KRAJE back-reference follows the collection without extra code at each call
           ' site.
           Me._PUSOBNOSTs = New EntitySet(Of PUSOBNOST)(AddressOf Me.attach_PUSOBNOSTs, AddressOf Me.detach_PUSOBNOSTs)

	End Sub
	
	''' <summary>
	''' The database assigns the identity value, and AutoSync OnInsert reads it back into _ID after
	''' the insert. UpdateCheck Never keeps this column out of optimistic concurrency checks, as on
	''' every column in this file.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._ID
		End Get
           Set(ByVal value As Integer)
               ' Assigning the value already stored raises no events and leaves the entity
               ' unmodified.
               If ((Me._ID _
                           <> value) _
                           = True) Then
                   ' PropertyChanging has to fire before the field is written so listeners still
                   ' see the old value.
                   Me.SendPropertyChanging()
                   Me._ID = value
                   Me.SendPropertyChanged("ID")
               End If
           End Set
	End Property
	
	''' <summary>
	''' The setter does not check length, so a value longer than VarChar(2) is accepted here and
	''' only the database can refuse it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZKRATKA", DbType:="VarChar(2) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ZKRATKA() As String
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._ZKRATKA
		End Get
           Set(ByVal value As String)
               ' The shared String.Equals accepts Nothing on either side: Nothing replaced by
               ' Nothing raises no event, while Nothing replaced by an empty string does.
               If (String.Equals(Me._ZKRATKA, value) = False) Then
                   Me.SendPropertyChanging()
                   Me._ZKRATKA = value
                   Me.SendPropertyChanged("ZKRATKA")
               End If
           End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(20) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._NAZEV
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
       <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KRAJSKEMESTO", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
       Public Property KRAJSKEMESTO() As String
           <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
           Get
               Return Me._KRAJSKEMESTO
           End Get
           <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
           Set(ByVal value As String)
               If (String.Equals(Me._KRAJSKEMESTO, value) = False) Then
                   Me.SendPropertyChanging()
                   Me._KRAJSKEMESTO = value
                   Me.SendPropertyChanged("KRAJSKEMESTO")
               End If
           End Set
       End Property

	''' <summary>
	''' The parent side of FK_PUSOBNOST_KRAJ: this row's ID is matched against KRAJ on PUSOBNOST.
	''' Without IsForeignKey, KRAJE stores no key of its own for this link.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PUSOBNOST_KRAJ", Storage:="_PUSOBNOSTs", ThisKey:="ID", OtherKey:="KRAJ", DeleteRule:="NO ACTION")>  _
	Public Property PUSOBNOSTs() As EntitySet(Of PUSOBNOST)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._PUSOBNOSTs
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
               ' Assign fills the existing EntitySet instead of replacing it, so the callbacks
               ' wired in the constructor stay attached.
               Me._PUSOBNOSTs.Assign(value)
		End Set
	End Property
	
       Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the hidden delegate field Visual Basic creates behind the
		' PropertyChanging event. Since Not binds more loosely than Is, the test reads as "has at
		' least one subscriber".
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Runs when a PUSOBNOST joins PUSOBNOSTs. The parent reports a change first, then hands itself
	''' to the child's KRAJE property so the child side points back here.
	''' </summary>
	Private Sub attach_PUSOBNOSTs(ByVal entity As PUSOBNOST)
		Me.SendPropertyChanging
		entity.KRAJE = Me
	End Sub
	
	''' <summary>
	''' Mirror of attach_PUSOBNOSTs: removal from the set clears the child's KRAJE reference.
	''' </summary>
	Private Sub detach_PUSOBNOSTs(ByVal entity As PUSOBNOST)
		Me.SendPropertyChanging
           entity.KRAJE = Nothing
	End Sub
End Class

''' <summary>
''' Unlike KRAJE and LOCK_HISTORY, the ID here is a plain primary key with no identity, so the
''' caller must set it before insert.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="dbo.KSSOBLAST")>  _
Public Class KSSOBLAST
	Inherits Object
       Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _OKPSLUZBA As Integer
	
	Private _NAZEV As String
	
	Private _VYSLEDNA_KOMPETENCE As String
	
	Private _PORADI As Integer
	
	''' <summary>
	''' Lazy link to the parent OKPSLUZBY row. It must agree with _OKPSLUZBA, which holds that
	''' parent's ID.
	''' </summary>
	Private _OKPSLUZBY As EntityRef(Of OKPSLUZBY)
	
	Private _KSSTEMAs As EntitySet(Of KSSTEMA)
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Sub New()
		MyBase.New
		' The default EntityRef has no loaded or assigned entity, so HasLoadedOrAssignedValue
		' starts out False and OKPSLUZBA can be set directly until the reference is first loaded
		' or assigned.
		Me._OKPSLUZBY = CType(Nothing, EntityRef(Of OKPSLUZBY))
		Me._KSSTEMAs = New EntitySet(Of KSSTEMA)(AddressOf Me.attach_KSSTEMAs, AddressOf Me.detach_KSSTEMAs)
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", IsPrimaryKey:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._ID
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If ((Me._ID = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPSLUZBA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OKPSLUZBA() As Integer
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._OKPSLUZBA
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' The equality test comes before the foreign-key check, so writing back the key
			' already stored never throws.
			If ((Me._OKPSLUZBA = value)  _
						=  false) Then
				' Once the OKPSLUZBY reference is loaded or assigned, the key can only change
				' through that property. For example, after OKPSLUZBY is set to a row with ID 5,
				' setting OKPSLUZBA to 7 throws, while setting it to 5 passes the guard above as a
				' no-op.
				If (Me._OKPSLUZBY.HasLoadedOrAssignedValue = true) Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._OKPSLUZBA = value
				Me.SendPropertyChanged("OKPSLUZBA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._NAZEV
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYSLEDNA_KOMPETENCE", DbType:="VarChar(4096) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property VYSLEDNA_KOMPETENCE() As String
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._VYSLEDNA_KOMPETENCE
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If (String.Equals(Me._VYSLEDNA_KOMPETENCE, value) = false) Then
				Me.SendPropertyChanging
				Me._VYSLEDNA_KOMPETENCE = value
				Me.SendPropertyChanged("VYSLEDNA_KOMPETENCE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PORADI() As Integer
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._PORADI
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If ((Me._PORADI = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._PORADI = value
				Me.SendPropertyChanged("PORADI")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Child side of FK_KSSOBLAST_OKPSLUZBY: OKPSLUZBA on this row holds the ID of the referenced
	''' OKPSLUZBY row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSOBLAST_OKPSLUZBY", Storage:="_OKPSLUZBY", ThisKey:="OKPSLUZBA", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property OKPSLUZBY() As OKPSLUZBY
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._OKPSLUZBY.Entity
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			Dim previousValue As OKPSLUZBY = Me._OKPSLUZBY.Entity
			' The OrElse lets an assignment through even when it equals the current empty value,
			' such as Nothing onto a reference never loaded, so the reference still counts as
			' assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._OKPSLUZBY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before Remove. If removal calls back into this
					' setter with Nothing, as the detach callbacks in this file do for their
					' children, the guard finds Nothing already stored and stops the recursion.
					Me._OKPSLUZBY.Entity = Nothing
					previousValue.KSSOBLASTs.Remove(Me)
				End If
				' The new parent is stored first, so a call back through its Add sees value as the
				' current entity and stops at the guard.
				Me._OKPSLUZBY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.KSSOBLASTs.Add(Me)
					' The key is copied straight into the field, skipping the OKPSLUZBA setter and
					' its foreign-key throw. For example, assigning a parent whose ID is 12 leaves
					' OKPSLUZBA at 12.
					Me._OKPSLUZBA = value.ID
				Else
					' Nothing assigned to an Integer gives 0, so clearing the reference leaves
					' OKPSLUZBA at 0 rather than empty.
					Me._OKPSLUZBA = Nothing
				End If
				' Only OKPSLUZBY is named in PropertyChanged, although _OKPSLUZBA changed here
				' too.
				Me.SendPropertyChanged("OKPSLUZBY")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The parent side of FK_KSSTEMA_OBLAST: this row's ID is matched against OBLAST on KSSTEMA.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSTEMA_OBLAST", Storage:="_KSSTEMAs", ThisKey:="ID", OtherKey:="OBLAST", DeleteRule:="NO ACTION")>  _
	Public Property KSSTEMAs() As EntitySet(Of KSSTEMA)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._KSSTEMAs
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' As with PUSOBNOSTs, Assign reuses the existing set, so attach_KSSTEMAs and
			' detach_KSSTEMAs keep running for each item added or removed.
			Me._KSSTEMAs.Assign(value)
		End Set
	End Property
	
       Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanging()
		' Same subscriber test as in KRAJE, using the hidden backing field of PropertyChanging.
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Adding a KSSTEMA to KSSTEMAs points that child's KSSOBLAST reference at this row.
	''' </summary>
	Private Sub attach_KSSTEMAs(ByVal entity As KSSTEMA)
		Me.SendPropertyChanging
		entity.KSSOBLAST = Me
	End Sub
	
	''' <summary>
	''' Removing a KSSTEMA from the set clears that child's KSSOBLAST reference.
	''' </summary>
	Private Sub detach_KSSTEMAs(ByVal entity As KSSTEMA)
		Me.SendPropertyChanging
		entity.KSSOBLAST = Nothing
	End Sub
End Class

''' <summary>
''' Holds one row per recorded change, with before and after values in paired old_ and new_ columns.
''' It has no association, so nothing keeps it in step with other entities.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute([Name]:="dbo.LOCK_HISTORY")>  _
Public Class LOCK_HISTORY
	Inherits Object
       Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' The same shared, property-less Changing args as in the other two classes, used by every
	''' LOCK_HISTORY instance.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _Xuser As String
	
	Private _Host As String
	
	Private _Old_from As System.Nullable(Of Date)
	
	Private _Old_to As System.Nullable(Of Date)
	
	Private _New_from As System.Nullable(Of Date)
	
	Private _New_to As System.Nullable(Of Date)
	
	Private _Changed As System.Nullable(Of Date)
	
	Private _Old_TYPZAMKU As System.Nullable(Of Integer)
	
	Private _New_TYPZAMKU As System.Nullable(Of Integer)
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Identity key filled in by the database on insert and read back through AutoSync.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._ID
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If ((Me._ID = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The property name differs from the column name, and Name maps Xuser to the lowercase xuser
	''' column. Because the column allows NULL, Nothing is a valid value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="xuser", Storage:="_Xuser", DbType:="VarChar(128)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Xuser() As String
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._Xuser
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If (String.Equals(Me._Xuser, value) = false) Then
				Me.SendPropertyChanging
				Me._Xuser = value
				Me.SendPropertyChanged("Xuser")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Maps to the nullable host column under the same rules as Xuser.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="host", Storage:="_Host", DbType:="VarChar(128)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Host() As String
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._Host
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If (String.Equals(Me._Host, value) = false) Then
				Me.SendPropertyChanging
				Me._Host = value
				Me.SendPropertyChanged("Host")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="old_from", Storage:="_Old_from", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Old_from() As System.Nullable(Of Date)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._Old_from
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' Nullable Equals treats two empty values as equal and an empty value against a date
			' as unequal. So Nothing over Nothing raises nothing, while Nothing over any date
			' raises both events.
			If (Me._Old_from.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Old_from = value
				Me.SendPropertyChanged("Old_from")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="old_to", Storage:="_Old_to", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Old_to() As System.Nullable(Of Date)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._Old_to
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' The same Nullable comparison as Old_from. The setter does not check whether Old_to
			' comes after Old_from.
			If (Me._Old_to.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Old_to = value
				Me.SendPropertyChanged("Old_to")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="new_from", Storage:="_New_from", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property New_from() As System.Nullable(Of Date)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._New_from
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' New_from and New_to hold the pair that replaces Old_from and Old_to, and each is
			' compared and notified on its own.
			If (Me._New_from.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._New_from = value
				Me.SendPropertyChanged("New_from")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="new_to", Storage:="_New_to", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property New_to() As System.Nullable(Of Date)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._New_to
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			If (Me._New_to.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._New_to = value
				Me.SendPropertyChanged("New_to")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="changed", Storage:="_Changed", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Changed() As System.Nullable(Of Date)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._Changed
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' Changed is not filled in by this class. Callers must set it, or it stays Nothing,
			' which the column accepts.
			If (Me._Changed.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Changed = value
				Me.SendPropertyChanged("Changed")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="old_TYPZAMKU", Storage:="_Old_TYPZAMKU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Old_TYPZAMKU() As System.Nullable(Of Integer)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._Old_TYPZAMKU
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' Nullable Integer comparison: 0 and Nothing count as different values, so changing
			' one into the other raises both events.
			If (Me._Old_TYPZAMKU.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Old_TYPZAMKU = value
				Me.SendPropertyChanged("Old_TYPZAMKU")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute([Name]:="new_TYPZAMKU", Storage:="_New_TYPZAMKU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property New_TYPZAMKU() As System.Nullable(Of Integer)
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Get
			Return Me._New_TYPZAMKU
		End Get
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Set
			' New_TYPZAMKU is set on its own, and nothing here compares it with Old_TYPZAMKU.
			If (Me._New_TYPZAMKU.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._New_TYPZAMKU = value
				Me.SendPropertyChanged("New_TYPZAMKU")
			End If
		End Set
	End Property
	
       Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanging()
		' Same subscriber test as in the other classes, reading the hidden backing field of
		' PropertyChanging.
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		' Raises PropertyChanged with the given name only when a handler is attached. Each setter
		' passes the property name, not the database column name, so Xuser is reported as "Xuser",
		' not "xuser".
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
