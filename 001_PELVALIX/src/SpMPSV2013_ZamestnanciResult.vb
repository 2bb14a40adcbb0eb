''' <summary>
''' A LINQ to SQL row shape with identity columns plus POHLAVI, NAROZENDNE, VZDELANI, PRAXE and
''' POCET_LET. No mapping gives a Name, so every property name doubles as its column name, and
''' renaming one silently changes what it binds to. Values go into the Storage fields during
''' materialization, and all are nullable, so NULL reads as Nothing.
''' </summary>
Public Class SpMPSV2013_ZamestnanciResult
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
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
    ''' VarChar(1) describes a one-character column, but the String property itself accepts any
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(1)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Equality ignores DateTime.Kind, so an equal instant with another Kind does not
            ' replace the stored value.
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="Int")>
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
    ''' Decimal(17,0) has scale zero, so values read from the column are whole numbers of up to 17
    ''' digits, which fit in Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAXE", DbType:="Decimal(17,0)")>
    Public Property PRAXE() As System.Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale, so assigning 1.00 over 1.0 is skipped and the old
            ' representation stays.
            If (Me._PRAXE.Equals(value) = False) Then
                Me._PRAXE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same scale-zero decimal mapping as PRAXE; NULL arrives as Nothing rather than 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_LET", DbType:="Decimal(17,0)")>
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
