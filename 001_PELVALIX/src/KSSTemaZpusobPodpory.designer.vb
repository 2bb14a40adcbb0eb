Option Strict On
Option Explicit On
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Collections.Generic
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSSTEMA")>  _
Partial Public Class KSSTEMA
    Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = new PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _OBLAST As Integer
	
	Private _NAZEV As String
	
	Private _PORADI As Integer
	
	Private _KSSPOTREBAs As EntitySet(Of KSSPOTREBA)
	
	Private _KSSOBLAST As EntityRef(Of KSSOBLAST)
    
    Partial Private Sub OnValidate(action As ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    
    Public Overrides Function ToString() As String
        Try
            Return String.Format("KSS Téma - {0}", NAZEV)
        Catch ex As System.Exception
            Return Me.GetType().Name
        End Try
    End Function 
	
	Public Sub New()
		MyBase.New
		Me._KSSPOTREBAs = New EntitySet(Of KSSPOTREBA)(AddressOf Me.attach_KSSPOTREBAs, AddressOf Me.detach_KSSPOTREBAs)
		Me._KSSOBLAST = CType(Nothing,EntityRef(Of KSSOBLAST))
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OBLAST() As Integer
		Get
			Return Me._OBLAST
		End Get
		Set
			If ((Me._OBLAST = value)  _
						= false) Then
				If Me._KSSOBLAST.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._OBLAST = value
				Me.SendPropertyChanged("OBLAST")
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOTREBA_TEMA", Storage:="_KSSPOTREBAs", ThisKey:="ID", OtherKey:="TEMA", DeleteRule:="NO ACTION")>  _
	Public Property KSSPOTREBAs() As EntitySet(Of KSSPOTREBA)
		Get
			Return Me._KSSPOTREBAs
		End Get
		Set
			Me._KSSPOTREBAs.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSTEMA_OBLAST", Storage:="_KSSOBLAST", ThisKey:="OBLAST", OtherKey:="ID", IsForeignKey:=true)>  _
	Public Property KSSOBLAST() As KSSOBLAST
		Get
			Return Me._KSSOBLAST.Entity
		End Get
		Set
			Dim previousValue As KSSOBLAST = Me._KSSOBLAST.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._KSSOBLAST.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._KSSOBLAST.Entity = Nothing
					previousValue.KSSTEMAs.Remove(Me)
				End If
				Me._KSSOBLAST.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.KSSTEMAs.Add(Me)
					Me._OBLAST = value.ID
				Else
					Me._OBLAST = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("KSSOBLAST")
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
	
	Private Sub attach_KSSPOTREBAs(ByVal entity As KSSPOTREBA)
		Me.SendPropertyChanging
		entity.KSSTEMA = Me
	End Sub
	
	Private Sub detach_KSSPOTREBAs(ByVal entity As KSSPOTREBA)
		Me.SendPropertyChanging
		entity.KSSTEMA = Nothing
	End Sub
End Class


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSSZPUSOBPODPORY"),  _
 Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.KSSZPUSOBPODPORY))> _
Partial Public Class KSSZPUSOBPODPORY
    Inherits BaseBusiness
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Private _ID As Integer
    Private _NAZEV As String
    Private _ZNENI As String

    Private Sub OnValidate(action As ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            Me.ValidujDleAnotaci()
            Me.VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        Me.NAZEV = "(zadejte název podpory)"
        Me.ZNENI = "(slovní popis způsobu podpory)"
    End Sub

    Public Overrides Function ToString() As String
        Try
            Return String.Format("KSS Způsob podpory - {0}", NAZEV)
        Catch ex As System.Exception
            Return Me.GetType().Name
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        Me.OnCreated()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZNENI", DbType:="Text NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ZNENI() As String
        Get
            Return Me._ZNENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZNENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZNENI = value
                Me.SendPropertyChanged("ZNENI")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
