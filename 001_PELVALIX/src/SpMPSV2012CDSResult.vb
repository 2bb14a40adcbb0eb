''' <summary>
''' Carries one LINQ to SQL result row with the same leading columns as SpMPSV2011ODLResult (ID,
''' prajm, OSCIS, MUZ, narozendne, OKPCILOVA, pocetdnu), followed by single count columns that are
''' not split into terennich and ambulantnich pairs. Columns are bound to private fields through
''' Storage, so filling a row writes the fields without calling the setters. A setter stores a value
''' only when it differs from the current one. Every field except _Prajm is Nullable, so NULL
''' columns come back as Nothing.
''' </summary>
Public Class SpMPSV2012CDSResult

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' A String needs no Nullable wrapper: a NULL prajm arrives as a Nothing reference.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' The three-state Boolean distinguishes NULL from False; read HasValue before Value.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Pocetdnu As System.Nullable(Of Integer)

    ''' <summary>
    ''' _Hodinambulantnich is the only hours field here; there is no _Hodinterennich as in
    ''' SpMPSV2011ODLResult.
    ''' </summary>
    Private _Hodinambulantnich As System.Nullable(Of Integer)

    ''' <summary>
    ''' _Hygiena through _Terapeuticke are single columns, each replacing what SpMPSV2011ODLResult
    ''' holds as two suffixed columns.
    ''' </summary>
    Private _Hygiena As System.Nullable(Of Integer)

    Private _KontaktSP As System.Nullable(Of Integer)

    Private _Vychovne As System.Nullable(Of Integer)

    Private _Pravazajmy As System.Nullable(Of Integer)

    Private _Terapeuticke As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' The public parameterless constructor lets LINQ to SQL create rows; all fields start as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the column binds by the property name ID; OSCIS, MUZ and OKPCILOVA work
    ''' the same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing over Nothing and 7 over 7 skip the write; Nothing over 0, or 0 over Nothing,
            ' assigns.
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
        Set(ByVal value As String)
            ' Ordinal, Nothing-tolerant comparison: a case-only difference counts as a change.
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
            ' Equality includes the time part, so the same day at a different time is stored as
            ' new.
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
    ''' The Name keeps the column's mixed-case spelling kontaktSP, while the property starts with a
    ''' capital K.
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
    ''' Mastravu is declared last here rather than among the count columns. LINQ to SQL binds by
    ''' column name, so the order of declaration does not affect mapping.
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
