' Maps two tables for LINQ to SQL and defines one plain data class. ODPRAC_ZAMEK holds a period
' from DATUMOD to DATUMDO. Its MESIC property lets callers pick a month, which rewrites both
' dates. Its OnValidate checks annotations and date order on inserts and updates. POHYB_ maps
' movement rows whose columns are all nullable apart from the database-generated PrimaryKey. In
' both entities each mapped setter calls SendPropertyChanging before and SendPropertyChanged after
' a real value change, while PlanovanaSmena is a bare property bag whose defaults come from its
' constructor.
Option Infer On

Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.ODPRAC_ZAMEK))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ODPRAC_ZAMEK")>
Partial Public Class ODPRAC_ZAMEK
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanged,
               System.ComponentModel.INotifyPropertyChanging


#Region " Properties "
    ''' <summary>
    ''' The field initialiser runs before the constructor body calls OnCreated; MESIC returns this
    ''' stored value only while its year and month match DATUMOD.
    ''' </summary>
    Private _mesic As Date = Prvniho(Today)
    ''' <summary>
    ''' The getter keeps the exact day that was set while DATUMOD stays in that month. For example,
    ''' if _mesic is the 10th of March and DATUMOD is the 1st of March, it returns the 10th. If
    ''' DATUMOD is later moved to April directly, the month no longer matches and it returns
    ''' mod9.Prvniho(DATUMOD) instead.
    ''' </summary>
    Public Property MESIC As Date
        Get
            If _mesic.Year = Me.DATUMOD.Year AndAlso _mesic.Month = Me.DATUMOD.Month Then Return _mesic
            Return mod9.Prvniho(Me.DATUMOD)
        End Get
        Set(value As Date)
            ' Compares against the getter, not _mesic, so assigning what MESIC already reports
            ' leaves both dates untouched. Any other value rewrites both dates from its month and
            ' year, and they raise their own change notifications through the DATUMOD and DATUMDO
            ' setters.
            If Not value = MESIC Then
                DATUMOD = mod9.Prvniho(value)
                DATUMDO = mod9.PosledniSekunda(value.Month, value.Year)
                ' Stored after the dates, so the next MESIC read checks it against the new
                ' DATUMOD.
                _mesic = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' If formatting throws, the Catch falls back to the type name. Both dates use the current
    ''' culture's short date pattern.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return String.Format("Uzávěrka docházky - Období={0:d}-{1:d}", Me.DATUMOD, Me.DATUMDO)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' The `And` keeps only inserts and updates, and with validuj off nothing is checked at all.
    ''' The date rule runs between the annotation check and VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)

        If action <> ChangeAction.None And action <> ChangeAction.Delete Then
            If validuj Then
                ' Validace dle anotací
                ValidujDleAnotaci()

                ' The comparison is strict, so a period whose start equals its end passes. The
                ' error is attached to the DATUMDO member name.
                If Me.DATUMOD > Me.DATUMDO Then Me.PridejValidacniChybu("Datum od musí být menší než datum do.", "DATUMDO")

                ' pokud je nalezena chyba vyvolá výjimku
                VyhodChyby()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs from the constructor after the base constructor, so a new instance starts with a period
    ''' built from Today. No handlers can be attached yet, so these assignments raise no events.
    ''' </summary>
    Private Sub OnCreated()
        ' defaultní datum přidělení nastaveno na prvni v měsíci a do pokud od konec měsíce
        DATUMOD = mod9.Prvniho(Today)
        DATUMDO = mod9.PosledniSekunda(Today.Month, Today.Year)
    End Sub

#End Region

    Private _ID As Integer

    Private _DATUMOD As Date

    Private _DATUMDO As Date

    ''' <summary>
    ''' One shared instance with an empty property name is passed to every PropertyChanging event,
    ''' so no new arguments are allocated per change. The property name is reported only through
    ''' PropertyChanged.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New()
        Me.OnCreated()
    End Sub

    ''' <summary>
    ''' The identity column generates this value, and AutoSync.OnInsert makes LINQ to SQL read it
    ''' back after an insert. UpdateCheck.Never keeps this and the other mapped columns out of
    ''' optimistic concurrency checks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Notifies only when the value really differs. SendPropertyChanging comes before the
            ' field write so change tracking can record the entity before it changes, and
            ' SendPropertyChanged follows with the property name. DATUMOD and DATUMDO use the same
            ' order.
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' MESIC's getter reads this value. Setting DATUMOD to another month directly makes MESIC fall
    ''' back to mod9.Prvniho(DATUMOD).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMOD As Date
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMOD = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._DATUMOD = value
                Me.SendPropertyChanged("DATUMOD")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting DATUMDO alone does not change MESIC. When validuj is on, OnValidate rejects a
    ''' DATUMDO earlier than DATUMOD.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUMDO As Date
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMDO = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._DATUMDO = value
                Me.SendPropertyChanged("DATUMDO")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The event field is Nothing while no handler is attached, so nothing is raised then.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class

''' <summary>
''' Struktura pro data plánovaných směn pro klienty (tabulka ROZPIS, VWSmenyKlRozpis, VWSmenyKlRozpis2)
''' </summary>
Public Class PlanovanaSmena
    ''' <summary>
    ''' This class has no table mapping and no change notification, so bound controls are not told
    ''' when a value changes. Every property simply reads and writes its backing field.
    ''' </summary>
    Private _ID As Integer
    Private _OZNACEN As Boolean
    Private _KLIENT_ID As Integer
    ''' <summary>
    ''' These three strings share one declaration and stay Nothing until assigned.
    ''' </summary>
    Private _PRAJM, _PECOVATELKA, _STATUS As String
    ''' <summary>
    ''' Nullable, so a shift can carry no value here; it stays Nothing until assigned.
    ''' </summary>
    Private _OSCIS As Integer?
    Private _ULICE As String
    Private _PORADI As Integer
    Private _CAST_DNE As String

#Region " Properties "
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            _ID = value
        End Set
    End Property
    Public Property OZNACEN As Boolean
        Get
            Return _OZNACEN
        End Get
        Set(value As Boolean)
            _OZNACEN = value
        End Set
    End Property
    ''' <summary>
    ''' ID klienta (tabulka KLIEN, akce, ...)
    ''' </summary>
    Public Property KLIENT_ID As Integer
        Get
            Return _KLIENT_ID
        End Get
        Set(value As Integer)
            _KLIENT_ID = value
        End Set
    End Property
    ''' <summary>
    ''' Jmeno prijmeni klienta
    ''' </summary>
    Public Property PRAJM As String
        Get
            Return _PRAJM
        End Get
        Set(value As String)
            _PRAJM = value
        End Set
    End Property
    ''' <summary>
    ''' Jmeno prijmeni pecovatelky
    ''' </summary>
    Public Property PECOVATELKA As String
        Get
            Return _PECOVATELKA
        End Get
        Set(value As String)
            _PECOVATELKA = value
        End Set
    End Property
    Public Property STATUS As String
        Get
            Return _STATUS
        End Get
        Set(value As String)
            _STATUS = value
        End Set
    End Property
    ''' <summary>
    ''' Zkratka (podpis)
    ''' </summary>
    Public Property OSCIS As Integer?
        Get
            Return _OSCIS
        End Get
        Set(value As Integer?)
            _OSCIS = value
        End Set
    End Property
    Public Property ULICE As String
        Get
            Return _ULICE
        End Get
        Set(value As String)
            _ULICE = value
        End Set
    End Property
    ''' <summary>
    ''' Evidenční číslo. Různé počty v důsledku flexibilního řazení směn
    ''' </summary>
    Public Property PORADI As Integer
        Get
            Return _PORADI
        End Get
        Set(value As Integer)
            _PORADI = value
        End Set
    End Property
    ''' <summary>
    ''' Část dne - <c>?|D|O|R |R?</c> nebo asociovaný zkrácený název.
    ''' </summary>
    Public Property CAST_DNE As String
        Get
            Return _CAST_DNE
        End Get
        Set(value As String)
            _CAST_DNE = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Until a caller assigns values, CAST_DNE is "R", OZNACEN is false and PORADI is 99999. The
    ''' strings not set here stay Nothing and ID and KLIENT_ID stay 0.
    ''' </summary>
    Public Sub New()
        Me.CAST_DNE = "R"
        OZNACEN = False
        PORADI = 99999
    End Sub
End Class

''' <summary>
''' Pohyby
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.POHYB_")>
Public Class POHYB_
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every PropertyChanging event of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' PrimaryKey is the identity key. ID is a separate nullable Int column that is not part of the
    ''' key.
    ''' </summary>
    Private _PrimaryKey As Integer

    Private _ID As System.Nullable(Of Integer)

    Private _DATUM As System.Nullable(Of Date)

    Private _DOKLAD As String

    Private _POCET As System.Nullable(Of Decimal)

    Private _ZBOZI As System.Nullable(Of Integer)

    Private _CENA As System.Nullable(Of Decimal)

    Private _PUJCOVNE As System.Nullable(Of Decimal)

    Private _KLIENT As System.Nullable(Of Integer)

#Region "Visual Studio Generated Properties"

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#End Region

#Region " Custom methods "

    ''' <summary>
    ''' A null column boxes to Nothing, which String.Format renders as empty text, so a movement
    ''' without a price ends with "Cena=". N2 gives two decimals and c formats currency for the
    ''' current culture.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return String.Format("Pohyb - Doklad={0}, Počet={1:N2}, Položka={2}, Cena={3:c}", Me.DOKLAD, Me.POCET, Me.ZBOZI, Me.CENA)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

#End Region

    ''' <summary>
    ''' This class defines no OnCreated or OnValidate. Every column except PrimaryKey starts as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PrimaryKey", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property PrimaryKey As Integer
        Get
            Return Me._PrimaryKey
        End Get
        Set(ByVal value As Integer)
            If ((Me._PrimaryKey = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PrimaryKey = value
                Me.SendPropertyChanged("PrimaryKey")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, so assigning Nothing to an
            ' already empty column raises no events. Nothing against a value counts as a change.
            ' The other nullable setters use the same test.
            If (Me._ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOKLAD", DbType:="VarChar(15)", UpdateCheck:=UpdateCheck.Never)>
    Public Property DOKLAD As String
        Get
            Return Me._DOKLAD
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally with
            ' case sensitivity, so replacing "ab" with "AB" raises both events.
            If (String.Equals(Me._DOKLAD, value) = False) Then
                Me.SendPropertyChanging()
                Me._DOKLAD = value
                Me.SendPropertyChanged("DOKLAD")
            End If
        End Set
    End Property

    ''' <summary>
    ''' POCET, CENA and PUJCOVNE map to SQL Server money, which keeps four decimal places, so
    ''' decimals with more places are rounded when stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property POCET As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZBOZI", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZBOZI As System.Nullable(Of Integer)
        Get
            Return Me._ZBOZI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ZBOZI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZBOZI = value
                Me.SendPropertyChanged("ZBOZI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CENA As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENA = value
                Me.SendPropertyChanged("CENA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUJCOVNE", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property PUJCOVNE As System.Nullable(Of Decimal)
        Get
            Return Me._PUJCOVNE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._PUJCOVNE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PUJCOVNE = value
                Me.SendPropertyChanged("PUJCOVNE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENT.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only raised while a handler is attached. It always passes the shared empty-name arguments,
    ''' so listeners cannot tell which property is about to change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Creates new arguments carrying the property name each time. The setters call it only after
    ''' the backing field already holds the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
