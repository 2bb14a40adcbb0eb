' Declares plain row classes that LINQ to SQL can fill from query results, one class per result
' shape, each pairing private fields with public properties. Every property carries a Column
' attribute. Its Storage argument names the backing field, so materialization writes straight into
' that field, and its DBType records the SQL type. Where Name is given it sets the result column
' name; otherwise the property name is used. Setters compare the incoming value with the stored
' one and assign only when they differ. The classes share no state and call nothing, so their only
' coupling is that property names, Storage strings and field names stay in step.
Imports System.Data.Linq.Mapping

''' <summary>
''' Row shape with fourteen columns. Every member except Prajm is a Nullable value type, so a SQL
''' NULL in any of those columns arrives as Nothing rather than as 0, False or a default date. Prajm
''' is a String and holds Nothing directly. The class has no base type, so the members it shares
''' with the other row classes are declared again here.
''' </summary>
Public Class SpMPSV2017Result
    ''' <summary>
    ''' No Name is given, so the result column is matched by the property name ID. Storage must
    ''' spell the field _ID exactly; if the field is renamed without updating this string, the
    ''' mapping for this type can no longer be built.
    ''' </summary>
    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals treats two Nothing values as equal and otherwise
            ' compares the wrapped Integers. Stored 5 with value 5 skips the write. Stored 5 with
            ' value Nothing, or stored Nothing with value 0, both assign. Either way the field
            ' ends up equal to value, so the comparison only decides whether a write happens.
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name gives the result column as lower-case prajm, while the property and field keep their
    ''' own casing. NVarChar(36) describes the SQL column only; nothing in this class limits the
    ''' string to 36 characters.
    ''' </summary>
    <Column(Name:="prajm", [Storage]:="_Prajm", DBType:="NVarChar(36)")> _
    Public Property [Prajm]() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is null-safe and ordinal. Nothing against Nothing skips the
            ' write, Nothing against an empty string assigns, and a change of letter case alone,
            ' such as "abc" to "ABC", counts as a difference and is stored.
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped by the property name OSCIS, because no Name is set. It is Int and nullable, like ID,
    ''' so 0 and NULL stay distinguishable.
    ''' </summary>
    <Column([Storage]:="_OSCIS", DBType:="Int")> _
    Public Property [OSCIS]() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OSCIS.Equals(value) = True)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which gives three states. Nothing stands for a NULL column
    ''' and is not the same as False, so code testing this property must handle Nothing before using
    ''' the value as a Boolean.
    ''' </summary>
    <Column([Storage]:="_MUZ", DBType:="Bit")> _
    Public Property [MUZ]() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._MUZ.Equals(value) = True)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime column mapped to Nullable(Of Date). The time part of the stored value is kept;
    ''' nothing here truncates it to a day.
    ''' </summary>
    <Column(Name:="narozendne", [Storage]:="_Narozendne", DBType:="DateTime")> _
    Public Property [Narozendne]() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' DateTime equality compares ticks only and ignores Kind. Assigning a value with the
            ' same ticks but a different Kind therefore skips the write, and the old value keeps
            ' its Kind.
            If (Not (Me._Narozendne.Equals(value) = True)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OKPCILOVA has no Name, so its column is matched by the upper-case property name, unlike the
    ''' lower-case names given to the later columns.
    ''' </summary>
    <Column([Storage]:="_OKPCILOVA", DBType:="Int")> _
    Public Property [OKPCILOVA]() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OKPCILOVA.Equals(value) = True)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hodinterennich and Hodinambulantnich are separate nullable Int columns. This class computes
    ''' nothing from them, so any combined figure has to be formed outside it, and a Nothing in
    ''' either must be handled there.
    ''' </summary>
    <Column(Name:="hodinterennich", [Storage]:="_Hodinterennich", DBType:="Int")> _
    Public Property [Hodinterennich]() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hodinterennich.Equals(value) = True)) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Column(Name:="hodinambulantnich", [Storage]:="_Hodinambulantnich", DBType:="Int")> _
    Public Property [Hodinambulantnich]() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hodinambulantnich.Equals(value) = True)) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navstevterennich and Navstevambulantnich follow the same pattern as the two Hod columns
    ''' above: independent nullable Int values with lower-case column names.
    ''' </summary>
    <Column(Name:="navstevterennich", [Storage]:="_Navstevterennich", DBType:="Int")> _
    Public Property [Navstevterennich]() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Navstevterennich.Equals(value) = True)) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Column(Name:="navstevambulantnich", [Storage]:="_Navstevambulantnich", DBType:="Int")> _
    Public Property [Navstevambulantnich]() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Navstevambulantnich.Equals(value) = True)) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' In this class mastravu is Int mapped to Nullable(Of Integer). SpMPSV2017CHBResult maps a
    ''' column of the same name as Bit, so values cannot be copied between the two classes without
    ''' conversion.
    ''' </summary>
    <Column(Name:="mastravu", [Storage]:="_Mastravu", DBType:="Int")> _
    Public Property [Mastravu]() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Mastravu.Equals(value) = True)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pranizehleni, Velkynakup and Mapecizdarma appear only in this class among the row shapes
    ''' declared here. They are nullable Int columns matched by their lower-case Name.
    ''' </summary>
    <Column(Name:="pranizehleni", [Storage]:="_Pranizehleni", DBType:="Int")> _
    Public Property [Pranizehleni]() As System.Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Pranizehleni.Equals(value) = True)) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property

    <Column(Name:="velkynakup", [Storage]:="_Velkynakup", DBType:="Int")> _
    Public Property [Velkynakup]() As System.Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Velkynakup.Equals(value) = True)) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property

    <Column(Name:="mapecizdarma", [Storage]:="_Mapecizdarma", DBType:="Int")> _
    Public Property [Mapecizdarma]() As System.Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Mapecizdarma.Equals(value) = True)) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Backing fields named by the Storage arguments above. They start as Nothing, so an instance
    ''' created with New reports Nothing for every member until it is filled or set.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    Private _Pranizehleni As System.Nullable(Of Integer)

    Private _Velkynakup As System.Nullable(Of Integer)

    Private _Mapecizdarma As System.Nullable(Of Integer)

End Class

''' <summary>
''' Row shape whose Column attributes all omit Name, so every result column is matched by the
''' upper-case property name. It carries POHLAVI as a one-character string instead of the Bit
''' Boolean MUZ used by the other classes, and it adds two Decimal columns.
''' </summary>
Public Class SpMPSV2017_ZamestnanciResult
    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is PRAJM here but Prajm in the other classes. Code that reads this column from
    ''' several of these types cannot share a member name across them.
    ''' </summary>
    <Column([Storage]:="_PRAJM", DBType:="NVarChar(36)")> _
    Public Property [PRAJM]() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' The ordinal String.Equals comparison means trailing spaces, which a padded SQL value
            ' may carry, make two otherwise equal strings differ and cause an assignment.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(1) describes the column only. The property accepts Nothing or a string of any
    ''' length, and the setter compares case-sensitively, so "m" and "M" are treated as different
    ''' values.
    ''' </summary>
    <Column([Storage]:="_POHLAVI", DBType:="VarChar(1)")> _
    Public Property [POHLAVI]() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Int mapping for OSCIS as in the other row classes, matched by property name because no
    ''' Name is given.
    ''' </summary>
    <Column([Storage]:="_OSCIS", DBType:="Int")> _
    Public Property [OSCIS]() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OSCIS.Equals(value) = True)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Date) mapping, with the same tick-only equality in the setter as Narozendne in
    ''' the other classes. A value differing only in Kind is not written.
    ''' </summary>
    <Column([Storage]:="_NAROZENDNE", DBType:="DateTime")> _
    Public Property [NAROZENDNE]() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Not (Me._NAROZENDNE.Equals(value) = True)) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int mapped by the property name VZDELANI. This class does not check the value
    ''' against any range.
    ''' </summary>
    <Column([Storage]:="_VZDELANI", DBType:="Int")> _
    Public Property [VZDELANI]() As System.Nullable(Of Integer)
        Get
            Return Me._VZDELANI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._VZDELANI.Equals(value) = True)) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(17,0) has scale 0, so values read from the column are whole numbers held in
    ''' Nullable(Of Decimal). A value assigned in code may still carry a fractional part, because
    ''' the setter does not round.
    ''' </summary>
    <Column([Storage]:="_PRAXE", DBType:="Decimal(17,0)")> _
    Public Property [PRAXE]() As System.Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal.Equals ignores scale. Stored 3 and an assigned 3.0 compare equal, so the
            ' write is skipped and the stored value keeps its original scale.
            If (Not (Me._PRAXE.Equals(value) = True)) Then
                Me._PRAXE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Decimal(17,0) mapping as PRAXE. Each setter compares only its own column; nothing here
    ''' relates the two values to each other.
    ''' </summary>
    <Column([Storage]:="_POCET_LET", DBType:="Decimal(17,0)")> _
    Public Property [POCET_LET]() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET_LET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Not (Me._POCET_LET.Equals(value) = True)) Then
                Me._POCET_LET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Backing fields referenced by the Storage strings of this class. The names must match
    ''' exactly, including the upper case and the underscore in _POCET_LET.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _POHLAVI As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _VZDELANI As System.Nullable(Of Integer)

    Private _PRAXE As System.Nullable(Of Decimal)

    Private _POCET_LET As System.Nullable(Of Decimal)

End Class

''' <summary>
''' Shares the first six members, ID through OKPCILOVA, with SpMPSV2017Result, then adds Pocetdnu,
''' Hodinambulantnich and five further Int columns. The fields are declared before the properties
''' here; declaration order has no effect on the mapping, which links each property to its field
''' only through the Storage string.
''' </summary>
Public Class SpMPSV2017CDSResult

    ''' <summary>
    ''' Fields listed in the same order as the properties below. Each is referenced by exactly one
    ''' Storage argument in this class.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same Nullable equality test as in every setter of this file: two Nothing values
            ' count as equal, and otherwise the wrapped values are compared.
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Column(Name:="prajm", [Storage]:="_Prajm", DBType:="NVarChar(36)")> _
    Public Property [Prajm]() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OSCIS", DBType:="Int")> _
    Public Property [OSCIS]() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OSCIS.Equals(value) = True)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Column([Storage]:="_MUZ", DBType:="Bit")> _
    Public Property [MUZ]() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._MUZ.Equals(value) = True)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", [Storage]:="_Narozendne", DBType:="DateTime")> _
    Public Property [Narozendne]() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Not (Me._Narozendne.Equals(value) = True)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OKPCILOVA", DBType:="Int")> _
    Public Property [OKPCILOVA]() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OKPCILOVA.Equals(value) = True)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pocetdnu is a nullable Int column with a lower-case Name. It does not appear in
    ''' SpMPSV2017Result or SpMPSV2017OAResult.
    ''' </summary>
    <Column(Name:="pocetdnu", [Storage]:="_Pocetdnu", DBType:="Int")> _
    Public Property [Pocetdnu]() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Pocetdnu.Equals(value) = True)) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Column(Name:="hodinambulantnich", [Storage]:="_Hodinambulantnich", DBType:="Int")> _
    Public Property [Hodinambulantnich]() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hodinambulantnich.Equals(value) = True)) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Column(Name:="hygiena", [Storage]:="_Hygiena", DBType:="Int")> _
    Public Property [Hygiena]() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hygiena.Equals(value) = True)) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name uses mixed case, kontaktSP, unlike the all-lower-case names of the neighbouring
    ''' columns. Storage and the property keep the form KontaktSP.
    ''' </summary>
    <Column(Name:="kontaktSP", [Storage]:="_KontaktSP", DBType:="Int")> _
    Public Property [KontaktSP]() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._KontaktSP.Equals(value) = True)) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Column(Name:="vychovne", [Storage]:="_Vychovne", DBType:="Int")> _
    Public Property [Vychovne]() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Vychovne.Equals(value) = True)) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmy", [Storage]:="_Pravazajmy", DBType:="Int")> _
    Public Property [Pravazajmy]() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Pravazajmy.Equals(value) = True)) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Column(Name:="terapeuticke", [Storage]:="_Terapeuticke", DBType:="Int")> _
    Public Property [Terapeuticke]() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Terapeuticke.Equals(value) = True)) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' mastravu is Int here, matching SpMPSV2017Result and SpMPSV2017DSResult but not the Bit
    ''' mapping in SpMPSV2017CHBResult.
    ''' </summary>
    <Column(Name:="mastravu", [Storage]:="_Mastravu", DBType:="Int")> _
    Public Property [Mastravu]() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Mastravu.Equals(value) = True)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Identical in members and types to SpMPSV2017CDSResult except for one extra nullable Int column,
''' Beznapece, placed after Hodinambulantnich. The two classes are unrelated types, so an instance
''' of one cannot be passed where the other is expected.
''' </summary>
Public Class SpMPSV2017DSResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Beznapece As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    ''' <summary>
    ''' Declared alongside the other nullable Int fields. Like every field in this class, it stays
    ''' Nothing until set.
    ''' </summary>
    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Column(Name:="prajm", [Storage]:="_Prajm", DBType:="NVarChar(36)")> _
    Public Property [Prajm]() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OSCIS", DBType:="Int")> _
    Public Property [OSCIS]() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OSCIS.Equals(value) = True)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Column([Storage]:="_MUZ", DBType:="Bit")> _
    Public Property [MUZ]() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._MUZ.Equals(value) = True)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", [Storage]:="_Narozendne", DBType:="DateTime")> _
    Public Property [Narozendne]() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Not (Me._Narozendne.Equals(value) = True)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OKPCILOVA", DBType:="Int")> _
    Public Property [OKPCILOVA]() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OKPCILOVA.Equals(value) = True)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Column(Name:="pocetdnu", [Storage]:="_Pocetdnu", DBType:="Int")> _
    Public Property [Pocetdnu]() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Pocetdnu.Equals(value) = True)) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Column(Name:="hodinambulantnich", [Storage]:="_Hodinambulantnich", DBType:="Int")> _
    Public Property [Hodinambulantnich]() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hodinambulantnich.Equals(value) = True)) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Beznapece is the only member that SpMPSV2017DSResult has and SpMPSV2017CDSResult lacks. Its
    ''' Name is lower-case, and it maps to Int like the columns around it.
    ''' </summary>
    <Column(Name:="beznapece", [Storage]:="_Beznapece", DBType:="Int")> _
    Public Property [Beznapece]() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Beznapece.Equals(value) = True)) Then
                Me._Beznapece = value
            End If
        End Set
    End Property

    <Column(Name:="hygiena", [Storage]:="_Hygiena", DBType:="Int")> _
    Public Property [Hygiena]() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hygiena.Equals(value) = True)) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    <Column(Name:="kontaktSP", [Storage]:="_KontaktSP", DBType:="Int")> _
    Public Property [KontaktSP]() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._KontaktSP.Equals(value) = True)) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Column(Name:="vychovne", [Storage]:="_Vychovne", DBType:="Int")> _
    Public Property [Vychovne]() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Vychovne.Equals(value) = True)) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmy", [Storage]:="_Pravazajmy", DBType:="Int")> _
    Public Property [Pravazajmy]() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Pravazajmy.Equals(value) = True)) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Column(Name:="terapeuticke", [Storage]:="_Terapeuticke", DBType:="Int")> _
    Public Property [Terapeuticke]() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' This setter skips the write only when both sides are Nothing or both hold the same
            ' Integer. Any other combination assigns.
            If (Not (Me._Terapeuticke.Equals(value) = True)) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    <Column(Name:="mastravu", [Storage]:="_Mastravu", DBType:="Int")> _
    Public Property [Mastravu]() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Mastravu.Equals(value) = True)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Two-column row shape holding a nullable Int ID and an NVarChar(128) Nazev. The string length is
''' not enforced by the class.
''' </summary>
Public Class SpMPSV2017FakVazaneResult
    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Column(Name:="nazev", [Storage]:="_Nazev", DBType:="NVarChar(128)")> _
    Public Property [Nazev]() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            ' Ordinal, null-safe comparison: a Nazev that differs only in case or whitespace is
            ' treated as a new value and stored.
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

End Class

''' <summary>
''' Single-column row shape with no ID, holding only Nazev. Here Nazev is mapped as VarChar(150),
''' whereas SpMPSV2017FakVazaneResult maps it as NVarChar(128).
''' </summary>
Public Class SpMPSV2017FakVolneResult
    <Column(Name:="nazev", [Storage]:="_Nazev", DBType:="VarChar(150)")> _
    Public Property [Nazev]() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only field of the class; Nothing until set, and referenced by the Storage of Nazev.
    ''' </summary>
    Private _Nazev As String

End Class

''' <summary>
''' Shares ID through Pocetdnu with SpMPSV2017CDSResult, then adds two Int columns and seven Bit
''' columns, each mapped to Nullable(Of Boolean). MUZ is also Bit, so eight members in total use the
''' three-state Boolean.
''' </summary>
Public Class SpMPSV2017CHBResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' Hodinpobytovych and Navstevpobytovych are the only Int members after Pocetdnu. Every later
    ''' field in this class is a nullable Boolean.
    ''' </summary>
    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' Unlike the Int field of the same name in the other classes, _Mastravu here is a nullable
    ''' Boolean.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Boolean)

    Private _Pomocdomapobytovych As System.Nullable(Of Boolean)

    Private _Kontaktpobytovych As System.Nullable(Of Boolean)

    Private _Vychovnepobytovych As System.Nullable(Of Boolean)

    Private _Pravazajmypobytovych As System.Nullable(Of Boolean)

    Private _Terapeutickepobytovych As System.Nullable(Of Boolean)

    Private _Pomocstravapobytovych As System.Nullable(Of Boolean)

    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Column(Name:="prajm", [Storage]:="_Prajm", DBType:="NVarChar(36)")> _
    Public Property [Prajm]() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OSCIS", DBType:="Int")> _
    Public Property [OSCIS]() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OSCIS.Equals(value) = True)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Column([Storage]:="_MUZ", DBType:="Bit")> _
    Public Property [MUZ]() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._MUZ.Equals(value) = True)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", [Storage]:="_Narozendne", DBType:="DateTime")> _
    Public Property [Narozendne]() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Not (Me._Narozendne.Equals(value) = True)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OKPCILOVA", DBType:="Int")> _
    Public Property [OKPCILOVA]() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OKPCILOVA.Equals(value) = True)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Column(Name:="pocetdnu", [Storage]:="_Pocetdnu", DBType:="Int")> _
    Public Property [Pocetdnu]() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Pocetdnu.Equals(value) = True)) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Column(Name:="hodinpobytovych", [Storage]:="_Hodinpobytovych", DBType:="Int")> _
    Public Property [Hodinpobytovych]() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hodinpobytovych.Equals(value) = True)) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property

    <Column(Name:="navstevpobytovych", [Storage]:="_Navstevpobytovych", DBType:="Int")> _
    Public Property [Navstevpobytovych]() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Navstevpobytovych.Equals(value) = True)) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same column name as Mastravu elsewhere, but mapped as Bit to Nullable(Of Boolean). Nothing
    ''' means NULL rather than False, and copying into the Int-typed Mastravu of another class
    ''' requires an explicit conversion.
    ''' </summary>
    <Column(Name:="mastravu", [Storage]:="_Mastravu", DBType:="Bit")> _
    Public Property [Mastravu]() As System.Nullable(Of Boolean)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' For Nullable(Of Boolean), Nothing and False are different. Stored Nothing with value
            ' False assigns, while stored False with value False skips the write.
            If (Not (Me._Mastravu.Equals(value) = True)) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Bit flags from here to Pomocstravapobytovych follow one pattern: a lower-case Name, a
    ''' Storage field with the same casing as the property, and no default. A row with a NULL flag
    ''' yields Nothing.
    ''' </summary>
    <Column(Name:="pomocdomapobytovych", [Storage]:="_Pomocdomapobytovych", DBType:="Bit")> _
    Public Property [Pomocdomapobytovych]() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocdomapobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._Pomocdomapobytovych.Equals(value) = True)) Then
                Me._Pomocdomapobytovych = value
            End If
        End Set
    End Property

    <Column(Name:="kontaktpobytovych", [Storage]:="_Kontaktpobytovych", DBType:="Bit")> _
    Public Property [Kontaktpobytovych]() As System.Nullable(Of Boolean)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._Kontaktpobytovych.Equals(value) = True)) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property

    <Column(Name:="vychovnepobytovych", [Storage]:="_Vychovnepobytovych", DBType:="Bit")> _
    Public Property [Vychovnepobytovych]() As System.Nullable(Of Boolean)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._Vychovnepobytovych.Equals(value) = True)) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property

    <Column(Name:="pravazajmypobytovych", [Storage]:="_Pravazajmypobytovych", DBType:="Bit")> _
    Public Property [Pravazajmypobytovych]() As System.Nullable(Of Boolean)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._Pravazajmypobytovych.Equals(value) = True)) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property

    <Column(Name:="terapeutickepobytovych", [Storage]:="_Terapeutickepobytovych", DBType:="Bit")> _
    Public Property [Terapeutickepobytovych]() As System.Nullable(Of Boolean)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._Terapeutickepobytovych.Equals(value) = True)) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last Bit flag of the class. It is mapped and compared like the flags above, with three
    ''' states.
    ''' </summary>
    <Column(Name:="pomocstravapobytovych", [Storage]:="_Pomocstravapobytovych", DBType:="Bit")> _
    Public Property [Pomocstravapobytovych]() As System.Nullable(Of Boolean)
        Get
            Return Me._Pomocstravapobytovych
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._Pomocstravapobytovych.Equals(value) = True)) Then
                Me._Pomocstravapobytovych = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Subset of SpMPSV2017Result: the same first six members plus Hodinterennich and Navstevterennich,
''' without the ambulant columns or the later Int columns. The types and Column settings match
''' SpMPSV2017Result member for member.
''' </summary>
Public Class SpMPSV2017OAResult
    <Column([Storage]:="_ID", DBType:="Int")> _
    Public Property [ID]() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._ID.Equals(value) = True)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Column(Name:="prajm", [Storage]:="_Prajm", DBType:="NVarChar(36)")> _
    Public Property [Prajm]() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OSCIS", DBType:="Int")> _
    Public Property [OSCIS]() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OSCIS.Equals(value) = True)) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Column([Storage]:="_MUZ", DBType:="Bit")> _
    Public Property [MUZ]() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Not (Me._MUZ.Equals(value) = True)) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Column(Name:="narozendne", [Storage]:="_Narozendne", DBType:="DateTime")> _
    Public Property [Narozendne]() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Not (Me._Narozendne.Equals(value) = True)) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Column([Storage]:="_OKPCILOVA", DBType:="Int")> _
    Public Property [OKPCILOVA]() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._OKPCILOVA.Equals(value) = True)) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Name, Storage and DBType as Hodinterennich in SpMPSV2017Result. A change to the mapping
    ''' in one class is not picked up by the other.
    ''' </summary>
    <Column(Name:="hodinterennich", [Storage]:="_Hodinterennich", DBType:="Int")> _
    Public Property [Hodinterennich]() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Hodinterennich.Equals(value) = True)) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Column(Name:="navstevterennich", [Storage]:="_Navstevterennich", DBType:="Int")> _
    Public Property [Navstevterennich]() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Not (Me._Navstevterennich.Equals(value) = True)) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Backing fields for the eight properties above. They are declared after the properties, as in
    ''' SpMPSV2017Result, and are linked to them only by the Storage strings.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

End Class
