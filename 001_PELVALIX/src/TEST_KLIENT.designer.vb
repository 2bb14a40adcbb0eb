Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.TEST_KLIENT")>  _
Partial Public Class TEST_KLIENT
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _KLIENT As Integer
    
    Private _DATUM As Date
    
    Private _TEXT As String
    
    Private _DELETED As Boolean
    
    Private _TYP As String
    
    Private _VYPLNI_BODY_UZIVATEL As Boolean
    
    Private _VYPLNI_TEST_UZIVATEL As Boolean
    
    Private _BODY_UZIVATEL As Integer
    
    Private _OKRSEK As Integer
    
    Private _TEST_HODNOCENIs As EntitySet(Of TEST_HODNOCENI)
    
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)
    
    Private _OKRSEKOKRSEK As EntityRef(Of OKRSEK)
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub OnKLIENTChanged()
    End Sub
    Partial Private Sub OnBODY_UZIVATELChanged()
    End Sub
    #End Region
    
    Public Sub New()
        MyBase.New
        Me._TEST_HODNOCENIs = New EntitySet(Of TEST_HODNOCENI)(AddressOf Me.attach_TEST_HODNOCENIs, AddressOf Me.detach_TEST_HODNOCENIs)
        Me._KLIENTKLIENT = New EntityRef(Of KLIENT)()
        Me._OKRSEKOKRSEK = New EntityRef(Of OKRSEK)()
        OnCreated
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
    
    <Column(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set
            If ((Me._KLIENT = value)  _
                        = false) Then
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New  _
                        ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
                Me.OnKLIENTChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Column(Storage:="_TEXT", DbType:="VarChar(100) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Column(Storage:="_DELETED", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Column(Storage:="_TYP", DbType:="VarChar(4) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TYP() As String
        Get
            Return Me._TYP
        End Get
        Set
            If (String.Equals(Me._TYP, value) = false) Then
                Me.SendPropertyChanging
                Me._TYP = value
                Me.SendPropertyChanged("TYP")
            End If
        End Set
    End Property
    
    <Column(Storage:="_VYPLNI_BODY_UZIVATEL", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VYPLNI_BODY_UZIVATEL() As Boolean
        Get
            Return Me._VYPLNI_BODY_UZIVATEL
        End Get
        Set
            If ((Me._VYPLNI_BODY_UZIVATEL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._VYPLNI_BODY_UZIVATEL = value
                Me.SendPropertyChanged("VYPLNI_BODY_UZIVATEL")
            End If
        End Set
    End Property
    
    <Column(Storage:="_VYPLNI_TEST_UZIVATEL", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VYPLNI_TEST_UZIVATEL() As Boolean
        Get
            Return Me._VYPLNI_TEST_UZIVATEL
        End Get
        Set
            If ((Me._VYPLNI_TEST_UZIVATEL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._VYPLNI_TEST_UZIVATEL = value
                Me.SendPropertyChanged("VYPLNI_TEST_UZIVATEL")
            End If
        End Set
    End Property
    
    <Column(Storage:="_BODY_UZIVATEL", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property BODY_UZIVATEL() As Integer
        Get
            Return Me._BODY_UZIVATEL
        End Get
        Set
            If ((Me._BODY_UZIVATEL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BODY_UZIVATEL = value
                Me.SendPropertyChanged("BODY_UZIVATEL")
                Me.OnBODY_UZIVATELChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_OKRSEK", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OKRSEK() As Integer
        Get
            Return Me._OKRSEK
        End Get
        Set
            If ((Me._OKRSEK = value)  _
                        = false) Then
                If Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue Then
                    Throw New  _
                        ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property
    
    <Association(Name:="FK_TEST_HODNOCENI_KLIENT", Storage:="_TEST_HODNOCENIs", ThisKey:="ID", OtherKey:="TEST_KLIENT", DeleteRule:="NO ACTION")>  _
    Public Property TEST_HODNOCENIs() As EntitySet(Of TEST_HODNOCENI)
        Get
            Return Me._TEST_HODNOCENIs
        End Get
        Set
            Me._TEST_HODNOCENIs.Assign(value)
        End Set
    End Property
    
    <Association(Name:="FK_TEST_KLIENT_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.TEST_KLIENTs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TEST_KLIENTs.Add(Me)
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = Nothing
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property
    
    <Association(Name:="FK_TEST_KLIENT_OKRSEK", Storage:="_OKRSEKOKRSEK", ThisKey:="OKRSEK", OtherKey:="ID", IsForeignKey:=true)>  _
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
                    previousValue.TEST_KLIENTs.Remove(Me)
                End If
                Me._OKRSEKOKRSEK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TEST_KLIENTs.Add(Me)
                    Me._OKRSEK = value.ID
                Else
                    Me._OKRSEK = Nothing
                End If
                Me.SendPropertyChanged("OKRSEKOKRSEK")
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
    
    Private Sub attach_TEST_HODNOCENIs(ByVal entity As TEST_HODNOCENI)
        Me.SendPropertyChanging
        entity.TEST_KLIENTTEST_KLIENT = Me
    End Sub
    
    Private Sub detach_TEST_HODNOCENIs(ByVal entity As TEST_HODNOCENI)
        Me.SendPropertyChanging
        entity.TEST_KLIENTTEST_KLIENT = Nothing
    End Sub
End Class
