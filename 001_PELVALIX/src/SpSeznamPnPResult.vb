' Holds one result row for a client with a district name and an Int district colour, a start date
' and a level. The level appears three ways: Int Stupeň, VarChar(2) STUPEN2 and VarChar(35)
' StupeňSlovy. A VarChar(3) VyjíMka value completes the row. LINQ to SQL fills the fields named by
' Storage. The class keeps the three level forms independent, so changing one through its setter
' leaves the others as they were.
Partial Public Class SpSeznamPnPResult

    Private _ID As System.Nullable(Of Integer)

    Private _Klient As String

    Private _Okrsek As String

    ''' <summary>
    ''' OKRSEK_BARVA is a nullable Int; the class does not convert it to any colour type.
    ''' </summary>
    Private _OKRSEK_BARVA As System.Nullable(Of Integer)

    Private _DatumOd As System.Nullable(Of Date)

    Private _Stupeň As System.Nullable(Of Integer)

    Private _STUPEN2 As String

    Private _StupeňSlovy As String

    Private _VyjíMka As String

    Public Sub New()
        Call MyBase.New()
    End Sub

    ''' <summary>
    ''' ID is nullable, so a NULL key reads as Nothing and callers must test HasValue first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(Value) = False) Then
                Me._ID = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set
            If (String.Equals(Me._Klient, Value) = False) Then
                Me._Klient = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set
            If (String.Equals(Me._Okrsek, Value) = False) Then
                Me._Okrsek = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>
    Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK_BARVA
        End Get
        Set
            If (Me._OKRSEK_BARVA.Equals(Value) = False) Then
                Me._OKRSEK_BARVA = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set
            If (Me._DatumOd.Equals(Value) = False) Then
                Me._DatumOd = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name argument here, so the column is matched by the property name Stupeň, diacritic
    ''' included.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stupeň", DbType:="Int")>
    Public Property Stupeň() As System.Nullable(Of Integer)
        Get
            Return Me._Stupeň
        End Get
        Set
            If (Me._Stupeň.Equals(Value) = False) Then
                Me._Stupeň = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STUPEN2 is VarChar(2) text, so it is not kept in step with the Int Stupeň.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STUPEN2", DbType:="VarChar(2)")>
    Public Property STUPEN2() As String
        Get
            Return Me._STUPEN2
        End Get
        Set
            If (String.Equals(Me._STUPEN2, Value) = False) Then
                Me._STUPEN2 = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' "Stupeň slovy" has a space, so only Name links it to StupeňSlovy.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Stupeň slovy", Storage:="_StupeňSlovy", DbType:="VarChar(35)")>
    Public Property StupeňSlovy() As String
        Get
            Return Me._StupeňSlovy
        End Get
        Set
            If (String.Equals(Me._StupeňSlovy, Value) = False) Then
                Me._StupeňSlovy = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name holds the exact column alias "Vyjímka", which must stay in step with the query's
    ''' output.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Vyjímka", Storage:="_VyjíMka", DbType:="VarChar(3)")>
    Public Property VyjíMka() As String
        Get
            Return Me._VyjíMka
        End Get
        Set
            If (String.Equals(Me._VyjíMka, Value) = False) Then
                Me._VyjíMka = Value
            End If
        End Set
    End Property
End Class
