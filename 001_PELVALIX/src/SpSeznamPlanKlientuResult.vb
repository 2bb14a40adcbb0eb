''' <summary>
''' A LINQ to SQL row class mapped through ColumnAttribute. It holds a nullable ID, the PRAJM and
''' ADRESA strings, and seven numbered groups of fields: a one-character DEN code, a PRACOVNIK
''' string and a nullable POCET count. When rows are materialized, the mapper writes the private
''' storage fields named in each attribute. The unmapped DEN_TEXT1 to DEN_TEXT7 properties pass
''' their matching DENn code through the private DenText function and return a display string.
''' Mapped setters assign only when the new value differs, and they raise no change notifications.
''' </summary>
Public Class SpSeznamPlanKlientuResult
    ''' <summary>
    ''' Nullable so that a NULL in the Int column can be held as Nothing instead of forcing a
    ''' default of 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _ADRESA As String

    ''' <summary>
    ''' _DEN1 to _DEN7 hold single-character codes (VarChar(1) per their attributes), read raw
    ''' through DENn and translated through DEN_TEXTn.
    ''' </summary>
    Private _DEN1 As String

    Private _DEN2 As String

    Private _DEN3 As String

    Private _DEN4 As String

    Private _DEN5 As String

    Private _DEN6 As String

    Private _DEN7 As String

    ''' <summary>
    ''' _PRACOVNIK1 to _PRACOVNIK7 are seven parallel string fields, numbered 1 to 7 like the DEN
    ''' and POCET fields, with no cross-checks between them.
    ''' </summary>
    Private _PRACOVNIK1 As String

    Private _PRACOVNIK2 As String

    Private _PRACOVNIK3 As String

    Private _PRACOVNIK4 As String

    Private _PRACOVNIK5 As String

    Private _PRACOVNIK6 As String

    Private _PRACOVNIK7 As String

    ''' <summary>
    ''' _POCET1 to _POCET7 are nullable, so a missing count stays Nothing rather than reading as
    ''' zero.
    ''' </summary>
    Private _POCET1 As System.Nullable(Of Integer)

    Private _POCET2 As System.Nullable(Of Integer)

    Private _POCET3 As System.Nullable(Of Integer)

    Private _POCET4 As System.Nullable(Of Integer)

    Private _POCET5 As System.Nullable(Of Integer)

    Private _POCET6 As System.Nullable(Of Integer)

    Private _POCET7 As System.Nullable(Of Integer)

    ''' <summary>
    ''' Has no ColumnAttribute, so the mapper never fills it; the value is computed on each read
    ''' from DEN1. The empty setter lets binding code assign without error, but the assigned value
    ''' is discarded. For example, DEN1 = "G" reads as "Splněno", DEN1 = "Q" reads as "Q", and DEN1
    ''' = Nothing reads as Nothing.
    ''' </summary>
    Public Property DEN_TEXT1() As String
        Get
            Return DenText(DEN1)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Same computed pattern as DEN_TEXT1, driven by DEN2; any value written to it is ignored.
    ''' </summary>
    Public Property DEN_TEXT2() As String
        Get
            Return DenText(DEN2)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Computed from DEN3; changing DEN3 changes this value on the next read, since nothing is
    ''' cached.
    ''' </summary>
    Public Property DEN_TEXT3() As String
        Get
            Return DenText(DEN3)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Computed from DEN4; the setter does nothing.
    ''' </summary>
    Public Property DEN_TEXT4() As String
        Get
            Return DenText(DEN4)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Computed from DEN5; the setter does nothing.
    ''' </summary>
    Public Property DEN_TEXT5() As String
        Get
            Return DenText(DEN5)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Computed from DEN6; the setter does nothing.
    ''' </summary>
    Public Property DEN_TEXT6() As String
        Get
            Return DenText(DEN6)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Computed from DEN7; the setter does nothing, matching the other six.
    ''' </summary>
    Public Property DEN_TEXT7() As String
        Get
            Return DenText(DEN7)
        End Get
        Set(ByVal value As System.String)
        End Set
    End Property

    ''' <summary>
    ''' Declared without an As clause, so its return type is Object and each DEN_TEXTn getter
    ''' converts the result back to String. Three known codes map to fixed labels, and any other
    ''' input is returned as given, so callers always get either a label or the original code.
    ''' </summary>
    Private Function DenText(ByVal value As String)
        ' Matching is on the whole string and, under the default binary comparison,
        ' case-sensitive: "g", or "G" with a trailing space, will not match and falls through to
        ' Case Else.
        Select Case value
            Case "G"
                Return "Splněno"
            Case "Y"
                Return "Zaplánován"
            Case "R"
                Return "Nezaplánován"
            Case Else
                ' Unknown codes, an empty string and Nothing all pass through unchanged, so the
                ' display shows the raw code instead of failing.
                Return value
        End Select
    End Function

    ''' <summary>
    ''' A public parameterless constructor lets the mapper create an instance before filling its
    ''' storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Because Storage names the private field, the mapper writes _ID directly when loading a row
    ''' and bypasses this setter; the setter runs only for assignments made in code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing versus 5 as unequal.
            ' The guard only skips a redundant assignment and has no other effect.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) describes the column; the setter does not enforce that length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing and
            ' compares ordinally, so changing "a" to "A" does assign.
            If Not String.Equals(Me._PRAJM, value) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(91) is not checked here; longer text is held in memory as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(91)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ADRESA, value) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The raw code that DEN_TEXT1 translates; assigning it is the only way to change what
    ''' DEN_TEXT1 returns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN1", DbType:="VarChar(1)")>
    Public Property DEN1() As String
        Get
            Return Me._DEN1
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN1, value) Then
                Me._DEN1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw code behind DEN_TEXT2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN2", DbType:="VarChar(1)")>
    Public Property DEN2() As String
        Get
            Return Me._DEN2
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN2, value) Then
                Me._DEN2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw code behind DEN_TEXT3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN3", DbType:="VarChar(1)")>
    Public Property DEN3() As String
        Get
            Return Me._DEN3
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN3, value) Then
                Me._DEN3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw code behind DEN_TEXT4.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN4", DbType:="VarChar(1)")>
    Public Property DEN4() As String
        Get
            Return Me._DEN4
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN4, value) Then
                Me._DEN4 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw code behind DEN_TEXT5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN5", DbType:="VarChar(1)")>
    Public Property DEN5() As String
        Get
            Return Me._DEN5
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN5, value) Then
                Me._DEN5 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw code behind DEN_TEXT6.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN6", DbType:="VarChar(1)")>
    Public Property DEN6() As String
        Get
            Return Me._DEN6
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN6, value) Then
                Me._DEN6 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raw code behind DEN_TEXT7.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEN7", DbType:="VarChar(1)")>
    Public Property DEN7() As String
        Get
            Return Me._DEN7
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DEN7, value) Then
                Me._DEN7 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(20) per the attribute; the property neither trims nor checks the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK1", DbType:="VarChar(20)")>
    Public Property PRACOVNIK1() As String
        Get
            Return Me._PRACOVNIK1
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK1, value) Then
                Me._PRACOVNIK1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second of the seven parallel string fields; same guard semantics as PRACOVNIK1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK2", DbType:="VarChar(20)")>
    Public Property PRACOVNIK2() As String
        Get
            Return Me._PRACOVNIK2
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK2, value) Then
                Me._PRACOVNIK2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third of the seven parallel string fields.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK3", DbType:="VarChar(20)")>
    Public Property PRACOVNIK3() As String
        Get
            Return Me._PRACOVNIK3
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK3, value) Then
                Me._PRACOVNIK3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fourth of the seven parallel string fields.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK4", DbType:="VarChar(20)")>
    Public Property PRACOVNIK4() As String
        Get
            Return Me._PRACOVNIK4
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK4, value) Then
                Me._PRACOVNIK4 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fifth of the seven parallel string fields.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK5", DbType:="VarChar(20)")>
    Public Property PRACOVNIK5() As String
        Get
            Return Me._PRACOVNIK5
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK5, value) Then
                Me._PRACOVNIK5 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sixth of the seven parallel string fields.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK6", DbType:="VarChar(20)")>
    Public Property PRACOVNIK6() As String
        Get
            Return Me._PRACOVNIK6
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK6, value) Then
                Me._PRACOVNIK6 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Seventh and last parallel string field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK7", DbType:="VarChar(20)")>
    Public Property PRACOVNIK7() As String
        Get
            Return Me._PRACOVNIK7
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRACOVNIK7, value) Then
                Me._PRACOVNIK7 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps an Int column into a nullable Integer; the Equals guard behaves like the one on ID,
    ''' including for Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET1", DbType:="Int")>
    Public Property POCET1() As System.Nullable(Of Integer)
        Get
            Return Me._POCET1
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET1.Equals(value) Then
                Me._POCET1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable count paired by number with DEN2 and PRACOVNIK2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET2", DbType:="Int")>
    Public Property POCET2() As System.Nullable(Of Integer)
        Get
            Return Me._POCET2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET2.Equals(value) Then
                Me._POCET2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable count for group 3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET3", DbType:="Int")>
    Public Property POCET3() As System.Nullable(Of Integer)
        Get
            Return Me._POCET3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET3.Equals(value) Then
                Me._POCET3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable count for group 4.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET4", DbType:="Int")>
    Public Property POCET4() As System.Nullable(Of Integer)
        Get
            Return Me._POCET4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET4.Equals(value) Then
                Me._POCET4 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable count for group 5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET5", DbType:="Int")>
    Public Property POCET5() As System.Nullable(Of Integer)
        Get
            Return Me._POCET5
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET5.Equals(value) Then
                Me._POCET5 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable count for group 6.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET6", DbType:="Int")>
    Public Property POCET6() As System.Nullable(Of Integer)
        Get
            Return Me._POCET6
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET6.Equals(value) Then
                Me._POCET6 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last nullable count, closing the seventh group; no totals across the seven counts are
    ''' computed in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET7", DbType:="Int")>
    Public Property POCET7() As System.Nullable(Of Integer)
        Get
            Return Me._POCET7
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._POCET7.Equals(value) Then
                Me._POCET7 = value
            End If
        End Set
    End Property
End Class
