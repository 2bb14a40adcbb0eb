''' <summary>
''' Carries one row of a LINQ to SQL query result with the columns PORADI, OBLAST and POTREBA, plus
''' twelve integer columns M1 to M12, each mapped by a ColumnAttribute on its property. Every
''' attribute names a private Storage field, so LINQ to SQL writes those fields directly while
''' reading rows. The property setters therefore run only when other code assigns values. The class
''' has no table mapping, so it is a plain data holder and nothing assigned to it is tracked as a
''' change.
''' </summary>
Public Class SpPrintKSSResenePotrebySouhrnneResult

    ''' <summary>
    ''' Nullable, so a NULL in the Int column PORADI becomes Nothing; a plain Integer field could
    ''' not hold it.
    ''' </summary>
    Private _PORADI As System.Nullable(Of Integer)

    ''' <summary>
    ''' The field name must match the Storage string in the OBLAST attribute exactly, because LINQ
    ''' to SQL finds the field by that name.
    ''' </summary>
    Private _OBLAST As String

    Private _POTREBA As String

    ''' <summary>
    ''' M1 to M12 follow one pattern: a nullable Int storage field, filled from the result column of
    ''' the same name.
    ''' </summary>
    Private _M1 As System.Nullable(Of Integer)

    Private _M2 As System.Nullable(Of Integer)

    Private _M3 As System.Nullable(Of Integer)

    Private _M4 As System.Nullable(Of Integer)

    Private _M5 As System.Nullable(Of Integer)

    Private _M6 As System.Nullable(Of Integer)

    Private _M7 As System.Nullable(Of Integer)

    Private _M8 As System.Nullable(Of Integer)

    Private _M9 As System.Nullable(Of Integer)

    Private _M10 As System.Nullable(Of Integer)

    Private _M11 As System.Nullable(Of Integer)

    Private _M12 As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL creates each row object through this parameterless constructor before it fills
    ''' the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' SQL Int and .NET Integer share the same 32-bit range, so any stored value fits without
    ''' overflow.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals compares presence and value. Nothing against Nothing gives True and
            ' skips the write, while Nothing against 0 gives False and stores the 0.
            If (Me._PORADI.Equals(value) = false) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(256) describes the database column; the property accepts a string of any length
    ''' without checking.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' Nothing versus an empty string, or "a" versus "A", counts as a change.
            If (String.Equals(Me._OBLAST, value) = false) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = false) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M1", DbType:="Int")>
    Public Property M1() As System.Nullable(Of Integer)
        Get
            Return Me._M1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same comparison as PORADI: assigning the value M1 already holds leaves the field as
            ' it is.
            If (Me._M1.Equals(value) = false) Then
                Me._M1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M2", DbType:="Int")>
    Public Property M2() As System.Nullable(Of Integer)
        Get
            Return Me._M2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M2.Equals(value) = false) Then
                Me._M2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M3", DbType:="Int")>
    Public Property M3() As System.Nullable(Of Integer)
        Get
            Return Me._M3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M3.Equals(value) = false) Then
                Me._M3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M4", DbType:="Int")>
    Public Property M4() As System.Nullable(Of Integer)
        Get
            Return Me._M4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M4.Equals(value) = false) Then
                Me._M4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M5", DbType:="Int")>
    Public Property M5() As System.Nullable(Of Integer)
        Get
            Return Me._M5
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M5.Equals(value) = false) Then
                Me._M5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M6", DbType:="Int")>
    Public Property M6() As System.Nullable(Of Integer)
        Get
            Return Me._M6
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M6.Equals(value) = false) Then
                Me._M6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M7", DbType:="Int")>
    Public Property M7() As System.Nullable(Of Integer)
        Get
            Return Me._M7
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M7.Equals(value) = false) Then
                Me._M7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M8", DbType:="Int")>
    Public Property M8() As System.Nullable(Of Integer)
        Get
            Return Me._M8
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M8.Equals(value) = false) Then
                Me._M8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M9", DbType:="Int")>
    Public Property M9() As System.Nullable(Of Integer)
        Get
            Return Me._M9
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M9.Equals(value) = false) Then
                Me._M9 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M10", DbType:="Int")>
    Public Property M10() As System.Nullable(Of Integer)
        Get
            Return Me._M10
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M10.Equals(value) = false) Then
                Me._M10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M11", DbType:="Int")>
    Public Property M11() As System.Nullable(Of Integer)
        Get
            Return Me._M11
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._M11.Equals(value) = false) Then
                Me._M11 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Adding a further column would need a matching field, property and Storage string, and a
    ''' column of that name in the query result.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_M12", DbType:="Int")>
    Public Property M12() As System.Nullable(Of Integer)
        Get
            Return Me._M12
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' A NULL in M12 stays Nothing rather than being turned into 0.
            If (Me._M12.Equals(value) = false) Then
                Me._M12 = value
            End If
        End Set
    End Property
End Class
