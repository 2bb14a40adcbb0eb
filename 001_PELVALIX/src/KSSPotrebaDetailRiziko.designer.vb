Option Strict Off
Option Explicit On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.KSSPOTREBADETAIL)),  _
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSSPOTREBADETAIL")>  _
Partial Public Class KSSPOTREBADETAIL
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _POTREBA As Integer
	
	Private _NAZEV As String
	
	Private _PORADI As Integer
	
	Private _CUSTOMIZED As Boolean
	
	Private _KSSPOLOZKies As EntitySet(Of KSSPOLOZKY)
	
	Private _KSSPOTREBA As EntityRef(Of KSSPOTREBA)
	
    Public Overrides Function ToString() As String
        Try
            Const cMask As String = "KSS Detailní potřeba - Název={0}, Potřeba={1}"
            If Not KSSPOTREBA Is Nothing Then
                Return String.Format(cMask, NAZEV, KSSPOTREBA.NAZEV)
            Else
                Return String.Format(cMask, NAZEV, POTREBA)
            End If
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function
		
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If (action = ChangeAction.None Or action = ChangeAction.Delete) Then Return
        If Not validuj Then Return
        Me.ValidujDleAnotaci()

        Dim db As DDataContext = GetContext(False)

        '#SPRÁVNÉ ROZMEZÍ ATRIBUTŮ
        NAZEV = Left(NAZEV, 256)

        '#POVINNÉ ÚDAJE
        If String.IsNullOrEmpty(NAZEV) Then
            PridejValidacniChybu("Název potřeby musí být zadán.", "NAZEV")
        End If
        '#UNIKÁTNÍ NÁZEV
        If db.KSSPOTREBADETAILs.Where(Function(p) p.ID <> Me.ID AndAlso p.NAZEV.ToLower = Me.NAZEV.ToLower).Count > 0 Then
            PridejValidacniChybu("Tato detailní potřeba již v databázi existuje. Zvolte, prosím, jiný název.", "NAZEV")
        End If

        If Not CUSTOMIZED Then PridejValidacniChybu("Nemohu editovat tovární detailní potřebu.", "CUSTOMIZED")

        '#AUTO PŘEČÍSLOVÁNÍ PO STLAČENÍ INSERT
        If action = ChangeAction.Insert Then
            PORADI = db.KSSPOTREBADETAILs.Where(Function(p) p.POTREBA = Me.POTREBA).OrderByDescending(Function(p) p.PORADI).Select(Function(p) p.PORADI).FirstOrDefault() + 1
            If Me.ID = 0 Then Me.ID = db.KSSPOTREBADETAILs.OrderByDescending(Function(p) p.ID).Select(Function(p) p.ID).FirstOrDefault() + 1
        End If

        VyhodChyby()
    End Sub

    Private Sub OnCreated()
        Me.CUSTOMIZED = True
    End Sub
	
	Public Sub New()
		MyBase.New
        _KSSPOLOZKies = New EntitySet(Of KSSPOLOZKY)(AddressOf Me.attach_KSSPOLOZKies, AddressOf Me.detach_KSSPOLOZKies)
        _KSSPOTREBA = New EntityRef(Of KSSPOTREBA)
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", IsPrimaryKey:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property POTREBA() As Integer
		Get
			Return Me._POTREBA
		End Get
		Set
			If ((Me._POTREBA = value)  _
						= false) Then
				If Me._KSSPOTREBA.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._POTREBA = value
				Me.SendPropertyChanged("POTREBA")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(256) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PORADI() As Integer
		Get
			Return Me._PORADI
		End Get
		Set
			If ((Me._PORADI = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PORADI = value
				Me.SendPropertyChanged("PORADI")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUSTOMIZED", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CUSTOMIZED() As Boolean
		Get
			Return Me._CUSTOMIZED
		End Get
		Set
			If ((Me._CUSTOMIZED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CUSTOMIZED = value
				Me.SendPropertyChanged("CUSTOMIZED")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKY_KSSPOTREBADETAIL", Storage:="_KSSPOLOZKies", ThisKey:="ID", OtherKey:="KSSPOTREBADETAIL", DeleteRule:="NO ACTION")>  _
	Public Property KSSPOLOZKies() As EntitySet(Of KSSPOLOZKY)
		Get
			Return Me._KSSPOLOZKies
		End Get
		Set
			Me._KSSPOLOZKies.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOTREBADETAIL_POTREBA", Storage:="_KSSPOTREBA", ThisKey:="POTREBA", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property KSSPOTREBA() As KSSPOTREBA
		Get
			Return Me._KSSPOTREBA.Entity
		End Get
		Set
			Dim previousValue As KSSPOTREBA = Me._KSSPOTREBA.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._KSSPOTREBA.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._KSSPOTREBA.Entity = Nothing
					previousValue.KSSPOTREBADETAILs.Remove(Me)
				End If
				Me._KSSPOTREBA.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.KSSPOTREBADETAILs.Add(Me)
					Me._POTREBA = value.ID
				Else
					Me._POTREBA = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("KSSPOTREBA")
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_KSSPOLOZKies(ByVal entity As KSSPOLOZKY)
		Me.SendPropertyChanging
		entity.KSSPOTREBADETAILKSSPOTREBADETAIL = Me
	End Sub
	
	Private Sub detach_KSSPOLOZKies(ByVal entity As KSSPOLOZKY)
		Me.SendPropertyChanging
		entity.KSSPOTREBADETAILKSSPOTREBADETAIL = Nothing
	End Sub
End Class

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.KSSRIZIKO)),  _
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSSRIZIKO")>  _
Partial Public Class KSSRIZIKO
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _NAZEV As String
	
	Private _ZNENI As String
	
    Public Overrides Function ToString() As String
        Try
            Return String.Format("KSS Riziko - {0}", Me.NAZEV)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function
	
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If (action = ChangeAction.None Or action = ChangeAction.Delete) Then Return
        If Not validuj Then Return
        Me.ValidujDleAnotaci()

        VyhodChyby()
    End Sub

    Private Sub OnCreated()
        Me.NAZEV = "(zadejte název rizika)"
        Me.ZNENI = "(slovní popis rizika)"
    End Sub
	
	Public Sub New()
		MyBase.New
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZNENI", DbType:="Text NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ZNENI() As String
		Get
			Return Me._ZNENI
		End Get
		Set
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
