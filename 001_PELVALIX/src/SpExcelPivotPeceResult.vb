' Holds one row of a wider query result: client details, task details, a date, a count, unit and
' total prices, and a carer, route and hour. Each public property has a fully qualified LINQ to
' SQL ColumnAttribute that names its backing field as Storage, so LINQ to SQL fills the private
' fields directly when it builds a row. Many attribute Names contain spaces, diacritics, dots or
' slashes that identifiers cannot hold, and the properties replace them with letters or
' underscores. Every value is passed through as stored: no property computes, converts or checks
' another, and any NULL column arrives as Nothing.
Imports System.Data.Linq.Mapping
Public Class SpExcelPivotPeceResult
        ''' <summary>
        ''' Without a Name on its attribute, this field's property maps to the column Klient. The
        ''' NVarChar(36) limit holds only for values read from the database.
        ''' </summary>
        Private _Klient As String

        ''' <summary>
        ''' Visual Basic allows Unicode letters such as Č in identifiers. Each odd capitalisation in
        ''' these field names is repeated exactly in its Storage string, so the two must be edited
        ''' together.
        ''' </summary>
        Private _OČKlienta As System.Nullable(Of Integer)

        Private _RČKlienta As String

        ''' <summary>
        ''' A NULL DateTime column gives Nothing here, so code must check HasValue before reading
        ''' Value.
        ''' </summary>
        Private _DatumNarozeníKlienta As System.Nullable(Of Date)

        Private _Skupina1Klienta As String

        Private _Skupina2Klienta As String

        Private _BydlišTěKlienta As String

        Private _AdresaKlienta As String

        Private _PohlavíKlienta As String

        ''' <summary>
        ''' Read from its own Int column. Nothing here derives it from the birth-date field.
        ''' </summary>
        Private _VěKKlienta As System.Nullable(Of Integer)

        Private _Okrsek As String

        Private _CíLováSkupina As String

        Private _RozvozVš_Dny As String

        Private _RozvozVíKend As String

        Private _ObecníúřAd As String

        Private _ZpůSobúHrady As String

        Private _PnP As String

        Private _ZTP As String

        Private _Pohyblivost As String

        Private _ÚKon As String

        Private _JednotkaúKonu As String

        Private _Skupina1úKonu As String

        Private _Skupina2úKonu As String

        Private _SkupinaúKonu As String

        Private _VyhlášKováKategorie As String

        ''' <summary>
        ''' Date? is shorthand for Nullable(Of Date), the same type that DatumNarozeníKlienta uses.
        ''' </summary>
        Private _Datum As Date?

        Private _VšEdní_VíKend As String

        ''' <summary>
        ''' Declared as Decimal because its column is SmallMoney. Fractional counts such as 1.5 can
        ''' therefore arrive, within four decimal places and ±214,748.3648.
        ''' </summary>
        Private _PočEt As System.Nullable(Of Decimal)

        ''' <summary>
        ''' These four price fields are read independently. No code here multiplies a unit price by
        ''' the count or checks totals against unit prices.
        ''' </summary>
        Private _CenaúKonJednotlivě As System.Nullable(Of Decimal)

        Private _CenaOběDJednotlivě As System.Nullable(Of Decimal)

        Private _CenaúKonCelkem As System.Nullable(Of Decimal)

        Private _CenaOběDCelkem As System.Nullable(Of Decimal)

        Private _ZáKladní_Fakultativní As String

        Private _Forma As String

        Private _PečOvatelka As String

        Private _Trasa As String

        ''' <summary>
        ''' Nullable Integer filled from an Int column. No range check is applied.
        ''' </summary>
        Private _Hodina As System.Nullable(Of Integer)

        ''' <summary>
        ''' LINQ to SQL needs a public parameterless constructor to create each row object before it
        ''' writes the Storage fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

    ''' <summary>
    ''' Global.System.Data.Linq.Mapping.ColumnAttribute is the same attribute as Column in the other
    ''' result class. The Global prefix makes the name resolve from the root namespace even if a
    ''' project namespace called System exists.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            If ((String.Equals(Me._Klient, value) = false)) Then
                Me._Klient = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name is needed because the column name "OČ Klienta" contains a space, which the identifier
    ''' OČKlienta cannot hold.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OČ Klienta", Storage:="_OČKlienta", DbType:="Int")>  _
    Public Property OČKlienta() As System.Nullable(Of Integer)
        Get
            Return Me._OČKlienta
        End Get
        Set
            If ((Me._OČKlienta.Equals(value) = false)) Then
                Me._OČKlienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RČ Klienta", Storage:="_RČKlienta", DbType:="NVarChar(13)")>  _
    Public Property RČKlienta() As String
        Get
            Return Me._RČKlienta
        End Get
        Set
            If ((String.Equals(Me._RČKlienta, value) = false)) Then
                Me._RČKlienta = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Date equality compares tick counts, so two values on the same day but at different times are
    ''' unequal and the later assignment is written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození klienta", Storage:="_DatumNarozeníKlienta", DbType:="DateTime")>  _
    Public Property DatumNarozeníKlienta() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarozeníKlienta
        End Get
        Set
            If ((Me._DatumNarozeníKlienta.Equals(value) = false)) Then
                Me._DatumNarozeníKlienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 1 klienta", Storage:="_Skupina1Klienta", DbType:="VarChar(255)")>  _
    Public Property Skupina1Klienta() As String
        Get
            Return Me._Skupina1Klienta
        End Get
        Set
            If ((String.Equals(Me._Skupina1Klienta, value) = false)) Then
                Me._Skupina1Klienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 2 klienta", Storage:="_Skupina2Klienta", DbType:="VarChar(255)")>  _
    Public Property Skupina2Klienta() As String
        Get
            Return Me._Skupina2Klienta
        End Get
        Set
            If ((String.Equals(Me._Skupina2Klienta, value) = false)) Then
                Me._Skupina2Klienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Bydliště klienta", Storage:="_BydlišTěKlienta", DbType:="NVarChar(50)")>  _
    Public Property BydlišTěKlienta() As String
        Get
            Return Me._BydlišTěKlienta
        End Get
        Set
            If ((String.Equals(Me._BydlišTěKlienta, value) = false)) Then
                Me._BydlišTěKlienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Adresa klienta", Storage:="_AdresaKlienta", DbType:="NVarChar(92)")>  _
    Public Property AdresaKlienta() As String
        Get
            Return Me._AdresaKlienta
        End Get
        Set
            If ((String.Equals(Me._AdresaKlienta, value) = false)) Then
                Me._AdresaKlienta = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode column, yet the value still arrives as a .NET String like the
    ''' NVarChar columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pohlaví klienta", Storage:="_PohlavíKlienta", DbType:="VarChar(4)")>  _
    Public Property PohlavíKlienta() As String
        Get
            Return Me._PohlavíKlienta
        End Get
        Set
            If ((String.Equals(Me._PohlavíKlienta, value) = false)) Then
                Me._PohlavíKlienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Věk klienta", Storage:="_VěKKlienta", DbType:="Int")>  _
    Public Property VěKKlienta() As System.Nullable(Of Integer)
        Get
            Return Me._VěKKlienta
        End Get
        Set
            If ((Me._VěKKlienta.Equals(value) = false)) Then
                Me._VěKKlienta = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            If ((String.Equals(Me._Okrsek, value) = false)) Then
                Me._Okrsek = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cílová skupina", Storage:="_CíLováSkupina", DbType:="NVarChar(128)")>  _
    Public Property CíLováSkupina() As String
        Get
            Return Me._CíLováSkupina
        End Get
        Set
            If ((String.Equals(Me._CíLováSkupina, value) = false)) Then
                Me._CíLováSkupina = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name's dot and space become an underscore in RozvozVš_Dny. Only the Name string
    ''' has to match the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozvoz vš. dny", Storage:="_RozvozVš_Dny", DbType:="NVarChar(30)")>  _
    Public Property RozvozVš_Dny() As String
        Get
            Return Me._RozvozVš_Dny
        End Get
        Set
            If ((String.Equals(Me._RozvozVš_Dny, value) = false)) Then
                Me._RozvozVš_Dny = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rozvoz víkend", Storage:="_RozvozVíKend", DbType:="NVarChar(30)")>  _
    Public Property RozvozVíKend() As String
        Get
            Return Me._RozvozVíKend
        End Get
        Set
            If ((String.Equals(Me._RozvozVíKend, value) = false)) Then
                Me._RozvozVíKend = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obecní úřad", Storage:="_ObecníúřAd", DbType:="VarChar(200)")>  _
    Public Property ObecníúřAd() As String
        Get
            Return Me._ObecníúřAd
        End Get
        Set
            If ((String.Equals(Me._ObecníúřAd, value) = false)) Then
                Me._ObecníúřAd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Způsob úhrady", Storage:="_ZpůSobúHrady", DbType:="NVarChar(25)")>  _
    Public Property ZpůSobúHrady() As String
        Get
            Return Me._ZpůSobúHrady
        End Get
        Set
            If ((String.Equals(Me._ZpůSobúHrady, value) = false)) Then
                Me._ZpůSobúHrady = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name, so the column is PnP. VarChar(2) limits database values to two characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PnP", DbType:="VarChar(2)")>  _
    Public Property PnP() As String
        Get
            Return Me._PnP
        End Get
        Set
            If ((String.Equals(Me._PnP, value) = false)) Then
                Me._PnP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZTP", DbType:="VarChar(10)")>  _
    Public Property ZTP() As String
        Get
            Return Me._ZTP
        End Get
        Set
            If ((String.Equals(Me._ZTP, value) = false)) Then
                Me._ZTP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pohyblivost", DbType:="NVarChar(30)")>  _
    Public Property Pohyblivost() As String
        Get
            Return Me._Pohyblivost
        End Get
        Set
            If ((String.Equals(Me._Pohyblivost, value) = false)) Then
                Me._Pohyblivost = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkon", Storage:="_ÚKon", DbType:="VarChar(150)")>  _
    Public Property ÚKon() As String
        Get
            Return Me._ÚKon
        End Get
        Set
            If ((String.Equals(Me._ÚKon, value) = false)) Then
                Me._ÚKon = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jednotka úkonu", Storage:="_JednotkaúKonu", DbType:="NVarChar(10)")>  _
    Public Property JednotkaúKonu() As String
        Get
            Return Me._JednotkaúKonu
        End Get
        Set
            If ((String.Equals(Me._JednotkaúKonu, value) = false)) Then
                Me._JednotkaúKonu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 1 úkonu", Storage:="_Skupina1úKonu", DbType:="VarChar(50)")>  _
    Public Property Skupina1úKonu() As String
        Get
            Return Me._Skupina1úKonu
        End Get
        Set
            If ((String.Equals(Me._Skupina1úKonu, value) = false)) Then
                Me._Skupina1úKonu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 2 úkonu", Storage:="_Skupina2úKonu", DbType:="VarChar(50)")>  _
    Public Property Skupina2úKonu() As String
        Get
            Return Me._Skupina2úKonu
        End Get
        Set
            If ((String.Equals(Me._Skupina2úKonu, value) = false)) Then
                Me._Skupina2úKonu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina úkonu", Storage:="_SkupinaúKonu", DbType:="VarChar(20)")>  _
    Public Property SkupinaúKonu() As String
        Get
            Return Me._SkupinaúKonu
        End Get
        Set
            If ((String.Equals(Me._SkupinaúKonu, value) = false)) Then
                Me._SkupinaúKonu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Vyhlášková kategorie", Storage:="_VyhlášKováKategorie", DbType:="NVarChar(128)")>  _
    Public Property VyhlášKováKategorie() As String
        Get
            Return Me._VyhlášKováKategorie
        End Get
        Set
            If ((String.Equals(Me._VyhlášKováKategorie, value) = false)) Then
                Me._VyhlášKováKategorie = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Datum property maps to a column of the same name. A NULL becomes Nothing, which Equals
    ''' treats as different from any date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
    Public Property Datum() As Date?
        Get
            Return Me._Datum
        End Get
        Set
            If ((Me._Datum.Equals(value) = false)) Then
                Me._Datum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The slash in "Všední/Víkend" cannot appear in an identifier, so the property uses an
    ''' underscore in its place.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Všední/Víkend", Storage:="_VšEdní_VíKend", DbType:="VarChar(10)")>  _
    Public Property VšEdní_VíKend() As String
        Get
            Return Me._VšEdní_VíKend
        End Get
        Set
            If ((String.Equals(Me._VšEdní_VíKend, value) = false)) Then
                Me._VšEdní_VíKend = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney and Money both map to Decimal. Only the database range differs, and this property
    ''' does not enforce it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet", Storage:="_PočEt", DbType:="SmallMoney")>  _
    Public Property PočEt() As System.Nullable(Of Decimal)
        Get
            Return Me._PočEt
        End Get
        Set
            ' Because Decimal equality ignores scale, assigning 2.00 over 2 counts as no change
            ' and keeps 2.
            If ((Me._PočEt.Equals(value) = false)) Then
                Me._PočEt = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena úkon jednotlivě", Storage:="_CenaúKonJednotlivě", DbType:="Money")>  _
    Public Property CenaúKonJednotlivě() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaúKonJednotlivě
        End Get
        Set
            If ((Me._CenaúKonJednotlivě.Equals(value) = false)) Then
                Me._CenaúKonJednotlivě = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena oběd jednotlivě", Storage:="_CenaOběDJednotlivě", DbType:="Money")>  _
    Public Property CenaOběDJednotlivě() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaOběDJednotlivě
        End Get
        Set
            If ((Me._CenaOběDJednotlivě.Equals(value) = false)) Then
                Me._CenaOběDJednotlivě = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Taken as stored in "Cena úkon celkem", not derived from the unit price or count.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena úkon celkem", Storage:="_CenaúKonCelkem", DbType:="Money")>  _
    Public Property CenaúKonCelkem() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaúKonCelkem
        End Get
        Set
            If ((Me._CenaúKonCelkem.Equals(value) = false)) Then
                Me._CenaúKonCelkem = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena oběd celkem", Storage:="_CenaOběDCelkem", DbType:="Money")>  _
    Public Property CenaOběDCelkem() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaOběDCelkem
        End Get
        Set
            If ((Me._CenaOběDCelkem.Equals(value) = false)) Then
                Me._CenaOběDCelkem = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Základní/Fakultativní", Storage:="_ZáKladní_Fakultativní", DbType:="VarChar(12)")>  _
    Public Property ZáKladní_Fakultativní() As String
        Get
            Return Me._ZáKladní_Fakultativní
        End Get
        Set
            If ((String.Equals(Me._ZáKladní_Fakultativní, value) = false)) Then
                Me._ZáKladní_Fakultativní = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Forma", DbType:="VarChar(10)")>  _
    Public Property Forma() As String
        Get
            Return Me._Forma
        End Get
        Set
            If ((String.Equals(Me._Forma, value) = false)) Then
                Me._Forma = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same column name, length and Storage spelling as the property of the same name in
    ''' the other result class, so either class's value can be compared to the other's as a plain
    ''' string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>  _
    Public Property PečOvatelka() As String
        Get
            Return Me._PečOvatelka
        End Get
        Set
            If ((String.Equals(Me._PečOvatelka, value) = false)) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Trasa", DbType:="NVarChar(30)")>  _
    Public Property Trasa() As String
        Get
            Return Me._Trasa
        End Get
        Set
            If ((String.Equals(Me._Trasa, value) = false)) Then
                Me._Trasa = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hodina maps to an Int column by member name. A NULL becomes Nothing, not 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodina", DbType:="Int")>  _
    Public Property Hodina() As System.Nullable(Of Integer)
        Get
            Return Me._Hodina
        End Get
        Set
            ' As in the other nullable setters, Nothing assigned over a value, or a value over
            ' Nothing, counts as a change.
            If ((Me._Hodina.Equals(value) = false)) Then
                Me._Hodina = value
            End If
        End Set
    End Property

End Class
