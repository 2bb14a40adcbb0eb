''' <summary>
''' Carries one row of a LINQ to SQL query result with sixteen columns, among them the text PRAJM,
''' the integer OSCIS, the DateTime column NAROZENDNE and the Image column FOTO. Each property maps
''' one column and names its private field as Storage, so LINQ to SQL fills the fields directly. The
''' setters run only for assignments made by other code. Every member is a String, a Nullable value
''' or a Binary, so any column can be NULL and arrive as Nothing.
''' </summary>
Public Class SpPrintMegaSestavaKlientResult

    ''' <summary>
    ''' PRAJM uses NVarChar(36), the same size as PECOVATELKA and as the PRAJM column of
    ''' SpPrintMegaSestavaKlientIPPResult.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' Nullable Integer, so a NULL OSCIS yields Nothing; code that needs a number must check
    ''' HasValue first.
    ''' </summary>
    Private _OSCIS As System.Nullable(Of Integer)

    ''' <summary>
    ''' NVarChar(13) is the column size; the property checks neither format nor length.
    ''' </summary>
    Private _RODNE As String

    ''' <summary>
    ''' System.Data.Linq.Binary wraps a byte array; a NULL Image column leaves this field Nothing.
    ''' </summary>
    Private _FOTO As System.Data.Linq.Binary

    Private _ADRESA As String

    Private _POHLAVI As String

    Private _TELEFON As String

    Private _EMAIL As String

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _NAROZENV As String

    Private _STAV As String

    Private _OKRSEK As String

    Private _PECOVATELKA As String

    Private _OKPCILOVA As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int and Integer share the 32-bit range, so no value can overflow here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = false) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = false) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=true appears only on this column and explicitly declares that the Image column
    ''' may be NULL. The String and Nullable properties accept Nothing through their types.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOTO", DbType:="Image", CanBeNull:=true)>
    Public Property FOTO() As System.Data.Linq.Binary
        Get
            Return Me._FOTO
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Object.Equals returns True when both are Nothing and otherwise defers to Binary's
            ' own Equals, so assigning an equal Binary leaves the field as it is.
            If (Object.Equals(Me._FOTO, value) = false) Then
                Me._FOTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(98)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(4) is the narrowest column here; the setter stores longer strings anyway.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = false) Then
                Me._POHLAVI = value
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

    ''' <summary>
    ''' Nullable Date, so an unknown value stays Nothing rather than defaulting to Date.MinValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Full tick comparison: the same date with a different time of day counts as a change.
            If (Me._NAROZENDNE.Equals(value) = false) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENV", DbType:="NVarChar(50)")>
    Public Property NAROZENV() As String
        Get
            Return Me._NAROZENV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAROZENV, value) = false) Then
                Me._NAROZENV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(9) column; like the others, it arrives as Nothing when NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="VarChar(9)")>
    Public Property STAV() As String
        Get
            Return Me._STAV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STAV, value) = false) Then
                Me._STAV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = false) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="NVarChar(36)")>
    Public Property PECOVATELKA() As String
        Get
            Return Me._PECOVATELKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PECOVATELKA, value) = false) Then
                Me._PECOVATELKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(128) column, so Unicode text is preserved, unlike the VarChar columns STAV,
    ''' POHLAVI, EMAIL, SKUPINA1 and SKUPINA2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="NVarChar(128)")>
    Public Property OKPCILOVA() As String
        Get
            Return Me._OKPCILOVA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKPCILOVA, value) = false) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SKUPINA1 and SKUPINA2 are two separate VarChar(255) columns; the class keeps them
    ''' independent and neither merges nor orders them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(255)")>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(255)")>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison: Nothing versus an empty string is a change, so an empty SKUPINA2
            ' replaces Nothing.
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property
End Class
