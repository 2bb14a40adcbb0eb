Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VZORY")>  _
Public Class VZORY
	
	Private _KOD As String
	
	Private _NAZEV As String
	
	Private _VZOR As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_KOD", DbType:="NVarChar(2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property KOD() As String
		Get
			Return Me._KOD
		End Get
		Set
			If (String.Equals(Me._KOD, value) = false) Then
				Me._KOD = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAZEV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me._NAZEV = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_VZOR", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property VZOR() As String
		Get
			Return Me._VZOR
		End Get
		Set
			If (String.Equals(Me._VZOR, value) = false) Then
				Me._VZOR = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.XKLIENT")>  _
Public Class XKLIENT
	
	Private _MESIC As String
	
	Private _NAZEV As String
	
	Private _OKRSEK As Global.System.Nullable(Of Integer)
	
	Private _PLATICICH As Global.System.Nullable(Of Integer)
	
	Private _POCET As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_MESIC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property MESIC() As String
		Get
			Return Me._MESIC
		End Get
		Set
			If (String.Equals(Me._MESIC, value) = false) Then
				Me._MESIC = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me._NAZEV = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OKRSEK() As Global.System.Nullable(Of Integer)
		Get
			Return Me._OKRSEK
		End Get
		Set
			If (Me._OKRSEK.Equals(value) = false) Then
				Me._OKRSEK = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_PLATICICH", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PLATICICH() As Global.System.Nullable(Of Integer)
		Get
			Return Me._PLATICICH
		End Get
		Set
			If (Me._PLATICICH.Equals(value) = false) Then
				Me._PLATICICH = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_POCET", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property POCET() As Global.System.Nullable(Of Integer)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.XPLACENI")>  _
Public Class XPLACENI
	
	Private _ID As Integer
	
	Private _PLACENI As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_ID", AutoSync:=AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Column(Storage:="_PLACENI", DbType:="NVarChar(25)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PLACENI() As String
		Get
			Return Me._PLACENI
		End Get
		Set
			If (String.Equals(Me._PLACENI, value) = false) Then
				Me._PLACENI = value
			End If
		End Set
	End Property
End Class

<Table(Name:="dbo.ZPUSOBPLACENI")>  _
Public Class ZPUSOBPLACENI
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _NAZEV As String
	
	Private _RSABLONA As Global.System.Nullable(Of Integer)
	
	Private _TEXT As String
	
	Private _ID As Integer
	
	Private _RSABLONARSABLONA As EntityRef(Of RSABLONA)
	
	Public Sub New()
		MyBase.New
		Me._RSABLONARSABLONA = CType(Nothing,EntityRef(Of RSABLONA))
	End Sub
	
	<Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Column(Storage:="_RSABLONA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RSABLONA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._RSABLONA
		End Get
		Set
			If (Me._RSABLONA.Equals(value) = false) Then
				If Me._RSABLONARSABLONA.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._RSABLONA = value
				Me.SendPropertyChanged("RSABLONA")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TEXT", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TEXT() As String
		Get
			Return Me._TEXT
		End Get
		Set
			If (String.Equals(Me._TEXT, value) = false) Then
				Me.SendPropertyChanging
				Me._TEXT = value
				Me.SendPropertyChanged("TEXT")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Association(Name:="FK_ZPUSOBPLACENI_RSABLONA", Storage:="_RSABLONARSABLONA", ThisKey:="RSABLONA", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property RSABLONARSABLONA() As RSABLONA
		Get
			Return Me._RSABLONARSABLONA.Entity
		End Get
		Set
			Dim previousValue As RSABLONA = Me._RSABLONARSABLONA.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._RSABLONARSABLONA.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._RSABLONARSABLONA.Entity = Nothing
					previousValue.ZPUSOBPLACENIs.Remove(Me)
				End If
				Me._RSABLONARSABLONA.Entity = value
				If (Not (value) Is Nothing) Then
					value.ZPUSOBPLACENIs.Add(Me)
					Me._RSABLONA = value.ID
				Else
					Me._RSABLONA = CType(Nothing,Global.System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("RSABLONARSABLONA")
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Table(Name:="dbo.ZTPTP")>  _
Public Class ZTPTP
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	Private _KLIENTs As EntitySet(Of KLIENT)
	
	Public Sub New()
		MyBase.New
		Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
	End Sub
	
	<Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Column(Storage:="_NAZEV", DbType:="VarChar(10)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Association(Name:="FK_KLIENT_ZTPTP", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="ZTPTP", DeleteRule:="NO ACTION")>  _
	Public Property KLIENTs() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set
			Me._KLIENTs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.ZTPTPZTPTP = Me
	End Sub
	
	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.ZTPTPZTPTP = Nothing
	End Sub
End Class

Public Class Fn_SplitResult
	
	Private _Value As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Name:="value", Storage:="_Value", DbType:="Int")>  _
	Public Property Value() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Value
		End Get
		Set
			If (Me._Value.Equals(value) = false) Then
				Me._Value = value
			End If
		End Set
	End Property
End Class

Public Class Fn_SplitStringResult
	
	Private _Value As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Name:="value", Storage:="_Value", DbType:="VarChar(MAX)")>  _
	Public Property Value() As String
		Get
			Return Me._Value
		End Get
		Set
			If (String.Equals(Me._Value, value) = false) Then
				Me._Value = value
			End If
		End Set
	End Property
End Class

Public Class FnOdpracKlientiResult
	
	Private _KLIENT As Global.System.Nullable(Of Integer)
	
	Private _PORADI As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_KLIENT", DbType:="Int")>  _
	Public Property KLIENT() As Global.System.Nullable(Of Integer)
		Get
			Return Me._KLIENT
		End Get
		Set
			If (Me._KLIENT.Equals(value) = false) Then
				Me._KLIENT = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_PORADI", DbType:="Int")>  _
	Public Property PORADI() As Global.System.Nullable(Of Integer)
		Get
			Return Me._PORADI
		End Get
		Set
			If (Me._PORADI.Equals(value) = false) Then
				Me._PORADI = value
			End If
		End Set
	End Property
End Class

Public Class FnOdpracKlientiCastDneResult
	
	Private _KLIENT As Global.System.Nullable(Of Integer)
	
	Private _PORADI As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_KLIENT", DbType:="Int")>  _
	Public Property KLIENT() As Global.System.Nullable(Of Integer)
		Get
			Return Me._KLIENT
		End Get
		Set
			If (Me._KLIENT.Equals(value) = false) Then
				Me._KLIENT = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_PORADI", DbType:="Int")>  _
	Public Property PORADI() As Global.System.Nullable(Of Integer)
		Get
			Return Me._PORADI
		End Get
		Set
			If (Me._PORADI.Equals(value) = false) Then
				Me._PORADI = value
			End If
		End Set
	End Property
End Class

Public Class FnPeceResult
	
	Private _Klient As Global.System.Nullable(Of Integer)
	
	Private _Datum As Global.System.Nullable(Of Date)
	
	Private _POCET As Global.System.Nullable(Of Decimal)
	
	Private _Jednotka As String
	
	Private _FORMA As Global.System.Nullable(Of Integer)
	
	Private _NAZEV As String
	
	Private _FAKULTATIVNI As Global.System.Nullable(Of Boolean)
	
	Private _VYHLASKOVA_KATEGORIE As Global.System.Nullable(Of Integer)
	
	Private _Jezdarma As Global.System.Nullable(Of Integer)
	
	Private _OBEDOVY As Global.System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Name:="klient", Storage:="_Klient", DbType:="Int")>  _
	Public Property Klient() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Klient
		End Get
		Set
			If (Me._Klient.Equals(value) = false) Then
				Me._Klient = value
			End If
		End Set
	End Property
	
	<Column(Name:="datum", Storage:="_Datum", DbType:="DateTime")>  _
	Public Property Datum() As Global.System.Nullable(Of Date)
		Get
			Return Me._Datum
		End Get
		Set
			If (Me._Datum.Equals(value) = false) Then
				Me._Datum = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_POCET", DbType:="SmallMoney")>  _
	Public Property POCET() As Global.System.Nullable(Of Decimal)
		Get
			Return Me._POCET
		End Get
		Set
			If (Me._POCET.Equals(value) = false) Then
				Me._POCET = value
			End If
		End Set
	End Property
	
	<Column(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)")>  _
	Public Property Jednotka() As String
		Get
			Return Me._Jednotka
		End Get
		Set
			If (String.Equals(Me._Jednotka, value) = false) Then
				Me._Jednotka = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_FORMA", DbType:="Int")>  _
	Public Property FORMA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._FORMA
		End Get
		Set
			If (Me._FORMA.Equals(value) = false) Then
				Me._FORMA = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAZEV", DbType:="VarChar(150)")>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me._NAZEV = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_FAKULTATIVNI", DbType:="Bit")>  _
	Public Property FAKULTATIVNI() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._FAKULTATIVNI
		End Get
		Set
			If (Me._FAKULTATIVNI.Equals(value) = false) Then
				Me._FAKULTATIVNI = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int")>  _
	Public Property VYHLASKOVA_KATEGORIE() As Global.System.Nullable(Of Integer)
		Get
			Return Me._VYHLASKOVA_KATEGORIE
		End Get
		Set
			If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = false) Then
				Me._VYHLASKOVA_KATEGORIE = value
			End If
		End Set
	End Property
	
	<Column(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int")>  _
	Public Property Jezdarma() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Jezdarma
		End Get
		Set
			If (Me._Jezdarma.Equals(value) = false) Then
				Me._Jezdarma = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_OBEDOVY", DbType:="Bit")>  _
	Public Property OBEDOVY() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._OBEDOVY
		End Get
		Set
			If (Me._OBEDOVY.Equals(value) = false) Then
				Me._OBEDOVY = value
			End If
		End Set
	End Property
End Class

Public Class FnQrMultiResult
	
	Private _ID As Global.System.Nullable(Of Integer)
	
	Private _OZNACEN As Global.System.Nullable(Of Boolean)
	
	Private _U_ID As Global.System.Nullable(Of Integer)
	
	Private _U_NAZEV As String
	
	Private _U_BARVA As Global.System.Nullable(Of Integer)
	
	Private _MINUT As Global.System.Nullable(Of Integer)
	
	Private _PORADI As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_OZNACEN", DbType:="Bit")>  _
	Public Property OZNACEN() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._OZNACEN
		End Get
		Set
			If (Me._OZNACEN.Equals(value) = false) Then
				Me._OZNACEN = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_U_ID", DbType:="Int")>  _
	Public Property U_ID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._U_ID
		End Get
		Set
			If (Me._U_ID.Equals(value) = false) Then
				Me._U_ID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_U_NAZEV", DbType:="VarChar(150)")>  _
	Public Property U_NAZEV() As String
		Get
			Return Me._U_NAZEV
		End Get
		Set
			If (String.Equals(Me._U_NAZEV, value) = false) Then
				Me._U_NAZEV = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_U_BARVA", DbType:="Int")>  _
	Public Property U_BARVA() As Global.System.Nullable(Of Integer)
		Get
			Return Me._U_BARVA
		End Get
		Set
			If (Me._U_BARVA.Equals(value) = false) Then
				Me._U_BARVA = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_MINUT", DbType:="Int")>  _
	Public Property MINUT() As Global.System.Nullable(Of Integer)
		Get
			Return Me._MINUT
		End Get
		Set
			If (Me._MINUT.Equals(value) = false) Then
				Me._MINUT = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_PORADI", DbType:="Int")>  _
	Public Property PORADI() As Global.System.Nullable(Of Integer)
		Get
			Return Me._PORADI
		End Get
		Set
			If (Me._PORADI.Equals(value) = false) Then
				Me._PORADI = value
			End If
		End Set
	End Property
End Class

Public Class Sp_helpdiagramdefinitionResult
	
	Private _Version As Global.System.Nullable(Of Integer)
	
	Private _Definition As Global.System.Data.Linq.Binary
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Name:="version", Storage:="_Version", DbType:="Int")>  _
	Public Property Version() As Global.System.Nullable(Of Integer)
		Get
			Return Me._Version
		End Get
		Set
			If (Me._Version.Equals(value) = false) Then
				Me._Version = value
			End If
		End Set
	End Property
	
	<Column(Name:="definition", Storage:="_Definition", DbType:="VarBinary(MAX)", CanBeNull:=true)>  _
	Public Property Definition() As Global.System.Data.Linq.Binary
		Get
			Return Me._Definition
		End Get
		Set
			If (Object.Equals(Me._Definition, value) = false) Then
				Me._Definition = value
			End If
		End Set
	End Property
End Class

Public Class Sp_helpdiagramsResult
	
	Private _Database As String
	
	Private _Name As String
	
	Private _ID As Global.System.Nullable(Of Integer)
	
	Private _Owner As String
	
	Private _OwnerID As Global.System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_Database", DbType:="NVarChar(128)")>  _
	Public Property Database() As String
		Get
			Return Me._Database
		End Get
		Set
			If (String.Equals(Me._Database, value) = false) Then
				Me._Database = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_Name", DbType:="NVarChar(128)")>  _
	Public Property Name() As String
		Get
			Return Me._Name
		End Get
		Set
			If (String.Equals(Me._Name, value) = false) Then
				Me._Name = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ID", DbType:="Int")>  _
	Public Property ID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._ID
		End Get
		Set
			If (Me._ID.Equals(value) = false) Then
				Me._ID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_Owner", DbType:="NVarChar(128)")>  _
	Public Property Owner() As String
		Get
			Return Me._Owner
		End Get
		Set
			If (String.Equals(Me._Owner, value) = false) Then
				Me._Owner = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_OwnerID", DbType:="Int")>  _
	Public Property OwnerID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._OwnerID
		End Get
		Set
			If (Me._OwnerID.Equals(value) = false) Then
				Me._OwnerID = value
			End If
		End Set
	End Property
End Class
