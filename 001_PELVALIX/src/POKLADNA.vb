' Maps the dbo.POKLADNA table for LINQ to SQL as one cash-register record holding an amount,
' dates, a note, a column code, a person ID and a link to a register type. Every column setter
' raises PropertyChanging before it writes and PropertyChanged after, but only when the value
' really changes. The register-type ID and the DRUHpokladny reference are kept in step with each
' other and with that type's POKLADNAs collection. SLOUPEC decides which source Stravnici and
' StravniciList read their people from.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Validation annotations come from the separate metadata class named here, not from attributes on
''' this class's own properties.
''' </summary>
<MetadataType(GetType(Global.PELVALIX.Metadata.POKLADNA))>
<Table(Name:="dbo.POKLADNA")>
Public Class POKLADNA
    Inherits BaseBusinessWithContext
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private _CASTKA As Nullable(Of Decimal)
    Private _DATUM As Nullable(Of Date)
    Private _OBDOBI As Nullable(Of Date)
    Private _POZNAMKA As String
    Private _SLOUPEC As Nullable(Of Integer)
    Private _STRAVNIK As Nullable(Of Integer)
    Private _ID As Integer
    Private _DRUHPOKLADNY As Nullable(Of Integer)
    ''' <summary>
    ''' The ID setter refuses changes once this reference has been loaded or assigned.
    ''' </summary>
    Private _DRUHPOKLADNYDRUHpokladny As EntityRef(Of DRUHpokladny)

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event,
    ''' so listeners cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Maps person ID to display text, chosen by SLOUPEC. Codes -1, -2, 1, 2, 4 and 5 give cached
    ''' clients whose Okrsek starts with the PravaNaOkrsek result, shown as "Klient, Adresa". Codes
    ''' -3, 3 and 6 give VsechnyPecovatelky. Any other code, for example 7, goes to the stored
    ''' procedure with that code. ToDictionary throws if a source returns the same ID twice.
    ''' </summary>
    Public ReadOnly Property Stravnici() As Dictionary(Of Integer, String)
        Get
            ' A record with no column code has no list at all, so callers must handle Nothing.
            If SLOUPEC Is Nothing Then Return Nothing
            If (SLOUPEC = -1) OrElse (SLOUPEC = -2) OrElse (SLOUPEC = 1) OrElse (SLOUPEC = 2) OrElse (SLOUPEC = 4) OrElse (SLOUPEC = 5) Then Return KlientiCache.GetList().Where(Function(f) f.Okrsek.StartsWith(PravaNaOkrsek("", False))).ToDictionary(Function(f) f.ID.Value, Function(f) f.Klient & ", " & f.Adresa)
            If (SLOUPEC = -3) OrElse (SLOUPEC = 3) OrElse (SLOUPEC = 6) Then Return VsechnyPecovatelky
            Return MyContext.SpSeznamLidiPokladna(SLOUPEC, PravaNaOkrsek("", False)).ToDictionary(Function(p) p.ID.Value, Function(p) p.JméNo)
        End Get
    End Property

    ''' <summary>
    ''' Uses the same code groups as Stravnici, so both must change together. For client codes it
    ''' returns the whole cached list without the Okrsek filter.
    ''' </summary>
    Public ReadOnly Property StravniciList() As IList
        Get
            If SLOUPEC Is Nothing Then Return Nothing
            If (SLOUPEC = -1) OrElse (SLOUPEC = -2) OrElse (SLOUPEC = 1) OrElse (SLOUPEC = 2) OrElse (SLOUPEC = 4) OrElse (SLOUPEC = 5) Then Return KlientiCache.GetList()
            If (SLOUPEC = -3) OrElse (SLOUPEC = 3) OrElse (SLOUPEC = 6) Then Return VsechnyPecovatelkyList
            Return MyContext.SpSeznamLidiPokladna(SLOUPEC, PravaNaOkrsek("", False)).ToList
        End Get
    End Property

    ''' <summary>
    ''' Shows the register type's NAZEV when the reference is available and the raw DRUHPOKLADNY
    ''' number otherwise. OBDOBI prints only as MM/yy.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            If DRUHPOKLADNYDRUHpokladny IsNot Nothing Then Return String.Format("Pokladní záznam - Částka={0:c}, Datum={1:d}, Období={2:MM}/{2:yy}, Pokladna={3}", Me.CASTKA, Me.DATUM, Me.OBDOBI, DRUHPOKLADNYDRUHpokladny.NAZEV)
            Return String.Format("Pokladní záznam - Částka={0:c}, Datum={1:d}, Období={2:MM}/{2:yy}, Pokladna={3}", Me.CASTKA, Me.DATUM, Me.OBDOBI, Me.DRUHPOKLADNY)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL looks this method up by name and calls it for each changed entity during
    ''' SubmitChanges.
    ''' </summary>
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        ' Only inserts and updates are checked. The validuj flag can turn checking off completely,
        ' and the two base-class calls then run in this order.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            If Not validuj Then Exit Sub
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Public Sub New()
        MyBase.New()
        ' Starts the association empty, so HasLoadedOrAssignedValue stays False until the entity
        ' is loaded or assigned.
        Me._DRUHPOKLADNYDRUHpokladny = CType(Nothing, EntityRef(Of DRUHpokladny))
    End Sub

    ''' <summary>
    ''' UpdateCheck.Never on every column keeps them out of optimistic-concurrency checks, so the
    ''' last save overwrites concurrent edits.
    ''' </summary>
    <Column(Storage:="_CASTKA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CASTKA() As Nullable(Of Decimal)
        Get
            Return Me._CASTKA
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Nullable Equals treats two Nothing values as equal, so assigning the same value
            ' raises no events and does not mark the record as changed.
            If (Me._CASTKA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CASTKA = value
                Me.SendPropertyChanged("CASTKA")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM() As Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._DATUM.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Column(Storage:="_OBDOBI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property OBDOBI() As Nullable(Of Date)
        Get
            Return Me._OBDOBI
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._OBDOBI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OBDOBI = value
                Me.SendPropertyChanged("OBDOBI")
            End If
        End Set
    End Property

    <Column(Storage:="_POZNAMKA", DbType:="NVarChar(255)", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Column(Storage:="_SLOUPEC", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property SLOUPEC() As Nullable(Of Integer)
        Get
            Return Me._SLOUPEC
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._SLOUPEC.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SLOUPEC = value
                Me.SendPropertyChanged("SLOUPEC")
            End If
        End Set
    End Property

    <Column(Storage:="_STRAVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property STRAVNIK() As Nullable(Of Integer)
        Get
            Return Me._STRAVNIK
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._STRAVNIK.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._STRAVNIK = value
                Me.SendPropertyChanged("STRAVNIK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database generates the identity value, and AutoSync copies it into _ID after the insert,
    ''' so new records show 0 until they are submitted.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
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

    <Column(Storage:="_DRUHPOKLADNY", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property DRUHPOKLADNY() As Nullable(Of Integer)
        Get
            Return Me._DRUHPOKLADNY
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._DRUHPOKLADNY.Equals(value) = False) Then
                ' Once the reference is present, the raw ID cannot be changed here, because the
                ' two could then disagree. Assign DRUHPOKLADNYDRUHpokladny instead.
                If Me._DRUHPOKLADNYDRUHpokladny.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._DRUHPOKLADNY = value
                Me.SendPropertyChanged("DRUHPOKLADNY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.Association(Name:="FK_POKLADNA_DRUHPOKLADNY", Storage:="_DRUHPOKLADNYDRUHpokladny", ThisKey:="DRUHPOKLADNY", OtherKey:="ID", IsForeignKey:=True)>
    Public Property DRUHPOKLADNYDRUHpokladny() As DRUHpokladny
        Get
            Return Me._DRUHPOKLADNYDRUHpokladny.Entity
        End Get
        Set(ByVal value As DRUHpokladny)
            Dim previousValue As DRUHpokladny = Me._DRUHPOKLADNYDRUHpokladny.Entity
            ' Also runs when the same value is assigned before anything was loaded, so the first
            ' assignment still links both sides.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._DRUHPOKLADNYDRUHpokladny.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Detaches this record from the old type's POKLADNAs before it is attached to the
                ' new one.
                If ((previousValue Is Nothing) = False) Then
                    Me._DRUHPOKLADNYDRUHpokladny.Entity = Nothing
                    previousValue.POKLADNAs.Remove(Me)
                End If
                Me._DRUHPOKLADNYDRUHpokladny.Entity = value
                If ((value Is Nothing) = False) Then
                    value.POKLADNAs.Add(Me)
                    ' Writes the field directly, because the ID setter would throw now that the
                    ' reference is assigned. Example: a type with ID 3 sets DRUHPOKLADNY to 3, and
                    ' Nothing clears it to null.
                    Me._DRUHPOKLADNY = New Nullable(Of Integer)(value.ID)
                Else
                    Me._DRUHPOKLADNY = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("DRUHPOKLADNYDRUHpokladny")
            End If
        End Set
    End Property

    ''' <summary>
    ''' LINQ to SQL's change tracker listens to this event to snapshot the original values, so it
    ''' must fire before the field is written.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this one creates new arguments carrying the property name each
    ''' time.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
