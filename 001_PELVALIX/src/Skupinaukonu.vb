' Maps rows of the dbo.skupinaukonu table to objects for LINQ to SQL, each owning a set of UKON
' rows linked by their SKUPINAUKONU key. Column setters raise changing and changed notices only
' when a value differs. The UKONs set calls attach_UKONs or detach_UKONs as items are added or
' removed, so each UKON's back-reference follows the set. OnValidate runs the inherited checks
' only for inserts and updates, and only when validuj is true.
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType(Metadata.Skupinaukonu))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.skupinaukonu")>
Partial Public Class Skupinaukonu
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    ''' <summary>
    ''' Created in the constructor with the attach and detach callbacks. The UKONs setter refills it
    ''' through Assign instead of replacing it.
    ''' </summary>
    Private _UKONs As System.Data.Linq.EntitySet(Of UKON)

    Public Overrides Function ToString() As String
        Try
            Return String.Format("Skupina úkonů - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (((action = System.Data.Linq.ChangeAction.None) _
                    Or (action = System.Data.Linq.ChangeAction.Delete))) _
                    AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' NAZEV is NOT NULL in the database and CanBeNull is false, so a new object starts with an
        ' empty string rather than Nothing. Because this goes through the setter, the change from
        ' Nothing to an empty string raises notices.
        NAZEV = ""
    End Sub

    Public Sub New()
        MyBase.New()
        Me._UKONs = New System.Data.Linq.EntitySet(Of UKON)(AddressOf Me.attach_UKONs, AddressOf Me.detach_UKONs)
        Me.OnCreated()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(20) NOT NULL: the column holds at most 20 characters and rejects null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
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

    ''' <summary>
    ''' One-to-many: this row's ID matches each UKON's SKUPINAUKONU. DeleteRule NO ACTION declares
    ''' no cascade to the UKON rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKON_SKUPINAUKONU", Storage:="_UKONs", ThisKey:="ID", OtherKey:="SKUPINAUKONU", DeleteRule:="NO ACTION")>
    Public Property UKONs() As System.Data.Linq.EntitySet(Of UKON)
        Get
            Return Me._UKONs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of UKON))
            ' Assign replaces the contents of the existing set with the given items, keeping the
            ' same EntitySet and its callbacks.
            Me._UKONs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        Dim h = Me.PropertyChangingEvent
        If (Not (h) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        Dim h = Me.PropertyChangedEvent
        If (Not (h) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_UKONs(ByVal entity As UKON)
        ' Raises a changing notice on the group, then points the added UKON at it through its
        ' SKUPINAUKONUSkupinaukonu property.
        Me.SendPropertyChanging()
        entity.SKUPINAUKONUSkupinaukonu = Me
    End Sub

    Private Sub detach_UKONs(ByVal entity As UKON)
        ' Mirror of attach_UKONs: the removed UKON's reference is set to Nothing after the group
        ' raises a changing notice.
        Me.SendPropertyChanging()
        entity.SKUPINAUKONUSkupinaukonu = Nothing
    End Sub
End Class
