''' <summary>
''' Carries a short LINQ to SQL result row: the leading columns shared with the other row classes,
''' minus pocetdnu, plus only the terennich hours and visits columns. Each column is bound to a
''' private field through Storage, so LINQ to SQL fills fields directly and skips the setters. A
''' setter writes only when the new value differs from the stored one. Every field except _Prajm is
''' Nullable, so NULL columns become Nothing instead of 0, False or a default date.
''' </summary>
Public Class SpMPSV2012OAResult

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' As a reference type, a String holds NULL as Nothing without a Nullable wrapper.
    ''' </summary>
    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Only the terennich columns appear here; there are no ambulantnich hours or visits fields.
    ''' </summary>
    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL requires this parameterless constructor; every field begins as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The column binds by the property name ID because no Name is given; OSCIS, MUZ and OKPCILOVA
    ''' do likewise.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals: Nothing versus Nothing is equal and skipped; Nothing versus 0
            ' differs and assigns 0.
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
            ' The ordinal, Nothing-tolerant comparison makes a case-only change a real write.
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
            ' Setting False over Nothing assigns, because Nothing and False are not equal.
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
            ' The time part takes part in the comparison; the same day at another time is stored.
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
    ''' Name hodinterennich matches the column of the same spelling in SpMPSV2011ODLResult and
    ''' SpMPSV2012Result.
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

End Class
