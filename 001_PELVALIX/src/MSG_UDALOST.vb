' A LINQ to SQL entity mapped to dbo.MSG_UDALOST that holds one event: subject, body, two group
' strings, severity, event and creation times, originator and flags, plus three child collections
' joined on the UDALOST key. Column setters raise PropertyChanging before and PropertyChanged
' after a real change, so a DataContext can track edits. The attach and detach handlers keep each
' child's back-reference on this row. The constructor fills defaults through OnCreated, and
' OnValidate enforces a minimum severity and at least one live subscriber on insert and update.
' VytvorKopii queues a new event with copied subscribers and involved entities, saves, and returns
' the new ID.
<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.MSG_UDALOST))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.MSG_UDALOST")>
Partial Public Class MSG_UDALOST
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging raise, so
    ''' nothing is allocated per change, but listeners cannot tell from it which property is
    ''' changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer
    Private _DATUM_VYTVORENI As Date
    Private _DATUM_UDALOSTI As Date
    Private _ZAVAZNOST As Integer
    Private _SKUPINA1 As String
    Private _SKUPINA2 As String
    Private _ORIGIN As Boolean
    Private _PREDMET As String
    Private _BODY As String
    Private _DELETED As Boolean
    Private _ORIGINATOR As String
    ''' <summary>
    ''' Created once in the constructor with attach/detach callbacks; the association setters only
    ''' Assign into these sets and never replace them.
    ''' </summary>
    Private _DOKUMENTYUDALOSTs As System.Data.Linq.EntitySet(Of DOKUMENTYUDALOST)
    Private _MSG_INVOLVEs As System.Data.Linq.EntitySet(Of MSG_INVOLVE)
    Private _MSG_ODBERs As System.Data.Linq.EntitySet(Of MSG_ODBER)

    ''' <summary>
    ''' Compares the current user name with ORIGINATOR using VB string equality, so case handling
    ''' follows the project's Option Compare setting.
    ''' </summary>
    Public ReadOnly Property IsOriginatorLogin As Boolean
        Get
            Return UserName() = ORIGINATOR
        End Get
    End Property

    Public ReadOnly Property JeOdber As Boolean
        Get
            ' An empty set, or one where every subscription is DELETED, gives False; reading
            ' MSG_ODBERs may trigger a deferred load of the set.
            Return Me.MSG_ODBERs.Any(Function(f) f.DELETED = False)
        End Get
    End Property

    ''' <summary>
    ''' Copies subject, body, groups, event time and severity, then every subscription (user and
    ''' severity only) and every involved entity; attached documents are not copied.
    ''' </summary>
    Function VytvorKopii(ByVal DB As DDataContext) As Integer
        Dim m As MSG_UDALOST = Me
        ' The copy gets a new creator, creation time and DELETED = False from OnCreated, not from
        ' the source. The subject grows by " - Kopie" (8 characters), so the original is cut to
        ' at most 247 characters to fit VarChar(255).
        Dim k As New MSG_UDALOST

        ' původní neobsahuje, ani jeden parametr výjimkou je důležitost na indexech!!!

        k.PREDMET = Microsoft.VisualBasic.Strings.Left(m.PREDMET, 247) & " - Kopie"
        k.BODY = m.BODY
        k.SKUPINA1 = m.SKUPINA1
        k.SKUPINA2 = m.SKUPINA2
        k.DATUM_UDALOSTI = m.DATUM_UDALOSTI
        k.ZAVAZNOST = m.ZAVAZNOST
        ' Marks the row as a copy, since OnCreated leaves ORIGIN False for newly created events.
        k.ORIGIN = True
        ' Children added afterwards to k's sets are linked through its attach callbacks and go
        ' into the database together with k when the context submits.
        DB.MSG_UDALOSTs.InsertOnSubmit(k)

        Dim o As MSG_ODBER
        ' Loops over all subscriptions, including those marked DELETED, because the source's
        ' DELETED flags are not read here.
        For Each z In m.MSG_ODBERs
            o = New MSG_ODBER
            o.UZIVATEL = z.UZIVATEL
            o.SEVERITY = z.SEVERITY
            k.MSG_ODBERs.Add(o)
        Next

        Dim i As MSG_INVOLVE
        For Each z In m.MSG_INVOLVEs
            i = New MSG_INVOLVE
            i.ENTITA = z.ENTITA
            i.ENTITA_ID = z.ENTITA_ID
            k.MSG_INVOLVEs.Add(i)
        Next

        ' Called on the source instance with the same context in which k was queued.
        SaveToDB(DB, True, False)

        ' ID is a database identity with AutoSync.OnInsert, so k.ID holds the generated value only
        ' after the insert has gone through, and 0 before then.
        Return k.ID
    End Function

    Public Overrides Function ToString() As String
        Try
            ' {1:g} prints the event time as short date plus short time in the current culture.
            Return String.Format("Událost - Předmět={0}, Datum={1:g}, Závažnost={2}", Me.PREDMET, Me.DATUM_UDALOSTI, Me.ZAVAZNOST)
        Catch ex As Exception
            ' If formatting fails, the type name is returned, so the exception does not reach the
            ' caller.
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' A partial-method hook that LINQ to SQL calls for each tracked change during submit. It
    ''' checks only inserts and updates, and only when validuj is set.
    ''' </summary>
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
            ValidujDleAnotaci()

            ' Severity below 1 is corrected, not reported; for example, 0 or -3 both become 1
            ' through the setter.
            If Me.ZAVAZNOST < 1 Then Me.ZAVAZNOST = 1
            ' Uses JeOdber, so only subscriptions that are not marked DELETED count toward the
            ' required one.
            If Me.JeOdber = False Then PridejValidacniChybu("Událost musí odebírat alespoň jeden uživatel.", "")

            ' Runs last, so it sees errors added by both the annotation check and the subscriber
            ' check.
            VyhodChyby()
        End If
    End Sub
    ''' <summary>
    ''' Defaults for every new instance, including copies made by VytvorKopii, which overwrite most
    ''' of them afterwards.
    ''' </summary>
    Private Sub OnCreated()
        PREDMET = "Předmět události"
        BODY = "(doplňte text)"
        SKUPINA1 = ""
        SKUPINA2 = ""
        Dim ted As Date = Now
        DATUM_VYTVORENI = ted
        ' Removes whole seconds but keeps fractions; for example, 14:32:47.250 becomes
        ' 14:32:00.250.
        DATUM_UDALOSTI = ted.AddSeconds(-ted.Second)
        ZAVAZNOST = 1
        ORIGIN = False
        ' The creator becomes the originator, so IsOriginatorLogin is True for the user who
        ' created the row.
        ORIGINATOR = UserName()
    End Sub

    Public Sub New()
        MyBase.New()
        Me._DOKUMENTYUDALOSTs = New System.Data.Linq.EntitySet(Of DOKUMENTYUDALOST)(AddressOf Me.attach_DOKUMENTYUDALOSTs, AddressOf Me.detach_DOKUMENTYUDALOSTs)
        Me._MSG_INVOLVEs = New System.Data.Linq.EntitySet(Of MSG_INVOLVE)(AddressOf Me.attach_MSG_INVOLVEs, AddressOf Me.detach_MSG_INVOLVEs)
        ' The sets must exist before OnCreated runs and before any child is added, because their
        ' callbacks set each child's back-reference.
        Me._MSG_ODBERs = New System.Data.Linq.EntitySet(Of MSG_ODBER)(AddressOf Me.attach_MSG_ODBERs, AddressOf Me.detach_MSG_ODBERs)
        OnCreated()
    End Sub

    ''' <summary>
    ''' Every column uses UpdateCheck.Never, so updates do not compare original values and the later
    ''' write wins.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Each setter compares first, so assigning an unchanged value raises no events and
            ' does not mark the row as modified.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_VYTVORENI", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DATUM_VYTVORENI() As Date
        Get
            Return Me._DATUM_VYTVORENI
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUM_VYTVORENI = value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUM_VYTVORENI = value
                Me.SendPropertyChanged("DATUM_VYTVORENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM_UDALOSTI", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DATUM_UDALOSTI() As Date
        Get
            Return Me._DATUM_UDALOSTI
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUM_UDALOSTI = value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUM_UDALOSTI = value
                Me.SendPropertyChanged("DATUM_UDALOSTI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ZAVAZNOST() As Integer
        Get
            Return Me._ZAVAZNOST
        End Get
        Set(ByVal value As Integer)
            If ((Me._ZAVAZNOST = value) = False) Then
                Me.SendPropertyChanging()
                Me._ZAVAZNOST = value
                Me.SendPropertyChanged("ZAVAZNOST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable VarChar(50); OnCreated starts both group columns as empty strings instead of
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so changing to or from
            ' Nothing is still detected.
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA1 = value
                Me.SendPropertyChanged("SKUPINA1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA2 = value
                Me.SendPropertyChanged("SKUPINA2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ORIGIN() As Boolean
        Get
            Return Me._ORIGIN
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ORIGIN = value) = False) Then
                Me.SendPropertyChanging()
                Me._ORIGIN = value
                Me.SendPropertyChanged("ORIGIN")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(255), the limit that makes VytvorKopii cut the subject to 247 characters before
    ''' appending its suffix.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDMET", DbType:="VarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PREDMET() As String
        Get
            Return Me._PREDMET
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PREDMET, value) = False) Then
                Me.SendPropertyChanging()
                Me._PREDMET = value
                Me.SendPropertyChanged("PREDMET")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText has no length cap here, so BODY is copied whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY", DbType:="NText NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property BODY() As String
        Get
            Return Me._BODY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BODY, value) = False) Then
                Me.SendPropertyChanging()
                Me._BODY = value
                Me.SendPropertyChanged("BODY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A soft-delete flag; OnCreated does not set it, so new rows start with the Boolean default
    ''' False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DELETED", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DELETED() As Boolean
        Get
            Return Me._DELETED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._DELETED = value) = False) Then
                Me.SendPropertyChanging()
                Me._DELETED = value
                Me.SendPropertyChanged("DELETED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ORIGINATOR, value) = False) Then
                Me.SendPropertyChanging()
                Me._ORIGINATOR = value
                Me.SendPropertyChanged("ORIGINATOR")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NO ACTION means the database refuses to delete an event that still has child rows pointing
    ''' at it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYUDALOST_UDALOST", Storage:="_DOKUMENTYUDALOSTs", ThisKey:="ID", OtherKey:="UDALOST", DeleteRule:="NO ACTION")>
    Public Property DOKUMENTYUDALOSTs() As System.Data.Linq.EntitySet(Of DOKUMENTYUDALOST)
        Get
            Return Me._DOKUMENTYUDALOSTs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of DOKUMENTYUDALOST))
            ' Assign replaces the contents of the existing set, so the attach/detach callbacks
            ' wired in the constructor stay in place.
            Me._DOKUMENTYUDALOSTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_MSG_INVOLVE_UDALOST", Storage:="_MSG_INVOLVEs", ThisKey:="ID", OtherKey:="UDALOST", DeleteRule:="NO ACTION")>
    Public Property MSG_INVOLVEs() As System.Data.Linq.EntitySet(Of MSG_INVOLVE)
        Get
            Return Me._MSG_INVOLVEs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of MSG_INVOLVE))
            Me._MSG_INVOLVEs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_MSG_ODBER_UDALOST", Storage:="_MSG_ODBERs", ThisKey:="ID", OtherKey:="UDALOST", DeleteRule:="NO ACTION")>
    Public Property MSG_ODBERs() As System.Data.Linq.EntitySet(Of MSG_ODBER)
        Get
            Return Me._MSG_ODBERs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of MSG_ODBER))
            Me._MSG_ODBERs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' Checks the event's backing field, so nothing is raised and no args are used when there
        ' is no subscriber.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' Unlike PropertyChanging, this creates fresh args carrying the real property name on
            ' every change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_DOKUMENTYUDALOSTs(ByVal entity As DOKUMENTYUDALOST)
        ' Announces a change on this row before the child is relinked, so change tracking records
        ' the relationship edit.
        Me.SendPropertyChanging()
        entity.MSG_UDALOST = Me
    End Sub

    Private Sub detach_DOKUMENTYUDALOSTs(ByVal entity As DOKUMENTYUDALOST)
        Me.SendPropertyChanging()
        ' Clears the child's reference when it is removed from the set; this does not delete the
        ' child row.
        entity.MSG_UDALOST = Nothing
    End Sub

    Private Sub attach_MSG_INVOLVEs(ByVal entity As MSG_INVOLVE)
        Me.SendPropertyChanging()
        ' Same linking pattern as for documents, applied to involved entities.
        entity.MSG_UDALOST = Me
    End Sub

    Private Sub detach_MSG_INVOLVEs(ByVal entity As MSG_INVOLVE)
        Me.SendPropertyChanging()
        entity.MSG_UDALOST = Nothing
    End Sub

    Private Sub attach_MSG_ODBERs(ByVal entity As MSG_ODBER)
        Me.SendPropertyChanging()
        ' Used by VytvorKopii when it adds copied subscriptions to k's set.
        entity.MSG_UDALOST = Me
    End Sub

    Private Sub detach_MSG_ODBERs(ByVal entity As MSG_ODBER)
        Me.SendPropertyChanging()
        ' Removing a subscription from the set only unlinks it; JeOdber looks at DELETED on the
        ' rows that stay linked.
        entity.MSG_UDALOST = Nothing
    End Sub

End Class
