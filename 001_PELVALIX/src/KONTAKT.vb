' Maps the dbo.KONTAKT table to a LINQ to SQL entity for one contact row that belongs to a client.
' Each column property skips equal values; otherwise it raises PropertyChanging with a shared
' empty-name argument, stores the value and raises PropertyChanged. Some setters also raise
' notifications for read-only properties derived from them. The KLIENT key and the KLIENTKLIENT
' association are kept in step, including the client's KONTAKTs collection. Inserts and updates
' are validated through OnValidate while validuj is set, and the type and relationship names are
' looked up through a second context held per instance.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<MetadataType(GetType(Metadata.KONTAKT))> _
<Table(Name:="dbo.KONTAKT")> _
Partial Public Class KONTAKT
    Inherits BaseBusiness
    Implements ICloneable, INotifyPropertyChanging, INotifyPropertyChanged

    Friend Mesta As String()

    ''' <summary>
    ''' Second context, obtained once per instance at construction and used only by the
    ''' TypKontaktuNazev and VztahNazev lookups.
    ''' </summary>
    Private myContext As DDataContext = GetAnotherContext()

    ''' <summary>
    ''' Backing fields named by each Column attribute's Storage, so LINQ to SQL reads and writes
    ''' them directly when materializing rows, bypassing the setters and their notifications.
    ''' </summary>
    Private _ID As Integer
    Private _JMENO As String
    Private _KLIENT As Integer
    Private _MESTO As String
    Private _MOBIL As String
    Private _PRIJMENI As String
    Private _PSC As String
    Private _TEL2 As String
    Private _TELEFON As String
    Private _TEXT As String
    Private _TYPKONTAKTU As Nullable(Of Integer)
    Private _ULICE As String
    Private _VZTAH As Nullable(Of Integer)
    Private _JEVYCHOZI As Boolean
    Private _EMAIL As String
    Private _STAT As String
    Private _ANONYM As Boolean
    Private _PSEUDO As Boolean
    Private _INFORMOVAT As Boolean
    Private _INFORMOVAT_TEXT As String
    Private _HESLO As String
    Private _ADRESA_VALID As Nullable(Of Boolean)
    ''' <summary>
    ''' Holds the client entity; once it has a loaded or assigned value, the KLIENT key can no
    ''' longer be set directly.
    ''' </summary>
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)

    ''' <summary>
    ''' One shared argument instance with an empty property name is reused for every
    ''' PropertyChanging raise; the empty name tells listeners the object as a whole is about to
    ''' change, so no per-property allocation is needed.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Inverse of INFORMOVAT; OnINFORMOVATChanged raises its change notification so bindings
    ''' refresh.
    ''' </summary>
    Public ReadOnly Property INFORMOVAT_OMEZENE As Boolean
        Get
            Return Not INFORMOVAT
        End Get
    End Property

    Public ReadOnly Property NOT_ANONYM As Boolean
        Get
            Return Not ANONYM
        End Get
    End Property
    ''' <summary>
    ''' PSEUDO is consulted only when ANONYM is true; for example, ANONYM = False with PSEUDO = True
    ''' still yields the NEBYL message.
    ''' </summary>
    Public ReadOnly Property ANONYM_TEXT As String
        Get
            If ANONYM Then
                If PSEUDO Then Return "Kontakt klienta BYL pseudomizován."
                Return "Kontakt klienta BYL anonymizován."
            Else
                Return "Kontakt klienta NEBYL anonymizován."
            End If
        End Get
    End Property

    ''' <summary>
    ''' Names ten text columns, spelled exactly as the property names; ID, KLIENT, TEXT, the flags,
    ''' INFORMOVAT_TEXT and HESLO are not listed.
    ''' </summary>
    Public Overrides ReadOnly Property GDPR As String()
        Get
            Return New String() {
                "PRIJMENI", "JMENO", "MESTO", "PSC", "ULICE", "MOBIL", "TELEFON",
                "TEL2", "EMAIL", "STAT"
            }
        End Get
    End Property

    ''' <summary>
    ''' Returns an empty string when no type is set; otherwise it reads NAZEV from the record found
    ''' through myContext. OnTYPKONTAKTUChanged re-notifies it when the key changes.
    ''' </summary>
    Public ReadOnly Property TypKontaktuNazev As String
        Get
            If Not TYPKONTAKTU.HasValue Then Return String.Empty

            Return FindTypKontaktu(TYPKONTAKTU.Value, myContext).NAZEV
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as TypKontaktuNazev, driven by VZTAH and refreshed by OnVZTAHChanged.
    ''' </summary>
    Public ReadOnly Property VztahNazev As String
        Get
            If Not VZTAH.HasValue Then Return String.Empty

            Return FindVztah(VZTAH.Value, myContext).NAZEV
        End Get
    End Property
    ''' <summary>
    ''' The copy is built through the constructor, so OnCreated defaults apply first, and
    ''' PropertyHandler.SetProperties then copies values from this instance onto it.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim kopie As KONTAKT = New KONTAKT

        PropertyHandler.SetProperties(Me, kopie)
        Return kopie
    End Function

    Public Overrides Function ToString() As String
        Try
            Dim format As String = "Kontakt klienta - {0}, Klient={1}, Typ={2}"

            ' Rebuilds an ID-to-name map of every contact type on each call; ID is nullable there,
            ' so .Value is taken for the key.
            Dim sTYPKONTAKTU As Dictionary(Of Integer, String) = VsechnyTypykontaktu.ToDictionary(Function(f) f.ID.Value, Function(f) f.NAZEV)

            ' Prefers the client's PRAJM when the client entity is available; otherwise it prints
            ' the raw KLIENT key number.
            If Me.KLIENTKLIENT IsNot Nothing Then
                ' If TYPKONTAKTU is empty or missing from the map, the lookup throws and the Catch
                ' returns just the type name, "KONTAKT".
                Return String.Format(format, PRIJMENI, KLIENTKLIENT.PRAJM, sTYPKONTAKTU(TYPKONTAKTU))
            Else
                Return String.Format(format, PRIJMENI, KLIENT, sTYPKONTAKTU(TYPKONTAKTU))
            End If
        Catch
            Return Me.GetType.Name
        End Try

    End Function

    ''' <summary>
    ''' None and Delete are skipped, so a row being removed is never rejected over its field values.
    ''' Inserts and updates are checked only while validuj is set, running ValidujDleAnotaci and
    ''' then VyhodChyby in that order.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Not (action = Data.Linq.ChangeAction.None Or action = Data.Linq.ChangeAction.Delete) AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    ''' <summary>
    ''' INFORMOVAT_TEXT and HESLO map to NOT NULL columns with CanBeNull False, so a new contact
    ''' starts them at an empty string instead of Nothing. Setting INFORMOVAT to True goes through
    ''' its setter and so also clears the text via OnINFORMOVATChanged.
    ''' </summary>
    Private Sub OnCreated()
        INFORMOVAT = True
        INFORMOVAT_TEXT = ""
        HESLO = ""
    End Sub

    ''' <summary>
    ''' Receives the incoming postcode before the change notifications. Its body is empty, so
    ''' postcodes are stored exactly as given.
    ''' </summary>
    Private Sub OnPSCChanging(value As String)

    End Sub

    ''' <summary>
    ''' Raised after the TYPKONTAKTU notification so bound views re-read the derived name.
    ''' </summary>
    Private Sub OnTYPKONTAKTUChanged()
        SendPropertyChanged("TypKontaktuNazev")
    End Sub

    Private Sub OnVZTAHChanged()
        SendPropertyChanged("VztahNazev")
    End Sub

    ''' <summary>
    ''' Turning informing back on discards any stored reason text; turning it off keeps the existing
    ''' text. The derived flag is notified after the text is updated.
    ''' </summary>
    Private Sub OnINFORMOVATChanged()
        If INFORMOVAT Then INFORMOVAT_TEXT = ""
        SendPropertyChanged("INFORMOVAT_OMEZENE")
    End Sub

    ''' <summary>
    ''' The association starts as a default EntityRef with nothing loaded or assigned, which leaves
    ''' the KLIENT setter usable. OnCreated runs last so its defaults go through the property
    ''' setters.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._KLIENTKLIENT = CType(Nothing, EntityRef(Of KLIENT))
        OnCreated()
    End Sub

    ''' <summary>
    ''' Identity key filled by the database; AutoSync.OnInsert writes the generated value back into
    ''' _ID after the insert.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Every setter follows this order: compare, raise PropertyChanging before storing,
            ' then raise PropertyChanged. LINQ to SQL change tracking keeps the original values
            ' when PropertyChanging fires, so that raise must come before the field is
            ' overwritten.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DbType lengths here and on the other text columns are only declarations; these setters
    ''' accept strings of any length.
    ''' </summary>
    <Column(Storage:="_JMENO", DbType:="NVarChar(15)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(value As String)
            ' The shared String.Equals treats two Nothing values as equal and Nothing against ""
            ' as different, so clearing a value to "" still counts as a change.
            If (String.Equals(Me._JMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._JMENO = value
                Me.SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <Column(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(value As Integer)
            If ((Me._KLIENT = value) = False) Then
                ' Once the client entity is loaded or assigned, the key cannot be changed here
                ' without desynchronizing the two; changes must go through KLIENTKLIENT, which
                ' writes _KLIENT itself.
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    <Column(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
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

    <Column(Storage:="_MOBIL", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property MOBIL() As String
        Get
            Return Me._MOBIL
        End Get
        Set(value As String)
            If (String.Equals(Me._MOBIL, value) = False) Then
                Me.SendPropertyChanging()
                Me._MOBIL = value
                Me.SendPropertyChanged("MOBIL")
            End If
        End Set
    End Property

    <Column(Storage:="_PRIJMENI", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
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

    <Column(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                ' The hook sees the new value before any notification is raised and before the
                ' field is overwritten.
                Me.OnPSCChanging(value)
                Me.SendPropertyChanging()
                Me._PSC = value
                Me.SendPropertyChanged("PSC")
            End If
        End Set
    End Property

    <Column(Storage:="_TEL2", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TEL2() As String
        Get
            Return Me._TEL2
        End Get
        Set(value As String)
            If (String.Equals(Me._TEL2, value) = False) Then
                Me.SendPropertyChanging()
                Me._TEL2 = value
                Me.SendPropertyChanged("TEL2")
            End If
        End Set
    End Property

    <Column(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(value As String)
            If (String.Equals(Me._TELEFON, value) = False) Then
                Me.SendPropertyChanging()
                Me._TELEFON = value
                Me.SendPropertyChanged("TELEFON")
            End If
        End Set
    End Property

    <Column(Storage:="_TEXT", DbType:="NText", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(value As String)
            If (String.Equals(Me._TEXT, value) = False) Then
                Me.SendPropertyChanging()
                Me._TEXT = value
                Me.SendPropertyChanged("TEXT")
            End If
        End Set
    End Property

    <Column(Storage:="_TYPKONTAKTU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TYPKONTAKTU() As Nullable(Of Integer)
        Get
            Return Me._TYPKONTAKTU
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable Equals treats Nothing against Nothing as equal and, for example, 3 against
            ' Nothing as different, so clearing the type raises notifications.
            If (Me._TYPKONTAKTU.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._TYPKONTAKTU = value
                Me.SendPropertyChanged("TYPKONTAKTU")
                Me.OnTYPKONTAKTUChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)> _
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

    <Column(Storage:="_VZTAH", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VZTAH() As Nullable(Of Integer)
        Get
            Return Me._VZTAH
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._VZTAH.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._VZTAH = value
                Me.SendPropertyChanged("VZTAH")
                Me.OnVZTAHChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_JEVYCHOZI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JEVYCHOZI() As Boolean
        Get
            Return Me._JEVYCHOZI
        End Get
        Set(value As Boolean)
            If ((Me._JEVYCHOZI = value) = False) Then
                Me.SendPropertyChanging()
                Me._JEVYCHOZI = value
                Me.SendPropertyChanged("JEVYCHOZI")
            End If
        End Set
    End Property

    <Column(Storage:="_EMAIL", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property EMAIL() As String
        Get
            Return Me._EMAIL
        End Get
        Set(value As String)
            If (String.Equals(Me._EMAIL, value) = False) Then
                Me.SendPropertyChanging()
                Me._EMAIL = value
                Me.SendPropertyChanged("EMAIL")
            End If
        End Set
    End Property

    <Column(Storage:="_STAT", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property STAT() As String
        Get
            Return Me._STAT
        End Get
        Set(value As String)
            If (String.Equals(Me._STAT, value) = False) Then
                Me.SendPropertyChanging()
                Me._STAT = value
                Me.SendPropertyChanged("STAT")
            End If
        End Set
    End Property

    <Column(Storage:="_ANONYM", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ANONYM() As Boolean
        Get
            Return Me._ANONYM
        End Get
        Set(value As Boolean)
            If ((Me._ANONYM = value) = False) Then
                Me.SendPropertyChanging()
                Me._ANONYM = value
                Me.SendPropertyChanged("ANONYM")
            End If
        End Set
    End Property

    <Column(Storage:="_PSEUDO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PSEUDO() As Boolean
        Get
            Return Me._PSEUDO
        End Get
        Set(value As Boolean)
            If ((Me._PSEUDO = value) = False) Then
                Me.SendPropertyChanging()
                Me._PSEUDO = value
                Me.SendPropertyChanged("PSEUDO")
            End If
        End Set
    End Property

    <Column(Storage:="_INFORMOVAT", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property INFORMOVAT() As Boolean
        Get
            Return Me._INFORMOVAT
        End Get
        Set(value As Boolean)
            If ((Me._INFORMOVAT = value) = False) Then
                Me.SendPropertyChanging()
                Me._INFORMOVAT = value
                Me.SendPropertyChanged("INFORMOVAT")
                ' The hook runs after the field is stored, because it reads INFORMOVAT to decide
                ' whether to clear the reason text.
                Me.OnINFORMOVATChanged()
            End If
        End Set
    End Property

    <Column(Storage:="_INFORMOVAT_TEXT", DbType:="VarChar(500) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property INFORMOVAT_TEXT() As String
        Get
            Return Me._INFORMOVAT_TEXT
        End Get
        Set(value As String)
            If (String.Equals(Me._INFORMOVAT_TEXT, value) = False) Then
                Me.SendPropertyChanging()
                Me._INFORMOVAT_TEXT = value
                Me.SendPropertyChanged("INFORMOVAT_TEXT")
            End If
        End Set
    End Property

    <Column(Storage:="_HESLO", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property HESLO() As String
        Get
            Return Me._HESLO
        End Get
        Set(value As String)
            If (String.Equals(Me._HESLO, value) = False) Then
                Me.SendPropertyChanging()
                Me._HESLO = value
                Me.SendPropertyChanged("HESLO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Three-state flag: True, False, or Nothing when the address was never checked.
    ''' </summary>
    <Column(Storage:="_ADRESA_VALID", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)> _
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

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTAKT_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set(value As KLIENT)
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            ' Also proceeds when the value is unchanged but the reference has never been loaded or
            ' assigned, so assigning Nothing at that point still marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before the contact is removed from the old client's
                    ' KONTAKTs. Any re-entry into this setter from that collection therefore finds
                    ' it already empty and stops at the equality check.
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.KONTAKTs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If ((value Is Nothing) = False) Then
                    value.KONTAKTs.Add(Me)
                    ' Writes _KLIENT directly rather than through KLIENT, whose setter would throw
                    ' now that the reference holds an assigned value.
                    Me._KLIENT = value.ID
                Else
                    ' Detaching from the client resets the key to 0, since the column is an
                    ' Integer and not nullable.
                    Me._KLIENT = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden backing field Visual Basic generates for the event;
        ' the check skips the raise when nobody is subscribed.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' A new argument object is created on each call so that it carries the specific
            ' property name, unlike the shared empty-name argument used for PropertyChanging.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
