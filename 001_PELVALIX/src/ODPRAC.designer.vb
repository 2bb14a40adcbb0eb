Imports System.Data.Linq.Mapping

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ODPRAC")> _
Partial Public Class ODPRAC
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _DATUMOD As System.DateTime

    Private _DATUMDO As System.DateTime

    Private _POZNAMKA As String

    Private _DENOD As System.Nullable(Of Date)

    Private _LAT_OD As System.Nullable(Of Double)

    Private _LNG_OD As System.Nullable(Of Double)

    Private _LAT_DO As System.Nullable(Of Double)

    Private _LNG_DO As System.Nullable(Of Double)

    Private _ZAMEK As Boolean

    Private _ODPRAC_KLIENTs As System.Data.Linq.EntitySet(Of ODPRAC_KLIENT)

    Private _PRACOVNIKPRACOVNIK As System.Data.Linq.EntityRef(Of PRACOVNIK)

    Public Event PropertyChanging(sender As Object, e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New
        Me._ODPRAC_KLIENTs = New System.Data.Linq.EntitySet(Of ODPRAC_KLIENT)(AddressOf Me.attach_ODPRAC_KLIENTs, AddressOf Me.detach_ODPRAC_KLIENTs)
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, System.Data.Linq.EntityRef(Of PRACOVNIK))
        OnCreated()
    End Sub

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = false) Then
                If (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = true) Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMOD() As System.DateTime
        Get
            Return Me._DATUMOD
        End Get
        Set
            If ((Me._DATUMOD = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUMOD = value
                Me.SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMDO() As System.DateTime
        Get
            Return Me._DATUMDO
        End Get
        Set
            If ((Me._DATUMDO = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUMDO = value
                Me.SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me.SendPropertyChanging
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DENOD", AutoSync:=AutoSync.Always, DbType:="DateTime", IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never, Expression:="(CONVERT([datetime],floor(CONVERT([float],[DATUMOD],0)),0))")> _
    Public Property DENOD() As System.Nullable(Of Date)
        Get
            Return Me._DENOD
        End Get
        Set
            If (Me._DENOD.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DENOD = value
                Me.SendPropertyChanged("DENOD")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT_OD", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LAT_OD() As System.Nullable(Of Double)
        Get
            Return Me._LAT_OD
        End Get
        Set
            If (Me._LAT_OD.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LAT_OD = value
                Me.SendPropertyChanged("LAT_OD")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG_OD", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LNG_OD() As System.Nullable(Of Double)
        Get
            Return Me._LNG_OD
        End Get
        Set
            If (Me._LNG_OD.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LNG_OD = value
                Me.SendPropertyChanged("LNG_OD")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT_DO", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LAT_DO() As System.Nullable(Of Double)
        Get
            Return Me._LAT_DO
        End Get
        Set
            If (Me._LAT_DO.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LAT_DO = value
                Me.SendPropertyChanged("LAT_DO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG_DO", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LNG_DO() As System.Nullable(Of Double)
        Get
            Return Me._LNG_DO
        End Get
        Set
            If (Me._LNG_DO.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LNG_DO = value
                Me.SendPropertyChanged("LNG_DO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ZAMEK() As Boolean
        Get
            Return Me._ZAMEK
        End Get
        Set
            If ((Me._ZAMEK = value) _
                        = false) Then
                Me.SendPropertyChanging
                Me._ZAMEK = value
                Me.SendPropertyChanged("ZAMEK")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ODPRAC_KLIENT_ODPRAC", Storage:="_ODPRAC_KLIENTs", ThisKey:="ID", OtherKey:="ODPRAC", DeleteRule:="NO ACTION")> _
    Public Property ODPRAC_KLIENTs() As System.Data.Linq.EntitySet(Of ODPRAC_KLIENT)
        Get
            Return Me._ODPRAC_KLIENTs
        End Get
        Set
            Me._ODPRAC_KLIENTs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ODPRAC_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=true)> _
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = false) _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.ODPRACs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If ((value Is Nothing) _
                            = false) Then
                    value.ODPRACs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = CType(Nothing, Integer?)
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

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

    Private Sub attach_ODPRAC_KLIENTs(ByVal entity As ODPRAC_KLIENT)
        Me.SendPropertyChanging
        entity.ODPRACODPRAC = Me
    End Sub

    Private Sub detach_ODPRAC_KLIENTs(ByVal entity As ODPRAC_KLIENT)
        Me.SendPropertyChanging
        entity.ODPRACODPRAC = Nothing
    End Sub
End Class
