Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.PRACOVISTE)),  _
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PRACOVISTE")>  _
Partial Public Class PRACOVISTE
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _JETODPS As System.Nullable(Of Boolean)
    
    Private _KATBYTU As System.Nullable(Of Byte)
    
    Private _MESTO As String
    
    Private _NAZEV As String
    
    Private _OKRSEK As System.Nullable(Of Integer)
    
    Private _PSC As String
    
    Private _TYPBYTU As String
    
    Private _ULICE As String
    
    Private _VYTAH As System.Nullable(Of Boolean)
    
    Private _KARIERAs As EntitySet(Of KARIERA)
    
    Private _KLIENTs As EntitySet(Of KLIENT)
    
    Private _KNIHADPs As EntitySet(Of KNIHADP)
    
    Private _OKRSEKOKRSEK As EntityRef(Of OKRSEK)
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    #End Region
    
    Public Overrides Function ToString() As String
        Try
            Dim str = "Pracoviště/DPS - {0}, DPS={1:Ano;0;Ne}, Okrsek={2}"
            If OKRSEKOKRSEK IsNot Nothing Then
                Return String.Format(str, NAZEV, JETODPS.GetHashCode, OKRSEKOKRSEK.NAZEV)
            End If
            Return String.Format(str, NAZEV, JETODPS.GetHashCode, OKRSEK)
        Catch ex As System.Exception
            Return Me.GetType.Name
        End Try
    End Function
    
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If (Not (((action = System.Data.Linq.ChangeAction.None) _
                    Or (action = System.Data.Linq.ChangeAction.Delete))) _
                    AndAlso validuj) Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub
    
    Private Sub OnCreated()
		Me.NAZEV = ""
		Me.JETODPS = False
		Me.VYTAH = False
    End Sub
    
    Public Sub New()
        MyBase.New
        Me._KARIERAs = New EntitySet(Of KARIERA)(AddressOf Me.attach_KARIERAs, AddressOf Me.detach_KARIERAs)
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
        Me._KNIHADPs = New EntitySet(Of KNIHADP)(AddressOf Me.attach_KNIHADPs, AddressOf Me.detach_KNIHADPs)
        Me._OKRSEKOKRSEK = New EntityRef(Of OKRSEK)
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JETODPS", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property JETODPS() As System.Nullable(Of Boolean)
        Get
            Return Me._JETODPS
        End Get
        Set
            If (Me._JETODPS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._JETODPS = value
                Me.SendPropertyChanged("JETODPS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATBYTU", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KATBYTU() As System.Nullable(Of Byte)
        Get
            Return Me._KATBYTU
        End Get
        Set
            If (Me._KATBYTU.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KATBYTU = value
                Me.SendPropertyChanged("KATBYTU")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set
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
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me.SendPropertyChanging
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OKRSEK() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = false) Then
                If Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set
            If (String.Equals(Me._PSC, value) = false) Then
                Me.SendPropertyChanging
                Me._PSC = value
                Me.SendPropertyChanged("PSC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPBYTU", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TYPBYTU() As String
        Get
            Return Me._TYPBYTU
        End Get
        Set
            If (String.Equals(Me._TYPBYTU, value) = false) Then
                Me.SendPropertyChanging
                Me._TYPBYTU = value
                Me.SendPropertyChanged("TYPBYTU")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set
            If (String.Equals(Me._ULICE, value) = false) Then
                Me.SendPropertyChanging
                Me._ULICE = value
                Me.SendPropertyChanged("ULICE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYTAH", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VYTAH() As System.Nullable(Of Boolean)
        Get
            Return Me._VYTAH
        End Get
        Set
            If (Me._VYTAH.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._VYTAH = value
                Me.SendPropertyChanged("VYTAH")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KARIERA_PRACOVISTE", Storage:="_KARIERAs", ThisKey:="ID", OtherKey:="PRACOVISTE", DeleteRule:="NO ACTION")>  _
    Public Property KARIERAs() As EntitySet(Of KARIERA)
        Get
            Return Me._KARIERAs
        End Get
        Set
            Me._KARIERAs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_PRACOVISTE", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="DPS", DeleteRule:="NO ACTION")>  _
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set
            Me._KLIENTs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KNIHADPS_PRACOVISTE", Storage:="_KNIHADPs", ThisKey:="ID", OtherKey:="DPS", DeleteRule:="NO ACTION")>  _
    Public Property KNIHADPs() As EntitySet(Of KNIHADP)
        Get
            Return Me._KNIHADPs
        End Get
        Set
            Me._KNIHADPs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PRACOVISTE_OKRSEK", Storage:="_OKRSEKOKRSEK", ThisKey:="OKRSEK", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property OKRSEKOKRSEK() As OKRSEK
        Get
            Return Me._OKRSEKOKRSEK.Entity
        End Get
        Set
            Dim previousValue As OKRSEK = Me._OKRSEKOKRSEK.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._OKRSEKOKRSEK.Entity = Nothing
                    previousValue.PRACOVISTEs.Remove(Me)
                End If
                Me._OKRSEKOKRSEK.Entity = value
                If (value Is Nothing) = false Then
                    value.PRACOVISTEs.Add(Me)
                    Me._OKRSEK = value.ID
                Else
                    Me._OKRSEK = CType(Nothing,System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("OKRSEKOKRSEK")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    
    Private Sub attach_KARIERAs(ByVal entity As KARIERA)
        Me.SendPropertyChanging
        entity.PRACOVISTEPRACOVISTE = Me
    End Sub
    
    Private Sub detach_KARIERAs(ByVal entity As KARIERA)
        Me.SendPropertyChanging
        entity.PRACOVISTEPRACOVISTE = Nothing
    End Sub
    
    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.PRACOVISTE = Me
    End Sub
    
    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.PRACOVISTE = Nothing
    End Sub
    
    Private Sub attach_KNIHADPs(ByVal entity As KNIHADP)
        Me.SendPropertyChanging
        entity.PRACOVISTE = Me
    End Sub
    
    Private Sub detach_KNIHADPs(ByVal entity As KNIHADP)
        Me.SendPropertyChanging
        entity.PRACOVISTE = Nothing
    End Sub
End Class
