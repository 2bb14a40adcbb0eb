' Row classes that LINQ to SQL can fill from query results. Each public property carries a
' ColumnAttribute whose Storage argument names the private backing field, so the mapper writes
' column values straight into those fields, while code that builds or edits rows by hand goes
' through the setters. No class has a table attribute, a key or a base class, so these classes
' describe result shapes only. Columns that repeat across classes (ID, Prajm, OSCIS, MUZ,
' Narozendne, OKPCILOVA) are declared again in each class. Every setter writes its field only when
' the new value differs from the stored one, and no state is shared between instances.
Imports System.Data.Linq.Mapping
''' <summary>
''' Shape with the shared leading columns followed by eight further nullable integer columns. Every
''' value is Nullable, so a NULL in the result arrives as Nothing rather than as zero, and callers
''' must check HasValue before using Value.
''' </summary>
Public Class SpMPSV2015Result
    ''' <summary>
    ''' Backing store named by the Storage argument of the ID attribute. Renaming this field without
    ''' editing that string breaks the mapping, because the mapper looks the field up by that exact
    ''' text.
    ''' </summary>
    Private _ID As Nullable(Of Integer)

    ''' <summary>
    ''' Holds whatever the prajm column delivered. The DbType declares at most 36 characters, but
    ''' the class itself enforces no length when code assigns the property.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    ''' <summary>
    ''' A Nullable Boolean keeps three states: True, False, and Nothing for a NULL bit.
    ''' </summary>
    Private _MUZ As Nullable(Of Boolean)

    ''' <summary>
    ''' Both the date and the time of day are kept, because the column is typed DateTime rather than
    ''' Date.
    ''' </summary>
    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Hodinterennich As Nullable(Of Integer)

    Private _Hodinambulantnich As Nullable(Of Integer)

    Private _Navstevterennich As Nullable(Of Integer)

    Private _Navstevambulantnich As Nullable(Of Integer)

    Private _Mastravu As Nullable(Of Integer)

    Private _Pranizehleni As Nullable(Of Integer)

    Private _Velkynakup As Nullable(Of Integer)

    Private _Mapecizdarma As Nullable(Of Integer)

    ''' <summary>
    ''' No Name argument is given, so the column is matched by the property name ID. DbType Int fits
    ''' the 32-bit Integer inside the Nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and a value against Nothing as
            ' unequal. For example, a stored Nothing with value 7 assigns, a stored 7 with value 7
            ' skips the write, and a stored 7 with Nothing assigns Nothing.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps the property to the lower-case column prajm. The property can be renamed freely as
    ''' long as this Name stays the same and Storage still names the field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is null-safe and ordinal: Nothing against Nothing counts as
            ' equal, while "abc" against "ABC" differs, so a change in letter case alone is still
            ' stored.
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OSCIS has no Name argument, so the result must expose a column called OSCIS for this
    ''' property to be filled.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit column is read as Nullable(Of Boolean): 1 becomes True, 0 becomes False and NULL
    ''' becomes Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' If MUZ is stored as Nothing, assigning False writes the field, because Nothing and
            ' False are not equal under Nullable Equals.
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DateTime column mapped to Nullable(Of Date). The lower-case Name narozendne is the column
    ''' label, independent of the property's capitalisation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' DateTime equality compares ticks only. A value with the same instant but a different
            ' Kind therefore counts as equal, and the field keeps its old Kind.
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An integer column matched by property name; like ID and OSCIS, it has no explicit Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An explicit lower-case Name is used here. The remaining integer columns of this class follow
    ''' the same pattern, each Storage string naming the field declared for it above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same column name and type also appear in SpMPSV2015CDSResult and SpMPSV2015DSResult, so
    ''' values read through any of these classes have the same Nullable(Of Integer) form.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Navstevambulantnich.Equals(value) = False) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mastravu is an Int column here, but the same name maps to a Bit column in
    ''' SpMPSV2015CHBResult, so callers cannot treat the two properties as one type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, this property is filled directly into its field by the mapper; the
    ''' compare-and-assign setter only runs when code assigns it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pranizehleni", Storage:="_Pranizehleni", DbType:="Int")>
    Public Property Pranizehleni() As Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Pranizehleni.Equals(value) = False) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="velkynakup", Storage:="_Velkynakup", DbType:="Int")>
    Public Property Velkynakup() As Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Velkynakup.Equals(value) = False) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the last column of the shape. Adding a column means adding a field, a property and
    ''' an attribute whose Storage matches the field and whose Name matches the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mapecizdarma", Storage:="_Mapecizdarma", DbType:="Int")>
    Public Property Mapecizdarma() As Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Mapecizdarma.Equals(value) = False) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property
    
End Class

''' <summary>
''' This row shape uses a different style: upper-case property names with no Name arguments, so each
''' column is matched by the property name exactly as written. It also has a string POHLAVI where
''' the other shapes carry a Boolean MUZ.
''' </summary>
Public Class SpMPSV2015_ZamestnanciResult

    Private _ID As Nullable(Of Integer)

    ''' <summary>
    ''' This field has the same 36-character NVarChar width as Prajm elsewhere, but it is mapped
    ''' through the upper-case property name PRAJM.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' A single-character string from a VarChar(1) column; nothing here limits its length when code
    ''' sets it.
    ''' </summary>
    Private _POHLAVI As String

    Private _OSCIS As Nullable(Of Integer)

    Private _NAROZENDNE As Nullable(Of Date)

    Private _VZDELANI As Nullable(Of Integer)

    ''' <summary>
    ''' Typed Decimal rather than Integer because the column is declared Decimal(17,0); seventeen
    ''' digits fit well inside .NET Decimal.
    ''' </summary>
    Private _PRAXE As Nullable(Of Decimal)

    Private _POCET_LET As Nullable(Of Decimal)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Without a Name, the column name comes from PRAJM. Renaming the property therefore changes
    ''' which result column it binds to.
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
    ''' VarChar(1) is a non-Unicode single character, whereas the name columns in these shapes are
    ''' NVarChar.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(1)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An integer column, VZDELANI, mapped by its property name. A NULL arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="Int")>
    Public Property VZDELANI() As Nullable(Of Integer)
        Get
            Return Me._VZDELANI
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._VZDELANI.Equals(value) = False) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Scale 0 means the column holds whole numbers only, for example 12 but never 12.5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAXE", DbType:="Decimal(17,0)")>
    Public Property PRAXE() As Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Decimal Equals compares numerically, so 5 and 5.0 are equal. Assigning 5.0 over a
            ' stored 5 leaves the field, and its scale, unchanged.
            If (Me._PRAXE.Equals(value) = False) Then
                Me._PRAXE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same Decimal(17,0) shape as PRAXE. Converting the value back to Integer needs CInt or a
    ''' similar call under Option Strict.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_LET", DbType:="Decimal(17,0)")>
    Public Property POCET_LET() As Nullable(Of Decimal)
        Get
            Return Me._POCET_LET
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If (Me._POCET_LET.Equals(value) = False) Then
                Me._POCET_LET = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' This shape shares the six leading columns of SpMPSV2015Result, then carries Pocetdnu,
''' Hodinambulantnich and six further integer columns. The classes are independent, so a type change
''' to a shared column has to be repeated in every class that declares it.
''' </summary>
Public Class SpMPSV2015CDSResult
    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    ''' <summary>
    ''' Filled from the pocetdnu column, and Nothing when that column is NULL.
    ''' </summary>
    Private _Pocetdnu As Nullable(Of Integer)

    Private _Hodinambulantnich As Nullable(Of Integer)

    Private _Hygiena As Nullable(Of Integer)

    Private _KontaktSP As Nullable(Of Integer)

    Private _Vychovne As Nullable(Of Integer)

    Private _Pravazajmy As Nullable(Of Integer)

    Private _Terapeuticke As Nullable(Of Integer)

    Private _Mastravu As Nullable(Of Integer)


    ''' <summary>
    ''' The attribute repeats the one on SpMPSV2015Result.ID, so an ID column reads identically
    ''' through either class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pocetdnu appears in this class, in SpMPSV2015DSResult and in SpMPSV2015CHBResult, always as
    ''' Int with the same lower-case Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each remaining integer column follows the same attribute pattern: a lower-case Name, a
    ''' Storage argument pointing at the matching field, and DbType Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name uses the mixed case kontaktSP, unlike the all-lower-case names around it, and it must
    ''' stay as written to bind.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Typed Int here, matching SpMPSV2015Result but not SpMPSV2015CHBResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' The same columns as SpMPSV2015CDSResult plus Beznapece. LINQ to SQL matches columns by name, so
''' where Beznapece sits among the properties does not matter, only that its Name matches a result
''' column.
''' </summary>
Public Class SpMPSV2015DSResult
    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Pocetdnu As Nullable(Of Integer)

    Private _Hodinambulantnich As Nullable(Of Integer)

    ''' <summary>
    ''' The only field this class has beyond those of SpMPSV2015CDSResult.
    ''' </summary>
    Private _Beznapece As Nullable(Of Integer)

    Private _Hygiena As Nullable(Of Integer)

    Private _KontaktSP As Nullable(Of Integer)

    Private _Vychovne As Nullable(Of Integer)

    Private _Pravazajmy As Nullable(Of Integer)

    Private _Terapeuticke As Nullable(Of Integer)

    Private _Mastravu As Nullable(Of Integer)

    ''' <summary>
    ''' The ID mapping is identical to the other shapes: no Name, Int, stored in _ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Beznapece uses the same lower-case Name convention as its neighbours, and a NULL arrives as
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>
    Public Property Beznapece() As Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Beznapece.Equals(value) = False) Then
                Me._Beznapece = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mixed-case kontaktSP again, as in SpMPSV2015CDSResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last column, an Int as in SpMPSV2015CDSResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' A minimal shape holding an integer ID and a name string of up to 128 Unicode characters.
''' </summary>
Public Class SpMPSV2015FakVazaneResult
    Private _ID As Nullable(Of Integer)

    Private _Nazev As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name nazev is shared with SpMPSV2015FakVolneResult, but the declared types
    ''' differ: NVarChar(128) here and VarChar(150) there.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            ' The string comparison is ordinal and null-safe, as in the other string setters.
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' A single-column shape with only Nazev and no ID, so rows cannot be told apart except by their
''' text.
''' </summary>
Public Class SpMPSV2015FakVolneResult

    Private _Nazev As String

    ''' <summary>
    ''' VarChar is non-Unicode and wider than the NVarChar(128) used for nazev in
    ''' SpMPSV2015FakVazaneResult; the String property itself holds any text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' This shape has the shared leading columns, Pocetdnu, two integer columns, and seven further Bit
''' flags read as Nullable(Of Boolean). One of those flags is Mastravu, which is an integer in the
''' other shapes.
''' </summary>
Public Class SpMPSV2015CHBResult
    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Pocetdnu As Nullable(Of Integer)

    ''' <summary>
    ''' _Hodinpobytovych and _Navstevpobytovych are the only integer columns here after Pocetdnu.
    ''' </summary>
    Private _Hodinpobytovych As Nullable(Of Integer)

    Private _Navstevpobytovych As Nullable(Of Integer)

    ''' <summary>
    ''' Typed Boolean, unlike the Integer Mastravu fields of SpMPSV2015Result, SpMPSV2015CDSResult
    ''' and SpMPSV2015DSResult.
    ''' </summary>
    Private _Mastravu As Nullable(Of Boolean)

    Private _Pomocdomapobytovych As Nullable(Of Boolean)

    Private _Kontaktpobytovych As Nullable(Of Boolean)

    Private _Vychovnepobytovych As Nullable(Of Boolean)

    Private _Pravazajmypobytovych As Nullable(Of Boolean)

    Private _Terapeutickepobytovych As Nullable(Of Boolean)

    Private _Pomocstravapobytovych As Nullable(Of Boolean)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hodinpobytovych.Equals(value) = False) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Navstevpobytovych.Equals(value) = False) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean): 1 gives True, 0 gives False and NULL gives Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>
    Public Property Mastravu() As Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' A stored True with value True skips the write, while a stored Nothing with value
            ' True assigns.
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The flag columns from here on share one pattern: a lower-case Name, a Storage argument
    ''' naming the matching field, and DbType Bit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>
    Public Property Pomocdomapobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Pomocdomapobytovych.Equals(value) = False) Then
                Me._Pomocdomapobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>
    Public Property Kontaktpobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Kontaktpobytovych.Equals(value) = False) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>
    Public Property Vychovnepobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Vychovnepobytovych.Equals(value) = False) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>
    Public Property Pravazajmypobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Pravazajmypobytovych.Equals(value) = False) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>
    Public Property Terapeutickepobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Terapeutickepobytovych.Equals(value) = False) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last flag of this shape, following the same Bit-to-Nullable(Of Boolean) mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>
    Public Property Pomocstravapobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Pomocstravapobytovych.Equals(value) = False) Then
                Me._Pomocstravapobytovych = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' A shape holding the six shared leading columns plus Hodinterennich and Navstevterennich, both of
''' which also appear in SpMPSV2015Result with the same names and types.
''' </summary>
Public Class SpMPSV2015OAResult
    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Hodinterennich As Nullable(Of Integer)

    Private _Navstevterennich As Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same Name, Storage pattern and Int type as the Hodinterennich property of
    ''' SpMPSV2015Result, so values read into either class compare directly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Under Nullable Equals, a stored 3 with value 4 assigns 4, while a stored 3 with
            ' value 3 leaves the field untouched.
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

End Class
