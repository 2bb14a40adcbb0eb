''' <summary>
''' Holds one flat row of columns read through LINQ to SQL, placing in a single object record dates
''' and reference strings, a wide block of person and address fields, and separate prefixed copies
''' for the Klient, Zastupce and Kontakt groups. Each property is tied to a private field through
''' the Storage argument of its ColumnAttribute, so LINQ to SQL fills the field directly when it
''' materializes a row, and the setters run only when application code assigns. Every setter
''' compares the incoming value with the stored one and writes only on a difference. Value types use
''' Nullable.Equals, text uses the shared String.Equals and the binary column uses Object.Equals.
''' The class keeps no other state, raises no events and needs no order of calls.
''' </summary>
Public Class SpRozhodnutiTiskResult
    ''' <summary>
    ''' Like every field in the class it has no initializer, so it reads as Nothing, with HasValue
    ''' False, until LINQ to SQL or a caller fills it. Short covers the SmallInt range of -32768 to
    ''' 32767 stated on CISLO.
    ''' </summary>
    Private _CISLO As System.Nullable(Of Short)

    ''' <summary>
    ''' Accepts text of any length. The NVarChar(40) width appears only in the attribute on
    ''' CJEDNACI, and nothing in this class trims or checks a longer string before storing it.
    ''' </summary>
    Private _CJEDNACI As String

    ''' <summary>
    ''' This field and the six date fields after it, down to _DZAHAJENI, back DateTime columns.
    ''' Nothing stands for NULL, and a non-Nothing value also carries a time of day, so two values
    ''' on the same calendar day can still compare as unequal.
    ''' </summary>
    Private _DDORUCENI As System.Nullable(Of Date)

    Private _DNABYTI As System.Nullable(Of Date)

    Private _DODVOLANI As System.Nullable(Of Date)

    Private _DPODANI As System.Nullable(Of Date)

    Private _DROZHODNUTI As System.Nullable(Of Date)

    Private _DUKONCENI As System.Nullable(Of Date)

    Private _DZAHAJENI As System.Nullable(Of Date)

    ''' <summary>
    ''' _FAX and the four _HLAVICKA fields are plain Strings. Nothing and an empty string are
    ''' different values here, and the setters treat them as different.
    ''' </summary>
    Private _FAX As String

    Private _HLAVICKA1 As String

    Private _HLAVICKA2 As String

    Private _HLAVICKA3 As String

    Private _HLAVICKA4 As String

    ''' <summary>
    ''' Nullable(Of Integer) backs the Int columns across the class. The range is -2147483648 to
    ''' 2147483647, and Nothing represents NULL, which is kept apart from zero.
    ''' </summary>
    Private _IDZRUSENE As System.Nullable(Of Integer)

    ''' <summary>
    ''' A Nullable(Of Boolean) has three states for a Bit column: True, False and Nothing. In a VB
    ''' If test a Nothing value behaves as False, so code that must tell NULL from False has to
    ''' check HasValue first.
    ''' </summary>
    Private _IVSONE As System.Nullable(Of Boolean)

    Private _KLIENT As System.Nullable(Of Integer)

    ''' <summary>
    ''' Money columns are surfaced as Decimal. The server type keeps four fractional digits while a
    ''' Decimal can hold more, so a value such as 1.23456 carries more precision than the column
    ''' stores.
    ''' </summary>
    Private _MAPLATIT As System.Nullable(Of Decimal)

    ''' <summary>
    ''' NText maps to an unbounded String, so unlike the NVarChar fields this value has no width
    ''' stated anywhere.
    ''' </summary>
    Private _ODDO As String

    Private _ODVOLALSE As System.Nullable(Of Boolean)

    Private _ODVOLANI As String

    Private _ODVRESULT As String

    Private _PARAGRAF As String

    Private _PLACENI As String

    ''' <summary>
    ''' TinyInt maps to Byte, whose range is 0 to 255. Converting a larger number such as 256 with
    ''' CByte raises OverflowException in the caller, before the setter is ever reached.
    ''' </summary>
    Private _PLATIPLNE As System.Nullable(Of Byte)

    Private _PLATNE As System.Nullable(Of Boolean)

    Private _PODPIS1 As String

    Private _TYP As System.Nullable(Of Byte)

    Private _UHRADA As String

    Private _UPOZORNENI As String

    Private _VYRIZUJE As String

    Private _VYRIZUJE2 As String

    Private _ZAHAJENI As System.Nullable(Of Boolean)

    Private _ZDUVODNENI As String

    ''' <summary>
    ''' The field and property use the mixed-case spelling Podpis2, while the attribute names the
    ''' column podpis2 explicitly. Renaming the property alone leaves the column binding intact, but
    ''' renaming the field also requires changing Storage.
    ''' </summary>
    Private _Podpis2 As String

    Private _UKONCENI As System.Nullable(Of Integer)

    Private _ROZHODNUTIID As System.Nullable(Of Integer)

    ''' <summary>
    ''' _TYPSLOVY is bound to VarChar(17), a non-Unicode type. Characters outside the column's code
    ''' page cannot be stored as they are, even though the String here can hold them.
    ''' </summary>
    Private _TYPSLOVY As String

    ''' <summary>
    ''' _ROZHODNUTI_CJEDNACI repeats the NVarChar(40) width of _CJEDNACI. It and the _ROZHODNUTI_
    ''' date fields that follow are stored apart from the unprefixed fields, so setting one never
    ''' touches the other.
    ''' </summary>
    Private _ROZHODNUTI_CJEDNACI As String

    Private _ROZHODNUTI_DZAHAJENI As System.Nullable(Of Date)

    Private _ROZHODNUTI_DROZHODNUTI As System.Nullable(Of Date)

    Private _ROZHODNUTI_DZADOSTI As System.Nullable(Of Date)

    Private _ZCJEDNACI As String

    Private _ZDROZHODNUTI As System.Nullable(Of Date)

    ''' <summary>
    ''' _Cislododatku and _Datumsmlouvy have the same .NET types as _Cdodatku and _Dsmlouvy further
    ''' down, but they are bound to different column names. The two pairs are therefore filled
    ''' independently.
    ''' </summary>
    Private _Cislododatku As System.Nullable(Of Integer)

    Private _Datumsmlouvy As System.Nullable(Of Date)

    ''' <summary>
    ''' _BEZMOCNOST is a Bit flag and is separate from the Money field _Bezmocnost_kc at the end of
    ''' the list. The two use different columns and different storage.
    ''' </summary>
    Private _BEZMOCNOST As System.Nullable(Of Boolean)

    Private _CENAOBEDANE As System.Nullable(Of Decimal)

    Private _CENAOBEDAVS As System.Nullable(Of Decimal)

    Private _DIAGNOZA As String

    Private _DIAOBED As System.Nullable(Of Boolean)

    Private _DIETA As System.Nullable(Of Integer)

    Private _DIETACHCE600 As System.Nullable(Of Boolean)

    Private _DONOR As System.Nullable(Of Integer)

    Private _DPS As System.Nullable(Of Integer)

    Private _DVOJICE As System.Nullable(Of Boolean)

    Private _EXPORTED As System.Nullable(Of Boolean)

    ''' <summary>
    ''' _ID is Nullable like the other Int fields. No attribute in the class sets IsPrimaryKey, so
    ''' nothing here treats ID as an identity.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _JEVDPS As System.Nullable(Of Boolean)

    ''' <summary>
    ''' _JMENO is NVarChar(15). _Klient_jmeno, _Zastupce_jmeno and _Kontakt_jmeno are declared with
    ''' the same width.
    ''' </summary>
    Private _JMENO As String

    Private _KATBYTU As System.Nullable(Of Byte)

    Private _KLIC As System.Nullable(Of Integer)

    Private _LEKAR As String

    Private _MESTO As String

    Private _MUZ As System.Nullable(Of Boolean)

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _NAROZENV As String

    Private _OKRSEK As System.Nullable(Of Integer)

    Private _OSCIS As System.Nullable(Of Integer)

    Private _PARTNER As System.Nullable(Of Integer)

    Private _PATRO As String

    Private _PECOVATELKA As System.Nullable(Of Integer)

    Private _POHYBLIVOST As System.Nullable(Of Integer)

    Private _POJISTOVNA As String

    Private _PORADINE As System.Nullable(Of Integer)

    Private _PORADIVS As System.Nullable(Of Integer)

    Private _POZNAMKA As String

    Private _POZNAMKA2 As String

    ''' <summary>
    ''' _PRIJMENI is NVarChar(20), the same width as the three prefixed _prijmeni fields.
    ''' </summary>
    Private _PRIJMENI As String

    Private _PRVNI As System.Nullable(Of Boolean)

    ''' <summary>
    ''' _PSC allows 5 characters on the server. A 5-character value fits, while the same value with
    ''' an inserted space reaches 6 and exceeds the width. _PSCTRV and the prefixed _psc fields use
    ''' the same width.
    ''' </summary>
    Private _PSC As String

    ''' <summary>
    ''' _RODNE is NVarChar(13), the same width as _Klient_rodne.
    ''' </summary>
    Private _RODNE As String

    Private _ROZHODNUTI As System.Nullable(Of Integer)

    Private _RSABLONA As System.Nullable(Of Integer)

    Private _SPISOVAZN As String

    Private _SPLATNOST As System.Nullable(Of Byte)

    Private _STAV As System.Nullable(Of Integer)

    Private _TELEFON As String

    Private _TELLEKARE As String

    Private _TITUL As String

    Private _TRASANE As System.Nullable(Of Integer)

    Private _TRASAVS As System.Nullable(Of Integer)

    Private _TYPBYTU As System.Nullable(Of Integer)

    ''' <summary>
    ''' _ULICE is NVarChar(40), as are _ULICETRV, _Klient_ulice, _Zastupce_ulice and _Kontakt_ulice.
    ''' </summary>
    Private _ULICE As String

    Private _VELBYTU As System.Nullable(Of Integer)

    Private _VYTAH As System.Nullable(Of Boolean)

    Private _ZADVERMI As System.Nullable(Of Boolean)

    Private _ZAMESTNANI As String

    Private _ZTP As System.Nullable(Of Byte)

    Private _PRAJM As String

    Private _Slozenka As System.Nullable(Of Integer)

    ''' <summary>
    ''' _SIPO maps to Decimal(18,0), so the column holds no fractional digits. A Decimal such as
    ''' 12.5 has a part that this column cannot keep, unlike the Money-backed fields.
    ''' </summary>
    Private _SIPO As System.Nullable(Of Decimal)

    ''' <summary>
    ''' From here on the fields spell Global.System.Nullable rather than System.Nullable. Both name
    ''' the same type; the Global prefix only prevents a nested namespace called System from
    ''' shadowing it.
    ''' </summary>
    Private _Cisobeda As Global.System.Nullable(Of Byte)

    Private _Dsmlouvy As Global.System.Nullable(Of Date)

    Private _Cdodatku As Global.System.Nullable(Of Integer)

    Private _Klicovy As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' _OSCIL maps to Text, the non-Unicode unbounded counterpart of the NText columns used by
    ''' _ODDO and similar fields.
    ''' </summary>
    Private _OSCIL As String

    Private _EMAIL As String

    Private _DONATOR As Global.System.Nullable(Of Integer)

    Private _ZTPTP As Global.System.Nullable(Of Integer)

    Private _NADMORSKA As Global.System.Nullable(Of Integer)

    Private _Cisobedane As Global.System.Nullable(Of Byte)

    Private _OKPCILOVA As Global.System.Nullable(Of Integer)

    Private _ZDROJKONTAKTU As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' _FOTO is the one non-string reference field. Binary is not a Nullable(Of T), so its empty
    ''' state is plain Nothing, and its setter calls Object.Equals instead of a member Equals.
    ''' </summary>
    Private _FOTO As Global.System.Data.Linq.Binary

    Private _EXPORT_MPSV As Global.System.Nullable(Of Boolean)

    Private _CISLOUCTU As String

    Private _ULICETRV As String

    Private _PSCTRV As String

    Private _MESTOTRV As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Private _ANONYM As Global.System.Nullable(Of Boolean)

    Private _PSEUDO As Global.System.Nullable(Of Boolean)

    Private _ADRESA_VALID As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' _LAT and _LNG are Double, matching their Float columns. Nothing means NULL and is kept apart
    ''' from 0.0.
    ''' </summary>
    Private _LAT As Global.System.Nullable(Of Double)

    Private _LNG As Global.System.Nullable(Of Double)

    Private _ADRESATRV_VALID As Global.System.Nullable(Of Boolean)

    Private _PLANOVAT As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' The _Klient_ block, like the _Zastupce_ and _Kontakt_ blocks after it, is bound through
    ''' lowercase Name values such as klient_jmeno. Columns are matched by those names and not by
    ''' the mixed-case property names.
    ''' </summary>
    Private _Klient_jmeno As String

    Private _Klient_prijmeni As String

    Private _Klient_ulice As String

    Private _Klient_psc As String

    Private _Klient_mesto As String

    Private _Klient_narozendne As Global.System.Nullable(Of Date)

    Private _Klient_rodne As String

    ''' <summary>
    ''' _Rodinnystav and _Zastupce_nadpis are both VarChar(9), which means non-Unicode text capped
    ''' at nine characters in the column.
    ''' </summary>
    Private _Rodinnystav As String

    ''' <summary>
    ''' _Klient_velbytu is a String bound to NVarChar(15), while _VELBYTU above is an Integer bound
    ''' to Int. They hold separate columns of different types.
    ''' </summary>
    Private _Klient_velbytu As String

    Private _Zastupce_prijmeni As String

    Private _Zastupce_jmeno As String

    Private _Zastupce_ulice As String

    Private _Zastupce_psc As String

    Private _Zastupce_mesto As String

    Private _Zastupce_nadpis As String

    Private _Kontakt_jmeno As String

    Private _Kontakt_prijmeni As String

    Private _Kontakt_ulice As String

    Private _Kontakt_psc As String

    Private _Kontakt_mesto As String

    Private _Kontakt_telefon As String

    ''' <summary>
    ''' _Klicovypracovnik is NVarChar(36), the same width as _PRAJM.
    ''' </summary>
    Private _Klicovypracovnik As String

    ''' <summary>
    ''' _Duchod and _Bezmocnost_kc use Money like _MAPLATIT and the _CENAOBEDA fields, so the same
    ''' four-digit fractional scale applies to them.
    ''' </summary>
    Private _Duchod As System.Nullable(Of Decimal)

    Private _Bezmocnost_kc As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Storage:="_CISLO" lets LINQ to SQL read and write _CISLO directly, bypassing this Get and
    ''' Set. With no Name argument, the column is matched by the member name CISLO, and DbType
    ''' records the SmallInt server type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="SmallInt")>
    Public Property CISLO() As System.Nullable(Of Short)
        Get
            Return Me._CISLO
        End Get

        Set(value As System.Nullable(Of Short))
            ' When _CISLO has no value, Nullable.Equals returns True only if value is also
            ' Nothing; otherwise it compares the numbers. With _CISLO = 5, assigning 5 gives True
            ' and no write. With _CISLO = Nothing, assigning 0 gives False and stores 0, so NULL
            ' and zero stay distinct.
            If (Me._CISLO.Equals(value) = False) Then
                Me._CISLO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            ' Get returns the stored String reference as it is. Strings are immutable, so a caller
            ' cannot alter the field through the returned value.
            Return Me._CJEDNACI
        End Get

        Set(value As String)
            ' The shared String.Equals compares ordinally and case-sensitively, and it accepts
            ' Nothing on either side. "A/1" against "a/1" counts as different and is stored.
            ' Nothing against "" also counts as different, so an empty string replaces Nothing.
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' DbType DateTime is the SQL Server datetime type, which keeps fractional seconds in steps of
    ''' about 3.33 milliseconds. A Date holding .001 of a second therefore has no exact counterpart
    ''' in the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DDORUCENI", DbType:="DateTime")>
    Public Property DDORUCENI() As System.Nullable(Of Date)
        Get
            Return Me._DDORUCENI
        End Get

        Set(value As System.Nullable(Of Date))
            ' Date equality compares ticks only and ignores DateTimeKind. A Local value and a Utc
            ' value with the same ticks count as equal, so assigning one over the other leaves the
            ' field unchanged, along with its old Kind.
            If (Me._DDORUCENI.Equals(value) = False) Then
                Me._DDORUCENI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DNABYTI", DbType:="DateTime")>
    Public Property DNABYTI() As System.Nullable(Of Date)
        Get
            Return Me._DNABYTI
        End Get

        Set(value As System.Nullable(Of Date))
            ' When both sides hold a value, Nullable(Of Date).Equals compares their ticks. A
            ' difference of a single tick, the smallest Date step, already counts as a change and
            ' is stored.
            If (Me._DNABYTI.Equals(value) = False) Then
                Me._DNABYTI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DODVOLANI", DbType:="DateTime")>
    Public Property DODVOLANI() As System.Nullable(Of Date)
        Get
            Return Me._DODVOLANI
        End Get

        Set(value As System.Nullable(Of Date))
            ' If _DODVOLANI holds a date and value is Nothing, Equals returns False and the field
            ' becomes Nothing. Assigning Nothing is how a date is cleared back to NULL through
            ' this property.
            If (Me._DODVOLANI.Equals(value) = False) Then
                Me._DODVOLANI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPODANI", DbType:="DateTime")>
    Public Property DPODANI() As System.Nullable(Of Date)
        Get
            Return Me._DPODANI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._DPODANI.Equals(value) = False) Then
                Me._DPODANI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' DROZHODNUTI and ROZHODNUTI_DROZHODNUTI are two properties with separate storage. This setter
    ''' changes only _DROZHODNUTI.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DROZHODNUTI", DbType:="DateTime")>
    Public Property DROZHODNUTI() As System.Nullable(Of Date)
        Get
            Return Me._DROZHODNUTI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._DROZHODNUTI.Equals(value) = False) Then
                Me._DROZHODNUTI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DUKONCENI", DbType:="DateTime")>
    Public Property DUKONCENI() As System.Nullable(Of Date)
        Get
            Return Me._DUKONCENI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._DUKONCENI.Equals(value) = False) Then
                Me._DUKONCENI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DZAHAJENI", DbType:="DateTime")>
    Public Property DZAHAJENI() As System.Nullable(Of Date)
        Get
            Return Me._DZAHAJENI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._DZAHAJENI.Equals(value) = False) Then
                Me._DZAHAJENI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' FAX, like the other NVarChar properties, does not enforce its width. A 60-character string
    ''' is accepted and kept in _FAX even though the attribute states NVarChar(50).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAX", DbType:="NVarChar(50)")>
    Public Property FAX() As String
        Get
            Return Me._FAX
        End Get

        Set(value As String)
            If (String.Equals(Me._FAX, value) = False) Then
                Me._FAX = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' HLAVICKA1 to HLAVICKA4 share NVarChar(150) and the same setter shape. Each one writes only
    ''' its own field, so updating one leaves the others as they were.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA1", DbType:="NVarChar(150)")>
    Public Property HLAVICKA1() As String
        Get
            Return Me._HLAVICKA1
        End Get

        Set(value As String)
            ' The comparison is case-sensitive, so replacing "Abc" with "ABC" counts as a change
            ' and overwrites _HLAVICKA1.
            If (String.Equals(Me._HLAVICKA1, value) = False) Then
                Me._HLAVICKA1 = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA2", DbType:="NVarChar(150)")>
    Public Property HLAVICKA2() As String
        Get
            Return Me._HLAVICKA2
        End Get

        Set(value As String)
            If (String.Equals(Me._HLAVICKA2, value) = False) Then
                Me._HLAVICKA2 = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA3", DbType:="NVarChar(150)")>
    Public Property HLAVICKA3() As String
        Get
            Return Me._HLAVICKA3
        End Get

        Set(value As String)
            If (String.Equals(Me._HLAVICKA3, value) = False) Then
                Me._HLAVICKA3 = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HLAVICKA4", DbType:="NVarChar(150)")>
    Public Property HLAVICKA4() As String
        Get
            Return Me._HLAVICKA4
        End Get

        Set(value As String)
            If (String.Equals(Me._HLAVICKA4, value) = False) Then
                Me._HLAVICKA4 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Equals compares the integers. Assigning 7 over a stored 7 skips the write, while assigning 7
    ''' over Nothing stores 7.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDZRUSENE", DbType:="Int")>
    Public Property IDZRUSENE() As System.Nullable(Of Integer)
        Get
            Return Me._IDZRUSENE
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._IDZRUSENE.Equals(value) = False) Then
                Me._IDZRUSENE = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' IVSONE takes True, False or Nothing. Equals treats Nothing and False as different, so moving
    ''' from NULL to False does perform the assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IVSONE", DbType:="Bit")>
    Public Property IVSONE() As System.Nullable(Of Boolean)
        Get
            Return Me._IVSONE
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._IVSONE.Equals(value) = False) Then
                Me._IVSONE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int")>
    Public Property KLIENT() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._KLIENT.Equals(value) = False) Then
                Me._KLIENT = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' MAPLATIT maps Money without a Name argument, so the column is matched by the property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Money")>
    Public Property MAPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._MAPLATIT
        End Get

        Set(value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros. With _MAPLATIT = 100.0, assigning 100.00
            ' makes Equals return True, so the field keeps 100.0 and its ToString still shows one
            ' fractional digit.
            If (Me._MAPLATIT.Equals(value) = False) Then
                Me._MAPLATIT = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ODVOLANI, UHRADA, UPOZORNENI, ZDUVODNENI, PARAGRAF, PLACENI, DIAGNOZA and POZNAMKA are also
    ''' NText, as ODDO is. None of them has a width stated, and Nothing and an empty string remain
    ''' distinct in each.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODDO", DbType:="NText")>
    Public Property ODDO() As String
        Get
            Return Me._ODDO
        End Get

        Set(value As String)
            If (String.Equals(Me._ODDO, value) = False) Then
                Me._ODDO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODVOLALSE", DbType:="Bit")>
    Public Property ODVOLALSE() As System.Nullable(Of Boolean)
        Get
            Return Me._ODVOLALSE
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._ODVOLALSE.Equals(value) = False) Then
                Me._ODVOLALSE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODVOLANI", DbType:="NText")>
    Public Property ODVOLANI() As String
        Get
            Return Me._ODVOLANI
        End Get

        Set(value As String)
            If (String.Equals(Me._ODVOLANI, value) = False) Then
                Me._ODVOLANI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ODVRESULT allows 10 characters in the column, but the String property itself accepts longer
    ''' text without complaint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODVRESULT", DbType:="NVarChar(10)")>
    Public Property ODVRESULT() As String
        Get
            Return Me._ODVRESULT
        End Get

        Set(value As String)
            If (String.Equals(Me._ODVRESULT, value) = False) Then
                Me._ODVRESULT = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARAGRAF", DbType:="NText")>
    Public Property PARAGRAF() As String
        Get
            Return Me._PARAGRAF
        End Get

        Set(value As String)
            If (String.Equals(Me._PARAGRAF, value) = False) Then
                Me._PARAGRAF = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLACENI", DbType:="NText")>
    Public Property PLACENI() As String
        Get
            Return Me._PLACENI
        End Get

        Set(value As String)
            If (String.Equals(Me._PLACENI, value) = False) Then
                Me._PLACENI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' PLATIPLNE, TYP, KATBYTU, SPLATNOST, ZTP, Cisobeda and Cisobedane are all TinyInt columns
    ''' surfaced as Nullable(Of Byte). Each is therefore limited to values 0 through 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLATIPLNE", DbType:="TinyInt")>
    Public Property PLATIPLNE() As System.Nullable(Of Byte)
        Get
            Return Me._PLATIPLNE
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._PLATIPLNE.Equals(value) = False) Then
                Me._PLATIPLNE = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' PLATNE follows the three-state Bit pattern. Assigning Nothing over True or False counts as a
    ''' change and clears the field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLATNE", DbType:="Bit")>
    Public Property PLATNE() As System.Nullable(Of Boolean)
        Get
            Return Me._PLATNE
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._PLATNE.Equals(value) = False) Then
                Me._PLATNE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODPIS1", DbType:="NVarChar(50)")>
    Public Property PODPIS1() As String
        Get
            Return Me._PODPIS1
        End Get

        Set(value As String)
            If (String.Equals(Me._PODPIS1, value) = False) Then
                Me._PODPIS1 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' TYP is a TinyInt like PLATIPLNE. Byte equality is numeric, so assigning 3 over a stored 3
    ''' leaves the field untouched.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="TinyInt")>
    Public Property TYP() As System.Nullable(Of Byte)
        Get
            Return Me._TYP
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._TYP.Equals(value) = False) Then
                Me._TYP = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UHRADA", DbType:="NText")>
    Public Property UHRADA() As String
        Get
            Return Me._UHRADA
        End Get

        Set(value As String)
            If (String.Equals(Me._UHRADA, value) = False) Then
                Me._UHRADA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UPOZORNENI", DbType:="NText")>
    Public Property UPOZORNENI() As String
        Get
            Return Me._UPOZORNENI
        End Get

        Set(value As String)
            If (String.Equals(Me._UPOZORNENI, value) = False) Then
                Me._UPOZORNENI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' VYRIZUJE allows 25 characters and VYRIZUJE2 allows 50. The two are independent columns with
    ''' separate storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE", DbType:="NVarChar(25)")>
    Public Property VYRIZUJE() As String
        Get
            Return Me._VYRIZUJE
        End Get

        Set(value As String)
            If (String.Equals(Me._VYRIZUJE, value) = False) Then
                Me._VYRIZUJE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYRIZUJE2", DbType:="NVarChar(50)")>
    Public Property VYRIZUJE2() As String
        Get
            Return Me._VYRIZUJE2
        End Get

        Set(value As String)
            If (String.Equals(Me._VYRIZUJE2, value) = False) Then
                Me._VYRIZUJE2 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ZAHAJENI is a Bit column and is separate from the DateTime column DZAHAJENI. Each has its
    ''' own field, and setting one does not change the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAHAJENI", DbType:="Bit")>
    Public Property ZAHAJENI() As System.Nullable(Of Boolean)
        Get
            Return Me._ZAHAJENI
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._ZAHAJENI.Equals(value) = False) Then
                Me._ZAHAJENI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZDUVODNENI", DbType:="NText")>
    Public Property ZDUVODNENI() As String
        Get
            Return Me._ZDUVODNENI
        End Get

        Set(value As String)
            If (String.Equals(Me._ZDUVODNENI, value) = False) Then
                Me._ZDUVODNENI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name:="podpis2" binds this property to the lowercase column even though the property and
    ''' field are spelled Podpis2. The column allows 150 characters, matching the HLAVICKA columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="podpis2", Storage:="_Podpis2", DbType:="NVarChar(150)")>
    Public Property Podpis2() As String
        Get
            Return Me._Podpis2
        End Get

        Set(value As String)
            If (String.Equals(Me._Podpis2, value) = False) Then
                Me._Podpis2 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' UKONCENI is an Int column and is separate from the DateTime column DUKONCENI. The two share
    ''' nothing but part of their names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONCENI", DbType:="Int")>
    Public Property UKONCENI() As System.Nullable(Of Integer)
        Get
            Return Me._UKONCENI
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._UKONCENI.Equals(value) = False) Then
                Me._UKONCENI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ROZHODNUTIID and ROZHODNUTI further down are both Int columns with separate storage. Nothing
    ''' in this class copies one into the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTIID", DbType:="Int")>
    Public Property ROZHODNUTIID() As System.Nullable(Of Integer)
        Get
            Return Me._ROZHODNUTIID
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._ROZHODNUTIID.Equals(value) = False) Then
                Me._ROZHODNUTIID = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' VarChar(17) is non-Unicode and capped at 17 characters on the server. A 17-character string
    ''' fits, while an 18-character one exceeds the column width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPSLOVY", DbType:="VarChar(17)")>
    Public Property TYPSLOVY() As String
        Get
            Return Me._TYPSLOVY
        End Get

        Set(value As String)
            If (String.Equals(Me._TYPSLOVY, value) = False) Then
                Me._TYPSLOVY = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ROZHODNUTI_CJEDNACI has the same NVarChar(40) width as CJEDNACI and ZCJEDNACI, but all three
    ''' are matched to different column names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property ROZHODNUTI_CJEDNACI() As String
        Get
            Return Me._ROZHODNUTI_CJEDNACI
        End Get

        Set(value As String)
            If (String.Equals(Me._ROZHODNUTI_CJEDNACI, value) = False) Then
                Me._ROZHODNUTI_CJEDNACI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI_DZAHAJENI", DbType:="DateTime")>
    Public Property ROZHODNUTI_DZAHAJENI() As System.Nullable(Of Date)
        Get
            Return Me._ROZHODNUTI_DZAHAJENI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._ROZHODNUTI_DZAHAJENI.Equals(value) = False) Then
                Me._ROZHODNUTI_DZAHAJENI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI_DROZHODNUTI", DbType:="DateTime")>
    Public Property ROZHODNUTI_DROZHODNUTI() As System.Nullable(Of Date)
        Get
            Return Me._ROZHODNUTI_DROZHODNUTI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._ROZHODNUTI_DROZHODNUTI.Equals(value) = False) Then
                Me._ROZHODNUTI_DROZHODNUTI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ROZHODNUTI_DZADOSTI is the one _ROZHODNUTI_ date without an unprefixed counterpart in this
    ''' class. Its setter follows the same Nothing-versus-value rule as the other dates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI_DZADOSTI", DbType:="DateTime")>
    Public Property ROZHODNUTI_DZADOSTI() As System.Nullable(Of Date)
        Get
            Return Me._ROZHODNUTI_DZADOSTI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._ROZHODNUTI_DZADOSTI.Equals(value) = False) Then
                Me._ROZHODNUTI_DZADOSTI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ZCJEDNACI, like CJEDNACI, is NVarChar(40). Its setter uses the same case-sensitive ordinal
    ''' comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZCJEDNACI", DbType:="NVarChar(40)")>
    Public Property ZCJEDNACI() As String
        Get
            Return Me._ZCJEDNACI
        End Get

        Set(value As String)
            If (String.Equals(Me._ZCJEDNACI, value) = False) Then
                Me._ZCJEDNACI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZDROZHODNUTI", DbType:="DateTime")>
    Public Property ZDROZHODNUTI() As System.Nullable(Of Date)
        Get
            Return Me._ZDROZHODNUTI
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._ZDROZHODNUTI.Equals(value) = False) Then
                Me._ZDROZHODNUTI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name:="cislododatku" matches the lowercase column. The separately bound Cdodatku property
    ''' further down reads a different column of the same Int type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cislododatku", Storage:="_Cislododatku", DbType:="Int")>
    Public Property Cislododatku() As System.Nullable(Of Integer)
        Get
            Return Me._Cislododatku
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._Cislododatku.Equals(value) = False) Then
                Me._Cislododatku = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Datumsmlouvy, bound to datumsmlouvy, and Dsmlouvy, bound to dsmlouvy, are two separate
    ''' DateTime properties. A row may fill either one independently of the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datumsmlouvy", Storage:="_Datumsmlouvy", DbType:="DateTime")>
    Public Property Datumsmlouvy() As System.Nullable(Of Date)
        Get
            Return Me._Datumsmlouvy
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._Datumsmlouvy.Equals(value) = False) Then
                Me._Datumsmlouvy = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' BEZMOCNOST is the Bit flag, and Bezmocnost_kc at the end is a Money amount. Changing one has
    ''' no effect on the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BEZMOCNOST", DbType:="Bit")>
    Public Property BEZMOCNOST() As System.Nullable(Of Boolean)
        Get
            Return Me._BEZMOCNOST
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._BEZMOCNOST.Equals(value) = False) Then
                Me._BEZMOCNOST = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' CENAOBEDANE and CENAOBEDAVS are both Money. Their setters compare numerically, so 50 and
    ''' 50.0000 count as the same value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDANE", DbType:="Money")>
    Public Property CENAOBEDANE() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDANE
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDANE.Equals(value) = False) Then
                Me._CENAOBEDANE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDAVS", DbType:="Money")>
    Public Property CENAOBEDAVS() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDAVS
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDAVS.Equals(value) = False) Then
                Me._CENAOBEDAVS = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAGNOZA", DbType:="NText")>
    Public Property DIAGNOZA() As String
        Get
            Return Me._DIAGNOZA
        End Get

        Set(value As String)
            If (String.Equals(Me._DIAGNOZA, value) = False) Then
                Me._DIAGNOZA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAOBED", DbType:="Bit")>
    Public Property DIAOBED() As System.Nullable(Of Boolean)
        Get
            Return Me._DIAOBED
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._DIAOBED.Equals(value) = False) Then
                Me._DIAOBED = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' DIETA is an Int, while DIETACHCE600 below is a Bit. They are separate columns despite the
    ''' shared prefix.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIETA", DbType:="Int")>
    Public Property DIETA() As System.Nullable(Of Integer)
        Get
            Return Me._DIETA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DIETA.Equals(value) = False) Then
                Me._DIETA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIETACHCE600", DbType:="Bit")>
    Public Property DIETACHCE600() As System.Nullable(Of Boolean)
        Get
            Return Me._DIETACHCE600
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._DIETACHCE600.Equals(value) = False) Then
                Me._DIETACHCE600 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' DONOR and DONATOR further down are two distinct Int columns, each with its own field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DONOR", DbType:="Int")>
    Public Property DONOR() As System.Nullable(Of Integer)
        Get
            Return Me._DONOR
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DONOR.Equals(value) = False) Then
                Me._DONOR = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPS", DbType:="Int")>
    Public Property DPS() As System.Nullable(Of Integer)
        Get
            Return Me._DPS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DPS.Equals(value) = False) Then
                Me._DPS = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit")>
    Public Property DVOJICE() As System.Nullable(Of Boolean)
        Get
            Return Me._DVOJICE
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._DVOJICE.Equals(value) = False) Then
                Me._DVOJICE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPORTED", DbType:="Bit")>
    Public Property EXPORTED() As System.Nullable(Of Boolean)
        Get
            Return Me._EXPORTED
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._EXPORTED.Equals(value) = False) Then
                Me._EXPORTED = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ID carries no IsPrimaryKey argument, so the mapping does not treat it as a key. Duplicate ID
    ''' values across rows are not detected by this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEVDPS", DbType:="Bit")>
    Public Property JEVDPS() As System.Nullable(Of Boolean)
        Get
            Return Me._JEVDPS
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._JEVDPS.Equals(value) = False) Then
                Me._JEVDPS = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' JMENO allows 15 characters on the server, a limit the String setter does not check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get

        Set(value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' KATBYTU is a TinyInt, so the Byte cap of 255 applies here as well.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATBYTU", DbType:="TinyInt")>
    Public Property KATBYTU() As System.Nullable(Of Byte)
        Get
            Return Me._KATBYTU
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._KATBYTU.Equals(value) = False) Then
                Me._KATBYTU = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIC", DbType:="Int")>
    Public Property KLIC() As System.Nullable(Of Integer)
        Get
            Return Me._KLIC
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._KLIC.Equals(value) = False) Then
                Me._KLIC = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEKAR", DbType:="NVarChar(30)")>
    Public Property LEKAR() As String
        Get
            Return Me._LEKAR
        End Get

        Set(value As String)
            If (String.Equals(Me._LEKAR, value) = False) Then
                Me._LEKAR = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get

        Set(value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' MUZ follows the three-state Bit pattern. A Nothing value is neither True nor False and needs
    ''' a HasValue check before use in a condition.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' NAROZENDNE and Klient_narozendne are separate DateTime properties. Each stores its own
    ''' value, and both follow the tick-based equality of Date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENV", DbType:="NVarChar(50)")>
    Public Property NAROZENV() As String
        Get
            Return Me._NAROZENV
        End Get

        Set(value As String)
            If (String.Equals(Me._NAROZENV, value) = False) Then
                Me._NAROZENV = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>
    Public Property OKRSEK() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._OKRSEK.Equals(value) = False) Then
                Me._OKRSEK = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARTNER", DbType:="Int")>
    Public Property PARTNER() As System.Nullable(Of Integer)
        Get
            Return Me._PARTNER
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PARTNER.Equals(value) = False) Then
                Me._PARTNER = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' PATRO allows only 3 characters on the server, the narrowest NVarChar width in the class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATRO", DbType:="NVarChar(3)")>
    Public Property PATRO() As String
        Get
            Return Me._PATRO
        End Get

        Set(value As String)
            If (String.Equals(Me._PATRO, value) = False) Then
                Me._PATRO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="Int")>
    Public Property PECOVATELKA() As System.Nullable(Of Integer)
        Get
            Return Me._PECOVATELKA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PECOVATELKA.Equals(value) = False) Then
                Me._PECOVATELKA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHYBLIVOST", DbType:="Int")>
    Public Property POHYBLIVOST() As System.Nullable(Of Integer)
        Get
            Return Me._POHYBLIVOST
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._POHYBLIVOST.Equals(value) = False) Then
                Me._POHYBLIVOST = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POJISTOVNA", DbType:="NVarChar(30)")>
    Public Property POJISTOVNA() As String
        Get
            Return Me._POJISTOVNA
        End Get

        Set(value As String)
            If (String.Equals(Me._POJISTOVNA, value) = False) Then
                Me._POJISTOVNA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADINE", DbType:="Int")>
    Public Property PORADINE() As System.Nullable(Of Integer)
        Get
            Return Me._PORADINE
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PORADINE.Equals(value) = False) Then
                Me._PORADINE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADIVS", DbType:="Int")>
    Public Property PORADIVS() As System.Nullable(Of Integer)
        Get
            Return Me._PORADIVS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PORADIVS.Equals(value) = False) Then
                Me._PORADIVS = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText")>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get

        Set(value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' POZNAMKA2 is NVarChar(100), while POZNAMKA is NText. The first has a stated width and the
    ''' second does not.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA2", DbType:="NVarChar(100)")>
    Public Property POZNAMKA2() As String
        Get
            Return Me._POZNAMKA2
        End Get

        Set(value As String)
            If (String.Equals(Me._POZNAMKA2, value) = False) Then
                Me._POZNAMKA2 = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get

        Set(value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRVNI", DbType:="Bit")>
    Public Property PRVNI() As System.Nullable(Of Boolean)
        Get
            Return Me._PRVNI
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._PRVNI.Equals(value) = False) Then
                Me._PRVNI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' PSC has the same width as PSCTRV, Klient_psc, Zastupce_psc and Kontakt_psc. Text that fits
    ''' one of them fits all the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get

        Set(value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' RODNE allows 13 characters. A value entered with separators must still fit within that width
    ''' in the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get

        Set(value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ROZHODNUTI is an Int separate from ROZHODNUTIID. Both follow the same Nullable integer
    ''' comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI", DbType:="Int")>
    Public Property ROZHODNUTI() As System.Nullable(Of Integer)
        Get
            Return Me._ROZHODNUTI
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._ROZHODNUTI.Equals(value) = False) Then
                Me._ROZHODNUTI = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RSABLONA", DbType:="Int")>
    Public Property RSABLONA() As System.Nullable(Of Integer)
        Get
            Return Me._RSABLONA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._RSABLONA.Equals(value) = False) Then
                Me._RSABLONA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPISOVAZN", DbType:="NVarChar(20)")>
    Public Property SPISOVAZN() As String
        Get
            Return Me._SPISOVAZN
        End Get

        Set(value As String)
            If (String.Equals(Me._SPISOVAZN, value) = False) Then
                Me._SPISOVAZN = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPLATNOST", DbType:="TinyInt")>
    Public Property SPLATNOST() As System.Nullable(Of Byte)
        Get
            Return Me._SPLATNOST
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._SPLATNOST.Equals(value) = False) Then
                Me._SPLATNOST = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="Int")>
    Public Property STAV() As System.Nullable(Of Integer)
        Get
            Return Me._STAV
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._STAV.Equals(value) = False) Then
                Me._STAV = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)")>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get

        Set(value As String)
            If (String.Equals(Me._TELEFON, value) = False) Then
                Me._TELEFON = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELLEKARE", DbType:="NVarChar(30)")>
    Public Property TELLEKARE() As String
        Get
            Return Me._TELLEKARE
        End Get

        Set(value As String)
            If (String.Equals(Me._TELLEKARE, value) = False) Then
                Me._TELLEKARE = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' TITUL allows 10 characters on the server, as ODVRESULT does.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get

        Set(value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASANE", DbType:="Int")>
    Public Property TRASANE() As System.Nullable(Of Integer)
        Get
            Return Me._TRASANE
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._TRASANE.Equals(value) = False) Then
                Me._TRASANE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASAVS", DbType:="Int")>
    Public Property TRASAVS() As System.Nullable(Of Integer)
        Get
            Return Me._TRASAVS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._TRASAVS.Equals(value) = False) Then
                Me._TRASAVS = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' TYPBYTU and VELBYTU are Int columns, while Klient_velbytu is text. Their values cannot be
    ''' compared without converting one of them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPBYTU", DbType:="Int")>
    Public Property TYPBYTU() As System.Nullable(Of Integer)
        Get
            Return Me._TYPBYTU
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._TYPBYTU.Equals(value) = False) Then
                Me._TYPBYTU = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get

        Set(value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELBYTU", DbType:="Int")>
    Public Property VELBYTU() As System.Nullable(Of Integer)
        Get
            Return Me._VELBYTU
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._VELBYTU.Equals(value) = False) Then
                Me._VELBYTU = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYTAH", DbType:="Bit")>
    Public Property VYTAH() As System.Nullable(Of Boolean)
        Get
            Return Me._VYTAH
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._VYTAH.Equals(value) = False) Then
                Me._VYTAH = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZADVERMI", DbType:="Bit")>
    Public Property ZADVERMI() As System.Nullable(Of Boolean)
        Get
            Return Me._ZADVERMI
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._ZADVERMI.Equals(value) = False) Then
                Me._ZADVERMI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ZAMESTNANI is NVarChar(20), the same width as PRIJMENI and SPISOVAZN.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMESTNANI", DbType:="NVarChar(20)")>
    Public Property ZAMESTNANI() As String
        Get
            Return Me._ZAMESTNANI
        End Get

        Set(value As String)
            If (String.Equals(Me._ZAMESTNANI, value) = False) Then
                Me._ZAMESTNANI = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ZTP is a TinyInt surfaced as Byte, whereas ZTPTP further down is an Int surfaced as Integer.
    ''' The two differ in both range and storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZTP", DbType:="TinyInt")>
    Public Property ZTP() As System.Nullable(Of Byte)
        Get
            Return Me._ZTP
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._ZTP.Equals(value) = False) Then
                Me._ZTP = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' PRAJM and Klicovypracovnik are both NVarChar(36). They are bound to different columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get

        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name:="slozenka" binds the mixed-case property Slozenka to its lowercase column, which is
    ''' Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="slozenka", Storage:="_Slozenka", DbType:="Int")>
    Public Property Slozenka() As System.Nullable(Of Integer)
        Get
            Return Me._Slozenka
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._Slozenka.Equals(value) = False) Then
                Me._Slozenka = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The column is Decimal(18,0), so only whole numbers are kept server-side. Decimal.Equals is
    ''' numeric, so assigning 12.0 over a stored 12 skips the write.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)")>
    Public Property SIPO() As System.Nullable(Of Decimal)
        Get
            Return Me._SIPO
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._SIPO.Equals(value) = False) Then
                Me._SIPO = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Cisobeda and Cisobedane further down are both TinyInt. They are bound through lowercase Name
    ''' values to different columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cisobeda", Storage:="_Cisobeda", DbType:="TinyInt")>
    Public Property Cisobeda() As Global.System.Nullable(Of Byte)
        Get
            Return Me._Cisobeda
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            ' The setter uses the same Nullable.Equals check as the System.Nullable properties
            ' above. Only the spelling of the type differs.
            If (Me._Cisobeda.Equals(value) = False) Then
                Me._Cisobeda = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dsmlouvy", Storage:="_Dsmlouvy", DbType:="DateTime")>
    Public Property Dsmlouvy() As Global.System.Nullable(Of Date)
        Get
            Return Me._Dsmlouvy
        End Get

        Set(value As Global.System.Nullable(Of Date))
            If (Me._Dsmlouvy.Equals(value) = False) Then
                Me._Dsmlouvy = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cdodatku", Storage:="_Cdodatku", DbType:="Int")>
    Public Property Cdodatku() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Cdodatku
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._Cdodatku.Equals(value) = False) Then
                Me._Cdodatku = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klicovy", Storage:="_Klicovy", DbType:="Int")>
    Public Property Klicovy() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Klicovy
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._Klicovy.Equals(value) = False) Then
                Me._Klicovy = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' OSCIL maps Text, which is non-Unicode and unbounded. Characters outside the server code page
    ''' cannot round-trip through this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIL", DbType:="Text")>
    Public Property OSCIL() As String
        Get
            Return Me._OSCIL
        End Get
        Set(value As String)
            If (String.Equals(Me._OSCIL, value) = False) Then
                Me._OSCIL = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' EMAIL is VarChar(50), a non-Unicode type. A String with characters outside the code page has
    ''' no exact column form.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EMAIL", DbType:="VarChar(50)")>
    Public Property EMAIL() As String
        Get
            Return Me._EMAIL
        End Get

        Set(value As String)
            If (String.Equals(Me._EMAIL, value) = False) Then
                Me._EMAIL = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DONATOR", DbType:="Int")>
    Public Property DONATOR() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DONATOR
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._DONATOR.Equals(value) = False) Then
                Me._DONATOR = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ZTPTP is an Integer and is separate from the Byte-valued ZTP. Nothing here derives one from
    ''' the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZTPTP", DbType:="Int")>
    Public Property ZTPTP() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ZTPTP
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._ZTPTP.Equals(value) = False) Then
                Me._ZTPTP = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NADMORSKA", DbType:="Int")>
    Public Property NADMORSKA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._NADMORSKA
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._NADMORSKA.Equals(value) = False) Then
                Me._NADMORSKA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cisobedane", Storage:="_Cisobedane", DbType:="TinyInt")>
    Public Property Cisobedane() As Global.System.Nullable(Of Byte)
        Get
            Return Me._Cisobedane
        End Get

        Set(value As Global.System.Nullable(Of Byte))
            If (Me._Cisobedane.Equals(value) = False) Then
                Me._Cisobedane = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZDROJKONTAKTU", DbType:="Int")>
    Public Property ZDROJKONTAKTU() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ZDROJKONTAKTU
        End Get

        Set(value As Global.System.Nullable(Of Integer))
            If (Me._ZDROJKONTAKTU.Equals(value) = False) Then
                Me._ZDROJKONTAKTU = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' CanBeNull:=True declares the Image column nullable, which arrives here as a Nothing FOTO.
    ''' DbType Image is the legacy binary large-object type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOTO", DbType:="Image", CanBeNull:=True)>
    Public Property FOTO() As Global.System.Data.Linq.Binary
        Get
            Return Me._FOTO
        End Get

        Set(value As Global.System.Data.Linq.Binary)
            ' Object.Equals returns True for the same reference and False when exactly one side is
            ' Nothing; otherwise it calls Binary.Equals, which compares bytes. Two distinct Binary
            ' objects holding {1, 2, 3} count as equal, so the field keeps its old instance.
            If (Object.Equals(Me._FOTO, value) = False) Then
                Me._FOTO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPORT_MPSV", DbType:="Bit")>
    Public Property EXPORT_MPSV() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._EXPORT_MPSV
        End Get

        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._EXPORT_MPSV.Equals(value) = False) Then
                Me._EXPORT_MPSV = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' CISLOUCTU is VarChar(30), which means non-Unicode text with a 30-character column width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLOUCTU", DbType:="VarChar(30)")>
    Public Property CISLOUCTU() As String
        Get
            Return Me._CISLOUCTU
        End Get

        Set(value As String)
            If (String.Equals(Me._CISLOUCTU, value) = False) Then
                Me._CISLOUCTU = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ULICETRV, PSCTRV and MESTOTRV repeat the widths of ULICE, PSC and MESTO (40, 5 and 50), but
    ''' they are separate columns with separate storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICETRV", DbType:="NVarChar(40)")>
    Public Property ULICETRV() As String
        Get
            Return Me._ULICETRV
        End Get

        Set(value As String)
            If (String.Equals(Me._ULICETRV, value) = False) Then
                Me._ULICETRV = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSCTRV", DbType:="NVarChar(5)")>
    Public Property PSCTRV() As String
        Get
            Return Me._PSCTRV
        End Get

        Set(value As String)
            If (String.Equals(Me._PSCTRV, value) = False) Then
                Me._PSCTRV = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTOTRV", DbType:="NVarChar(50)")>
    Public Property MESTOTRV() As String
        Get
            Return Me._MESTOTRV
        End Get

        Set(value As String)
            If (String.Equals(Me._MESTOTRV, value) = False) Then
                Me._MESTOTRV = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' SKUPINA1 and SKUPINA2 are both VarChar(255), non-Unicode and independent of each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(255)")>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get

        Set(value As String)
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me._SKUPINA1 = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(255)")>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get

        Set(value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me._SKUPINA2 = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' ANONYM and PSEUDO are separate Bit columns, each with three states.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit")>
    Public Property ANONYM() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ANONYM
        End Get

        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._ANONYM.Equals(value) = False) Then
                Me._ANONYM = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSEUDO", DbType:="Bit")>
    Public Property PSEUDO() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._PSEUDO
        End Get

        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._PSEUDO.Equals(value) = False) Then
                Me._PSEUDO = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA_VALID", DbType:="Bit")>
    Public Property ADRESA_VALID() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ADRESA_VALID
        End Get

        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._ADRESA_VALID.Equals(value) = False) Then
                Me._ADRESA_VALID = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Float on the server is Double here. Nothing means NULL, and NaN or infinities are Double
    ''' values that a Float column does not accept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float")>
    Public Property LAT() As Global.System.Nullable(Of Double)
        Get
            Return Me._LAT
        End Get

        Set(value As Global.System.Nullable(Of Double))
            ' Nullable(Of Double).Equals relies on Double.Equals, which treats NaN as equal to NaN
            ' and 0.0 as equal to -0.0. Assigning NaN over a stored NaN, or -0.0 over 0.0,
            ' therefore skips the write.
            If (Me._LAT.Equals(value) = False) Then
                Me._LAT = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float")>
    Public Property LNG() As Global.System.Nullable(Of Double)
        Get
            Return Me._LNG
        End Get

        Set(value As Global.System.Nullable(Of Double))
            If (Me._LNG.Equals(value) = False) Then
                Me._LNG = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESATRV_VALID", DbType:="Bit")>
    Public Property ADRESATRV_VALID() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ADRESATRV_VALID
        End Get

        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._ADRESATRV_VALID.Equals(value) = False) Then
                Me._ADRESATRV_VALID = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLANOVAT", DbType:="Bit")>
    Public Property PLANOVAT() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._PLANOVAT
        End Get

        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._PLANOVAT.Equals(value) = False) Then
                Me._PLANOVAT = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name:="klient_jmeno" selects the lowercase column. The NVarChar(15) width matches JMENO,
    ''' Zastupce_jmeno and Kontakt_jmeno.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_jmeno", Storage:="_Klient_jmeno", DbType:="NVarChar(15)")>
    Public Property Klient_jmeno() As String
        Get
            Return Me._Klient_jmeno
        End Get
        Set(value As String)
            If (String.Equals(Me._Klient_jmeno, value) = False) Then
                Me._Klient_jmeno = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_prijmeni", Storage:="_Klient_prijmeni", DbType:="NVarChar(20)")>
    Public Property Klient_prijmeni() As String
        Get
            Return Me._Klient_prijmeni
        End Get

        Set(value As String)
            If (String.Equals(Me._Klient_prijmeni, value) = False) Then
                Me._Klient_prijmeni = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_ulice", Storage:="_Klient_ulice", DbType:="NVarChar(40)")>
    Public Property Klient_ulice() As String
        Get
            Return Me._Klient_ulice
        End Get

        Set(value As String)
            If (String.Equals(Me._Klient_ulice, value) = False) Then
                Me._Klient_ulice = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_psc", Storage:="_Klient_psc", DbType:="NVarChar(5)")>
    Public Property Klient_psc() As String
        Get
            Return Me._Klient_psc
        End Get

        Set(value As String)
            If (String.Equals(Me._Klient_psc, value) = False) Then
                Me._Klient_psc = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_mesto", Storage:="_Klient_mesto", DbType:="NVarChar(50)")>
    Public Property Klient_mesto() As String
        Get
            Return Me._Klient_mesto
        End Get

        Set(value As String)
            If (String.Equals(Me._Klient_mesto, value) = False) Then
                Me._Klient_mesto = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Klient_narozendne is a DateTime column separate from NAROZENDNE. Its setter clears to
    ''' Nothing only when Nothing is assigned explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_narozendne", Storage:="_Klient_narozendne", DbType:="DateTime")>
    Public Property Klient_narozendne() As Global.System.Nullable(Of Date)
        Get
            Return Me._Klient_narozendne
        End Get

        Set(value As Global.System.Nullable(Of Date))
            If (Me._Klient_narozendne.Equals(value) = False) Then
                Me._Klient_narozendne = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_rodne", Storage:="_Klient_rodne", DbType:="NVarChar(13)")>
    Public Property Klient_rodne() As String
        Get
            Return Me._Klient_rodne
        End Get

        Set(value As String)
            If (String.Equals(Me._Klient_rodne, value) = False) Then
                Me._Klient_rodne = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rodinnystav", Storage:="_Rodinnystav", DbType:="VarChar(9)")>
    Public Property Rodinnystav() As String
        Get
            Return Me._Rodinnystav
        End Get

        Set(value As String)
            If (String.Equals(Me._Rodinnystav, value) = False) Then
                Me._Rodinnystav = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Klient_velbytu is text bound to NVarChar(15), unlike the Int-typed VELBYTU. A number placed
    ''' here has to be turned into a string first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_velbytu", Storage:="_Klient_velbytu", DbType:="NVarChar(15)")>
    Public Property Klient_velbytu() As String
        Get
            Return Me._Klient_velbytu
        End Get

        Set(value As String)
            If (String.Equals(Me._Klient_velbytu, value) = False) Then
                Me._Klient_velbytu = value

            End If

        End Set

    End Property


    ''' <summary>
    ''' The Zastupce properties use lowercase Name values and the same widths as the Klient group:
    ''' 20 for prijmeni, 15 for jmeno, 40 for ulice, 5 for psc and 50 for mesto.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zastupce_prijmeni", Storage:="_Zastupce_prijmeni", DbType:="NVarChar(20)")>
    Public Property Zastupce_prijmeni() As String
        Get
            Return Me._Zastupce_prijmeni
        End Get

        Set(value As String)
            If (String.Equals(Me._Zastupce_prijmeni, value) = False) Then
                Me._Zastupce_prijmeni = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zastupce_jmeno", Storage:="_Zastupce_jmeno", DbType:="NVarChar(15)")>
    Public Property Zastupce_jmeno() As String
        Get
            Return Me._Zastupce_jmeno
        End Get

        Set(value As String)
            If (String.Equals(Me._Zastupce_jmeno, value) = False) Then
                Me._Zastupce_jmeno = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zastupce_ulice", Storage:="_Zastupce_ulice", DbType:="NVarChar(40)")>
    Public Property Zastupce_ulice() As String
        Get
            Return Me._Zastupce_ulice
        End Get

        Set(value As String)
            If (String.Equals(Me._Zastupce_ulice, value) = False) Then
                Me._Zastupce_ulice = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zastupce_psc", Storage:="_Zastupce_psc", DbType:="NVarChar(5)")>
    Public Property Zastupce_psc() As String
        Get
            Return Me._Zastupce_psc
        End Get

        Set(value As String)
            If (String.Equals(Me._Zastupce_psc, value) = False) Then
                Me._Zastupce_psc = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zastupce_mesto", Storage:="_Zastupce_mesto", DbType:="NVarChar(50)")>
    Public Property Zastupce_mesto() As String
        Get
            Return Me._Zastupce_mesto
        End Get

        Set(value As String)
            If (String.Equals(Me._Zastupce_mesto, value) = False) Then
                Me._Zastupce_mesto = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Zastupce_nadpis is VarChar(9), matching Rodinnystav. It is the only Zastupce column stored
    ''' as non-Unicode text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zastupce_nadpis", Storage:="_Zastupce_nadpis", DbType:="VarChar(9)")>
    Public Property Zastupce_nadpis() As String
        Get
            Return Me._Zastupce_nadpis
        End Get

        Set(value As String)
            If (String.Equals(Me._Zastupce_nadpis, value) = False) Then
                Me._Zastupce_nadpis = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' The Kontakt properties follow the same lowercase Name binding and widths as the Klient and
    ''' Zastupce groups, and they add Kontakt_telefon.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_jmeno", Storage:="_Kontakt_jmeno", DbType:="NVarChar(15)")>
    Public Property Kontakt_jmeno() As String
        Get
            Return Me._Kontakt_jmeno
        End Get

        Set(value As String)
            If (String.Equals(Me._Kontakt_jmeno, value) = False) Then
                Me._Kontakt_jmeno = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_prijmeni", Storage:="_Kontakt_prijmeni", DbType:="NVarChar(20)")>
    Public Property Kontakt_prijmeni() As String
        Get
            Return Me._Kontakt_prijmeni
        End Get

        Set(value As String)
            If (String.Equals(Me._Kontakt_prijmeni, value) = False) Then
                Me._Kontakt_prijmeni = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_ulice", Storage:="_Kontakt_ulice", DbType:="NVarChar(40)")>
    Public Property Kontakt_ulice() As String
        Get
            Return Me._Kontakt_ulice
        End Get

        Set(value As String)
            If (String.Equals(Me._Kontakt_ulice, value) = False) Then
                Me._Kontakt_ulice = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_psc", Storage:="_Kontakt_psc", DbType:="NVarChar(5)")>
    Public Property Kontakt_psc() As String
        Get
            Return Me._Kontakt_psc
        End Get

        Set(value As String)
            If (String.Equals(Me._Kontakt_psc, value) = False) Then
                Me._Kontakt_psc = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_mesto", Storage:="_Kontakt_mesto", DbType:="NVarChar(50)")>
    Public Property Kontakt_mesto() As String
        Get
            Return Me._Kontakt_mesto
        End Get

        Set(value As String)
            If (String.Equals(Me._Kontakt_mesto, value) = False) Then
                Me._Kontakt_mesto = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Kontakt_telefon is NVarChar(30), the same width as TELEFON and TELLEKARE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_telefon", Storage:="_Kontakt_telefon", DbType:="NVarChar(30)")>
    Public Property Kontakt_telefon() As String
        Get
            Return Me._Kontakt_telefon
        End Get

        Set(value As String)
            If (String.Equals(Me._Kontakt_telefon, value) = False) Then
                Me._Kontakt_telefon = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Name:="klicovypracovnik" binds to the lowercase column. The String setter does not check its
    ''' 36-character width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klicovypracovnik", Storage:="_Klicovypracovnik", DbType:="NVarChar(36)")>
    Public Property Klicovypracovnik() As String
        Get
            Return Me._Klicovypracovnik
        End Get

        Set(value As String)
            If (String.Equals(Me._Klicovypracovnik, value) = False) Then
                Me._Klicovypracovnik = value

            End If

        End Set

    End Property

    ''' <summary>
    ''' Duchod is Money, so its setter compares numerically. With a stored 1500.00, assigning 1500
    ''' leaves the field as it is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="duchod", Storage:="_Duchod", DbType:="Money")>
    Public Property Duchod() As System.Nullable(Of Decimal)
        Get
            Return Me._Duchod
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._Duchod.Equals(value) = False) Then
                Me._Duchod = value

            End If

        End Set

    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="bezmocnost_kc", Storage:="_Bezmocnost_kc", DbType:="Money")>
    Public Property Bezmocnost_kc() As System.Nullable(Of Decimal)
        Get
            Return Me._Bezmocnost_kc
        End Get

        Set(value As System.Nullable(Of Decimal))
            ' Bezmocnost_kc follows the same Decimal rule as Duchod. A NULL column leaves the
            ' field as Nothing, which is distinct from 0.
            If (Me._Bezmocnost_kc.Equals(value) = False) Then
                Me._Bezmocnost_kc = value

            End If

        End Set

    End Property

End Class
