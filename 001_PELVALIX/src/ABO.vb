''' <summary>
''' Validation attributes come from PELVALIX.Metadata.ABO, not from this class.
''' </summary>
<System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.ABO))>
<Global.System.Data.Linq.Mapping.Table(Name:="dbo.ABO")> _
Public Class ABO
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name is reused for every PropertyChanging
    ''' raise, so listeners learn that something is changing but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' POKLADNA and POKLADNA_DATUM have no Column attribute, so LINQ to SQL neither loads nor saves
    ''' them, and their setters raise no change events.
    ''' </summary>
    Private _POKLADNA As Integer

    Private _POKLADNA_DATUM As Date

    Private _ID As Integer

    Private _DATUMIMPORTU As Date

    Private _OBSAHSOUBORU As String

    Private _MD5HASH As String

    Private _POCETDOKLADU As Integer

    Public Property POKLADNA As Integer
        Get
            Return Me._POKLADNA
        End Get
        Set(value As Integer)
            Me._POKLADNA = value
        End Set
    End Property

    Public Property POKLADNA_DATUM As Date
        Get
            Return Me._POKLADNA_DATUM
        End Get
        Set(value As Date)
            Me._POKLADNA_DATUM = value
        End Set
    End Property

    ''' <summary>
    ''' Uses only the date part of DATUMIMPORTU in the current culture's short date form; with
    ''' POCETDOKLADU = 12 the text ends "Počet dokladů = 12".
    ''' </summary>
    Public Overrides Function ToString() As String

        Return String.Format("ABO soubor - Datum: {0:d}; Počet dokladů = {1}", DATUMIMPORTU.Date, POCETDOKLADU)

    End Function

    ''' <summary>
    ''' LINQ to SQL finds a method with this name and signature and calls it for each changed entity
    ''' during SubmitChanges, so a failure here stops the submit.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        ' Only Insert and Update are checked; a delete goes through even when the row holds
        ' invalid data.
        If (Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete))) Then
            ' validuj comes from BaseBusiness; when it is False, the entity is saved with no
            ' checks at all.
            If validuj Then
                ValidujDleAnotaci()

                ' OnCreated sets the content to "", so a new ABO that is never filled fails here
                ' on insert, and so does Nothing.
                If String.IsNullOrEmpty(OBSAHSOUBORU) Then
                    PridejValidacniChybu("Soubor ABO neobsahuje žádná data.", "")
                End If

                ' Runs after both the annotation check and the content check, so errors from both
                ' go through the same call.
                VyhodChyby()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Defaults for a new instance. The setters do raise change events, but nothing has subscribed
    ''' yet, and "" keeps the NOT NULL string columns from receiving Nothing.
    ''' </summary>
    Private Sub OnCreated()

        DATUMIMPORTU = Today
        OBSAHSOUBORU = ""
        MD5HASH = ""
        POCETDOKLADU = 0
        POKLADNA_DATUM = Today

    End Sub

    ''' <summary>
    ''' The base constructor runs before OnCreated, so base state exists by the time the defaults
    ''' are assigned through the setters.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.OnCreated
    End Sub

    ''' <summary>
    ''' Identity key: IsDbGenerated with AutoSync.OnInsert means the value stays 0 until the insert,
    ''' then is read back from the database. UpdateCheck.Never on every column turns off optimistic
    ''' concurrency comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Events fire only when the value really differs, and Changing is raised before the
            ' field is written, so the change tracker can capture the old state.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMIMPORTU", DbType:="DateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DATUMIMPORTU As Date
        Get
            Return Me._DATUMIMPORTU
        End Get
        Set
            If ((Me._DATUMIMPORTU = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUMIMPORTU = value
                Me.SendPropertyChanged("DATUMIMPORTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBSAHSOUBORU", DbType:="NVarChar(MAX) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OBSAHSOUBORU As String
        Get
            Return Me._OBSAHSOUBORU
        End Get
        Set
            ' The shared String.Equals handles Nothing on either side, so going from Nothing to ""
            ' counts as a change.
            If (String.Equals(Me._OBSAHSOUBORU, value) = false) Then
                Me.SendPropertyChanging
                Me._OBSAHSOUBORU = value
                Me.SendPropertyChanged("OBSAHSOUBORU")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Length is not checked in code; a value longer than 32 characters is rejected by the database
    ''' column at submit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MD5HASH", DbType:="VarChar(32) NOT NULL", CanBeNull:=false, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property MD5HASH As String
        Get
            Return Me._MD5HASH
        End Get
        Set
            If (String.Equals(Me._MD5HASH, value) = false) Then
                Me.SendPropertyChanging
                Me._MD5HASH = value
                Me.SendPropertyChanged("MD5HASH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETDOKLADU", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property POCETDOKLADU As Integer
        Get
            Return Me._POCETDOKLADU
        End Get
        Set
            If ((Me._POCETDOKLADU = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._POCETDOKLADU = value
                Me.SendPropertyChanged("POCETDOKLADU")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Checks the compiler-generated event field so RaiseEvent is skipped when no handler is
    ''' attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

''' <summary>
''' Holds one payment record in memory; it has no table mapping and is never saved through LINQ to
''' SQL.
''' </summary>
Public Class ABOPlatebniTransakce
    Public Property UcetProtistrany As String
    Public Property Castka As Decimal
    Public Property VS As String
    Public Property KS As String
    Public Property SS As String
    Public Property DatumValuty As Date
    Public Property DoplnujiciUdaj As String
    Public Property DatumSplatnosti As Date
    Public Property KLIENT_ID As Integer
    Public Property KLIENT_PRAJM As String
    ''' <summary>
    ''' Priradit and the amount properties below are plain auto-properties with no change
    ''' notification.
    ''' </summary>
    Public Property Priradit As Boolean
    Public Property MAPLATIT_UKONY As Decimal = 0
    Public Property MAPLATIT_STRAVA As Decimal = 0
    Public Property MAVRATKA As Decimal = 0
    ''' <summary>
    ''' Obdobi is a public field, not a property, so property-based reflection and data binding do
    ''' not see it.
    ''' </summary>
    Public Obdobi As Date

    Public Sub New()
        ' Obdobi is set from Prvniho applied to today's date whenever an instance is created.
        Obdobi = Prvniho(Today)
    End Sub

End Class
