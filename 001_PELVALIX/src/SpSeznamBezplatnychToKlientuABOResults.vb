' Defines row classes that LINQ to SQL fills from stored-procedure result sets, one class for each
' result shape. Each property's ColumnAttribute ties a result column to the private field named in
' Storage. The column is found by the attribute's Name, or by the property name when Name is
' absent. Because Storage is given, reading rows writes the fields directly and skips the setters,
' so the setters only run when other code assigns values. Every mapped member is a String or a
' Nullable value type, so a SQL NULL arrives as Nothing instead of failing, and no class shares
' state with another.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

''' <summary>
''' Row shape with three columns. Their lowercase names (okrsek, prajm, celkem) are spelled out in
''' each attribute's Name, so the properties can use their own casing without changing which column
''' feeds which field.
''' </summary>
Public Class SpSeznamBezplatnychVObdobiResult
    
    ''' <summary>
    ''' Filled directly by LINQ to SQL through the Storage setting. The NVarChar(25) in the
    ''' attribute describes the SQL column only; nothing in this class limits the string's length.
    ''' </summary>
    Private _Okrsek As String
    
    Private _Prajm As String
    
    Private _Celkem As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor so it can create one instance for each
    ''' row before writing the storage fields. MyBase.New only runs Object's constructor, so every
    ''' field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Storage points at _Okrsek, so rows loaded from the database bypass this setter and its
    ''' comparison entirely.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="okrsek", Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            ' The shared String.Equals handles Nothing on either side and compares ordinally and
            ' case-sensitively. For example, stored "abc" and new "ABC" differ, so the value is
            ' assigned. Nothing against Nothing is equal, so the assignment is skipped. For
            ' strings the end state matches a plain assignment.
            If (String.Equals(Me._Okrsek, value) = false) Then
                Me._Okrsek = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Column prajm is NVarChar(36), the same declared width as the PRAJM, Klient and
    ''' KlíčOvýPracovníK columns in the other shapes.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A Money column surfaces as Decimal. It is wrapped in Nullable so a NULL total stays Nothing
    ''' and is never turned into 0.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>  _
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set
            ' Nullable.Equals boxes the incoming value. When the field has no value, the test is
            ' true only if value is also Nothing. Decimal equality ignores scale: with 5.0 stored,
            ' assigning 5.00 counts as equal, so the field keeps 5.0 and ToString still yields
            ' "5.0".
            If (Me._Celkem.Equals(value) = false) Then
                Me._Celkem = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row shape with an ID, a short code, a text name and three SmallMoney prices. Four of the six
''' columns need an explicit Name because their names contain spaces or diacritics.
''' </summary>
Public Class SpSeznamCisobedaResult
    
    ''' <summary>
    ''' TinyInt maps to Byte, so ID values run from 0 to 255. A NULL in the column leaves this as
    ''' Nothing.
    ''' </summary>
    Private _ID As System.Nullable(Of Byte)
    
    Private _Zkratka As String
    
    Private _NáZev As String
    
    Private _CenaProKlienty As System.Nullable(Of Decimal)
    
    Private _CenaProPracovníKy As System.Nullable(Of Decimal)
    
    Private _CenaProCizíStráVníKy As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With no Name in the attribute, the result column must be called ID for LINQ to SQL to find
    ''' it.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="TinyInt")>  _
    Public Property ID() As System.Nullable(Of Byte)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(3) is a non-Unicode SQL column. The .NET string holds whatever the procedure
    ''' returns, since the class does not trim it to three characters.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Zkratka", DbType:="VarChar(3)")>  _
    Public Property Zkratka() As String
        Get
            Return Me._Zkratka
        End Get
        Set
            If (String.Equals(Me._Zkratka, value) = false) Then
                Me._Zkratka = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name carries the real column name with its diacritics. The property's unusual internal
    ''' capitals therefore have no effect on the mapping.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(50)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A column name containing spaces cannot be a VB identifier, so the attribute's Name maps it
    ''' to a property whose name drops the spaces.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena pro klienty", Storage:="_CenaProKlienty", DbType:="SmallMoney")>  _
    Public Property CenaProKlienty() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaProKlienty
        End Get
        Set
            ' The comparison follows the same Nullable-Decimal rule as the other price setters:
            ' equal amounts that differ only in scale do not replace the stored value.
            If (Me._CenaProKlienty.Equals(value) = false) Then
                Me._CenaProKlienty = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A SmallMoney column, also read as Nullable(Of Decimal). The narrower SQL range does not
    ''' change the .NET type.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena pro pracovníky", Storage:="_CenaProPracovníKy", DbType:="SmallMoney")>  _
    Public Property CenaProPracovníKy() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaProPracovníKy
        End Get
        Set
            If (Me._CenaProPracovníKy.Equals(value) = false) Then
                Me._CenaProPracovníKy = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Third price column, mapped the same way through Name because of its spaces and diacritics.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena pro cizí strávníky", Storage:="_CenaProCizíStráVníKy", DbType:="SmallMoney")>  _
    Public Property CenaProCizíStráVníKy() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaProCizíStráVníKy
        End Get
        Set
            If (Me._CenaProCizíStráVníKy.Equals(value) = false) Then
                Me._CenaProCizíStráVníKy = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row shape with twelve columns: identifiers, text fields, two Money prices, a route name, an Int
''' named TRASA_BARVA and a text column. Properties whose columns contain spaces, periods or
''' diacritics rely on Name, and the rest match their column names exactly.
''' </summary>
Public Class SpSeznamCivilistaResult
    
    ''' <summary>
    ''' Int column read as Nullable(Of Integer). NULL becomes Nothing, not 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    
    Private _PříJmeníAJméNo As String
    
    Private _OsobníčíSlo As System.Nullable(Of Integer)
    
    Private _Ulice As String
    
    Private _PSČ As String
    
    Private _MěSto As String
    
    Private _Status As String
    
    Private _CenaVš_Den As System.Nullable(Of Decimal)
    
    Private _CenaVíKend As System.Nullable(Of Decimal)
    
    Private _TrasaRozvozu As String
    
    Private _TRASA_BARVA As System.Nullable(Of Integer)
    
    Private _TypOběDa As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(101) is non-Unicode on the SQL side. The string property itself has no length or
    ''' character limit.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="VarChar(101)")>  _
    Public Property PříJmeníAJméNo() As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set
            If (String.Equals(Me._PříJmeníAJméNo, value) = false) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' "Osobní číslo" is an Int column, so the property is numeric. Any leading zeros a user might
    ''' type elsewhere are not kept here.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>  _
    Public Property OsobníčíSlo() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlo
        End Get
        Set
            If (Me._OsobníčíSlo.Equals(value) = false) Then
                Me._OsobníčíSlo = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Name is given, so the result column must be called Ulice exactly.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>  _
    Public Property Ulice() As String
        Get
            Return Me._Ulice
        End Get
        Set
            If (String.Equals(Me._Ulice, value) = false) Then
                Me._Ulice = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as text up to five characters per DbType, so any leading zeros present in the column
    ''' value are preserved. The column name PSČ matches the property name, so no Name is needed.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSČ", DbType:="NVarChar(5)")>  _
    Public Property PSČ() As String
        Get
            Return Me._PSČ
        End Get
        Set
            If (String.Equals(Me._PSČ, value) = false) Then
                Me._PSČ = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>  _
    Public Property MěSto() As String
        Get
            Return Me._MěSto
        End Get
        Set
            If (String.Equals(Me._MěSto, value) = false) Then
                Me._MěSto = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(8) text column. The class does not restrict which strings it accepts.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="VarChar(8)")>  _
    Public Property Status() As String
        Get
            Return Me._Status
        End Get
        Set
            If (String.Equals(Me._Status, value) = false) Then
                Me._Status = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column name "Cena vš. den" contains a period and spaces. The property name replaces them
    ''' with an underscore, and the Name keeps the two linked.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena vš. den", Storage:="_CenaVš_Den", DbType:="Money")>  _
    Public Property CenaVš_Den() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaVš_Den
        End Get
        Set
            ' Same Nullable-Decimal comparison as the other Money setters: 12.50 stored and 12.5
            ' assigned compare equal, so the field keeps 12.50.
            If (Me._CenaVš_Den.Equals(value) = false) Then
                Me._CenaVš_Den = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second Money price in this shape, also nullable so a missing price stays Nothing.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Cena víkend", Storage:="_CenaVíKend", DbType:="Money")>  _
    Public Property CenaVíKend() As System.Nullable(Of Decimal)
        Get
            Return Me._CenaVíKend
        End Get
        Set
            If (Me._CenaVíKend.Equals(value) = false) Then
                Me._CenaVíKend = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(30) column with a space in its name, so it is mapped through Name.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Trasa rozvozu", Storage:="_TrasaRozvozu", DbType:="NVarChar(30)")>  _
    Public Property TrasaRozvozu() As String
        Get
            Return Me._TrasaRozvozu
        End Get
        Set
            If (String.Equals(Me._TrasaRozvozu, value) = false) Then
                Me._TrasaRozvozu = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Int column TRASA_BARVA maps by identical property name. NULL stays Nothing, so callers
    ''' converting it must test HasValue first.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>  _
    Public Property TRASA_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA_BARVA
        End Get
        Set
            If (Me._TRASA_BARVA.Equals(value) = false) Then
                Me._TRASA_BARVA = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Non-Unicode VarChar(50) column whose name contains a space and a diacritic.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ oběda", Storage:="_TypOběDa", DbType:="VarChar(50)")>  _
    Public Property TypOběDa() As String
        Get
            Return Me._TypOběDa
        End Get
        Set
            If (String.Equals(Me._TypOběDa, value) = false) Then
                Me._TypOběDa = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row shape with nine columns, including a BigInt size and a DateTime. It carries Agenda and Typ
''' text columns and an Int named BARVA that the narrower document shapes lack.
''' </summary>
Public Class SpSeznamDokumentuResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Agenda As String
    
    Private _JméNo As String
    
    Private _Popis As String
    
    Private _NáZev As String
    
    Private _Typ As String
    
    ''' <summary>
    ''' BigInt maps to Long, so sizes beyond Integer's range of about 2.1 billion still fit.
    ''' </summary>
    Private _VelikostKB As System.Nullable(Of Long)
    
    ''' <summary>
    ''' DateTime maps to Date. Nullable lets a row without a date arrive as Nothing, not as
    ''' Date.MinValue.
    ''' </summary>
    Private _DatumVložEní As System.Nullable(Of Date)
    
    Private _BARVA As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar(9) text column matched by the property name Agenda.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Agenda", DbType:="VarChar(9)")>  _
    Public Property Agenda() As String
        Get
            Return Me._Agenda
        End Get
        Set
            If (String.Equals(Me._Agenda, value) = false) Then
                Me._Agenda = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(255) column with a diacritic in its name, so it is mapped through Name.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Jméno", Storage:="_JméNo", DbType:="NVarChar(255)")>  _
    Public Property JméNo() As String
        Get
            Return Me._JméNo
        End Get
        Set
            If (String.Equals(Me._JméNo, value) = false) Then
                Me._JméNo = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="NVarChar(260)")>  _
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = false) Then
                Me._Popis = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(260)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Typ", DbType:="VarChar(30)")>  _
    Public Property Typ() As String
        Get
            Return Me._Typ
        End Get
        Set
            If (String.Equals(Me._Typ, value) = false) Then
                Me._Typ = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column name "Velikost (kB)" holds a space and parentheses. The property name drops them,
    ''' and Name restores the link.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Velikost (kB)", Storage:="_VelikostKB", DbType:="BigInt")>  _
    Public Property VelikostKB() As System.Nullable(Of Long)
        Get
            Return Me._VelikostKB
        End Get
        Set
            If (Me._VelikostKB.Equals(value) = false) Then
                Me._VelikostKB = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum vložení", Storage:="_DatumVložEní", DbType:="DateTime")>  _
    Public Property DatumVložEní() As System.Nullable(Of Date)
        Get
            Return Me._DatumVložEní
        End Get
        Set
            ' Date equality compares ticks only and ignores Kind. A stored Local value and an
            ' assigned Utc value with the same ticks count as equal, so the field keeps the Local
            ' Kind.
            If (Me._DatumVložEní.Equals(value) = false) Then
                Me._DatumVložEní = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Int column BARVA maps by identical name and is nullable like every other value member
    ''' here.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>  _
    Public Property BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set
            If (Me._BARVA.Equals(value) = false) Then
                Me._BARVA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Five-column document row: ID, two NVarChar(260) texts, a BigInt size and a date.
''' SpSeznamDokumentyKontrolaResult and SpSeznamDokumentyPracovnikResult have the same columns and
''' mappings.
''' </summary>
Public Class SpSeznamDokumentyKlientResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Popis As String
    
    Private _NáZev As String
    
    Private _Velikost As System.Nullable(Of Long)
    
    Private _DatumVložEní As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="NVarChar(260)")>  _
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = false) Then
                Me._Popis = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(260)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the wider document shape, this size column is called Velikost with no unit suffix. It
    ''' maps by property name, with no Name needed.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Velikost", DbType:="BigInt")>  _
    Public Property Velikost() As System.Nullable(Of Long)
        Get
            Return Me._Velikost
        End Get
        Set
            If (Me._Velikost.Equals(value) = false) Then
                Me._Velikost = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Date column mapped through Name because its name has a space and a diacritic.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum vložení", Storage:="_DatumVložEní", DbType:="DateTime")>  _
    Public Property DatumVložEní() As System.Nullable(Of Date)
        Get
            Return Me._DatumVložEní
        End Get
        Set
            If (Me._DatumVložEní.Equals(value) = false) Then
                Me._DatumVložEní = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same members as SpSeznamDokumentyKlientResult, except the date column is named "Datum_vložení"
''' with an underscore. Reusing a sibling's "Datum vložení" mapping here would leave the date
''' unfilled.
''' </summary>
Public Class SpSeznamDokumentyKnihaDPSResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Popis As String
    
    Private _NáZev As String
    
    Private _Velikost As System.Nullable(Of Long)
    
    Private _Datum_vložEní As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="NVarChar(260)")>  _
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = false) Then
                Me._Popis = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(260)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Velikost", DbType:="BigInt")>  _
    Public Property Velikost() As System.Nullable(Of Long)
        Get
            Return Me._Velikost
        End Get
        Set
            If (Me._Velikost.Equals(value) = false) Then
                Me._Velikost = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The underscore in both the Name and the property name matches this result set's column.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum_vložení", Storage:="_Datum_vložEní", DbType:="DateTime")>  _
    Public Property Datum_vložEní() As System.Nullable(Of Date)
        Get
            Return Me._Datum_vložEní
        End Get
        Set
            If (Me._Datum_vložEní.Equals(value) = false) Then
                Me._Datum_vložEní = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same five columns and mappings as the client document shape, including the space-separated
''' "Datum vložení".
''' </summary>
Public Class SpSeznamDokumentyKontrolaResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Popis As String
    
    Private _NáZev As String
    
    Private _Velikost As System.Nullable(Of Long)
    
    Private _DatumVložEní As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="NVarChar(260)")>  _
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = false) Then
                Me._Popis = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(260)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Velikost", DbType:="BigInt")>  _
    Public Property Velikost() As System.Nullable(Of Long)
        Get
            Return Me._Velikost
        End Get
        Set
            If (Me._Velikost.Equals(value) = false) Then
                Me._Velikost = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable date setter with the same ticks-only equality rule as the other Date properties.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum vložení", Storage:="_DatumVložEní", DbType:="DateTime")>  _
    Public Property DatumVložEní() As System.Nullable(Of Date)
        Get
            Return Me._DatumVložEní
        End Get
        Set
            If (Me._DatumVložEní.Equals(value) = false) Then
                Me._DatumVložEní = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same five-column shape as the other narrow document rows.
''' </summary>
Public Class SpSeznamDokumentyPracovnikResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Popis As String
    
    Private _NáZev As String
    
    Private _Velikost As System.Nullable(Of Long)
    
    Private _DatumVložEní As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="NVarChar(260)")>  _
    Public Property Popis() As String
        Get
            Return Me._Popis
        End Get
        Set
            If (String.Equals(Me._Popis, value) = false) Then
                Me._Popis = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(260)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' BigInt column named Velikost, mapped by property name.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Velikost", DbType:="BigInt")>  _
    Public Property Velikost() As System.Nullable(Of Long)
        Get
            Return Me._Velikost
        End Get
        Set
            If (Me._Velikost.Equals(value) = false) Then
                Me._Velikost = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum vložení", Storage:="_DatumVložEní", DbType:="DateTime")>  _
    Public Property DatumVložEní() As System.Nullable(Of Date)
        Get
            Return Me._DatumVložEní
        End Get
        Set
            If (Me._DatumVložEní.Equals(value) = false) Then
                Me._DatumVložEní = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Document row whose text and size columns carry longer names: "Popis dokumentu", "Název
''' dokumentu" and "Velikost (kB)". All three are mapped through Name.
''' </summary>
Public Class SpSeznamDokumentyUdalostResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PopisDokumentu As String
    
    Private _NáZevDokumentu As String
    
    Private _VelikostKB As System.Nullable(Of Long)
    
    Private _DatumVložEní As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column name has a space, so Name maps it to a property without one.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Popis dokumentu", Storage:="_PopisDokumentu", DbType:="NVarChar(260)")>  _
    Public Property PopisDokumentu() As String
        Get
            Return Me._PopisDokumentu
        End Get
        Set
            If (String.Equals(Me._PopisDokumentu, value) = false) Then
                Me._PopisDokumentu = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Název dokumentu", Storage:="_NáZevDokumentu", DbType:="NVarChar(260)")>  _
    Public Property NáZevDokumentu() As String
        Get
            Return Me._NáZevDokumentu
        End Get
        Set
            If (String.Equals(Me._NáZevDokumentu, value) = false) Then
                Me._NáZevDokumentu = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same column name as the size in SpSeznamDokumentuResult, read as a nullable Long.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Velikost (kB)", Storage:="_VelikostKB", DbType:="BigInt")>  _
    Public Property VelikostKB() As System.Nullable(Of Long)
        Get
            Return Me._VelikostKB
        End Get
        Set
            If (Me._VelikostKB.Equals(value) = false) Then
                Me._VelikostKB = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum vložení", Storage:="_DatumVložEní", DbType:="DateTime")>  _
    Public Property DatumVložEní() As System.Nullable(Of Date)
        Get
            Return Me._DatumVložEní
        End Get
        Set
            If (Me._DatumVložEní.Equals(value) = false) Then
                Me._DatumVložEní = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row shape with twelve columns: an ID, an Int ordering column, dates, a client key and name, text
''' fields, two three-character text columns, an Int named PRACOVNIK_BARVA and a Bit named ZAMEK.
''' </summary>
Public Class SpSeznamIPPResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PořAdí As System.Nullable(Of Integer)
    
    Private _DatumSestavení As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Int column KLIENT_ID, mapped by identical property name. Nothing when the procedure returns
    ''' NULL.
    ''' </summary>
    Private _KLIENT_ID As System.Nullable(Of Integer)
    
    Private _Klient As String
    
    Private _Okrsek As String
    
    ''' <summary>
    ''' Nullable date mapped through a Name containing spaces and diacritics.
    ''' </summary>
    Private _DatumPříšTíRevize As System.Nullable(Of Date)
    
    Private _KlíčOvýPracovníK As String
    
    ''' <summary>
    ''' Backing field for the "Platný?" column. VarChar(3) text, not a Boolean, so callers compare
    ''' strings and must allow for Nothing.
    ''' </summary>
    Private _Platný_ As String
    
    Private _Akt_Klient_ As String
    
    Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)
    
    Private _ZAMEK As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Pořadí", Storage:="_PořAdí", DbType:="Int")>  _
    Public Property PořAdí() As System.Nullable(Of Integer)
        Get
            Return Me._PořAdí
        End Get
        Set
            If (Me._PořAdí.Equals(value) = false) Then
                Me._PořAdí = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum sestavení", Storage:="_DatumSestavení", DbType:="DateTime")>  _
    Public Property DatumSestavení() As System.Nullable(Of Date)
        Get
            Return Me._DatumSestavení
        End Get
        Set
            If (Me._DatumSestavení.Equals(value) = false) Then
                Me._DatumSestavení = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int")>  _
    Public Property KLIENT_ID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT_ID
        End Get
        Set
            If (Me._KLIENT_ID.Equals(value) = false) Then
                Me._KLIENT_ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>  _
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            If (String.Equals(Me._Klient, value) = false) Then
                Me._Klient = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            If (String.Equals(Me._Okrsek, value) = false) Then
                Me._Okrsek = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum příští revize", Storage:="_DatumPříšTíRevize", DbType:="DateTime")>  _
    Public Property DatumPříšTíRevize() As System.Nullable(Of Date)
        Get
            Return Me._DatumPříšTíRevize
        End Get
        Set
            If (Me._DatumPříšTíRevize.Equals(value) = false) Then
                Me._DatumPříšTíRevize = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Klíčový pracovník", Storage:="_KlíčOvýPracovníK", DbType:="NVarChar(36)")>  _
    Public Property KlíčOvýPracovníK() As String
        Get
            Return Me._KlíčOvýPracovníK
        End Get
        Set
            If (String.Equals(Me._KlíčOvýPracovníK, value) = false) Then
                Me._KlíčOvýPracovníK = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A question mark cannot appear in a VB identifier, so the property ends in an underscore and
    ''' Name keeps the real column name.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Platný?", Storage:="_Platný_", DbType:="VarChar(3)")>  _
    Public Property Platný_() As String
        Get
            Return Me._Platný_
        End Get
        Set
            If (String.Equals(Me._Platný_, value) = false) Then
                Me._Platný_ = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' "Akt. klient?" holds a period, a space and a question mark. All three become underscores in
    ''' the property name, while Name keeps the original.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Akt. klient?", Storage:="_Akt_Klient_", DbType:="VarChar(3)")>  _
    Public Property Akt_Klient_() As String
        Get
            Return Me._Akt_Klient_
        End Get
        Set
            If (String.Equals(Me._Akt_Klient_, value) = false) Then
                Me._Akt_Klient_ = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int column matched by the identical property name PRACOVNIK_BARVA.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>  _
    Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_BARVA
        End Get
        Set
            If (Me._PRACOVNIK_BARVA.Equals(value) = false) Then
                Me._PRACOVNIK_BARVA = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which has three states: True, False and Nothing. In a VB
    ''' If test, Nothing behaves like False, so a NULL here reads as not set.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit")>  _
    Public Property ZAMEK() As System.Nullable(Of Boolean)
        Get
            Return Me._ZAMEK
        End Get
        Set
            If (Me._ZAMEK.Equals(value) = false) Then
                Me._ZAMEK = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Six-column row: ID, an Int ordering column, a text column, two dates and the Bit ZAMEK. Only the
''' ordering and text columns need Name because of their diacritics.
''' </summary>
Public Class SpSeznamIPPKlientaResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PořAdí As System.Nullable(Of Integer)
    
    Private _PracovníK As String
    
    Private _Sestavení As System.Nullable(Of Date)
    
    Private _Revize As System.Nullable(Of Date)
    
    Private _ZAMEK As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Pořadí", Storage:="_PořAdí", DbType:="Int")>  _
    Public Property PořAdí() As System.Nullable(Of Integer)
        Get
            Return Me._PořAdí
        End Get
        Set
            If (Me._PořAdí.Equals(value) = false) Then
                Me._PořAdí = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovník", Storage:="_PracovníK", DbType:="NVarChar(36)")>  _
    Public Property PracovníK() As String
        Get
            Return Me._PracovníK
        End Get
        Set
            If (String.Equals(Me._PracovníK, value) = false) Then
                Me._PracovníK = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DateTime column named Sestavení, mapped by property name without a Name.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sestavení", DbType:="DateTime")>  _
    Public Property Sestavení() As System.Nullable(Of Date)
        Get
            Return Me._Sestavení
        End Get
        Set
            If (Me._Sestavení.Equals(value) = false) Then
                Me._Sestavení = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second nullable date in this shape, also mapped by property name.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Revize", DbType:="DateTime")>  _
    Public Property Revize() As System.Nullable(Of Date)
        Get
            Return Me._Revize
        End Get
        Set
            If (Me._Revize.Equals(value) = false) Then
                Me._Revize = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same three-state Bit mapping as in SpSeznamIPPResult.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit")>  _
    Public Property ZAMEK() As System.Nullable(Of Boolean)
        Get
            Return Me._ZAMEK
        End Get
        Set
            If (Me._ZAMEK.Equals(value) = false) Then
                Me._ZAMEK = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Three-column row: an ID, a date and a Bit named JE_POSLEDNI.
''' </summary>
Public Class SpSeznamIPPUzaverkyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Datum As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Nullable Boolean, so a row whose JE_POSLEDNI is NULL holds Nothing rather than False.
    ''' </summary>
    Private _JE_POSLEDNI As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Column name matches the property exactly, so the attribute gives only Storage and DbType.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JE_POSLEDNI", DbType:="Bit")>  _
    Public Property JE_POSLEDNI() As System.Nullable(Of Boolean)
        Get
            Return Me._JE_POSLEDNI
        End Get
        Set
            If (Me._JE_POSLEDNI.Equals(value) = false) Then
                Me._JE_POSLEDNI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row shape with four mapped columns (ID, PRAJM, RODNE, OSCIS) plus RODNE_DIGITAL, which has no
''' column attribute and is not filled from the result set.
''' </summary>
Public Class SpSeznamKlientuABOResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PRAJM As String
    
    Private _RODNE As String
    
    Private _OSCIS As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Not named by any ColumnAttribute Storage, so it stays Nothing after loading until code
    ''' assigns it through RODNE_DIGITAL.
    ''' </summary>
    Private _RODNE_DIGITAL As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(13) column read as text. The class applies no format or length check to it.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>  _
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set
            If (String.Equals(Me._RODNE, value) = false) Then
                Me._RODNE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int column OSCIS, nullable like the other integer members.
    ''' </summary>
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>  _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Without a ColumnAttribute, this property sits outside the LINQ to SQL mapping, so rows read
    ''' from the procedure leave it empty.
    ''' </summary>
    Public Property RODNE_DIGITAL() As String
        Get
            Return Me._RODNE_DIGITAL
        End Get
        Set
            ' Assigns without first comparing, unlike the mapped setters. For a String the
            ' resulting state is the same.
            Me._RODNE_DIGITAL = value
        End Set
    End Property
End Class
