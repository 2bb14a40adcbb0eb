' Maps one row of dbo.TEST_HODNOCENI for LINQ to SQL: an identity key, two integer foreign keys
' and a text of up to 100 characters. Each property setter acts only when the value really
' differs, and it raises PropertyChanging before the write and PropertyChanged after it so that
' the DataContext's change tracking notices the change. Each foreign key is stored twice: as a raw
' integer column and as an EntityRef to the related entity. The association setters keep the two
' in step and update the other side's TEST_HODNOCENIs collection. Once a reference is loaded or
' assigned, the raw key setter refuses changes.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TEST_HODNOCENI")>
Partial Public Class TEST_HODNOCENI
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _TEST_KLIENT As Integer
    Private _TEST_CINNOST As Integer
    Private _TEXT As String
    ''' <summary>
    ''' Holds the related TEST_CINNOST once it is loaded or assigned; its ID must match
    ''' _TEST_CINNOST, and only the association setter below keeps the two aligned.
    ''' </summary>
    Private _TEST_CINNOSTTEST_CINNOST As EntityRef(Of TEST_CINNOST)
    Private _TEST_KLIENTTEST_KLIENT As EntityRef(Of TEST_KLIENT)

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise,
    ''' so listeners learn that the object is about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        ' EntityRef is a structure, so this resets it to its default with nothing loaded or
        ' assigned; HasLoadedOrAssignedValue stays False until the association is read from the
        ' database or set.
        Me._TEST_CINNOSTTEST_CINNOST = CType(Nothing, EntityRef(Of TEST_CINNOST))
        Me._TEST_KLIENTTEST_KLIENT = CType(Nothing, EntityRef(Of TEST_KLIENT))
    End Sub

    ''' <summary>
    ''' The database generates the value on insert, and AutoSync.OnInsert copies it back into _ID
    ''' after SubmitChanges; UpdateCheck.Never keeps the column out of optimistic concurrency
    ''' checks.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Assigning the same value is a no-op and raises no events.
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_TEST_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property TEST_KLIENT() As Integer
        Get
            Return Me._TEST_KLIENT
        End Get
        Set(ByVal value As Integer)
            If Me._TEST_KLIENT <> value Then
                ' After the related TEST_KLIENT is loaded or assigned, the key may change only
                ' through TEST_KLIENTTEST_KLIENT; a different raw value here throws
                ' ForeignKeyReferenceAlreadyHasValueException, while an equal value has already
                ' returned above.
                If Me._TEST_KLIENTTEST_KLIENT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._TEST_KLIENT = value
                Me.SendPropertyChanged("TEST_KLIENT")
            End If
        End Set
    End Property

    <Column(Storage:="_TEST_CINNOST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property TEST_CINNOST() As Integer
        Get
            Return Me._TEST_CINNOST
        End Get
        Set(ByVal value As Integer)
            If Me._TEST_CINNOST <> value Then
                If Me._TEST_CINNOSTTEST_CINNOST.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._TEST_CINNOST = value
                Me.SendPropertyChanged("TEST_CINNOST")
            End If
        End Set
    End Property

    <Column(Storage:="_TEXT", DbType:="VarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so going from Nothing to ""
            ' still counts as a change.
            If Not String.Equals(Me._TEXT, value) Then
                Me.SendPropertyChanging()
                Me._TEXT = value
                Me.SendPropertyChanged("TEXT")
            End If
        End Set
    End Property

    <Association(Name:="FK_TEST_HODNOCENI_CINNOST", Storage:="_TEST_CINNOSTTEST_CINNOST", ThisKey:="TEST_CINNOST", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TEST_CINNOSTTEST_CINNOST() As TEST_CINNOST
        Get
            Return Me._TEST_CINNOSTTEST_CINNOST.Entity
        End Get
        Set(ByVal value As TEST_CINNOST)
            Dim previousValue As TEST_CINNOST = Me._TEST_CINNOSTTEST_CINNOST.Entity
            ' The second condition lets a first assignment go through even when the value equals
            ' the default Nothing, so that the reference becomes marked as assigned and the key is
            ' set.
            If Not Object.Equals(previousValue, value) OrElse Not Me._TEST_CINNOSTTEST_CINNOST.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    ' Clearing the reference before removing this row from the old parent's
                    ' collection means that any re-entrant call setting this property to Nothing
                    ' finds no change and returns.
                    Me._TEST_CINNOSTTEST_CINNOST.Entity = Nothing
                    previousValue.TEST_HODNOCENIs.Remove(Me)
                End If
                Me._TEST_CINNOSTTEST_CINNOST.Entity = value
                If value IsNot Nothing Then
                    value.TEST_HODNOCENIs.Add(Me)
                    ' The key is copied straight from the parent: assigning a TEST_CINNOST whose
                    ' ID is 5 sets _TEST_CINNOST to 5, but only "TEST_CINNOSTTEST_CINNOST" is
                    ' reported as changed, not "TEST_CINNOST".
                    Me._TEST_CINNOST = value.ID
                Else
                    ' Detaching the parent leaves the key at 0 instead of keeping the old ID.
                    Me._TEST_CINNOST = 0
                End If
                Me.SendPropertyChanged("TEST_CINNOSTTEST_CINNOST")
            End If
        End Set
    End Property

    <Association(Name:="FK_TEST_HODNOCENI_KLIENT", Storage:="_TEST_KLIENTTEST_KLIENT", ThisKey:="TEST_KLIENT", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TEST_KLIENTTEST_KLIENT() As TEST_KLIENT
        Get
            Return Me._TEST_KLIENTTEST_KLIENT.Entity
        End Get
        Set(ByVal value As TEST_KLIENT)
            Dim previousValue As TEST_KLIENT = Me._TEST_KLIENTTEST_KLIENT.Entity
            If Not Object.Equals(previousValue, value) OrElse Not Me._TEST_KLIENTTEST_KLIENT.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._TEST_KLIENTTEST_KLIENT.Entity = Nothing
                    previousValue.TEST_HODNOCENIs.Remove(Me)
                End If
                Me._TEST_KLIENTTEST_KLIENT.Entity = value
                If value IsNot Nothing Then
                    value.TEST_HODNOCENIs.Add(Me)
                    Me._TEST_KLIENT = value.ID
                Else
                    Me._TEST_KLIENT = 0
                End If
                Me.SendPropertyChanged("TEST_KLIENTTEST_KLIENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable, so a derived class can intercept every change notification in one place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
