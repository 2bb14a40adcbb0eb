' Represents one dated row of a query result as a LINQ to SQL result object, carrying DATUM, a
' POCET quantity, a CENAUKONU amount, NAZEV, BARVA and UKONY_ID. Storage on each ColumnAttribute
' points at the private field, so materialization bypasses the setters. The setters only skip
' assignments that would leave the value unchanged.
Imports System.Data.Linq.Mapping
Public Class SpPS9BeginPece80HodinPeceResult
    Private _DATUM As Global.System.Nullable(Of Date)

    Private _POCET As Global.System.Nullable(Of Decimal)

    Private _CENAUKONU As Global.System.Nullable(Of Decimal)

    Private _NAZEV As String

    Private _BARVA As Global.System.Nullable(Of Integer)

    Private _UKONY_ID As Global.System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM As Date?
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As Date?)
            ' Nothing equals Nothing here, while two dates on the same day with different times
            ' are unequal, so such a value is stored.
            If (Me._DATUM.Equals(value) = False) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney, unlike the Money columns, holds only about ±214,748.3647 in SQL Server, so a
    ''' larger POCET cannot come from this column even though Decimal holds it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="SmallMoney")>
    Public Property POCET As Decimal?
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As Decimal?)
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>
    Public Property CENAUKONU As Decimal?
        Get
            Return Me._CENAUKONU
        End Get
        Set(ByVal value As Decimal?)
            If (Me._CENAUKONU.Equals(value) = False) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(150) here is shorter than the VarChar(197) NAZEV in the other result classes, and
    ''' the setter enforces neither length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARVA", DbType:="Int")>
    Public Property BARVA As Integer?
        Get
            Return Me._BARVA
        End Get
        Set(ByVal value As Integer?)
            If (Me._BARVA.Equals(value) = False) Then
                Me._BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Spelled with an underscore, whereas SpPS9BeginPeceResult uses UKONYID; with no Name argument
    ''' the member name is the column name, so it must match the returned column exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONY_ID", DbType:="Int")>
    Public Property UKONY_ID As Integer?
        Get
            Return Me._UKONY_ID
        End Get
        Set(ByVal value As Integer?)
            If (Me._UKONY_ID.Equals(value) = False) Then
                Me._UKONY_ID = value
            End If
        End Set
    End Property
End Class
