''' <summary>
''' Carries one LINQ to SQL result row with the shared leading columns (without pocetdnu), the
''' terennich and ambulantnich hours and visits pairs, mastravu, and three further single columns:
''' pranizehleni, velkynakup and mapecizdarma. Columns are bound to private fields through Storage,
''' so filling a row writes the fields without going through the setters. A setter assigns only when
''' the new value differs from the stored one. Every field except _Prajm is Nullable, so a NULL
''' column becomes Nothing.
''' </summary>
Public Class SpMPSV2012Result

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' A String needs no Nullable wrapper; Nothing represents a NULL prajm.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' Three states: True, False, and Nothing for NULL; check HasValue before reading Value.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Hours and visits each come as a terennich and ambulantnich pair, as in SpMPSV2011ODLResult.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    ''' <summary>
    ''' _Pranizehleni, _Velkynakup and _Mapecizdarma appear in no other row class here.
    ''' </summary>
    Private _Pranizehleni As System.Nullable(Of Integer)

    Private _Velkynakup As System.Nullable(Of Integer)

    Private _Mapecizdarma As System.Nullable(Of Integer)

    ''' <summary>
    ''' The public parameterless constructor lets LINQ to SQL create rows; fields start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' ID has no Name, so it binds by property name, as do OSCIS, MUZ and OKPCILOVA.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals: 3 over 3 or Nothing over Nothing skips the write; Nothing over 0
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
            ' Shared String.Equals handles Nothing on both sides and compares ordinally, so case
            ' changes count.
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
            ' Equality includes time of day; the same date at a different hour is stored.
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
    ''' Each suffixed column keeps its own Name and Storage, so editing one of a pair must leave the
    ''' other's Storage untouched.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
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
    ''' Like every count column here, this maps Int to Nullable Integer; a NULL arrives as Nothing,
    ''' not 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pranizehleni", Storage:="_Pranizehleni", DbType:="Int")>
    Public Property Pranizehleni() As System.Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Pranizehleni.Equals(value) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="velkynakup", Storage:="_Velkynakup", DbType:="Int")>
    Public Property Velkynakup() As System.Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Velkynakup.Equals(value) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last mapped column. A new column needs its own private field, a ColumnAttribute whose
    ''' Storage names that field, and the same compare-then-assign setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mapecizdarma", Storage:="_Mapecizdarma", DbType:="Int")>
    Public Property Mapecizdarma() As System.Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._Mapecizdarma.Equals(value) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property

End Class
