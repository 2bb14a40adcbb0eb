' Maps one row of dbo.SETRENI to an entity that LINQ to SQL tracks through property-change
' notifications. Each mapped setter compares the new value with its backing field and, only on a
' real change, raises PropertyChanging with shared empty arguments, stores the value and raises
' PropertyChanged with the property's name. Two PRACOVNIK references sit in EntityRef fields that
' stay in step with the integer keys PRACOVNIK and PRACOVNIK2 and with matching collections on the
' PRACOVNIK side. Before an insert or update is accepted, OnValidate trims the two time columns to
' hour and minute and then runs annotation-based validation, while RODINNYSTAV and ToString give
' read-only text views of the row.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reactive.Linq

<MetadataType(GetType(PELVALIX.Metadata.SETRENI))>
<Table(Name:="dbo.SETRENI")>
Partial Public Class SETRENI
    Inherits BaseBusinessWithContext
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Friend Mesta() As String

    ''' <summary>
    ''' Acts only for Insert and Update, because None and Delete are skipped, and only while validuj
    ''' is set. The time trimming comes first so that ValidujDleAnotaci checks the values that will
    ''' actually be sent; VyhodChyby is called after it.
    ''' </summary>
    Private Sub OnValidate(ByVal action As ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            If validuj Then
                'pokud se nechytne chyby pri odesilani na server, tak validace chytne alespon tady
                If CASOD.HasValue Then
                    ' Rebuilds the value on the fixed date 1 Jan 1900, keeping only hour and
                    ' minute, so 3 Mar 2021 14:35:50 becomes 1 Jan 1900 14:35:00. Going through
                    ' the CASOD property raises change events whenever the date part or the
                    ' seconds actually differed.
                    With CASOD.Value
                        CASOD = #1/1/1900#.AddHours(.Hour).AddMinutes(.Minute)
                    End With
                End If
                ' CASDO is trimmed the same way; a null value is left untouched, so either end of
                ' the time range may stay empty.
                If CASDO.HasValue Then
                    With CASDO.Value
                        CASDO = #1/1/1900#.AddHours(.Hour).AddMinutes(.Minute)
                    End With
                End If

                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub



    Private Sub OnPSCChanging(ByVal value As String)

    End Sub

    ''' <summary>
    ''' Kdyz chceme rodinny stav, tak ho ziskame z vlastnosti RODINNYSTAV
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property RODINNYSTAV As String
        Get
            ' STAV is nullable; a null matches none of the Case clauses and, like any code outside
            ' 0 to 7, falls to Case Else and yields an empty string. For example, STAV = 5 returns
            ' the sixth label in the list.
            Select Case STAV
                Case 0
                    Return "Svobodný"
                Case 1
                    Return "Ženatý"
                Case 2
                    Return "Rozvedený"
                Case 3
                    Return "Vdovec"
                Case 4
                    Return "Svobodná"
                Case 5
                    Return "Vdaná"
                Case 6
                    Return "Rozvedená"
                Case 7
                    Return "Vdova"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Metoda na reprezentaci objektu připravená pro windows verze
    ''' </summary>
    ''' <returns></returns>
    Public Overrides Function ToString() As String
        ' Any exception while formatting, for example while reading the PRACOVNIKPRACOVNIK
        ' reference, makes ToString return the type name instead of failing.
        Try
            Dim formatString = "Sociální šetření - Jméno={0}, Šetřeno={1:d}, Provedl={2}"
            ' When the related PRACOVNIK entity is available its PRAJM is shown; otherwise the raw
            ' PRACOVNIK key is printed, which is blank when that key is null. {1:d} prints SETRENO
            ' as a short date in the current culture, and a null SETRENO is also blank.
            If PRACOVNIKPRACOVNIK IsNot Nothing Then
                Return String.Format(formatString, PRAJM, SETRENO, PRACOVNIKPRACOVNIK.PRAJM)
            Else
                Return String.Format(formatString, PRAJM, SETRENO, PRACOVNIK)
            End If
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' One shared instance with an empty property name is reused by every SendPropertyChanging
    ''' call, so nothing is allocated per change, but listeners cannot tell from it which property
    ''' is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing fields named in the Column Storage settings; LINQ to SQL fills these directly when
    ''' it materializes a row, so loading does not go through the setters or raise change events.
    ''' </summary>
    Private _CISLO As Nullable(Of Integer)

    Private _ID As Integer

    Private _JMENO As String

    Private _MESTO As String

    Private _NAHLASIL As String

    Private _NAROZENDNE As Nullable(Of Date)

    Private _PODANO As Nullable(Of Date)

    Private _POZNAMKA As String

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _PRIJMENI As String

    Private _PSC As String

    Private _RODNE As String

    Private _ROZHODNUTI As Nullable(Of Integer)

    Private _SETRENO As Nullable(Of Date)

    Private _STAV As Nullable(Of Integer)

    Private _TELEFON As String

    Private _ULICE As String

    Private _CASOD As Nullable(Of Date)

    Private _CASDO As Nullable(Of Date)

    Private _PRACOVNIK2 As Nullable(Of Integer)

    Private _PRAJM As String

    Private _VYSLEDEK As String

    Private _ADRESA_VALID As Nullable(Of Boolean)

    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _PRACOVNIK2PRACOVNIK As EntityRef(Of PRACOVNIK)

    Public Sub New()
        MyBase.New()
        ' Resetting to the default EntityRef leaves it with no loaded or assigned value, which
        ' lets the PRACOVNIK and PRACOVNIK2 key setters run without throwing until an entity is
        ' attached.
        _PRACOVNIKPRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        _PRACOVNIK2PRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
    End Sub

    <Column(Storage:="_CISLO", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property CISLO() As Nullable(Of Integer)
        Get
            Return _CISLO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable.Equals treats two nulls as equal and a null against a value as different,
            ' so repeating the same value, including Nothing over Nothing, raises no events; the
            ' other nullable setters use the same test.
            If Not _CISLO.Equals(value) Then
                SendPropertyChanging()
                _CISLO = value
                SendPropertyChanged("CISLO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The key is produced by the IDENTITY column and, with AutoSync.OnInsert, read back into _ID
    ''' after the insert, so a new entity holds 0 until it has been submitted.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If _ID <> value Then
                SendPropertyChanging()
                _ID = value
                SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_JMENO", DbType:="NVarChar(12)", UpdateCheck:=UpdateCheck.Never)>
    Public Property JMENO() As String
        Get
            Return _JMENO
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and null-aware here, so Nothing and an empty string count
            ' as different and switching between them raises change events; the same holds for
            ' each string setter.
            If Not String.Equals(_JMENO, value) Then
                SendPropertyChanging()
                _JMENO = value
                SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <Column(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property MESTO() As String
        Get
            Return _MESTO
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_MESTO, value) Then
                SendPropertyChanging()
                _MESTO = value
                SendPropertyChanged("MESTO")
            End If
        End Set
    End Property

    <Column(Storage:="_NAHLASIL", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAHLASIL() As String
        Get
            Return _NAHLASIL
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_NAHLASIL, value) Then
                SendPropertyChanging()
                _NAHLASIL = value
                SendPropertyChanged("NAHLASIL")
            End If
        End Set
    End Property

    <Column(Storage:="_NAROZENDNE", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAROZENDNE() As Nullable(Of Date)
        Get
            Return _NAROZENDNE
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _NAROZENDNE.Equals(value) Then
                SendPropertyChanging()
                _NAROZENDNE = value
                SendPropertyChanged("NAROZENDNE")
            End If
        End Set
    End Property

    <Column(Storage:="_PODANO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property PODANO() As Nullable(Of Date)
        Get
            Return _PODANO
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _PODANO.Equals(value) Then
                SendPropertyChanging()
                _PODANO = value
                SendPropertyChanged("PODANO")
            End If
        End Set
    End Property

    <Column(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA() As String
        Get
            Return _POZNAMKA
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_POZNAMKA, value) Then
                SendPropertyChanging()
                _POZNAMKA = value
                SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return _PRACOVNIK
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not _PRACOVNIK.Equals(value) Then
                ' Once the PRACOVNIKPRACOVNIK reference has been loaded or assigned, the raw key
                ' cannot be changed on its own and the setter throws. The link must then be
                ' changed through PRACOVNIKPRACOVNIK, which updates _PRACOVNIK itself.
                If _PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _PRACOVNIK = value
                SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Column(Storage:="_PRIJMENI", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRIJMENI() As String
        Get
            Return _PRIJMENI
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_PRIJMENI, value) Then
                SendPropertyChanging()
                _PRIJMENI = value
                SendPropertyChanged("PRIJMENI")
            End If
        End Set
    End Property

    <Column(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PSC() As String
        Get
            Return _PSC
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_PSC, value) Then
                ' The hook receives the incoming value before any change event, while PSC still
                ' holds the old value.
                OnPSCChanging(value)
                SendPropertyChanging()
                _PSC = value
                SendPropertyChanged("PSC")
            End If
        End Set
    End Property

    <Column(Storage:="_RODNE", DbType:="NVarChar(13)", UpdateCheck:=UpdateCheck.Never)>
    Public Property RODNE() As String
        Get
            Return _RODNE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_RODNE, value) Then
                SendPropertyChanging()
                _RODNE = value
                SendPropertyChanged("RODNE")
            End If
        End Set
    End Property

    <Column(Storage:="_ROZHODNUTI", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ROZHODNUTI() As Nullable(Of Integer)
        Get
            Return _ROZHODNUTI
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not _ROZHODNUTI.Equals(value) Then
                SendPropertyChanging()
                _ROZHODNUTI = value
                SendPropertyChanged("ROZHODNUTI")
            End If
        End Set
    End Property

    <Column(Storage:="_SETRENO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property SETRENO() As Nullable(Of Date)
        Get
            Return _SETRENO
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _SETRENO.Equals(value) Then
                SendPropertyChanging()
                _SETRENO = value
                SendPropertyChanged("SETRENO")
            End If
        End Set
    End Property

    <Column(Storage:="_STAV", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property STAV() As Nullable(Of Integer)
        Get
            Return _STAV
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not _STAV.Equals(value) Then
                SendPropertyChanging()
                _STAV = value
                SendPropertyChanged("STAV")
            End If
        End Set
    End Property

    <Column(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TELEFON() As String
        Get
            Return _TELEFON
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_TELEFON, value) Then
                SendPropertyChanging()
                _TELEFON = value
                SendPropertyChanged("TELEFON")
            End If
        End Set
    End Property

    <Column(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ULICE() As String
        Get
            Return _ULICE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_ULICE, value) Then
                SendPropertyChanging()
                _ULICE = value
                SendPropertyChanged("ULICE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter stores any date and time as given. Trimming to hour and minute on 1 Jan 1900
    ''' happens only in OnValidate, so until a submit the value may still carry a full date and
    ''' seconds.
    ''' </summary>
    <Column(Storage:="_CASOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property CASOD() As Nullable(Of Date)
        Get
            Return _CASOD
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _CASOD.Equals(value) Then
                SendPropertyChanging()
                _CASOD = value
                SendPropertyChanged("CASOD")
            End If
        End Set
    End Property

    <Column(Storage:="_CASDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property CASDO() As Nullable(Of Date)
        Get
            Return _CASDO
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not _CASDO.Equals(value) Then
                SendPropertyChanging()
                _CASDO = value
                SendPropertyChanged("CASDO")
            End If
        End Set
    End Property

    <Column(Storage:="_PRACOVNIK2", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK2() As Nullable(Of Integer)
        Get
            Return _PRACOVNIK2
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If Not _PRACOVNIK2.Equals(value) Then
                ' Same guard as PRACOVNIK: with PRACOVNIK2PRACOVNIK loaded or assigned, changing
                ' this key directly throws.
                If _PRACOVNIK2PRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                SendPropertyChanging()
                _PRACOVNIK2 = value
                SendPropertyChanged("PRACOVNIK2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed by the database from PRIJMENI, a space and JMENO, with each null replaced by an
    ''' empty string, giving at most 20 + 1 + 12 = 33 characters to match NVarChar(33).
    ''' AutoSync.Always reloads it after each submit, so PRIJMENI 'A' with JMENO null reads back as
    ''' 'A ', and a value set locally lasts only until then.
    ''' </summary>
    <Column(Storage:="_PRAJM", AutoSync:=AutoSync.Always, DbType:="NVarChar(33) NOT NULL", CanBeNull:=False, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never, Expression:="((isnull([PRIJMENI],'')+' ')+isnull([JMENO],''))")>
    Public Property PRAJM() As String
        Get
            Return _PRAJM
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_PRAJM, value) Then
                SendPropertyChanging()
                _PRAJM = value
                SendPropertyChanged("PRAJM")
            End If
        End Set
    End Property

    <Column(Storage:="_VYSLEDEK", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYSLEDEK() As String
        Get
            Return _VYSLEDEK
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_VYSLEDEK, value) Then
                SendPropertyChanging()
                _VYSLEDEK = value
                SendPropertyChanged("VYSLEDEK")
            End If
        End Set
    End Property

    <Column(Storage:="_ADRESA_VALID", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ADRESA_VALID() As Nullable(Of Boolean)
        Get
            Return _ADRESA_VALID
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If Not _ADRESA_VALID.Equals(value) Then
                SendPropertyChanging()
                _ADRESA_VALID = value
                SendPropertyChanged("ADRESA_VALID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_SETRENI_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return _PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = _PRACOVNIKPRACOVNIK.Entity
            ' Runs when the entity actually changes or when the reference was never loaded or
            ' assigned, so even a first assignment of Nothing goes through and marks the reference
            ' as assigned.
            If Not Object.Equals(previousValue, value) OrElse Not _PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    ' Entity is cleared before the removal from the old PRACOVNIK's SETRENIs
                    ' collection. Any call back into this setter caused by that removal then finds
                    ' Nothing already stored and stops at the check above.
                    _PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.SETRENIs.Remove(Me)
                End If
                _PRACOVNIKPRACOVNIK.Entity = value
                If value IsNot Nothing Then
                    value.SETRENIs.Add(Me)
                    ' The key field is written directly rather than through PRACOVNIK, whose
                    ' setter would throw now that the reference is assigned, and no separate
                    ' PropertyChanged is raised for PRACOVNIK. For example, attaching a PRACOVNIK
                    ' with ID 7 sets _PRACOVNIK to 7.
                    _PRACOVNIK = value.ID
                Else
                    ' Detaching clears the key to null as well, so key and reference stay
                    ' consistent.
                    _PRACOVNIK = CType(Nothing, Nullable(Of Integer))
                End If
                SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_SETRENI_PRACOVNIK2", Storage:="_PRACOVNIK2PRACOVNIK", ThisKey:="PRACOVNIK2", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIK2PRACOVNIK() As PRACOVNIK
        Get
            Return _PRACOVNIK2PRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = _PRACOVNIK2PRACOVNIK.Entity
            ' Mirrors PRACOVNIKPRACOVNIK for the second link, but uses the SETRENI_PRACOVNIK2s
            ' collection and the _PRACOVNIK2 key, so one PRACOVNIK can be attached through either
            ' link or both.
            If Not Object.Equals(previousValue, value) OrElse Not _PRACOVNIK2PRACOVNIK.HasLoadedOrAssignedValue Then
                SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    _PRACOVNIK2PRACOVNIK.Entity = Nothing
                    previousValue.SETRENI_PRACOVNIK2s.Remove(Me)
                End If
                _PRACOVNIK2PRACOVNIK.Entity = value
                If value IsNot Nothing Then
                    value.SETRENI_PRACOVNIK2s.Add(Me)
                    _PRACOVNIK2 = value.ID
                Else
                    _PRACOVNIK2 = CType(Nothing, Nullable(Of Integer))
                End If
                SendPropertyChanged("PRACOVNIK2PRACOVNIK")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' RaiseEvent does nothing when no handler is attached; Overridable lets a derived class
        ' replace or extend the notification.
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs carrying the setter's property name is created for every
        ' change.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
