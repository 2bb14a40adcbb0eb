' Maps one row of the dbo.CIVILISTA table as a LINQ to SQL entity. Every column setter that
' changes a value raises PropertyChanging before the write and PropertyChanged after it, which is
' how the DataContext's change tracker learns about edits. The foreign keys CISOBEDA and TRASA
' each have a raw key field and an EntityRef. The association setters keep the key, the reference
' and the parent's CIVILISTAs collection in step. Child OBEDYC rows live in an EntitySet whose
' attach and detach handlers set each child's back-reference, and OnValidate runs the inherited
' validation for inserts and updates.
Imports PELVALIX.Metadata
Imports System.ComponentModel
Imports System.Data.Linq

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.CIVILISTA))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CIVILISTA")>
Partial Public Class CIVILISTA
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Friend Mesta() As String

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise,
    ''' so no arguments object is allocated per edit. Listeners cannot tell from it which property
    ''' is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _AKTUALNI As Boolean

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _OSCIS As Nullable(Of Integer)

    Private _POZNAMKA As String

    Private _PRAJM As String

    Private _CENAOBEDAVS As Nullable(Of Decimal)

    Private _CENAOBEDANE As Nullable(Of Decimal)

    Private _DIAOBED As Boolean

    Private _TRASA As Nullable(Of Integer)

    Private _CISOBEDA As Nullable(Of Byte)

    Private _ULICE As String

    Private _MESTO As String

    Private _PSC As String

    Private _ADRESA_VALID As Nullable(Of Boolean)

    ''' <summary>
    ''' Reference paired with _CISOBEDA. Once it has a loaded or assigned value, the raw key can
    ''' only change through CISOBEDACISOBEDA.
    ''' </summary>
    Private _CISOBEDACISOBEDA As EntityRef(Of Global.PELVALIX.CISOBEDA)

    ''' <summary>
    ''' Reference paired with _TRASA, under the same rule as _CISOBEDACISOBEDA.
    ''' </summary>
    Private _TRASY As EntityRef(Of Global.PELVALIX.TRASY)

    ''' <summary>
    ''' Holds the OBEDYC rows whose CIVILISTA column matches ID. Its handlers, attach_OBEDYCs and
    ''' detach_OBEDYCs, keep each child's back-reference in step.
    ''' </summary>
    Private _OBEDYCs As EntitySet(Of OBEDYC)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Combines the database-computed PRAJM with OSCIS, and a Nothing OSCIS formats as an empty
    ''' string. PRAJM "B A" with OSCIS 5 ends in "B A, Os. číslo=5"; with no OSCIS the text ends in
    ''' "=". Any exception yields the bare type name instead.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return String.Format("Cizí strávník - {0}, Os. číslo={1}", Me.PRAJM, Me.OSCIS)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

#Region "Validace"

    ''' <summary>
    ''' LINQ to SQL calls this partial hook for each changed entity during SubmitChanges. Inserts
    ''' and updates pass the filter, while deletes and unchanged objects skip validation. When the
    ''' inherited validuj flag is set, ValidujDleAnotaci always runs before VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(action As Data.Linq.ChangeAction)
        If Not (action = System.Data.Linq.ChangeAction.None Or action = Data.Linq.ChangeAction.Delete) Then
            If validuj Then
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs at the end of the constructor, so a new object starts with AKTUALNI True and no
    ''' listener can be attached yet. For rows read from the database, LINQ to SQL fills the storage
    ''' fields after construction, so the stored value replaces this default.
    ''' </summary>
    Private Sub OnCreated()
        Me.AKTUALNI = True
    End Sub

    ''' <summary>
    ''' Called from the PSC setter with the incoming value, only when it differs from the current
    ''' one. With its empty body it leaves the setter's behaviour unchanged.
    ''' </summary>
    Private Sub OnPSCChanging(value As String)
    End Sub

#End Region

    Public Sub New()
        MyBase.New()
        ' EntityRef is a structure, so CType(Nothing, ...) gives its default: no entity and no
        ' loaded or assigned value. That default lets the TRASA and CISOBEDA setters still accept
        ' raw keys.
        Me._CISOBEDACISOBEDA = CType(Nothing, EntityRef(Of Global.PELVALIX.CISOBEDA))
        Me._TRASY = CType(Nothing, EntityRef(Of Global.PELVALIX.TRASY))
        ' The set calls attach_OBEDYCs on each add and detach_OBEDYCs on each remove.
        Me._OBEDYCs = New EntitySet(Of OBEDYC)(AddressOf Me.attach_OBEDYCs, AddressOf Me.detach_OBEDYCs)
        OnCreated()
    End Sub

    ''' <summary>
    ''' IDENTITY column: the database assigns the key, and AutoSync.OnInsert copies it back after
    ''' the insert, so a new object reads 0 until SubmitChanges completes. UpdateCheck.Never here
    ''' and on every column below means updates are not conditioned on the originally read values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' The value is compared first, so assigning the current value raises no events and
            ' does not mark the entity modified. Every column setter in this class follows this
            ' pattern.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AKTUALNI", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property AKTUALNI() As Boolean
        Get
            Return Me._AKTUALNI
        End Get
        Set(value As Boolean)
            If ((Me._AKTUALNI = value) = False) Then
                Me.SendPropertyChanging()
                Me._AKTUALNI = value
                Me.SendPropertyChanged("AKTUALNI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(value As String)
            ' The shared String.Equals overload compares a Nothing on either side without
            ' throwing.
            If (String.Equals(Me._JMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._JMENO = value
                Me.SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._PRIJMENI = value
                Me.SendPropertyChanged("PRIJMENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, so clearing an already empty
            ' OSCIS raises nothing.
            If (Me._OSCIS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OSCIS = value
                Me.SendPropertyChanged("OSCIS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed by the database from PRIJMENI, a space and JMENO, with NULL treated as empty, so
    ''' PRIJMENI "B" and JMENO "A" give "B A". AutoSync.Always re-reads it after every insert and
    ''' update, so a value assigned here locally is overwritten on the next submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="VarChar(101) NOT NULL", CanBeNull:=False, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never, Expression:="((isnull([PRIJMENI],'')+' ')+isnull([JMENO],''))")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me.SendPropertyChanging()
                Me._PRAJM = value
                Me.SendPropertyChanged("PRAJM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDAVS", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property CENAOBEDAVS() As Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDAVS
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._CENAOBEDAVS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDAVS = value
                Me.SendPropertyChanged("CENAOBEDAVS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDANE", DbType:="Money", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property CENAOBEDANE() As Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDANE
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._CENAOBEDANE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDANE = value
                Me.SendPropertyChanged("CENAOBEDANE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAOBED", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DIAOBED() As Boolean
        Get
            Return Me._DIAOBED
        End Get
        Set(value As Boolean)
            If ((Me._DIAOBED = value) = False) Then
                Me.SendPropertyChanging()
                Me._DIAOBED = value
                Me.SendPropertyChanged("DIAOBED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property TRASA() As Nullable(Of Integer)
        Get
            Return Me._TRASA
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._TRASA.Equals(value) = False) Then
                ' Once the TRASY reference is loaded or assigned, changing only the raw key would
                ' leave the two out of step, so LINQ to SQL's exception is thrown. Assign through
                ' the TRASY property instead.
                If Me._TRASY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._TRASA = value
                Me.SendPropertyChanged("TRASA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISOBEDA", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property CISOBEDA() As Nullable(Of Byte)
        Get
            Return Me._CISOBEDA
        End Get
        Set(value As Nullable(Of Byte))
            If (Me._CISOBEDA.Equals(value) = False) Then
                ' Same rule as TRASA: once CISOBEDACISOBEDA holds a value, the key may change only
                ' through that property.
                If Me._CISOBEDACISOBEDA.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CISOBEDA = value
                Me.SendPropertyChanged("CISOBEDA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ULICE = value
                Me.SendPropertyChanged("ULICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._MESTO = value
                Me.SendPropertyChanged("MESTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                ' The hook runs before SendPropertyChanging, so it still sees the old _PSC
                ' alongside the new value.
                Me.OnPSCChanging(value)
                Me.SendPropertyChanging()
                Me._PSC = value
                Me.SendPropertyChanged("PSC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA_VALID", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ADRESA_VALID() As Nullable(Of Boolean)
        Get
            Return Me._ADRESA_VALID
        End Get
        Set(value As Nullable(Of Boolean))
            If (Me._ADRESA_VALID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ADRESA_VALID = value
                Me.SendPropertyChanged("ADRESA_VALID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CIVILISTA_CISOBEDA", Storage:="_CISOBEDACISOBEDA", ThisKey:="CISOBEDA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property CISOBEDACISOBEDA() As Global.PELVALIX.CISOBEDA
        Get
            Return Me._CISOBEDACISOBEDA.Entity
        End Get
        Set(value As Global.PELVALIX.CISOBEDA)
            Dim previousValue As Global.PELVALIX.CISOBEDA = Me._CISOBEDACISOBEDA.Entity
            ' The HasLoadedOrAssignedValue test lets the first assignment through even when value
            ' equals the current entity, including Nothing. After that, the reference counts as
            ' assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._CISOBEDACISOBEDA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before Remove, so a callback from the old parent that
                ' sets this property back to Nothing finds nothing to change and does not recurse.
                ' This is the same handshake that attach_OBEDYCs and detach_OBEDYCs drive from
                ' this side.
                If ((previousValue Is Nothing) = False) Then
                    Me._CISOBEDACISOBEDA.Entity = Nothing
                    previousValue.CIVILISTAs.Remove(Me)
                End If
                Me._CISOBEDACISOBEDA.Entity = value
                If ((value Is Nothing) = False) Then
                    value.CIVILISTAs.Add(Me)
                    ' The key field is written directly, bypassing the CISOBEDA setter, which
                    ' would throw now that the reference is assigned. No PropertyChanged is raised
                    ' for CISOBEDA itself.
                    Me._CISOBEDA = value.ID
                Else
                    Me._CISOBEDA = CType(Nothing, Nullable(Of Byte))
                End If
                Me.SendPropertyChanged("CISOBEDACISOBEDA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CIVILISTA_TRASA", Storage:="_TRASY", ThisKey:="TRASA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TRASY() As Global.PELVALIX.TRASY
        Get
            Return Me._TRASY.Entity
        End Get
        Set(value As Global.PELVALIX.TRASY)
            Dim previousValue As Global.PELVALIX.TRASY = Me._TRASY.Entity
            ' Same steps as CISOBEDACISOBEDA: leave the old TRASY's CIVILISTAs, join the new one,
            ' then copy its ID into _TRASA, or clear _TRASA when value is Nothing.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TRASY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._TRASY.Entity = Nothing
                    previousValue.CIVILISTAs.Remove(Me)
                End If
                Me._TRASY.Entity = value
                If ((value Is Nothing) = False) Then
                    value.CIVILISTAs.Add(Me)
                    Me._TRASA = value.ID
                Else
                    Me._TRASA = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("TRASY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds the OBEDYC rows whose CIVILISTA column equals this ID; the mapping's delete rule does
    ''' not cascade to them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OBEDYC_CIVILISTA", Storage:="_OBEDYCs", ThisKey:="ID", OtherKey:="CIVILISTA", DeleteRule:="NO ACTION")>
    Public Property OBEDYCs() As EntitySet(Of OBEDYC)
        Get
            Return Me._OBEDYCs
        End Get
        Set(value As EntitySet(Of OBEDYC))
            ' Assign replaces the contents of the existing set rather than the field itself, so
            ' the set keeps the attach and detach handlers wired in the constructor.
            Me._OBEDYCs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Raised before each write with the shared empty-name arguments; the LINQ to SQL change
    ''' tracker listens to it to capture original values before the first change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new arguments object per call carries the name of the property or association that
    ''' changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by _OBEDYCs when a child is added. PropertyChanging marks this parent as touched, and
    ''' setting the child's CIVILISTACIVILISTA makes the child's side point here too.
    ''' </summary>
    Private Sub attach_OBEDYCs(ByVal entity As OBEDYC)
        Me.SendPropertyChanging()
        entity.CIVILISTACIVILISTA = Me
    End Sub

    ''' <summary>
    ''' Called when a child leaves _OBEDYCs; clearing the child's reference detaches it on its side
    ''' as well.
    ''' </summary>
    Private Sub detach_OBEDYCs(ByVal entity As OBEDYC)
        Me.SendPropertyChanging()
        entity.CIVILISTACIVILISTA = Nothing
    End Sub

End Class
