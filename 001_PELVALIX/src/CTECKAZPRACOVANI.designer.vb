Option Explicit On
Option Strict On
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports System.ComponentModel
<global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTECKAZPRACOVANI")>  _
Public Class CTECKAZPRACOVANI
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _KLIENT As Integer

    Private _UKON As Integer

    Private _DATUMOD As Date

    Private _DATUMDO As Date

    Private _CTECKADATAOD As Integer

    Private _CTECKADATADO As Integer

    Private _POCETRAW As Decimal

    Private _ROUNDING As Decimal

    Private _POCET As Decimal

    Private _UKONY As System.Nullable(Of Integer)

    Private _PECE As System.Nullable(Of Integer)

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _CTECKADATA As EntityRef(Of CTECKADATA)

    Private _CTECKADATAODCTECKADATA As EntityRef(Of CTECKADATA)

    Private _KLIENTKLIENT As EntityRef(Of KLIENT)

    Private _PECEPECE As EntityRef(Of PECE)

    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _UKONUKON As EntityRef(Of UKON)

    Private _UKONYUKONY As EntityRef(Of UKONY)

    Public ReadOnly Property CisloCtecky As String
        Get
            Return If(Me.CTECKADATAODCTECKADATA.CTECKACTECKA Is Nothing, "", CStr(Me.CTECKADATAODCTECKADATA.CTECKACTECKA.DeviceID))
        End Get
    End Property
    Public ReadOnly Property JEDNOTKAUKONU As String
        Get
            Return Me.UKONUKON.JEDNOTKA
        End Get
    End Property

    Public ReadOnly Property Hodinovy As Boolean
        Get
            Return If(JEDNOTKAUKONU Is Nothing, False, JEDNOTKAUKONU.IndexOf("hod", StringComparison.CurrentCultureIgnoreCase) >= 0)
        End Get
    End Property

    Public ReadOnly Property POCETRAW_MINUT() As Decimal
        Get
            Return Me.POCETRAW * 60
        End Get
    End Property
    Public ReadOnly Property ROUNDING_MINUT() As Decimal
        Get
            Return Me.ROUNDING * 60
        End Get
    End Property
    Public ReadOnly Property POCET_MINUT() As Decimal
        Get
            Return Me.POCET * 60
        End Get
    End Property

    Public Sub New()
        Me._CTECKADATA = Nothing
        Me._CTECKADATAODCTECKADATA = Nothing
        Me._KLIENTKLIENT = Nothing
        Me._PECEPECE = Nothing
        Me._PRACOVNIKPRACOVNIK = Nothing
        Me._UKONUKON = Nothing
        Me._UKONYUKONY = Nothing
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(ByVal value As Integer)
            If ((Me._KLIENT = value)  _
                        = false) Then
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UKON() As Integer
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As Integer)
            If ((Me._UKON = value)  _
                        = false) Then
                If Me._UKONUKON.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._UKON = value
                Me.SendPropertyChanged("UKON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUMOD() As Date
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMOD = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUMOD = value
                Me.SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUMDO() As Date
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMDO = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUMDO = value
                Me.SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKADATAOD", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CTECKADATAOD() As Integer
        Get
            Return Me._CTECKADATAOD
        End Get
        Set(ByVal value As Integer)
            If ((Me._CTECKADATAOD = value)  _
                        = false) Then
                If Me._CTECKADATAODCTECKADATA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CTECKADATAOD = value
                Me.SendPropertyChanged("CTECKADATAOD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKADATADO", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CTECKADATADO() As Integer
        Get
            Return Me._CTECKADATADO
        End Get
        Set(ByVal value As Integer)
            If ((Me._CTECKADATADO = value)  _
                        = false) Then
                If Me._CTECKADATA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CTECKADATADO = value
                Me.SendPropertyChanged("CTECKADATADO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETRAW", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POCETRAW() As Decimal
        Get
            Return Me._POCETRAW
        End Get
        Set(ByVal value As Decimal)
            If ((Me._POCETRAW = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._POCETRAW = value
                Me.SendPropertyChanged("POCETRAW")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROUNDING", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ROUNDING() As Decimal
        Get
            Return Me._ROUNDING
        End Get
        Set(ByVal value As Decimal)
            If ((Me._ROUNDING = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ROUNDING = value
                Me.SendPropertyChanged("ROUNDING")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POCET() As Decimal
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As Decimal)
            If ((Me._POCET = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONY", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UKONY() As System.Nullable(Of Integer)
        Get
            Return Me._UKONY
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PECE() As System.Nullable(Of Integer)
        Get
            Return Me._PECE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PECE.Equals(value) = false) Then
                If Me._PECEPECE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PECE = value
                Me.SendPropertyChanged("PECE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK.Equals(value) = false) Then
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_CTECKADATADO", Storage:="_CTECKADATA", ThisKey:="CTECKADATADO", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property CTECKADATA() As CTECKADATA
        Get
            Return Me._CTECKADATA.Entity
        End Get
        Set(ByVal value As CTECKADATA)
            Dim previousValue As CTECKADATA = Me._CTECKADATA.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTECKADATA.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._CTECKADATA.Entity = Nothing
                    previousValue.CTECKAZPRACOVANIs.Remove(Me)
                End If
                Me._CTECKADATA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANIs.Add(Me)
                    Me._CTECKADATADO = value.ID
                Else
                    Me._CTECKADATADO = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("CTECKADATA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_CTECKADATAOD", Storage:="_CTECKADATAODCTECKADATA", ThisKey:="CTECKADATAOD", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property CTECKADATAODCTECKADATA() As CTECKADATA
        Get
            Return Me._CTECKADATAODCTECKADATA.Entity
        End Get
        Set(ByVal value As CTECKADATA)
            Dim previousValue As CTECKADATA = Me._CTECKADATAODCTECKADATA.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTECKADATAODCTECKADATA.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._CTECKADATAODCTECKADATA.Entity = Nothing
                    previousValue.CTECKAZPRACOVANI_CTECKADATAODs.Remove(Me)
                End If
                Me._CTECKADATAODCTECKADATA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANI_CTECKADATAODs.Add(Me)
                    Me._CTECKADATAOD = value.ID
                Else
                    Me._CTECKADATAOD = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("CTECKADATAODCTECKADATA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set(ByVal value As KLIENT)
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.CTECKAZPRACOVANIs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANIs.Add(Me)
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_PECE", Storage:="_PECEPECE", ThisKey:="PECE", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property PECEPECE() As PECE
        Get
            Return Me._PECEPECE.Entity
        End Get
        Set(ByVal value As PECE)
            Dim previousValue As PECE = Me._PECEPECE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._PECEPECE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._PECEPECE.Entity = Nothing
                    previousValue.CTECKAZPRACOVANIs.Remove(Me)
                End If
                Me._PECEPECE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANIs.Add(Me)
                    Me._PECE = CType(value.ID,Integer)
                Else
                    Me._PECE = Nothing
                End If
                Me.SendPropertyChanged("PECEPECE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=true)>  _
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
                    previousValue.CTECKAZPRACOVANIs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANIs.Add(Me)
                    Me._PRACOVNIK = CType(value.ID,Integer)
                Else
                    Me._PRACOVNIK = Nothing
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property UKONUKON() As UKON
        Get
            Return Me._UKONUKON.Entity
        End Get
        Set(ByVal value As UKON)
            Dim previousValue As UKON = Me._UKONUKON.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._UKONUKON.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._UKONUKON.Entity = Nothing
                    previousValue.CTECKAZPRACOVANIs.Remove(Me)
                End If
                Me._UKONUKON.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANIs.Add(Me)
                    Me._UKON = value.ID
                Else
                    Me._UKON = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("UKONUKON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_UKONY", Storage:="_UKONYUKONY", ThisKey:="UKONY", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property UKONYUKONY() As UKONY
        Get
            Return Me._UKONYUKONY.Entity
        End Get
        Set(ByVal value As UKONY)
            Dim previousValue As UKONY = Me._UKONYUKONY.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._UKONYUKONY.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._UKONYUKONY.Entity = Nothing
                    previousValue.CTECKAZPRACOVANIs.Remove(Me)
                End If
                Me._UKONYUKONY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTECKAZPRACOVANIs.Add(Me)
                    Me._UKONY = CType(value.ID,Integer)
                Else
                    Me._UKONY = Nothing
                End If
                Me.SendPropertyChanged("UKONYUKONY")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
