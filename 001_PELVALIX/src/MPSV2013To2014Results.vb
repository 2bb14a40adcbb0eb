' Six row classes that LINQ to SQL maps to query result columns, one object per returned row, with
' each public property bound to one column through a ColumnAttribute. Storage names the private
' field, so materialization writes that field directly and the property setter runs only when
' application code assigns a value afterwards. No class has a TableAttribute, key or association,
' and none refers to another, so they share no state and need no call order beyond obtaining rows
' and then reading their properties. Every member is a nullable value type or a String, so a NULL
' column arrives as Nothing instead of a default such as 0 or False.
Imports System.Data.Linq.Mapping
''' <summary>
''' Eight-column row shape. Its first six members, ID, Prajm, OSCIS, MUZ, Narozendne and OKPCILOVA,
''' recur with identical column names and DbTypes in SpMPSV2013ODLResult, SpMPSV2014Result and
''' SpMPSV2014CDSResult. The four classes share no base type or interface, so code meant to handle
''' all of them must read each class separately or copy the values into a common type.
''' </summary>
Public Class SpMPSV2013OAResult
    ''' <summary>
    ''' Each backing field starts as Nothing and is named by a Storage string below; renaming a
    ''' field without changing its Storage string leaves LINQ to SQL unable to find the member when
    ''' it builds the mapping.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    Private _Prajm As String
    Private _OSCIS As System.Nullable(Of Integer)
    Private _MUZ As System.Nullable(Of Boolean)
    Private _Narozendne As System.Nullable(Of Date)
    Private _OKPCILOVA As System.Nullable(Of Integer)
    Private _Hodinterennich As System.Nullable(Of Integer)
    Private _Navstevterennich As System.Nullable(Of Integer)
    ''' <summary>
    ''' LINQ to SQL creates each row object through this public parameterless constructor before
    ''' writing the storage fields; declaring only constructors with parameters would stop it from
    ''' materializing rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' With no Name, the column is matched by the member name ID. IsPrimaryKey is not set, so the
    ''' mapping treats no column as a key and nothing here keeps ID values unique across rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable Equals compares both null state and value: Nothing against Nothing, or 5
            ' against 5, is equal and skips the write, while Nothing against 5 assigns. No change
            ' event is raised either way, so skipping an equal value leaves the object exactly as
            ' assigning it would.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Name binds this member to the lower-case column prajm; NVarChar(36) limits the column to 36
    ''' Unicode characters, while the String property itself enforces no length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(value As String)
            ' The shared String.Equals(a, b) does not throw when the current value is Nothing, and
            ' it compares ordinally and case-sensitively, so changing "abc" to "ABC" counts as a
            ' change and is assigned.
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' OSCIS has no Name, so unlike prajm it relies on the member name to pick its column; renaming
    ''' the property would bind it to a different column unless a Name is added.
    ''' </summary>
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
    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean): 1 arrives as True, 0 as False and NULL as Nothing, so
    ''' every test of MUZ has to decide how the third state counts; GetValueOrDefault() treats
    ''' Nothing as False.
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
    ''' SQL DateTime carries a time of day, so the value may include hours and minutes; code that
    ''' compares calendar days only should compare Narozendne.Value.Date after checking HasValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' A NULL here stays Nothing rather than 0, so a stored 0 and a missing value remain
    ''' distinguishable through HasValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The lower-case column hodinterennich is mapped with the same name and type in
    ''' SpMPSV2013ODLResult and SpMPSV2014Result, but SpMPSV2014CDSResult has no member for it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Last mapped column of this shape; only members carrying ColumnAttribute receive values, so
    ''' any further column in a result set has no member to land in.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Widest row shape, 32 columns: the six shared leading columns, Pocetdnu, Mastravu, and eight
''' stems that each come as a triple with the suffixes terennich, ambulantnich and pobytovych. The
''' class holds the three values of each stem as separate columns and computes nothing from them.
''' </summary>
Public Class SpMPSV2013ODLResult
    Private _ID As System.Nullable(Of Integer)
    Private _Prajm As String
    Private _OSCIS As System.Nullable(Of Integer)
    Private _MUZ As System.Nullable(Of Boolean)
    Private _Narozendne As System.Nullable(Of Date)
    Private _OKPCILOVA As System.Nullable(Of Integer)
    ''' <summary>
    ''' Pocetdnu appears only here and in SpMPSV2014CDSResult, with the same pocetdnu column name
    ''' and Int type in both.
    ''' </summary>
    Private _Pocetdnu As System.Nullable(Of Integer)
    Private _Hodinterennich As System.Nullable(Of Integer)
    Private _Hodinambulantnich As System.Nullable(Of Integer)
    Private _Hodinpobytovych As System.Nullable(Of Integer)
    Private _Navstevterennich As System.Nullable(Of Integer)
    Private _Navstevambulantnich As System.Nullable(Of Integer)
    Private _Navstevpobytovych As System.Nullable(Of Integer)
    ''' <summary>
    ''' Apart from the shared six and Pocetdnu, Mastravu is the only column here outside a triple;
    ''' SpMPSV2014Result and SpMPSV2014CDSResult map the same mastravu column.
    ''' </summary>
    Private _Mastravu As System.Nullable(Of Integer)
    Private _Beznapeceterennich As System.Nullable(Of Integer)
    Private _Beznapeceambulantnich As System.Nullable(Of Integer)
    Private _Beznapecepobytovych As System.Nullable(Of Integer)
    Private _Hygienaterennich As System.Nullable(Of Integer)
    Private _Hygienaambulantnich As System.Nullable(Of Integer)
    Private _Hygienapobytovych As System.Nullable(Of Integer)
    ''' <summary>
    ''' The contact triple spells its stem two ways, kontaktsp for the terennich and ambulantnich
    ''' columns and kontakt for pobytovych, so code that builds member or column names from a stem
    ''' plus a suffix will not find Kontaktpobytovych.
    ''' </summary>
    Private _Kontaktspterennich As System.Nullable(Of Integer)
    Private _Kontaktspambulantnich As System.Nullable(Of Integer)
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
    ''' Like the constructor of SpMPSV2013OAResult, it leaves all 32 fields as Nothing until LINQ to
    ''' SQL writes them, so a row created in code starts with every column missing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' The six mappings from here through OKPCILOVA repeat SpMPSV2013OAResult exactly, including
    ''' column names and DbTypes; if a shared column changes, both classes need the same edit to
    ''' keep reading it.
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Int is a 32-bit signed SQL type, so Pocetdnu ranges from -2,147,483,648 to 2,147,483,647,
    ''' the same range as the Integer inside the Nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The class stores each triple but computes no totals: summing Hodinterennich 3,
    ''' Hodinambulantnich 2 and Hodinpobytovych Nothing with plain VB addition gives Nothing, while
    ''' passing each term through GetValueOrDefault gives 5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinpobytovych", Storage:="_Hodinpobytovych", DbType:="Int")>
    Public Property Hodinpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinpobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hodinpobytovych.Equals(value) = False) Then
                Me._Hodinpobytovych = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Navstev columns form a triple separate from the Hodin columns above; the class keeps no
    ''' rule linking a navstev value to its hodin value, so either may be Nothing while the other
    ''' has a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Navstevambulantnich is also mapped by SpMPSV2014Result, but SpMPSV2014CDSResult has no
    ''' navstev column at all.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Navstevambulantnich.Equals(value) = False) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevpobytovych", Storage:="_Navstevpobytovych", DbType:="Int")>
    Public Property Navstevpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevpobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Navstevpobytovych.Equals(value) = False) Then
                Me._Navstevpobytovych = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Beznapeceterennich.Equals(value) = False) Then
                Me._Beznapeceterennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Beznapeceambulantnich.Equals(value) = False) Then
                Me._Beznapeceambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapecepobytovych", Storage:="_Beznapecepobytovych", DbType:="Int")>
    Public Property Beznapecepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapecepobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Beznapecepobytovych.Equals(value) = False) Then
                Me._Beznapecepobytovych = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hygienaterennich.Equals(value) = False) Then
                Me._Hygienaterennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hygienaambulantnich.Equals(value) = False) Then
                Me._Hygienaambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienapobytovych", Storage:="_Hygienapobytovych", DbType:="Int")>
    Public Property Hygienapobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienapobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hygienapobytovych.Equals(value) = False) Then
                Me._Hygienapobytovych = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Kontaktspterennich.Equals(value) = False) Then
                Me._Kontaktspterennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Kontaktspambulantnich.Equals(value) = False) Then
                Me._Kontaktspambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktpobytovych", Storage:="_Kontaktpobytovych", DbType:="Int")>
    Public Property Kontaktpobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktpobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Kontaktpobytovych.Equals(value) = False) Then
                Me._Kontaktpobytovych = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Vychovneterennich.Equals(value) = False) Then
                Me._Vychovneterennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Vychovneambulantnich.Equals(value) = False) Then
                Me._Vychovneambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovnepobytovych", Storage:="_Vychovnepobytovych", DbType:="Int")>
    Public Property Vychovnepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovnepobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Vychovnepobytovych.Equals(value) = False) Then
                Me._Vychovnepobytovych = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Pravazajmyterennich.Equals(value) = False) Then
                Me._Pravazajmyterennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Pravazajmyambulantnich.Equals(value) = False) Then
                Me._Pravazajmyambulantnich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmypobytovych", Storage:="_Pravazajmypobytovych", DbType:="Int")>
    Public Property Pravazajmypobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmypobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Pravazajmypobytovych.Equals(value) = False) Then
                Me._Pravazajmypobytovych = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Last triple of the class; like every other count here it is Int, so none of these columns
    ''' can carry fractions, unlike the Decimal columns of the other shapes further down.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Terapeuticketerennich.Equals(value) = False) Then
                Me._Terapeuticketerennich = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Terapeutickeambulantnich.Equals(value) = False) Then
                Me._Terapeutickeambulantnich = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SpMPSV2014CDSResult maps one unsuffixed terapeuticke column in place of this triple, so
    ''' values cannot be copied member for member between the two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickepobytovych", Storage:="_Terapeutickepobytovych", DbType:="Int")>
    Public Property Terapeutickepobytovych() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickepobytovych
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Terapeutickepobytovych.Equals(value) = False) Then
                Me._Terapeutickepobytovych = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Fourteen columns: the shared six; the Hodin and Navstev stems with only the terennich and
''' ambulantnich suffixes; Mastravu; and Pranizehleni, Velkynakup and Mapecizdarma, which no other
''' class here maps.
''' </summary>
Public Class SpMPSV2014Result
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
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' The trailing underscore and ByVal used in this class change nothing: the attribute still
    ''' applies to the property below it and the parameter is passed by value either way, so these
    ''' mappings behave like those of the 2013 classes.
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
    ''' This shape keeps the hodin columns for terennich and ambulantnich but has no hodinpobytovych
    ''' member, so a result column of that name would find no member to fill.
    ''' </summary>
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
    ''' Pranizehleni, Velkynakup and Mapecizdarma follow the same lower-case Name convention and Int
    ''' type as the other counts; adding a further column means adding a field, a property whose
    ''' Storage string matches that field, and the Name of the result column.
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
''' Eight-column shape with different conventions: no column sets Name, so every column is matched
''' by its upper-case member name; MUZ is absent and POHLAVI carries a one-character string instead;
''' and PRAXE and POCET_LET are Decimal rather than Int.
''' </summary>
Public Class SpMPSV2014_ZamestnanciResult
    Private _ID As System.Nullable(Of Integer)
    Private _PRAJM As String
    Private _POHLAVI As String
    Private _OSCIS As System.Nullable(Of Integer)
    Private _NAROZENDNE As System.Nullable(Of Date)
    Private _VZDELANI As System.Nullable(Of Integer)
    Private _PRAXE As System.Nullable(Of Decimal)
    Private _POCET_LET As System.Nullable(Of Decimal)
    Public Sub New()
        MyBase.New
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
    ''' <summary>
    ''' Unlike Prajm in the other classes, PRAJM has no explicit Name, so its column is found
    ''' through the member name, and renaming the property changes which column it reads.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")> _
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
    ''' VarChar(1) allows at most one non-Unicode character or NULL, but the String property
    ''' enforces no length, so a longer value assigned in code stays in the object unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(1)")> _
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
    ''' NAROZENDNE has the same DateTime mapping as Narozendne in the other classes but gets its
    ''' column by member name instead of an explicit Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")> _
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="Int")> _
    Public Property VZDELANI() As System.Nullable(Of Integer)
        Get
            Return Me._VZDELANI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._VZDELANI.Equals(value) = False) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decimal(17,0) has scale 0, so the column holds whole numbers of up to 17 digits, for example
    ''' 12 or 10000000000000000; values of that size exceed Integer's maximum of 2,147,483,647, and
    ''' Decimal holds them without loss.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAXE", DbType:="Decimal(17,0)")> _
    Public Property PRAXE() As System.Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros, so setting 12.0 when 12 is stored compares
            ' equal and skips the write, and the field keeps its earlier scale.
            If (Me._PRAXE.Equals(value) = False) Then
                Me._PRAXE = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' POCET_LET uses the same Decimal(17,0) mapping as PRAXE, so it too arrives as a whole-number
    ''' Decimal or Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_LET", DbType:="Decimal(17,0)")> _
    Public Property POCET_LET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET_LET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET_LET.Equals(value) = False) Then
                Me._POCET_LET = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Five-column shape with no ID and no member name shared with any other class here, so nothing in
''' a row ties it to a row of another class.
''' </summary>
Public Class SpMPSV2014_Zamestnanci_VzdelavaniResult
    Private _DATUM As System.Nullable(Of Date)
    Private _NAZEV As String
    Private _FORMA As String
    Private _HODINY As System.Nullable(Of Decimal)
    Private _KOD As System.Nullable(Of Integer)
    Public Sub New()
        MyBase.New
    End Sub
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")> _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Date equality compares ticks, so two values that differ only by milliseconds count
            ' as different and the new one is assigned.
            If (Me._DATUM.Equals(value) = False) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VarChar(128) is non-Unicode and holds up to 128 characters; the String property enforces no
    ''' length, and its setter uses the same ordinal, case-sensitive comparison as the other String
    ''' members.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(128)")> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' FORMA is VarChar(62), so the column holds at most 62 characters, while the property accepts
    ''' any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="VarChar(62)")> _
    Public Property FORMA() As String
        Get
            Return Me._FORMA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FORMA, value) = False) Then
                Me._FORMA = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decimal(9,2) means nine digits in all, two of them after the point, so the largest value is
    ''' 9999999.99 and values are held to hundredths, for example 12.25.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODINY", DbType:="Decimal(9,2)")> _
    Public Property HODINY() As System.Nullable(Of Decimal)
        Get
            Return Me._HODINY
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._HODINY.Equals(value) = False) Then
                Me._HODINY = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' KOD is matched by member name and mapped as Int; it is the only integer column of this
    ''' shape.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOD", DbType:="Int")> _
    Public Property KOD() As System.Nullable(Of Integer)
        Get
            Return Me._KOD
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._KOD.Equals(value) = False) Then
                Me._KOD = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Fourteen columns: the shared six; Pocetdnu and Hodinambulantnich as in SpMPSV2013ODLResult;
''' Mastravu; and the five single columns Hygiena, KontaktSP, Vychovne, Pravazajmy and Terapeuticke,
''' whose names carry no terennich, ambulantnich or pobytovych suffix.
''' </summary>
Public Class SpMPSV2014CDSResult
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
    Public Sub New()
        MyBase.New
    End Sub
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only the ambulantnich hours column exists in this shape; there is no hodinterennich or
    ''' hodinpobytovych member.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hygiena maps to the single unsuffixed column hygiena, whereas SpMPSV2013ODLResult maps three
    ''' separate hygiena columns, one per suffix.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Hygiena.Equals(value) = False) Then
                Me._Hygiena = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Name kontaktSP keeps an upper-case SP, unlike every other explicit Name in this class,
    ''' all of which are lower case.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._KontaktSP.Equals(value) = False) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Vychovne.Equals(value) = False) Then
                Me._Vychovne = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Pravazajmy.Equals(value) = False) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Terapeuticke.Equals(value) = False) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Final mapping of the file; mastravu and hodinambulantnich are the only columns beyond the
    ''' shared six that SpMPSV2013ODLResult, SpMPSV2014Result and this class all map with the same
    ''' name and type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property
End Class
