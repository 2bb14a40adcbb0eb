' Holds one result row as 26 mutable properties, each backed by a private field and carrying a
' LINQ to SQL ColumnAttribute that gives its database type and storage field. While reading rows,
' LINQ to SQL creates the object through the parameterless constructor. Because Storage is set, it
' writes each column value straight into the named field instead of calling the setter. Later
' reads go through the getters, and later edits go through setters that skip the assignment when
' the new value equals the old one. The KLIENT_ and KONTAKT_ groups declare the same widths for
' their JMENO, PRIJMENI, ULICE, PSC and MESTO columns, but they are separate fields and nothing
' copies values between them.
Partial Public Class SpKartaKlientaResult

    ''' <summary>
    ''' The Storage string on KLIENT_JMENO's attribute names this field, and LINQ to SQL fills it by
    ''' that name, so renaming the field without changing the string breaks the mapping.
    ''' </summary>
    Private _KLIENT_JMENO As String

    Private _KLIENT_PRIJMENI As String

    Private _KLIENT_ULICE As String

    Private _KLIENT_PSC As String

    Private _KLIENT_MESTO As String

    Private _LEKAR As String

    Private _TELLEKARE As String

    Private _POJISTOVNA As String

    Private _EMAIL As String

    ''' <summary>
    ''' Nullable because the DateTime column may be NULL; such a row leaves the field with HasValue
    ''' False rather than a default date.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)

    Private _KONTAKT_JMENO As String

    Private _KONTAKT_PRIJMENI As String

    Private _KONTAKT_ULICE As String

    Private _KONTAKT_MESTO As String

    Private _KONTAKT_PSC As String

    Private _Kontakt_telefon As String

    Private _Kontakt_mobil As String

    Private _KONTAKT_INFORMOVAT As String

    Private _Rodinnystav As String

    Private _Klient_telefon As String

    Private _Patro As String

    Private _Vytah As String

    Private _Diagnoza As String

    Private _Klicovy As String

    Private _Oscil As String

    Private _Prispevekslovy As String

    ''' <summary>
    ''' LINQ to SQL needs this public parameterless constructor to create an instance for each row;
    ''' MyBase.New only runs the Object constructor, so every field starts as Nothing until a column
    ''' value is written.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' With no Name argument, the column is matched by the property name KLIENT_JMENO. NVarChar(15)
    ''' describes the database column only: the setter neither truncates nor checks length, so a
    ''' 20-character string assigned here stays 20 characters in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_JMENO", DbType:="NVarChar(15)")>
    Public Property KLIENT_JMENO() As String
        Get
            Return Me._KLIENT_JMENO
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals overload is null-tolerant and ordinal: Nothing against
            ' Nothing counts as equal and skips the write, while "abc" against "ABC" differs by
            ' case and is assigned. The same guard protects every string setter in this class.
            If (String.Equals(Me._KLIENT_JMENO, value) = False) Then
                Me._KLIENT_JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property KLIENT_PRIJMENI() As String
        Get
            Return Me._KLIENT_PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KLIENT_PRIJMENI, value) = False) Then
                Me._KLIENT_PRIJMENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ULICE", DbType:="NVarChar(40)")>
    Public Property KLIENT_ULICE() As String
        Get
            Return Me._KLIENT_ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KLIENT_ULICE, value) = False) Then
                Me._KLIENT_ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared five characters wide, as is KONTAKT_PSC; like every other column, the width is not
    ''' checked when the property is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_PSC", DbType:="NVarChar(5)")>
    Public Property KLIENT_PSC() As String
        Get
            Return Me._KLIENT_PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KLIENT_PSC, value) = False) Then
                Me._KLIENT_PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_MESTO", DbType:="NVarChar(50)")>
    Public Property KLIENT_MESTO() As String
        Get
            Return Me._KLIENT_MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KLIENT_MESTO, value) = False) Then
                Me._KLIENT_MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEKAR", DbType:="NVarChar(30)")>
    Public Property LEKAR() As String
        Get
            Return Me._LEKAR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LEKAR, value) = False) Then
                Me._LEKAR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELLEKARE", DbType:="NVarChar(30)")>
    Public Property TELLEKARE() As String
        Get
            Return Me._TELLEKARE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TELLEKARE, value) = False) Then
                Me._TELLEKARE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POJISTOVNA", DbType:="NVarChar(30)")>
    Public Property POJISTOVNA() As String
        Get
            Return Me._POJISTOVNA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POJISTOVNA, value) = False) Then
                Me._POJISTOVNA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode database type, unlike the NVarChar columns before it; on the .NET
    ''' side the property is still an ordinary Unicode String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EMAIL", DbType:="VarChar(50)")>
    Public Property EMAIL() As String
        Get
            Return Me._EMAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EMAIL, value) = False) Then
                Me._EMAIL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name sets the column to match as lower-case narozendne, while the property and field keep
    ''' the capitalised spelling, so the Name string, not the property name, is what must agree with
    ''' the result set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals takes Object, so value is boxed and an empty Nullable boxes
            ' to Nothing. An empty field and Nothing give True and skip the write; an empty field
            ' and any date give False and assign. Two dates that differ only in time of day are
            ' unequal and also assign.
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTAKT_JMENO", DbType:="NVarChar(15)")>
    Public Property KONTAKT_JMENO() As String
        Get
            Return Me._KONTAKT_JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KONTAKT_JMENO, value) = False) Then
                Me._KONTAKT_JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTAKT_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property KONTAKT_PRIJMENI() As String
        Get
            Return Me._KONTAKT_PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KONTAKT_PRIJMENI, value) = False) Then
                Me._KONTAKT_PRIJMENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTAKT_ULICE", DbType:="NVarChar(40)")>
    Public Property KONTAKT_ULICE() As String
        Get
            Return Me._KONTAKT_ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KONTAKT_ULICE, value) = False) Then
                Me._KONTAKT_ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTAKT_MESTO", DbType:="NVarChar(50)")>
    Public Property KONTAKT_MESTO() As String
        Get
            Return Me._KONTAKT_MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KONTAKT_MESTO, value) = False) Then
                Me._KONTAKT_MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTAKT_PSC", DbType:="NVarChar(5)")>
    Public Property KONTAKT_PSC() As String
        Get
            Return Me._KONTAKT_PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KONTAKT_PSC, value) = False) Then
                Me._KONTAKT_PSC = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Here and in every other column given a Name, the database spelling is lower case and differs
    ''' from the property name only in capitalisation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_telefon", Storage:="_Kontakt_telefon", DbType:="NVarChar(30)")>
    Public Property Kontakt_telefon() As String
        Get
            Return Me._Kontakt_telefon
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Kontakt_telefon, value) = False) Then
                Me._Kontakt_telefon = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kontakt_mobil", Storage:="_Kontakt_mobil", DbType:="NVarChar(20)")>
    Public Property Kontakt_mobil() As String
        Get
            Return Me._Kontakt_mobil
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Kontakt_mobil, value) = False) Then
                Me._Kontakt_mobil = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has the same VarChar(29) type and width as INFORMOVAT in SpKontaktResult; the two classes
    ''' share no code, so changing one width does not change the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONTAKT_INFORMOVAT", DbType:="VarChar(29)")>
    Public Property KONTAKT_INFORMOVAT() As String
        Get
            Return Me._KONTAKT_INFORMOVAT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KONTAKT_INFORMOVAT, value) = False) Then
                Me._KONTAKT_INFORMOVAT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rodinnystav", Storage:="_Rodinnystav", DbType:="VarChar(9)")>
    Public Property Rodinnystav() As String
        Get
            Return Me._Rodinnystav
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Rodinnystav, value) = False) Then
                Me._Rodinnystav = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient_telefon", Storage:="_Klient_telefon", DbType:="NVarChar(30)")>
    Public Property Klient_telefon() As String
        Get
            Return Me._Klient_telefon
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Klient_telefon, value) = False) Then
                Me._Klient_telefon = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A three-character string rather than a number, so comparisons and sorts on it are textual:
    ''' ordinally "10" comes before "2".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="patro", Storage:="_Patro", DbType:="NVarChar(3)")>
    Public Property Patro() As String
        Get
            Return Me._Patro
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Patro, value) = False) Then
                Me._Patro = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vytah", Storage:="_Vytah", DbType:="VarChar(3)")>
    Public Property Vytah() As String
        Get
            Return Me._Vytah
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Vytah, value) = False) Then
                Me._Vytah = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText carries no declared width, unlike the other string columns here, so this property can
    ''' hold far longer text than any of them, read in one piece.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="diagnoza", Storage:="_Diagnoza", DbType:="NText")>
    Public Property Diagnoza() As String
        Get
            Return Me._Diagnoza
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Diagnoza, value) = False) Then
                Me._Diagnoza = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klicovy", Storage:="_Klicovy", DbType:="NVarChar(36)")>
    Public Property Klicovy() As String
        Get
            Return Me._Klicovy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Klicovy, value) = False) Then
                Me._Klicovy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text is the non-Unicode counterpart of the NText used by Diagnoza, and it also has no
    ''' declared width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="oscil", Storage:="_Oscil", DbType:="Text")>
    Public Property Oscil() As String
        Get
            Return Me._Oscil
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Oscil, value) = False) Then
                Me._Oscil = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Non-Unicode and 47 characters wide; like the rest, its length is enforced only by the
    ''' database, not by this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prispevekslovy", Storage:="_Prispevekslovy", DbType:="VarChar(47)")>
    Public Property Prispevekslovy() As String
        Get
            Return Me._Prispevekslovy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prispevekslovy, value) = False) Then
                Me._Prispevekslovy = value
            End If
        End Set
    End Property
End Class
