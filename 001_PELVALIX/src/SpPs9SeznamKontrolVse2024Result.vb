''' <summary>
''' Holds one row of a 17-column LINQ to SQL result, mixing text, dates, counts and three-state Bit
''' flags. Each ColumnAttribute binds a column to a property, using Name wherever the column name
''' has spaces or diacritics, and Storage sends the value straight into the private field. The
''' setters compare before assigning, so repeated equal assignments leave the instance unchanged.
''' The same information can appear twice in two forms, as with DULEZITOST and DůLežItost, and the
''' class never keeps such pairs in step.
''' </summary>
Public Class SpPs9SeznamKontrolVse2024Result
    Private _ID As System.Nullable(Of Integer)
    Private _PříJmeníAJméNo As String
    Private _Datum As System.Nullable(Of Date)
    Private _ČAsDo As String
    Private _Minut As System.Nullable(Of Integer)
    Private _Provedl As String
    Private _MíSto As String
    Private _VěC As String
    Private _Text As String
    Private _DULEZITOST As System.Nullable(Of Integer)
    Private _DůLežItost As String
    Private _Skupina1 As String
    Private _Skupina2 As String
    Private _Dokumenty As System.Nullable(Of Integer)
    Private _ZAMEK As System.Nullable(Of Boolean)
    Private _PRECTENO As System.Nullable(Of Boolean)
    Private _ODBER_ID As System.Nullable(Of Integer)
    ''' <summary>
    ''' LINQ to SQL calls this parameterless constructor once per row, then fills each field through
    ''' its Storage mapping.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Name must match the column "Příjmení a jméno" exactly, including the spaces, or the property
    ''' stays Nothing for every row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(36)")>
    Public Property PříJmeníAJméNo() As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PříJmeníAJméNo, value) = false) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Datum is a nullable DateTime, and the time bound is held separately in ČAsDo. Nothing here
    ''' combines the two into one moment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' "Čas do" is VarChar(5) text. It is not parsed into a time, so comparisons on it are string
    ''' comparisons: "9:00" sorts after "10:00".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čas do", Storage:="_ČAsDo", DbType:="VarChar(5)")>
    Public Property ČAsDo() As String
        Get
            Return Me._ČAsDo
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ČAsDo, value) = false) Then
                Me._ČAsDo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Minut comes from its own Int column and is not computed from Datum or ČAsDo.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Minut", DbType:="Int")>
    Public Property Minut() As System.Nullable(Of Integer)
        Get
            Return Me._Minut
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Minut.Equals(value) = false) Then
                Me._Minut = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Provedl", DbType:="VarChar(35)")>
    Public Property Provedl() As String
        Get
            Return Me._Provedl
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Provedl, value) = false) Then
                Me._Provedl = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Místo", Storage:="_MíSto", DbType:="VarChar(200)")>
    Public Property MíSto() As String
        Get
            Return Me._MíSto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MíSto, value) = false) Then
                Me._MíSto = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Věc", Storage:="_VěC", DbType:="VarChar(200)")>
    Public Property VěC() As String
        Get
            Return Me._VěC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._VěC, value) = false) Then
                Me._VěC = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NText has no declared length, so Text may be very long. The ordinal String.Equals in the
    ''' setter compares character by character, so its cost grows with the text length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Text", DbType:="NText")>
    Public Property Text() As String
        Get
            Return Me._Text
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Text, value) = false) Then
                Me._Text = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' DULEZITOST is the Int form, while the property below holds a VarChar(16) form of the same
    ''' column theme. VB ignores case, so the two names stay distinct only because of the ů in the
    ''' second.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DULEZITOST", DbType:="Int")>
    Public Property DULEZITOST() As System.Nullable(Of Integer)
        Get
            Return Me._DULEZITOST
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._DULEZITOST.Equals(value) = false) Then
                Me._DULEZITOST = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Setting this text never changes DULEZITOST, and setting DULEZITOST never changes this text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Důležitost", Storage:="_DůLežItost", DbType:="VarChar(16)")>
    Public Property DůLežItost() As String
        Get
            Return Me._DůLežItost
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DůLežItost, value) = false) Then
                Me._DůLežItost = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 1", Storage:="_Skupina1", DbType:="VarChar(50)")>
    Public Property Skupina1() As String
        Get
            Return Me._Skupina1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Skupina1, value) = false) Then
                Me._Skupina1 = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Skupina 2", Storage:="_Skupina2", DbType:="VarChar(50)")>
    Public Property Skupina2() As String
        Get
            Return Me._Skupina2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Skupina2, value) = false) Then
                Me._Skupina2 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Dokumenty is a nullable count-like Int. NULL and 0 remain distinguishable through HasValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dokumenty", DbType:="Int")>
    Public Property Dokumenty() As System.Nullable(Of Integer)
        Get
            Return Me._Dokumenty
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Dokumenty.Equals(value) = false) Then
                Me._Dokumenty = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ZAMEK and PRECTENO are three-state Bit mappings. A NULL is neither True nor False, so a test
    ''' like If x.ZAMEK.Value throws on NULL rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit")>
    Public Property ZAMEK() As System.Nullable(Of Boolean)
        Get
            Return Me._ZAMEK
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._ZAMEK.Equals(value) = false) Then
                Me._ZAMEK = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit")>
    Public Property PRECTENO() As System.Nullable(Of Boolean)
        Get
            Return Me._PRECTENO
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._PRECTENO.Equals(value) = false) Then
                Me._PRECTENO = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ODBER_ID is an Int returned by the query. This class does not load or check any row it may
    ''' refer to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODBER_ID", DbType:="Int")>
    Public Property ODBER_ID() As System.Nullable(Of Integer)
        Get
            Return Me._ODBER_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ODBER_ID.Equals(value) = false) Then
                Me._ODBER_ID = value
            End If
        End Set
    End Property
End Class
