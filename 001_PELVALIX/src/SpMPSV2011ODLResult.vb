''' <summary>
''' Holds one row of a LINQ to SQL query result, with every column mapped through ColumnAttribute to
''' a private field named in Storage. When LINQ to SQL fills an instance, it writes those fields
''' directly, so the property setters run only when other code assigns values. Each setter compares
''' the incoming value with the stored one and assigns only when they differ; nothing else happens
''' on a set. Every field except the string one is Nullable, so a NULL column becomes Nothing rather
''' than a default such as 0 or False. Most numeric columns come in pairs whose names end in
''' terennich and ambulantnich.
''' </summary>
Public Class SpMPSV2011ODLResult

    ''' <summary>
    ''' Stays Nothing until LINQ to SQL copies the ID column into it or the ID setter assigns a
    ''' value; a NULL in the column also leaves it Nothing.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' This is a plain String rather than a Nullable because a String reference can already be
    ''' Nothing, which is how a NULL prajm value arrives.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable Boolean gives the Bit column three states: True, False, and Nothing for NULL. Code
    ''' reading it must test HasValue before Value, because Value throws when the field is Nothing.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Holds both the date and the time of the DateTime column; nothing here strips the time part.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' From here, most fields come in pairs that share a stem and end in terennich and
    ''' ambulantnich; _Mastravu is the one unpaired column among them.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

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
    ''' LINQ to SQL needs a public parameterless constructor to create result rows. MyBase.New runs
    ''' only the Object constructor, so every field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' With no Name given, the column is matched by the property name ID, so renaming the property
    ''' changes which column it binds to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and otherwise compares the
            ' values. Setting 5 over 5, or Nothing over Nothing, skips the write, while Nothing
            ' over 0 counts as a change and is stored.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) describes the column to LINQ to SQL; the setter itself accepts strings of any
    ''' length and checks none.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Replacing "AB" with "ab" is therefore stored as a change, while Nothing replacing
            ' Nothing is skipped.
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OSCIS, MUZ and OKPCILOVA carry no Name, so their columns are matched by these property names
    ''' exactly as written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._OSCIS.Equals(value) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' For a Nullable Boolean, Nothing and False are different values, so setting False on
            ' a field that holds Nothing does assign.
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is spelled narozendne in lower case while the property is Narozendne; the Name
    ''' argument is what ties the two together.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Date equality includes the time of day, so a value on the same day but at another
            ' time is treated as a change and stored.
            If Not Me._Narozendne.Equals(value) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._OKPCILOVA.Equals(value) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pocetdnu is a single column with no terennich or ambulantnich twin, unlike most of the
    ''' columns after it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Pocetdnu.Equals(value) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hodinterennich and Hodinambulantnich are separate columns; nothing in this class sums them
    ''' or checks one against the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Every later setter repeats this compare-then-assign pattern. No change event is
            ' raised, so skipping an equal value only avoids a redundant write and changes no
            ' visible behaviour.
            If Not Me._Hodinterennich.Equals(value) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Hodinambulantnich.Equals(value) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Navstevterennich.Equals(value) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Navstevambulantnich.Equals(value) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mastravu sits between the paired columns but has no counterpart of its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Mastravu.Equals(value) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each member of a pair keeps its own Storage field. When copying an attribute for a new pair,
    ''' change both Name and Storage, or LINQ to SQL will fill the wrong field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceterennich", Storage:="_Beznapeceterennich", DbType:="Int")>
    Public Property Beznapeceterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Beznapeceterennich.Equals(value) Then
                Me._Beznapeceterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapeceambulantnich", Storage:="_Beznapeceambulantnich", DbType:="Int")>
    Public Property Beznapeceambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapeceambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Beznapeceambulantnich.Equals(value) Then
                Me._Beznapeceambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Hygienaterennich.Equals(value) Then
                Me._Hygienaterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaambulantnich", Storage:="_Hygienaambulantnich", DbType:="Int")>
    Public Property Hygienaambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Hygienaambulantnich.Equals(value) Then
                Me._Hygienaambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Kontaktspterennich.Equals(value) Then
                Me._Kontaktspterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspambulantnich", Storage:="_Kontaktspambulantnich", DbType:="Int")>
    Public Property Kontaktspambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Kontaktspambulantnich.Equals(value) Then
                Me._Kontaktspambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Vychovneterennich.Equals(value) Then
                Me._Vychovneterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneambulantnich", Storage:="_Vychovneambulantnich", DbType:="Int")>
    Public Property Vychovneambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Vychovneambulantnich.Equals(value) Then
                Me._Vychovneambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Pravazajmyterennich.Equals(value) Then
                Me._Pravazajmyterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyambulantnich", Storage:="_Pravazajmyambulantnich", DbType:="Int")>
    Public Property Pravazajmyambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Pravazajmyambulantnich.Equals(value) Then
                Me._Pravazajmyambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Terapeuticketerennich.Equals(value) Then
                Me._Terapeuticketerennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last mapped column. Adding a column means a new private field, a property whose
    ''' ColumnAttribute Storage names that field, and the same compare-then-assign setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Terapeutickeambulantnich.Equals(value) Then
                Me._Terapeutickeambulantnich = value
            End If
        End Set
    End Property

End Class
