' Defines the LINQ to SQL entity for table dbo.KSS: a card with a client key, a date, two text
' fields and a service key, plus child item rows that each carry their own aid rows. Every
' property setter raises change notifications so the DataContext can track edits, and the
' association setters keep both sides of the client and service links in step. VytvorKopii clones
' this card, with its items and their aids, for another client dated today, then inserts and saves
' it; VytvorKopie repeats that over a list of clients. OnValidate truncates the date and rejects a
' second card for the same client and day.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq

<MetadataType(GetType(Metadata.KSS))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSS")>
Partial Public Class KSS
Inherits BaseBusiness
Implements INotifyPropertyChanging, INotifyPropertyChanged

	''' <summary>
	''' One shared instance is raised for every property change, so no new args object is allocated
	''' on each change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _ID As Integer

	Private _KLIENT As Integer

	Private _DATUM As Date

	Private _Zakladnipraniuzivatele As String

	Private _Zakladnipokyny As String

	Private _OKPSLUZBA As Integer

	''' <summary>
	''' Holds the loaded client entity, while _KLIENT holds only its key; the two are kept
	''' consistent by the KLIENT and KLIENTKLIENT setters.
	''' </summary>
	Private _KLIENTKLIENT As EntityRef(Of KLIENT)

	Private _OKPSLUZBY As EntityRef(Of OKPSLUZBY)

	Private _KSSPOLOZKies As EntitySet(Of KSSPOLOZKY)

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Public ReadOnly Property KLIENTPRAJM As String
		Get
			' Gives empty text instead of failing when the client entity is not available.
			Return If(Me.KLIENTKLIENT Is Nothing, "", KLIENTKLIENT.PRAJMULICE)
		End Get
	End Property

	Public Overrides Function ToString() As String
		' Uses the client's PRAJM when the client entity is loaded, else the raw key; any
		' exception during formatting falls back to the type name.
		Try
			Dim sablona As String = "KSS - Klient={0}, Datum={1:d}"
			If Not Me.KLIENTKLIENT Is Nothing Then
				Return String.Format(sablona, Me.KLIENTKLIENT.PRAJM, Me.DATUM)
			Else
				Return String.Format(sablona, Me.KLIENT, Me.DATUM)
			End If
		Catch ex As Exception
			Return Me.GetType.Name
		End Try
	End Function

	''' <summary>
	''' Returns the ID of the first card created, or -1 if none was. Example: clients {5, 7} where
	''' the copy for 7 fails reports a count of 1 and returns the new ID for 5; an empty array
	''' reports 0 and returns -1.
	''' </summary>
	Public Function VytvorKopie(klienti As Integer(), DB As DDataContext) As Integer
		Dim noveKarty As New List(Of Integer)
		For Each idKlienta In klienti
			Dim nova = VytvorKopii(idKlienta, DB)
			If nova > -1 Then noveKarty.Add(nova)
		Next
		InformacniHlaseni("Počet nově vytvořených karet KSS: {0}", noveKarty.Count)
		If noveKarty.Count > 0 Then
			Return noveKarty.First
		Else
			Return -1
		End If
	End Function

	''' <summary>
	''' Copies from Me into brand-new objects, so the source card keeps its own item and aid rows.
	''' The new card gets today's date and the given client, and its ID is left to the database.
	''' </summary>
	Public Function VytvorKopii(klient As Integer, DB As DDataContext) As Integer
		Dim kopieKSS = Me
		Dim datum = Now.Date
		Dim nova As New KSS
		nova.DATUM = datum
		nova.KLIENT = klient
		nova.Zakladnipraniuzivatele = kopieKSS.Zakladnipraniuzivatele
		nova.Zakladnipokyny = kopieKSS.Zakladnipokyny
		nova.OKPSLUZBA = kopieKSS.OKPSLUZBA
		For Each polozka In kopieKSS.KSSPOLOZKies
			Dim P As New KSSPOLOZKY
			P.KSSPOTREBADETAIL = polozka.KSSPOTREBADETAIL
			P.UKON = polozka.UKON
			P.ZPUSOBPODPORY = polozka.ZPUSOBPODPORY
			P.RIZIKA = polozka.RIZIKA
			P.KDOPODPORUZAJISTI = polozka.KDOPODPORUZAJISTI
			P.INTENZITAPECE = polozka.INTENZITAPECE
			For Each PP In polozka.KSSPOLOZKYPOMUCKies
				Dim P2 As New KSSPOLOZKYPOMUCKY
				P2.NAZEV = PP.NAZEV
				P2.ZAJISTENI = PP.ZAJISTENI
				P.KSSPOLOZKYPOMUCKies.Add(P2)
			Next
			' Adding to the set runs attach_KSSPOLOZKies, which points the item back at the new
			' card.
			nova.KSSPOLOZKies.Add(P)
		Next
		' Only a failure of InsertOnSubmit returns -1 here; anything that goes wrong in SaveToDB
		' is left to SaveToDB.
		Try
			DB.KSSes.InsertOnSubmit(nova)
		Catch ex As Exception
			ChyboveHlaseni(ex.Message)
			Return -1
		End Try
		SaveToDB(DB, True, False)
		' The identity is filled in after the insert because ID is mapped with AutoSync OnInsert.
		Return nova.ID
	End Function

	Private Sub OnValidate(action As Data.Linq.ChangeAction)
		' Deletes and unchanged rows are not validated.
		If action = Data.Linq.ChangeAction.None Or action = Data.Linq.ChangeAction.Delete Then
			Return
		End If
		' When the inherited validuj flag is off, all checks are skipped, including the date
		' truncation below.
		If Not validuj Then
			Return
		End If
		ValidujDleAnotaci()

		' Truncating before the duplicate query makes both the check and the stored value use
		' midnight.
		Me.DATUM = Me.DATUM.Date

		' A separate context sees only rows already in the database. Excluding k.ID = Me.ID lets
		' an update pass over its own row, while a new card still holds its default ID. Example: a
		' card for client 12 dated 14:30 is cut to midnight, and any other row for client 12 on
		' that day adds an error on DATUM.
		Using DB = GetContext(True)
			If (From k In DB.KSSes
				Where k.KLIENT = Me.KLIENT And k.DATUM.Date = Me.DATUM.Date And k.ID <> Me.ID
				Select k.ID
				).Count > 0 Then
				Dim nazev = (From k In DB.KLIENTs Where k.ID = Me.KLIENT Select k.PRAJM).FirstOrDefault
				PridejValidacniChybu(String.Format("V databázi již je uložena karta sociálních služeb pro stejného klienta ({0}) a stejné datum ({1:d}). Změňte, prosím, datum.", nazev, Me.DATUM), "DATUM")
			End If
			' Runs after both the annotation checks and the duplicate check, so errors from either
			' are handled together.
			VyhodChyby()
		End Using
	End Sub

	Private Sub OnCreated()
		Me.DATUM = Now.Date
		' default hodnoty jsou null
		Me.Zakladnipraniuzivatele = ""
		Me.Zakladnipokyny = ""
	End Sub

	Public Sub New()
		MyBase.New
		Me._KLIENTKLIENT = CType(Nothing, EntityRef(Of KLIENT))
		Me._OKPSLUZBY = CType(Nothing, EntityRef(Of OKPSLUZBY))
		' The callbacks keep each child's back-reference in line with membership of this set.
		Me._KSSPOLOZKies = New EntitySet(Of KSSPOLOZKY)(AddressOf Me.attach_KSSPOLOZKies, AddressOf Me.detach_KSSPOLOZKies)
		OnCreated()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set(value As Integer)
			If ((Me._ID = value) = False) Then
				Me.SendPropertyChanging()
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property KLIENT() As Integer
		Get
			Return Me._KLIENT
		End Get
		Set(value As Integer)
			' Changing the key while the client entity is loaded or assigned throws, so a loaded
			' card must be moved through KLIENTKLIENT instead.
			If ((Me._KLIENT = value) = False) Then
				If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging()
				Me._KLIENT = value
				Me.SendPropertyChanged("KLIENT")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property DATUM() As Date
		Get
			Return Me._DATUM
		End Get
		Set(value As Date)
			If ((Me._DATUM = value) = False) Then
				Me.SendPropertyChanging()
				Me._DATUM = value
				Me.SendPropertyChanged("DATUM")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zakladnipraniuzivatele", Storage:="_Zakladnipraniuzivatele", DbType:="Text", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property Zakladnipraniuzivatele() As String
		Get
			Return Me._Zakladnipraniuzivatele
		End Get
		Set(value As String)
			If (String.Equals(Me._Zakladnipraniuzivatele, value) = False) Then
				Me.SendPropertyChanging()
				Me._Zakladnipraniuzivatele = value
				Me.SendPropertyChanged("Zakladnipraniuzivatele")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zakladnipokyny", Storage:="_Zakladnipokyny", DbType:="Text", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property Zakladnipokyny() As String
		Get
			Return Me._Zakladnipokyny
		End Get
		Set(value As String)
			If (String.Equals(Me._Zakladnipokyny, value) = False) Then
				Me.SendPropertyChanging()
				Me._Zakladnipokyny = value
				Me.SendPropertyChanged("Zakladnipokyny")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPSLUZBA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property OKPSLUZBA() As Integer
		Get
			Return Me._OKPSLUZBA
		End Get
		Set(value As Integer)
			If ((Me._OKPSLUZBA = value) = False) Then
				If Me._OKPSLUZBY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging()
				Me._OKPSLUZBA = value
				Me.SendPropertyChanged("OKPSLUZBA")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSS_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=True)>
	Public Property KLIENTKLIENT() As KLIENT
		Get
			Return Me._KLIENTKLIENT.Entity
		End Get
		Set(value As KLIENT)
			Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
			' Also runs when the reference has not been loaded yet, even if the value looks equal.
			' The card is removed from the old client's KSSes and added to the new one's.
			If ((Object.Equals(previousValue, value) = False) OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = False)) Then
				Me.SendPropertyChanging()
				If ((previousValue Is Nothing) = False) Then
					Me._KLIENTKLIENT.Entity = Nothing
					previousValue.KSSes.Remove(Me)
				End If
				Me._KLIENTKLIENT.Entity = value
				If ((value Is Nothing) = False) Then
					value.KSSes.Add(Me)
					' Writes the backing field directly, because the KLIENT setter would throw now
					' that the reference has a value; assigning Nothing leaves the key at 0.
					Me._KLIENT = value.ID
				Else
					Me._KLIENT = CType(Nothing, Integer)
				End If
				Me.SendPropertyChanged("KLIENTKLIENT")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSS_OKPSLUZBA", Storage:="_OKPSLUZBY", ThisKey:="OKPSLUZBA", OtherKey:="ID", IsForeignKey:=True)>
	Public Property OKPSLUZBY() As OKPSLUZBY
		Get
			Return Me._OKPSLUZBY.Entity
		End Get
		Set(value As OKPSLUZBY)
			Dim previousValue As OKPSLUZBY = Me._OKPSLUZBY.Entity
			' Mirrors the client setter: it detaches from the old service, attaches to the new
			' one, and copies its ID into the backing field, or 0 for Nothing.
			If ((Object.Equals(previousValue, value) = False) OrElse (Me._OKPSLUZBY.HasLoadedOrAssignedValue = False)) Then
				Me.SendPropertyChanging()
				If ((previousValue Is Nothing) = False) Then
					Me._OKPSLUZBY.Entity = Nothing
					previousValue.KSSes.Remove(Me)
				End If
				Me._OKPSLUZBY.Entity = value
				If ((value Is Nothing) = False) Then
					value.KSSes.Add(Me)
					Me._OKPSLUZBA = value.ID
				Else
					Me._OKPSLUZBA = CType(Nothing, Integer)
				End If
				Me.SendPropertyChanged("OKPSLUZBY")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKY_KSS", Storage:="_KSSPOLOZKies", ThisKey:="ID", OtherKey:="KSS", DeleteRule:="NO ACTION")>
	Public Property KSSPOLOZKies() As EntitySet(Of KSSPOLOZKY)
		Get
			Return Me._KSSPOLOZKies
		End Get
		Set(value As EntitySet(Of KSSPOLOZKY))
			' Assign replaces the set's contents, so the attach and detach callbacks run for the
			' items it adds and removes.
			Me._KSSPOLOZKies.Assign(value)
		End Set
	End Property

	Protected Overridable Sub SendPropertyChanging()
		' Events are raised only when a handler is subscribed.
		If ((Me.PropertyChangingEvent Is Nothing) = False) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing) = False) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub

	Private Sub attach_KSSPOLOZKies(ByVal entity As KSSPOLOZKY)
		Me.SendPropertyChanging()
		' Setting the item's back-reference lets its own setter tie its key to this card.
		entity.KSSKSS = Me
	End Sub

	Private Sub detach_KSSPOLOZKies(ByVal entity As KSSPOLOZKY)
		Me.SendPropertyChanging()
		' Clearing the back-reference detaches the item from this card.
		entity.KSSKSS = Nothing
	End Sub


End Class
