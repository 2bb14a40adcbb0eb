' Holds one result row with ID, PRAJM, a one-character POHLAVI code, OSCIS, a date column, an
' integer VZDELANI and two whole-number decimals. As in the other result classes, ColumnAttribute
' Storage settings let LINQ to SQL fill the fields directly, and each setter compares before
' writing. No attribute here gives a Name, so every column is matched by its upper-case property
' name.
Imports System.Data.Linq.Mapping

Public Class SpMPSV2016_ZamestnanciResult

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Field and property names are in upper case because, without a Name, they double as the
    ''' column names.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' A String, where the other result classes hold MUZ as a Boolean. The setter accepts Nothing
    ''' or a longer string despite the one-character column.
    ''' </summary>
    Private _POHLAVI As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _VZDELANI As System.Nullable(Of Integer)

    ''' <summary>
    ''' Uses Decimal rather than Integer. A Decimal(17,0) column can hold up to seventeen digits,
    ''' beyond the Integer maximum of 2,147,483,647.
    ''' </summary>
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
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Matched to a column named PRAJM; the NVarChar(36) length is not checked by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(1) describes a single-character column; the property still holds a String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(1)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set
            If (String.Equals(Me._POHLAVI, value) = false) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set
            If (Me._NAROZENDNE.Equals(value) = false) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="Int")>
    Public Property VZDELANI() As System.Nullable(Of Integer)
        Get
            Return Me._VZDELANI
        End Get
        Set
            If (Me._VZDELANI.Equals(value) = false) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Scale 0 means the column holds whole numbers only, such as 12 or 4500.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAXE", DbType:="Decimal(17,0)")>
    Public Property PRAXE() As System.Nullable(Of Decimal)
        Get
            Return Me._PRAXE
        End Get
        Set
            ' Decimal equality compares numeric value and ignores scale. With the field holding
            ' 12, assigning 12.0D counts as equal and is skipped, so the stored value keeps its
            ' original scale.
            If (Me._PRAXE.Equals(value) = false) Then
                Me._PRAXE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET_LET", DbType:="Decimal(17,0)")>
    Public Property POCET_LET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET_LET
        End Get
        Set
            ' Same compare-before-write rule as PRAXE. An empty field followed by an assigned 0
            ' stores 0, since zero does not equal Nothing.
            If (Me._POCET_LET.Equals(value) = false) Then
                Me._POCET_LET = value
            End If
        End Set
    End Property
End Class
