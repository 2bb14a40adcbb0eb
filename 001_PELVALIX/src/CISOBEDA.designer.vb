Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CISOBEDA")>  _
Partial Public Class CISOBEDA
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Byte
    
    Private _ZKRATKA As String
    
    Private _NAZEV As String
    
    Private _CENAOBEDA As System.Nullable(Of Decimal)
    
    Private _CENAOBEDAP As System.Nullable(Of Decimal)
    
    Private _CENAOBEDAC As System.Nullable(Of Decimal)
    
    Private _NAZEVAZKRATKA As String
    
    Private _CIVILISTAs As EntitySet(Of CIVILISTA)
    
    Private _KLIENTs As EntitySet(Of KLIENT)
    
    Private _KLIENT_CISOBEDANEs As EntitySet(Of KLIENT)
    
    Private _PECEs As EntitySet(Of PECE)
    
    Private _PRACOVNIKs As EntitySet(Of PRACOVNIK)
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
    #End Region
    
    #Region "Defines"
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    #End Region
    
    Public Sub New()
        MyBase.New
        Me._CIVILISTAs = New EntitySet(Of CIVILISTA)(AddressOf Me.attach_CIVILISTAs, AddressOf Me.detach_CIVILISTAs)
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
        Me._KLIENT_CISOBEDANEs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENT_CISOBEDANEs, AddressOf Me.detach_KLIENT_CISOBEDANEs)
        Me._PECEs = New EntitySet(Of PECE)(AddressOf Me.attach_PECEs, AddressOf Me.detach_PECEs)
        Me._PRACOVNIKs = New EntitySet(Of PRACOVNIK)(AddressOf Me.attach_PRACOVNIKs, AddressOf Me.detach_PRACOVNIKs)
        OnCreated
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="TinyInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Byte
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZKRATKA", DbType:="VarChar(3)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZKRATKA() As String
        Get
            Return Me._ZKRATKA
        End Get
        Set
            If (String.Equals(Me._ZKRATKA, value) = false) Then
                Me.SendPropertyChanging
                Me._ZKRATKA = value
                Me.SendPropertyChanged("ZKRATKA")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CENAOBEDA = value
                Me.SendPropertyChanged("CENAOBEDA")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDAP", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CENAOBEDAP() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDAP
        End Get
        Set
            If (Me._CENAOBEDAP.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CENAOBEDAP = value
                Me.SendPropertyChanged("CENAOBEDAP")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDAC", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CENAOBEDAC() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDAC
        End Get
        Set
            If (Me._CENAOBEDAC.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CENAOBEDAC = value
                Me.SendPropertyChanged("CENAOBEDAC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVAZKRATKA", AutoSync:=AutoSync.Always, DbType:="VarChar(56) NOT NULL", CanBeNull:=false, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="((isnull([NAZEV],'')+' - ')+isnull([ZKRATKA],''))")>  _
    Public Property NAZEVAZKRATKA() As String
        Get
            Return Me._NAZEVAZKRATKA
        End Get
        Set
            If (String.Equals(Me._NAZEVAZKRATKA, value) = false) Then
                Me.SendPropertyChanging
                Me._NAZEVAZKRATKA = value
                Me.SendPropertyChanged("NAZEVAZKRATKA")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CIVILISTA_CISOBEDA", Storage:="_CIVILISTAs", ThisKey:="ID", OtherKey:="CISOBEDA", DeleteRule:="NO ACTION")>  _
    Public Property CIVILISTAs() As EntitySet(Of CIVILISTA)
        Get
            Return Me._CIVILISTAs
        End Get
        Set
            Me._CIVILISTAs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_CISOBEDA", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="Cisobeda", DeleteRule:="NO ACTION")>  _
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set
            Me._KLIENTs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_CISOBEDANE", Storage:="_KLIENT_CISOBEDANEs", ThisKey:="ID", OtherKey:="Cisobedane", DeleteRule:="NO ACTION")>  _
    Public Property KLIENT_CISOBEDANEs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENT_CISOBEDANEs
        End Get
        Set
            Me._KLIENT_CISOBEDANEs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PECE_CISOBEDA", Storage:="_PECEs", ThisKey:="ID", OtherKey:="CISOBEDA", DeleteRule:="NO ACTION")>  _
    Public Property PECEs() As EntitySet(Of PECE)
        Get
            Return Me._PECEs
        End Get
        Set
            Me._PECEs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PRACOVNIK_CISOBEDA", Storage:="_PRACOVNIKs", ThisKey:="ID", OtherKey:="CISOBEDA", DeleteRule:="NO ACTION")>  _
    Public Property PRACOVNIKs() As EntitySet(Of PRACOVNIK)
        Get
            Return Me._PRACOVNIKs
        End Get
        Set
            Me._PRACOVNIKs.Assign(value)
        End Set
    End Property
    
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
    
    Private Sub attach_CIVILISTAs(ByVal entity As CIVILISTA)
        Me.SendPropertyChanging
        entity.CISOBEDACISOBEDA = Me
    End Sub
    
    Private Sub detach_CIVILISTAs(ByVal entity As CIVILISTA)
        Me.SendPropertyChanging
        entity.CISOBEDACISOBEDA = Nothing
    End Sub
    
    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.CisobedaCISOBEDA = Me
    End Sub
    
    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.CisobedaCISOBEDA = Nothing
    End Sub
    
    Private Sub attach_KLIENT_CISOBEDANEs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.CisobedaneCISOBEDA = Me
    End Sub
    
    Private Sub detach_KLIENT_CISOBEDANEs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.CisobedaneCISOBEDA = Nothing
    End Sub
    
    Private Sub attach_PECEs(ByVal entity As PECE)
        Me.SendPropertyChanging
        entity.CISOBEDACISOBEDA = Me
    End Sub
    
    Private Sub detach_PECEs(ByVal entity As PECE)
        Me.SendPropertyChanging
        entity.CISOBEDACISOBEDA = Nothing
    End Sub
    
    Private Sub attach_PRACOVNIKs(ByVal entity As PRACOVNIK)
        Me.SendPropertyChanging
        entity.CISOBEDACISOBEDA = Me
    End Sub
    
    Private Sub detach_PRACOVNIKs(ByVal entity As PRACOVNIK)
        Me.SendPropertyChanging
        entity.CISOBEDACISOBEDA = Nothing
    End Sub
End Class
