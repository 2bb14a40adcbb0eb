' Holds one result row of sixteen columns read through LINQ to SQL. These are an Int ID, three
' TinyInt columns (PraxeOd, PraxeDo, Stupeň) and twelve Money columns, one per property TříDa1
' through TříDa12. ColumnAttribute binds each property to a private Nullable field through
' Storage, and LINQ to SQL writes those fields directly when building rows. Each setter compares
' with Nullable.Equals and assigns only on a change. There is no collection or indexer over the
' twelve numbered columns, so each is reached only by its own property.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisPlatyPracovnikuResult

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The three Byte fields mirror TinyInt columns, so each holds 0 to 255 or Nothing.
    ''' </summary>
    Private _PraxeOd As System.Nullable(Of Byte)

    Private _PraxeDo As System.Nullable(Of Byte)

    Private _Stupeň As System.Nullable(Of Byte)

    Private _TříDa1 As System.Nullable(Of Decimal)

    Private _TříDa2 As System.Nullable(Of Decimal)

    Private _TříDa3 As System.Nullable(Of Decimal)

    Private _TříDa4 As System.Nullable(Of Decimal)

    Private _TříDa5 As System.Nullable(Of Decimal)

    Private _TříDa6 As System.Nullable(Of Decimal)

    Private _TříDa7 As System.Nullable(Of Decimal)

    Private _TříDa8 As System.Nullable(Of Decimal)

    Private _TříDa9 As System.Nullable(Of Decimal)

    Private _TříDa10 As System.Nullable(Of Decimal)

    Private _TříDa11 As System.Nullable(Of Decimal)

    Private _TříDa12 As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PraxeOd and PraxeDo are separate values with no ordering check. A row with 10 as the lower
    ''' column and 5 as the upper one is stored as read, and any lookup that tests a value against
    ''' this pair must allow for either bound being Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Praxe od", Storage:="_PraxeOd", DbType:="TinyInt")>
    Public Property PraxeOd() As System.Nullable(Of Byte)
        Get
            Return Me._PraxeOd
        End Get
        Set
            If (Me._PraxeOd.Equals(value) = False) Then
                Me._PraxeOd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Praxe do", Storage:="_PraxeDo", DbType:="TinyInt")>
    Public Property PraxeDo() As System.Nullable(Of Byte)
        Get
            Return Me._PraxeDo
        End Get
        Set
            If (Me._PraxeDo.Equals(value) = False) Then
                Me._PraxeDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stupeň has no Name, so the result column must be called Stupeň; the ň is part of both names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stupeň", DbType:="TinyInt")>
    Public Property Stupeň() As System.Nullable(Of Byte)
        Get
            Return Me._Stupeň
        End Get
        Set
            If (Me._Stupeň.Equals(value) = False) Then
                Me._Stupeň = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TříDa1 through TříDa12 each map one Money column whose name contains a space, such as Třída
    ''' 1. Selecting one by a number such as 3 means writing TříDa3 explicitly, for example in a
    ''' Select Case. Adding a thirteenth column needs its own field, property and attribute, with
    ''' Storage matching the field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 1", Storage:="_TříDa1", DbType:="Money")>
    Public Property TříDa1() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa1
        End Get
        Set
            ' Decimal equality is numeric: 12000.0000 and 12000 compare equal, so reassigning one
            ' over the other is skipped and the stored scale is kept.
            If (Me._TříDa1.Equals(value) = False) Then
                Me._TříDa1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 2", Storage:="_TříDa2", DbType:="Money")>
    Public Property TříDa2() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa2
        End Get
        Set
            If (Me._TříDa2.Equals(value) = False) Then
                Me._TříDa2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 3", Storage:="_TříDa3", DbType:="Money")>
    Public Property TříDa3() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa3
        End Get
        Set
            If (Me._TříDa3.Equals(value) = False) Then
                Me._TříDa3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money reads into Decimal with four decimal places. Its range, about plus or minus 922
    ''' trillion, lies well inside what Decimal can hold, so no value is lost on reading.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 4", Storage:="_TříDa4", DbType:="Money")>
    Public Property TříDa4() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa4
        End Get
        Set
            If (Me._TříDa4.Equals(value) = False) Then
                Me._TříDa4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 5", Storage:="_TříDa5", DbType:="Money")>
    Public Property TříDa5() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa5
        End Get
        Set
            If (Me._TříDa5.Equals(value) = False) Then
                Me._TříDa5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 6", Storage:="_TříDa6", DbType:="Money")>
    Public Property TříDa6() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa6
        End Get
        Set
            If (Me._TříDa6.Equals(value) = False) Then
                Me._TříDa6 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like the others, the Třída 7 column may be NULL independently. A row can have values in some
    ''' numbered columns and Nothing in the rest.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 7", Storage:="_TříDa7", DbType:="Money")>
    Public Property TříDa7() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa7
        End Get
        Set
            If (Me._TříDa7.Equals(value) = False) Then
                Me._TříDa7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 8", Storage:="_TříDa8", DbType:="Money")>
    Public Property TříDa8() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa8
        End Get
        Set
            If (Me._TříDa8.Equals(value) = False) Then
                Me._TříDa8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 9", Storage:="_TříDa9", DbType:="Money")>
    Public Property TříDa9() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa9
        End Get
        Set
            If (Me._TříDa9.Equals(value) = False) Then
                Me._TříDa9 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' From TříDa10 on, the Name strings have two digits (Třída 10), while the field and property
    ''' names simply append the number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 10", Storage:="_TříDa10", DbType:="Money")>
    Public Property TříDa10() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa10
        End Get
        Set
            If (Me._TříDa10.Equals(value) = False) Then
                Me._TříDa10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 11", Storage:="_TříDa11", DbType:="Money")>
    Public Property TříDa11() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa11
        End Get
        Set
            If (Me._TříDa11.Equals(value) = False) Then
                Me._TříDa11 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TříDa12 is the last numbered column. Code that walks the columns from 1 to 12 has to name
    ''' each property itself, because nothing here enumerates them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Třída 12", Storage:="_TříDa12", DbType:="Money")>
    Public Property TříDa12() As System.Nullable(Of Decimal)
        Get
            Return Me._TříDa12
        End Get
        Set
            ' Assignment stores the value only if it differs from the stored Decimal or Nothing; 0
            ' over Nothing counts as a change.
            If (Me._TříDa12.Equals(value) = False) Then
                Me._TříDa12 = value
            End If
        End Set
    End Property
End Class
