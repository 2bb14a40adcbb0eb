' Represents one row of a query result as a LINQ to SQL result object with twelve columns: ID and
' UKONYID, PRAJM, NAZEV and ADRESA text, four Money amounts, two Bit flags and an Int DATUMVAZNE.
' It shares eleven of those columns with SpPS9BeginPece2014Result, which lacks DATUMVAZNE and adds
' Barva, JEDNOTKA, ZAMEK and an unmapped HODIN, so code moving values between the two must handle
' those differences. The private fields are the Storage targets, so LINQ to SQL fills them without
' calling the setters. Each setter assigns only when the new value differs by Nullable.Equals or
' ordinal String.Equals.
Imports System.Data.Linq.Mapping
Public Class SpPS9BeginPeceResult
    ''' <summary>
    ''' Named in the Storage argument of ID; renaming it without changing that string breaks
    ''' materialization.
    ''' </summary>
    Private _ID As Global.System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _NAZEV As String

    Private _PRUMCENA As Global.System.Nullable(Of Decimal)

    Private _POCETUKONU As Global.System.Nullable(Of Decimal)

    Private _CELKOVACENA As Global.System.Nullable(Of Decimal)

    Private _UKONYID As Global.System.Nullable(Of Integer)

    Private _OBEDOVY As Global.System.Nullable(Of Boolean)

    Private _FAKULTATIVNI As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' Declared as Integer?, matching the Int DbType on DATUMVAZNE, so this class does no date
    ''' conversion on it.
    ''' </summary>
    Private _DATUMVAZNE As Global.System.Nullable(Of Integer)

    Private _MINUT As Global.System.Nullable(Of Decimal)

    Private _ADRESA As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID As Integer?
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer?)
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' An empty string and Nothing count as different here, so "" replaces Nothing and
            ' Nothing replaces "".
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(197)")>
    Public Property NAZEV As String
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
    ''' Money columns are read as Decimal?, and a SQL NULL becomes Nothing rather than 0, so sums
    ''' over PRUMCENA, POCETUKONU, CELKOVACENA or MINUT need a HasValue check or a default.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRUMCENA", DbType:="Money")>
    Public Property PRUMCENA As Decimal?
        Get
            Return Me._PRUMCENA
        End Get
        Set(ByVal value As Decimal?)
            If (Me._PRUMCENA.Equals(value) = False) Then
                Me._PRUMCENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCETUKONU", DbType:="Money")>
    Public Property POCETUKONU As Decimal?
        Get
            Return Me._POCETUKONU
        End Get
        Set(ByVal value As Decimal?)
            If (Me._POCETUKONU.Equals(value) = False) Then
                Me._POCETUKONU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKOVACENA", DbType:="Money")>
    Public Property CELKOVACENA As Decimal?
        Get
            Return Me._CELKOVACENA
        End Get
        Set(ByVal value As Decimal?)
            If (Me._CELKOVACENA.Equals(value) = False) Then
                Me._CELKOVACENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONYID", DbType:="Int")>
    Public Property UKONYID As Integer?
        Get
            Return Me._UKONYID
        End Get
        Set(ByVal value As Integer?)
            If (Me._UKONYID.Equals(value) = False) Then
                Me._UKONYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Boolean?, so a NULL flag arrives as Nothing, which is distinct from False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDOVY", DbType:="Bit")>
    Public Property OBEDOVY As Boolean?
        Get
            Return Me._OBEDOVY
        End Get
        Set(ByVal value As Boolean?)
            If (Me._OBEDOVY.Equals(value) = False) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit")>
    Public Property FAKULTATIVNI As Boolean?
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As Boolean?)
            If (Me._FAKULTATIVNI.Equals(value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' With _DATUMVAZNE = 3 and value = 3, Equals returns True and no assignment happens; with
    ''' value = Nothing, the field becomes Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMVAZNE", DbType:="Int")>
    Public Property DATUMVAZNE As Integer?
        Get
            Return Me._DATUMVAZNE
        End Get
        Set(ByVal value As Integer?)
            If (Me._DATUMVAZNE.Equals(value) = False) Then
                Me._DATUMVAZNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MINUT", DbType:="Money")>
    Public Property MINUT As Decimal?
        Get
            Return Me._MINUT
        End Get
        Set(ByVal value As Decimal?)
            If (Me._MINUT.Equals(value) = False) Then
                Me._MINUT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(40) is only metadata for LINQ to SQL; a longer string set from code is kept whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(40)")>
    Public Property ADRESA As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADRESA, value) = False) Then
                Me._ADRESA = value
            End If
        End Set
    End Property
End Class
