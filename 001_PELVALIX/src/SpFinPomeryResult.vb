' Holds one row of a query result with an integer identifier, three Bit flags, one text column and
' seven money columns. Each property's ColumnAttribute maps it by member name to a column and
' gives its private field as Storage, and LINQ to SQL fills that field directly. Every field is
' nullable, so any NULL arrives as Nothing, and no property computes or validates another.
Imports System.Data.Linq.Mapping
Public Class SpFinPomeryResult
        ''' <summary>
        ''' No IsPrimaryKey is set on this column, so nothing here treats ID as a key or requires it
        ''' to be unique.
        ''' </summary>
        Private _ID As System.Nullable(Of Integer)

        ''' <summary>
        ''' Bit columns map to Nullable(Of Boolean), which has three states: True, False and
        ''' Nothing. In If PLATNE Then, Visual Basic treats Nothing as False, so code that must tell
        ''' NULL from False needs HasValue.
        ''' </summary>
        Private _PLATNE As System.Nullable(Of Boolean)

        ''' <summary>
        ''' NVarChar(40) limits only the values that come from the database.
        ''' </summary>
        Private _CJEDNACI As String

        Private _NEZADAVAT As System.Nullable(Of Boolean)

        Private _CLENSPB As System.Nullable(Of Boolean)

        Private _KLIENTPLUS As System.Nullable(Of Decimal)

        Private _KLIENTMINUS As System.Nullable(Of Decimal)

        Private _KLIENTROVNASE As System.Nullable(Of Decimal)

        Private _PARTNERPLUS As System.Nullable(Of Decimal)

        Private _PARTNERMINUS As System.Nullable(Of Decimal)

        Private _PARTNERROVNASE As System.Nullable(Of Decimal)

        ''' <summary>
        ''' Taken as stored. No code here adds the six client and partner money fields into it.
        ''' </summary>
        Private _CELKEM As System.Nullable(Of Decimal)

        Public Sub New()
            MyBase.New
        End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID.Equals(value) = false)) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLATNE", DbType:="Bit")>  _
    Public Property PLATNE() As System.Nullable(Of Boolean)
        Get
            Return Me._PLATNE
        End Get
        Set
            ' Nullable Equals treats False and Nothing as different, so assigning False over
            ' Nothing is written.
            If ((Me._PLATNE.Equals(value) = false)) Then
                Me._PLATNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>  _
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set
            If ((String.Equals(Me._CJEDNACI, value) = false)) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEZADAVAT", DbType:="Bit")>  _
    Public Property NEZADAVAT() As System.Nullable(Of Boolean)
        Get
            Return Me._NEZADAVAT
        End Get
        Set
            If ((Me._NEZADAVAT.Equals(value) = false)) Then
                Me._NEZADAVAT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLENSPB", DbType:="Bit")>  _
    Public Property CLENSPB() As System.Nullable(Of Boolean)
        Get
            Return Me._CLENSPB
        End Get
        Set
            If ((Me._CLENSPB.Equals(value) = false)) Then
                Me._CLENSPB = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money values are Decimal with up to four decimal places. Nothing here rejects negative
    ''' values, whatever the property name suggests.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTPLUS", DbType:="Money")>  _
    Public Property KLIENTPLUS() As System.Nullable(Of Decimal)
        Get
            Return Me._KLIENTPLUS
        End Get
        Set
            If ((Me._KLIENTPLUS.Equals(value) = false)) Then
                Me._KLIENTPLUS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTMINUS", DbType:="Money")>  _
    Public Property KLIENTMINUS() As System.Nullable(Of Decimal)
        Get
            Return Me._KLIENTMINUS
        End Get
        Set
            If ((Me._KLIENTMINUS.Equals(value) = false)) Then
                Me._KLIENTMINUS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENTROVNASE", DbType:="Money")>  _
    Public Property KLIENTROVNASE() As System.Nullable(Of Decimal)
        Get
            Return Me._KLIENTROVNASE
        End Get
        Set
            If ((Me._KLIENTROVNASE.Equals(value) = false)) Then
                Me._KLIENTROVNASE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARTNERPLUS", DbType:="Money")>  _
    Public Property PARTNERPLUS() As System.Nullable(Of Decimal)
        Get
            Return Me._PARTNERPLUS
        End Get
        Set
            If ((Me._PARTNERPLUS.Equals(value) = false)) Then
                Me._PARTNERPLUS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARTNERMINUS", DbType:="Money")>  _
    Public Property PARTNERMINUS() As System.Nullable(Of Decimal)
        Get
            Return Me._PARTNERMINUS
        End Get
        Set
            If ((Me._PARTNERMINUS.Equals(value) = false)) Then
                Me._PARTNERMINUS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARTNERROVNASE", DbType:="Money")>  _
    Public Property PARTNERROVNASE() As System.Nullable(Of Decimal)
        Get
            Return Me._PARTNERROVNASE
        End Get
        Set
            If ((Me._PARTNERROVNASE.Equals(value) = false)) Then
                Me._PARTNERROVNASE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Because Decimal equality ignores scale, assigning 10.00 over 10 leaves 10 in place.
            If ((Me._CELKEM.Equals(value) = false)) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

End Class
