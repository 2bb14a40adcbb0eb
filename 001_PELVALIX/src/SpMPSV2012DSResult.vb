''' <summary>
''' Carries one LINQ to SQL result row with the same columns as SpMPSV2012CDSResult plus one more,
''' beznapece, placed between hodinambulantnich and hygiena. Each column is bound through Storage to
''' a private field, so filling a row sets fields directly and bypasses the setters. A setter
''' assigns only when the new value differs from the stored one, using Nullable Equals for the
''' Nullable fields and the shared String.Equals for _Prajm. Every field except _Prajm is Nullable,
''' so a NULL column becomes Nothing.
''' </summary>
Public Class SpMPSV2012DSResult

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' This is a String rather than a Nullable; Nothing stands for a NULL prajm.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nothing, True and False are three distinct states; Value throws when HasValue is False.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' This is the only hours column in this row, with no terennich counterpart.
    ''' </summary>
    Private _Hodinambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' _Beznapece is the field that distinguishes this class from SpMPSV2012CDSResult; the
    ''' remaining count fields match that class one for one.
    ''' </summary>
    Private _Beznapece As System.Nullable(Of Integer)

    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' A parameterless public constructor is required for LINQ to SQL to create instances; fields
    ''' start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' With no Name, the column binds by the property name ID, as do OSCIS, MUZ and OKPCILOVA.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals counts Nothing and Nothing as equal, so no write happens; Nothing
            ' versus 0 differs, so 0 is stored.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) informs LINQ to SQL about the column; the setter accepts any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals tolerates Nothing and compares ordinally, so a case-only
            ' difference is stored.
            If Not String.Equals(Me._Prajm, value) Then
                Me._Prajm = value
            End If
        End Set
    End Property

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
            If Not Me._MUZ.Equals(value) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' The comparison includes time of day; the same date at another hour is a change.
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

    ''' <summary>
    ''' Name beznapece maps this single column; note it is unsuffixed, unlike the beznapeceterennich
    ''' and beznapeceambulantnich pair in SpMPSV2011ODLResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="beznapece", Storage:="_Beznapece", DbType:="Int")>
    Public Property Beznapece() As System.Nullable(Of Integer)
        Get
            Return Me._Beznapece
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Beznapece.Equals(value) Then
                Me._Beznapece = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hygiena", Storage:="_Hygiena", DbType:="Int")>
    Public Property Hygiena() As System.Nullable(Of Integer)
        Get
            Return Me._Hygiena
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Hygiena.Equals(value) Then
                Me._Hygiena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name preserves the mixed case kontaktSP from the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontaktSP", Storage:="_KontaktSP", DbType:="Int")>
    Public Property KontaktSP() As System.Nullable(Of Integer)
        Get
            Return Me._KontaktSP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._KontaktSP.Equals(value) Then
                Me._KontaktSP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vychovne", Storage:="_Vychovne", DbType:="Int")>
    Public Property Vychovne() As System.Nullable(Of Integer)
        Get
            Return Me._Vychovne
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Vychovne.Equals(value) Then
                Me._Vychovne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pravazajmy", Storage:="_Pravazajmy", DbType:="Int")>
    Public Property Pravazajmy() As System.Nullable(Of Integer)
        Get
            Return Me._Pravazajmy
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Pravazajmy.Equals(value) Then
                Me._Pravazajmy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="terapeuticke", Storage:="_Terapeuticke", DbType:="Int")>
    Public Property Terapeuticke() As System.Nullable(Of Integer)
        Get
            Return Me._Terapeuticke
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Terapeuticke.Equals(value) Then
                Me._Terapeuticke = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared last, but binding is by column name, so its position does not matter.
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

End Class
