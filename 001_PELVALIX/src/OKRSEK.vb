' Maps one row of the dbo.OKRSEK table for LINQ to SQL. It has nine scalar columns, a reference to
' a PRACOVNIK through the PRACOVNIK key, and five child collections whose rows point back through
' their OKRSEK column. A setter raises PropertyChanging, writes the field and raises
' PropertyChanged only when the new value differs, so the DataContext's change tracker and data
' binding see each real edit. The attach and detach callbacks and the reference setter keep both
' ends of each relationship in step. Before an insert or update, OnValidate passes checking to the
' inherited validation members.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OKRSEK"), MetadataType((GetType(Metadata.OKRSEK)))>
Partial Public Class OKRSEK
    Inherits BaseBusiness

    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise in this
    ''' class, so no arguments object is allocated per edit. Listeners therefore cannot tell from it
    ''' which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _CISLO As Nullable(Of System.Byte)

    Private _ID As Integer

    Private _NAZEV As String

    Private _POZNAMKA As String

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _ZASTUPCE As Nullable(Of Integer)

    Private _OSCISOD As Integer

    Private _OSCISDO As Integer

    Private _BARVA As Nullable(Of Integer)

    ''' <summary>
    ''' Holds child rows whose OKRSEK column equals this ID. The constructor creates it with
    ''' callbacks that fix up each child's back reference when the child is added or removed.
    ''' </summary>
    Private _KARIERAs As EntitySet(Of KARIERA)

    Private _KLIENTs As EntitySet(Of KLIENT)

    ''' <summary>
    ''' Holds the loaded or assigned PRACOVNIK for the PRACOVNIK key. Once it has a value, the
    ''' PRACOVNIK key property refuses direct changes.
    ''' </summary>
    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _PRACOVISTEs As EntitySet(Of PRACOVISTE)

    Private _STIZNOSTs As EntitySet(Of STIZNOST)

    Private _TEST_KLIENTs As EntitySet(Of TEST_KLIENT)

#Region "Extensibility Method Definitions"
    ''' <summary>
    ''' If building the text throws, this falls back to the runtime type name. A NAZEV of Nothing
    ''' yields just "Okrsek - " with nothing after it.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return $"Okrsek - {NAZEV}"
        Catch ex As Exception
            Return MyBase.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL finds this method by name and calls it during SubmitChanges with the pending
    ''' action. Validation runs only for inserts and updates, and only when the inherited validuj
    ''' flag is set; ValidujDleAnotaci runs before VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            If validuj Then
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs at the end of the constructor, after the collections exist. NAZEV goes from Nothing to
    ''' "", so its setter sees a change. OSCISOD and OSCISDO are already 0, so those two setters
    ''' raise no events.
    ''' </summary>
    Private Sub OnCreated()
        NAZEV = ""
        OSCISOD = 0
        OSCISDO = 0
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        ' The collections must be built before OnCreated or any property access, because their
        ' getters and Assign calls use these fields without a null check.
        _KARIERAs = New EntitySet(Of KARIERA)(AddressOf attach_KARIERAs, AddressOf detach_KARIERAs)
        _KLIENTs = New EntitySet(Of KLIENT)(AddressOf attach_KLIENTs, AddressOf detach_KLIENTs)
        _PRACOVNIKPRACOVNIK = Nothing
        _PRACOVISTEs = New EntitySet(Of PRACOVISTE)(AddressOf attach_PRACOVISTEs, AddressOf detach_PRACOVISTEs)
        _STIZNOSTs = New EntitySet(Of STIZNOST)(AddressOf attach_STIZNOSTs, AddressOf detach_STIZNOSTs)
        _TEST_KLIENTs = New EntitySet(Of TEST_KLIENT)(AddressOf attach_TEST_KLIENTs, AddressOf detach_TEST_KLIENTs)
        OnCreated()
    End Sub

    ''' <summary>
    ''' UpdateCheck.Never on this and every other column here keeps the values out of the
    ''' optimistic-concurrency check that LINQ to SQL adds to UPDATE statements.
    ''' </summary>
    <Column(Storage:="_CISLO", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property CISLO() As Nullable(Of System.Byte)
        Get
            Return Me._CISLO
        End Get
        Set
            ' Nullable Equals treats two empty values as equal, so setting Nothing over Nothing
            ' raises no events.
            If (Me._CISLO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CISLO = value
                Me.SendPropertyChanged("CISLO")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The database assigns this identity on insert, and AutoSync.OnInsert copies it back. A new
    ''' unsaved instance therefore keeps the default 0 until SubmitChanges, and child rows link to
    ''' this row by this value.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="NVarChar(25)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side. A change between Nothing
            ' and "" counts as a change; Nothing to Nothing does not.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If

        End Set
    End Property

    <Column(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If

        End Set
    End Property

    <Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = False) Then
                ' Once the PRACOVNIKPRACOVNIK reference has been loaded or assigned, the key can
                ' no longer be set directly, and this throws. Change the link through
                ' PRACOVNIKPRACOVNIK instead, which writes the key field itself.
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If

        End Set
    End Property

    ''' <summary>
    ''' A plain nullable column with no association in this class, so unlike PRACOVNIK it can be set
    ''' at any time.
    ''' </summary>
    <Column(Storage:="_ZASTUPCE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZASTUPCE() As Nullable(Of Integer)
        Get
            Return Me._ZASTUPCE
        End Get
        Set
            If (Me._ZASTUPCE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZASTUPCE = value
                Me.SendPropertyChanged("ZASTUPCE")
            End If

        End Set
    End Property

    ''' <summary>
    ''' OSCISOD and OSCISDO are NOT NULL integer columns, and OnCreated starts both at 0. No code in
    ''' this class checks one against the other.
    ''' </summary>
    <Column(Storage:="_OSCISOD", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property OSCISOD() As Integer
        Get
            Return Me._OSCISOD
        End Get
        Set
            If ((Me._OSCISOD = value) = False) Then
                Me.SendPropertyChanging()
                Me._OSCISOD = value
                Me.SendPropertyChanged("OSCISOD")
            End If

        End Set
    End Property

    <Column(Storage:="_OSCISDO", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property OSCISDO() As Integer
        Get
            Return Me._OSCISDO
        End Get
        Set
            If ((Me._OSCISDO = value) = False) Then
                Me.SendPropertyChanging()
                Me._OSCISDO = value
                Me.SendPropertyChanged("OSCISDO")
            End If

        End Set
    End Property

    <Column(Storage:="_BARVA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property BARVA() As Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set
            If (Me._BARVA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BARVA = value
                Me.SendPropertyChanged("BARVA")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Associates this row's ID with the OKRSEK column of KARIERA; the other four collections below
    ''' follow the same pattern for their tables. DeleteRule NO ACTION means deleting this row does
    ''' not cascade to its children.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KARIERA_OKRSEK", Storage:="_KARIERAs", ThisKey:="ID", OtherKey:="OKRSEK", DeleteRule:="NO ACTION")>
    Public Property KARIERAs() As EntitySet(Of KARIERA)
        Get
            Return Me._KARIERAs
        End Get
        Set
            ' Assign replaces the contents of the existing set rather than swapping the EntitySet
            ' instance. The attach and detach callbacks therefore stay wired for each entity added
            ' or removed.
            Me._KARIERAs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_OKRSEK", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="OKRSEK", DeleteRule:="NO ACTION")>
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set
            Me._KLIENTs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The reference side of this table's foreign key: ThisKey PRACOVNIK matches the ID of
    ''' PRACOVNIK. The setter keeps the key field, this reference and the other side's OKRSEKs
    ''' collection consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OKRSEK_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            ' The setter also proceeds when the values are equal but nothing has been loaded or
            ' assigned yet. So assigning Nothing to an untouched reference still marks it as
            ' assigned and clears the key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before this row is removed from the old PRACOVNIK's
                ' OKRSEKs. If that removal calls back into this setter with Nothing, it finds
                ' equal, already-assigned values and stops instead of recursing.
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.OKRSEKs.Remove(Me)
                End If

                ' The key field is written directly, bypassing the PRACOVNIK setter, which would
                ' throw now that the reference holds a value. Assigning a PRACOVNIK whose ID is 7
                ' leaves PRACOVNIK = 7; assigning Nothing leaves it empty.
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.OKRSEKs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = Nothing
                End If

                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PRACOVISTE_OKRSEK", Storage:="_PRACOVISTEs", ThisKey:="ID", OtherKey:="OKRSEK", DeleteRule:="NO ACTION")>
    Public Property PRACOVISTEs() As EntitySet(Of PRACOVISTE)
        Get
            Return Me._PRACOVISTEs
        End Get
        Set
            Me._PRACOVISTEs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_STIZNOST_OKRSEK", Storage:="_STIZNOSTs", ThisKey:="ID", OtherKey:="OKRSEK", DeleteRule:="NO ACTION")>
    Public Property STIZNOSTs() As EntitySet(Of STIZNOST)
        Get
            Return Me._STIZNOSTs
        End Get
        Set
            Me._STIZNOSTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_TEST_KLIENT_OKRSEK", Storage:="_TEST_KLIENTs", ThisKey:="ID", OtherKey:="OKRSEK", DeleteRule:="NO ACTION")>
    Public Property TEST_KLIENTs() As EntitySet(Of TEST_KLIENT)
        Get
            Return Me._TEST_KLIENTs
        End Get
        Set
            Me._TEST_KLIENTs.Assign(value)
        End Set
    End Property
    ''' <summary>
    ''' Visual Basic exposes the backing delegates of these events as PropertyChangingEvent and
    ''' PropertyChangedEvent, which the raise methods below test.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called before a field is overwritten, so a listener can still read the old value. With no
    ''' subscribers it does nothing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the changing event, this one creates fresh arguments carrying the property name, so
    ''' binding can refresh just that property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' Called by the KARIERAs set when an entity is added. Pointing the child's OKRSEKOKRSEK
    ''' reference at this row keeps the child's side in step with the collection; the other attach
    ''' methods do the same for their sets.
    ''' </summary>
    Private Sub attach_KARIERAs(ByVal entity As KARIERA)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Me
    End Sub

    ''' <summary>
    ''' Called when an entity leaves the set. Clearing the child's reference unlinks it from this
    ''' row; the matching detach methods below do the same for their sets.
    ''' </summary>
    Private Sub detach_KARIERAs(ByVal entity As KARIERA)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Nothing
    End Sub

    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Me
    End Sub

    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Nothing
    End Sub

    Private Sub attach_PRACOVISTEs(ByVal entity As PRACOVISTE)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Me
    End Sub

    Private Sub detach_PRACOVISTEs(ByVal entity As PRACOVISTE)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Nothing
    End Sub

    Private Sub attach_STIZNOSTs(ByVal entity As STIZNOST)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Me
    End Sub

    Private Sub detach_STIZNOSTs(ByVal entity As STIZNOST)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Nothing
    End Sub

    Private Sub attach_TEST_KLIENTs(ByVal entity As TEST_KLIENT)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Me
    End Sub

    Private Sub detach_TEST_KLIENTs(ByVal entity As TEST_KLIENT)
        Me.SendPropertyChanging()
        entity.OKRSEKOKRSEK = Nothing
    End Sub

End Class
