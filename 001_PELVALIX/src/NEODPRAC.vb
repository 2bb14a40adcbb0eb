' Maps rows of dbo.NEODPRAC to a LINQ to SQL entity. Each row holds a period from DATUMOD to
' DATUMDO with a reason, a ZAMEK flag, optional start and end coordinates and an optional link to
' a PRACOVNIK row. Every mapped setter raises PropertyChanging before and PropertyChanged after
' storing a changed value, which is how the data context tracks edits. The association setter
' keeps the PRACOVNIK key and the PRACOVNIKPRACOVNIK reference in step. OnValidate trims and
' checks the period before inserts and updates, while POZICE_OD, POZICE_DO and ToString only read
' the mapped values.
Imports System.ComponentModel.DataAnnotations

''' <summary>
''' The data annotations for these properties are supplied through Metadata.NEODPRAC rather than
''' being declared on this class.
''' </summary>
<MetadataTypeAttribute(GetType(Metadata.NEODPRAC)),
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.NEODPRAC")>
Public Class NEODPRAC
    Inherits BaseBusiness
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging call, so
    ''' nothing is allocated per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _DATUMOD As Date

    Private _DATUMDO As Date

    Private _DUVOD As String

    Private _LAT_OD As System.Nullable(Of Double)

    Private _LNG_OD As System.Nullable(Of Double)

    Private _LAT_DO As System.Nullable(Of Double)

    Private _LNG_DO As System.Nullable(Of Double)

    Private _ZAMEK As Boolean

    ''' <summary>
    ''' Holds the deferred PRACOVNIK entity, while _PRACOVNIK stores only its key. The two are
    ''' synchronized in the PRACOVNIKPRACOVNIK setter.
    ''' </summary>
    Private _PRACOVNIKPRACOVNIK As Global.System.Data.Linq.EntityRef(Of PRACOVNIK)

    ''' <summary>
    ''' Poloha [GPS] na začátku, kde
    ''' Lat=Zeměpisná šířka, Lng=Zeměpisná délka
    ''' </summary>
    ReadOnly Property POZICE_OD As GPS
        Get
            ' Returns Nothing unless both coordinates are present, so a half-filled position
            ' yields no GPS. Each call builds a new GPS object.
            If LAT_OD Is Nothing Or LNG_OD Is Nothing Then
                Return Nothing
            Else
                Return New GPS With {
                    .LAT = CDbl(LAT_OD),
                    .LNG = CDbl(LNG_OD)}
            End If
        End Get
    End Property

    ''' <summary>
    ''' Poloha [GPS] na konci, kde
    ''' Lat=Zeměpisná šířka, Lng=Zeměpisná délka
    ''' </summary>
    ReadOnly Property POZICE_DO As GPS
        Get
            ' Applies the same rule as POZICE_OD, using the end coordinates.
            If LAT_DO Is Nothing Or LNG_DO Is Nothing Then
                Return Nothing
            Else
                Return New GPS With {
                    .LAT = CDbl(LAT_DO),
                    .LNG = CDbl(LNG_DO)}
            End If
        End Get
    End Property

    ''' <summary>
    ''' Převedení objektu do lidsky čitelného formátu (např pro logy)
    ''' </summary>
    Public Overrides Function ToString() As String

        Try

            ' Without the reference, the raw key is printed, which is empty when it is null.
            ' Otherwise the referenced row's PRAJM is printed. The {1:d} and {2:d} formats use the
            ' current culture's short date, so the hours are not shown.
            If Me.PRACOVNIKPRACOVNIK Is Nothing Then
                Return String.Format("Neodpracováné dny - Pracovník={0}, Období={1:d}-{2:d}, Důvod={3}",
                                                         PRACOVNIK, DATUMOD, DATUMDO, DUVOD)
            Else
                Return String.Format("Neodpracováné dny - Pracovník={0}, Období={1:d}-{2:d}, Důvod={3}",
                                                         PRACOVNIKPRACOVNIK.PRAJM, DATUMOD, DATUMDO, DUVOD)
            End If

        Catch ex As Exception
            ' Any failure while formatting or reading the reference falls back to the type name
            ' instead of propagating.
            Return Me.GetType.Name
        End Try

    End Function

#Region "Validace a konstruktor"
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Only inserts and updates are checked, so None and Delete pass straight through.
        ' Validation is also skipped entirely when validuj is False.
        If action <> Data.Linq.ChangeAction.None And action <> Data.Linq.ChangeAction.Delete Then
            If Me.validuj Then

                ' Seconds and sub-second parts are dropped before checking, so 10:15:42.5 becomes
                ' 10:15:00. The assignment goes through the properties, so change notifications
                ' fire and the entity holds the trimmed values afterwards.
                DATUMOD = New DateTime(DATUMOD.Year, DATUMOD.Month, DATUMOD.Day, DATUMOD.Hour, DATUMOD.Minute, 0)
                DATUMDO = New DateTime(DATUMDO.Year, DATUMDO.Month, DATUMDO.Day, DATUMDO.Hour, DATUMDO.Minute, 0)
                ValidujDleAnotaci()
                ' An equal start and end pass. Only a start later than the end is an error, and it
                ' is reported against DATUMDO.
                If DATUMOD > DATUMDO Then
                    PridejValidacniChybu("Datum od musí být menší než datum do.", "DATUMDO")
                End If
                ' Year and month must both match. A period from 22:00 on a month's last day to
                ' 02:00 on the next day fails here even though the start precedes the end.
                If DATUMOD.Year <> DATUMDO.Year Or DATUMOD.Month <> DATUMDO.Month Then
                    PridejValidacniChybu("Časové období musí být v rámci jednoho měsíce.", "DATUMDO")
                End If


                ' VyhodChyby runs after all the checks, so every error added above for
                ' annotations, order and month is pending when it is called.
                VyhodChyby()
            End If
        End If
    End Sub

    Private Sub OnCreated()
        ' The default period starts today at the start of the current hour and lasts one hour. For
        ' example, creating the row at 14:37 gives 14:00 to 15:00, and creating it at 23:xx puts
        ' the end at 00:00 on the next day.
        DATUMOD = Today.AddHours(Now.Hour)
        DATUMDO = DATUMOD.AddHours(1)
    End Sub

    Public Sub New()
        MyBase.New()
        ' The reference starts as an empty EntityRef, so PRACOVNIKPRACOVNIK reads Nothing until it
        ' is assigned or loaded. OnCreated then sets the default period.
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, Global.System.Data.Linq.EntityRef(Of PRACOVNIK))
        OnCreated()
    End Sub
#End Region

    ''' <summary>
    ''' The database identity generates the ID, and AutoSync copies it back into the entity after
    ''' insert. UpdateCheck.Never on this column and on every other column keeps them out of
    ''' optimistic concurrency checks on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                ' PropertyChanging is raised before the field changes so the change tracker can
                ' capture the original value, and every setter follows this order.
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Changing the raw key is refused once the reference has been loaded or assigned. In
            ' that case change PRACOVNIKPRACOVNIK instead, whose setter writes this key itself.
            If (Me._PRACOVNIK.Equals(value) = False) Then
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DATUMOD() As Date
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMOD = value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUMOD = value
                Me.SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DATUMDO() As Date
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMDO = value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUMDO = value
                Me.SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUVOD", DbType:="VarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DUVOD() As String
        Get
            Return Me._DUVOD
        End Get
        Set(ByVal value As String)
            ' String.Equals treats Nothing and an empty string as different, so switching between
            ' them counts as a change and raises both events.
            If (String.Equals(Me._DUVOD, value) = False) Then
                Me.SendPropertyChanging()
                Me._DUVOD = value
                Me.SendPropertyChanged("DUVOD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT_OD", DbType:="Float", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property LAT_OD() As System.Nullable(Of Double)
        Get
            Return Me._LAT_OD
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable Equals compares both HasValue and the value, so going from Nothing to a
            ' number or back counts as a change.
            If (Me._LAT_OD.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LAT_OD = value
                Me.SendPropertyChanged("LAT_OD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG_OD", DbType:="Float", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property LNG_OD() As System.Nullable(Of Double)
        Get
            Return Me._LNG_OD
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LNG_OD.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LNG_OD = value
                Me.SendPropertyChanged("LNG_OD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT_DO", DbType:="Float", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property LAT_DO() As System.Nullable(Of Double)
        Get
            Return Me._LAT_DO
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LAT_DO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LAT_DO = value
                Me.SendPropertyChanged("LAT_DO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG_DO", DbType:="Float", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property LNG_DO() As System.Nullable(Of Double)
        Get
            Return Me._LNG_DO
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LNG_DO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LNG_DO = value
                Me.SendPropertyChanged("LNG_DO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ZAMEK() As Boolean
        Get
            Return Me._ZAMEK
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ZAMEK = value) = False) Then
                Me.SendPropertyChanging()
                Me._ZAMEK = value
                Me.SendPropertyChanged("ZAMEK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Joins this row's PRACOVNIK column to PRACOVNIK.ID through the foreign key
    ''' FK_NEODPRAC_PRACOVNIK.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_NEODPRAC_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            ' The body also runs when the new value equals the old one but the reference was never
            ' loaded or assigned, so the first assignment marks it as assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    ' The row is removed from the old PRACOVNIK's NEODPRACs and added to the new
                    ' one's, which keeps both sides of the relation consistent in memory.
                    previousValue.NEODPRACs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If ((value Is Nothing) = False) Then
                    value.NEODPRACs.Add(Me)
                    ' The key field is written directly, bypassing the PRACOVNIK setter, whose
                    ' check would throw now that a reference is assigned. A Nothing reference
                    ' clears the key to an empty Nullable.
                    Me._PRACOVNIK = New System.Nullable(Of Integer)(value.ID)
                Else
                    Me._PRACOVNIK = New System.Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class
