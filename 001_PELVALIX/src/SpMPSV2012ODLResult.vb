' Holds one row of a wide result set mapped for LINQ to SQL, in which most counts come in pairs
' whose names end in terennich and ambulantnich. Every column is nullable on the .NET side, so a
' SQL NULL arrives as Nothing rather than 0 or False, and callers must test HasValue before
' reading Value. During materialization LINQ to SQL writes each column into the private field
' named by Storage and bypasses the setters, which matter only when code builds or edits a row by
' hand. No member depends on another, so properties can be read or set in any order.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' A plain container with no Table mapping, key or change notification, so rows of this type can be
''' read from queries but cannot be inserted or updated through a Table(Of T).
''' </summary>
Public Class SpMPSV2012ODLResult

    ''' <summary>
    ''' Starts as Nothing and stays Nothing for a row whose ID column is NULL.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nothing here limits the length; the NVarChar(36) on the property describes the column and is
    ''' not checked when code assigns a longer string.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Three states, Nothing, True or False, matching a Bit column that allows NULL.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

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
    ''' LINQ to SQL creates each row object through this parameterless constructor before filling
    ''' its fields, so giving it parameters would stop materialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the member name ID serves as the column name, and renaming the property
    ''' would also change the column it binds to; OSCIS, MUZ and OKPCILOVA below follow the same
    ''' rule.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable equality: Nothing to 5 stores 5, 5 to Nothing stores Nothing, and Nothing
            ' to Nothing is skipped because an empty nullable boxes to Nothing.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name string prajm binds the column, so the property can be renamed as long as the string
    ''' keeps matching the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, so assigning "ABC" over "abc" stores
            ' it; assigning "" over Nothing also stores, because the two are not equal.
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
        Set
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
        Set
            ' Nothing to False stores False and False to False is skipped, so NULL and False stay
            ' distinct.
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to Nullable(Of Date); a NULL birth column arrives as Nothing, not
    ''' Date.MinValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' DateTime equality compares ticks only and ignores Kind, so assigning the same
            ' instant with a different Kind keeps the old value and its Kind.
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
        Set
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Int column matches the 32-bit Integer exactly, so no widening or narrowing takes place
    ''' when the row is filled.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocetdnu", Storage:="_Pocetdnu", DbType:="Int")>
    Public Property Pocetdnu() As System.Nullable(Of Integer)
        Get
            Return Me._Pocetdnu
        End Get
        Set
            If (Me._Pocetdnu.Equals(value) = False) Then
                Me._Pocetdnu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each Int count below follows one pattern: Name binds the column, Storage names the backing
    ''' field, and the nullable type keeps NULL separate from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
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
        Set
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (Me._Navstevterennich.Equals(value) = False) Then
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
            If (Me._Navstevambulantnich.Equals(value) = False) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the counts around it, mastravu has no terennich/ambulantnich pair and maps to a
    ''' single column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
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
        Set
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
        Set
            If (Me._Beznapeceambulantnich.Equals(value) = False) Then
                Me._Beznapeceambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygienaterennich", Storage:="_Hygienaterennich", DbType:="Int")>
    Public Property Hygienaterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hygienaterennich
        End Get
        Set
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
        Set
            If (Me._Hygienaambulantnich.Equals(value) = False) Then
                Me._Hygienaambulantnich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column is spelled kontaktspterennich in lowercase, while the 2013 shapes map kontaktSP;
    ''' each Name must match the column of its own query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktspterennich", Storage:="_Kontaktspterennich", DbType:="Int")>
    Public Property Kontaktspterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Kontaktspterennich
        End Get
        Set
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
        Set
            If (Me._Kontaktspambulantnich.Equals(value) = False) Then
                Me._Kontaktspambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovneterennich", Storage:="_Vychovneterennich", DbType:="Int")>
    Public Property Vychovneterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovneterennich
        End Get
        Set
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
        Set
            If (Me._Vychovneambulantnich.Equals(value) = False) Then
                Me._Vychovneambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmyterennich", Storage:="_Pravazajmyterennich", DbType:="Int")>
    Public Property Pravazajmyterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmyterennich
        End Get
        Set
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
        Set
            If (Me._Pravazajmyambulantnich.Equals(value) = False) Then
                Me._Pravazajmyambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticketerennich", Storage:="_Terapeuticketerennich", DbType:="Int")>
    Public Property Terapeuticketerennich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticketerennich
        End Get
        Set
            If (Me._Terapeuticketerennich.Equals(value) = False) Then
                Me._Terapeuticketerennich = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' To add a column, declare a nullable field and a property whose Storage string names that
    ''' field exactly; a misspelled Storage makes LINQ to SQL fail when it builds the mapping for
    ''' this type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeutickeambulantnich", Storage:="_Terapeutickeambulantnich", DbType:="Int")>
    Public Property Terapeutickeambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeutickeambulantnich
        End Get
        Set
            ' Same guarded assignment as the other counts: equal values, including two Nothing
            ' values, are left as they are.
            If (Me._Terapeutickeambulantnich.Equals(value) = False) Then
                Me._Terapeutickeambulantnich = value
            End If
        End Set
    End Property
End Class
