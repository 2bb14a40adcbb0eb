' Maps two SQL Server tables of stored documents to LINQ to SQL entity classes that share one
' column set: a binary payload with its size, several text columns, an optional insert timestamp,
' a bit flag, and an integer foreign key to a parent row. Each property setter first compares the
' old and new values. Only on a real change does it raise PropertyChanging before writing the
' field and PropertyChanged after, so the DataContext change tracker and any bound UI learn of
' edits. The foreign key integer and its association property are kept in step, and once the
' association holds a parent the key can only change through it. Before SubmitChanges writes an
' insert or update, OnValidate calls the inherited ValidujDleAnotaci and then VyhodChyby when the
' inherited validuj flag is true.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<MetadataType(GetType(Metadata.DOKUMENTYUDALOST))> _
<Table(Name:="dbo.DOKUMENTYUDALOST")> _
Partial Public Class DOKUMENTYUDALOST
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

#Region " Properties "
    ''' <summary>
    ''' Identity key generated by the database on insert; AutoSync.OnInsert copies it back into this
    ''' field after SubmitChanges, so it stays 0 on an object not yet inserted. Every column of this
    ''' class uses UpdateCheck.Never, so updates and deletes do not compare original values and no
    ''' optimistic concurrency conflict is raised.
    ''' </summary>
    Private _ID As Integer
    <Column(AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, IsPrimaryKey:=True, Storage:="_ID", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Notification and assignment happen only when the value differs; assigning the
            ' current value raises no events, so the change tracker does not see it as an edit.
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw foreign key column; it mirrors MSG_UDALOST.ID and is written directly by that
    ''' association's setter.
    ''' </summary>
    Private _UDALOST As Integer
    <Column(DbType:="Int NOT NULL", Storage:="_UDALOST", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UDALOST() As Integer
        Get
            Return Me._UDALOST
        End Get
        Set(ByVal value As Integer)
            If Me._UDALOST <> value Then
                ' Once the EntityRef holds a loaded or assigned parent, changing only the number
                ' would contradict the attached entity, so this throws and the parent must be
                ' changed through MSG_UDALOST. Example: after MSG_UDALOST is set to a parent with
                ' ID 7, setting UDALOST to 8 throws, while setting it to 7 does nothing because
                ' the comparison above fails first.
                If Me._MSG_UDALOST.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UDALOST = value
                Me.SendPropertyChanged("UDALOST")
            End If
        End Set
    End Property

    Private _POPIS As String
    ''' <summary>
    ''' NVarChar(260) NOT NULL, so SQL Server rejects Nothing or longer text when the change is
    ''' submitted.
    ''' </summary>
    <Column(CanBeNull:=False, DbType:="NVarChar(260) NOT NULL", Storage:="_POPIS", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive and accepts Nothing on either side, so
            ' "a" to "A" counts as a change and Nothing to Nothing does not.
            If String.Equals(Me._POPIS, value) = False Then
                Me.SendPropertyChanging()
                Me._POPIS = value
                Me.SendPropertyChanged("POPIS")
            End If
        End Set
    End Property

    Private _SOUBOR As String
    <Column(CanBeNull:=False, DbType:="NVarChar(260) NOT NULL", Storage:="_SOUBOR", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SOUBOR() As String
        Get
            Return Me._SOUBOR
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._SOUBOR, value) = False Then
                Me.SendPropertyChanging()
                Me._SOUBOR = value
                Me.SendPropertyChanged("SOUBOR")
            End If
        End Set
    End Property

    Private _VELIKOST As Long
    <Column(DbType:="BigInt NOT NULL", Storage:="_VELIKOST", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VELIKOST() As Long
        Get
            Return Me._VELIKOST
        End Get
        Set(ByVal value As Long)
            If Me._VELIKOST <> value Then
                Me.SendPropertyChanging()
                Me._VELIKOST = value
                Me.SendPropertyChanged("VELIKOST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds the whole payload as VarBinary(MAX); the column is not delay-loaded, so each query
    ''' that materialises this entity also transfers the full binary content.
    ''' </summary>
    Private _DOKUMENT As System.Data.Linq.Binary
    <Column(CanBeNull:=False, DbType:="VarBinary(MAX) NOT NULL", Storage:="_DOKUMENT", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DOKUMENT() As System.Data.Linq.Binary
        Get
            Return Me._DOKUMENT
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Object.Equals accepts Nothing on either side before comparing, so clearing or first
            ' setting the payload counts as a change.
            If System.Object.Equals(Me._DOKUMENT, value) = False Then
                Me.SendPropertyChanging()
                Me._DOKUMENT = value
                Me.SendPropertyChanged("DOKUMENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only nullable column of this class; Nothing is stored as SQL NULL and prints as empty text
    ''' in ToString.
    ''' </summary>
    Private _VLOZENO? As DateTime
    <Column(DbType:="DateTime", Storage:="_VLOZENO", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VLOZENO() As DateTime?
        Get
            Return Me._VLOZENO
        End Get
        Set(ByVal value As DateTime?)
            ' Nullable Equals treats two Nothing values as equal and otherwise compares the dates,
            ' so switching between Nothing and a date counts as a change.
            If Me._VLOZENO.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._VLOZENO = value
                Me.SendPropertyChanged("VLOZENO")
            End If
        End Set
    End Property

    Private _ORIGINALPC As String
    <Column(CanBeNull:=False, DbType:="NVarChar(30) NOT NULL", Storage:="_ORIGINALPC", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORIGINALPC() As String
        Get
            Return Me._ORIGINALPC
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ORIGINALPC, value) = False Then
                Me.SendPropertyChanging()
                Me._ORIGINALPC = value
                Me.SendPropertyChanged("ORIGINALPC")
            End If
        End Set
    End Property

    Private _ORIGINALURL As String
    <Column(CanBeNull:=False, DbType:="NVarChar(260) NOT NULL", Storage:="_ORIGINALURL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORIGINALURL() As String
        Get
            Return Me._ORIGINALURL
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ORIGINALURL, value) = False Then
                Me.SendPropertyChanging()
                Me._ORIGINALURL = value
                Me.SendPropertyChanged("ORIGINALURL")
            End If
        End Set
    End Property

    Private _MD5HASH As String
    <Column(CanBeNull:=False, DbType:="NVarChar(32) NOT NULL", Storage:="_MD5HASH", UpdateCheck:=UpdateCheck.Never)> _
    Public Property MD5HASH() As String
        Get
            Return Me._MD5HASH
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._MD5HASH, value) = False Then
                Me.SendPropertyChanging()
                Me._MD5HASH = value
                Me.SendPropertyChanged("MD5HASH")
            End If
        End Set
    End Property

    Private _S3 As Boolean
    <Column(DbType:="Bit NOT NULL", Storage:="_S3", UpdateCheck:=UpdateCheck.Never)> _
    Public Property S3() As Boolean
        Get
            Return Me._S3
        End Get
        Set(ByVal value As Boolean)
            If Me._S3 <> value Then
                Me.SendPropertyChanging()
                Me._S3 = value
                Me.SendPropertyChanged("S3")
            End If
        End Set
    End Property

    Private _ETAG As String
    <Column(CanBeNull:=False, DbType:="NVarChar(48) NOT NULL", Storage:="_ETAG", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ETAG() As String
        Get
            Return Me._ETAG
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ETAG, value) = False Then
                Me.SendPropertyChanging()
                Me._ETAG = value
                Me.SendPropertyChanged("ETAG")
            End If
        End Set
    End Property

#End Region
#Region " Foreign Keys "
    ''' <summary>
    ''' Holds the parent entity for the association; HasLoadedOrAssignedValue becomes True once the
    ''' parent has been loaded or any value, including Nothing, has been assigned.
    ''' </summary>
    Private _MSG_UDALOST As EntityRef(Of MSG_UDALOST) = New EntityRef(Of MSG_UDALOST)()
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYUDALOST_UDALOST", Storage:="_MSG_UDALOST", ThisKey:="UDALOST", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property MSG_UDALOST() As MSG_UDALOST
        Get
            ' Reading this may query the database for the parent row if it has not been loaded
            ' yet.
            Return Me._MSG_UDALOST.Entity
        End Get
        Set(ByVal value As MSG_UDALOST)
            ' The current parent is read first so it can be detached from its collection below;
            ' this read can itself trigger the load.
            Dim previousValue = Me._MSG_UDALOST.Entity
            ' The second condition lets a first assignment through even when it equals the current
            ' value, so assigning Nothing to a fresh object still marks the reference as assigned
            ' and sets the key to 0.
            If System.Object.Equals(previousValue, value) = False OrElse Me._MSG_UDALOST.HasLoadedOrAssignedValue = False Then
                Me.SendPropertyChanging()
                If (previousValue IsNot Nothing) Then
                    ' The reference is cleared before Remove, so during the removal this object no
                    ' longer points at the old parent.
                    Me._MSG_UDALOST.Entity = Nothing
                    previousValue.DOKUMENTYUDALOSTs.Remove(Me)
                End If
                Me._MSG_UDALOST.Entity = value
                If (value IsNot Nothing) Then
                    ' Adding to the new parent's collection keeps both sides of the association
                    ' consistent in memory before anything is submitted.
                    value.DOKUMENTYUDALOSTs.Add(Me)
                    ' The key goes straight into the backing field because the UDALOST setter
                    ' would now throw, since the EntityRef has an assigned value. Example:
                    ' assigning a parent with ID 42 leaves _UDALOST at 42 and this object in that
                    ' parent's DOKUMENTYUDALOSTs.
                    Me._UDALOST = value.ID
                Else
                    ' With no parent, the key falls back to 0.
                    Me._UDALOST = 0
                End If
                ' Only the association name is announced; the key change above raises no separate
                ' "UDALOST" PropertyChanged.
                Me.SendPropertyChanged("MSG_UDALOST")
            End If
        End Set
    End Property

#End Region

#Region " Extensibility Methods "
    ''' <summary>
    ''' Depends on ID being 0 before insert; after SubmitChanges, AutoSync writes the generated
    ''' value back, and this turns False.
    ''' </summary>
    Public ReadOnly Property IsNew() As Boolean
        Get
            Return 0 = ID
        End Get
    End Property

    ''' <summary>
    ''' When a parent is attached, the parent's PREDMET is shown; otherwise the raw key is used.
    ''' VELIKOST is printed unchanged with N0 grouping, and VLOZENO uses the current culture's short
    ''' date, with Nothing giving empty text. Example: POPIS "x", no parent, UDALOST 5, VLOZENO
    ''' Nothing and VELIKOST 2048 give "Dokument události - x, Událost=5, Vloženo=, Velikost=2,048
    ''' kB" under en-US formatting.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            If MSG_UDALOST IsNot Nothing Then
                Return String.Format("Dokument události - {0}, Událost={1}, Vloženo={2:d}, Velikost={3:N0} kB", POPIS, MSG_UDALOST.PREDMET, VLOZENO, VELIKOST)
            Else
                Return String.Format("Dokument události - {0}, Událost={1}, Vloženo={2:d}, Velikost={3:N0} kB", POPIS, UDALOST, VLOZENO, VELIKOST)
            End If
        Catch ex As System.Exception
            Return Me.GetType.Name()
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL calls a method with this name and a ChangeAction parameter on each changed
    ''' entity during SubmitChanges. None and Delete are skipped, so only Insert and Update are
    ''' checked, and only while validuj is true. Any exception thrown here propagates out of
    ''' SubmitChanges.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If (Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete))) AndAlso (validuj) Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

#End Region

#Region " Change Notification "
    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every change, so
    ''' listeners learn only that some property is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before the field is written, so handlers still observe the old values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Raised after the field is written, with a fresh args object carrying the changed property's
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
#End Region

End Class


<MetadataType(GetType(Metadata.DOKUMENTYKLIENT))> _
<Table(Name:="dbo.DOKUMENTYKLIENT")> _
Partial Public Class DOKUMENTYKLIENT
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Identity key with the same insert behaviour as in DOKUMENTYUDALOST; this class repeats that
    ''' column layout but with KLIENT as its parent, and all its columns also use UpdateCheck.Never.
    ''' </summary>
    Private _ID As Integer
    <Column(AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=True, IsPrimaryKey:=True, Storage:="_ID", UpdateCheck:=UpdateCheck.Never)> _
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

    ''' <summary>
    ''' Raw foreign key column; it mirrors KLIENTKLIENT.ID and is written directly by that
    ''' association's setter.
    ''' </summary>
    Private _KLIENT As Integer
    <Column(DbType:="Int NOT NULL", Storage:="_KLIENT", UpdateCheck:=UpdateCheck.Never)> _
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(ByVal value As Integer)
            If Me._KLIENT <> value Then
                ' Throws once a KLIENT entity is loaded or assigned. Example: with a parent whose
                ' ID is 3 attached, setting KLIENT to 4 throws, and the change must go through
                ' KLIENTKLIENT.
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    Private _POPIS As String
    <Column(CanBeNull:=False, DbType:="NVarChar(260) NOT NULL", Storage:="_POPIS", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._POPIS, value) = False Then
                Me.SendPropertyChanging()
                Me._POPIS = value
                Me.SendPropertyChanged("POPIS")
            End If
        End Set
    End Property

    Private _SOUBOR As String
    <Column(CanBeNull:=False, DbType:="NVarChar(260) NOT NULL", Storage:="_SOUBOR", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SOUBOR() As String
        Get
            Return Me._SOUBOR
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._SOUBOR, value) = False Then
                Me.SendPropertyChanging()
                Me._SOUBOR = value
                Me.SendPropertyChanged("SOUBOR")
            End If
        End Set
    End Property

    Private _VELIKOST As Long
    <Column(DbType:="BigInt NOT NULL", Storage:="_VELIKOST", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VELIKOST() As Long
        Get
            Return Me._VELIKOST
        End Get
        Set(ByVal value As Long)
            If Me._VELIKOST <> value Then
                Me.SendPropertyChanging()
                Me._VELIKOST = value
                Me.SendPropertyChanged("VELIKOST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Full payload, loaded eagerly with the row like the payload column of the other class.
    ''' </summary>
    Private _DOKUMENT As System.Data.Linq.Binary
    <Column(CanBeNull:=False, DbType:="VarBinary(MAX) NOT NULL", Storage:="_DOKUMENT", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DOKUMENT() As System.Data.Linq.Binary
        Get
            Return Me._DOKUMENT
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If System.Object.Equals(Me._DOKUMENT, value) = False Then
                Me.SendPropertyChanging()
                Me._DOKUMENT = value
                Me.SendPropertyChanged("DOKUMENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only nullable column here; Nothing is stored as SQL NULL.
    ''' </summary>
    Private _VLOZENO? As DateTime
    <Column(DbType:="DateTime", Storage:="_VLOZENO", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VLOZENO() As DateTime?
        Get
            Return Me._VLOZENO
        End Get
        Set(ByVal value As DateTime?)
            If Me._VLOZENO.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._VLOZENO = value
                Me.SendPropertyChanged("VLOZENO")
            End If
        End Set
    End Property

    Private _ORIGINALPC As String
    <Column(CanBeNull:=False, DbType:="NVarChar(30) NOT NULL", Storage:="_ORIGINALPC", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORIGINALPC() As String
        Get
            Return Me._ORIGINALPC
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ORIGINALPC, value) = False Then
                Me.SendPropertyChanging()
                Me._ORIGINALPC = value
                Me.SendPropertyChanged("ORIGINALPC")
            End If
        End Set
    End Property

    Private _ORIGINALURL As String
    <Column(CanBeNull:=False, DbType:="NVarChar(260) NOT NULL", Storage:="_ORIGINALURL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORIGINALURL() As String
        Get
            Return Me._ORIGINALURL
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ORIGINALURL, value) = False Then
                Me.SendPropertyChanging()
                Me._ORIGINALURL = value
                Me.SendPropertyChanged("ORIGINALURL")
            End If
        End Set
    End Property

    Private _MD5HASH As String
    <Column(CanBeNull:=False, DbType:="NVarChar(32) NOT NULL", Storage:="_MD5HASH", UpdateCheck:=UpdateCheck.Never)> _
    Public Property MD5HASH() As String
        Get
            Return Me._MD5HASH
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._MD5HASH, value) = False Then
                Me.SendPropertyChanging()
                Me._MD5HASH = value
                Me.SendPropertyChanged("MD5HASH")
            End If
        End Set
    End Property

    Private _S3 As Boolean
    <Column(DbType:="Bit NOT NULL", Storage:="_S3", UpdateCheck:=UpdateCheck.Never)> _
    Public Property S3() As Boolean
        Get
            Return Me._S3
        End Get
        Set(ByVal value As Boolean)
            If Me._S3 <> value Then
                Me.SendPropertyChanging()
                Me._S3 = value
                Me.SendPropertyChanged("S3")
            End If
        End Set
    End Property

    Private _ETAG As String
    <Column(CanBeNull:=False, DbType:="NVarChar(48) NOT NULL", Storage:="_ETAG", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ETAG() As String
        Get
            Return Me._ETAG
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ETAG, value) = False Then
                Me.SendPropertyChanging()
                Me._ETAG = value
                Me.SendPropertyChanged("ETAG")
            End If
        End Set
    End Property

#Region " Foreign Keys "
    ''' <summary>
    ''' Parent reference for this class; it follows the same loaded-or-assigned rules as
    ''' _MSG_UDALOST.
    ''' </summary>
    Private _KLIENTKLIENT As EntityRef(Of KLIENT) = New EntityRef(Of KLIENT)()
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYKLIENT_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set(ByVal value As KLIENT)
            Dim previousValue = Me._KLIENTKLIENT.Entity
            ' Lets a first assignment through even when the value equals the unloaded current one,
            ' so the reference becomes marked as assigned.
            If System.Object.Equals(previousValue, value) = False OrElse Me._KLIENTKLIENT.HasLoadedOrAssignedValue = False Then
                Me.SendPropertyChanging()
                If (previousValue IsNot Nothing) Then
                    ' The old reference is cleared before removing this object from the old
                    ' parent's DOKUMENTYKLIENTs.
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.DOKUMENTYKLIENTs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If (value IsNot Nothing) Then
                    value.DOKUMENTYKLIENTs.Add(Me)
                    ' Written to the backing field because the KLIENT setter would throw now that
                    ' the reference is assigned. Example: a parent with ID 15 gives _KLIENT = 15.
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = 0
                End If
                ' Only "KLIENTKLIENT" is announced, although _KLIENT may also have changed.
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property

#End Region

#Region " Extensibility Methods "

    ''' <summary>
    ''' Uses the parent's PRAJM when a parent is attached, otherwise the numeric KLIENT key.
    ''' VELIKOST is shown with N0 grouping and no scaling, and VLOZENO as a short date, with Nothing
    ''' printing empty.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            If KLIENTKLIENT IsNot Nothing Then
                Return String.Format("Dokument klienta - {0}, Klient={1}, Vloženo={2:d}, Velikost={3:N0} kB", POPIS, KLIENTKLIENT.PRAJM, VLOZENO, VELIKOST)
            Else
                Return String.Format("Dokument klienta - {0}, Klient={1}, Vloženo={2:d}, Velikost={3:N0} kB", POPIS, KLIENT, VLOZENO, VELIKOST)
            End If
        Catch ex As System.Exception
            ' A failure while formatting or loading the parent yields just the type name instead
            ' of an exception.
            Return Me.GetType.Name()
        End Try
    End Function

    ''' <summary>
    ''' Runs during SubmitChanges and checks only Insert and Update, and only while validuj is true;
    ''' ValidujDleAnotaci is called before VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If (Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete))) AndAlso (validuj) Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

#End Region

#Region " Change Notification "
    ''' <summary>
    ''' One shared empty-name args instance is reused for every pending change of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    ''' <summary>
    ''' Receives the changed property's name; for the association it is "KLIENTKLIENT", never
    ''' "KLIENT".
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
#End Region

End Class
