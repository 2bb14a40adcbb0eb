Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


   
'''<summary>
'''Tabulka pro ukládání dokumentů pracovníků 
'''</summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DOKUMENTYPRACOVNIK"),  _
 Global.System.ComponentModel.DataAnnotations.MetadataTypeAttribute(GetType(PELVALIX.Metadata.DOKUMENTYPRACOVNIK))>  _
Partial Public Class DOKUMENTYPRACOVNIK
	Inherits BaseBusiness
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _PRACOVNIK As Integer
	
	Private _POPIS As String
	
	Private _SOUBOR As String
	
	Private _VELIKOST As Long
	
	Private _DOKUMENT As System.Data.Linq.Binary
	
	Private _VLOZENO As System.Nullable(Of Date)
	
	Private _ORIGINALPC As String
	
	Private _ORIGINALURL As String
	
	Private _MD5HASH As String
	
	Private _S3 As Boolean
	
	Private _ETAG As String
	
	Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)
	
	Public Overrides Function ToString() As String
           Try
               Dim format = "Dokument pracovníka - {0}, Pracovník={1}, Vloženo={2:d}, Velikost={3:N0} kB"
               If PRACOVNIKPRACOVNIK IsNot Nothing Then
                   Return String.Format(format, POPIS, PRACOVNIKPRACOVNIK.PRAJM, VLOZENO, VELIKOST)
               End If
               Return String.Format(format, POPIS, PRACOVNIK, VLOZENO, VELIKOST)
           Catch ex As Exception
               Return Me.GetType.Name
           End Try
       End Function

   
	#Region "Extensibility Method Definitions"
       Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
           If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
               ValidujDleAnotaci()
               'zde volat metody pro kontrolu dat daného objektu
               VyhodChyby()
           End If
       End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._PRACOVNIKPRACOVNIK = CType(Nothing,EntityRef(Of PRACOVNIK))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set(ByVal value As Integer)
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PRACOVNIK() As Integer
		Get
			Return Me._PRACOVNIK
		End Get
		Set(ByVal value As Integer)
			If ((Me._PRACOVNIK = value)  _
						= false) Then
				If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._PRACOVNIK = value
				Me.SendPropertyChanged("PRACOVNIK")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="NVarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property POPIS() As String
		Get
			Return Me._POPIS
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._POPIS, value) = false) Then
				Me.SendPropertyChanging
				Me._POPIS = value
				Me.SendPropertyChanged("POPIS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOUBOR", DbType:="NVarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SOUBOR() As String
		Get
			Return Me._SOUBOR
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._SOUBOR, value) = false) Then
				Me.SendPropertyChanging
				Me._SOUBOR = value
				Me.SendPropertyChanged("SOUBOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELIKOST", DbType:="BigInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property VELIKOST() As Long
		Get
			Return Me._VELIKOST
		End Get
		Set(ByVal value As Long)
			If ((Me._VELIKOST = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._VELIKOST = value
				Me.SendPropertyChanged("VELIKOST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOKUMENT", DbType:="VarBinary(MAX) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DOKUMENT() As System.Data.Linq.Binary
		Get
			Return Me._DOKUMENT
		End Get
		Set(ByVal value As System.Data.Linq.Binary)
			If (Object.Equals(Me._DOKUMENT, value) = false) Then
				Me.SendPropertyChanging
				Me._DOKUMENT = value
				Me.SendPropertyChanged("DOKUMENT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VLOZENO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property VLOZENO() As System.Nullable(Of Date)
		Get
			Return Me._VLOZENO
		End Get
		Set(ByVal value As System.Nullable(Of Date))
			If (Me._VLOZENO.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._VLOZENO = value
				Me.SendPropertyChanged("VLOZENO")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINALPC", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ORIGINALPC() As String
		Get
			Return Me._ORIGINALPC
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ORIGINALPC, value) = false) Then
				Me.SendPropertyChanging
				Me._ORIGINALPC = value
				Me.SendPropertyChanged("ORIGINALPC")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINALURL", DbType:="NVarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ORIGINALURL() As String
		Get
			Return Me._ORIGINALURL
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ORIGINALURL, value) = false) Then
				Me.SendPropertyChanging
				Me._ORIGINALURL = value
				Me.SendPropertyChanged("ORIGINALURL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MD5HASH", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property MD5HASH() As String
		Get
			Return Me._MD5HASH
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._MD5HASH, value) = false) Then
				Me.SendPropertyChanging
				Me._MD5HASH = value
				Me.SendPropertyChanged("MD5HASH")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S3", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property S3() As Boolean
		Get
			Return Me._S3
		End Get
		Set(ByVal value As Boolean)
			If ((Me._S3 = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._S3 = value
				Me.SendPropertyChanged("S3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ETAG", DbType:="NVarChar(48) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ETAG() As String
		Get
			Return Me._ETAG
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ETAG, value) = false) Then
				Me.SendPropertyChanging
				Me._ETAG = value
				Me.SendPropertyChanged("ETAG")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYPRACOVNIK_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
		Get
			Return Me._PRACOVNIKPRACOVNIK.Entity
		End Get
		Set(ByVal value As PRACOVNIK)
			Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._PRACOVNIKPRACOVNIK.Entity = Nothing
					previousValue.DOKUMENTYPRACOVNIKs.Remove(Me)
				End If
				Me._PRACOVNIKPRACOVNIK.Entity = value
				If (Not (value) Is Nothing) Then
					value.DOKUMENTYPRACOVNIKs.Add(Me)
					Me._PRACOVNIK = value.ID
				Else
					Me._PRACOVNIK = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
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
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

'''<summary>
'''Tabulka pro číselník donátorů 
'''</summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DONATOR"),  _
 Global.System.ComponentModel.DataAnnotations.MetadataTypeAttribute(GetType(PELVALIX.Metadata.DONATOR))>  _
Partial Public Class DONATOR
	Inherits BaseBusiness
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	Private _KLIENTs As EntitySet(Of KLIENT)
	
	Public Overrides Function ToString() As String
           Try
               Return String.Format("Obecní úřad - {0}", NAZEV)
           Catch ex As Exception
               Return Me.GetType.Name
           End Try
       End Function
   
	#Region "Extensibility Method Definitions"
       Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
           If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
               ValidujDleAnotaci()
               'zde volat metody pro kontrolu dat daného objektu
               VyhodChyby()
           End If
       End Sub
       Private Sub OnCreated()
           NAZEV = ""
       End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set(ByVal value As Integer)
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(200)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_DONATOR", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="DONATOR", DeleteRule:="NO ACTION")>  _
	Public Property KLIENTs() As EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set(ByVal value As EntitySet(Of KLIENT))
			Me._KLIENTs.Assign(value)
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
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.DONATORDONATOR = Me
	End Sub
	
	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.DONATORDONATOR = Nothing
	End Sub
End Class

'''<summary>
'''Tabulka pro číselník donorů 
'''</summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DONOR"),  _
 Global.System.ComponentModel.DataAnnotations.MetadataTypeAttribute(GetType(PELVALIX.Metadata.DONOR))>  _
Partial Public Class DONOR
	Inherits BaseBusiness
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _BANKA As String
	
	Private _DIC As String
	
	Private _ICO As String
	
	Private _ID As Integer
	
	Private _MESTO As String
	
	Private _NAZEV As String
	
	Private _PSC As String
	
	Private _UCET As String
	
	Private _ULICE As String
	
	Private _ZNENI As String
	
	Public Overrides Function ToString() As String
		Try
			Return String.Format("Přispěvovatel - {0}", Me.NAZEV)
		Catch ex As Exception
			Return Me.GetType.Name
		End Try
	End Function
	
	#Region "Extensibility Method Definitions"
       Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
           If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
               ValidujDleAnotaci()
               'zde volat metody pro kontrolu dat daného objektu
               VyhodChyby()
           End If
       End Sub
	Private Sub OnCreated()
		NAZEV = ""
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BANKA", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property BANKA() As String
		Get
			Return Me._BANKA
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._BANKA, value) = false) Then
				Me.SendPropertyChanging
				Me._BANKA = value
				Me.SendPropertyChanged("BANKA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIC", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DIC() As String
		Get
			Return Me._DIC
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._DIC, value) = false) Then
				Me.SendPropertyChanging
				Me._DIC = value
				Me.SendPropertyChanged("DIC")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ICO", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ICO() As String
		Get
			Return Me._ICO
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ICO, value) = false) Then
				Me.SendPropertyChanging
				Me._ICO = value
				Me.SendPropertyChanged("ICO")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set(ByVal value As Integer)
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property MESTO() As String
		Get
			Return Me._MESTO
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._MESTO, value) = false) Then
				Me.SendPropertyChanging
				Me._MESTO = value
				Me.SendPropertyChanged("MESTO")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NAZEV() As String
		Get
			Return Me._NAZEV
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NAZEV, value) = false) Then
				Me.SendPropertyChanging
				Me._NAZEV = value
				Me.SendPropertyChanged("NAZEV")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PSC() As String
		Get
			Return Me._PSC
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._PSC, value) = false) Then
				Me.SendPropertyChanging
				Me._PSC = value
				Me.SendPropertyChanged("PSC")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UCET", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UCET() As String
		Get
			Return Me._UCET
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._UCET, value) = false) Then
				Me.SendPropertyChanging
				Me._UCET = value
				Me.SendPropertyChanged("UCET")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ULICE() As String
		Get
			Return Me._ULICE
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ULICE, value) = false) Then
				Me.SendPropertyChanging
				Me._ULICE = value
				Me.SendPropertyChanged("ULICE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZNENI", DbType:="NVarChar(255)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ZNENI() As String
		Get
			Return Me._ZNENI
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._ZNENI, value) = false) Then
				Me.SendPropertyChanging
				Me._ZNENI = value
				Me.SendPropertyChanged("ZNENI")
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
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
