' Maps the rows of three database query results onto plain objects for LINQ to SQL, one class per
' result shape, with every column exposed as a nullable property. Each property carries a
' ColumnAttribute: Name gives the result column it reads, or the property name when Name is
' absent, and Storage names the private field that LINQ to SQL writes straight into when it builds
' a row, so the setters do not run during loading. After loading, the objects are only read or set
' by the program's own code. The classes share no state and call nothing, and the setters do no
' validation, so any length or range limit comes only from the database side.
Partial Public Class SpPS9BeginSmlouvaResult

    ''' <summary>
    ''' Each field is the Storage target of one property, so its value comes directly from the
    ''' result column. Every field is either a String or a Nullable value type, so a SQL NULL
    ''' arrives as Nothing rather than failing the load.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    Private _PříJmeníAJméNo As String
    Private _ČíSloJednací As String
    Private _ŽáDostDne As System.Nullable(Of Date)
    Private _VydáNoDne As System.Nullable(Of Date)
    Private _PlatíOd As System.Nullable(Of Date)
    Private _PlatíDo As System.Nullable(Of Date)
    Private _BudePlatit As String
    Private _Platné As String
    Private _TypSmlouvy As String
    Private _ČíSloDodatku As System.Nullable(Of Integer)
    Private _PočEtúKonů As System.Nullable(Of Integer)
    Private _PočEtFakultativní As System.Nullable(Of Integer)
    ''' <summary>
    ''' Stored as Decimal because the column is Money, which keeps four decimal places, so 1234.5678
    ''' arrives unchanged.
    ''' </summary>
    Private _HodnotaPéčE As System.Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create each row object before it
    ''' fills the Storage fields, so removing or replacing this constructor breaks materialization
    ''' of the result.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the column is matched by the property name, here ID; renaming the
    ''' property would also change which column it reads.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals compares both HasValue and the value: with the field at
            ' Nothing and value 5 it returns False and the assignment runs, and with both at 5 the
            ' field is left alone. No change event is raised either way, so the net effect matches
            ' a plain assignment.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name is needed because the column name contains spaces and diacritics that an identifier
    ''' cannot hold. The column is NVarChar(36), but the setter does not enforce that length, so a
    ''' longer string set in code stays in the object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(36)")>
    Public Property PříJmeníAJméNo() As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals compares ordinally and case-sensitively and accepts Nothing
            ' on either side, so Nothing and an empty string count as different and one replaces
            ' the other.
            If (String.Equals(Me._PříJmeníAJméNo, value) = False) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The second class maps the same column name with the same NVarChar(40) type, so values read
    ''' from either result can be compared directly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo jednací", Storage:="_ČíSloJednací", DbType:="NVarChar(40)")>
    Public Property ČíSloJednací() As String
        Get
            Return Me._ČíSloJednací
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ČíSloJednací, value) = False) Then
                Me._ČíSloJednací = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime columns map to Nullable(Of Date), and HasValue is False whenever the column is
    ''' NULL, so callers must check HasValue before reading Value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Žádost dne", Storage:="_ŽáDostDne", DbType:="DateTime")>
    Public Property ŽáDostDne() As System.Nullable(Of Date)
        Get
            Return Me._ŽáDostDne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._ŽáDostDne.Equals(value) = False) Then
                Me._ŽáDostDne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Vydáno dne", Storage:="_VydáNoDne", DbType:="DateTime")>
    Public Property VydáNoDne() As System.Nullable(Of Date)
        Get
            Return Me._VydáNoDne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._VydáNoDne.Equals(value) = False) Then
                Me._VydáNoDne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PlatíOd and PlatíDo are stored independently, and nothing here checks that PlatíOd is not
    ''' later than PlatíDo.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platí od", Storage:="_PlatíOd", DbType:="DateTime")>
    Public Property PlatíOd() As System.Nullable(Of Date)
        Get
            Return Me._PlatíOd
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._PlatíOd.Equals(value) = False) Then
                Me._PlatíOd = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Filled only from the column "Platí do"; an open-ended row shows up as Nothing rather than as
    ''' a sentinel date, so code reading this property must check HasValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platí do", Storage:="_PlatíDo", DbType:="DateTime")>
    Public Property PlatíDo() As System.Nullable(Of Date)
        Get
            Return Me._PlatíDo
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._PlatíDo.Equals(value) = False) Then
                Me._PlatíDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text here, VarChar(21), while the third class exposes a column of the same name as an
    ''' Integer, so code cannot move values between the two without a conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Bude platit", Storage:="_BudePlatit", DbType:="VarChar(21)")>
    Public Property BudePlatit() As String
        Get
            Return Me._BudePlatit
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BudePlatit, value) = False) Then
                Me._BudePlatit = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The identifier already equals the column name, so Name is omitted. The column is VarChar(3),
    ''' a non-Unicode type, and the same name and type appear again in the second class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Platné", DbType:="VarChar(3)")>
    Public Property Platné() As String
        Get
            Return Me._Platné
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Platné, value) = False) Then
                Me._Platné = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(17) text taken as returned; no check here limits it to a fixed set of values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ smlouvy", Storage:="_TypSmlouvy", DbType:="VarChar(17)")>
    Public Property TypSmlouvy() As String
        Get
            Return Me._TypSmlouvy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TypSmlouvy, value) = False) Then
                Me._TypSmlouvy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, so a row without this value arrives as Nothing instead of 0, and the two cases
    ''' stay distinguishable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo dodatku", Storage:="_ČíSloDodatku", DbType:="Int")>
    Public Property ČíSloDodatku() As System.Nullable(Of Integer)
        Get
            Return Me._ČíSloDodatku
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ČíSloDodatku.Equals(value) = False) Then
                Me._ČíSloDodatku = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The identifier keeps the capitals as written, and only Name links it to the column "Počet
    ''' úkonů", so the column name, not the property spelling, must match the query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet úkonů", Storage:="_PočEtúKonů", DbType:="Int")>
    Public Property PočEtúKonů() As System.Nullable(Of Integer)
        Get
            Return Me._PočEtúKonů
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PočEtúKonů.Equals(value) = False) Then
                Me._PočEtúKonů = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another nullable Int count; it is not computed from any other property and simply holds the
    ''' column value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet fakultativní", Storage:="_PočEtFakultativní", DbType:="Int")>
    Public Property PočEtFakultativní() As System.Nullable(Of Integer)
        Get
            Return Me._PočEtFakultativní
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PočEtFakultativní.Equals(value) = False) Then
                Me._PočEtFakultativní = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same column name and Money type as the second class's HodnotaPéčE, so both hold four-decimal
    ''' Decimal values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Hodnota péče", Storage:="_HodnotaPéčE", DbType:="Money")>
    Public Property HodnotaPéčE() As System.Nullable(Of Decimal)
        Get
            Return Me._HodnotaPéčE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._HodnotaPéčE.Equals(value) = False) Then
                Me._HodnotaPéčE = value
            End If
        End Set
    End Property

End Class

Partial Public Class SpPS9BeginSmlouvaUkonyResult

    ''' <summary>
    ''' Fields of the second result shape. The four *_ID fields are nullable Int keys, so a NULL key
    ''' arrives as Nothing, and no field is computed from another in this class.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    Private _ROZHODNUTI_ID As System.Nullable(Of Integer)
    Private _KLIENT_ID As System.Nullable(Of Integer)
    Private _UKON_ID As System.Nullable(Of Integer)
    Private _Klient As String
    Private _Okrsek As String
    Private _ObecníúřAd As String
    Private _ČíSloJednací As String
    Private _PlatíOd As System.Nullable(Of Date)
    Private _PlatíDo As System.Nullable(Of Date)
    Private _Platné As String
    Private _ÚKon As String
    Private _Sml_Cena As System.Nullable(Of Decimal)
    Private _ČíS_Cena As System.Nullable(Of Decimal)
    Private _RozdíL As System.Nullable(Of Decimal)
    Private _CenaOběDa As System.Nullable(Of Decimal)
    Private _VýChozíPočEt As System.Nullable(Of Decimal)
    Private _OdhadčAsu As System.Nullable(Of Short)
    Private _Fakultativní As System.Nullable(Of Boolean)
    Private _HodnotaPéčE As System.Nullable(Of Decimal)
    Private _PečOvatelka As String
    Private _AktuáLníúKon As String
    Private _BARVA As System.Nullable(Of Integer)
    Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Required by LINQ to SQL to create an empty row before it writes the Storage fields, as in
    ''' the first class.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uppercase underscore names match their columns exactly, so Name is left out; a change in
    ''' column case or spelling on the server side must be mirrored in the property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI_ID", DbType:="Int")>
    Public Property ROZHODNUTI_ID() As System.Nullable(Of Integer)
        Get
            Return Me._ROZHODNUTI_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ROZHODNUTI_ID.Equals(value) = False) Then
                Me._ROZHODNUTI_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable Int taken as returned; nothing here checks it against any other row or table.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int")>
    Public Property KLIENT_ID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KLIENT_ID.Equals(value) = False) Then
                Me._KLIENT_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON_ID", DbType:="Int")>
    Public Property UKON_ID() As System.Nullable(Of Integer)
        Get
            Return Me._UKON_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKON_ID.Equals(value) = False) Then
                Me._UKON_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), the same length as PříJmeníAJméNo in the first class; as elsewhere, the setter
    ''' accepts strings of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Klient, value) = False) Then
                Me._Klient = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text here, NVarChar(25), while the third class maps a column OKRSEK as an Integer, so values
    ''' from the two results need conversion before they can be compared.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Okrsek, value) = False) Then
                Me._Okrsek = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(200) is non-Unicode on the server, but the value still arrives as a .NET String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obecní úřad", Storage:="_ObecníúřAd", DbType:="VarChar(200)")>
    Public Property ObecníúřAd() As String
        Get
            Return Me._ObecníúřAd
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ObecníúřAd, value) = False) Then
                Me._ObecníúřAd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo jednací", Storage:="_ČíSloJednací", DbType:="NVarChar(40)")>
    Public Property ČíSloJednací() As String
        Get
            Return Me._ČíSloJednací
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ČíSloJednací, value) = False) Then
                Me._ČíSloJednací = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same column name and type as in the first class, so code can handle both results' validity
    ''' dates alike.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platí od", Storage:="_PlatíOd", DbType:="DateTime")>
    Public Property PlatíOd() As System.Nullable(Of Date)
        Get
            Return Me._PlatíOd
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._PlatíOd.Equals(value) = False) Then
                Me._PlatíOd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Platí do", Storage:="_PlatíDo", DbType:="DateTime")>
    Public Property PlatíDo() As System.Nullable(Of Date)
        Get
            Return Me._PlatíDo
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._PlatíDo.Equals(value) = False) Then
                Me._PlatíDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3), as in the first class; the setter treats Nothing and an empty string as
    ''' different values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Platné", DbType:="VarChar(3)")>
    Public Property Platné() As String
        Get
            Return Me._Platné
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Platné, value) = False) Then
                Me._Platné = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name adds the accent the identifier spells with a capital K; the column is VarChar(150).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkon", Storage:="_ÚKon", DbType:="VarChar(150)")>
    Public Property ÚKon() As String
        Get
            Return Me._ÚKon
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ÚKon, value) = False) Then
                Me._ÚKon = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name holds a period and a space, so the identifier swaps them for an underscore
    ''' and Name keeps the real name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Sml. cena", Storage:="_Sml_Cena", DbType:="Money")>
    Public Property Sml_Cena() As System.Nullable(Of Decimal)
        Get
            Return Me._Sml_Cena
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._Sml_Cena.Equals(value) = False) Then
                Me._Sml_Cena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another Money column, mapped through Name because the column name holds a period and a
    ''' space.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čís. cena", Storage:="_ČíS_Cena", DbType:="Money")>
    Public Property ČíS_Cena() As System.Nullable(Of Decimal)
        Get
            Return Me._ČíS_Cena
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._ČíS_Cena.Equals(value) = False) Then
                Me._ČíS_Cena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read as returned; nothing here derives it from Sml_Cena and ČíS_Cena, so after either is set
    ''' in code RozdíL keeps its old value, e.g. 80 and 100 with RozdíL 20 still shows 20 if
    ''' Sml_Cena is changed to 90.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozdíl", Storage:="_RozdíL", DbType:="Money")>
    Public Property RozdíL() As System.Nullable(Of Decimal)
        Get
            Return Me._RozdíL
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._RozdíL.Equals(value) = False) Then
                Me._RozdíL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money, so Decimal with four decimal places, and Nothing when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena oběda", Storage:="_CenaOběDa", DbType:="Money")>
    Public Property CenaOběDa() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaOběDa
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CenaOběDa.Equals(value) = False) Then
                Me._CenaOběDa = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Typed Money rather than Int, so fractional values survive: 1.5 arrives as 1.5, not rounded
    ''' to 2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Výchozí počet", Storage:="_VýChozíPočEt", DbType:="Money")>
    Public Property VýChozíPočEt() As System.Nullable(Of Decimal)
        Get
            Return Me._VýChozíPočEt
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._VýChozíPočEt.Equals(value) = False) Then
                Me._VýChozíPočEt = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Nullable(Of Short), limited to -32768 through 32767; assigning a larger
    ''' Integer in code fails the conversion before the setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Odhad času", Storage:="_OdhadčAsu", DbType:="SmallInt")>
    Public Property OdhadčAsu() As System.Nullable(Of Short)
        Get
            Return Me._OdhadčAsu
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._OdhadčAsu.Equals(value) = False) Then
                Me._OdhadčAsu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), so there are three states, True, False and Nothing, and a
    ''' plain If on Value throws when the column was NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Fakultativní", DbType:="Bit")>
    Public Property Fakultativní() As System.Nullable(Of Boolean)
        Get
            Return Me._Fakultativní
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Fakultativní.Equals(value) = False) Then
                Me._Fakultativní = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same column name and Money type as the first class's HodnotaPéčE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Hodnota péče", Storage:="_HodnotaPéčE", DbType:="Money")>
    Public Property HodnotaPéčE() As System.Nullable(Of Decimal)
        Get
            Return Me._HodnotaPéčE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._HodnotaPéčE.Equals(value) = False) Then
                Me._HodnotaPéčE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), the same length as the Klient column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>
    Public Property PečOvatelka() As String
        Get
            Return Me._PečOvatelka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PečOvatelka, value) = False) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Short text, VarChar(8), mapped through Name because the column name holds a space.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Aktuální úkon", Storage:="_AktuáLníúKon", DbType:="VarChar(8)")>
    Public Property AktuáLníúKon() As String
        Get
            Return Me._AktuáLníúKon
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._AktuáLníúKon, value) = False) Then
                Me._AktuáLníúKon = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; this class only stores it, and any reading of the number is left to the code
    ''' that uses it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>
    Public Property BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._BARVA.Equals(value) = False) Then
                Me._BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored separately from BARVA; neither property falls back to the other when one is Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>
    Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK_BARVA.Equals(value) = False) Then
                Me._PRACOVNIK_BARVA = value
            End If
        End Set
    End Property

End Class

Partial Public Class SpPS9BeginSpojenaPlatbaResult

    ''' <summary>
    ''' Fields of the third result shape. Its columns use uppercase names without spaces, so every
    ''' property except Celkem maps by its own name.
    ''' </summary>
    Private _DVOJICE As System.Nullable(Of Boolean)
    Private _ID As System.Nullable(Of Integer)
    Private _TITUL As String
    Private _PRAJM As String
    Private _OSCIS As System.Nullable(Of Integer)
    Private _ULICE As String
    Private _PSC As String
    Private _MESTO As String
    Private _SIPO As System.Nullable(Of Decimal)
    Private _MESICROK As String
    Private _NEOBEDY As System.Nullable(Of Decimal)
    Private _OBEDY As System.Nullable(Of Decimal)
    Private _FAKULTATIVNI As System.Nullable(Of Decimal)
    Private _Celkem As System.Nullable(Of Decimal)
    Private _MUZEPLATIT As System.Nullable(Of Decimal)
    Private _BUDEPLATIT As System.Nullable(Of Integer)
    Private _NEBUDEPLATIT As System.Nullable(Of Decimal)
    Private _OKRSEK As System.Nullable(Of Integer)
    Private _JMENO As String
    Private _PRIJMENI As String
    Private _SLOZENKA As System.Nullable(Of Integer)
    Private _ZPUSOBUHRADY As String
    Private _CJEDNACI As String
    Private _RODNE As String
    Private _STRAVA As System.Nullable(Of Decimal)
    Private _NAZEVOKRSKU As String
    Private _ZAPLACENO As System.Nullable(Of Decimal)
    Private _IDTRASY As System.Nullable(Of Integer)
    Private _NAZEVTRASY As String
    Private _OBEC As String
    Private _POZNAMKA As String
    Private _OKRSEK_BARVA As System.Nullable(Of Integer)
    Private _TRASA_BARVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Required by LINQ to SQL to build each row before filling the Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Bit column, so the property is three-state; Nothing is returned when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit")>
    Public Property DVOJICE() As System.Nullable(Of Boolean)
        Get
            Return Me._DVOJICE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._DVOJICE.Equals(value) = False) Then
                Me._DVOJICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10); like every string here, an empty string and Nothing stay different values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), longer than JMENO at 15 and PRIJMENI at 20, and stored on its own; it is not
    ''' built from those two properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int taken as returned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as text, NVarChar(5), so the characters arrive exactly as stored, including any leading
    ''' zero that an Integer would drop.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(18,0) has no fractional digits, so the database delivers whole numbers such as
    ''' 12345, while the property type still allows fractions set in code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)")>
    Public Property SIPO() As System.Nullable(Of Decimal)
        Get
            Return Me._SIPO
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._SIPO.Equals(value) = False) Then
                Me._SIPO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(4) text, not a Date, so any parsing is up to the caller.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money values, one of the three amounts that sit next to Celkem in this result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Money")>
    Public Property NEOBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._NEOBEDY
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._NEOBEDY.Equals(value) = False) Then
                Me._NEOBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Money")>
    Public Property OBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._OBEDY
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OBEDY.Equals(value) = False) Then
                Me._OBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Money")>
    Public Property FAKULTATIVNI() As System.Nullable(Of Decimal)
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._FAKULTATIVNI.Equals(value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name is the lowercase "celkem", so the mapping uses that spelling. The value is read, not
    ''' summed here: with NEOBEDY 100, OBEDY 50 and FAKULTATIVNI 25, Celkem shows whatever the
    ''' column held, and changing one part in code does not update it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._Celkem.Equals(value) = False) Then
                Me._Celkem = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money, while the next property BUDEPLATIT is Int, so the neighbouring amounts do not share
    ''' one type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZEPLATIT", DbType:="Money")>
    Public Property MUZEPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._MUZEPLATIT
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._MUZEPLATIT.Equals(value) = False) Then
                Me._MUZEPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int, unlike the Money columns around it. In Visual Basic, mixing it with MUZEPLATIT widens
    ''' the Integer to Decimal, and Nothing in either nullable operand makes the result Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")>
    Public Property BUDEPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._BUDEPLATIT.Equals(value) = False) Then
                Me._BUDEPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money, read as returned; nothing here derives it from MUZEPLATIT or BUDEPLATIT.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEBUDEPLATIT", DbType:="Money")>
    Public Property NEBUDEPLATIT() As System.Nullable(Of Decimal)
        Get
            Return Me._NEBUDEPLATIT
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._NEBUDEPLATIT.Equals(value) = False) Then
                Me._NEBUDEPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int here, whereas the second class maps Okrsek as NVarChar(25), so the two cannot be
    ''' compared without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int")>
    Public Property OKRSEK() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKRSEK.Equals(value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(15); longer names set in code are kept, since the setter does not check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(20), stored apart from PRAJM, which is not rebuilt when this changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, so an absent value is Nothing rather than 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>
    Public Property SLOZENKA() As System.Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._SLOZENKA.Equals(value) = False) Then
                Me._SLOZENKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(25) free text, stored as returned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same NVarChar(40) type as the Číslo jednací columns in the other two classes, under a
    ''' different column name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as NVarChar(13) text, so separators or leading zeros in the stored value are not
    ''' altered.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money; nothing here adds it into Celkem or any other total.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVA", DbType:="Money")>
    Public Property STRAVA() As System.Nullable(Of Decimal)
        Get
            Return Me._STRAVA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._STRAVA.Equals(value) = False) Then
                Me._STRAVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(25), the same length as Okrsek in the second class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money, stored alone; no balance against Celkem is computed here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAPLACENO", DbType:="Money")>
    Public Property ZAPLACENO() As System.Nullable(Of Decimal)
        Get
            Return Me._ZAPLACENO
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._ZAPLACENO.Equals(value) = False) Then
                Me._ZAPLACENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable Int key paired with NAZEVTRASY, but the class does not check that the two agree.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>
    Public Property IDTRASY() As System.Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._IDTRASY.Equals(value) = False) Then
                Me._IDTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(34) text taken as returned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")>
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(200), the same type as ObecníúřAd in the second class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEC", DbType:="VarChar(200)")>
    Public Property OBEC() As String
        Get
            Return Me._OBEC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBEC, value) = False) Then
                Me._OBEC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only VarChar(10) on the server; the setter here lets longer text through.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10)")>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int; this class only stores it and does not read the number in any way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>
    Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK_BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKRSEK_BARVA.Equals(value) = False) Then
                Me._OKRSEK_BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Independent of OKRSEK_BARVA; a row can carry one value, both or neither.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>
    Public Property TRASA_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA_BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._TRASA_BARVA.Equals(value) = False) Then
                Me._TRASA_BARVA = value
            End If
        End Set
    End Property
End Class
