''' <summary>
''' Carries one row of a LINQ to SQL query result with seven text columns: JMENO, TELEFON, EMAIL,
''' TYP, VZTAH, VYCHOZI and Informace. Each is filled through the private field named as its
''' Storage.
''' </summary>
Public Class SpPrintMegaSestavaKlientKontaktyResult

    Private _JMENO As String

    Private _TELEFON As String

    Private _EMAIL As String

    Private _TYP As String

    Private _VZTAH As String

    Private _VYCHOZI As String

    ''' <summary>
    ''' This mixed-case name differs from the other fields. The Storage string in the Informace
    ''' attribute repeats it exactly, so both must change together.
    ''' </summary>
    Private _Informace As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' JMENO, TELEFON, TYP and VZTAH are Unicode NVarChar columns, while EMAIL, VYCHOZI and
    ''' Informace are non-Unicode VarChar.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(36)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            ' Every setter in this class uses the shared String.Equals, so Nothing on either side
            ' compares without an exception, and a case change such as "x" to "X" is stored.
            If (String.Equals(Me._JMENO, value) = false) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)")>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TELEFON, value) = false) Then
                Me._TELEFON = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EMAIL", DbType:="VarChar(50)")>
    Public Property EMAIL() As String
        Get
            Return Me._EMAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EMAIL, value) = false) Then
                Me._EMAIL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="NVarChar(50)")>
    Public Property TYP() As String
        Get
            Return Me._TYP
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYP, value) = false) Then
                Me._TYP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZTAH", DbType:="NVarChar(20)")>
    Public Property VZTAH() As String
        Get
            Return Me._VZTAH
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._VZTAH, value) = false) Then
                Me._VZTAH = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(3) is the narrowest column in this class; the property stores longer strings without
    ''' complaint, so the limit applies only in the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYCHOZI", DbType:="VarChar(3)")>
    Public Property VYCHOZI() As String
        Get
            Return Me._VYCHOZI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._VYCHOZI, value) = false) Then
                Me._VYCHOZI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(7) column; like every property here, a NULL value arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Informace", DbType:="VarChar(7)")>
    Public Property Informace() As String
        Get
            Return Me._Informace
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Informace, value) = false) Then
                Me._Informace = value
            End If
        End Set
    End Property
End Class
