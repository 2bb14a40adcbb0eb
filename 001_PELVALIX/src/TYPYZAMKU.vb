' Maps dbo.TYPYZAMKU, with an identity key and a name, as the parent side of two one-to-many
' associations: LOCK_KLIENT and LOCK rows refer to it through their TYPZAMKU column. Both child
' collections are EntitySets built in the constructor with attach and detach callbacks. Adding a
' child to either set points that child's TYPYZAMKU reference at this object, and removing it
' clears that reference, so both sides stay consistent without extra calls. Scalar setters raise
' change notifications for the DataContext's change tracking.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TYPYZAMKU")>
Partial Public Class TYPYZAMKU
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _NAZEV As String
    Private _LOCK_KLIENTs As EntitySet(Of LOCK_KLIENT)
    Private _LOCKs As EntitySet(Of LOCK)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        ' The callbacks must be wired here, before any child is added, because the EntitySet
        ' invokes them on each add and remove.
        Me._LOCK_KLIENTs = New EntitySet(Of LOCK_KLIENT)(AddressOf Me.attach_LOCK_KLIENTs, AddressOf Me.detach_LOCK_KLIENTs)
        Me._LOCKs = New EntitySet(Of LOCK)(AddressOf Me.attach_LOCKs, AddressOf Me.detach_LOCKs)
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Only a real change raises events; the database normally supplies this value on
            ' insert.
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._NAZEV, value) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ThisKey ID is matched against each child's TYPZAMKU; with NO ACTION, deleting a type that
    ''' still has locks is left to the database to refuse.
    ''' </summary>
    <Association(Name:="FK_LOCK_KLIENT_TYPYZAMKU", Storage:="_LOCK_KLIENTs", ThisKey:="ID", OtherKey:="TYPZAMKU", DeleteRule:="NO ACTION")>
    Public Property LOCK_KLIENTs() As EntitySet(Of LOCK_KLIENT)
        Get
            Return Me._LOCK_KLIENTs
        End Get
        Set(ByVal value As EntitySet(Of LOCK_KLIENT))
            ' Assign copies the given items into the existing set rather than replacing the field,
            ' so the set keeps its attach and detach callbacks.
            Me._LOCK_KLIENTs.Assign(value)
        End Set
    End Property

    <Association(Name:="FK_LOCK_TYPYZAMKU", Storage:="_LOCKs", ThisKey:="ID", OtherKey:="TYPZAMKU", DeleteRule:="NO ACTION")>
    Public Property LOCKs() As EntitySet(Of LOCK)
        Get
            Return Me._LOCKs
        End Get
        Set(ByVal value As EntitySet(Of LOCK))
            Me._LOCKs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Shared empty-name arguments are reused, so no property name reaches PropertyChanging
    ''' listeners.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    Private Sub attach_LOCK_KLIENTs(ByVal entity As LOCK_KLIENT)
        ' Raising PropertyChanging on the parent first records that the parent's collection is
        ' changing before the child's reference is rewired.
        Me.SendPropertyChanging()
        entity.TYPYZAMKU = Me
    End Sub

    Private Sub detach_LOCK_KLIENTs(ByVal entity As LOCK_KLIENT)
        Me.SendPropertyChanging()
        ' Clearing the child's reference leaves the child's TYPZAMKU key to whatever that child's
        ' setter does with Nothing.
        entity.TYPYZAMKU = Nothing
    End Sub

    Private Sub attach_LOCKs(ByVal entity As LOCK)
        Me.SendPropertyChanging()
        ' Same rewiring as for LOCK_KLIENT: the LOCK's back-reference now points at this type.
        entity.TYPYZAMKU = Me
    End Sub

    Private Sub detach_LOCKs(ByVal entity As LOCK)
        Me.SendPropertyChanging()
        entity.TYPYZAMKU = Nothing
    End Sub
End Class
