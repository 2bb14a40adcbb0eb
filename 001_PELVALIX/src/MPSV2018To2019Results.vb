''' <summary>
''' Defines eight row classes that LINQ to SQL fills from query results, one class per result shape,
''' each with a parameterless constructor, private backing fields and public properties. Every
''' property carries a ColumnAttribute whose Storage names its backing field, so the mapper writes
''' column values straight into the fields, and callers then read them through the getters. Every
''' value-typed field is Nullable, so a database NULL arrives as Nothing instead of failing the
''' read. The classes share no state and call nothing. The only order required is that an instance
''' exists before its fields are filled.
''' </summary>
Public Class SpMPSV2018TPResult

    ''' <summary>
    ''' _ID receives the ID column through Storage. Because it is Nullable, a NULL in that column
    ''' leaves it as Nothing.
    ''' </summary>
    Private _ID As Nullable(Of Integer)

    ''' <summary>
    ''' Filled from the column labelled prajm. The column is NVarChar(36), so values from the
    ''' database hold at most 36 characters, while the String itself enforces no length.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    ''' <summary>
    ''' Filled from a Bit column. A Nullable Boolean has three states, so callers must treat Nothing
    ''' separately from False: a NULL bit arrives as Nothing, 1 as True and 0 as False.
    ''' </summary>
    Private _MUZ As Nullable(Of Boolean)

    ''' <summary>
    ''' Filled from a DateTime column and kept as a Nullable Date, so a row without a value yields
    ''' Nothing rather than Date.MinValue.
    ''' </summary>
    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Kontaktsp As Nullable(Of Boolean)

    Private _Pravazajmy As Nullable(Of Boolean)

    Private _Terapeuticke As Nullable(Of Boolean)

    Private _Hlaselekomunikace As Nullable(Of Boolean)

    Private _Zachranka As Nullable(Of Boolean)

    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create the instance before writing column
    ''' values into the backing fields. Every field starts as Nothing until the mapper or a caller
    ''' sets it.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' No Name is given, so the column label must be the member name ID. Storage points the mapper
    ''' at _ID, so materialization writes the field rather than going through this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            ' Returns the stored Nullable as it is. Reading .Value on it throws
            ' InvalidOperationException when it is Nothing, so callers should test HasValue first.
            Return Me._ID
        End Get
        Set
            ' Nullable(Of Integer).Equals counts two Nothing values as equal, and 5 against 5 as
            ' equal. The assignment therefore runs only on a real change, such as Nothing to 5 or
            ' 5 to 7. No event is raised either way.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name, not the property name, decides which result column lands in _Prajm. The property can
    ''' be renamed freely, but the Name string must keep matching the column label.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' The shared String.Equals overload is ordinal and accepts Nothing on either side.
            ' Nothing against Nothing skips the assignment, but Nothing against an empty string
            ' counts as a change, so an empty string replaces Nothing.
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped by member name because no Name is given. The column is Int, so only values in the
    ''' 32-bit Integer range can arrive here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MUZ has no Name either, so its column must be labelled MUZ. Bit maps to Nullable Boolean.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            ' For a flag that is Nothing, Equals(False) returns False, so setting False on an
            ' empty flag does assign. Only an identical state is skipped.
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read from the column narozendne. A DateTime carries a time part, so callers comparing dates
    ''' alone must strip it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' Nullable(Of Date).Equals compares ticks. Two values on the same day with different
            ' times count as different, and the new one is stored.
            If Not Me._Narozendne.Equals(value) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped by member name. Unlike the Bit-backed fields that follow it in this class, it holds
    ''' an Integer rather than a flag.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If Not Me._OKPCILOVA.Equals(value) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kontaktsp and the four flags after it are Bit columns stored as Nullable Boolean.
    ''' SpMPSV2019CDSResult and SpMPSV2019DSResult read a column labelled kontaktSP as an Integer
    ''' instead, so values cannot move between those classes without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktsp", Storage:="_Kontaktsp", DbType:="Bit")>
    Public Property Kontaktsp() As Nullable(Of Boolean)
        Get
            Return Me._Kontaktsp
        End Get
        Set
            If Not Me._Kontaktsp.Equals(value) Then
                Me._Kontaktsp = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Here pravazajmy is a Bit read as Nullable Boolean, while SpMPSV2019CDSResult and
    ''' SpMPSV2019DSResult read a column of the same name as Int. Copying between them means turning
    ''' True or False into a number, or the reverse.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Bit")>
    Public Property Pravazajmy() As Nullable(Of Boolean)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If Not Me._Pravazajmy.Equals(value) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Bit-versus-Int split as Pravazajmy: in this class terapeuticke is a flag, in the CDS
    ''' and DS classes a number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Bit")>
    Public Property Terapeuticke() As Nullable(Of Boolean)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If Not Me._Terapeuticke.Equals(value) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NULL hlaselekomunikace value arrives as Nothing. In VB, an If condition on a Nullable
    ''' Boolean that is Nothing is treated as False, so a test such as If x.Hlaselekomunikace Then
    ''' cannot tell NULL from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hlaselekomunikace", Storage:="_Hlaselekomunikace", DbType:="Bit")>
    Public Property Hlaselekomunikace() As Nullable(Of Boolean)
        Get
            Return Me._Hlaselekomunikace
        End Get
        Set
            If Not Me._Hlaselekomunikace.Equals(value) Then
                Me._Hlaselekomunikace = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zachranka", Storage:="_Zachranka", DbType:="Bit")>
    Public Property Zachranka() As Nullable(Of Boolean)
        Get
            Return Me._Zachranka
        End Get
        Set
            ' Same change guard as the other flags: True over True, False over False and Nothing
            ' over Nothing leave the field as it is, and any other pair assigns.
            If Not Me._Zachranka.Equals(value) Then
                Me._Zachranka = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row type for a result shape whose first six columns match SpMPSV2018TPResult in name and type,
''' followed by eight Int columns instead of Bit flags.
''' </summary>
Public Class SpMPSV2019Result

    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    ''' <summary>
    ''' Hodinterennich starts the Int columns. Each is a Nullable(Of Integer), and in VB Nothing + 5
    ''' gives Nothing, so totals over these fields need GetValueOrDefault or If(x, 0) to treat NULL
    ''' as zero.
    ''' </summary>
    Private _Hodinterennich As Nullable(Of Integer)

    Private _Hodinambulantnich As Nullable(Of Integer)

    Private _Navstevterennich As Nullable(Of Integer)

    Private _Navstevambulantnich As Nullable(Of Integer)

    ''' <summary>
    ''' Mastravu is Int here and in the CDS and DS classes, but Bit in SpMPSV2019CHBResult. The same
    ''' column label carries a number in one shape and a flag in the other.
    ''' </summary>
    Private _Mastravu As Nullable(Of Integer)

    Private _Pranizehleni As Nullable(Of Integer)

    Private _Velkynakup As Nullable(Of Integer)

    Private _Mapecizdarma As Nullable(Of Integer)

    ''' <summary>
    ''' Empty like the other constructors. All fourteen fields start as Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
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
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If Not Me._Narozendne.Equals(value) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If Not Me._OKPCILOVA.Equals(value) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name spells the column in lower case while the property uses an initial capital. The mapper
    ''' goes by Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            ' The equality guard turns assigning the current value into a no-op. Setting 3 when
            ' the field already holds 3 leaves it untouched, and so does setting Nothing when it
            ' is already Nothing.
            If Not Me._Hodinterennich.Equals(value) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' hodinambulantnich is an Int in this class, in SpMPSV2019CDSResult and in SpMPSV2019DSResult,
    ''' so values from these three shapes combine without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If Not Me._Hodinambulantnich.Equals(value) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If Not Me._Navstevterennich.Equals(value) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set
            If Not Me._Navstevambulantnich.Equals(value) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If Not Me._Mastravu.Equals(value) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pranizehleni", Storage:="_Pranizehleni", DbType:="Int")>
    Public Property Pranizehleni() As Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set
            If Not Me._Pranizehleni.Equals(value) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Velkynakup and Mapecizdarma follow the same Int pattern. A NULL stays Nothing, and a
    ''' comparison such as x.Velkynakup &gt; 0 then yields Nothing, which If treats as False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="velkynakup", Storage:="_Velkynakup", DbType:="Int")>
    Public Property Velkynakup() As Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set
            If Not Me._Velkynakup.Equals(value) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mapecizdarma", Storage:="_Mapecizdarma", DbType:="Int")>
    Public Property Mapecizdarma() As Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set
            If Not Me._Mapecizdarma.Equals(value) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row type whose column labels are all upper case and come from member names alone, with no Name
''' argument, so each property name must match its column label. It adds a one-character text column
''' and two Decimal columns that the other classes do not have.
''' </summary>
Public Class SpMPSV2019_ZamestnanciResult

    Private _ID As Nullable(Of Integer)

    Private _PRAJM As String

    ''' <summary>
    ''' Holds a VarChar(1) column, so a value read from the database has at most one character, or
    ''' is Nothing for NULL. It is a String, not a Char, so an empty string is also possible.
    ''' </summary>
    Private _POHLAVI As String

    Private _OSCIS As Nullable(Of Integer)

    Private _NAROZENDNE As Nullable(Of Date)

    Private _VZDELANI As Nullable(Of Integer)

    ''' <summary>
    ''' Decimal(17,0) has scale 0, so the column carries no fractional digits: 12 arrives as 12D,
    ''' never 12.5. Precision 17 allows up to 17 digits, well inside the .NET Decimal range.
    ''' </summary>
    Private _PRAXE As Nullable(Of Decimal)

    ''' <summary>
    ''' Same Decimal(17,0) shape as _PRAXE. CInt on it overflows for values above 2,147,483,647,
    ''' which 17 digits can exceed.
    ''' </summary>
    Private _POCET_LET As Nullable(Of Decimal)

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other classes, the column here is PRAJM by member name rather than prajm through
    ''' Name. The type NVarChar(36) is the same.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If Not String.Equals(Me._PRAJM, value) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(1)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set
            ' String.Equals is ordinal, so upper-case and lower-case forms of the same letter
            ' count as different values, and the new one replaces the old.
            If Not String.Equals(Me._POHLAVI, value) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NAROZENDNE is mapped by its upper-case member name, whereas the other classes map narozendne
    ''' through Name. Both read a DateTime into a Nullable Date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set
            If Not Me._NAROZENDNE.Equals(value) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VZDELANI is an Integer while PRAXE and POCET_LET are Decimals. Arithmetic mixing them widens
    ''' to Nullable Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="Int")>
    Public Property VZDELANI() As Nullable(Of Integer)
        Get
            Return Me._VZDELANI
        End Get
        Set
            If Not Me._VZDELANI.Equals(value) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAXE", DbType:="Decimal(17,0)")>
    Public Property PRAXE() As Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set
            ' Nullable(Of Decimal).Equals compares numerically, so 5 and 5.0 count as equal and
            ' the assignment is skipped.
            If Not Me._PRAXE.Equals(value) Then
                Me._PRAXE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_LET", DbType:="Decimal(17,0)")>
    Public Property POCET_LET() As Nullable(Of Decimal)
        Get
            Return Me._POCET_LET
        End Get
        Set
            If Not Me._POCET_LET.Equals(value) Then
                Me._POCET_LET = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row type sharing the six leading columns of SpMPSV2019Result, followed by eight Int columns.
''' Several of them carry labels that are Bit columns in SpMPSV2018TPResult.
''' </summary>
Public Class SpMPSV2019CDSResult

    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    ''' <summary>
    ''' Filled from pocetdnu as a Nullable Integer. A NULL stays Nothing, which differs from 0 when
    ''' counting rows that have a value.
    ''' </summary>
    Private _Pocetdnu As Nullable(Of Integer)

    Private _Hodinambulantnich As Nullable(Of Integer)

    Private _Hygiena As Nullable(Of Integer)

    ''' <summary>
    ''' Read from the column kontaktSP, with a capital SP in Name, while SpMPSV2018TPResult maps
    ''' kontaktsp. Name must match the label as the result set spells it, and here it is an Int, not
    ''' a Bit.
    ''' </summary>
    Private _KontaktSP As Nullable(Of Integer)

    Private _Vychovne As Nullable(Of Integer)

    Private _Pravazajmy As Nullable(Of Integer)

    Private _Terapeuticke As Nullable(Of Integer)

    Private _Mastravu As Nullable(Of Integer)

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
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
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If Not Me._Narozendne.Equals(value) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If Not Me._OKPCILOVA.Equals(value) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If Not Me._Pocetdnu.Equals(value) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If Not Me._Hodinambulantnich.Equals(value) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' hygiena has the same Name and Int type here and in SpMPSV2019DSResult, so the two classes
    ''' hold it interchangeably.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set
            If Not Me._Hygiena.Equals(value) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set
            If Not Me._KontaktSP.Equals(value) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set
            If Not Me._Vychovne.Equals(value) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If Not Me._Pravazajmy.Equals(value) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If Not Me._Terapeuticke.Equals(value) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If Not Me._Mastravu.Equals(value) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row type with the same columns as SpMPSV2019CDSResult plus beznapece, which comes after
''' hodinambulantnich. All nine columns after OKPCILOVA are Int.
''' </summary>
Public Class SpMPSV2019DSResult

    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Pocetdnu As Nullable(Of Integer)

    Private _Hodinambulantnich As Nullable(Of Integer)

    ''' <summary>
    ''' _Beznapece is the one field this class has beyond SpMPSV2019CDSResult. Code that handles
    ''' both shapes has to allow for it being absent from the other.
    ''' </summary>
    Private _Beznapece As Nullable(Of Integer)

    Private _Hygiena As Nullable(Of Integer)

    Private _KontaktSP As Nullable(Of Integer)

    Private _Vychovne As Nullable(Of Integer)

    Private _Pravazajmy As Nullable(Of Integer)

    Private _Terapeuticke As Nullable(Of Integer)

    Private _Mastravu As Nullable(Of Integer)

    ''' <summary>
    ''' Fifteen fields, all Nothing until filled.
    ''' </summary>
    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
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
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If Not Me._Narozendne.Equals(value) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If Not Me._OKPCILOVA.Equals(value) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If Not Me._Pocetdnu.Equals(value) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If Not Me._Hodinambulantnich.Equals(value) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>
    Public Property Beznapece() As Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set
            ' A Nothing Beznapece set to 0 does assign, because Nothing and 0 are not equal under
            ' Nullable.Equals.
            If Not Me._Beznapece.Equals(value) Then
                Me._Beznapece = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set
            If Not Me._Hygiena.Equals(value) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set
            If Not Me._KontaktSP.Equals(value) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set
            If Not Me._Vychovne.Equals(value) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set
            If Not Me._Pravazajmy.Equals(value) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set
            If Not Me._Terapeuticke.Equals(value) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If Not Me._Mastravu.Equals(value) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Two-column row type: an Int and a name of up to 128 Unicode characters from the column nazev.
''' </summary>
Public Class SpMPSV2019FakVazaneResult

    Private _ID As Nullable(Of Integer)

    Private _Nazev As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) keeps Unicode text. SpMPSV2019FakVolneResult reads a column of the same name
    ''' as VarChar(150).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If Not String.Equals(Me._Nazev, value) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column row type that holds only nazev and no ID field, so rows of this shape can be told
''' apart only by their text, and two rows with the same text are indistinguishable.
''' </summary>
Public Class SpMPSV2019FakVolneResult

    Private _Nazev As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' VarChar(150) is a non-Unicode column of up to 150 characters, longer than the NVarChar(128)
    ''' nazev in SpMPSV2019FakVazaneResult. The .NET String holds either.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If Not String.Equals(Me._Nazev, value) Then
                Me._Nazev = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Row type whose six leading columns match the other 2019 classes, followed by three Int columns
''' starting with pocetdnu, then seven Bit columns read as Nullable Boolean.
''' </summary>
Public Class SpMPSV2019CHBResult

    Private _ID As Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As Nullable(Of Integer)

    Private _MUZ As Nullable(Of Boolean)

    Private _Narozendne As Nullable(Of Date)

    Private _OKPCILOVA As Nullable(Of Integer)

    Private _Pocetdnu As Nullable(Of Integer)

    Private _Hodinpobytovych As Nullable(Of Integer)

    Private _Navstevpobytovych As Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Boolean here, fed from a Bit column, while SpMPSV2019Result, SpMPSV2019CDSResult
    ''' and SpMPSV2019DSResult read a column of the same name as Int. A value such as 3 from those
    ''' shapes has no direct Boolean counterpart.
    ''' </summary>
    Private _Mastravu As Nullable(Of Boolean)

    Private _Pomocdomapobytovych As Nullable(Of Boolean)

    Private _Kontaktpobytovych As Nullable(Of Boolean)

    Private _Vychovnepobytovych As Nullable(Of Boolean)

    Private _Pravazajmypobytovych As Nullable(Of Boolean)

    Private _Terapeutickepobytovych As Nullable(Of Boolean)

    Private _Pomocstravapobytovych As Nullable(Of Boolean)

    ''' <summary>
    ''' Sixteen fields, each Nothing until filled.
    ''' </summary>
    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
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
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            If Not Me._Narozendne.Equals(value) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If Not Me._OKPCILOVA.Equals(value) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If Not Me._Pocetdnu.Equals(value) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' hodinpobytovych and navstevpobytovych are the two Int columns found only in this class.
    ''' Every later column in it is Bit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If Not Me._Hodinpobytovych.Equals(value) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If Not Me._Navstevpobytovych.Equals(value) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType Bit and the Nullable Boolean field must agree. Changing the column to Int would also
    ''' require changing _Mastravu and this property to Nullable(Of Integer), because the mapper
    ''' converts the column value to the member type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Bit")>
    Public Property Mastravu() As Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set
            If Not Me._Mastravu.Equals(value) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The flags from here on carry a pobytovych suffix in their column labels and exist only in
    ''' this class. A NULL in any of them arrives as Nothing, distinct from False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocdomapobytovych", Storage:="_Pomocdomapobytovych", DbType:="Bit")>
    Public Property Pomocdomapobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set
            If Not Me._Pomocdomapobytovych.Equals(value) Then
                Me._Pomocdomapobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Bit")>
    Public Property Kontaktpobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If Not Me._Kontaktpobytovych.Equals(value) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Bit")>
    Public Property Vychovnepobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If Not Me._Vychovnepobytovych.Equals(value) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Bit")>
    Public Property Pravazajmypobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If Not Me._Pravazajmypobytovych.Equals(value) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Bit")>
    Public Property Terapeutickepobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            If Not Me._Terapeutickepobytovych.Equals(value) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pomocstravapobytovych", Storage:="_Pomocstravapobytovych", DbType:="Bit")>
    Public Property Pomocstravapobytovych() As Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set
            ' Same guard as every other setter: only a value different from the stored one,
            ' Nothing included, is assigned.
            If Not Me._Pomocstravapobytovych.Equals(value) Then
                Me._Pomocstravapobytovych = value
            End If
        End Set
    End Property

End Class
