' Maps one row of the dbo.ROZHODNUTI table as a LINQ to SQL entity: a property for each column,
' plus association properties that link the record to a client, a template, an UKONCENI row and
' child FINPOMERY, QR and UKONY rows. Every column setter follows the same order: skip an
' unchanged value, raise PropertyChanging so a change tracker can take a snapshot, store the
' value, then raise PropertyChanged. Foreign-key ids and their entity references are kept in step.
' The reference setters write the id field directly, and the id setters refuse to run once the
' reference is loaded or assigned. Changing the client id pulls that client's template in through
' OnKLIENTChanged. Before an insert or update, OnValidate rejects a second record for the same
' client and start date, then advances the client's Cdodatku counter.
Option Explicit On

Imports System.Collections.Generic
Imports System.Linq
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' MetadataType links this class to Metadata.ROZHODNUTI, which is where annotation-based rules for
''' these properties are declared rather than on the properties below.
''' </summary>
<System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.ROZHODNUTI))>
<TableAttribute(Name:="dbo.ROZHODNUTI")>
Public Class ROZHODNUTI
    Inherits BaseBusinessWithContext
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Forces IsNew to True even after the database has assigned an ID. Only SetNew writes this
    ''' flag, and only ever to True.
    ''' </summary>
    Private _isNew As Boolean = False

    ''' <summary>
    ''' Backing fields for the mapped columns. Each is named as the Storage of its ColumnAttribute,
    ''' so LINQ to SQL reads and writes them directly when it materializes rows, bypassing the
    ''' setters and their events.
    ''' </summary>
    Private _CISLO As Short?
    Private _CJEDNACI As String
    Private _DDORUCENI As Date?
    Private _DNABYTI As Date?
    Private _DODVOLANI As Date?
    Private _DPODANI As Date?
    Private _DROZHODNUTI As Date?
    Private _DUKONCENI As Date?
    Private _DZAHAJENI As Date?
    Private _EMAIL As String
    Private _FAX As String
    Private _HLAVICKA1 As String
    Private _HLAVICKA2 As String
    Private _HLAVICKA3 As String
    Private _HLAVICKA4 As String
    Private _ID As Integer
    Private _IDZRUSENE As Integer?
    Private _IVSONE As Boolean?
    Private _KLIENT As Integer?
    Private _MAPLATIT As Decimal?
    Private _ODDO As String
    Private _ODVOLALSE As Boolean?
    Private _ODVOLANI As String
    Private _ODVRESULT As String
    Private _OKRSEK As Integer?
    Private _PARAGRAF As String
    Private _PLACENI As String
    Private _PLATIPLNE As Byte?
    Private _PLATNE As Boolean?
    Private _PODPIS1 As String
    Private _POZNAMKA As String
    Private _RSABLONA As Integer?
    Private _SPISOVAZN As String
    Private _TYP As Byte?
    Private _UHRADA As String
    Private _UPOZORNENI As String
    Private _VYRIZUJE As String
    Private _VYRIZUJE2 As String
    Private _ZAHAJENI As Boolean?
    Private _ZDUVODNENI As String
    Private _Podpis2 As String
    Private _Dsmlouvy As Date?
    Private _Cdodatku As Integer?
    Private _UKONCENI As Integer?
    ''' <summary>
    ''' Relationship holders: each EntitySet holds child rows whose ROZHODNUTI column equals this
    ''' ID, and each EntityRef holds the single parent row referenced by KLIENT, RSABLONA or
    ''' UKONCENI.
    ''' </summary>
    Private _FINPOMERies As EntitySet(Of FINPOMERY)
    Private _QRs As EntitySet(Of QR)
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)
    Private _RSABLONARSABLONA As EntityRef(Of RSABLONA)
    Private _UKONCENIUKONCENI As EntityRef(Of UKONCENI)
    Private _UKONies As EntitySet(Of UKONY)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging
    ''' notification. Handlers learn only that something on this object is about to change, not
    ''' which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Marks the record as new regardless of its ID. This class has no way to clear the flag again.
    ''' </summary>
    Public Sub SetNew()
        _isNew = True
    End Sub
    ''' <summary>
    ''' True while ID is still 0, which lasts until the identity value is synced back after an
    ''' insert. It is also True whenever SetNew has been called.
    ''' </summary>
    Public ReadOnly Property IsNew As Boolean
        Get
            Return (Me.ID = 0) Or _isNew
        End Get
    End Property

    ''' <summary>
    ''' Only a MAPLATIT of exactly 0 counts as free. With a null MAPLATIT the comparison yields
    ''' Nothing, which If treats as False, so null reads as not free. Setting True stores 0. Setting
    ''' False clears the amount to null, so an earlier amount such as 150 is lost rather than kept.
    ''' </summary>
    Public Property JeZdarma As Boolean
        Get
            If Me.MAPLATIT = 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(value As Boolean)
            If value Then
                Me.MAPLATIT = 0
            Else
                Me.MAPLATIT = Nothing
            End If
            ' Raised on every set, in addition to the notification the MAPLATIT setter already
            ' sends when the value actually changes.
            SendPropertyChanged("MAPLATIT")
        End Set
    End Property

    ''' <summary>
    ''' Returns an empty string for the UKONCIT type, the "fakultativní činnosti" text when MAPLATIT
    ''' is 0, and "všechny úkony" otherwise, including when the amount is null. A null TYP makes the
    ''' first comparison Nothing, so it falls through to the amount checks.
    ''' </summary>
    Public ReadOnly Property Hradi As String
        Get
            If Me.TYP = TYPSML.UKONCIT Then Return ""
            If Me.MAPLATIT = 0 Then Return "fakultativní činnosti"
            Return "všechny úkony"
        End Get
    End Property

    ''' <summary>
    ''' A null PLATNE compares as Nothing and yields "Ne", the same as False.
    ''' </summary>
    Public ReadOnly Property PlatneSlovy As String
        Get
            If Me.PLATNE = True Then Return "Ano" Else Return "Ne"
        End Get
    End Property

    ''' <summary>
    ''' A null TYP gives the "Připravovaná" label. A TYP outside the five TYPSML values checked here
    ''' returns Nothing, so display code must cope with a null string.
    ''' </summary>
    Public ReadOnly Property TypSlovy As String
        Get
            If Me.TYP Is Nothing Then Return "Připravovaná"
            If Me.TYP = TYPSML.ZAHAJIT Then Return "Zahájit"
            If Me.TYP = TYPSML.NADALE Then Return "Nadále poskytovat"
            If Me.TYP = TYPSML.OMEZIT Then Return "Omezit"
            If Me.TYP = TYPSML.ROZSIRIT Then Return "Rozšířit"
            If Me.TYP = TYPSML.UKONCIT Then Return "Ukončit"
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Shows the client's PRAJM when the client entity is available and the raw client id
    ''' otherwise; a null date or number formats as an empty string. Any exception while building
    ''' the text, for example from lazily loading the client reference, falls back to the type name,
    ''' so this method does not throw.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return String.Format("Smlouva - Klient={0}, Datum={1:d}, Číslo={2}",
            If(Me.KLIENTKLIENT Is Nothing, Me.Klient, Me.KLIENTKLIENT.PRAJM), Me.DZAHAJENI, Me.CISLO)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL finds this method by name and signature and calls it for tracked entities during
    ''' SubmitChanges. The body acts only on inserts and updates, and only while the base flag
    ''' validuj is set.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete Then Return
        If Not validuj Then Return
        ValidujDleAnotaci()
        ' Queries the database for other records of the same client with the same DZAHAJENI,
        ' excluding this one by ID and fetching only ID and CJEDNACI. A new record has ID 0, so
        ' every saved record of that client is compared. Records not yet written to the database
        ' are not seen by this query.
        Dim vadne = (From sml In MyContext.ROZHODNUTIs Where ((sml.ID <> Me.ID) And (sml.DZAHAJENI = Me.DZAHAJENI And sml.KLIENT = Me.KLIENT)) Select New With {sml.ID, sml.CJEDNACI}).ToList
        ' Example: client 7 already has a saved record with CJEDNACI "A/1" and the same start
        ' date. Saving another such record attaches an error to DZAHAJENI that names "A/1". A null
        ' CJEDNACI appears as an empty string in the message.
        If vadne.Count > 0 Then
            PridejValidacniChybu("Nelze mít dvě smlouvy jednoho klienta se stejným datem zahájení úkonů. Pak nejde rozeznat, která z nich je platná. Máte smlouvu číslo " & If(vadne.First.CJEDNACI, String.Empty) & " se stejným datumem jako smlouvu, kterou se chystáte uložit.", "DZAHAJENI")
        End If
        ' The counter update below comes after this call, so it happens only once control returns
        ' from VyhodChyby.
        VyhodChyby()
        ' Advances the client's Cdodatku when this record carries the client's current number. If
        ' the client has 3 and this record has 3, the client moves to 4; a record with 2 leaves it
        ' at 3, and a null record value skips the update. The line reads KLIENTKLIENT, so the
        ' client reference must be resolvable at this point.
        If Me.Cdodatku = Me.KLIENTKLIENT.Cdodatku And Me.Cdodatku.HasValue Then Me.KLIENTKLIENT.Cdodatku = Me.Cdodatku + 1
    End Sub

    ''' <summary>
    ''' Called from the constructor to set the three dates to today's date with no time part. When
    ''' LINQ to SQL materializes a row it also uses the constructor, and then overwrites these
    ''' values with the stored ones.
    ''' </summary>
    Private Sub OnCreated()
        Me.DZAHAJENI = Today
        Me.DPODANI = Today
        Me.DROZHODNUTI = Today
    End Sub

    ''' <summary>
    ''' Runs from the KLIENT setter after the new id has been stored, so FindKlient looks up the
    ''' newly chosen client in MyContext, once for each of the two lines. It copies that client's
    ''' template onto this record.
    ''' </summary>
    Private Sub OnKLIENTChanged()
        ' The template id is set first only while RSABLONARSABLONA has no loaded or
        ' assigned value, because otherwise the RSABLONA setter throws
        ' ForeignKeyReferenceAlreadyHasValueException. The next line sets the id again through the
        ' reference.
        If Not Me._RSABLONARSABLONA.HasLoadedOrAssignedValue Then Me.RSABLONA = FindKlient(Me.KLIENT, MyContext).RSABLONA
        Me.RSABLONARSABLONA = FindKlient(Me.KLIENT, MyContext).RSABLONARSABLONA
    End Sub

    ''' <summary>
    ''' Wires each child collection to its attach and detach callbacks, so adding or removing a row
    ''' also updates that row's back reference. The entity references start empty, and the OnCreated
    ''' defaults are applied last.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._FINPOMERies = New EntitySet(Of FINPOMERY)(AddressOf Me.attach_FINPOMERies, AddressOf Me.detach_FINPOMERies)
        Me._QRs = New EntitySet(Of QR)(AddressOf Me.attach_QRs, AddressOf Me.detach_QRs)
        Me._KLIENTKLIENT = CType(Nothing, EntityRef(Of KLIENT))
        Me._RSABLONARSABLONA = CType(Nothing, EntityRef(Of RSABLONA))
        Me._UKONCENIUKONCENI = CType(Nothing, EntityRef(Of UKONCENI))
        Me._UKONies = New EntitySet(Of UKONY)(AddressOf Me.attach_UKONies, AddressOf Me.detach_UKONies)
        OnCreated()
    End Sub

    ''' <summary>
    ''' Every column mapping here uses UpdateCheck.Never, so none of these values appear in the
    ''' WHERE clause of generated updates and concurrent edits are not detected through them.
    ''' Nullable Equals treats two nulls as equal, so setting null over null raises no events.
    ''' </summary>
    <ColumnAttribute(Storage:="_CISLO", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property CISLO As Short?
        Get
            Return Me._CISLO
        End Get
        Set(value As Short?)
            If Not Me._CISLO.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CISLO = value
                Me.SendPropertyChanged("CISLO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The shared String.Equals is null-safe and ordinal, so a change in letter case alone still
    ''' counts as a change.
    ''' </summary>
    <ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>
    Public Property CJEDNACI As String
        Get
            Return Me._CJEDNACI
        End Get
        Set(value As String)
            If Not String.Equals(Me._CJEDNACI, value) Then
                Me.SendPropertyChanging()
                Me._CJEDNACI = value
                Me.SendPropertyChanged("CJEDNACI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_DDORUCENI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DDORUCENI As Date?
        Get
            Return Me._DDORUCENI
        End Get
        Set(value As Date?)
            If Not Me._DDORUCENI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DDORUCENI = value
                Me.SendPropertyChanged("DDORUCENI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_DNABYTI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DNABYTI As Date?
        Get
            Return Me._DNABYTI
        End Get
        Set(value As Date?)
            If Not Me._DNABYTI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DNABYTI = value
                Me.SendPropertyChanged("DNABYTI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_DODVOLANI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DODVOLANI As Date?
        Get
            Return Me._DODVOLANI
        End Get
        Set(value As Date?)
            If Not Me._DODVOLANI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DODVOLANI = value
                Me.SendPropertyChanged("DODVOLANI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_DPODANI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DPODANI As Date?
        Get
            Return Me._DPODANI
        End Get
        Set(value As Date?)
            If Not Me._DPODANI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DPODANI = value
                Me.SendPropertyChanged("DPODANI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_DROZHODNUTI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DROZHODNUTI As Date?
        Get
            Return Me._DROZHODNUTI
        End Get
        Set(value As Date?)
            If Not Me._DROZHODNUTI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DROZHODNUTI = value
                Me.SendPropertyChanged("DROZHODNUTI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_DUKONCENI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DUKONCENI As Date?
        Get
            Return Me._DUKONCENI
        End Get
        Set(value As Date?)
            If Not Me._DUKONCENI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DUKONCENI = value
                Me.SendPropertyChanged("DUKONCENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start date that OnValidate requires to be unique per client, and that ToString prints as a
    ''' short date.
    ''' </summary>
    <ColumnAttribute(Storage:="_DZAHAJENI", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DZAHAJENI As Date?
        Get
            Return Me._DZAHAJENI
        End Get
        Set(value As Date?)
            If Not Me._DZAHAJENI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._DZAHAJENI = value
                Me.SendPropertyChanged("DZAHAJENI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_EMAIL", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property EMAIL As String
        Get
            Return Me._EMAIL
        End Get
        Set(value As String)
            If Not String.Equals(Me._EMAIL, value) Then
                Me.SendPropertyChanging()
                Me._EMAIL = value
                Me.SendPropertyChanged("EMAIL")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_FAX", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property FAX As String
        Get
            Return Me._FAX
        End Get
        Set(value As String)
            If Not String.Equals(Me._FAX, value) Then
                Me.SendPropertyChanging()
                Me._FAX = value
                Me.SendPropertyChanged("FAX")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_HLAVICKA1", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>
    Public Property HLAVICKA1 As String
        Get
            Return Me._HLAVICKA1
        End Get
        Set(value As String)
            If Not String.Equals(Me._HLAVICKA1, value) Then
                Me.SendPropertyChanging()
                Me._HLAVICKA1 = value
                Me.SendPropertyChanged("HLAVICKA1")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_HLAVICKA2", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>
    Public Property HLAVICKA2 As String
        Get
            Return Me._HLAVICKA2
        End Get
        Set(value As String)
            If Not String.Equals(Me._HLAVICKA2, value) Then
                Me.SendPropertyChanging()
                Me._HLAVICKA2 = value
                Me.SendPropertyChanged("HLAVICKA2")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_HLAVICKA3", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>
    Public Property HLAVICKA3 As String
        Get
            Return Me._HLAVICKA3
        End Get
        Set(value As String)
            If Not String.Equals(Me._HLAVICKA3, value) Then
                Me.SendPropertyChanging()
                Me._HLAVICKA3 = value
                Me.SendPropertyChanged("HLAVICKA3")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_HLAVICKA4", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>
    Public Property HLAVICKA4 As String
        Get
            Return Me._HLAVICKA4
        End Get
        Set(value As String)
            If Not String.Equals(Me._HLAVICKA4, value) Then
                Me.SendPropertyChanging()
                Me._HLAVICKA4 = value
                Me.SendPropertyChanged("HLAVICKA4")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Identity key: the database generates it, and AutoSync.OnInsert copies it back after the
    ''' insert, which is when IsNew turns False unless SetNew was called. The child associations
    ''' below join on it.
    ''' </summary>
    <ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_IDZRUSENE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property IDZRUSENE As Integer?
        Get
            Return Me._IDZRUSENE
        End Get
        Set(value As Integer?)
            If Not Me._IDZRUSENE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._IDZRUSENE = value
                Me.SendPropertyChanged("IDZRUSENE")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_IVSONE", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property IVSONE As Boolean?
        Get
            Return Me._IVSONE
        End Get
        Set(value As Boolean?)
            If Not Me._IVSONE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._IVSONE = value
                Me.SendPropertyChanged("IVSONE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Client id. It cannot change once KLIENTKLIENT is loaded or assigned, since the id and the
    ''' reference would then disagree. Change the client through KLIENTKLIENT instead, which writes
    ''' _KLIENT without passing through here. Only a change made through this setter triggers
    ''' OnKLIENTChanged.
    ''' </summary>
    <ColumnAttribute(Storage:="_KLIENT", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT As Integer?
        Get
            Return Me._KLIENT
        End Get
        Set(value As Integer?)
            If Not Me._KLIENT.Equals(value) Then
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
                ' Called after the new id is stored and announced, so the template lookup sees the
                ' new client.
                Me.OnKLIENTChanged()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money amount. A value of 0 means free of charge to JeZdarma and Hradi, and Hradi treats null
    ''' the same as a payable amount.
    ''' </summary>
    <ColumnAttribute(Storage:="_MAPLATIT", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property MAPLATIT As Decimal?
        Get
            Return Me._MAPLATIT
        End Get
        Set(value As Decimal?)
            If Not Me._MAPLATIT.Equals(value) Then
                Me.SendPropertyChanging()
                Me._MAPLATIT = value
                Me.SendPropertyChanged("MAPLATIT")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_ODDO", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property ODDO As String
        Get
            Return Me._ODDO
        End Get
        Set(value As String)
            If Not String.Equals(Me._ODDO, value) Then
                Me.SendPropertyChanging()
                Me._ODDO = value
                Me.SendPropertyChanged("ODDO")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_ODVOLALSE", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ODVOLALSE As Boolean?
        Get
            Return Me._ODVOLALSE
        End Get
        Set(value As Boolean?)
            If Not Me._ODVOLALSE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._ODVOLALSE = value
                Me.SendPropertyChanged("ODVOLALSE")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_ODVOLANI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property ODVOLANI As String
        Get
            Return Me._ODVOLANI
        End Get
        Set(value As String)
            If Not String.Equals(Me._ODVOLANI, value) Then
                Me.SendPropertyChanging()
                Me._ODVOLANI = value
                Me.SendPropertyChanged("ODVOLANI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_ODVRESULT", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ODVRESULT As String
        Get
            Return Me._ODVRESULT
        End Get
        Set(value As String)
            If Not String.Equals(Me._ODVRESULT, value) Then
                Me.SendPropertyChanging()
                Me._ODVRESULT = value
                Me.SendPropertyChanged("ODVRESULT")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKRSEK As Integer?
        Get
            Return Me._OKRSEK
        End Get
        Set(value As Integer?)
            If Not Me._OKRSEK.Equals(value) Then
                Me.SendPropertyChanging()
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_PARAGRAF", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property PARAGRAF As String
        Get
            Return Me._PARAGRAF
        End Get
        Set(value As String)
            If Not String.Equals(Me._PARAGRAF, value) Then
                Me.SendPropertyChanging()
                Me._PARAGRAF = value
                Me.SendPropertyChanged("PARAGRAF")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_PLACENI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property PLACENI As String
        Get
            Return Me._PLACENI
        End Get
        Set(value As String)
            If Not String.Equals(Me._PLACENI, value) Then
                Me.SendPropertyChanging()
                Me._PLACENI = value
                Me.SendPropertyChanged("PLACENI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_PLATIPLNE", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property PLATIPLNE As Byte?
        Get
            Return Me._PLATIPLNE
        End Get
        Set(value As Byte?)
            If Not Me._PLATIPLNE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PLATIPLNE = value
                Me.SendPropertyChanged("PLATIPLNE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read by PlatneSlovy, where null displays the same as False.
    ''' </summary>
    <ColumnAttribute(Storage:="_PLATNE", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property PLATNE As Boolean?
        Get
            Return Me._PLATNE
        End Get
        Set(value As Boolean?)
            If Not Me._PLATNE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PLATNE = value
                Me.SendPropertyChanged("PLATNE")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_PODPIS1", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PODPIS1 As String
        Get
            Return Me._PODPIS1
        End Get
        Set(value As String)
            If Not String.Equals(Me._PODPIS1, value) Then
                Me.SendPropertyChanging()
                Me._PODPIS1 = value
                Me.SendPropertyChanged("PODPIS1")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(value As String)
            If Not String.Equals(Me._POZNAMKA, value) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Template id, guarded like KLIENT. OnKLIENTChanged writes it only while the template
    ''' reference is still empty.
    ''' </summary>
    <ColumnAttribute(Storage:="_RSABLONA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property RSABLONA As Integer?
        Get
            Return Me._RSABLONA
        End Get
        Set(value As Integer?)
            If Not Me._RSABLONA.Equals(value) Then
                If Me._RSABLONARSABLONA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._RSABLONA = value
                Me.SendPropertyChanged("RSABLONA")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_SPISOVAZN", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SPISOVAZN As String
        Get
            Return Me._SPISOVAZN
        End Get
        Set(value As String)
            If Not String.Equals(Me._SPISOVAZN, value) Then
                Me.SendPropertyChanging()
                Me._SPISOVAZN = value
                Me.SendPropertyChanged("SPISOVAZN")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw type code, compared against TYPSML values in Hradi and TypSlovy. A null code displays as
    ''' the "Připravovaná" label.
    ''' </summary>
    <ColumnAttribute(Storage:="_TYP", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property TYP As Byte?
        Get
            Return Me._TYP
        End Get
        Set(value As Byte?)
            If Not Me._TYP.Equals(value) Then
                Me.SendPropertyChanging()
                Me._TYP = value
                Me.SendPropertyChanged("TYP")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_UHRADA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property UHRADA As String
        Get
            Return Me._UHRADA
        End Get
        Set(value As String)
            If Not String.Equals(Me._UHRADA, value) Then
                Me.SendPropertyChanging()
                Me._UHRADA = value
                Me.SendPropertyChanged("UHRADA")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_UPOZORNENI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property UPOZORNENI As String
        Get
            Return Me._UPOZORNENI
        End Get
        Set(value As String)
            If Not String.Equals(Me._UPOZORNENI, value) Then
                Me.SendPropertyChanging()
                Me._UPOZORNENI = value
                Me.SendPropertyChanged("UPOZORNENI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_VYRIZUJE", DbType:="NVarChar(25)", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYRIZUJE As String
        Get
            Return Me._VYRIZUJE
        End Get
        Set(value As String)
            If Not String.Equals(Me._VYRIZUJE, value) Then
                Me.SendPropertyChanging()
                Me._VYRIZUJE = value
                Me.SendPropertyChanged("VYRIZUJE")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_VYRIZUJE2", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYRIZUJE2 As String
        Get
            Return Me._VYRIZUJE2
        End Get
        Set(value As String)
            If Not String.Equals(Me._VYRIZUJE2, value) Then
                Me.SendPropertyChanging()
                Me._VYRIZUJE2 = value
                Me.SendPropertyChanged("VYRIZUJE2")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_ZAHAJENI", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZAHAJENI As Boolean?
        Get
            Return Me._ZAHAJENI
        End Get
        Set(value As Boolean?)
            If Not Me._ZAHAJENI.Equals(value) Then
                Me.SendPropertyChanging()
                Me._ZAHAJENI = value
                Me.SendPropertyChanged("ZAHAJENI")
            End If
        End Set
    End Property

    <ColumnAttribute(Storage:="_ZDUVODNENI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZDUVODNENI As String
        Get
            Return Me._ZDUVODNENI
        End Get
        Set(value As String)
            If Not String.Equals(Me._ZDUVODNENI, value) Then
                Me.SendPropertyChanging()
                Me._ZDUVODNENI = value
                Me.SendPropertyChanged("ZDUVODNENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database column name differs in case from the property, so Name maps it explicitly.
    ''' Dsmlouvy and Cdodatku below do the same.
    ''' </summary>
    <ColumnAttribute(Name:="podpis2", Storage:="_Podpis2", DbType:="NVarChar(150)", UpdateCheck:=UpdateCheck.Never)>
    Public Property Podpis2 As String
        Get
            Return Me._Podpis2
        End Get
        Set(value As String)
            If Not String.Equals(Me._Podpis2, value) Then
                Me.SendPropertyChanging()
                Me._Podpis2 = value
                Me.SendPropertyChanged("Podpis2")
            End If
        End Set
    End Property

    <ColumnAttribute(Name:="dsmlouvy", Storage:="_Dsmlouvy", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property Dsmlouvy As Date?
        Get
            Return Me._Dsmlouvy
        End Get
        Set(value As Date?)
            If Not Me._Dsmlouvy.Equals(value) Then
                Me.SendPropertyChanging()
                Me._Dsmlouvy = value
                Me.SendPropertyChanged("Dsmlouvy")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Compared with the client's own Cdodatku in OnValidate, which bumps the client's value when
    ''' the two match.
    ''' </summary>
    <ColumnAttribute(Name:="cdodatku", Storage:="_Cdodatku", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Cdodatku As Integer?
        Get
            Return Me._Cdodatku
        End Get
        Set(value As Integer?)
            If Not Me._Cdodatku.Equals(value) Then
                Me.SendPropertyChanging()
                Me._Cdodatku = value
                Me.SendPropertyChanged("Cdodatku")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Guarded like KLIENT: fixed once UKONCENIUKONCENI is loaded or assigned.
    ''' </summary>
    <ColumnAttribute(Storage:="_UKONCENI", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property UKONCENI As Integer?
        Get
            Return Me._UKONCENI
        End Get
        Set(value As Integer?)
            If Not Me._UKONCENI.Equals(value) Then
                If Me._UKONCENIUKONCENI.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UKONCENI = value
                Me.SendPropertyChanged("UKONCENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Child rows whose ROZHODNUTI column equals this ID. The setter replaces the set's contents
    ''' through Assign rather than replacing the instance, so the attach and detach callbacks run
    ''' for the rows involved.
    ''' </summary>
    <AssociationAttribute(Name:="FK_FINPOMERY_ROZHODNUTI", Storage:="_FINPOMERies", ThisKey:="ID", OtherKey:="ROZHODNUTI", DeleteRule:="NO ACTION")>
    Public Property FINPOMERies As EntitySet(Of FINPOMERY)
        Get
            Return Me._FINPOMERies
        End Get
        Set(value As EntitySet(Of FINPOMERY))
            Me._FINPOMERies.Assign(value)
        End Set
    End Property

    <AssociationAttribute(Name:="FK_QR_ROZHODNUTI", Storage:="_QRs", ThisKey:="ID", OtherKey:="ROZHODNUTI", DeleteRule:="NO ACTION")>
    Public Property QRs As EntitySet(Of QR)
        Get
            Return Me._QRs
        End Get
        Set(value As EntitySet(Of QR))
            Me._QRs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Client reference. The condition also passes when the reference has never been loaded or
    ''' assigned, so assigning Nothing the first time still marks it assigned and locks the KLIENT
    ''' id setter. The old client loses this record from its ROZHODNUTIs before the new client gains
    ''' it, and _KLIENT is written directly, so OnKLIENTChanged does not run and the template is not
    ''' refreshed on this path.
    ''' </summary>
    <AssociationAttribute(Name:="FK_ROZHODNUTI_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=True)>
    Public Property KLIENTKLIENT As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set(value As KLIENT)
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            If Not Object.Equals(previousValue, value) OrElse Not Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                ' The reference is cleared before Remove, so any re-entry into this setter from
                ' the old client's collection finds no previous value to detach again.
                If previousValue IsNot Nothing Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.ROZHODNUTIs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If value IsNot Nothing Then
                    value.ROZHODNUTIs.Add(Me)
                    Me._KLIENT = New Integer?(value.ID)
                Else
                    ' An empty Integer? makes the client id null when the reference is cleared.
                    Me._KLIENT = New Integer?()
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Template reference, using the same pattern as KLIENTKLIENT. OnKLIENTChanged assigns it from
    ''' the client's template, and doing so also writes _RSABLONA.
    ''' </summary>
    <AssociationAttribute(Name:="FK_ROZHODNUTI_RSABLONA", Storage:="_RSABLONARSABLONA", ThisKey:="RSABLONA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property RSABLONARSABLONA As RSABLONA
        Get
            Return Me._RSABLONARSABLONA.Entity
        End Get
        Set(value As RSABLONA)
            Dim previousValue As RSABLONA = Me._RSABLONARSABLONA.Entity
            If Not Object.Equals(previousValue, value) OrElse Not Me._RSABLONARSABLONA.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._RSABLONARSABLONA.Entity = Nothing
                    previousValue.ROZHODNUTIs.Remove(Me)
                End If
                Me._RSABLONARSABLONA.Entity = value
                If value IsNot Nothing Then
                    value.ROZHODNUTIs.Add(Me)
                    Me._RSABLONA = New Integer?(value.ID)
                Else
                    Me._RSABLONA = New Integer?()
                End If
                Me.SendPropertyChanged("RSABLONARSABLONA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the UKONCENI row. Once this reference is set, the UKONCENI id setter
    ''' refuses changes.
    ''' </summary>
    <AssociationAttribute(Name:="FK_ROZHODNUTI_UKONCENI", Storage:="_UKONCENIUKONCENI", ThisKey:="UKONCENI", OtherKey:="ID", IsForeignKey:=True)>
    Public Property UKONCENIUKONCENI As UKONCENI
        Get
            Return Me._UKONCENIUKONCENI.Entity
        End Get
        Set(value As UKONCENI)
            Dim previousValue As UKONCENI = Me._UKONCENIUKONCENI.Entity
            If Not Object.Equals(previousValue, value) OrElse Not Me._UKONCENIUKONCENI.HasLoadedOrAssignedValue Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._UKONCENIUKONCENI.Entity = Nothing
                    previousValue.ROZHODNUTIs.Remove(Me)
                End If
                Me._UKONCENIUKONCENI.Entity = value
                If value IsNot Nothing Then
                    value.ROZHODNUTIs.Add(Me)
                    Me._UKONCENI = New Integer?(value.ID)
                Else
                    Me._UKONCENI = New Integer?()
                End If
                Me.SendPropertyChanged("UKONCENIUKONCENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UKONY rows whose ROZHODNUTI column equals this ID. Assign replaces the contents and fires
    ''' the attach and detach callbacks.
    ''' </summary>
    <AssociationAttribute(Name:="FK_UKONY_ROZHODNUTI", Storage:="_UKONies", ThisKey:="ID", OtherKey:="ROZHODNUTI", DeleteRule:="NO ACTION")>
    Public Property UKONies As EntitySet(Of UKONY)
        Get
            Return Me._UKONies
        End Get
        Set(value As EntitySet(Of UKONY))
            Me._UKONies.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field Visual Basic creates for the event, and
    ''' testing it skips raising when nobody subscribes. Every setter calls this before storing, so
    ''' a change tracker listening here can record original values first.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If Me.PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the shared changing args, a fresh args object is built on each call so that it
    ''' carries the property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Attach callback for FINPOMERies: announces a change on this record, then points the added
    ''' child back here through its reference property.
    ''' </summary>
    Private Sub attach_FINPOMERies(entity As FINPOMERY)
        Me.SendPropertyChanging()
        entity.ROZHODNUTIROZHODNUTI = Me
    End Sub

    ''' <summary>
    ''' Detach callback: clears the child's reference to this record when it leaves the set.
    ''' </summary>
    Private Sub detach_FINPOMERies(entity As FINPOMERY)
        Me.SendPropertyChanging()
        entity.ROZHODNUTIROZHODNUTI = Nothing
    End Sub

    ''' <summary>
    ''' Attach callback for QRs, with the same steps as for FINPOMERies.
    ''' </summary>
    Private Sub attach_QRs(entity As QR)
        Me.SendPropertyChanging()
        entity.ROZHODNUTIROZHODNUTI = Me
    End Sub

    ''' <summary>
    ''' Detach callback for QRs: clears the child's reference to this record.
    ''' </summary>
    Private Sub detach_QRs(entity As QR)
        Me.SendPropertyChanging()
        entity.ROZHODNUTIROZHODNUTI = Nothing
    End Sub

    ''' <summary>
    ''' Attach callback for UKONies, with the same steps as for FINPOMERies.
    ''' </summary>
    Private Sub attach_UKONies(entity As UKONY)
        Me.SendPropertyChanging()
        entity.ROZHODNUTIROZHODNUTI = Me
    End Sub

    ''' <summary>
    ''' Detach callback for UKONies: clears the child's reference to this record.
    ''' </summary>
    Private Sub detach_UKONies(entity As UKONY)
        Me.SendPropertyChanging()
        entity.ROZHODNUTIROZHODNUTI = Nothing
    End Sub

End Class
