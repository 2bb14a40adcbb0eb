' Maps each row of dbo.UKON to a LINQ to SQL entity that reports every column edit through
' INotifyPropertyChanging and INotifyPropertyChanged, so a DataContext tracking the object can
' detect and write changes. Column values live in private fields that the mapping fills directly
' when rows load, while the public setters compare, notify and only then store. Child rows are
' reached through EntitySets keyed on ID, and three parent rows through EntityRefs whose setters
' also rewrite the matching foreign-key field and the parent's UKONs collection. The constructor
' builds these holders before OnCreated sets defaults, and OnValidate fills further defaults on
' insert and update before running the inherited checks. Hodinovy, xBarva and ToString are derived
' views over the stored columns.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions


''' <summary>
''' MetadataType points DataAnnotations at Metadata.UKON for attributes that apply to these
''' properties; Table binds the class to dbo.UKON, so queries and submits for UKON use that table.
''' </summary>
<MetadataType(GetType(Metadata.UKON)), _
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.UKON")>
Public Class UKON
    Inherits BaseBusinessWithContext
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raised by any
    ''' UKON; the change tracker only needs the notification to snapshot the object, so no
    ''' allocation is made per call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing stores named by the Storage of each Column attribute. When rows are materialised,
    ''' LINQ to SQL writes these fields directly, so loading never runs the setters or raises
    ''' events; write through the properties whenever a change must be tracked.
    ''' </summary>
    Private _BEZNACENA As System.Nullable(Of Decimal)

    Private _CENAOBEDA As System.Nullable(Of Decimal)

    Private _CISLO As System.Nullable(Of Integer)

    Private _ID As Integer

    Private _JEDNOTKA As String

    Private _LIMITCENA As System.Nullable(Of Decimal)

    Private _NAZEV As String

    Private _OBEDOVY As Boolean

    Private _POUZELENKA As Boolean

    Private _ROZVOZSOLO As Boolean

    Private _ZKRATKA As String

    Private _JEDNOTKA_NA_STVRZENCE As String

    Private _CAS As System.Nullable(Of Short)

    Private _SLEVADVOJICIKC As System.Nullable(Of Decimal)

    Private _OBED_NA_STVRZENCE As String

    Private _FAKULTATIVNI As Boolean

    Private _SKUPINAUKONU As Integer

    Private _DOTACE As System.Nullable(Of Decimal)

    Private _BARVA As System.Nullable(Of Integer)

    Private _Stravovaci As Boolean

    Private _VYHLASKOVA_KATEGORIE As System.Nullable(Of Integer)

    Private _FORMA As Integer

    Private _PRINT_BARCODE As Boolean

    Private _VYCHOZIPOCET As System.Nullable(Of Decimal)

    Private _OKPFAKULTATIVNI As System.Nullable(Of Integer)

    Private _ZAHAJENI As Boolean

    Private _UKONCENI As Boolean

    Private _Aktualni As Boolean

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    ''' <summary>
    ''' Child collections: each holds the rows of another table whose UKON column equals this row's
    ''' ID, as declared on the matching association property below.
    ''' </summary>
    Private _CTECKAZPRACOVANIs As EntitySet(Of CTECKAZPRACOVANI)

    Private _KSSPOLOZKies As EntitySet(Of KSSPOLOZKY)

    Private _QR_UKONs As EntitySet(Of QR_UKON)

    Private _STAT_UKONies As EntitySet(Of STAT_UKONY)

    ''' <summary>
    ''' Parent references; each pairs with a key field above (OKPFAKULTATIVNI, SKUPINAUKONU,
    ''' VYHLASKOVA_KATEGORIE) and is kept in step with it by the association setters further down.
    ''' </summary>
    Private _OKPFAKULTATIVNIOKPFAKULTATIVNI As EntityRef(Of OKPFAKULTATIVNI)

    Private _SKUPINAUKONUSkupinaukonu As EntityRef(Of Skupinaukonu)

    Private _UKONDOKATEGORIEs As EntitySet(Of UKONDOKATEGORIE)

    Private _UKONHs As EntitySet(Of UKONH)

    Private _UKONies As EntitySet(Of UKONY)

    Private _UKONYRs As EntitySet(Of UKONYR)

    Private _VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE As EntityRef(Of VYHLASKOVA_KATEGORIE)

#Region "Extensibility Method Definitions"

    ''' <summary>
    ''' LINQ to SQL finds this method by name and calls it for each changed entity during
    ''' SubmitChanges. Values assigned here go through the normal setters, so they are tracked like
    ''' any other edit.
    ''' </summary>
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)

        ' Only Insert and Update pass; None and Delete skip all defaulting. When the inherited
        ' validuj flag is False, none of the values below is adjusted and neither inherited check
        ' runs.
        If (Not (((action = System.Data.Linq.ChangeAction.None) _
                    Or (action = System.Data.Linq.ChangeAction.Delete)))) AndAlso validuj Then
            ' A missing VYCHOZIPOCET becomes 1; testing for Nothing first also means the zero
            ' comparison below always sees a value.
            If Me.VYCHOZIPOCET Is Nothing Then
                Me.VYCHOZIPOCET = 1
            End If

            ' Example: 0 becomes 1, while 0.5 or 3 stays as set; negative values are not touched
            ' here.
            If (Me.VYCHOZIPOCET = 0) Then
                Me.VYCHOZIPOCET = 1
            End If

            ' The column is declared NOT NULL, so a missing text is stored as an empty string
            ' instead.
            If Me.OBED_NA_STVRZENCE Is Nothing Then Me.OBED_NA_STVRZENCE = ""
            ' SKUPINAUKONU is a non-nullable Int, so 0 is how an unset group shows.
            If Me.SKUPINAUKONU = 0 Then
                ' Takes the group with the lowest ID, e.g. of IDs 4, 9 and 12 it takes 4; on an
                ' empty table FirstOrDefault gives Nothing and the key stays 0.
                Dim sku As Skupinaukonu = (From a In MyContext.Skupinaukonus Order By a.ID Select a).FirstOrDefault
                ' Goes through the SKUPINAUKONU setter, so it raises the usual events and throws
                ' if the group reference has already been loaded or assigned.
                If sku IsNot Nothing Then Me.SKUPINAUKONU = sku.ID
            End If

            ' Both inherited calls come after the defaults, so they work on the completed values,
            ' and they run in this order.
            ValidujDleAnotaci()
            VyhodChyby()
        End If

    End Sub

    ''' <summary>
    ''' Called as the last step of the constructor, once the collections exist. Because it uses the
    ''' setters, these count as ordinary assignments; for rows loaded from the database the mapping
    ''' then overwrites the fields with the stored columns.
    ''' </summary>
    Private Sub OnCreated()
        Me.FORMA = 1
        Me.JEDNOTKA = ""
        Me.PRINT_BARCODE = True
        Me.VYCHOZIPOCET = 1
        Me.Aktualni = True
    End Sub

#End Region
    ''' <summary>
    ''' True only when JEDNOTKA contains "hod" in any letter case under the current culture, e.g.
    ''' "Hod" or "1 HOD"; an unset JEDNOTKA gives False without calling Contains.
    ''' </summary>
    Public ReadOnly Property Hodinovy As Boolean
        Get
            Return Me.JEDNOTKA IsNot Nothing AndAlso Me.JEDNOTKA.Contains("hod", StringComparison.CurrentCultureIgnoreCase)
        End Get
    End Property

    ''' <summary>
    ''' Color view over the BARVA integer column; reading and writing are not exact inverses because
    ''' of the alpha handling below.
    ''' </summary>
    Public Property xBarva As Color
        Get
            ' Forces the top byte to 255, so a stored colour always reads back opaque: BARVA
            ' 16711680 (&HFF0000) becomes &HFFFF0000, opaque red. With BARVA unset the getter
            ' returns Nothing, which is the empty Color.
            Return If(Not BARVA.HasValue, Nothing, Color.FromArgb(BARVA.Value Or (CInt(255) << 24)))
        End Get
        Set(value As Color)
            ' ToArgb keeps the alpha byte, so a half-transparent colour is stored with alpha 128
            ' but reads back with 255 through the getter.
            BARVA = value.ToArgb
            ' Notifies for BARVA, not xBarva, and does so even when the BARVA setter found the
            ' value unchanged and raised nothing itself.
            SendPropertyChanged("BARVA")
        End Set
    End Property

    ''' <summary>
    ''' Summary text for display and debugging, built from the name, unit, price and two flags.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            ' Boolean.GetHashCode gives 1 for True and 0 for False, and the custom format picks
            ' its section by sign (positive; zero; negative), so True prints "Ano" and False takes
            ' the zero section. {2:c} prints the price as currency in the current culture; an
            ' unset price prints as empty.
            Return String.Format("Úkon - Název={0}, Jednotka={1}, Cena={2:c}, Fakultativní={3:Ano;0;Ne}, Obědový={4:Ano;0;Ne}", _
                                 NAZEV, JEDNOTKA, BEZNACENA, FAKULTATIVNI.GetHashCode, OBEDOVY.GetHashCode)
        Catch ex As Exception
            ' Any formatting failure falls back to the plain type name, so ToString itself does
            ' not throw.
            Return Me.GetType().Name
        End Try
    End Function

    ''' <summary>
    ''' Each EntitySet gets its attach and detach callbacks here, so adding or removing a child goes
    ''' through the matching pair at the end of the class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._CTECKAZPRACOVANIs = New EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANIs, AddressOf Me.detach_CTECKAZPRACOVANIs)
        Me._KSSPOLOZKies = New EntitySet(Of KSSPOLOZKY)(AddressOf Me.attach_KSSPOLOZKies, AddressOf Me.detach_KSSPOLOZKies)
        Me._QR_UKONs = New EntitySet(Of QR_UKON)(AddressOf Me.attach_QR_UKONs, AddressOf Me.detach_QR_UKONs)
        Me._STAT_UKONies = New EntitySet(Of STAT_UKONY)(AddressOf Me.attach_STAT_UKONies, AddressOf Me.detach_STAT_UKONies)
        ' Assigning Nothing to an EntityRef structure resets it to its default: no entity and
        ' nothing loaded or assigned, which the key setters test through HasLoadedOrAssignedValue.
        Me._OKPFAKULTATIVNIOKPFAKULTATIVNI = Nothing
        Me._SKUPINAUKONUSkupinaukonu = Nothing
        Me._UKONDOKATEGORIEs = New EntitySet(Of UKONDOKATEGORIE)(AddressOf Me.attach_UKONDOKATEGORIEs, AddressOf Me.detach_UKONDOKATEGORIEs)
        Me._UKONHs = New EntitySet(Of UKONH)(AddressOf Me.attach_UKONHs, AddressOf Me.detach_UKONHs)
        Me._UKONies = New EntitySet(Of UKONY)(AddressOf Me.attach_UKONies, AddressOf Me.detach_UKONies)
        Me._UKONYRs = New EntitySet(Of UKONYR)(AddressOf Me.attach_UKONYRs, AddressOf Me.detach_UKONYRs)
        Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE = Nothing
        ' OnCreated runs last so its defaults land on a fully built object.
        OnCreated()
    End Sub

    ''' <summary>
    ''' UpdateCheck Never on this and every other column keeps all of them out of the
    ''' optimistic-concurrency WHERE clause, so an update is not refused when another user changed
    ''' the row after it was read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BEZNACENA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property BEZNACENA() As System.Nullable(Of Decimal)
        Get
            Return Me._BEZNACENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Equals treats two unset values as equal and an unset value as different
            ' from 0, so going from Nothing to 0 is a real change that raises both events.
            If (Not (Me._BEZNACENA.Equals(value))) Then
                ' PropertyChanging comes before the field changes so a tracking context can keep
                ' the old value to compare at submit time.
                Me.SendPropertyChanging()
                Me._BEZNACENA = value
                Me.SendPropertyChanged("BEZNACENA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CENAOBEDA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Not (Me._CENAOBEDA.Equals(value))) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDA = value
                Me.SendPropertyChanged("CENAOBEDA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CISLO() As System.Nullable(Of Integer)
        Get
            Return Me._CISLO
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._CISLO.Equals(value))) Then
                Me.SendPropertyChanging()
                Me._CISLO = value
                Me.SendPropertyChanged("CISLO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ID is the identity primary key: the database generates it, and AutoSync OnInsert copies the
    ''' new value into _ID after an insert. Until then a new UKON has ID 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Setting the current value again raises nothing, so it marks nothing as changed.
            If ((Me._ID _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' String setters compare ordinally and case-sensitively, so changing "hod" to "Hod" counts as
    ''' an edit. The setter does not check the NVarChar(10) length; only the column type limits it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._JEDNOTKA = value
                Me.SendPropertyChanged("JEDNOTKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LIMITCENA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LIMITCENA() As System.Nullable(Of Decimal)
        Get
            Return Me._LIMITCENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Not (Me._LIMITCENA.Equals(value))) Then
                Me.SendPropertyChanging()
                Me._LIMITCENA = value
                Me.SendPropertyChanged("LIMITCENA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' NAZEV is VarChar, unlike the NVarChar JEDNOTKA and ZKRATKA, so the database keeps it as
    ''' non-Unicode text under the column collation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean; the computed Stravovaci column further down is defined
    ''' from this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property OBEDOVY() As Boolean
        Get
            Return Me._OBEDOVY
        End Get
        Set(ByVal value As Boolean)
            If ((Me._OBEDOVY _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._OBEDOVY = value
                Me.SendPropertyChanged("OBEDOVY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POUZELENKA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POUZELENKA() As Boolean
        Get
            Return Me._POUZELENKA
        End Get
        Set(ByVal value As Boolean)
            If ((Me._POUZELENKA _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._POUZELENKA = value
                Me.SendPropertyChanged("POUZELENKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZVOZSOLO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ROZVOZSOLO() As Boolean
        Get
            Return Me._ROZVOZSOLO
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ROZVOZSOLO _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ROZVOZSOLO = value
                Me.SendPropertyChanged("ROZVOZSOLO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZKRATKA", DbType:="NVarChar(8)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ZKRATKA() As String
        Get
            Return Me._ZKRATKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZKRATKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZKRATKA = value
                Me.SendPropertyChanged("ZKRATKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA_NA_STVRZENCE", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JEDNOTKA_NA_STVRZENCE() As String
        Get
            Return Me._JEDNOTKA_NA_STVRZENCE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA_NA_STVRZENCE, value) = False) Then
                Me.SendPropertyChanging()
                Me._JEDNOTKA_NA_STVRZENCE = value
                Me.SendPropertyChanged("JEDNOTKA_NA_STVRZENCE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt matches Short, range -32768 to 32767, so larger numbers cannot even be assigned to
    ''' the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CAS() As System.Nullable(Of Short)
        Get
            Return Me._CAS
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._CAS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CAS = value
                Me.SendPropertyChanged("CAS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney holds about ±214,748.3648 with four decimal places, a narrower range than the
    ''' Money columns; Decimal accepts more, so that limit is met only in the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLEVADVOJICIKC", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SLEVADVOJICIKC() As System.Nullable(Of Decimal)
        Get
            Return Me._SLEVADVOJICIKC
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._SLEVADVOJICIKC.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SLEVADVOJICIKC = value
                Me.SendPropertyChanged("SLEVADVOJICIKC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False declares the column non-nullable to the mapping; the defaulting in
    ''' OnValidate is what keeps Nothing out of it while validuj is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBED_NA_STVRZENCE", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property OBED_NA_STVRZENCE() As String
        Get
            Return Me._OBED_NA_STVRZENCE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBED_NA_STVRZENCE, value) = False) Then
                Me.SendPropertyChanging()
                Me._OBED_NA_STVRZENCE = value
                Me.SendPropertyChanged("OBED_NA_STVRZENCE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FAKULTATIVNI() As Boolean
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._FAKULTATIVNI _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._FAKULTATIVNI = value
                Me.SendPropertyChanged("FAKULTATIVNI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable key to the group; 0 stands for no group until OnValidate replaces it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINAUKONU", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINAUKONU() As Integer
        Get
            Return Me._SKUPINAUKONU
        End Get
        Set(ByVal value As Integer)
            If ((Me._SKUPINAUKONU _
                        = value) _
                        = False) Then
                ' Once the group reference has been loaded or assigned, the key may only change
                ' through SKUPINAUKONUSkupinaukonu, since changing it here would leave the
                ' reference on a different group; the exception is thrown before any event or
                ' store.
                If Me._SKUPINAUKONUSkupinaukonu.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._SKUPINAUKONU = value
                Me.SendPropertyChanged("SKUPINAUKONU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOTACE", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DOTACE() As System.Nullable(Of Decimal)
        Get
            Return Me._DOTACE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._DOTACE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DOTACE = value
                Me.SendPropertyChanged("DOTACE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Packed ARGB integer, normally read and written through xBarva.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._BARVA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BARVA = value
                Me.SendPropertyChanged("BARVA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed column: Expression copies obedovy, IsDbGenerated keeps it out of inserts and
    ''' updates, and AutoSync Always reads it back after each of them. A value set here is never
    ''' written and is replaced by the database value when this row is next inserted or updated. The
    ''' Expression text is used only when LINQ to SQL creates the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="stravovaci", Storage:="_Stravovaci", AutoSync:=AutoSync.Always, DbType:="Bit NOT NULL", IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never, Expression:="([obedovy])")> _
    Public Property Stravovaci() As Boolean
        Get
            Return Me._Stravovaci
        End Get
        Set(ByVal value As Boolean)
            If ((Me._Stravovaci _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._Stravovaci = value
                Me.SendPropertyChanged("Stravovaci")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable key to the category; the same guard as for SKUPINAUKONU applies, and Nothing here
    ''' means no category rather than a value to default.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VYHLASKOVA_KATEGORIE() As System.Nullable(Of Integer)
        Get
            Return Me._VYHLASKOVA_KATEGORIE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = False) Then
                If Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._VYHLASKOVA_KATEGORIE = value
                Me.SendPropertyChanged("VYHLASKOVA_KATEGORIE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable; OnCreated starts new objects at 1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FORMA() As Integer
        Get
            Return Me._FORMA
        End Get
        Set(ByVal value As Integer)
            If ((Me._FORMA _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._FORMA = value
                Me.SendPropertyChanged("FORMA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRINT_BARCODE", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRINT_BARCODE() As Boolean
        Get
            Return Me._PRINT_BARCODE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._PRINT_BARCODE _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PRINT_BARCODE = value
                Me.SendPropertyChanged("PRINT_BARCODE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money keeps four decimal places, so values such as 0.5 survive; OnCreated and OnValidate
    ''' make 1 the value used in place of Nothing or 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYCHOZIPOCET", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VYCHOZIPOCET() As System.Nullable(Of Decimal)
        Get
            Return Me._VYCHOZIPOCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._VYCHOZIPOCET.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._VYCHOZIPOCET = value
                Me.SendPropertyChanged("VYCHOZIPOCET")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable key to OKPFAKULTATIVNI; like the other keys it is locked once its reference has
    ''' been loaded or assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPFAKULTATIVNI", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property OKPFAKULTATIVNI() As System.Nullable(Of Integer)
        Get
            Return Me._OKPFAKULTATIVNI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPFAKULTATIVNI.Equals(value) = False) Then
                If Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OKPFAKULTATIVNI = value
                Me.SendPropertyChanged("OKPFAKULTATIVNI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAHAJENI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ZAHAJENI() As Boolean
        Get
            Return Me._ZAHAJENI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ZAHAJENI _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ZAHAJENI = value
                Me.SendPropertyChanged("ZAHAJENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONCENI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UKONCENI() As Boolean
        Get
            Return Me._UKONCENI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._UKONCENI _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._UKONCENI = value
                Me.SendPropertyChanged("UKONCENI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps the property to the lowercase aktualni column; OnCreated sets new objects to True.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="aktualni", Storage:="_Aktualni", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Aktualni() As Boolean
        Get
            Return Me._Aktualni
        End Get
        Set(ByVal value As Boolean)
            If ((Me._Aktualni _
                        = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._Aktualni = value
                Me.SendPropertyChanged("Aktualni")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SKUPINA1 and SKUPINA2 are plain text columns with no association declared on them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA1 = value
                Me.SendPropertyChanged("SKUPINA1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA2 = value
                Me.SendPropertyChanged("SKUPINA2")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Children whose UKON column holds this ID. DeleteRule records the foreign-key rule and is
    ''' used only when LINQ to SQL creates the database; removing this UKON does not delete these
    ''' children from code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_UKON", Storage:="_CTECKAZPRACOVANIs", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property CTECKAZPRACOVANIs() As EntitySet(Of CTECKAZPRACOVANI)
        Get
            Return Me._CTECKAZPRACOVANIs
        End Get
        Set(ByVal value As EntitySet(Of CTECKAZPRACOVANI))
            ' Assign replaces the contents of the existing set rather than the set object, so the
            ' attach and detach callbacks stay in force for the new items.
            Me._CTECKAZPRACOVANIs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKY_UKON", Storage:="_KSSPOLOZKies", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property KSSPOLOZKies() As EntitySet(Of KSSPOLOZKY)
        Get
            Return Me._KSSPOLOZKies
        End Get
        Set(ByVal value As EntitySet(Of KSSPOLOZKY))
            Me._KSSPOLOZKies.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_QRUKON_UKON", Storage:="_QR_UKONs", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property QR_UKONs() As EntitySet(Of QR_UKON)
        Get
            Return Me._QR_UKONs
        End Get
        Set(ByVal value As EntitySet(Of QR_UKON))
            Me._QR_UKONs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_STAT_UKONY_UKON", Storage:="_STAT_UKONies", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property STAT_UKONies() As EntitySet(Of STAT_UKONY)
        Get
            Return Me._STAT_UKONies
        End Get
        Set(ByVal value As EntitySet(Of STAT_UKONY))
            Me._STAT_UKONies.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this side as holding the key: this row's OKPFAKULTATIVNI column points at
    ''' the parent's ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKON_OKPFAKULTATIVNI", Storage:="_OKPFAKULTATIVNIOKPFAKULTATIVNI", ThisKey:="OKPFAKULTATIVNI", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property OKPFAKULTATIVNIOKPFAKULTATIVNI() As OKPFAKULTATIVNI
        Get
            Return Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity
        End Get
        Set(ByVal value As OKPFAKULTATIVNI)
            ' Reading Entity may load the parent from the database on first access when deferred
            ' loading is on.
            Dim previousValue As OKPFAKULTATIVNI = Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity
            ' The second test lets the first assignment through even when it equals the current
            ' value, so an unloaded reference becomes assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Entity is cleared before Remove, and set before Add below, so if the parent's
                ' collection calls back into this setter, the comparison finds the value already
                ' in place and stops.
                If (Not (previousValue) Is Nothing) Then
                    Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity = Nothing
                    previousValue.UKONs.Remove(Me)
                End If
                Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity = value
                If (Not (value) Is Nothing) Then
                    value.UKONs.Add(Me)
                    ' Writes the field, not the OKPFAKULTATIVNI property: the reference now counts
                    ' as assigned, and the property would throw
                    ' ForeignKeyReferenceAlreadyHasValueException. Example: a parent with ID 7
                    ' leaves _OKPFAKULTATIVNI = 7.
                    Me._OKPFAKULTATIVNI = value.ID
                Else
                    ' The key is nullable, so removing the parent leaves no key value at all.
                    Me._OKPFAKULTATIVNI = Nothing
                End If
                Me.SendPropertyChanged("OKPFAKULTATIVNIOKPFAKULTATIVNI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the group, except that its key column is non-nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKON_SKUPINAUKONU", Storage:="_SKUPINAUKONUSkupinaukonu", ThisKey:="SKUPINAUKONU", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property SKUPINAUKONUSkupinaukonu() As Skupinaukonu
        Get
            Return Me._SKUPINAUKONUSkupinaukonu.Entity
        End Get
        Set(ByVal value As Skupinaukonu)
            Dim previousValue As Skupinaukonu = Me._SKUPINAUKONUSkupinaukonu.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._SKUPINAUKONUSkupinaukonu.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._SKUPINAUKONUSkupinaukonu.Entity = Nothing
                    previousValue.UKONs.Remove(Me)
                End If
                Me._SKUPINAUKONUSkupinaukonu.Entity = value
                If (Not (value) Is Nothing) Then
                    value.UKONs.Add(Me)
                    ' Direct field write for the same reason as above: the SKUPINAUKONU setter
                    ' would throw now that the reference is assigned.
                    Me._SKUPINAUKONU = value.ID
                Else
                    ' The key is a non-nullable Int, so removing the group leaves 0. While validuj
                    ' is set, OnValidate replaces that with the lowest-ID group on the next insert
                    ' or update. The reference is left unmarked, as the save would refuse a key 0
                    ' whose reference is assigned Nothing, and so would the key setter.
                    Me._SKUPINAUKONU = 0
                    Me._SKUPINAUKONUSkupinaukonu = Nothing
                End If
                Me.SendPropertyChanged("SKUPINAUKONUSkupinaukonu")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKONDOKATEGORIE_UKON", Storage:="_UKONDOKATEGORIEs", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property UKONDOKATEGORIEs() As EntitySet(Of UKONDOKATEGORIE)
        Get
            Return Me._UKONDOKATEGORIEs
        End Get
        Set(ByVal value As EntitySet(Of UKONDOKATEGORIE))
            Me._UKONDOKATEGORIEs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' UKONHs is the only set here whose recorded rule is CASCADE; the other sets record NO ACTION.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKONH_UKON", Storage:="_UKONHs", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="CASCADE")> _
    Public Property UKONHs() As EntitySet(Of UKONH)
        Get
            Return Me._UKONHs
        End Get
        Set(ByVal value As EntitySet(Of UKONH))
            Me._UKONHs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKONY_UKON", Storage:="_UKONies", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property UKONies() As EntitySet(Of UKONY)
        Get
            Return Me._UKONies
        End Get
        Set(ByVal value As EntitySet(Of UKONY))
            Me._UKONies.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKONYR_UKON", Storage:="_UKONYRs", ThisKey:="ID", OtherKey:="UKON", DeleteRule:="NO ACTION")> _
    Public Property UKONYRs() As EntitySet(Of UKONYR)
        Get
            Return Me._UKONYRs
        End Get
        Set(ByVal value As EntitySet(Of UKONYR))
            Me._UKONYRs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Category reference; it behaves like OKPFAKULTATIVNIOKPFAKULTATIVNI, with
    ''' VYHLASKOVA_KATEGORIE as its nullable key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_VYHLASKOVA", Storage:="_VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE", ThisKey:="VYHLASKOVA_KATEGORIE", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE() As VYHLASKOVA_KATEGORIE
        Get
            Return Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE.Entity
        End Get
        Set(ByVal value As VYHLASKOVA_KATEGORIE)
            Dim previousValue As VYHLASKOVA_KATEGORIE = Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE.Entity = Nothing
                    previousValue.UKONs.Remove(Me)
                End If
                Me._VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.UKONs.Add(Me)
                    ' Field write again, because the VYHLASKOVA_KATEGORIE setter throws once this
                    ' reference is assigned.
                    Me._VYHLASKOVA_KATEGORIE = value.ID
                Else
                    Me._VYHLASKOVA_KATEGORIE = Nothing
                End If
                Me.SendPropertyChanged("VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raising is skipped by the checks below until a listener, such as a tracking DataContext,
    ''' subscribes.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a subclass can hook notifications; every column and reference setter and
    ''' every attach or detach callback calls it before changing anything.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new PropertyChangedEventArgs carries the name each time, since binding listeners need to
    ''' know which property changed, unlike the changing event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Called by _CTECKAZPRACOVANIs when a row is added: this UKON is first marked as changing,
    ''' then the child's UKONUKON is pointed at it.
    ''' </summary>
    Private Sub attach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    ''' <summary>
    ''' Called when a row leaves the set; it clears the child's UKONUKON after marking this UKON as
    ''' changing.
    ''' </summary>
    Private Sub detach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_KSSPOLOZKies(ByVal entity As KSSPOLOZKY)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    Private Sub detach_KSSPOLOZKies(ByVal entity As KSSPOLOZKY)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_QR_UKONs(ByVal entity As QR_UKON)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    Private Sub detach_QR_UKONs(ByVal entity As QR_UKON)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_STAT_UKONies(ByVal entity As STAT_UKONY)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    Private Sub detach_STAT_UKONies(ByVal entity As STAT_UKONY)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_UKONDOKATEGORIEs(ByVal entity As UKONDOKATEGORIE)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    Private Sub detach_UKONDOKATEGORIEs(ByVal entity As UKONDOKATEGORIE)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_UKONHs(ByVal entity As UKONH)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    Private Sub detach_UKONHs(ByVal entity As UKONH)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_UKONies(ByVal entity As UKONY)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    Private Sub detach_UKONies(ByVal entity As UKONY)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub

    Private Sub attach_UKONYRs(ByVal entity As UKONYR)
        Me.SendPropertyChanging()
        entity.UKONUKON = Me
    End Sub

    ''' <summary>
    ''' Last detach callback; each set built in the constructor has exactly one attach and one
    ''' detach pair of this shape.
    ''' </summary>
    Private Sub detach_UKONYRs(ByVal entity As UKONYR)
        Me.SendPropertyChanging()
        entity.UKONUKON = Nothing
    End Sub
End Class
