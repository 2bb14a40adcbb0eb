Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PECE"),  _
 Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.PECE))>  _
Partial Public Class PECE
	Inherits BaseBusinessWithContext
	Implements System.ComponentModel.INotifyPropertyChanging
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private _minut As System.Nullable(Of Decimal)
	
	Private _CENAOBEDA As System.Nullable(Of Decimal)
	
	Private _CENAUKONU As System.Nullable(Of Decimal)
	
	Private _CISOBEDA As System.Nullable(Of Byte)
	
	Private _DATUM As System.Nullable(Of Date)
	
	Private _DATUMVAZNE As System.Nullable(Of Boolean)
	
	Private _PECOVATELKA As System.Nullable(Of Integer)
	
	Private _POCET As System.Nullable(Of Decimal)
	
	Private _TRASA As System.Nullable(Of Integer)
	
	Private _UKONY As System.Nullable(Of Integer)
	
	Private _ID As Integer
	
	Private _CTECKAZPRACOVANIs As System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI)
	
	Private _CISOBEDACISOBEDA As System.Data.Linq.EntityRef(Of CISOBEDA)
	
	Private _TRASY As System.Data.Linq.EntityRef(Of TRASY)
	
	Private _UKONYUKONY As System.Data.Linq.EntityRef(Of UKONY)
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
    Public Property Minut() As System.Nullable(Of Decimal)
        Get
            Return Me._minut
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            Me.SendPropertyChanging()
            Me._minut = value
            Me.SendPropertyChanged("Minut")
            If Me.POCET <> Me.Minut / 60 Then
                Me.POCET = Me.Minut / 60
            End If
        End Set
    End Property

    Public Property ObedPrihlasen As Boolean
        Get
            If Not POCET.HasValue Then
                Return False
            End If
            Return POCET.Value <> 0
        End Get
        Set(value As Boolean)
            Me.SendPropertyChanging()
            If value Then
                If Me.UKONYUKONY Is Nothing OrElse Not Me.UKONYUKONY.VYCHOZIPOCET.HasValue Then
                    Me.POCET = 1
                Else
                    Me.POCET = Me.UKONYUKONY.VYCHOZIPOCET
                End If

            Else
                Me.POCET = Decimal.Zero
            End If
            Me.SendPropertyChanged("ObedPrihlasen")

        End Set
    End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CENAOBEDA() As System.Nullable(Of System.Decimal)
		Get
			Return Me._CENAOBEDA
		End Get
		Set
			If ((Me._CENAOBEDA.Equals(value) = false)  _
						AndAlso (Me._CENAOBEDA.Equals(value) = false)) Then
				Me.SendPropertyChanging
				Me._CENAOBEDA = value
				Me.SendPropertyChanged("CENAOBEDA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CENAUKONU() As System.Nullable(Of System.Decimal)
		Get
			Return Me._CENAUKONU
		End Get
		Set
			If ((Me._CENAUKONU.Equals(value) = false)  _
						AndAlso (Me._CENAUKONU.Equals(value) = false)) Then
				Me.SendPropertyChanging
				Me._CENAUKONU = value
				Me.SendPropertyChanged("CENAUKONU")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CISOBEDA() As System.Nullable(Of Byte)
		Get
			Return Me._CISOBEDA
		End Get
		Set
			If (Me._CISOBEDA.Equals(value) = false) Then
				If Me._CISOBEDACISOBEDA.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._CISOBEDA = value
				Me.SendPropertyChanged("CISOBEDA")
                OnCISOBEDAChanged()
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DATUM() As System.Nullable(Of Date)
		Get
			Return Me._DATUM
		End Get
		Set
			If ((Me._DATUM.Equals(value) = false)  _
						AndAlso (Me._DATUM.Equals(value) = false)) Then
				Me.SendPropertyChanging
				Me._DATUM = value
				Me.SendPropertyChanged("DATUM")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMVAZNE", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DATUMVAZNE() As System.Nullable(Of Boolean)
		Get
			Return Me._DATUMVAZNE
		End Get
		Set
			If ((Me._DATUMVAZNE.Equals(value) = false)  _
						AndAlso (Me._DATUMVAZNE.Equals(value) = false)) Then
				Me.SendPropertyChanging
				Me._DATUMVAZNE = value
				Me.SendPropertyChanged("DATUMVAZNE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PECOVATELKA() As System.Nullable(Of Integer)
		Get
			Return Me._PECOVATELKA
		End Get
		Set
			If ((Me._PECOVATELKA.Equals(value) = false)  _
						AndAlso (Me._PECOVATELKA.Equals(value) = false)) Then
				Me.SendPropertyChanging
				Me._PECOVATELKA = value
				Me.SendPropertyChanged("PECOVATELKA")
			End If
		End Set
	End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
                Me.OnPOCETChanged()
            End If
        End Set
    End Property

    Public ReadOnly Property Celkem As System.Nullable(Of Decimal)
        Get
            Return Me.PocetNotNull * Me.CENAUKONU
        End Get
    End Property

    Public ReadOnly Property PocetNotNull As Decimal
        Get
            Return Me.POCET.GetValueOrDefault
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return String.Format("Péče")
    End Function

    Private Sub OnLoaded()
        Me.Minut = Me.POCET * 60
    End Sub

    Private Sub OnValidate(action As Global.System.Data.Linq.ChangeAction)
        If Not ((action = Global.System.Data.Linq.ChangeAction.None) Or (action = Global.System.Data.Linq.ChangeAction.Delete)) AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCISOBEDAChanged()
        If Me.CISOBEDA.HasValue Then
            Dim cena = mod9.NajdiCisloObeda(Me.CISOBEDA.Value, MyContext).CENAOBEDA
            If cena.HasValue Then
                Me.CENAOBEDA = cena
            End If
        End If
    End Sub


    Private Sub OnPOCETChanged()
        Me.Minut = Me.POCET * 60
        Me.SendPropertyChanged("Celkem")
    End Sub

	Public Sub New()
		MyBase.New
		Me._CTECKAZPRACOVANIs = New System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANIs, AddressOf Me.detach_CTECKAZPRACOVANIs)
		Me._CISOBEDACISOBEDA = CType(Nothing, System.Data.Linq.EntityRef(Of CISOBEDA))
		Me._TRASY = CType(Nothing, System.Data.Linq.EntityRef(Of TRASY))
		Me._UKONYUKONY = CType(Nothing, System.Data.Linq.EntityRef(Of UKONY))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property TRASA() As System.Nullable(Of Integer)
		Get
			Return Me._TRASA
		End Get
		Set
			If (Me._TRASA.Equals(value) = false) Then
				If Me._TRASY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._TRASA = value
				Me.SendPropertyChanged("TRASA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONY", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UKONY() As System.Nullable(Of Integer)
		Get
			Return Me._UKONY
		End Get
		Set
			If (Me._UKONY.Equals(value) = false) Then
				If Me._UKONYUKONY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._UKONY = value
				Me.SendPropertyChanged("UKONY")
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_PECE", Storage:="_CTECKAZPRACOVANIs", ThisKey:="ID", OtherKey:="PECE", DeleteRule:="NO ACTION")>  _
	Public Property CTECKAZPRACOVANIs() As System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI)
		Get
			Return Me._CTECKAZPRACOVANIs
		End Get
		Set
			Me._CTECKAZPRACOVANIs.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PECE_CISOBEDA", Storage:="_CISOBEDACISOBEDA", ThisKey:="CISOBEDA", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property CISOBEDACISOBEDA() As CISOBEDA
		Get
			Return Me._CISOBEDACISOBEDA.Entity
		End Get
		Set
			Dim previousValue As CISOBEDA = Me._CISOBEDACISOBEDA.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CISOBEDACISOBEDA.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._CISOBEDACISOBEDA.Entity = Nothing
					previousValue.PECEs.Remove(Me)
				End If
				Me._CISOBEDACISOBEDA.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.PECEs.Add(Me)
					Me._CISOBEDA = value.ID
				Else
					Me._CISOBEDA = Nothing
				End If
				Me.SendPropertyChanged("CISOBEDACISOBEDA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PECE_TRASY", Storage:="_TRASY", ThisKey:="TRASA", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property TRASY() As TRASY
		Get
			Return Me._TRASY.Entity
		End Get
		Set
			Dim previousValue As TRASY = Me._TRASY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TRASY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._TRASY.Entity = Nothing
					previousValue.PECEs.Remove(Me)
				End If
				Me._TRASY.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.PECEs.Add(Me)
					Me._TRASA = value.ID
				Else
					Me._TRASA = Nothing
				End If
				Me.SendPropertyChanged("TRASY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PECE_UKONY", Storage:="_UKONYUKONY", ThisKey:="UKONY", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property UKONYUKONY() As UKONY
		Get
			Return Me._UKONYUKONY.Entity
		End Get
		Set
			Dim previousValue As UKONY = Me._UKONYUKONY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._UKONYUKONY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					Me._UKONYUKONY.Entity = Nothing
					previousValue.PECEs.Remove(Me)
				End If
				Me._UKONYUKONY.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.PECEs.Add(Me)
					Me._UKONY = value.ID
				Else
					Me._UKONY = Nothing
				End If
				Me.SendPropertyChanged("UKONYUKONY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
		Me.SendPropertyChanging
		entity.PECEPECE = Me
	End Sub
	
	Private Sub detach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
		Me.SendPropertyChanging
		entity.PECEPECE = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PLACENI"),  _
 Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.PLACENI))>  _
Partial Public Class PLACENI
	Inherits BaseBusiness
	Implements System.ComponentModel.INotifyPropertyChanging
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private _ID As Integer
	
	Private _PLACENI1 As String
	
	Private _KLIENTs As System.Data.Linq.EntitySet(Of KLIENT)
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Public Overrides Function ToString() As String
		Try 
			Return String.Format("Způsob placení - {0}", Me.PLACENI1)
		Catch ex As Exception
			Return Me.GetType().Name
		End Try
	End Function
	
	Private Sub OnValidate(ByVal action As Global.System.Data.Linq.ChangeAction)
		If (Not ((action = Global.System.Data.Linq.ChangeAction.None) Or (action = Global.System.Data.Linq.ChangeAction.Delete))  _
					AndAlso (validuj = true)) Then
			Me.ValidujDleAnotaci
			Me.VyhodChyby
		End If
	End Sub
	
	Private Sub OnCreated()
		Me.PLACENI1 = ""
	End Sub
	
	Public Sub New()
		MyBase.New
		Me._KLIENTs = New System.Data.Linq.EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
		OnCreated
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PLACENI", Storage:="_PLACENI1", DbType:="NVarChar(25)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PLACENI1() As String
		Get
			Return Me._PLACENI1
		End Get
		Set
			If (String.Equals(Me._PLACENI1, value) = false) Then
				Me.SendPropertyChanging
				Me._PLACENI1 = value
				Me.SendPropertyChanged("PLACENI1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PLACENI_KLIENT", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="Slozenka", DeleteRule:="NO ACTION")>  _
	Public Property KLIENTs() As System.Data.Linq.EntitySet(Of KLIENT)
		Get
			Return Me._KLIENTs
		End Get
		Set
			Me._KLIENTs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.PLACENI = Me
	End Sub
	
	Private Sub detach_KLIENTs(ByVal entity As KLIENT)
		Me.SendPropertyChanging
		entity.PLACENI = Nothing
	End Sub
End Class
