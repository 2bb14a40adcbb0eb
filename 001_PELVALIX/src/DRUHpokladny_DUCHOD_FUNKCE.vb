Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping



<MetadataType(GetType(Metadata.DRUHpokladny))>  _
<Table(Name:="dbo.DRUHpokladny")>  _
Partial Public Class DRUHpokladny
	Inherits BaseBusiness
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One args object with an empty property name is reused for every changing notice of this
	''' class.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = new PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	''' <summary>
	''' Child POKLADNA rows whose DRUHPOKLADNY key equals this ID, per the association on POKLADNAs.
	''' </summary>
	Private _POKLADNAs As EntitySet(Of POKLADNA)
	
   #Region "Extensibility Method Definitions"
   ''' <summary>
   ''' LINQ to SQL calls this during SubmitChanges. Only inserts and updates are checked, and only
   ''' while validuj is set; deletes skip it, so a row that fails the current rules can still be
   ''' removed. ValidujDleAnotaci runs before VyhodChyby.
   ''' </summary>
   Private Sub OnValidate(action As ChangeAction)
       If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
           ValidujDleAnotaci()
           VyhodChyby()
       End If
   End Sub
   ''' <summary>
   ''' New rows start with an empty name instead of Nothing; no handler can be attached inside the
   ''' constructor, so the change notice reaches no one.
   ''' </summary>
   Private Sub OnCreated()
       NAZEV = ""
   End Sub
   #End Region

	''' <summary>
	''' A Nothing NAZEV formats as empty text, giving "Pokladna - "; any other failure falls back to
	''' the type name, so ToString does not throw.
	''' </summary>
	Public Overrides Function ToString() As String
		Try
			Return String.Format("Pokladna - {0}", Me.NAZEV)
		Catch ex As Exception
			Return Me.GetType().Name
		End Try
	End Function
	
	Public Sub New()
		MyBase.New
		' The set is built with its attach and detach callbacks before OnCreated runs, so every
		' row added or removed later updates its own back reference.
		Me._POKLADNAs = New EntitySet(Of POKLADNA)(AddressOf Me.attach_POKLADNAs, AddressOf Me.detach_POKLADNAs)
		Me.OnCreated
	End Sub
	
	''' <summary>
	''' ID is filled by the database on insert and copied back through AutoSync.OnInsert;
	''' UpdateCheck.Never here and on NAZEV means updates carry no concurrency check.
	''' </summary>
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = Value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Names longer than 50 characters do not fit the column.
	''' </summary>
	<Column(Storage:="_NAZEV", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			' String.Equals accepts Nothing on either side and tells Nothing from "", so replacing
			' Nothing with "" still raises both notices.
			If (String.Equals(Me._NAZEV, Value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = Value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_POKLADNA_DRUHPOKLADNY", Storage:="_POKLADNAs", ThisKey:="ID", OtherKey:="DRUHPOKLADNY", DeleteRule:="NO ACTION")>  _
	Public Property POKLADNAs() As EntitySet(Of POKLADNA)
		Get
			Return Me._POKLADNAs
		End Get
		Set
			' Assigning a collection copies its members into the existing set, whose callbacks
			' then update each member; the set instance stays the one built in the constructor.
			Me._POKLADNAs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Must run before a field is written, so the change tracker can copy the original values
	''' first; PropertyChangingEvent is Nothing while no handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Runs when a POKLADNA joins POKLADNAs: the changing notice goes out first, then the child's
	''' reference is pointed at this row so both ends of the link agree.
	''' </summary>
	Private Sub attach_POKLADNAs(ByVal entity As POKLADNA)
		Me.SendPropertyChanging
		entity.DRUHPOKLADNYDRUHpokladny = Me
	End Sub
	
	''' <summary>
	''' Runs when a POKLADNA leaves the set and clears its reference, so the child no longer points
	''' at this row.
	''' </summary>
	Private Sub detach_POKLADNAs(ByVal entity As POKLADNA)
		Me.SendPropertyChanging
		entity.DRUHPOKLADNYDRUHpokladny = Nothing
	End Sub
End Class

<MetadataType(GetType(Metadata.DUCHOD))>  _
<Table(Name:="dbo.DUCHOD")>  _
Partial Public Class DUCHOD
	Inherits BaseBusiness
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = new PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	''' <summary>
	''' FINPOMERY rows whose TYPDUCHODU key equals this ID.
	''' </summary>
	Private _FINPOMERies As EntitySet(Of FINPOMERY)
	
   #Region "Extensibility Method Definitions"
   ''' <summary>
   ''' Same rule as the other entities here: validation on insert and update only, while validuj is
   ''' set.
   ''' </summary>
   Private Sub OnValidate(action As ChangeAction)
       If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
           ValidujDleAnotaci()
           VyhodChyby()
       End If
   End Sub
   Private Sub OnCreated()
       NAZEV = ""
   End Sub
   #End Region

	Public Overrides Function ToString() As String
		Try
			Return String.Format("Důchod - {0}", Me.NAZEV)
		Catch ex As Exception
			Return Me.GetType().Name
		End Try
	End Function
	
	Public Sub New()
		MyBase.New
		' The callbacks keep each FINPOMERY's TYPDUCHODUDUCHOD in step with its membership in
		' FINPOMERies.
		Me._FINPOMERies = New EntitySet(Of FINPOMERY)(AddressOf Me.attach_FINPOMERies, AddressOf Me.detach_FINPOMERies)
		Me.OnCreated
	End Sub
	
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = Value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, Value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = Value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_FINPOMERY_DUCHOD", Storage:="_FINPOMERies", ThisKey:="ID", OtherKey:="TYPDUCHODU", DeleteRule:="NO ACTION")>  _
	Public Property FINPOMERies() As EntitySet(Of FINPOMERY)
		Get
			Return Me._FINPOMERies
		End Get
		Set
			Me._FINPOMERies.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Adding a FINPOMERY points its TYPDUCHODUDUCHOD here; detach_FINPOMERies sets it back to
	''' Nothing.
	''' </summary>
	Private Sub attach_FINPOMERies(ByVal entity As FINPOMERY)
		Me.SendPropertyChanging
		entity.TYPDUCHODUDUCHOD = Me
	End Sub
	
	Private Sub detach_FINPOMERies(ByVal entity As FINPOMERY)
		Me.SendPropertyChanging
		entity.TYPDUCHODUDUCHOD = Nothing
	End Sub
End Class

<MetadataType(GetType(Metadata.FUNKCE))>  _
<Table(Name:="dbo.FUNKCE")>  _
Partial Public Class FUNKCE
	Inherits BaseBusiness
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = new PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	''' <summary>
	''' Nullable, so the column can hold no value at all, though OnCreated sets False for new rows.
	''' </summary>
	Private _PECOVATELKA As Global.System.Nullable(Of Boolean)
	
	Private _KARIERAs As EntitySet(Of KARIERA)
	
   #Region "Extensibility Method Definitions"
   Private Sub OnValidate(action As ChangeAction)
       If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
           ValidujDleAnotaci()
           VyhodChyby()
       End If
   End Sub
   ''' <summary>
   ''' A new row starts with an empty name and PECOVATELKA False, so neither is Nothing unless set
   ''' so later.
   ''' </summary>
   Private Sub OnCreated()
       NAZEV = ""
       PECOVATELKA = False
   End Sub
   #End Region

	Public Overrides Function ToString() As String
		Try
			Return String.Format("Pracovní zařazení - {0}", Me.NAZEV)
		Catch ex As Exception
			Return Me.GetType().Name
		End Try
	End Function
	
	Public Sub New()
		MyBase.New
		Me._KARIERAs = New EntitySet(Of KARIERA)(AddressOf Me.attach_KARIERAs, AddressOf Me.detach_KARIERAs)
		Me.OnCreated
	End Sub
	
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			If ((Me._ID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = Value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, Value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = Value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Column(Storage:="_PECOVATELKA", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PECOVATELKA() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._PECOVATELKA
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal and Nothing as unequal to False,
			' so changing between Nothing and False raises the notices.
			If (Me._PECOVATELKA.Equals(Value) = false) Then
				Me.SendPropertyChanging
				Me._PECOVATELKA = Value
				Me.SendPropertyChanged("PECOVATELKA")
			End If
		End Set
	End Property
	
	''' <summary>
	''' KARIERA rows whose FUNKCE key equals this ID; the mapping records DeleteRule NO ACTION.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KARIERA_FUNKCE", Storage:="_KARIERAs", ThisKey:="ID", OtherKey:="FUNKCE", DeleteRule:="NO ACTION")>  _
	Public Property KARIERAs() As EntitySet(Of KARIERA)
		Get
			Return Me._KARIERAs
		End Get
		Set
			Me._KARIERAs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' The changing notice precedes the reference change, so the tracker has this row's state
	''' before KARIERA's FUNKCEFUNKCE moves here.
	''' </summary>
	Private Sub attach_KARIERAs(ByVal entity As KARIERA)
		Me.SendPropertyChanging
		entity.FUNKCEFUNKCE = Me
	End Sub
	
	''' <summary>
	''' Removal from KARIERAs clears the child's FUNKCEFUNKCE.
	''' </summary>
	Private Sub detach_KARIERAs(ByVal entity As KARIERA)
		Me.SendPropertyChanging
		entity.FUNKCEFUNKCE = Nothing
	End Sub
End Class
