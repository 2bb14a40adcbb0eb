' Maps two tables, dbo.LOCK and dbo.MSG_ODBER, to LINQ to SQL entity classes that derive from
' BaseBusiness. Every property setter raises PropertyChanging before and PropertyChanged after its
' stored value changes, and only when the value actually differs, so DataContext change tracking
' sees each edit. Each foreign-key column is paired with an EntityRef association. Assigning the
' association writes the key field and keeps the parent's child collection in sync, while writing
' the key directly is refused once the reference is loaded or assigned. The constructor seeds
' defaults through OnCreated, and OnValidate runs the base-class checks for inserts and updates
' when validuj is set.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.LOCK))>
<Table(Name:="dbo.LOCK")>
Partial Public Class LOCK
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so no event arguments are allocated per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer
    Private _DATUMOD As Date
    Private _DATUMDO As Date
    Private _TYPZAMKU As Integer
    Private _TYPYZAMKU As EntityRef(Of TYPYZAMKU)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "   Override ToString        "
    Public Overrides Function ToString() As String
        Try
            ' The {0:d} and {1:d} placeholders format each date as a culture-dependent short date
            ' without a time part. If formatting throws, the type name is returned instead.
            Return String.Format("Zámek agendy péče - Datum od={0:d}, Datum do={1:d}", DATUMOD, DATUMDO)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function
#End Region

#Region "   Validace                 "
    Private Sub OnValidate(action As ChangeAction)
        ' Only Insert and Update pass this test, so deletes and unchanged rows skip validation.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            ' The two base-class calls run in this order and only when the inherited validuj flag
            ' is true.
            If validuj Then
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub
#End Region

#Region "   Created                  "
    Private Sub OnCreated()
        ' A new lock starts and ends today with the time stripped, so it covers a single day until
        ' the caller changes either date.
        DATUMOD = Now.Date
        DATUMDO = Now.Date
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        ' The default EntityRef holds no entity and reports HasLoadedOrAssignedValue as False, so
        ' TYPZAMKU can be set freely until a type entity is attached.
        _TYPYZAMKU = CType(Nothing, EntityRef(Of TYPYZAMKU))
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database fills the identity value, and AutoSync.OnInsert copies it back into _ID after
    ''' insert. Like every column here, it is excluded from optimistic concurrency checks by
    ''' UpdateCheck.Never.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID <> value Then
                SendPropertyChanging()
                _ID = value
                SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMOD() As Date
        Get
            Return _DATUMOD
        End Get
        Set(value As Date)
            If _DATUMOD <> value Then
                SendPropertyChanging()
                _DATUMOD = value
                SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMDO() As Date
        Get
            Return _DATUMDO
        End Get
        Set(value As Date)
            If _DATUMDO <> value Then
                SendPropertyChanging()
                _DATUMDO = value
                SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    <Column(Storage:="_TYPZAMKU", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property TYPZAMKU() As Integer
        Get
            Return _TYPZAMKU
        End Get
        Set(value As Integer)
            If _TYPZAMKU <> value Then
                ' Once a TYPYZAMKU entity is attached, the key may change only through the
                ' association, which keeps the key and the reference from disagreeing. For
                ' example, a lock loaded with type 2 throws here when TYPZAMKU is set to 5.
                If _TYPYZAMKU.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _TYPZAMKU = value
                SendPropertyChanged("TYPZAMKU")
            End If
        End Set
    End Property

    <Association(Name:="FK_LOCK_TYPYZAMKU", Storage:="_TYPYZAMKU", ThisKey:="TYPZAMKU", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TYPYZAMKU() As TYPYZAMKU
        Get
            Return _TYPYZAMKU.Entity
        End Get
        Set(value As TYPYZAMKU)
            Dim previousValue As TYPYZAMKU = _TYPYZAMKU.Entity
            ' The setter also proceeds when the same value is assigned to a reference that has not
            ' been loaded yet, so a first assignment of Nothing still marks it as assigned.
            If Not Object.Equals(previousValue, value) OrElse Not _TYPYZAMKU.HasLoadedOrAssignedValue Then
                SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    _TYPYZAMKU.Entity = Nothing
                    ' The old type entity's LOCKs collection drops this lock, so both sides stay
                    ' consistent before the new parent is attached.
                    previousValue.LOCKs.Remove(Me)
                End If
                _TYPYZAMKU.Entity = value
                If value IsNot Nothing Then
                    value.LOCKs.Add(Me)
                    ' The key field is written directly rather than through the TYPZAMKU setter,
                    ' which would throw now that the reference holds a value. Attaching a type
                    ' with ID 3 leaves _TYPZAMKU equal to 3.
                    _TYPZAMKU = value.ID
                Else
                    ' Detaching the type resets the key to 0.
                    _TYPZAMKU = 0
                End If
                SendPropertyChanged("TYPYZAMKU")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a subclass can intercept change notification. Each call passes the shared
    ''' empty-name arguments.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.MSG_ODBER))>
<Table(Name:="dbo.MSG_ODBER")>
Partial Public Class MSG_ODBER
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared empty-name arguments reused for every PropertyChanging event of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer
    Private _UDALOST As Integer
    Private _UZIVATEL As String
    Private _SEVERITY As Integer
    Private _PRECTENO As Boolean
    Private _PRECTENO_KDY As Nullable(Of Date)
    Private _PRECTENO_KDE As String
    Private _HVEZDICKA As Boolean
    Private _DELETED As Boolean
    Private _NOTIFIKACE As Nullable(Of Long)
    Private _MSG_UDALOST As EntityRef(Of MSG_UDALOST)
    Private _OBEDY As EntityRef(Of OBEDY)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "   Override ToString        "
    Public Overrides Function ToString() As String
        Try
            Dim retval As String = "Odběr události - Událost={0}, Uživatel={1}"
            ' Reading MSG_UDALOST returns the associated event, which may be loaded on access.
            ' When it is present, its PREDMET is shown. Otherwise the numeric UDALOST key is
            ' shown.
            If MSG_UDALOST IsNot Nothing Then
                Return String.Format(retval, MSG_UDALOST.PREDMET, UZIVATEL)
            Else
                Return String.Format(retval, UDALOST, UZIVATEL)
            End If
        Catch ex As Exception
            ' Any exception while building the text, including one from reading the association,
            ' falls back to the type name.
            Return Me.GetType.Name
        End Try
    End Function
#End Region

#Region "   Validace                 "
    Private Sub OnValidate(action As ChangeAction)
        ' Validation applies to inserts and updates only, with the same flag check as in LOCK.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            If validuj Then
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub
#End Region

#Region "   Created                  "
    Private Sub OnCreated()
        ' A new subscription starts as unread. The setter raises no events here because the field
        ' already holds False.
        PRECTENO = False
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        ' Both references start empty, so UDALOST and UZIVATEL can be set directly until an entity
        ' is attached.
        _MSG_UDALOST = CType(Nothing, EntityRef(Of MSG_UDALOST))
        _OBEDY = CType(Nothing, EntityRef(Of OBEDY))
        OnCreated()
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID <> value Then
                SendPropertyChanging()
                _ID = value
                SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_UDALOST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property UDALOST() As Integer
        Get
            Return _UDALOST
        End Get
        Set(value As Integer)
            If _UDALOST <> value Then
                ' Throws ForeignKeyReferenceAlreadyHasValueException when an event entity is
                ' already attached, so the key changes only through MSG_UDALOST.
                If _MSG_UDALOST.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _UDALOST = value
                SendPropertyChanged("UDALOST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This string key links to OBEDY.NAZEV. The comparison below is ordinal, so a change that only
    ''' differs in case still counts as a change.
    ''' </summary>
    <Column(Storage:="_UZIVATEL", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property UZIVATEL() As String
        Get
            Return _UZIVATEL
        End Get
        Set(value As String)
            If Not String.Equals(_UZIVATEL, value) Then
                ' The user key is locked once an OBEDY entity is loaded or assigned.
                If _OBEDY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _UZIVATEL = value
                SendPropertyChanged("UZIVATEL")
            End If
        End Set
    End Property

    <Column(Storage:="_SEVERITY", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property SEVERITY() As Integer
        Get
            Return _SEVERITY
        End Get
        Set(value As Integer)
            If _SEVERITY <> value Then
                SendPropertyChanging()
                _SEVERITY = value
                SendPropertyChanged("SEVERITY")
            End If
        End Set
    End Property

    <Column(Storage:="_PRECTENO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRECTENO() As Boolean
        Get
            Return _PRECTENO
        End Get
        Set(value As Boolean)
            If _PRECTENO <> value Then
                SendPropertyChanging()
                _PRECTENO = value
                SendPropertyChanged("PRECTENO")
            End If
        End Set
    End Property

    <Column(Storage:="_PRECTENO_KDY", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRECTENO_KDY() As Nullable(Of Date)
        Get
            Return _PRECTENO_KDY
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal and an empty value as different
            ' from any date, so clearing or setting the read time both raise events.
            If Not _PRECTENO_KDY.Equals(value) Then
                SendPropertyChanging()
                _PRECTENO_KDY = value
                SendPropertyChanged("PRECTENO_KDY")
            End If
        End Set
    End Property

    <Column(Storage:="_PRECTENO_KDE", DbType:="VarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRECTENO_KDE() As String
        Get
            Return _PRECTENO_KDE
        End Get
        Set(value As String)
            If Not String.Equals(_PRECTENO_KDE, value) Then
                SendPropertyChanging()
                _PRECTENO_KDE = value
                SendPropertyChanged("PRECTENO_KDE")
            End If
        End Set
    End Property

    <Column(Storage:="_HVEZDICKA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property HVEZDICKA() As Boolean
        Get
            Return _HVEZDICKA
        End Get
        Set(value As Boolean)
            If _HVEZDICKA <> value Then
                SendPropertyChanging()
                _HVEZDICKA = value
                SendPropertyChanged("HVEZDICKA")
            End If
        End Set
    End Property

    <Column(Storage:="_DELETED", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DELETED() As Boolean
        Get
            Return _DELETED
        End Get
        Set(value As Boolean)
            If _DELETED <> value Then
                SendPropertyChanging()
                _DELETED = value
                SendPropertyChanged("DELETED")
            End If
        End Set
    End Property

    <Column(Storage:="_NOTIFIKACE", DbType:="BigInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property NOTIFIKACE() As Nullable(Of Long)
        Get
            Return _NOTIFIKACE
        End Get
        Set(value As Nullable(Of Long))
            ' The same nullable comparison applies to the BigInt notification value.
            If Not _NOTIFIKACE.Equals(value) Then
                SendPropertyChanging()
                _NOTIFIKACE = value
                SendPropertyChanged("NOTIFIKACE")
            End If
        End Set
    End Property

    <Association(Name:="FK_MSG_ODBER_UDALOST", Storage:="_MSG_UDALOST", ThisKey:="UDALOST", OtherKey:="ID", IsForeignKey:=True)>
    Public Property MSG_UDALOST() As MSG_UDALOST
        Get
            Return _MSG_UDALOST.Entity
        End Get
        Set(value As MSG_UDALOST)
            Dim previousValue As MSG_UDALOST = _MSG_UDALOST.Entity
            ' The setter proceeds when the value differs or when the reference has not been loaded
            ' yet.
            If Not Object.Equals(previousValue, value) OrElse Not _MSG_UDALOST.HasLoadedOrAssignedValue Then
                SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    _MSG_UDALOST.Entity = Nothing
                    ' The subscription is removed from the old event's MSG_ODBERs before the new
                    ' event is attached.
                    previousValue.MSG_ODBERs.Remove(Me)
                End If
                _MSG_UDALOST.Entity = value
                If value IsNot Nothing Then
                    value.MSG_ODBERs.Add(Me)
                    ' Copies the event's ID straight into the key field, bypassing the guarded
                    ' UDALOST setter. Detaching the event resets the key to 0.
                    _UDALOST = value.ID
                Else
                    _UDALOST = 0
                End If
                SendPropertyChanged("MSG_UDALOST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association joins on the user name text rather than on a numeric ID. ThisKey is UZIVATEL
    ''' and OtherKey is NAZEV.
    ''' </summary>
    <Association(Name:="FK_MSG_ODBER_UZIVATEL", Storage:="_OBEDY", ThisKey:="UZIVATEL", OtherKey:="NAZEV", IsForeignKey:=True)>
    Public Property OBEDY() As OBEDY
        Get
            Return _OBEDY.Entity
        End Get
        Set(value As OBEDY)
            Dim previousValue As OBEDY = _OBEDY.Entity
            If Not Object.Equals(previousValue, value) OrElse Not _OBEDY.HasLoadedOrAssignedValue Then
                SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    _OBEDY.Entity = Nothing
                    previousValue.MSG_ODBERs.Remove(Me)
                End If
                _OBEDY.Entity = value
                If value IsNot Nothing Then
                    value.MSG_ODBERs.Add(Me)
                    ' Attaching a user copies its NAZEV into _UZIVATEL without raising UZIVATEL
                    ' change events. Detaching the user sets the key to Nothing.
                    _UZIVATEL = value.NAZEV
                Else
                    _UZIVATEL = Nothing
                End If
                SendPropertyChanged("OBEDY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both notification helpers are overridable, and every property setter in this class goes
    ''' through them.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs is created for each call, carrying the name of the property
    ''' that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
