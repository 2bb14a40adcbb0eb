Option Strict Off
Option Explicit On

Imports System.Data.Linq.Mapping
Imports System.Collections.Generic


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GDPR")>  _
Public Class GDPR
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _UZIVATEL As String
	
	Private _DATUM As Date
	
	Private _ENTITA As String
	
	Private _ENTITA_ID As Integer
	
	Private _DATA As String
	
	Public Sub New()
		MyBase.New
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DATUM() As Date
		Get
			Return Me._DATUM
		End Get
		Set
			If ((Me._DATUM = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DATUM = value
				Me.SendPropertyChanged("DATUM")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ENTITA() As String
		Get
			Return Me._ENTITA
		End Get
		Set
			If (String.Equals(Me._ENTITA, value) = false) Then
				Me.SendPropertyChanging
				Me._ENTITA = value
				Me.SendPropertyChanged("ENTITA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA_ID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property ENTITA_ID() As Integer
		Get
			Return Me._ENTITA_ID
		End Get
		Set
			If ((Me._ENTITA_ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ENTITA_ID = value
				Me.SendPropertyChanged("ENTITA_ID")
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
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.JMENA")>  _
Public Class JMENA
	
	Private _JMENO As String
	
	Private _MUZ As Global.System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="VarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property JMENO() As String
		Get
			Return Me._JMENO
		End Get
		Set
			If (String.Equals(Me._JMENO, value) = false) Then
				Me._JMENO = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property MUZ() As Global.System.Nullable(Of Boolean)
		Get
			Return Me._MUZ
		End Get
		Set
			If (Me._MUZ.Equals(value) = false) Then
				Me._MUZ = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KOMPENZACNI_POMUCKY")>  _
Public Class KOMPENZACNI_POMUCKY
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	Private _POPIS As String
	
	Private _CENA As String
	
	Public Sub New()
		MyBase.New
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(4096) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(4096) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property POPIS() As String
		Get
			Return Me._POPIS
		End Get
		Set
			If (String.Equals(Me._POPIS, value) = false) Then
				Me.SendPropertyChanging
				Me._POPIS = value
				Me.SendPropertyChanged("POPIS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="VarChar(4096) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CENA() As String
		Get
			Return Me._CENA
		End Get
		Set
			If (String.Equals(Me._CENA, value) = false) Then
				Me.SendPropertyChanging
				Me._CENA = value
				Me.SendPropertyChanged("CENA")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KONFIGURACE")>  _
Public Class KONFIGURACE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _DATA As String
	
	Private _ID As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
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
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KONTROLA_ODBER")>  _
Public Class KONTROLA_ODBER
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _KONTROLA As Integer
	
	Private _UZIVATEL As String
	
	Private _PRECTENO As Boolean
	
	Private _PRECTENO_KDY As Global.System.Nullable(Of Date)
	
	Private _PRECTENO_KDE As String
	
	Private _HVEZDICKA As Boolean
	
	Private _DELETED As Boolean
	
	Private _KONTROLAKONTROLA As Global.System.Data.Linq.EntityRef(Of KONTROLA)
	
	Private _OBEDY As Global.System.Data.Linq.EntityRef(Of OBEDY)
	
	Public Sub New()
		MyBase.New
		Me._KONTROLAKONTROLA = CType(New Global.System.Data.Linq.EntityRef(Of KONTROLA)(),Global.System.Data.Linq.EntityRef(Of KONTROLA))
		Me._OBEDY = CType(New Global.System.Data.Linq.EntityRef(Of OBEDY)(),Global.System.Data.Linq.EntityRef(Of OBEDY))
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTROLA", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property KONTROLA() As Integer
		Get
			Return Me._KONTROLA
		End Get
		Set
			If ((Me._KONTROLA = value)  _
						= false) Then
				If Me._KONTROLAKONTROLA.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._KONTROLA = value
				Me.SendPropertyChanged("KONTROLA")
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
				If Me._OBEDY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._UZIVATEL = value
				Me.SendPropertyChanged("UZIVATEL")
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
				Me.SendPropertyChanging
				Me._PRECTENO = value
				Me.SendPropertyChanged("PRECTENO")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO_KDY", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PRECTENO_KDY() As Global.System.Nullable(Of Date)
		Get
			Return Me._PRECTENO_KDY
		End Get
		Set
			If (Me._PRECTENO_KDY.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PRECTENO_KDY = value
				Me.SendPropertyChanged("PRECTENO_KDY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO_KDE", DbType:="VarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PRECTENO_KDE() As String
		Get
			Return Me._PRECTENO_KDE
		End Get
		Set
			If (String.Equals(Me._PRECTENO_KDE, value) = false) Then
				Me.SendPropertyChanging
				Me._PRECTENO_KDE = value
				Me.SendPropertyChanged("PRECTENO_KDE")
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
				Me.SendPropertyChanging
				Me._HVEZDICKA = value
				Me.SendPropertyChanged("HVEZDICKA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DELETED", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DELETED() As Boolean
		Get
			Return Me._DELETED
		End Get
		Set
			If ((Me._DELETED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DELETED = value
				Me.SendPropertyChanged("DELETED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTROLA_ODBER_KONTROLA", Storage:="_KONTROLAKONTROLA", ThisKey:="KONTROLA", OtherKey:="ID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property KONTROLAKONTROLA() As KONTROLA
		Get
			Return Me._KONTROLAKONTROLA.Entity
		End Get
		Set
			Dim previousValue As KONTROLA = Me._KONTROLAKONTROLA.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._KONTROLAKONTROLA.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._KONTROLAKONTROLA.Entity = Nothing
					previousValue.KONTROLA_ODBERs.Remove(Me)
				End If
				Me._KONTROLAKONTROLA.Entity = value
				If (Not (value) Is Nothing) Then
					value.KONTROLA_ODBERs.Add(Me)
					Me._KONTROLA = value.ID
				Else
					Me._KONTROLA = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("KONTROLAKONTROLA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTROLA_ODBER_UZIVATEL", Storage:="_OBEDY", ThisKey:="UZIVATEL", OtherKey:="NAZEV", IsForeignKey:=true)>  _
	Public Property OBEDY() As OBEDY
		Get
			Return Me._OBEDY.Entity
		End Get
		Set
			Dim previousValue As OBEDY = Me._OBEDY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._OBEDY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._OBEDY.Entity = Nothing
					previousValue.KONTROLA_ODBERs.Remove(Me)
				End If
				Me._OBEDY.Entity = value
				If (Not (value) Is Nothing) Then
					value.KONTROLA_ODBERs.Add(Me)
					Me._UZIVATEL = value.NAZEV
				Else
					Me._UZIVATEL = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("OBEDY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
