Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.TRASY")>
Partial Public Class TRASY
	Inherits BaseBusiness
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _ID As Integer

	Private _NAZEV As String

	Private _POZNAMKA As String

	Private _SKUPINA As String

	Private _VIKENDOVA As Boolean

	Private _ZKRATKA As String

	Private _BARVA As System.Nullable(Of Integer)

	Private _CIVILISTAs As EntitySet(Of CIVILISTA)

	Private _KLIENTs As EntitySet(Of KLIENT)

	Private _KLIENT_TRASY1s As EntitySet(Of KLIENT)

	Private _PECEs As EntitySet(Of PECE)

	Private _PRACOVNIKs As EntitySet(Of PRACOVNIK)

	Public Sub New()
		MyBase.New()
		Me._CIVILISTAs = New EntitySet(Of CIVILISTA)(AddressOf Me.attach_CIVILISTAs, AddressOf Me.detach_CIVILISTAs)
		Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
		Me._KLIENT_TRASY1s = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENT_TRASY1s, AddressOf Me.detach_KLIENT_TRASY1s)
		Me._PECEs = New EntitySet(Of PECE)(AddressOf Me.attach_PECEs, AddressOf Me.detach_PECEs)
		Me._PRACOVNIKs = New EntitySet(Of PRACOVNIK)(AddressOf Me.attach_PRACOVNIKs, AddressOf Me.detach_PRACOVNIKs)
	End Sub

	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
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

	<Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NAZEV, value) = False) Then
				Me.SendPropertyChanging()
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property

	<Column(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
	Public Property POZNAMKA() As String
		Get
			Return Me._POZNAMKA
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._POZNAMKA, value) = False) Then
				Me.SendPropertyChanging()
				Me._POZNAMKA = value
				Me.SendPropertyChanged("POZNAMKA")
			End If
		End Set
	End Property

	<Column(Storage:="_SKUPINA", DbType:="NVarChar(128)", UpdateCheck:=UpdateCheck.Never)>
	Public Property SKUPINA() As String
		Get
			Return Me._SKUPINA
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._SKUPINA, value) = False) Then
				Me.SendPropertyChanging()
				Me._SKUPINA = value
				Me.SendPropertyChanged("SKUPINA")
			End If
		End Set
	End Property

	<Column(Storage:="_VIKENDOVA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
	Public Property VIKENDOVA() As Boolean
		Get
			Return Me._VIKENDOVA
		End Get
		Set(ByVal value As Boolean)
			If ((Me._VIKENDOVA = value) = False) Then
				Me.SendPropertyChanging()
				Me._VIKENDOVA = value
				Me.SendPropertyChanged("VIKENDOVA")
			End If
		End Set
	End Property

	<Column(Storage:="_ZKRATKA", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>
	Public Property ZKRATKA() As String
		Get
			Return Me._ZKRATKA
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ZKRATKA, value) = False) Then
				Me.SendPropertyChanging()
				Me._ZKRATKA = value
				Me.SendPropertyChanged("ZKRATKA")
			End If
		End Set
	End Property

	<Column(Storage:="_BARVA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
	Public Property BARVA() As System.Nullable(Of Integer)
		Get
			Return Me._BARVA
		End Get
		Set(ByVal value As System.Nullable(Of Integer))
			If (Me._BARVA.Equals(value) = False) Then
				Me.SendPropertyChanging()
				Me._BARVA = value
				Me.SendPropertyChanged("BARVA")
			End If
		End Set
	End Property

	<Association(Name:="FK_CIVILISTA_TRASA", Storage:="_CIVILISTAs", ThisKey:="ID", OtherKey:="TRASA", DeleteRule:="NO ACTION")>
	Public Property CIVILISTAs() As EntitySet(Of CIVILISTA)
		Get
			Return Me._CIVILISTAs
		End Get
		Set(ByVal value As EntitySet(Of CIVILISTA))
			Me._CIVILISTAs.Assign(value)
		End Set
	End Property

	<Association(Name:="FK_KLIENT_TRASY", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="TRASANE", DeleteRule:="NO ACTION")>
	Public Property KLIENTs() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set(ByVal value As EntitySet(Of KLIENT))
			Me._KLIENTs.Assign(value)
		End Set
	End Property

	<Association(Name:="FK_KLIENT_TRASY1", Storage:="_KLIENT_TRASY1s", ThisKey:="ID", OtherKey:="TRASAVS", DeleteRule:="NO ACTION")>
	Public Property KLIENT_TRASY1s() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENT_TRASY1s
		End Get
		Set(ByVal value As EntitySet(Of KLIENT))
			Me._KLIENT_TRASY1s.Assign(value)
		End Set
	End Property

	<Association(Name:="FK_PECE_TRASY", Storage:="_PECEs", ThisKey:="ID", OtherKey:="TRASA", DeleteRule:="NO ACTION")>
	Public Property PECEs() As EntitySet(Of PECE)
		Get
			Return Me._PECEs
		End Get
		Set(ByVal value As EntitySet(Of PECE))
			Me._PECEs.Assign(value)
		End Set
	End Property

	<Association(Name:="FK_PRACOVNIK_TRASY", Storage:="_PRACOVNIKs", ThisKey:="ID", OtherKey:="PRACOVISTE", DeleteRule:="NO ACTION")>
	Public Property PRACOVNIKs() As EntitySet(Of PRACOVNIK)
		Get
			Return Me._PRACOVNIKs
		End Get
		Set(ByVal value As EntitySet(Of PRACOVNIK))
			Me._PRACOVNIKs.Assign(value)
		End Set
	End Property

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent) Is Nothing) = False Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent) Is Nothing) = False Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub

	Private Sub attach_CIVILISTAs(ByVal entity As CIVILISTA)
		Me.SendPropertyChanging()
		entity.TRASY = Me
	End Sub

	Private Sub detach_CIVILISTAs(ByVal entity As CIVILISTA)
		Me.SendPropertyChanging()
		entity.TRASY = Nothing
	End Sub

	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging()
		entity.TRASY = Me
	End Sub

	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging()
		entity.TRASY = Nothing
	End Sub

	Private Sub attach_KLIENT_TRASY1s(ByVal entity As KLIENT)
		Me.SendPropertyChanging()
		entity.TRASAVSTRASY = Me
	End Sub

	Private Sub detach_KLIENT_TRASY1s(ByVal entity As KLIENT)
		Me.SendPropertyChanging()
		entity.TRASAVSTRASY = Nothing
	End Sub

	Private Sub attach_PECEs(ByVal entity As PECE)
		Me.SendPropertyChanging()
		entity.TRASY = Me
	End Sub

	Private Sub detach_PECEs(ByVal entity As PECE)
		Me.SendPropertyChanging()
		entity.TRASY = Nothing
	End Sub

	Private Sub attach_PRACOVNIKs(ByVal entity As PRACOVNIK)
		Me.SendPropertyChanging()
		entity.TRASY = Me
	End Sub

	Private Sub detach_PRACOVNIKs(ByVal entity As PRACOVNIK)
		Me.SendPropertyChanging()
		entity.TRASY = Nothing
	End Sub
End Class

<Table(Name:="dbo.TYPBYTU")>
Partial Public Class TYPBYTU
	Inherits BaseBusiness
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Private _ID As Integer

	Private _NAZEV As String

	Private _KLIENTs As EntitySet(Of KLIENT)

	Public Sub New()
		MyBase.New()
		Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
		OnCreated()
	End Sub

	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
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

	<Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NAZEV, value) = False) Then
				Me.SendPropertyChanging()
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property

	<Association(Name:="FK_KLIENT_TYPBYTU", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="TYPBYTU", DeleteRule:="NO ACTION")>
	Public Property KLIENTs() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set(ByVal value As EntitySet(Of KLIENT))
			Me._KLIENTs.Assign(value)
		End Set
	End Property

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent) Is Nothing) = False Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent) Is Nothing) = False Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub

	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging()
		entity.TYPBYTUTYPBYTU = Me
	End Sub

	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging()
		entity.TYPBYTUTYPBYTU = Nothing
	End Sub
End Class
