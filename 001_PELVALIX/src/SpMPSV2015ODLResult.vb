' Holds one row of a query result as a plain object. LINQ to SQL ColumnAttribute mappings bind its
' private fields to result columns. Each property returns its field and writes it back only when
' the new value differs, so no member reads or changes another and callers need no particular call
' order. The Storage setting on each attribute names the backing field, so when LINQ to SQL fills
' an instance it writes the fields directly, and the setters run only for code that assigns
' properties itself. Every column is held as a Nullable or a String, so a database NULL arrives as
' Nothing.
Imports System.Data.Linq.Mapping
''' <summary>
''' The class has no Table attribute, no base class other than Object and no change notification. It
''' describes columns only, and nothing in it records edits or sends values back to a database.
''' </summary>
Public Class SpMPSV2015ODLResult


    ''' <summary>
    ''' Like every field below, it starts as Nothing and keeps that value until the mapper or a
    ''' setter writes it, so reading ID.Value on a fresh instance throws InvalidOperationException.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The only reference-typed field in the class. It starts as Nothing, and neither the field nor
    ''' the Prajm setter checks the 36-character limit its column attribute declares.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Has three states: True, False, or Nothing for a NULL in the Bit column. An If test in Visual
    ''' Basic treats Nothing as False, so such a test cannot tell NULL from False.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Filled from a DateTime column, so it carries the time of day as well as the date.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' From here the counts come in triples that share a prefix and end in terennich, ambulantnich
    ''' or pobytovych. Eight prefixes make twenty-four such fields, and _Mastravu is the only field
    ''' in this run without a triple.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Hodinpobytovych As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    Private _Navstevpobytovych As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    Private _Beznapeceterennich As System.Nullable(Of Integer)

    Private _Beznapeceambulantnich As System.Nullable(Of Integer)

    Private _Beznapecepobytovych As System.Nullable(Of Integer)

    Private _Hygienaterennich As System.Nullable(Of Integer)

    Private _Hygienaambulantnich As System.Nullable(Of Integer)

    Private _Hygienapobytovych As System.Nullable(Of Integer)

    Private _Kontaktspterennich As System.Nullable(Of Integer)

    Private _Kontaktspambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' The pobytovych member of this triple is spelled Kontaktpobytovych, without the sp of its two
    ''' siblings. Its property and column name use the same spelling, so searching for Kontaktsp
    ''' finds only two of the three.
    ''' </summary>
    Private _Kontaktpobytovych As System.Nullable(Of Integer)

    Private _Vychovneterennich As System.Nullable(Of Integer)

    Private _Vychovneambulantnich As System.Nullable(Of Integer)

    Private _Vychovnepobytovych As System.Nullable(Of Integer)

    Private _Pravazajmyterennich As System.Nullable(Of Integer)

    Private _Pravazajmyambulantnich As System.Nullable(Of Integer)

    Private _Pravazajmypobytovych As System.Nullable(Of Integer)

    Private _Terapeuticketerennich As System.Nullable(Of Integer)

    Private _Terapeutickeambulantnich As System.Nullable(Of Integer)

    Private _Terapeutickepobytovych As System.Nullable(Of Integer)

    ''' <summary>
    ''' A public parameterless constructor lets LINQ to SQL create the object before it fills the
    ''' fields. It sets nothing itself, so every field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the column name defaults to the member name ID. Int matches the Integer
    ''' held inside the Nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Equals boxes value, and an empty Nullable boxes to Nothing, so two empty values
            ' compare equal. With _ID holding 5, assigning 5 skips the write, while assigning 6 or
            ' Nothing stores it. With _ID empty, assigning Nothing is skipped.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The explicit Name maps the lower-case column prajm to this property. NVarChar(36) only
    ''' describes the column and is not enforced when the property is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' The shared String.Equals is ordinal and case-sensitive, and it treats two Nothing
            ' values as equal. With the field holding "Ab", assigning "ab" stores the new string,
            ' while assigning "Ab" again leaves the field untouched.
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Without a Name, the result column must be called OSCIS for this mapping to pick it up.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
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
    ''' A Bit column maps to Boolean, and NULL in that column becomes an empty Nullable rather than
    ''' False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            ' Nothing and False are different values here. With _MUZ empty, assigning False makes
            ' Equals return false, so False is stored and later reads return False instead of
            ' Nothing.
            If (Me._MUZ.Equals(value) = false) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime keeps the time of day, so callers that want only the calendar day must take
    ''' .Value.Date themselves.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' Equals compares the whole Date including its time, so two values on the same day at
            ' different hours are unequal and the new one replaces the old.
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped by its own name, like ID and OSCIS. Renaming this property would also change the
    ''' column name the mapping looks for.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' From this attribute on, each Name spells out the column in lower case. The property names
    ''' could change without breaking the mapping, provided each Name and Storage string stays as it
    ''' is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (Me._Pocetdnu.Equals(value) = false) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' First member of the hodin triple. Its three columns are mapped independently, so any one of
    ''' them can be Nothing while the others hold numbers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If (Me._Hodinterennich.Equals(value) = false) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If (Me._Hodinambulantnich.Equals(value) = false) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage must name an existing field with exactly this spelling. If _Hodinpobytovych were
    ''' renamed without updating this string, the mapping would no longer find its backing field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set
            If (Me._Hodinpobytovych.Equals(value) = false) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The navstev triple uses the same terennich, ambulantnich, pobytovych order as the hodin
    ''' triple, keeping fields and properties in matching sequence.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (Me._Navstevterennich.Equals(value) = false) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set
            If (Me._Navstevambulantnich.Equals(value) = false) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set
            If (Me._Navstevpobytovych.Equals(value) = false) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mastravu has no per-suffix variants and maps to the single column mastravu.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If (Me._Mastravu.Equals(value) = false) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start of the beznapece triple; its three columns are mapped separately, so their values need
    ''' not add up to anything checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceterennich
        End Get
        Set
            If (Me._Beznapeceterennich.Equals(value) = false) Then
                Me._Beznapeceterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceambulantnich
        End Get
        Set
            If (Me._Beznapeceambulantnich.Equals(value) = false) Then
                Me._Beznapeceambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapecepobytovych", Storage:="_Beznapecepobytovych", DbType:="Int")>
    Public Property Beznapecepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapecepobytovych
        End Get
        Set
            If (Me._Beznapecepobytovych.Equals(value) = false) Then
                Me._Beznapecepobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start of the hygiena triple, each member an independent nullable count.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set
            If (Me._Hygienaterennich.Equals(value) = false) Then
                Me._Hygienaterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaambulantnich
        End Get
        Set
            If (Me._Hygienaambulantnich.Equals(value) = false) Then
                Me._Hygienaambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienapobytovych", Storage:="_Hygienapobytovych", DbType:="Int")>
    Public Property Hygienapobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienapobytovych
        End Get
        Set
            If (Me._Hygienapobytovych.Equals(value) = false) Then
                Me._Hygienapobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the first two members of this triple carry sp in their property and column names; the
    ''' third drops it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set
            If (Me._Kontaktspterennich.Equals(value) = false) Then
                Me._Kontaktspterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspambulantnich
        End Get
        Set
            If (Me._Kontaktspambulantnich.Equals(value) = false) Then
                Me._Kontaktspambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Int")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set
            If (Me._Kontaktpobytovych.Equals(value) = false) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start of the vychovne triple, mapped in the same suffix order as the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set
            If (Me._Vychovneterennich.Equals(value) = false) Then
                Me._Vychovneterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneambulantnich
        End Get
        Set
            If (Me._Vychovneambulantnich.Equals(value) = false) Then
                Me._Vychovneambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Int")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set
            If (Me._Vychovnepobytovych.Equals(value) = false) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start of the pravazajmy triple, whose three columns map one-to-one to the properties below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set
            If (Me._Pravazajmyterennich.Equals(value) = false) Then
                Me._Pravazajmyterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyambulantnich
        End Get
        Set
            If (Me._Pravazajmyambulantnich.Equals(value) = false) Then
                Me._Pravazajmyambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Int")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set
            If (Me._Pravazajmypobytovych.Equals(value) = false) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Start of the terapeuticke triple, the last group in the class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set
            If (Me._Terapeuticketerennich.Equals(value) = false) Then
                Me._Terapeuticketerennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set
            If (Me._Terapeutickeambulantnich.Equals(value) = false) Then
                Me._Terapeutickeambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Int")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set
            ' The same skip-when-equal test as the other setters. With the field holding 3,
            ' assigning 3 changes nothing, and assigning Nothing leaves an empty Nullable.
            If (Me._Terapeutickepobytovych.Equals(value) = false) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property
End Class
