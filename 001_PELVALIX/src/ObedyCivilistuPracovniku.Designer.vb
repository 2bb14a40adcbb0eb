<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.OBEDYC")>  _
Partial Public Class OBEDYC
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _CENAOBEDA As System.Nullable(Of Decimal)

    Private _CISOBEDA As System.Nullable(Of Byte)

    Private _DATUM As System.Nullable(Of Date)

    Private _POCET As System.Nullable(Of Decimal)

    Private _POZNAMKA As String

    Private _CIVILISTA As System.Nullable(Of Integer)

    Private _TRASA As System.Nullable(Of Integer)

    Private _CIVILISTACIVILISTA As System.Data.Linq.EntityRef(Of CIVILISTA)

    Public Sub New()
        MyBase.New
        Me._CIVILISTACIVILISTA = CType(Nothing, System.Data.Linq.EntityRef(Of CIVILISTA))
    End Sub

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CENAOBEDA = value
                Me.SendPropertyChanged("CENAOBEDA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CISOBEDA() As System.Nullable(Of Byte)
        Get
            Return Me._CISOBEDA
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._CISOBEDA.Equals(value) = false) Then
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
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me.SendPropertyChanging
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CIVILISTA", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CIVILISTA() As System.Nullable(Of Integer)
        Get
            Return Me._CIVILISTA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CIVILISTA.Equals(value) = false) Then
                If Me._CIVILISTACIVILISTA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._CIVILISTA = value
                Me.SendPropertyChanged("CIVILISTA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property TRASA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._TRASA.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TRASA = value
                Me.SendPropertyChanged("TRASA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OBEDYC_CIVILISTA", Storage:="_CIVILISTACIVILISTA", ThisKey:="CIVILISTA", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property CIVILISTACIVILISTA() As CIVILISTA
        Get
            Return Me._CIVILISTACIVILISTA.Entity
        End Get
        Set(ByVal value As CIVILISTA)
            Dim previousValue As CIVILISTA = Me._CIVILISTACIVILISTA.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._CIVILISTACIVILISTA.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._CIVILISTACIVILISTA.Entity = Nothing
                    previousValue.OBEDYCs.Remove(Me)
                End If
                Me._CIVILISTACIVILISTA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.OBEDYCs.Add(Me)
                    Me._CIVILISTA = value.ID
                Else
                    Me._CIVILISTA = CType(Nothing,Integer?)
                End If
                Me.SendPropertyChanged("CIVILISTACIVILISTA")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.OBEDYP")>  _
Partial Public Class OBEDYP
    Implements System.ComponentModel.INotifyPropertyChanging
    Implements System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _CENAOBEDA As System.Nullable(Of Decimal)

    Private _CISOBEDA As System.Nullable(Of Byte)

    Private _DATUM As System.Nullable(Of Date)

    Private _POCET As System.Nullable(Of Decimal)

    Private _POZNAMKA As String

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _TRASA As System.Nullable(Of Integer)

    Private _PRACOVNIKPRACOVNIK As System.Data.Linq.EntityRef(Of PRACOVNIK)

    Public Sub New()
        MyBase.New
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, System.Data.Linq.EntityRef(Of PRACOVNIK))
    End Sub

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDA.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CENAOBEDA = value
                Me.SendPropertyChanged("CENAOBEDA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property CISOBEDA() As System.Nullable(Of Byte)
        Get
            Return Me._CISOBEDA
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._CISOBEDA.Equals(value) = false) Then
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
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me.SendPropertyChanging
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property TRASA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._TRASA.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TRASA = value
                Me.SendPropertyChanged("TRASA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OBEDYP_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.OBEDYPs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.OBEDYPs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = CType(Nothing,Integer?)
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

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
