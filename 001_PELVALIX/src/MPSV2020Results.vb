''' <summary>
''' Defines six plain row classes whose properties are bound to result-set columns through LINQ to
''' SQL ColumnAttribute mappings, so a DataContext can turn each row into one object. LINQ to SQL
''' creates an instance through the parameterless constructor and, because every mapping names a
''' Storage field, writes column values straight into the private fields; callers then read them
''' through the getters. Four classes open with the same six columns (ID, Prajm, OSCIS, MUZ,
''' Narozendne, OKPCILOVA) and add their own Int or Bit columns; the other two carry a Nazev text
''' column, one with an ID. Instances share no state and need no call order.
''' </summary>
Public Class SpMPSV2020CDSResult

    ''' <summary>
    ''' LINQ to SQL fills this field directly because the ID mapping names it as Storage, so the
    ''' setter below is not run during materialization; Nothing here means the column was NULL.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nothing stands for a NULL column; the mapping declares NVarChar(36), but neither this field
    ''' nor its setter checks that length, so a longer string set in code is kept as is.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Three states are possible: True, False, or Nothing when the Bit column is NULL, so callers
    ''' must not treat Nothing as False.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Holds a Date only when the DateTime column is non-NULL; there is no default date, so code
    ''' reading it must handle Nothing.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    ''' <summary>
    ''' Typed as Integer in this class and in SpMPSV2020DSResult, but as Boolean in
    ''' SpMPSV2020CHBResult, so code that moves rows between these classes cannot copy it across
    ''' unchanged.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create the object before it writes
    ''' the Storage fields; MyBase.New only runs Object's constructor, so every field starts as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' With no Name given, LINQ to SQL matches the column by the member name ID, so renaming the
    ''' property changes which column binds; Storage must spell the field name exactly, since it is
    ''' found by name through reflection.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable(Of T).Equals is True when both sides are Nothing or both hold equal values,
            ' so setting 5 over 5, or Nothing over Nothing, skips the store, while 5 over Nothing
            ' or 0 over Nothing assigns.
            If ((Me._ID.Equals(value) = false)) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name binds the lower-case column prajm to this property; the DbType text describes the SQL
    ''' column and does not limit what the property accepts.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' The shared String.Equals compares ordinally and case-sensitively and accepts Nothing
            ' on either side without throwing: "abc" over "ABC" is stored, Nothing over Nothing is
            ' skipped.
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the bound column must be called OSCIS, the same as the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If ((Me._OSCIS.Equals(value) = false)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType Bit pairs with Nullable(Of Boolean); a SQL NULL arrives as Nothing rather than False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If ((Me._MUZ.Equals(value) = false)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DateTime column arrives as a .NET Date; a NULL leaves the field as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' Date equality compares only the tick count and ignores Kind, so a Utc value with the
            ' same ticks as the stored Local value counts as equal and is not written.
            If ((Me._Narozendne.Equals(value) = false)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like ID and OSCIS, this mapping has no Name, so the column must be named OKPCILOVA.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If ((Me._OKPCILOVA.Equals(value) = false)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column pocetdnu appears in this class, SpMPSV2020DSResult and SpMPSV2020CHBResult, but
    ''' not in SpMPSV2020OAResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If ((Me._Pocetdnu.Equals(value) = false)) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column hodinambulantnich is shared with SpMPSV2020DSResult; SpMPSV2020CHBResult and
    ''' SpMPSV2020OAResult carry other Int columns in its place.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If ((Me._Hodinambulantnich.Equals(value) = false)) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set
            ' Nothing and 0 are different under Nullable equality, so assigning 0 to a property
            ' that holds Nothing is stored, and the two values stay distinguishable for callers.
            If ((Me._Hygiena.Equals(value) = false)) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name keeps the mixed-case spelling kontaktSP; only this attribute ties the property to that
    ''' column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set
            If ((Me._KontaktSP.Equals(value) = false)) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set
            If ((Me._Vychovne.Equals(value) = false)) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If ((Me._Pravazajmy.Equals(value) = false)) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If ((Me._Terapeuticke.Equals(value) = false)) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column mastravu is declared Int here, matching the Integer field; in SpMPSV2020CHBResult
    ''' the same column name is declared Bit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If ((Me._Mastravu.Equals(value) = false)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Holds every column of SpMPSV2020CDSResult plus Beznapece; the order of properties does not
''' affect binding, which goes by column name, not position.
''' </summary>
Public Class SpMPSV2020DSResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' Beznapece exists only in this class, so rows of the other classes have no value for it.
    ''' </summary>
    Private _Beznapece As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' Needed for LINQ to SQL to create rows of this type; no field is given a starting value.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID.Equals(value) = false)) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared with the same NVarChar(36) length as Prajm in the other classes that carry it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' Ordinal comparison means two strings differing only in case count as different and
            ' the new one is stored.
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If ((Me._OSCIS.Equals(value) = false)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If ((Me._MUZ.Equals(value) = false)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If ((Me._Narozendne.Equals(value) = false)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If ((Me._OKPCILOVA.Equals(value) = false)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If ((Me._Pocetdnu.Equals(value) = false)) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If ((Me._Hodinambulantnich.Equals(value) = false)) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Binds the column beznapece; as with the other Int columns, a NULL arrives as Nothing, not 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>
    Public Property Beznapece() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set
            ' When the new value equals the stored one, including both being Nothing, the field
            ' keeps its current value.
            If ((Me._Beznapece.Equals(value) = false)) Then
                Me._Beznapece = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set
            If ((Me._Hygiena.Equals(value) = false)) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set
            If ((Me._KontaktSP.Equals(value) = false)) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set
            If ((Me._Vychovne.Equals(value) = false)) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If ((Me._Pravazajmy.Equals(value) = false)) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If ((Me._Terapeuticke.Equals(value) = false)) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int here, as in SpMPSV2020CDSResult, so both classes can share code that reads mastravu as a
    ''' number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If ((Me._Mastravu.Equals(value) = false)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Two-column row: ID with no Name mapping and nazev declared NVarChar(128); it shares none of the
''' person-style columns of the larger classes.
''' </summary>
Public Class SpMPSV2020FakVazaneResult

    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID.Equals(value) = false)) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) is a Unicode SQL type; the property accepts any String, and the length is not
    ''' checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            ' The shared String.Equals lets both the stored and the new value be Nothing without a
            ' NullReferenceException.
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Carries only the nazev column, declared VarChar(150), a non-Unicode SQL type, unlike
''' NVarChar(128) in SpMPSV2020FakVazaneResult; on the .NET side both arrive as String.
''' </summary>
Public Class SpMPSV2020FakVolneResult

    Private _Nazev As String

    ''' <summary>
    ''' A public parameterless constructor is what LINQ to SQL uses to create each row object.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Shares the six leading columns of SpMPSV2020CDSResult and Pocetdnu, then adds two Int columns
''' and seven Bit columns, all read as Nullable values.
''' </summary>
Public Class SpMPSV2020CHBResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' An Int column; NULL arrives as Nothing.
    ''' </summary>
    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' Boolean here, unlike the Integer Mastravu in SpMPSV2020CDSResult and SpMPSV2020DSResult,
    ''' because this mapping declares the column as Bit.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Boolean)

    Private _Pomocdomapobytovych As System.Nullable(Of Boolean)

    Private _Kontaktpobytovych As System.Nullable(Of Boolean)

    Private _Vychovnepobytovych As System.Nullable(Of Boolean)

    Private _Pravazajmypobytovych As System.Nullable(Of Boolean)

    Private _Terapeutickepobytovych As System.Nullable(Of Boolean)

    Private _Pomocstravapobytovych As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID.Equals(value) = false)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If ((Me._OSCIS.Equals(value) = false)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If ((Me._MUZ.Equals(value) = false)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If ((Me._Narozendne.Equals(value) = false)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If ((Me._OKPCILOVA.Equals(value) = false)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If ((Me._Pocetdnu.Equals(value) = false)) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If ((Me._Hodinpobytovych.Equals(value) = false)) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If ((Me._Navstevpobytovych.Equals(value) = false)) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), so the property holds True, False or Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>
    Public Property Mastravu() As System.Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set
            ' False and Nothing are not equal under Nullable equality, so setting False over
            ' Nothing is stored.
            If ((Me._Mastravu.Equals(value) = false)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This and the five flags after it are Bit columns that follow the same three-state rule as
    ''' MUZ.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>
    Public Property Pomocdomapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set
            If ((Me._Pomocdomapobytovych.Equals(value) = false)) Then
                Me._Pomocdomapobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If ((Me._Kontaktpobytovych.Equals(value) = false)) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If ((Me._Vychovnepobytovych.Equals(value) = false)) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If ((Me._Pravazajmypobytovych.Equals(value) = false)) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            If ((Me._Terapeutickepobytovych.Equals(value) = false)) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>
    Public Property Pomocstravapobytovych() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set
            If ((Me._Pomocstravapobytovych.Equals(value) = false)) Then
                Me._Pomocstravapobytovych = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Has the six leading columns but no Pocetdnu; it adds only the two Int columns Hodinterennich and
''' Navstevterennich.
''' </summary>
Public Class SpMPSV2020OAResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' An Int column found only in this class; NULL arrives as Nothing.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID.Equals(value) = false)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If ((Me._OSCIS.Equals(value) = false)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If ((Me._MUZ.Equals(value) = false)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If ((Me._Narozendne.Equals(value) = false)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If ((Me._OKPCILOVA.Equals(value) = false)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name binds the lower-case column hodinterennich; the property spelling may differ only in
    ''' case.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If ((Me._Hodinterennich.Equals(value) = false)) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            ' Equal values, including Nothing over Nothing, leave the field untouched.
            If ((Me._Navstevterennich.Equals(value) = false)) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
End Class
