' Maps one row of dbo.POHYBLIVOST, an identity key and a short name, to an object for LINQ to SQL,
' together with the set of KLIENT rows whose POHYBLIVOST column refers to this ID. Setters follow
' the compare, notify, store, notify pattern, and the collection's attach and detach callbacks
' keep each KLIENT's back-reference in step with membership. Inserts and updates pass through the
' inherited validation helpers.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.POHYBLIVOST))>
<Table(Name:="dbo.POHYBLIVOST")>
Partial Public Class POHYBLIVOST
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _NAZEV As String
    ''' <summary>
    ''' Created once in the constructor and never replaced; the property setter copies into it
    ''' rather than swapping the instance, so the callbacks stay wired.
    ''' </summary>
    Private _KLIENTs As EntitySet(Of KLIENT)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Overrides Function ToString() As String
        Try
            Return String.Format("Pohyblivost - {0}", Me.NAZEV)
        Catch ex As Exception
        End Try
        Return Me.GetType.Name
    End Function

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
            Me.ValidujDleAnotaci()
            Me.VyhodChyby()
        End If
    End Sub

    ''' <summary>
    ''' Going through the setter means _NAZEV changes from Nothing to an empty string, so a new
    ''' instance never holds Nothing in NAZEV.
    ''' </summary>
    Private Sub OnCreated()
        Me.NAZEV = ""
    End Sub

    Public Sub New()
        MyBase.New()
        ' The set is built before OnCreated runs, so any default logic in OnCreated can already
        ' use KLIENTs.
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
        OnCreated()
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(30) is only the database type; nothing in this setter limits the string's length.
    ''' </summary>
    <Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)
            ' String.Equals handles Nothing on either side, so assigning Nothing or an equal
            ' string raises no events.
            If Not String.Equals(Me._NAZEV, value) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links this ID to KLIENT.POHYBLIVOST; the NO ACTION delete rule means deleting this row does
    ''' not cascade to its clients.
    ''' </summary>
    <Association(Name:="FK_KLIENT_POHYB", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="POHYBLIVOST", DeleteRule:="NO ACTION")>
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set(value As EntitySet(Of KLIENT))
            ' Assign replaces the contents of the existing set with the given items, firing detach
            ' for removed clients and attach for added ones.
            Me._KLIENTs.Assign(value)
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        If Me.PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a client is added to KLIENTs: this entity reports a change, then the client's
    ''' back-reference is pointed at this object.
    ''' </summary>
    Private Sub attach_KLIENTs(entity As KLIENT)
        Me.SendPropertyChanging()
        entity.POHYBLIVOSTPOHYBLIVOST = Me
    End Sub

    ''' <summary>
    ''' Runs when a client leaves KLIENTs: the client's back-reference is cleared to Nothing after
    ''' this entity reports a change.
    ''' </summary>
    Private Sub detach_KLIENTs(entity As KLIENT)
        Me.SendPropertyChanging()
        entity.POHYBLIVOSTPOHYBLIVOST = Nothing
    End Sub

End Class
