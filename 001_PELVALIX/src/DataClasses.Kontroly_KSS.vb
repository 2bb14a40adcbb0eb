' Declares plain row types that LINQ to SQL fills from query results. Each public property carries
' a ColumnAttribute that names its backing field in Storage and its SQL type in DbType, so when a
' row is read the framework writes each column value straight into that private field rather than
' through the setter. The classes share no state and do not call one another; the only behaviour
' beyond holding values is one ToString override that returns a name. Every setter compares the
' incoming value with the stored one and writes only when they differ. Option Strict On forbids
' implicit narrowing, so a caller must convert explicitly before assigning, for example, an
' Integer to the Byte-backed property.
Option Strict On
Option Explicit On

''' <summary>
''' Holds one row of three columns. The 2016 class below declares the same three columns with the
''' same types and widths, but the two are separate types, so a list of one cannot be assigned to a
''' variable of the other without copying each row.
''' </summary>
Public Class SpKontrolaOSCIS2015Result
    ''' <summary>
    ''' Storage on the attribute names this field by its exact text. Renaming the field without
    ''' editing that string leaves the mapping pointing at a member that does not exist, and LINQ to
    ''' SQL reports that only at run time, not at compile time.
    ''' </summary>
    Private _PRAJM As String
    ''' <summary>
    ''' No Name is given, so this property reads the result column whose name matches the property
    ''' name PRAJM; renaming the property changes which column it binds to. NVarChar(36) allows up
    ''' to 36 Unicode characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing
            ' counts as equal and skips the write, while Nothing against any text counts as
            ' different and stores the new value. The comparison is ordinal and case-sensitive, so
            ' a change in letter case alone still writes.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    ''' <summary>
    ''' OKRSEK is 25 Unicode characters wide here, the same width as the Okrsek column of the wide
    ''' result row further down.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Int column may be NULL. Nothing here means the row carried NULL, not zero, so a caller
    ''' summing OSCIS has to choose how to count rows without a value.
    ''' </summary>
    Private _OSCIS As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Equals on a Nullable structure does not throw even when it holds no value. With
            ' _OSCIS Nothing and value Nothing it returns True and the field stays as it is. With
            ' _OSCIS 4 and value 7 it returns False and 7 is stored. With _OSCIS 4 and value
            ' Nothing it returns False and the field becomes Nothing.
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' This is the 2016 twin of the class above, with the same three columns, Storage names and
''' DbTypes. A change to a column type in one class is not reflected in the other.
''' </summary>
Public Class SpKontrolaOSCIS2016Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _OSCIS As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' First of eight classes, one for each year from 2009 to 2016, that declare the same four columns
''' with identical types and widths. No base class or interface ties them together, so code that
''' handles several years either repeats itself for each class or copies the four values across.
''' </summary>
Public Class SpKontrolaPohlavi2009Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(4) is a non-Unicode SQL type of at most four characters. The property is still a
    ''' .NET String and the setter checks no length, so the limit applies only to what the column
    ''' itself stores.
    ''' </summary>
    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PODEZRELY is a String of up to 18 characters, not a Boolean, so callers test it by comparing
    ''' text.
    ''' </summary>
    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Same four columns as the 2009 class; only the type name differs.
''' </summary>
Public Class SpKontrolaPohlavi2010Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' 2011 variant of the four-column row. Its setters compare with String.Equals exactly as the other
''' years do.
''' </summary>
Public Class SpKontrolaPohlavi2011Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' 2012 variant. PRAJM keeps the 36-character width used by every class in the file that declares
''' it.
''' </summary>
Public Class SpKontrolaPohlavi2012Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' 2013 variant. POHLAVI here and Pohlaví in the wide row below share the VarChar(4) type.
''' </summary>
Public Class SpKontrolaPohlavi2013Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' 2014 variant. As in the other years, a NULL in any column leaves the matching string property as
''' Nothing.
''' </summary>
Public Class SpKontrolaPohlavi2014Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' 2015 variant. It shares a year with SpKontrolaOSCIS2015Result, but the two classes have only
''' PRAJM and OKRSEK in common.
''' </summary>
Public Class SpKontrolaPohlavi2015Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' 2016 variant and the last of the yearly row types in this file.
''' </summary>
Public Class SpKontrolaPohlavi2016Result
    Private _PRAJM As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    Private _OKRSEK As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    Private _POHLAVI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHLAVI", DbType:="VarChar(4)")>
    Public Property POHLAVI() As String
        Get
            Return Me._POHLAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POHLAVI, value) = False) Then
                Me._POHLAVI = value
            End If
        End Set
    End Property

    Private _PODEZRELY As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODEZRELY", DbType:="VarChar(18)")>
    Public Property PODEZRELY() As String
        Get
            Return Me._PODEZRELY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PODEZRELY, value) = False) Then
                Me._PODEZRELY = value
            End If
        End Set
    End Property
End Class
''' <summary>
''' Row with one flag, one number and one name. Its ToString override is the only method in the file
''' other than property accessors.
''' </summary>
Public Class SpKrajePusobnostResult
    Private _ALLOWED As Nullable(Of Boolean)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALLOWED", DbType:="Bit")>
    Public Property ALLOWED() As Nullable(Of Boolean)
        Get
            Return Me._ALLOWED
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' ALLOWED maps a Bit column and is Nullable, so it has three states: True, False, and
            ' Nothing for NULL. In VB, If row.ALLOWED Then treats Nothing as False, while
            ' row.ALLOWED.Value throws when no value is held.
            If (Me._ALLOWED.Equals(value) = False) Then
                Me._ALLOWED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' KRAJ is Nothing when the Int column is NULL. GetValueOrDefault would turn that into 0, which
    ''' cannot then be told apart from a real 0.
    ''' </summary>
    Private _KRAJ As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KRAJ", DbType:="Int")>
    Public Property KRAJ() As Nullable(Of Integer)
        Get
            Return Me._KRAJ
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._KRAJ.Equals(value) = False) Then
                Me._KRAJ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NAZEV holds up to 20 non-Unicode characters in the column and is also the text that ToString
    ''' returns.
    ''' </summary>
    Private _NAZEV As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(20)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns NAZEV unchanged, so anything that formats the row as text, such as string
    ''' interpolation, shows the name. When NAZEV is Nothing the result is Nothing too.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return NAZEV
    End Function
End Class

''' <summary>
''' Two-column row of ID and name.
''' </summary>
Public Class SpKSSCisPomuckyResult
    ''' <summary>
    ''' ID is Nullable(Of Integer), so a NULL in that column is read without error and leaves ID as
    ''' Nothing. A Dictionary throws ArgumentNullException if such an ID is added as a key, so a
    ''' caller building one needs to filter those rows first.
    ''' </summary>
    Private _ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    Private _NAZEV As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same ID and NAZEV pair as the previous class, plus ZNENI. SpKSSCisZpusobyPodporyResult below has
''' exactly these three columns as well.
''' </summary>
Public Class SpKSSCisRizikaResult
    Private _ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    Private _NAZEV As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ZNENI maps the SQL Text type, which carries no length in the attribute, so this string can
    ''' be much longer than the 50-character NAZEV.
    ''' </summary>
    Private _ZNENI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZNENI", DbType:="Text")>
    Public Property ZNENI() As String
        Get
            Return Me._ZNENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZNENI, value) = False) Then
                Me._ZNENI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Matches SpKSSCisRizikaResult column for column. The classes share no base type, so a helper
''' written for one cannot accept the other without a conversion.
''' </summary>
Public Class SpKSSCisZpusobyPodporyResult
    Private _ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    Private _NAZEV As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    Private _ZNENI As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZNENI", DbType:="Text")>
    Public Property ZNENI() As String
        Get
            Return Me._ZNENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZNENI, value) = False) Then
                Me._ZNENI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds three ID-and-text pairs, an order number, a flag and two counters in one flat row. Nothing
''' in the class links the pairs to one another, so any relation between them comes only from the
''' query that fills the row.
''' </summary>
Public Class SpKSSOblastiResult
    Private _OBLAST_ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST_ID", DbType:="Int")>
    Public Property OBLAST_ID() As Nullable(Of Integer)
        Get
            Return Me._OBLAST_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OBLAST_ID.Equals(value) = False) Then
                Me._OBLAST_ID = value
            End If
        End Set
    End Property

    Private _OBLAST As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST", DbType:="VarChar(256)")>
    Public Property OBLAST() As String
        Get
            Return Me._OBLAST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OBLAST, value) = False) Then
                Me._OBLAST = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OBLAST_PORADI is the only ordering field in the row. When rows are sorted on it with LINQ to
    ''' Objects, Nothing compares lower than any number, so rows with the values Nothing, 2 and 1
    ''' sort as Nothing, 1, 2.
    ''' </summary>
    Private _OBLAST_PORADI As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBLAST_PORADI", DbType:="Int")>
    Public Property OBLAST_PORADI() As Nullable(Of Integer)
        Get
            Return Me._OBLAST_PORADI
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OBLAST_PORADI.Equals(value) = False) Then
                Me._OBLAST_PORADI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TEMA_ID and TEMA arrive as separate nullable and string columns, as OBLAST_ID with OBLAST
    ''' and POTREBA_ID with POTREBA do. Nothing here checks that an ID and its text agree.
    ''' </summary>
    Private _TEMA_ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA_ID", DbType:="Int")>
    Public Property TEMA_ID() As Nullable(Of Integer)
        Get
            Return Me._TEMA_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._TEMA_ID.Equals(value) = False) Then
                Me._TEMA_ID = value
            End If
        End Set
    End Property

    Private _TEMA As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEMA", DbType:="VarChar(256)")>
    Public Property TEMA() As String
        Get
            Return Me._TEMA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEMA, value) = False) Then
                Me._TEMA = value
            End If
        End Set
    End Property

    Private _POTREBA_ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA_ID", DbType:="Int")>
    Public Property POTREBA_ID() As Nullable(Of Integer)
        Get
            Return Me._POTREBA_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._POTREBA_ID.Equals(value) = False) Then
                Me._POTREBA_ID = value
            End If
        End Set
    End Property

    Private _POTREBA As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA", DbType:="VarChar(256)")>
    Public Property POTREBA() As String
        Get
            Return Me._POTREBA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POTREBA, value) = False) Then
                Me._POTREBA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit column read as three-state. To the setter's Equals, Nothing, False and True are three
    ''' distinct values.
    ''' </summary>
    Private _POTREBA_CUSTOMIZED As Nullable(Of Boolean)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POTREBA_CUSTOMIZED", DbType:="Bit")>
    Public Property POTREBA_CUSTOMIZED() As Nullable(Of Boolean)
        Get
            Return Me._POTREBA_CUSTOMIZED
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._POTREBA_CUSTOMIZED.Equals(value) = False) Then
                Me._POTREBA_CUSTOMIZED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DETAILU_POUZITO and DETAILU_CELKEM are independent nullable integers, and no rule here keeps
    ''' the first at or below the second. VB's lifted arithmetic gives Nothing when either operand
    ''' is Nothing, so DETAILU_CELKEM minus DETAILU_POUZITO with 5 and Nothing yields Nothing, not
    ''' 5.
    ''' </summary>
    Private _DETAILU_POUZITO As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILU_POUZITO", DbType:="Int")>
    Public Property DETAILU_POUZITO() As Nullable(Of Integer)
        Get
            Return Me._DETAILU_POUZITO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._DETAILU_POUZITO.Equals(value) = False) Then
                Me._DETAILU_POUZITO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VB's / operator on Integer operands returns a Double. A share computed from the two counters
    ''' therefore gives NaN for 0 / 0 and positive infinity for 3 / 0, with no exception raised.
    ''' </summary>
    Private _DETAILU_CELKEM As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILU_CELKEM", DbType:="Int")>
    Public Property DETAILU_CELKEM() As Nullable(Of Integer)
        Get
            Return Me._DETAILU_CELKEM
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._DETAILU_CELKEM.Equals(value) = False) Then
                Me._DETAILU_CELKEM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Wide row with one column per report field. Many column names contain spaces or accented letters,
''' so a Name argument fixes the exact column text and the property spelling no longer has to match
''' it. Columns without Name, such as Období, Klient, RČ and PSČ, still bind by property name and
''' break if those properties are renamed.
''' </summary>
Public Class SpKSSPivotExcelResult
    Private _ID As Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Datum holds a full DateTime, time of day included. Nothing stands for a NULL column.
    ''' </summary>
    Private _Datum As Nullable(Of Date)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>
    Public Property Datum() As Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Období has no Name, so the result column must be spelled exactly like the property, accented
    ''' letter included. VarChar(61) is non-Unicode, so the database stores this text in its code
    ''' page.
    ''' </summary>
    Private _Období As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Období", DbType:="VarChar(61)")>
    Public Property Období() As String
        Get
            Return Me._Období
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Období, value) = False) Then
                Me._Období = value
            End If
        End Set
    End Property

    Private _ZENTETROSlužBa As String
    ''' <summary>
    ''' The column is called ZENTETRO Služba. No VB identifier can hold that space, so the mapping
    ''' rests on Name alone, and only the property name may change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ZENTETRO Služba", Storage:="_ZENTETROSlužBa", DbType:="NVarChar(128)")>
    Public Property ZENTETROSlužBa() As String
        Get
            Return Me._ZENTETROSlužBa
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZENTETROSlužBa, value) = False) Then
                Me._ZENTETROSlužBa = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Klient holds up to 36 Unicode characters, the same width as PRAJM in the control rows and
    ''' the two caregiver columns below.
    ''' </summary>
    Private _Klient As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Klient, value) = False) Then
                Me._Klient = value
            End If
        End Set
    End Property

    Private _DatumNarození As Nullable(Of Date)
    ''' <summary>
    ''' The column name contains a space, which no VB identifier can hold, so Name is the only link
    ''' between this property and its column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození", Storage:="_DatumNarození", DbType:="DateTime")>
    Public Property DatumNarození() As Nullable(Of Date)
        Get
            Return Me._DatumNarození
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._DatumNarození.Equals(value) = False) Then
                Me._DatumNarození = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' RČ binds by property name and is kept as text of up to 13 characters, so the value is passed
    ''' through without being parsed or reformatted.
    ''' </summary>
    Private _RČ As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RČ", DbType:="NVarChar(13)")>
    Public Property RČ() As String
        Get
            Return Me._RČ
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RČ, value) = False) Then
                Me._RČ = value
            End If
        End Set
    End Property

    Private _Ulice As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>
    Public Property Ulice() As String
        Get
            Return Me._Ulice
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Ulice, value) = False) Then
                Me._Ulice = value
            End If
        End Set
    End Property

    Private _MěSto As String
    ''' <summary>
    ''' The Name text and the property name differ only in the case of one letter. Because Name
    ''' makes the mapping exact, the property can be renamed freely, but the string in Name must
    ''' stay as it is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>
    Public Property MěSto() As String
        Get
            Return Me._MěSto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MěSto, value) = False) Then
                Me._MěSto = value
            End If
        End Set
    End Property

    Private _PSČ As String
    ''' <summary>
    ''' PSČ is a five-character string rather than a number, so any leading zeros are kept and the
    ''' setter compares values as text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSČ", DbType:="NVarChar(5)")>
    Public Property PSČ() As String
        Get
            Return Me._PSČ
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSČ, value) = False) Then
                Me._PSČ = value
            End If
        End Set
    End Property

    Private _OsobníčíSlo As Nullable(Of Integer)
    ''' <summary>
    ''' Name is needed because of the space in the column name. The value is a nullable Int, so a
    ''' row without one gives Nothing instead of 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>
    Public Property OsobníčíSlo() As Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlo
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._OsobníčíSlo.Equals(value) = False) Then
                Me._OsobníčíSlo = value
            End If
        End Set
    End Property

    Private _Pohlaví As String
    ''' <summary>
    ''' No Name is given, so the column must be spelled exactly Pohlaví. Its VarChar(4) type matches
    ''' POHLAVI in the yearly control rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pohlaví", DbType:="VarChar(4)")>
    Public Property Pohlaví() As String
        Get
            Return Me._Pohlaví
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Pohlaví, value) = False) Then
                Me._Pohlaví = value
            End If
        End Set
    End Property

    Private _OkrsekčíSlo As Nullable(Of Byte)
    ''' <summary>
    ''' TinyInt maps to Byte, so any value held lies between 0 and 255. Under Option Strict an
    ''' Integer such as 300 must be converted with CByte before assignment, and CByte throws
    ''' OverflowException for it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Okrsek číslo", Storage:="_OkrsekčíSlo", DbType:="TinyInt")>
    Public Property OkrsekčíSlo() As Nullable(Of Byte)
        Get
            Return Me._OkrsekčíSlo
        End Get
        Set(ByVal value As Nullable(Of Byte))
            If (Me._OkrsekčíSlo.Equals(value) = False) Then
                Me._OkrsekčíSlo = value
            End If
        End Set
    End Property

    Private _Okrsek As String
    ''' <summary>
    ''' Okrsek is text of up to 25 Unicode characters, like OKRSEK in the control rows; its numeric
    ''' counterpart is OkrsekčíSlo above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>
    Public Property Okrsek() As String
        Get
            Return Me._Okrsek
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Okrsek, value) = False) Then
                Me._Okrsek = value
            End If
        End Set
    End Property

    Private _PečOvatelka As String
    ''' <summary>
    ''' Name is set because the column spelling differs from the property name. The 36-character
    ''' width is the same as Klient.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>
    Public Property PečOvatelka() As String
        Get
            Return Me._PečOvatelka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PečOvatelka, value) = False) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property

    Private _Klíč_PečOvatelka As String
    ''' <summary>
    ''' The column name contains both a full stop and a space. The identifier replaces them with an
    ''' underscore, so only the Name string ties the two, and it must not be edited to match the
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Klíč. pečovatelka", Storage:="_Klíč_PečOvatelka", DbType:="NVarChar(36)")>
    Public Property Klíč_PečOvatelka() As String
        Get
            Return Me._Klíč_PečOvatelka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Klíč_PečOvatelka, value) = False) Then
                Me._Klíč_PečOvatelka = value
            End If
        End Set
    End Property

    Private _ObecníúřAd As String
    ''' <summary>
    ''' VarChar(200) is non-Unicode, and this is the only 200-character column in the file.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obecní úřad", Storage:="_ObecníúřAd", DbType:="VarChar(200)")>
    Public Property ObecníúřAd() As String
        Get
            Return Me._ObecníúřAd
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ObecníúřAd, value) = False) Then
                Me._ObecníúřAd = value
            End If
        End Set
    End Property

    Private _Oblast As String
    ''' <summary>
    ''' Oblast binds by property name and has the same VarChar(256) type as OBLAST in
    ''' SpKSSOblastiResult. Téma, Potřeba and Detail below share that width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Oblast", DbType:="VarChar(256)")>
    Public Property Oblast() As String
        Get
            Return Me._Oblast
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Oblast, value) = False) Then
                Me._Oblast = value
            End If
        End Set
    End Property

    Private _TéMa As String
    ''' <summary>
    ''' The property splits the accented column name into differently cased parts, so Name holds the
    ''' exact column text. The same applies to Potřeba below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Téma", Storage:="_TéMa", DbType:="VarChar(256)")>
    Public Property TéMa() As String
        Get
            Return Me._TéMa
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TéMa, value) = False) Then
                Me._TéMa = value
            End If
        End Set
    End Property

    Private _PotřEba As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Potřeba", Storage:="_PotřEba", DbType:="VarChar(256)")>
    Public Property PotřEba() As String
        Get
            Return Me._PotřEba
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PotřEba, value) = False) Then
                Me._PotřEba = value
            End If
        End Set
    End Property

    Private _Detail As String
    ''' <summary>
    ''' Detail has no Name and binds by property name, unlike the accented columns around it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Detail", DbType:="VarChar(256)")>
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Detail, value) = False) Then
                Me._Detail = value
            End If
        End Set
    End Property

    Private _IntenzitaPéčE As String
    ''' <summary>
    ''' Intenzita péče and Podpora below are both VarChar(128), non-Unicode text of up to 128
    ''' characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Intenzita péče", Storage:="_IntenzitaPéčE", DbType:="VarChar(128)")>
    Public Property IntenzitaPéčE() As String
        Get
            Return Me._IntenzitaPéčE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._IntenzitaPéčE, value) = False) Then
                Me._IntenzitaPéčE = value
            End If
        End Set
    End Property

    Private _Podpora As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Podpora", DbType:="VarChar(128)")>
    Public Property Podpora() As String
        Get
            Return Me._Podpora
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Podpora, value) = False) Then
                Me._Podpora = value
            End If
        End Set
    End Property

    Private _ÚKonJednotka As String
    ''' <summary>
    ''' Úkon jednotka is NVarChar(10) and so Unicode, while the other three act columns below are
    ''' VarChar.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkon jednotka", Storage:="_ÚKonJednotka", DbType:="NVarChar(10)")>
    Public Property ÚKonJednotka() As String
        Get
            Return Me._ÚKonJednotka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ÚKonJednotka, value) = False) Then
                Me._ÚKonJednotka = value
            End If
        End Set
    End Property

    Private _NáZevúKonu As String
    ''' <summary>
    ''' Název úkonu allows up to 150 non-Unicode characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název úkonu", Storage:="_NáZevúKonu", DbType:="VarChar(150)")>
    Public Property NáZevúKonu() As String
        Get
            Return Me._NáZevúKonu
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NáZevúKonu, value) = False) Then
                Me._NáZevúKonu = value
            End If
        End Set
    End Property

    Private _ÚKonyTyp As String
    ''' <summary>
    ''' Úkony typ and Úkon forma below have the same VarChar(12) type but are separate columns, and
    ''' each setter compares only its own field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkony typ", Storage:="_ÚKonyTyp", DbType:="VarChar(12)")>
    Public Property ÚKonyTyp() As String
        Get
            Return Me._ÚKonyTyp
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ÚKonyTyp, value) = False) Then
                Me._ÚKonyTyp = value
            End If
        End Set
    End Property

    Private _ÚKonForma As String
    ''' <summary>
    ''' Last column of the wide row. As everywhere in the file, assigning an equal string leaves the
    ''' field untouched.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkon forma", Storage:="_ÚKonForma", DbType:="VarChar(12)")>
    Public Property ÚKonForma() As String
        Get
            Return Me._ÚKonForma
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ÚKonForma, value) = False) Then
                Me._ÚKonForma = value
            End If
        End Set
    End Property
End Class
