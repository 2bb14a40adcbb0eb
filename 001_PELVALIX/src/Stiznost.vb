' Maps the dbo.STIZNOST table to a LINQ to SQL entity that tracks its own changes. Each column
' setter raises PropertyChanging before storing a new value and PropertyChanged after, so a
' DataContext can detect edits. Three foreign-key columns (OKRSEK, STIZNOSTPRIJAL, VYRIZUJE) each
' pair with an EntityRef association whose setter keeps the key and the other side's collection in
' step. On insert or update, OnValidate trims both dates to midnight and then runs the
' BaseBusiness checks. The constructor sets up the EntityRefs and then applies defaults through
' OnCreated.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType(Metadata.STIZNOST))>
<Table(Name:="dbo.STIZNOST")>
Partial Public Class STIZNOST
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared, read-only-in-practice args object with an empty property name is reused for
    ''' every PropertyChanging event, so no per-change allocation is made.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _DATUMSTIZNOSTI As System.Nullable(Of Date)

    Private _STEZOVATEL As String

    Private _POPISSTIZNOSTI As String

    Private _VYRIZUJE As System.Nullable(Of Integer)

    Private _DATUMVYRIZENI As System.Nullable(Of Date)

    Private _POPISVYRIZENI As String

    Private _ZPUSOBOBEZNAMENISTEZOVATELE As String

    Private _OPATRENI As String

    Private _STIZNOSTPRIJAL As System.Nullable(Of Integer)

    Private _OKRSEK As System.Nullable(Of Integer)

    Private _TYP As Integer

    Private _OKRSEKOKRSEK As EntityRef(Of OKRSEK)

    Private _PRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _VYRIZUJEPRACOVNIK As EntityRef(Of PRACOVNIK)

    ''' <summary>
    ''' Builds a readable label that includes the complaint type's text. If getting the context or
    ''' the dictionary fails, or TYP has no entry in it (for example TYP = 5 when only 1 to 4
    ''' exist), the lookup throws and the bare type name is returned instead.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Dim typy As Dictionary(Of Integer, String) = CreateStiznostiTypyDictionary(GetContext(False), False)
            Return $"Stížnost - Stěžovatel={STEZOVATEL}, Datum={DATUMSTIZNOSTI:d}, Typ={typy(TYP)}"
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL calls a method with this name and signature during SubmitChanges. Checks run
    ''' only for inserts and updates, and only when validuj is set.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete)) Then
            If Me.validuj Then
                ' Dates are cut to midnight before validation, so 14:30 on a given day is stored
                ' as 00:00 on that day. Assigning through the property raises change events only
                ' when a time part is actually removed.
                If Me.DATUMSTIZNOSTI.HasValue Then Me.DATUMSTIZNOSTI = Me.DATUMSTIZNOSTI.Value.Date
                If Me.DATUMVYRIZENI.HasValue Then Me.DATUMVYRIZENI = Me.DATUMVYRIZENI.Value.Date

                ' Order matters: the annotation checks run first, then VyhodChyby, which is called
                ' after all checks have run.
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Defaults for a new record: today's date with no time part, TYP 1, and empty strings for the
    ''' NOT NULL text columns. STEZOVATEL is left Nothing, so it must be set before saving.
    ''' </summary>
    Private Sub OnCreated()
        Me.DATUMSTIZNOSTI = Today
        Me.POPISSTIZNOSTI = ""
        Me.TYP = 1
        Me.POPISVYRIZENI = ""
        Me.OPATRENI = ""
        Me.ZPUSOBOBEZNAMENISTEZOVATELE = ""
    End Sub

    ''' <summary>
    ''' The EntityRefs must exist before OnCreated runs and before any association setter is used,
    ''' because those setters read HasLoadedOrAssignedValue and Entity.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._OKRSEKOKRSEK = New EntityRef(Of OKRSEK)
        Me._PRACOVNIK = New EntityRef(Of PRACOVNIK)
        Me._VYRIZUJEPRACOVNIK = New EntityRef(Of PRACOVNIK)
        OnCreated
    End Sub

    ''' <summary>
    ''' The database generates the identity value, and AutoSync.OnInsert copies it back into _ID
    ''' after the insert. UpdateCheck.Never here and on every column keeps all columns out of
    ''' optimistic-concurrency checks on update.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUMSTIZNOSTI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMSTIZNOSTI() As System.Nullable(Of Date)
        Get
            Return Me._DATUMSTIZNOSTI
        End Get
        Set
            If (Me._DATUMSTIZNOSTI.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DATUMSTIZNOSTI = value
                Me.SendPropertyChanged("DATUMSTIZNOSTI")
            End If
        End Set
    End Property

    <Column(Storage:="_STEZOVATEL", DbType:="VarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
    Public Property STEZOVATEL() As String
        Get
            Return Me._STEZOVATEL
        End Get
        Set
            If (String.Equals(Me._STEZOVATEL, value) = false) Then
                Me.SendPropertyChanging
                Me._STEZOVATEL = value
                Me.SendPropertyChanged("STEZOVATEL")
            End If
        End Set
    End Property

    <Column(Storage:="_POPISSTIZNOSTI", DbType:="VarChar(1000) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
    Public Property POPISSTIZNOSTI() As String
        Get
            Return Me._POPISSTIZNOSTI
        End Get
        Set
            If (String.Equals(Me._POPISSTIZNOSTI, value) = false) Then
                Me.SendPropertyChanging
                Me._POPISSTIZNOSTI = value
                Me.SendPropertyChanged("POPISSTIZNOSTI")
            End If
        End Set
    End Property

    <Column(Storage:="_VYRIZUJE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYRIZUJE() As System.Nullable(Of Integer)
        Get
            Return Me._VYRIZUJE
        End Get
        Set
            If (Me._VYRIZUJE.Equals(value) = false) Then
                ' A raw key cannot be changed once the VYRIZUJEPRACOVNIK reference has been loaded
                ' or assigned, because the two would disagree. In that state, change the person
                ' through VYRIZUJEPRACOVNIK instead.
                If Me._VYRIZUJEPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._VYRIZUJE = value
                Me.SendPropertyChanged("VYRIZUJE")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUMVYRIZENI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMVYRIZENI() As System.Nullable(Of Date)
        Get
            Return Me._DATUMVYRIZENI
        End Get
        Set
            If (Me._DATUMVYRIZENI.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DATUMVYRIZENI = value
                Me.SendPropertyChanged("DATUMVYRIZENI")
            End If
        End Set
    End Property

    <Column(Storage:="_POPISVYRIZENI", DbType:="VarChar(1000) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
    Public Property POPISVYRIZENI() As String
        Get
            Return Me._POPISVYRIZENI
        End Get
        Set
            If (String.Equals(Me._POPISVYRIZENI, value) = false) Then
                Me.SendPropertyChanging
                Me._POPISVYRIZENI = value
                Me.SendPropertyChanged("POPISVYRIZENI")
            End If
        End Set
    End Property

    <Column(Storage:="_ZPUSOBOBEZNAMENISTEZOVATELE", DbType:="VarChar(128) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
    Public Property ZPUSOBOBEZNAMENISTEZOVATELE() As String
        Get
            Return Me._ZPUSOBOBEZNAMENISTEZOVATELE
        End Get
        Set
            If (String.Equals(Me._ZPUSOBOBEZNAMENISTEZOVATELE, value) = false) Then
                Me.SendPropertyChanging
                Me._ZPUSOBOBEZNAMENISTEZOVATELE = value
                Me.SendPropertyChanged("ZPUSOBOBEZNAMENISTEZOVATELE")
            End If
        End Set
    End Property

    <Column(Storage:="_OPATRENI", DbType:="VarChar(1000) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
    Public Property OPATRENI() As String
        Get
            Return Me._OPATRENI
        End Get
        Set
            If (String.Equals(Me._OPATRENI, value) = false) Then
                Me.SendPropertyChanging
                Me._OPATRENI = value
                Me.SendPropertyChanged("OPATRENI")
            End If
        End Set
    End Property

    <Column(Storage:="_STIZNOSTPRIJAL", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property STIZNOSTPRIJAL() As System.Nullable(Of Integer)
        Get
            Return Me._STIZNOSTPRIJAL
        End Get
        Set
            If (Me._STIZNOSTPRIJAL.Equals(value) = false) Then
                ' The same guard applies to STIZNOSTPRIJAL: once PRACOVNIK is loaded or assigned,
                ' change the person through PRACOVNIK.
                If Me._PRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._STIZNOSTPRIJAL = value
                Me.SendPropertyChanged("STIZNOSTPRIJAL")
            End If
        End Set
    End Property

    <Column(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKRSEK() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = false) Then
                ' The same guard applies to OKRSEK: once OKRSEKOKRSEK is loaded or assigned,
                ' change the district through OKRSEKOKRSEK.
                If Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property

    <Column(Storage:="_TYP", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property TYP() As Integer
        Get
            Return Me._TYP
        End Get
        Set
            If (Me._TYP <> value) Then
                Me.SendPropertyChanging
                Me._TYP = value
                Me.SendPropertyChanged("TYP")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_STIZNOST_OKRSEK", Storage:="_OKRSEKOKRSEK", ThisKey:="OKRSEK", OtherKey:="ID", IsForeignKey:=true)>
    Public Property OKRSEKOKRSEK() As OKRSEK
        Get
            Return Me._OKRSEKOKRSEK.Entity
        End Get
        Set
            Dim previousValue As OKRSEK = Me._OKRSEKOKRSEK.Entity
            ' The setter also runs when nothing has been loaded or assigned yet, even if the value
            ' looks equal. That way, assigning Nothing to an unloaded reference still marks it as
            ' assigned and clears the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before this object is removed from the old
                    ' district's collection, so the reference is already empty while that
                    ' collection is updated.
                    Me._OKRSEKOKRSEK.Entity = Nothing
                    previousValue.STIZNOSTs.Remove(Me)
                End If
                Me._OKRSEKOKRSEK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.STIZNOSTs.Add(Me)
                    ' The key is written to the backing field rather than through the OKRSEK
                    ' property. That property would throw here, because the reference now holds a
                    ' value. Assigning a district with ID 12 sets _OKRSEK to 12, and only
                    ' "OKRSEKOKRSEK" is announced as changed.
                    Me._OKRSEK = value.ID
                Else
                    Me._OKRSEK = Nothing
                End If
                Me.SendPropertyChanged("OKRSEKOKRSEK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links the employee in STIZNOSTPRIJAL. The steps mirror OKRSEKOKRSEK, and this object joins
    ''' or leaves that employee's STIZNOSTs collection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_STIZNOST_STIZNOSTPRIJAL_PRACOVNIK", Storage:="_PRACOVNIK", ThisKey:="STIZNOSTPRIJAL", OtherKey:="ID", IsForeignKey:=true)>
    Public Property PRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIK.Entity
        End Get
        Set
            Dim previousValue As PRACOVNIK = Me._PRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._PRACOVNIK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIK.Entity = Nothing
                    previousValue.STIZNOSTs.Remove(Me)
                End If
                Me._PRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.STIZNOSTs.Add(Me)
                    ' The key is set through the backing field, so no STIZNOSTPRIJAL change event
                    ' is raised. Assigning an employee with ID 7 stores 7, and assigning Nothing
                    ' stores Nothing.
                    Me._STIZNOSTPRIJAL = value.ID
                Else
                    Me._STIZNOSTPRIJAL = Nothing
                End If
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The second link to PRACOVNIK, through the VYRIZUJE column. It uses the separate
    ''' STIZNOST_VYRIZUJE_PRACOVNIKs collection, so one employee can appear on both sides without
    ''' the two lists mixing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_STIZNOST_VYRIZUJE_PRACOVNIK", Storage:="_VYRIZUJEPRACOVNIK", ThisKey:="VYRIZUJE", OtherKey:="ID", IsForeignKey:=true)>
    Public Property VYRIZUJEPRACOVNIK() As PRACOVNIK
        Get
            Return Me._VYRIZUJEPRACOVNIK.Entity
        End Get
        Set
            Dim previousValue As PRACOVNIK = Me._VYRIZUJEPRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._VYRIZUJEPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._VYRIZUJEPRACOVNIK.Entity = Nothing
                    previousValue.STIZNOST_VYRIZUJE_PRACOVNIKs.Remove(Me)
                End If
                Me._VYRIZUJEPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.STIZNOST_VYRIZUJE_PRACOVNIKs.Add(Me)
                    ' The key is set through the backing field, because the VYRIZUJE setter would
                    ' throw once this reference has a value.
                    Me._VYRIZUJE = value.ID
                Else
                    Me._VYRIZUJE = Nothing
                End If
                Me.SendPropertyChanged("VYRIZUJEPRACOVNIK")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every property setter calls this before changing its backing field. That order lets the
    ''' change tracker record the original state first.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called after the field is updated, with the property's name. The association setters pass
    ''' the association name, not the key column name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
