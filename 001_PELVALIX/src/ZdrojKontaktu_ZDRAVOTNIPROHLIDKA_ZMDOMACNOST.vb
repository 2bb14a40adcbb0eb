' Maps three database tables to LINQ to SQL entity classes: contact sources that own a set of
' clients, health checks linked to one worker, and records holding an optional amount and count.
' Each property setter raises PropertyChanging before and PropertyChanged after a real change, so
' a DataContext tracking the object can capture its state before the edit. OnValidate passes
' inserts and updates to the inherited validation calls when validuj is set, and skips deletes and
' unchanged objects. The ZdrojKontaktu–KLIENT and ZDRAVOTNIPROHLIDKA–PRACOVNIK links are kept
' consistent on both sides through collection callbacks and the reference setter.
#Region "Imports"

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Xml.Serialization

Imports System.ComponentModel.DataAnnotations

#End Region

<MetadataType(GetType(PELVALIX.Metadata.ZdrojKontaktu))> _
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ZdrojKontaktu")> _
Partial Public Class ZdrojKontaktu
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

	Private _ID As Integer

	Private _NAZEV As String

	Private _KLIENTs As EntitySet(Of KLIENT)

    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every change notification
    ''' on every instance, so PropertyChanging handlers cannot tell which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Overrides Function ToString() As String
        ' If building the text throws, the caller still gets the type name instead of an
        ' exception.
        Try
            Return String.Format("Zdroj kontaktu - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function

	Private Sub OnValidate(action As ChangeAction)
		' Only Insert and Update pass this check. `Or` evaluates both comparisons, which is
		' harmless here because neither has side effects.
		If Not ((action = ChangeAction.None Or action = ChangeAction.Delete)) AndAlso validuj Then
			ValidujDleAnotaci()
			VyhodChyby()
		End If
	End Sub

    Private Sub OnCreated()
        ' NAZEV maps to a NOT NULL column, so a new instance starts as an empty string rather than
        ' Nothing. No handlers can be attached yet, so no events reach anyone.
        Me.NAZEV = ""
    End Sub


	Public Sub New()
		MyBase.New
		' The callbacks run whenever a KLIENT is added to or removed from this set, so the
		' client's back-reference follows the collection.
		Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
		OnCreated
	End Sub

	''' <summary>
	''' The database generates the key, and AutoSync.OnInsert reads it back into _ID after insert.
	''' UpdateCheck.Never keeps it out of optimistic concurrency checks, as with every column in
	''' this file.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value) _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(100) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and compares ordinally, so
			' "a" to "A" counts as a change, while Nothing to Nothing does not.
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property

	''' <summary>
	''' The client table's ZDROJKONTAKTU column holds this ID. With NO ACTION, the database refuses
	''' a delete while clients still reference the row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_ZDROJKONTAKTU", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="ZDROJKONTAKTU", DeleteRule:="NO ACTION")>  _
	Public Property KLIENTs() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set
			' Assign replaces the set's contents, firing detach_KLIENTs for each removed client
			' and attach_KLIENTs for each added one.
			Me._KLIENTs.Assign(value)
		End Set
	End Property

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		' With no subscriber, the event field is Nothing and nothing is raised.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub

	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		' The change is announced before the client's reference is rewritten, so tracking sees
		' this source as modified.
		Me.SendPropertyChanging
		entity.ZDROJKONTAKTUZdrojKontaktu = Me
	End Sub

	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		' Clearing the reference on removal keeps a detached client from still pointing at this
		' source.
		entity.ZDROJKONTAKTUZdrojKontaktu = Nothing
	End Sub
End Class

<MetadataType(GetType(PELVALIX.Metadata.ZDRAVOTNIPROHLIDKA))> _
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ZDRAVOTNIPROHLIDKA")> _
Partial Public Class ZDRAVOTNIPROHLIDKA
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

	Private _ID As Integer

	Private _PRACOVNIK As System.Nullable(Of Integer)

	Private _DATUM As Date

	Private _HOTOVO As Boolean

	Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Overrides Function ToString() As String
        Try
            ' HOTOVO.GetHashCode yields 1 for True and 0 for False. The section format "Ano;0;Ne"
            ' picks the positive section for 1, giving "Ano", and the zero section for 0, giving
            ' "Ne".
            Dim formatstr As String = "Zdravotní prohlídka - Pracovník={0}, Datum={1:d}, Proběhla={2:Ano;0;Ne}"
            ' The worker's PRAJM is used when the reference is available; otherwise the raw
            ' foreign key is shown, which is empty when PRACOVNIK is Nothing.
            If Me.PRACOVNIKPRACOVNIK IsNot Nothing Then
                Return String.Format(formatstr, Me.PRACOVNIKPRACOVNIK.PRAJM, Me.DATUM, Me.HOTOVO.GetHashCode)
            Else
                Return String.Format(formatstr, Me.PRACOVNIK, Me.DATUM, Me.HOTOVO.GetHashCode)
            End If
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function


	Private Sub OnValidate(action As ChangeAction)
		If Not ((action = ChangeAction.None Or action = ChangeAction.Delete)) AndAlso validuj Then
			ValidujDleAnotaci()
			VyhodChyby()
		End If
	End Sub

    Private Sub OnCreated()
        ' Today gives the local date with the time set to midnight.
        DATUM = Today
    End Sub


	Public Sub New()
		MyBase.New
		' EntityRef is a structure, so this resets it to its default: no loaded or assigned
		' entity.
		Me._PRACOVNIKPRACOVNIK = Nothing
		OnCreated
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = value) _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PRACOVNIK() As System.Nullable(Of Integer)
		Get
			Return Me._PRACOVNIK
		End Get
		Set
			' Nullable.Equals treats Nothing and Nothing as equal, but Nothing and 0 as different.
			If (Me._PRACOVNIK.Equals(value) _
						= false) Then
				' Once the PRACOVNIKPRACOVNIK reference is loaded or assigned, the raw key may not
				' be changed on its own, because that would contradict the reference. Change the
				' worker through PRACOVNIKPRACOVNIK instead.
				If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._PRACOVNIK = value
				Me.SendPropertyChanged("PRACOVNIK")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DATUM() As Date
		Get
			Return Me._DATUM
		End Get
		Set
			If ((Me._DATUM = value) _
						= false) Then
				Me.SendPropertyChanging
				Me._DATUM = value
				Me.SendPropertyChanged("DATUM")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HOTOVO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HOTOVO() As Boolean
		Get
			Return Me._HOTOVO
		End Get
		Set
			If ((Me._HOTOVO = value) _
						= false) Then
				Me.SendPropertyChanging
				Me._HOTOVO = value
				Me.SendPropertyChanged("HOTOVO")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ZDAVOTNIPROHLDKA_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
		Get
			Return Me._PRACOVNIKPRACOVNIK.Entity
		End Get
		Set
			Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
			' The setter also proceeds when the values are equal but nothing has been loaded yet.
			' For example, setting Nothing on a new object marks the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					' Entity is cleared before removing this object from the old worker's
					' collection. If that removal sets this property to Nothing, the nested call
					' finds an equal, assigned value and does nothing.
					Me._PRACOVNIKPRACOVNIK.Entity = Nothing
					previousValue.ZDRAVOTNIPROHLIDKAs.Remove(Me)
				End If
				Me._PRACOVNIKPRACOVNIK.Entity = value
				If (Not (value) Is Nothing) Then
					' Adding this object to the new worker's collection keeps both sides of the
					' link in step.
					value.ZDRAVOTNIPROHLIDKAs.Add(Me)
					' The field is written directly because the PRACOVNIK setter would now throw,
					' since the reference counts as assigned. Assigning a worker with ID 7 stores
					' 7; assigning Nothing stores Nothing.
					Me._PRACOVNIK = value.ID
				Else
					Me._PRACOVNIK = CType(Nothing,Nullable(Of Integer))
				End If
				' Only the reference's name is announced; no separate PropertyChanged is raised
				' for PRACOVNIK.
				Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
			End If
		End Set
	End Property

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<MetadataType(GetType(PELVALIX.Metadata.ZMDOMACNOST))> _
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ZMDOMACNOST")> _
Partial Public Class ZMDOMACNOST
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _CASTKA As System.Nullable(Of Short)

    Private _POCET As System.Nullable(Of Byte)

    Private _ID As Integer

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Overrides Function ToString() As String
        Try
            ' A null CASTKA is shown as 0 in the current culture's currency format. A null POCET
            ' formats as empty text.
            Return String.Format("Životní minum na domácnost - Částka={0:c}, Počet={1}", If(Me.CASTKA, 0), Me.POCET)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function


	Private Sub OnValidate(action As ChangeAction)
		If Not ((action = ChangeAction.None Or action = ChangeAction.Delete)) AndAlso validuj Then
			ValidujDleAnotaci()
			VyhodChyby()
		End If
	End Sub

    Private Sub OnCreated()
        ' New records start with an amount of 0 rather than Nothing, even though the SmallInt
        ' column allows null.
        CASTKA = 0
    End Sub


    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASTKA", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CASTKA() As System.Nullable(Of Short)
        Get
            Return Me._CASTKA
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' The comparison also catches null transitions: Nothing to 0 counts as a change and
            ' raises both events.
            If Not _CASTKA.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CASTKA = value
                Me.SendPropertyChanged("CASTKA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte matches TinyInt, so counts are limited to 0 through 255 or Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POCET() As System.Nullable(Of Byte)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not _POCET.Equals(value) Then
                Me.SendPropertyChanging()
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Raised before the field is written, so change tracking can still read the old values.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' A new args object is created for each call, carrying the changed property's name.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
