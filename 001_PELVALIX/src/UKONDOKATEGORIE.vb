' Maps dbo.UKONDOKATEGORIE, a join row that links one UKON to one UKON_KATEGORIE through two
' integer foreign keys, with its own identity key. Each key exists both as a raw integer column
' and as an EntityRef to the related entity. The association setters keep the key, the reference
' and the parent's UKONDOKATEGORIEs collection in step. Once a reference has been loaded or
' assigned, changing the raw key throws, so after that the association properties are the only
' route. Every effective change raises PropertyChanging before and PropertyChanged after the write
' for the DataContext's change tracking.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.UKONDOKATEGORIE")>
Partial Public Class UKONDOKATEGORIE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _UKON As Integer
    Private _KATEGORIE As Integer
    ''' <summary>
    ''' Backs the relationship for the KATEGORIE column, while _UKONUKON backs the UKON column; the
    ''' field names do not follow the key names one to one.
    ''' </summary>
    Private _UKON_KATEGORIE As EntityRef(Of UKON_KATEGORIE)
    Private _UKONUKON As EntityRef(Of UKON)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        ' Both references start in their default state, so HasLoadedOrAssignedValue is False and
        ' the raw key setters work until a reference is loaded or set.
        Me._UKON_KATEGORIE = CType(Nothing, EntityRef(Of UKON_KATEGORIE))
        Me._UKONUKON = CType(Nothing, EntityRef(Of UKON))
    End Sub

    ''' <summary>
    ''' The database assigns the identity on insert and AutoSync writes it back after submit.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_UKON", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property UKON() As Integer
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As Integer)
            If Me._UKON <> value Then
                ' A loaded or assigned UKON reference locks the raw key: a different value throws
                ' ForeignKeyReferenceAlreadyHasValueException, while an equal value returns
                ' earlier without checking.
                If Me._UKONUKON.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UKON = value
                Me.SendPropertyChanged("UKON")
            End If
        End Set
    End Property

    <Column(Storage:="_KATEGORIE", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KATEGORIE() As Integer
        Get
            Return Me._KATEGORIE
        End Get
        Set(ByVal value As Integer)
            If Me._KATEGORIE <> value Then
                ' Same rule for the category: once UKON_KATEGORIE is loaded or set, change the
                ' link through that property instead.
                If Me._UKON_KATEGORIE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KATEGORIE = value
                Me.SendPropertyChanged("KATEGORIE")
            End If
        End Set
    End Property

    <Association(Name:="FK_UKONDOKATEGORIE_KATEGORIE", Storage:="_UKON_KATEGORIE", ThisKey:="KATEGORIE", OtherKey:="ID", IsForeignKey:=True)>
    Public Property UKON_KATEGORIE() As UKON_KATEGORIE
        Get
            Return Me._UKON_KATEGORIE.Entity
        End Get
        Set(ByVal value As UKON_KATEGORIE)
            Dim previousValue As UKON_KATEGORIE = Me._UKON_KATEGORIE.Entity
            ' This proceeds when the category differs or when nothing has been assigned yet, so
            ' even a first assignment of Nothing marks the reference as assigned and sets
            ' KATEGORIE to 0.
            If Not Object.Equals(previousValue, value) OrElse Not Me._UKON_KATEGORIE.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    ' The reference is emptied before the row leaves the old category's
                    ' collection, so a call that sets this property to Nothing during that removal
                    ' sees no change.
                    Me._UKON_KATEGORIE.Entity = Nothing
                    previousValue.UKONDOKATEGORIEs.Remove(Me)
                End If
                Me._UKON_KATEGORIE.Entity = value
                If value IsNot Nothing Then
                    value.UKONDOKATEGORIEs.Add(Me)
                    ' Assigning a category whose ID is 12 sets _KATEGORIE to 12 directly, and only
                    ' "UKON_KATEGORIE" is announced; KATEGORIE listeners get no event.
                    Me._KATEGORIE = value.ID
                Else
                    ' Removing the category leaves the key at 0, not at the previous ID.
                    Me._KATEGORIE = 0
                End If
                Me.SendPropertyChanged("UKON_KATEGORIE")
            End If
        End Set
    End Property

    <Association(Name:="FK_UKONDOKATEGORIE_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=True)>
    Public Property UKONUKON() As UKON
        Get
            Return Me._UKONUKON.Entity
        End Get
        Set(ByVal value As UKON)
            Dim previousValue As UKON = Me._UKONUKON.Entity
            ' Same guard as for the category: a real change, or the first assignment, goes
            ' through.
            If Not Object.Equals(previousValue, value) OrElse Not Me._UKONUKON.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._UKONUKON.Entity = Nothing
                    previousValue.UKONDOKATEGORIEs.Remove(Me)
                End If
                Me._UKONUKON.Entity = value
                If value IsNot Nothing Then
                    value.UKONDOKATEGORIEs.Add(Me)
                    ' The key follows the action's ID; passing Nothing instead sets _UKON to 0.
                    Me._UKON = value.ID
                Else
                    Me._UKON = 0
                End If
                Me.SendPropertyChanged("UKONUKON")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new argument object carrying the property name is created for each change, unlike the
    ''' shared empty PropertyChanging argument.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
