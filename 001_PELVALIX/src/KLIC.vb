' LINQ to SQL entity for the dbo.KLIC table, with a database-generated key, a name of up to 30
' characters and a one-to-many set of KLIENT rows whose KLIC column points at this ID. Setters
' raise changing and changed events only when the value really differs, so a tracking DataContext
' sees only real edits. The constructor wires the child set to callbacks that keep each KLIENT's
' back-reference in step. Validation runs on save.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports exKrohaP
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType(Metadata.KLIC))>
<Table(Name:="dbo.KLIC")>
Partial Public Class KLIC
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Only inserts and updates are checked, and only when the inherited validuj flag is true;
        ' deletes and unchanged entities are skipped.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Public Overrides Function ToString() As String
        ' If formatting throws, the type name is returned instead.
        Try
            Return String.Format("Zapůjčený klíč - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnCreated()
        ' A new entity starts with an empty name rather than Nothing.
        NAZEV = ""
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Comparing first means an equal value raises no events and does not mark the entity
            ' as changed.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_KLIC", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="KLIC", DeleteRule:="NO ACTION")>
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set(ByVal value As EntitySet(Of KLIENT))
            ' Assign copies the items into the existing set, so the attach and detach callbacks
            ' set up in New stay in place.
            Me._KLIENTs.Assign(value)
        End Set
    End Property

    Private _ID As Integer
    Private _NAZEV As String
    Private _KLIENTs As EntitySet(Of KLIENT)

#Region "INotifyPropertyChanging"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing event, so
    ''' listeners cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

#End Region
#Region "INotifyPropertyChanged"
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region
    Public Sub New()
        MyBase.New()
        ' The set calls attach_KLIENTs when a KLIENT is added and detach_KLIENTs when one is
        ' removed.
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf attach_KLIENTs, AddressOf detach_KLIENTs)
        OnCreated()
    End Sub

    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        ' Adding a KLIENT to this set also points that KLIENT's KLICKLIC back at this entity.
        entity.KLICKLIC = Me
    End Sub

    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        ' Removing a KLIENT clears its KLICKLIC reference.
        entity.KLICKLIC = Nothing
    End Sub

End Class
