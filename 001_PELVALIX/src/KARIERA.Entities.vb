' Maps one row of dbo.KARIERA to a LINQ to SQL entity. Each column is a property over a private
' field, and five foreign-key columns are paired with EntityRef navigation properties that keep
' the key number and the related object in step. Every setter raises PropertyChanging before it
' writes and PropertyChanged after, so a change tracker can copy the old values before they are
' lost. The constructor leaves all references empty and calls OnCreated to fill the NOT NULL
' columns. OnValidate skips deletes, strips the time from both dates, then gathers annotation and
' range errors before calling VyhodChyby, and ToString builds a readable summary that falls back
' to raw keys.
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.KARIERA)), Table(Name:="dbo.KARIERA")>
Partial Public Class KARIERA
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is passed on every PropertyChanging raise.
    ''' Listeners learn that the object is about to change but not which property, and no new args
    ''' object is allocated per set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing fields for the mapped columns, named by the Storage values in the Column attributes
    ''' so LINQ to SQL can read and write them directly. The Nullable ones match columns that allow
    ''' NULL.
    ''' </summary>
    Private _COJEJINE As String
    Private _DATUMDO As Nullable(Of Date)
    Private _DATUMOD As Nullable(Of Date)
    Private _FORMA As String
    Private _FUNKCE As Nullable(Of Integer)
    Private _ID As Integer
    Private _JINE As Nullable(Of Decimal)
    Private _MZDA As Nullable(Of Decimal)
    Private _OKRSEK As Nullable(Of Integer)
    Private _OSOBNI As Nullable(Of Decimal)
    Private _POZNAMKA As String
    Private _PRACOVISTE As Nullable(Of Integer)
    Private _PRACOVNIK As Nullable(Of Integer)
    Private _REZIM As Nullable(Of Byte)
    Private _RIZIKO As Nullable(Of Decimal)
    Private _STUPEN As Nullable(Of Byte)
    Private _TRIDA As Nullable(Of Byte)
    Private _UVAZEK As Nullable(Of Decimal)
    Private _ZAKLAD As Nullable(Of Decimal)
    Private _ZASMENY As Nullable(Of Decimal)
    Private _ZAVEDENI As Nullable(Of Decimal)
    ''' <summary>
    ''' These three are plain value types because their columns are NOT NULL; a new object would
    ''' otherwise hold 0 in each, which OnCreated replaces.
    ''' </summary>
    Private _FORMA_ZENTETRO As Integer
    Private _UVAZEK_ZENTETRO As Decimal
    Private _ROZSAH As Short
    Private _PRACOVNI_POZICE As Nullable(Of Integer)
    ''' <summary>
    ''' Each EntityRef holds the related row for one foreign key. Once it has a loaded or assigned
    ''' value, the matching key setter refuses to change the key.
    ''' </summary>
    Private _FUNKCEFUNKCE As EntityRef(Of FUNKCE)
    Private _OKRSEKOKRSEK As EntityRef(Of OKRSEK)
    Private _PRACOVISTEPRACOVISTE As EntityRef(Of PRACOVISTE)
    Private _PRACOVNI_POZICEPRACOVNI_POZICE As EntityRef(Of PRACOVNI_POZICE)
    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Builds the summary from the navigation objects when both are present, otherwise from the
    ''' stored keys, and never lets an exception escape.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            ' {2:d} prints a date with the current culture's short date pattern and {4:N2} prints
            ' the load with two decimals; a null Nullable argument prints as an empty slot.
            Dim strBase As String = "Kariéra - Pracovník={0}, Funkce={1}, Datum od={2:d}, Datum do={3:d}, Úvazek={4:N2}"
            ' Both navigation objects must be non-null to print names; if either is missing, the
            ' else branch prints the raw keys for both, e.g. Pracovník=12, Funkce=3.
            If PRACOVNIKPRACOVNIK IsNot Nothing And FUNKCEFUNKCE IsNot Nothing Then
                Return String.Format(strBase, PRACOVNIKPRACOVNIK.PRAJM, FUNKCEFUNKCE.NAZEV, Me.DATUMOD, Me.DATUMDO, Me.UVAZEK)
            Else
                Return String.Format(strBase, Me.PRACOVNIK, Me.FUNKCE, Me.DATUMOD, Me.DATUMDO, Me.UVAZEK)
			End If
        Catch ex As Exception
			' If reading a navigation property or formatting throws, only the type name is
			' returned, so callers such as lists and debuggers still get a string.
			Return Me.GetType.Name
        End Try
	End Function

    ''' <summary>
    ''' Returns without any check for the ChangeAction values None and Delete; for inserts and
    ''' updates it normalises the dates, then collects every error before handing them on.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Deletes skip both normalisation and checks, so a row whose dates would fail validation
        ' can still be deleted.
        If (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.[Delete]) Then Return
        ' When validuj is False the dates keep their time part and no rule below runs.
        If Not validuj Then Return

        ' Dates are cut to midnight through the property setters, so change events fire; for
        ' example 15:30 on a day becomes 00:00 of the same day.
        If Me.DATUMOD IsNot Nothing Then
            Me.DATUMOD = Me.DATUMOD.Value.Date
        End If
        If Me.DATUMDO IsNot Nothing Then
            Me.DATUMDO = Me.DATUMDO.Value.Date
        End If
        ' Annotation checks run after truncation, so they only ever see midnight values.
        ValidujDleAnotaci()

        ' The comparison is strict, so equal days pass; since times are already removed, a from of
        ' 14:00 and a to of 09:00 on the same day also pass. The error is attached to DATUMDO.
        If Me.DATUMOD IsNot Nothing And Me.DATUMDO IsNot Nothing AndAlso Me.DATUMOD.Value > Me.DATUMDO.Value Then
            PridejValidacniChybu("Datum od musí být menší než datum do.", "DATUMDO")
        End If

        'pokud Okruhy pracovní doby nesedí
        If (Me.ROZSAH < 1 Or Me.ROZSAH > 300) And FORMA_ZENTETRO = 2 Then
            ' Reached only when FORMA_ZENTETRO is 2. For any other form ROZSAH is not range-checked, so
            ' 0 or 500 passes under form 1.
            PridejValidacniChybu("Rozsah práce musí být nejméně 1hod/rok, nejvýše však 300hod/rok.", "ROZSAH")
        End If

        ' Runs after every check, so whatever it does with the errors covers the annotation pass
        ' and both manual rules together.
        VyhodChyby()
    End Sub

    ''' <summary>
    ''' These defaults fill the NOT NULL columns of a new record. ROZSAH starts at 1, the lowest
    ''' value the range check accepts, so switching FORMA_ZENTETRO to 2 without touching ROZSAH still
    ''' validates.
    ''' </summary>
    Private Sub OnCreated()
        Me.ROZSAH = 1
        Me.FORMA_ZENTETRO = 1
        ' Starts at 1 instead of the 0 a Decimal field would otherwise hold.
        Me.UVAZEK_ZENTETRO = 1
    End Sub

    ''' <summary>
    ''' EntityRef is a structure, so CType(Nothing, ...) yields its default: no entity and no loaded
    ''' or assigned value, which leaves every key setter free to change its key. OnCreated runs
    ''' last, after the references are reset.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._FUNKCEFUNKCE = CType(Nothing, EntityRef(Of FUNKCE))
        Me._OKRSEKOKRSEK = CType(Nothing, EntityRef(Of OKRSEK))
        Me._PRACOVISTEPRACOVISTE = CType(Nothing, EntityRef(Of PRACOVISTE))
        Me._PRACOVNI_POZICEPRACOVNI_POZICE = CType(Nothing, EntityRef(Of PRACOVNI_POZICE))
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        OnCreated()
    End Sub

    ''' <summary>
    ''' UpdateCheck.Never here and on every other column keeps the column out of LINQ to SQL's
    ''' optimistic concurrency check, so an update finds the row by ID alone.
    ''' </summary>
    <Column(Storage:="_COJEJINE", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property COJEJINE() As String
        Get
            Return Me._COJEJINE
        End Get
        Set(value As String)
            ' String.Equals treats two Nothing values as equal and compares case-sensitively, so
            ' changing only letter case counts as a change. Events fire only on a real change, so
            ' re-setting the same text doesn't mark the row modified.
            If (String.Equals(Me._COJEJINE, value) = False) Then
                Me.SendPropertyChanging()
                Me._COJEJINE = value
                Me.SendPropertyChanged("COJEJINE")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUMDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMDO() As Nullable(Of Date)
        Get
            Return Me._DATUMDO
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal and compares the time as well, so
            ' changing only the time of day counts as a change.
            If (Me._DATUMDO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUMDO = value
                Me.SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUMOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMOD() As Nullable(Of Date)
        Get
            Return Me._DATUMOD
        End Get
        Set(value As Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUMOD = value
                Me.SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    <Column(Storage:="_FORMA", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property FORMA() As String
        Get
            Return Me._FORMA
        End Get
        Set(value As String)
            If (String.Equals(Me._FORMA, value) = False) Then
                Me.SendPropertyChanging()
                Me._FORMA = value
                Me.SendPropertyChanged("FORMA")
            End If
        End Set
    End Property

    <Column(Storage:="_FUNKCE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property FUNKCE() As Nullable(Of Integer)
        Get
            Return Me._FUNKCE
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._FUNKCE.Equals(value) = False) Then
                ' Once FUNKCEFUNKCE has been loaded or assigned, the key may only change through
                ' that navigation property. For example, reading FUNKCEFUNKCE and then setting
                ' FUNKCE = 5 throws, while setting FUNKCE to its current value does not, because
                ' the equality test comes first.
                If Me._FUNKCEFUNKCE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._FUNKCE = value
                Me.SendPropertyChanged("FUNKCE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the database assigns the identity and LINQ to SQL
    ''' reads it back into _ID after the insert; before that the value is the field's default 0.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_JINE", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property JINE() As Nullable(Of Decimal)
        Get
            Return Me._JINE
        End Get
        Set(value As Nullable(Of Decimal))
            ' Decimal equality compares value, not scale, so changing 1.0 to 1.00 raises no events
            ' and leaves the row unmodified.
            If (Me._JINE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._JINE = value
                Me.SendPropertyChanged("JINE")
            End If
        End Set
    End Property

    <Column(Storage:="_MZDA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property MZDA() As Nullable(Of Decimal)
        Get
            Return Me._MZDA
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._MZDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._MZDA = value
                Me.SendPropertyChanged("MZDA")
            End If
        End Set
    End Property

    <Column(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKRSEK() As Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._OKRSEK.Equals(value) = False) Then
                ' Same guard as FUNKCE: the key is frozen here once OKRSEKOKRSEK has a loaded or
                ' assigned value.
                If Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property

    <Column(Storage:="_OSOBNI", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property OSOBNI() As Nullable(Of Decimal)
        Get
            Return Me._OSOBNI
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._OSOBNI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OSOBNI = value
                Me.SendPropertyChanged("OSOBNI")
            End If
        End Set
    End Property

    <Column(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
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

    <Column(Storage:="_PRACOVISTE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVISTE() As Nullable(Of Integer)
        Get
            Return Me._PRACOVISTE
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._PRACOVISTE.Equals(value) = False) Then
                ' Same guard as FUNKCE, tied to PRACOVISTEPRACOVISTE.
                If Me._PRACOVISTEPRACOVISTE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVISTE = value
                Me.SendPropertyChanged("PRACOVISTE")
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._PRACOVNIK.Equals(value) = False) Then
                ' Same guard as FUNKCE, tied to PRACOVNIKPRACOVNIK.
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
    ''' TinyInt maps to Byte, so the value stays within 0 to 255; under Option Strict a wider number
    ''' needs an explicit conversion, and converting 256 overflows.
    ''' </summary>
    <Column(Storage:="_REZIM", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property REZIM() As Nullable(Of Byte)
        Get
            Return Me._REZIM
        End Get
        Set(value As Nullable(Of Byte))
            If (Me._REZIM.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._REZIM = value
                Me.SendPropertyChanged("REZIM")
            End If
        End Set
    End Property

    <Column(Storage:="_RIZIKO", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property RIZIKO() As Nullable(Of Decimal)
        Get
            Return Me._RIZIKO
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._RIZIKO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._RIZIKO = value
                Me.SendPropertyChanged("RIZIKO")
            End If
        End Set
    End Property

    <Column(Storage:="_STUPEN", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property STUPEN() As Nullable(Of Byte)
        Get
            Return Me._STUPEN
        End Get
        Set(value As Nullable(Of Byte))
            If (Me._STUPEN.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._STUPEN = value
                Me.SendPropertyChanged("STUPEN")
            End If
        End Set
    End Property

    <Column(Storage:="_TRIDA", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRIDA() As Nullable(Of Byte)
        Get
            Return Me._TRIDA
        End Get
        Set(value As Nullable(Of Byte))
            If (Me._TRIDA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._TRIDA = value
                Me.SendPropertyChanged("TRIDA")
            End If
        End Set
    End Property

    <Column(Storage:="_UVAZEK", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property UVAZEK() As Nullable(Of Decimal)
        Get
            Return Me._UVAZEK
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._UVAZEK.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._UVAZEK = value
                Me.SendPropertyChanged("UVAZEK")
            End If
        End Set
    End Property

    <Column(Storage:="_ZAKLAD", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZAKLAD() As Nullable(Of Decimal)
        Get
            Return Me._ZAKLAD
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._ZAKLAD.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZAKLAD = value
                Me.SendPropertyChanged("ZAKLAD")
            End If
        End Set
    End Property

    <Column(Storage:="_ZASMENY", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZASMENY() As Nullable(Of Decimal)
        Get
            Return Me._ZASMENY
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._ZASMENY.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZASMENY = value
                Me.SendPropertyChanged("ZASMENY")
            End If
        End Set
    End Property

    <Column(Storage:="_ZAVEDENI", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZAVEDENI() As Nullable(Of Decimal)
        Get
            Return Me._ZAVEDENI
        End Get
        Set(value As Nullable(Of Decimal))
            If (Me._ZAVEDENI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZAVEDENI = value
                Me.SendPropertyChanged("ZAVEDENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the value 2 turns on the ROZSAH range check in OnValidate.
    ''' </summary>
    <Column(Storage:="_FORMA_ZENTETRO", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property FORMA_ZENTETRO() As Integer
        Get
            Return Me._FORMA_ZENTETRO
        End Get
        Set(value As Integer)
            If ((Me._FORMA_ZENTETRO = value) = False) Then
                Me.SendPropertyChanging()
                Me._FORMA_ZENTETRO = value
                Me.SendPropertyChanged("FORMA_ZENTETRO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimal places and has a narrower range than Money.
    ''' </summary>
    <Column(Storage:="_UVAZEK_ZENTETRO", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property UVAZEK_ZENTETRO() As Decimal
        Get
            Return Me._UVAZEK_ZENTETRO
        End Get
        Set(value As Decimal)
            If ((Me._UVAZEK_ZENTETRO = value) = False) Then
                Me.SendPropertyChanging()
                Me._UVAZEK_ZENTETRO = value
                Me.SendPropertyChanged("UVAZEK_ZENTETRO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Short mirrors SmallInt; the 1 to 300 range is checked only in OnValidate, never in this
    ''' setter.
    ''' </summary>
    <Column(Storage:="_ROZSAH", DbType:="SmallInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ROZSAH() As Short
        Get
            Return Me._ROZSAH
        End Get
        Set(value As Short)
            If ((Me._ROZSAH = value) = False) Then
                Me.SendPropertyChanging()
                Me._ROZSAH = value
                Me.SendPropertyChanged("ROZSAH")
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNI_POZICE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNI_POZICE() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNI_POZICE
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._PRACOVNI_POZICE.Equals(value) = False) Then
                ' Same guard as FUNKCE, tied to PRACOVNI_POZICEPRACOVNI_POZICE.
                If Me._PRACOVNI_POZICEPRACOVNI_POZICE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVNI_POZICE = value
                Me.SendPropertyChanged("PRACOVNI_POZICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets the related FUNKCE object and keeps three things consistent: the EntityRef, the FUNKCE
    ''' key field, and the old and new parents' KARIERAs collections.
    ''' </summary>
    <Association(Name:="FK_KARIERA_FUNKCE", Storage:="_FUNKCEFUNKCE", ThisKey:="FUNKCE", OtherKey:="ID", IsForeignKey:=True)>
    Public Property FUNKCEFUNKCE() As FUNKCE
        Get
            Return Me._FUNKCEFUNKCE.Entity
        End Get
        Set(value As FUNKCE)
            Dim previousValue As FUNKCE = Me._FUNKCEFUNKCE.Entity
            ' Runs even when the value is unchanged if the reference was never loaded or assigned,
            ' so assigning Nothing to a fresh object still marks it as assigned and freezes the
            ' FUNKCE key setter.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._FUNKCEFUNKCE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before Remove, so any code reacting to the removal that
                ' reads or sets this property back finds it already empty, and the setter's
                ' equality test stops it from running again.
                If (previousValue IsNot Nothing) Then
                    Me._FUNKCEFUNKCE.Entity = Nothing
                    previousValue.KARIERAs.Remove(Me)
                End If
                Me._FUNKCEFUNKCE.Entity = value
                If (value IsNot Nothing) Then
                    value.KARIERAs.Add(Me)
                    ' Writes the field, not the FUNKCE property, because the property would throw
                    ' now that the EntityRef holds an assigned value. Assigning a FUNKCE with ID 7
                    ' sets the key to 7; assigning Nothing empties it.
                    Me._FUNKCE = value.ID
                Else
                    Me._FUNKCE = New Nullable(Of Integer)()
                End If
                ' Only the navigation name is announced; listeners watching FUNKCE get no
                ' PropertyChanged for the key, though it changed too.
                Me.SendPropertyChanged("FUNKCEFUNKCE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as FUNKCEFUNKCE, for OKRSEK: detach from the old parent, attach to the new one,
    ''' and copy its ID into the key field.
    ''' </summary>
    <Association(Name:="FK_KARIERA_OKRSEK", Storage:="_OKRSEKOKRSEK", ThisKey:="OKRSEK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property OKRSEKOKRSEK() As OKRSEK
        Get
            Return Me._OKRSEKOKRSEK.Entity
        End Get
        Set(value As OKRSEK)
            Dim previousValue As OKRSEK = Me._OKRSEKOKRSEK.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (previousValue IsNot Nothing) Then
                    Me._OKRSEKOKRSEK.Entity = Nothing
                    previousValue.KARIERAs.Remove(Me)
                End If
                Me._OKRSEKOKRSEK.Entity = value
                If (value IsNot Nothing) Then
                    value.KARIERAs.Add(Me)
                    Me._OKRSEK = value.ID
                Else
                    Me._OKRSEK = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("OKRSEKOKRSEK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as FUNKCEFUNKCE, for PRACOVISTE and its key field.
    ''' </summary>
    <Association(Name:="FK_KARIERA_PRACOVISTE", Storage:="_PRACOVISTEPRACOVISTE", ThisKey:="PRACOVISTE", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVISTEPRACOVISTE() As PRACOVISTE
        Get
            Return Me._PRACOVISTEPRACOVISTE.Entity
        End Get
        Set(value As PRACOVISTE)
            Dim previousValue As PRACOVISTE = Me._PRACOVISTEPRACOVISTE.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PRACOVISTEPRACOVISTE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (previousValue IsNot Nothing) Then
                    Me._PRACOVISTEPRACOVISTE.Entity = Nothing
                    previousValue.KARIERAs.Remove(Me)
                End If
                Me._PRACOVISTEPRACOVISTE.Entity = value
                If (value IsNot Nothing) Then
                    value.KARIERAs.Add(Me)
                    Me._PRACOVISTE = value.ID
                Else
                    Me._PRACOVISTE = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PRACOVISTEPRACOVISTE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as FUNKCEFUNKCE, for PRACOVNI_POZICE and its key field.
    ''' </summary>
    <Association(Name:="FK_KARIERA_PRACOVNI_POZICE", Storage:="_PRACOVNI_POZICEPRACOVNI_POZICE", ThisKey:="PRACOVNI_POZICE", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNI_POZICEPRACOVNI_POZICE() As PRACOVNI_POZICE
        Get
            Return Me._PRACOVNI_POZICEPRACOVNI_POZICE.Entity
        End Get
        Set(value As PRACOVNI_POZICE)
            Dim previousValue As PRACOVNI_POZICE = Me._PRACOVNI_POZICEPRACOVNI_POZICE.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PRACOVNI_POZICEPRACOVNI_POZICE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (previousValue IsNot Nothing) Then
                    Me._PRACOVNI_POZICEPRACOVNI_POZICE.Entity = Nothing
                    previousValue.KARIERAs.Remove(Me)
                End If
                Me._PRACOVNI_POZICEPRACOVNI_POZICE.Entity = value
                If (value IsNot Nothing) Then
                    value.KARIERAs.Add(Me)
                    Me._PRACOVNI_POZICE = value.ID
                Else
                    Me._PRACOVNI_POZICE = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PRACOVNI_POZICEPRACOVNI_POZICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as FUNKCEFUNKCE, for PRACOVNIK; ToString reads this reference for the worker's
    ''' name.
    ''' </summary>
    <Association(Name:="FK_KARIERA_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (previousValue IsNot Nothing) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.KARIERAs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (value IsNot Nothing) Then
                    value.KARIERAs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before a field is written so a change tracker can copy the original values first;
    ''' swapping the order with the write would let it copy the new value instead. The check on the
    ''' hidden event field skips the raise when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike PropertyChanging, each raise allocates new args carrying the property name, so
    ''' listeners can tell which property changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
