' Holds one result row of ten columns that mix a date, six strings, two Money amounts and an Int,
' each mapped by LINQ to SQL to a private storage field that it fills directly when the row is
' read. Every setter compares before assigning, using String.Equals for text and the Nullable
' Equals method for the value-type columns.
Partial Public Class SpKartaZboziResult

    Private _DATUM As System.Nullable(Of Date)

    Private _DOKLAD As String

    Private _OPERACE As String

    Private _BLBOST As String

    Private _JEDNOTKA As String

    Private _POCET As System.Nullable(Of Decimal)

    Private _CENA As System.Nullable(Of Decimal)

    Private _CISLO As System.Nullable(Of Integer)

    Private _POPIS As String

    Private _PROTISTRANA As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' SmallDateTime is stored to the minute and has a narrower range than DateTime, so values
    ''' loaded into this property carry no seconds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="SmallDateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = False) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOKLAD", DbType:="VarChar(10)")>
    Public Property DOKLAD() As String
        Get
            Return Me._DOKLAD
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DOKLAD, value) = False) Then
                Me._DOKLAD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERACE", DbType:="VarChar(13)")>
    Public Property OPERACE() As String
        Get
            Return Me._OPERACE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPERACE, value) = False) Then
                Me._OPERACE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A one-character VarChar; an empty string and Nothing are different values to String.Equals,
    ''' so switching between them does assign.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BLBOST", DbType:="VarChar(1)")>
    Public Property BLBOST() As String
        Get
            Return Me._BLBOST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BLBOST, value) = False) Then
                Me._BLBOST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="VarChar(5)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA, value) = False) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to Decimal with four decimal places, so a value such as 2.5 arrives exactly
    ''' rather than as a binary floating-point approximation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale: with the field holding 2.5, setting 2.50 compares
            ' equal and skips the write, so the stored value keeps scale 1.
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also Money; CENA and POCET are separate columns, and this class never multiplies them or
    ''' combines them in any other way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENA.Equals(value) = False) Then
                Me._CENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NULL column gives HasValue False, and reading Value then throws InvalidOperationException,
    ''' so test HasValue first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLO", DbType:="Int")>
    Public Property CISLO() As System.Nullable(Of Integer)
        Get
            Return Me._CISLO
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CISLO.Equals(value) = False) Then
                Me._CISLO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(80)")>
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POPIS, value) = False) Then
                Me._POPIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), the same width as the PRAJM and Prajm columns in the other result classes
    ''' here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROTISTRANA", DbType:="NVarChar(36)")>
    Public Property PROTISTRANA() As String
        Get
            Return Me._PROTISTRANA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PROTISTRANA, value) = False) Then
                Me._PROTISTRANA = value
            End If
        End Set
    End Property
End Class
