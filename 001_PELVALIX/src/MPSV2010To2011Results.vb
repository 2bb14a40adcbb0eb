' Declares row types that LINQ to SQL fills from query results. Each class holds private fields,
' and a ColumnAttribute on each property names the result column and, through Storage, the field
' that receives the value directly. Because materialization writes through Storage, the property
' setters run only when other code assigns a value, and each setter stores the new value only when
' it differs from the current one. Every integer, bit and date field is Nullable, so a database
' NULL arrives as Nothing instead of failing the read. The classes share no state and never call
' one another; each describes its own column layout, and many column names and types repeat from
' class to class.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

''' <summary>
''' Holds one row of the widest layout in the file, 24 columns. It has the six leading columns that
''' every row class here except the two Nazev classes starts with, then Pocetdnu, then a terennich
''' and an ambulantnich column for each prefix, with Mastravu as the only unpaired integer among
''' them. Each class declares its own copy of the shared columns, so changing a type here does not
''' change it in the others.
''' </summary>
Public Class SpMPSV2010ODLResult

    ''' <summary>
    ''' The ID property's Storage names this field, so the materializer writes the ID column
    ''' straight into it. Renaming the field without updating that Storage string breaks the mapping
    ''' at run time, because Storage is a plain string.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The only String field in this class. A NULL prajm value simply leaves it Nothing, and the
    ''' Prajm setter's comparison copes with that.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' A Nullable(Of Boolean) behind a Bit column has three states: True, False and Nothing for
    ''' NULL. In Visual Basic, If row.MUZ Then takes the Else path for both False and Nothing, so
    ''' code that must tell them apart should test HasValue first.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Nothing here means the DateTime column was NULL. It is not Date.MinValue, so a range check
    ''' on the value must test HasValue first.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Pocetdnu appears in this class, in SpMPSV2011CDSResult and in SpMPSV2011DSResult, but not in
    ''' SpMPSV2011Result or SpMPSV2011OAResult.
    ''' </summary>
    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' From here on the fields come in pairs that share a prefix and end in terennich and
    ''' ambulantnich. SpMPSV2011CDSResult and SpMPSV2011DSResult carry a single column for several
    ''' of the same prefixes, such as Hygiena.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' Mastravu has no terennich or ambulantnich partner. Under the same column name it appears in
    ''' every row class except the two Nazev classes and SpMPSV2011OAResult.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Integer)

    Private _Beznapeceterennich As System.Nullable(Of Integer)

    Private _Beznapeceambulantnich As System.Nullable(Of Integer)

    Private _Hygienaterennich As System.Nullable(Of Integer)

    Private _Hygienaambulantnich As System.Nullable(Of Integer)

    Private _Kontaktspterennich As System.Nullable(Of Integer)

    Private _Kontaktspambulantnich As System.Nullable(Of Integer)

    Private _Vychovneterennich As System.Nullable(Of Integer)

    Private _Vychovneambulantnich As System.Nullable(Of Integer)

    Private _Pravazajmyterennich As System.Nullable(Of Integer)

    Private _Pravazajmyambulantnich As System.Nullable(Of Integer)

    Private _Terapeuticketerennich As System.Nullable(Of Integer)

    Private _Terapeutickeambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL creates each row object through a parameterless constructor before writing its
    ''' fields. If a constructor with parameters is added, this one must stay, or materialization of
    ''' this type fails.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The attribute gives no Name, so the column is matched by the member name ID. Storage points
    ''' at _ID, so loading a row bypasses the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals treats two Nothing values as equal and otherwise
            ' compares the numbers. With _ID at 7, assigning 7 skips the store, and assigning
            ' Nothing stores Nothing. Assigning Nothing when the field already holds Nothing skips
            ' the store. Skipping changes nothing visible, because no notification follows either
            ' way.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps the lower-case column prajm, and DbType records NVarChar(36) as the declared
    ''' column type. The property itself can be renamed as long as Name and Storage stay as they
    ''' are.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")> _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so comparing an unset field
            ' with a new value cannot throw. The comparison is ordinal and case-sensitive: with
            ' the field holding "ab", assigning "AB" counts as a change and is stored.
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like ID, this mapping has no Name, so the result column has to be called OSCIS for the value
    ''' to land in _OSCIS.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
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

    ''' <summary>
    ''' The Bit column maps to Boolean. Its column name comes from the member name MUZ, because the
    ''' attribute sets only Storage and DbType.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")> _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' With _MUZ at False, assigning Nothing is stored, because Nullable equality treats
            ' Nothing and False as different values.
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DateTime column narozendne maps to Nullable(Of Date). The property name differs from the
    ''' column only in letter case, and Name fixes which column is meant.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")> _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' The comparison uses the full Date value, time of day included. Two values on the
            ' same day but at 08:00 and 09:00 count as different, so the later assignment is
            ' stored.
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the column must be called OKPCILOVA to fill _OKPCILOVA. The same holds
    ''' in every other class that declares it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")> _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int column pocetdnu. Nothing here means NULL, not zero, so a sum over rows has to decide how
    ''' to treat Nothing, for example with GetValueOrDefault.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")> _
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name and Storage are plain strings that the compiler does not check against the field names.
    ''' A typo, such as a missing underscore in Storage, shows up only when LINQ to SQL builds the
    ''' mapping at run time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")> _
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")> _
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the other pairs, this field and its ambulantnich partner are independent columns.
    ''' Nothing in this class adds them up or keeps them consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")> _
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")> _
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevambulantnich.Equals(value) = False) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is named mastravu in lower case, and the same spelling is used in
    ''' SpMPSV2011Result, SpMPSV2011CDSResult and SpMPSV2011DSResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")> _
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The terennich column of the beznapece pair. SpMPSV2011DSResult has a single Beznapece column
    ''' instead, and SpMPSV2011CDSResult has neither.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")> _
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Beznapeceterennich.Equals(value) = False) Then
                Me._Beznapeceterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")> _
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Beznapeceambulantnich.Equals(value) = False) Then
                Me._Beznapeceambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The terennich half of the hygiena pair. In the 2011 CDS and DS layouts the column is just
    ''' hygiena.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")> _
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hygienaterennich.Equals(value) = False) Then
                Me._Hygienaterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")> _
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hygienaambulantnich.Equals(value) = False) Then
                Me._Hygienaambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name is spelled kontaktspterennich, all in lower case. The single column in
    ''' SpMPSV2011CDSResult and SpMPSV2011DSResult is named kontaktSP instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")> _
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Kontaktspterennich.Equals(value) = False) Then
                Me._Kontaktspterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")> _
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Kontaktspambulantnich.Equals(value) = False) Then
                Me._Kontaktspambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The terennich half of the vychovne pair. Same Int mapping and Nothing-for-NULL handling as
    ''' the other pairs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")> _
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Vychovneterennich.Equals(value) = False) Then
                Me._Vychovneterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")> _
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Vychovneambulantnich.Equals(value) = False) Then
                Me._Vychovneambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The terennich half of the pravazajmy pair. Its ambulantnich partner follows next.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")> _
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pravazajmyterennich.Equals(value) = False) Then
                Me._Pravazajmyterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")> _
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pravazajmyambulantnich.Equals(value) = False) Then
                Me._Pravazajmyambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The terapeuticke pair closes the list of paired columns. Its ambulantnich partner below is
    ''' the last member of this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")> _
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Terapeuticketerennich.Equals(value) = False) Then
                Me._Terapeuticketerennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last column of this layout. Like every setter here, assigning a value equal to the
    ''' current one, Nothing over Nothing included, leaves the field untouched.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")> _
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Terapeutickeambulantnich.Equals(value) = False) Then
                Me._Terapeutickeambulantnich = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Holds a row of 14 columns. The first 11 match names and types in SpMPSV2010ODLResult, without
''' Pocetdnu and with only the hodin and navstev pairs. It then adds Pranizehleni, Velkynakup and
''' Mapecizdarma, which no other class in the file declares.
''' </summary>
Public Class SpMPSV2011Result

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

    ''' <summary>
    ''' This field and the two after it exist only in this class. A query feeding this type has to
    ''' return columns named pranizehleni, velkynakup and mapecizdarma to fill them.
    ''' </summary>
    Private _Pranizehleni As System.Nullable(Of Integer)

    Private _Velkynakup As System.Nullable(Of Integer)

    Private _Mapecizdarma As System.Nullable(Of Integer)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")> _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")> _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")> _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The hodin pair appears here with the same names and Int type as in SpMPSV2010ODLResult. The
    ''' two classes are separate, so editing one mapping leaves the other as it was.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")> _
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")> _
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")> _
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")> _
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevambulantnich.Equals(value) = False) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mastravu is not the last column here. Columns are matched to members by the attribute's
    ''' Name, not by declaration order, so the order of these properties does not matter for
    ''' loading.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")> _
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Maps the Int column pranizehleni to _Pranizehleni. The setter stores a new value only when
    ''' it differs from the one held, as elsewhere in the file.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pranizehleni", Storage:="_Pranizehleni", DbType:="Int")> _
   Public Property Pranizehleni() As System.Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pranizehleni.Equals(value) = False) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int column velkynakup. Nothing means the column was NULL for that row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="velkynakup", Storage:="_Velkynakup", DbType:="Int")> _
   Public Property Velkynakup() As System.Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Velkynakup.Equals(value) = False) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The last column of SpMPSV2011Result, mapped like the two before it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mapecizdarma", Storage:="_Mapecizdarma", DbType:="Int")> _
   Public Property Mapecizdarma() As System.Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Mapecizdarma.Equals(value) = False) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Holds a row of 14 columns: the six leading columns, Pocetdnu, Hodinambulantnich with no
''' terennich partner, then single columns Hygiena, KontaktSP, Vychovne, Pravazajmy, Terapeuticke
''' and Mastravu. SpMPSV2011DSResult repeats this layout and adds one column.
''' </summary>
Public Class SpMPSV2011CDSResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Shares the name pocetdnu and the Int type with SpMPSV2010ODLResult and SpMPSV2011DSResult.
    ''' </summary>
    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' Only the ambulantnich hours column is declared here. There is no Hodinterennich and no
    ''' navstev column in this layout.
    ''' </summary>
    Private _Hodinambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' A single hygiena column, unlike the Hygienaterennich and Hygienaambulantnich pair in
    ''' SpMPSV2010ODLResult.
    ''' </summary>
    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The same ID mapping as in the other classes: no Name, so the column is matched by the member
    ''' name, and the value is written straight into _ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")> _
   Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")> _
   Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")> _
   Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")> _
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")> _
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")> _
   Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name kontaktSP is the only mixed-case Name in the file, apart from the same
    ''' column in SpMPSV2011DSResult. Keep the spelling when editing so both classes stay alike.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")> _
   Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")> _
   Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")> _
   Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")> _
   Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mastravu closes this layout. Because every integer here is Nullable, a row can carry Nothing
    ''' in any of these counts.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")> _
   Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property


End Class

''' <summary>
''' Holds a row of 15 columns. It has the same fields in the same order as SpMPSV2011CDSResult, plus
''' Beznapece between Hodinambulantnich and Hygiena.
''' </summary>
Public Class SpMPSV2011DSResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' Beznapece is the one field that separates this class from SpMPSV2011CDSResult.
    ''' </summary>
    Private _Beznapece As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")> _
   Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")> _
   Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")> _
   Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")> _
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")> _
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the Int column beznapece. SpMPSV2010ODLResult holds the same prefix as a terennich and
    ''' ambulantnich pair.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")> _
   Public Property Beznapece() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Beznapece.Equals(value) = False) Then
                Me._Beznapece = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")> _
   Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name kontaktSP keeps the mixed case used in SpMPSV2011CDSResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")> _
   Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")> _
   Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")> _
   Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")> _
   Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")> _
   Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property


End Class

''' <summary>
''' Holds a two-column row: an integer ID and a Nazev text.
''' </summary>
Public Class SpMPSV2011FakVazaneResult

    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The ID column comes in as Nullable(Of Integer), so a row whose ID is NULL still loads, with
    ''' Nothing here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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
    ''' Declared as NVarChar(128), while Nazev in SpMPSV2011FakVolneResult is declared VarChar(150).
    ''' Both land in a .NET String, so the declared type and length do not limit what this property
    ''' accepts.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")> _
   Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            ' The ordinal, null-tolerant String.Equals decides whether to store. Assigning Nothing
            ' over a non-empty name is a change and is stored.
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property


End Class

''' <summary>
''' Holds only a Nazev column. Apart from that text, nothing in a row of this type tells one row
''' from another.
''' </summary>
Public Class SpMPSV2011FakVolneResult

    Private _Nazev As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The DbType declares VarChar, a non-Unicode type, unlike the NVarChar columns elsewhere in
    ''' the file. The property is still a String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")> _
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
''' Holds a row of 8 columns: the six leading columns plus only Hodinterennich and Navstevterennich.
''' There is no ambulantnich column, no Pocetdnu and no Mastravu in this layout.
''' </summary>
Public Class SpMPSV2011OAResult

    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Only the terennich hours column is declared here, the reverse of SpMPSV2011CDSResult, which
    ''' has only Hodinambulantnich.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    ''' <summary>
    ''' Kept parameterless so LINQ to SQL can create rows of this type before writing the fields.
    ''' </summary>
    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")> _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")> _
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")> _
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")> _
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The last column of SpMPSV2011OAResult, mapped with the same Name, Storage and Int type as
    ''' navstevterennich in SpMPSV2010ODLResult and SpMPSV2011Result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")> _
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property


End Class
