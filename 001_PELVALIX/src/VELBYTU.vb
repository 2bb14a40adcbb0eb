' A LINQ to SQL entity for the dbo.VELBYTU table, holding a database-generated ID, a name and a
' one-to-many set of KLIENT rows. Property setters raise changing and changed events only when the
' value really differs, which is how the data context notices edits. The constructor builds the
' KLIENT set with attach and detach callbacks that keep each client's back-reference in step, then
' sets the name to empty. On insert or update, when validuj is set, the entity calls
' ValidujDleAnotaci and then VyhodChyby.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.VELBYTU))>
<Table(Name:="dbo.VELBYTU")>
Partial Public Class VELBYTU
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every changing notification, so no
    ''' new object is created per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _KLIENTs As EntitySet(Of KLIENT)

    Public Overrides Function ToString() As String
        Try
            Return String.Format("Velikost bytu - {0}", NAZEV)
        Catch ex As Exception
            ' If formatting throws, the type name is returned instead.
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Only inserts and updates are validated, so a delete goes through even if the row's data
        ' would fail validation.
        If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) Then
            If validuj Then
                Call ValidujDleAnotaci()
                Call VyhodChyby()
            End If
        End If
    End Sub

    Private Sub OnCreated()
        NAZEV = ""
    End Sub

    Public Sub New()
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database assigns the ID on insert and the value is synced back, and it is left out of
    ''' concurrency checks.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Assigning the same value raises no events, so the entity is not marked as changed.
            If (Me._ID <> value) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="NVarChar(15)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' String.Equals handles Nothing on either side, so changing Nothing to "" still counts
            ' as a change.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If

        End Set
    End Property

    <Association(Name:="FK_KLIENT_VELBYTU", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="VELBYTU", DeleteRule:="NO ACTION")>
    Public Property KLIENTs As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set(ByVal value As EntitySet(Of KLIENT))
            ' Assign copies the entries into the existing set, which keeps the set built in the
            ' constructor along with its callbacks.
            Me._KLIENTs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' With no handlers attached, nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    Private Sub attach_KLIENTs(entity As KLIENT)
        Me.SendPropertyChanging()
        ' Runs when a client joins KLIENTs, pointing that client back at this VELBYTU so both
        ' sides agree.
        entity.VELBYTUVELBYTU = Me
    End Sub

    Private Sub detach_KLIENTs(entity As KLIENT)
        Me.SendPropertyChanging()
        ' Runs when a client leaves the set, clearing its back-reference.
        entity.VELBYTUVELBYTU = Nothing
    End Sub

End Class
