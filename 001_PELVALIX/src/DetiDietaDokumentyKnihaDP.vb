' Maps three database tables (DETI, DIETA and DOKUMENTYKNIHADPS) to LINQ to SQL entity classes
' that inherit BaseBusiness and report every change through INotifyPropertyChanging and
' INotifyPropertyChanged. Each setter compares the old and new value and does nothing when they
' are equal. Otherwise it raises PropertyChanging before the field is written and PropertyChanged
' after, so the DataContext change tracker can take its snapshot. Each foreign key is kept twice,
' as a scalar key column and as an EntityRef. Assigning the reference fixes both the key and the
' parent's child collection, while the raw key is locked once the reference is loaded.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema


<MetadataType(GetType(Metadata.DETI))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DETI")>
Partial Public Class DETI
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _ID As Integer

    Private _JMENO As String

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _POZNAMKA As String

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _PRIJMENI As String

    ''' <summary>
    ''' Holds the deferred reference to the parent PRACOVNIK row; its Entity is fetched on first
    ''' read, and HasLoadedOrAssignedValue becomes true once it is read or assigned.
    ''' </summary>
    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    ''' <summary>
    ''' Builds a one-line description for lists and logs; any exception during formatting (for
    ''' example from a deferred load) falls back to the bare type name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Dim Popis As String = "Dítě - {0} {1}, Narozen={2:d}, Pracovník={3}"
            ' Reading PRACOVNIKPRACOVNIK may trigger a deferred load; when no parent is found, the
            ' raw PRACOVNIK key is shown instead of PRAJM, and a null NAROZENDNE formats as an
            ' empty slot for {2:d}.
            If PRACOVNIKPRACOVNIK IsNot Nothing Then
                Return String.Format(Popis, PRIJMENI, JMENO, NAROZENDNE, PRACOVNIKPRACOVNIK.PRAJM)
            Else
                Return String.Format(Popis, PRIJMENI, JMENO, NAROZENDNE, PRACOVNIK)
            End If
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL invokes a method with this name and ChangeAction parameter for each pending
    ''' entity during SubmitChanges; deletes and unchanged rows are not validated.
    ''' </summary>
    Private Sub OnValidate(action As ChangeAction)
        If action = ChangeAction.None Or action = ChangeAction.Delete Then Exit Sub
        ' In a single-line If, every statement after Then that is joined by ":" belongs to the
        ' condition, so neither ValidujDleAnotaci nor VyhodChyby runs when validuj is false.
        If validuj Then ValidujDleAnotaci() : VyhodChyby() ' Volat po kazde udalosti enitity kvuli rychlemu testu hodnot
    End Sub
    Private Sub OnCreated()
    End Sub
    ''' <summary>
    ''' EntityRef is a structure, so the reset leaves it empty with HasLoadedOrAssignedValue false;
    ''' this lets the first PRACOVNIKPRACOVNIK assignment always run.
    ''' </summary>
    Public Sub New()
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        OnCreated()
    End Sub

    ''' <summary>
    ''' The identity column is filled by the database; AutoSync.OnInsert copies the generated value
    ''' back into _ID after the insert. UpdateCheck.Never on all columns means updates overwrite
    ''' without optimistic concurrency checks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = false) Then
                ' PropertyChanging must fire before the field changes so the tracker can keep the
                ' original value; a write made straight to the field would not be noticed as a
                ' change.
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The NVarChar(11) limit is not checked here; longer strings are stored unchanged and are
    ''' caught only later, by validation or by the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(11)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = false) Then
                Me.SendPropertyChanging()
                Me._JMENO = value
                Me.SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = false) Then
                Me.SendPropertyChanging()
                Me._NAROZENDNE = value
                Me.SendPropertyChanged("NAROZENDNE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Equals on the Nullable treats two empty values as equal, so assigning Nothing over
            ' Nothing raises no events.
            If (Me._PRACOVNIK.Equals(value) = false) Then
                ' Once the parent reference is loaded or assigned, the key may only change through
                ' PRACOVNIKPRACOVNIK; otherwise the key and the cached entity could point at
                ' different rows.
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(15)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = false) Then
                Me.SendPropertyChanging()
                Me._PRIJMENI = value
                Me.SendPropertyChanged("PRIJMENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Links PRACOVNIK (this side) to PRACOVNIK.ID; the parent's DETIs collection is the other end
    ''' and is kept in step by the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DETI_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            ' The second operand lets an assignment go through even when the value equals the
            ' current empty Entity but nothing has been loaded yet, so a first assignment of
            ' Nothing still marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Entity is cleared before Remove, so if the collection's callback sets this
                    ' property back to Nothing, it sees an unchanged, already-assigned value and
                    ' returns without recursing.
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.DETIs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.DETIs.Add(Me)
                    ' The key is written to the field directly, bypassing the PRACOVNIK setter,
                    ' which would throw because the reference now has a value. Example: assigning
                    ' a PRACOVNIK with ID 7 leaves PRACOVNIK = 7 and this child in its DETIs.
                    Me._PRACOVNIK = value.ID
                Else
                    ' With no parent the nullable key becomes Nothing, which the Int column can
                    ' store as NULL.
                    Me._PRACOVNIK = Nothing
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

#Region "Privátní metody a udalosti, které nelze volat externě (jen z vnějšku tridy)"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging, so
    ''' listeners learn only that something will change; PropertyChanged carries the real name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived class can add its own handling around every notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

End Class

<MetadataType(GetType(Metadata.DIETA))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DIETA")>
Partial Public Class DIETA
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _ID As Integer

    Private _NAZEV As String

    Private _KLIENTs As EntitySet(Of KLIENT)

    Public Overrides Function ToString() As String
        Try
            ' A null NAZEV formats as empty, so the catch is reached only on unusual failures.
            Return String.Format("Dieta - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function

    ''' <summary>
    ''' Same rule as in DETI: only inserts and updates are validated, and only while validuj is set.
    ''' </summary>
    Private Sub OnValidate(action As ChangeAction)
        If action = ChangeAction.None Or action = ChangeAction.Delete Then Exit Sub
        If validuj Then ValidujDleAnotaci() : VyhodChyby() ' Volat po kazde udalosti enitity kvuli rychlemu testu hodnot
    End Sub
    Private Sub OnCreated()
        ' Goes through the setter so NAZEV starts non-null; no handlers are attached yet inside
        ' the constructor, so the raised events reach no one.
        Me.NAZEV = ""
    End Sub
    Public Sub New()
        ' The EntitySet must exist before anything touches KLIENTs; its two callbacks run whenever
        ' a client is added to or removed from the set.
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
        OnCreated()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = false) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many from DIETA.ID to KLIENT.DIETA; DeleteRule NO ACTION means the database does not
    ''' cascade, so a diet that still has clients cannot be deleted without first dealing with them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_DIETA", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="DIETA", DeleteRule:="NO ACTION")> _
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set(ByVal value As EntitySet(Of KLIENT))
            ' Assign replaces the set's contents with the given items, firing detach for removed
            ' clients and attach for added ones, instead of swapping the collection object.
            Me._KLIENTs.Assign(value)
        End Set
    End Property

#Region "Privátní metody a udalosti, které nelze volat externě (jen z vnějšku tridy)"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Raises this entity's changing notice, then points the client's back-reference at this diet
    ''' so both ends of the relation agree.
    ''' </summary>
    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.DIETADIETA = Me
    End Sub
    
    ''' <summary>
    ''' Clears the client's back-reference when it leaves the set; the client's own setter is what
    ''' updates its key column.
    ''' </summary>
    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging
        entity.DIETADIETA = Nothing
    End Sub

End Class

<MetadataType(GetType(Metadata.DOKUMENTYKNIHADP))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DOKUMENTYKNIHADPS")>
Partial Public Class DOKUMENTYKNIHADP
Inherits BaseBusiness
Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

Private _ID As Integer

Private _KNIHADPS As Integer

Private _POPIS As String

Private _SOUBOR As String

Private _VELIKOST As Long

Private _DOKUMENT As System.Data.Linq.Binary

Private _VLOZENO As System.Nullable(Of Date)

Private _ORIGINALPC As String

Private _ORIGINALURL As String

Private _MD5HASH As String

Private _S3 As Boolean

Private _ETAG As String

Private _KNIHADP As EntityRef(Of KNIHADP)

Public Overrides Function ToString() As String
Try
' VELIKOST is printed as stored, with group separators and no unit conversion: a value of 20480
' shows as "20,480 kB" (separator per current culture).
Dim Popis As String = "Dokument DPS - {0}, Obyvatel DPS={1}, Vloženo={2:d}, Velikost={3:N0} kB"
' Reading KNIHADP may load the parent; without a parent, the numeric KNIHADPS key is printed in
' place of PRAJM.
If KNIHADP IsNot Nothing Then
	Return String.Format(Popis, POPIS, KNIHADP.PRAJM, VLOZENO, VELIKOST)
Else
	Return String.Format(Popis, POPIS, KNIHADPS, VLOZENO, VELIKOST)
End If
Catch ex As Exception
Return Me.GetType().Name
End Try
End Function

Private Sub OnValidate(action As ChangeAction)
If action = ChangeAction.None Or action = ChangeAction.Delete Then Exit Sub
' Only inserts and updates are checked, and only while validuj is true; both calls after Then are
' governed by the If.
If validuj Then ValidujDleAnotaci() : VyhodChyby() ' Volat po kazde udalosti enitity kvuli rychlemu testu hodnot
End Sub

Public Sub New()
' Starts the reference empty and not loaded, so the key setter stays usable until KNIHADP is read
' or assigned.
Me._KNIHADP = CType(Nothing, EntityRef(Of KNIHADP))
End Sub

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>
Public Property ID() As Integer
Get
Return Me._ID
End Get
Set(ByVal value As Integer)
If ((Me._ID = value) = false) Then
	Me.SendPropertyChanging()
	Me._ID = value
	Me.SendPropertyChanged("ID")
End If
End Set
End Property

''' <summary>
''' A required Int key; a new document keeps 0 here until KNIHADPS or KNIHADP is set.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KNIHADPS", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
Public Property KNIHADPS() As Integer
Get
Return Me._KNIHADPS
End Get
Set(ByVal value As Integer)
If ((Me._KNIHADPS = value) = false) Then
	' Once the parent reference holds a value, the key can change only by assigning KNIHADP; this
	' keeps the key and the cached parent consistent.
	If Me._KNIHADP.HasLoadedOrAssignedValue Then
		Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
	End If
	Me.SendPropertyChanging()
	Me._KNIHADPS = value
	Me.SendPropertyChanged("KNIHADPS")
End If
End Set
End Property

''' <summary>
''' CanBeNull false makes LINQ to SQL treat Nothing as invalid for this NOT NULL column; the setter
''' itself accepts Nothing.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="NVarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property POPIS() As String
Get
Return Me._POPIS
End Get
Set(ByVal value As String)
If (String.Equals(Me._POPIS, value) = false) Then
	Me.SendPropertyChanging()
	Me._POPIS = value
	Me.SendPropertyChanged("POPIS")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOUBOR", DbType:="NVarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property SOUBOR() As String
Get
Return Me._SOUBOR
End Get
Set(ByVal value As String)
If (String.Equals(Me._SOUBOR, value) = false) Then
	Me.SendPropertyChanging()
	Me._SOUBOR = value
	Me.SendPropertyChanged("SOUBOR")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELIKOST", DbType:="BigInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>
Public Property VELIKOST() As Long
Get
Return Me._VELIKOST
End Get
Set(ByVal value As Long)
If ((Me._VELIKOST = value) = false) Then
	Me.SendPropertyChanging()
	Me._VELIKOST = value
	Me.SendPropertyChanged("VELIKOST")
End If
End Set
End Property

''' <summary>
''' Holds the whole file content as one VarBinary(MAX) value, which is loaded with the row.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOKUMENT", DbType:="VarBinary(MAX) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property DOKUMENT() As System.Data.Linq.Binary
Get
Return Me._DOKUMENT
End Get
Set(ByVal value As System.Data.Linq.Binary)
' Object.Equals handles Nothing on either side before comparing, so clearing an already empty
' document raises no events.
If (Object.Equals(Me._DOKUMENT, value) = false) Then
	Me.SendPropertyChanging()
	Me._DOKUMENT = value
	Me.SendPropertyChanged("DOKUMENT")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VLOZENO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
Public Property VLOZENO() As System.Nullable(Of Date)
Get
Return Me._VLOZENO
End Get
Set(ByVal value As System.Nullable(Of Date))
If (Me._VLOZENO.Equals(value) = false) Then
	Me.SendPropertyChanging()
	Me._VLOZENO = value
	Me.SendPropertyChanged("VLOZENO")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINALPC", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property ORIGINALPC() As String
Get
Return Me._ORIGINALPC
End Get
Set(ByVal value As String)
If (String.Equals(Me._ORIGINALPC, value) = false) Then
	Me.SendPropertyChanging()
	Me._ORIGINALPC = value
	Me.SendPropertyChanged("ORIGINALPC")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINALURL", DbType:="NVarChar(260) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property ORIGINALURL() As String
Get
Return Me._ORIGINALURL
End Get
Set(ByVal value As String)
If (String.Equals(Me._ORIGINALURL, value) = false) Then
	Me.SendPropertyChanging()
	Me._ORIGINALURL = value
	Me.SendPropertyChanged("ORIGINALURL")
End If
End Set
End Property

''' <summary>
''' Like the other NOT NULL strings, the NVarChar(32) limit is not enforced by the setter.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MD5HASH", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property MD5HASH() As String
Get
Return Me._MD5HASH
End Get
Set(ByVal value As String)
If (String.Equals(Me._MD5HASH, value) = false) Then
	Me.SendPropertyChanging()
	Me._MD5HASH = value
	Me.SendPropertyChanged("MD5HASH")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S3", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
Public Property S3() As Boolean
Get
Return Me._S3
End Get
Set(ByVal value As Boolean)
If ((Me._S3 = value) = false) Then
	Me.SendPropertyChanging()
	Me._S3 = value
	Me.SendPropertyChanged("S3")
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ETAG", DbType:="NVarChar(48) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>
Public Property ETAG() As String
Get
Return Me._ETAG
End Get
Set(ByVal value As String)
If (String.Equals(Me._ETAG, value) = false) Then
	Me.SendPropertyChanging()
	Me._ETAG = value
	Me.SendPropertyChanged("ETAG")
End If
End Set
End Property

''' <summary>
''' Links KNIHADPS to KNIHADP.ID; the parent's DOKUMENTYKNIHADPs collection is updated together with
''' the key in the setter below.
''' </summary>
<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYKNIHADPS_KNIHA", Storage:="_KNIHADP", ThisKey:="KNIHADPS", OtherKey:="ID", IsForeignKey:=true)>
Public Property KNIHADP() As KNIHADP
Get
Return Me._KNIHADP.Entity
End Get
Set(ByVal value As KNIHADP)
Dim previousValue As KNIHADP = Me._KNIHADP.Entity
If ((Object.Equals(previousValue, value) = false)  _
			OrElse (Me._KNIHADP.HasLoadedOrAssignedValue = false)) Then
	Me.SendPropertyChanging()
	If (Not (previousValue) Is Nothing) Then
		' The Entity is cleared before removal from the old parent's collection, so a callback
		' that sets this property to Nothing finds nothing to change.
		Me._KNIHADP.Entity = Nothing
		previousValue.DOKUMENTYKNIHADPs.Remove(Me)
	End If
	Me._KNIHADP.Entity = value
	If (Not (value) Is Nothing) Then
		value.DOKUMENTYKNIHADPs.Add(Me)
		' The key field is written directly because the KNIHADPS setter would now throw; assigning
		' a parent with ID 12 leaves KNIHADPS = 12.
		Me._KNIHADPS = value.ID
	Else
		' The key is a non-nullable Integer, so detaching the parent sets it to 0 rather than
		' NULL; saving in that state points the NOT NULL column at ID 0.
		Me._KNIHADPS = CType(Nothing, Integer)
	End If
	Me.SendPropertyChanged("KNIHADP")
End If
End Set
End Property

#Region "Privátní metody a udalosti, které nelze volat externě (jen z vnějšku tridy)"
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Shared across all instances; every PropertyChanging carries an empty property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the changing notice only when a handler is attached; the DataContext attaches one to
    ''' track modifications.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
