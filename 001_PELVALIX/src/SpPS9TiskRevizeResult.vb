''' <summary>
''' Row type for the printed review sheet. Most columns are mapped through lowercase Name values;
''' POPIS_SITUACE, ADRESA and PORADI have none and must appear in the result with exactly those
''' names.
''' </summary>
Public Class SpPS9TiskRevizeResult


    ''' <summary>
    ''' Nullable, so a NULL id reads as Nothing rather than 0, and code reading it must test
    ''' HasValue before using Value.
    ''' </summary>
    Private _Id As System.Nullable(Of Integer)


    ''' <summary>
    ''' Holds date and time together, so two values on the same day but at different times are
    ''' unequal to the setter.
    ''' </summary>
    Private _Datum As System.Nullable(Of Date)


    ''' <summary>
    ''' The Text type lives only in DbType; the String field itself holds any length and any
    ''' characters.
    ''' </summary>
    Private _Zamerenipece As String


    ''' <summary>
    ''' Must keep the exact spelling used in the POPIS_SITUACE attribute's Storage value; renaming
    ''' the field without updating the attribute breaks the mapping.
    ''' </summary>
    Private _POPIS_SITUACE As String


    Private _Oscil As String


    Private _Poznamka As String


    ''' <summary>
    ''' Same Nullable(Of Date) shape as _Datum, so Datum &lt; Revize yields Nothing when either is
    ''' Nothing, and an If on that result takes the False branch.
    ''' </summary>
    Private _Revize As System.Nullable(Of Date)


    Private _Hodnoceni_klient As String


    Private _Hodnoceni_organizace As String


    Private _Vlastnizdroje As String


    Private _Rizika As String


    Private _Klicovy As String


    Private _Klicovytelefon As String


    Private _Titul As String


    Private _Prajm As String


    Private _Ulice As String


    ''' <summary>
    ''' Kept as a string, so leading zeros survive: "01234" stays five characters, where an Integer
    ''' would give 1234.
    ''' </summary>
    Private _Psc As String


    ''' <summary>
    ''' _Ulice through _Telefon are independent strings; ADRESA arrives as its own result column and
    ''' is not built from them here.
    ''' </summary>
    Private _Mesto As String


    Private _Telefon As String


    ''' <summary>
    ''' DateTime columns arrive as Nullable(Of Date); a NULL birth value is Nothing, so compute ages
    ''' only after checking HasValue.
    ''' </summary>
    Private _Narozendne As System.Nullable(Of Date)


    Private _Diagnoza As String


    Private _Pohyblivost As String


    Private _Klic As String


    ''' <summary>
    ''' No Name, so the procedure must return a column called ADRESA. Its declared length of 99 is
    ''' not enforced by the setter.
    ''' </summary>
    Private _ADRESA As String


    ''' <summary>
    ''' Nullable ordering value. With the default comparer Nothing sorts before every number, so
    ''' rows with Nothing, 2 and 1 come out as Nothing, 1, 2.
    ''' </summary>
    Private _PORADI As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create each row, then writes column
    ''' values straight into the Storage fields, so the property setters below do not run while rows
    ''' are read.
    ''' </summary>
    Public Sub New()
        ' Only the Object constructor runs, so every field starts as Nothing and a row nobody
        ' filled reports Nothing from every property.
        MyBase.New
    End Sub


    ''' <summary>
    ''' Storage makes LINQ to SQL read and write _Id directly, and Name matches the result column
    ''' id; the setter does not check values against DbType Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Id", DbType:="Int", Name:="id")>
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            ' Nullable Equals: Nothing equals Nothing and 5 equals 5, so those writes are skipped,
            ' while Nothing against 0 is unequal and 0 is stored; no event is raised either way.
            If (Me._Id.Equals(value) = false) Then
                Me._Id = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The mapping uses Name and Storage, so the property could be renamed while the lowercase
    ''' column datum still binds, provided both stay as they are.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime", Name:="datum")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            ' DateTime equality compares ticks only and ignores Kind, so assigning a Utc value
            ' with the same ticks as the stored Local one is skipped and the field keeps Kind
            ' Local.
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Text columns map to plain Strings; an empty database value reads as "", a NULL one as
    ''' Nothing, and the setter treats those two as different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Zamerenipece", DbType:="Text", Name:="zamerenipece")>
    Public Property Zamerenipece() As String
        Get
            Return Me._Zamerenipece
        End Get
        Set
            ' String.Equals here is ordinal and case-sensitive: replacing "abc" with "ABC" writes
            ' the new value, while replacing Nothing with Nothing does not.
            If (String.Equals(Me._Zamerenipece, value) = false) Then
                Me._Zamerenipece = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The only Text column here without a Name attribute, so its result column name must equal the
    ''' property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS_SITUACE", DbType:="Text")>
    Public Property POPIS_SITUACE() As String
        Get
            Return Me._POPIS_SITUACE
        End Get
        Set
            If (String.Equals(Me._POPIS_SITUACE, value) = false) Then
                Me._POPIS_SITUACE = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Oscil", DbType:="Text", Name:="oscil")>
    Public Property Oscil() As String
        Get
            Return Me._Oscil
        End Get
        Set
            If (String.Equals(Me._Oscil, value) = false) Then
                Me._Oscil = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Poznamka", DbType:="Text", Name:="poznamka")>
    Public Property Poznamka() As String
        Get
            Return Me._Poznamka
        End Get
        Set
            If (String.Equals(Me._Poznamka, value) = false) Then
                Me._Poznamka = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' A second date on the same row; either date can be Nothing on its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Revize", DbType:="DateTime", Name:="revize")>
    Public Property Revize() As System.Nullable(Of Date)
        Get
            ' Returns the stored Nullable as is; no default date is substituted for Nothing.
            Return Me._Revize
        End Get
        Set
            ' Compared independently of Datum; a change to one date never touches the other field.
            If (Me._Revize.Equals(value) = false) Then
                Me._Revize = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodnoceni_klient", DbType:="Text", Name:="hodnoceni_klient")>
    Public Property Hodnoceni_klient() As String
        Get
            Return Me._Hodnoceni_klient
        End Get
        Set
            If (String.Equals(Me._Hodnoceni_klient, value) = false) Then
                Me._Hodnoceni_klient = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodnoceni_organizace", DbType:="Text", Name:="hodnoceni_organizace")>
    Public Property Hodnoceni_organizace() As String
        Get
            Return Me._Hodnoceni_organizace
        End Get
        Set
            If (String.Equals(Me._Hodnoceni_organizace, value) = false) Then
                Me._Hodnoceni_organizace = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Vlastnizdroje", DbType:="Text", Name:="vlastnizdroje")>
    Public Property Vlastnizdroje() As String
        Get
            Return Me._Vlastnizdroje
        End Get
        Set
            If (String.Equals(Me._Vlastnizdroje, value) = false) Then
                Me._Vlastnizdroje = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rizika", DbType:="Text", Name:="rizika")>
    Public Property Rizika() As String
        Get
            Return Me._Rizika
        End Get
        Set
            If (String.Equals(Me._Rizika, value) = false) Then
                Me._Rizika = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Declared NVarChar(36), the same size as Prajm; neither setter trims or checks length, so a
    ''' 40-character string is stored whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klicovy", DbType:="NVarChar(36)", Name:="klicovy")>
    Public Property Klicovy() As String
        Get
            Return Me._Klicovy
        End Get
        Set
            If (String.Equals(Me._Klicovy, value) = false) Then
                Me._Klicovy = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Klicovytelefon and Telefon both declare NVarChar(30) but are separate columns with separate
    ''' setters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klicovytelefon", DbType:="NVarChar(30)", Name:="klicovytelefon")>
    Public Property Klicovytelefon() As String
        Get
            Return Me._Klicovytelefon
        End Get
        Set
            If (String.Equals(Me._Klicovytelefon, value) = false) Then
                Me._Klicovytelefon = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Titul", DbType:="NVarChar(10)", Name:="titul")>
    Public Property Titul() As String
        Get
            Return Me._Titul
        End Get
        Set
            If (String.Equals(Me._Titul, value) = false) Then
                ' A value longer than the declared ten characters is still stored; the setter
                ' never truncates.
                Me._Titul = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Prajm", DbType:="NVarChar(36)", Name:="prajm")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)", Name:="ulice")>
    Public Property Ulice() As String
        Get
            Return Me._Ulice
        End Get
        Set
            If (String.Equals(Me._Ulice, value) = false) Then
                Me._Ulice = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Ordinal string comparison: "01234" and "1234" differ, so the setter stores the new value
    ''' instead of treating them as the same number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Psc", DbType:="NVarChar(5)", Name:="psc")>
    Public Property Psc() As String
        Get
            Return Me._Psc
        End Get
        Set
            If (String.Equals(Me._Psc, value) = false) Then
                Me._Psc = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Mesto", DbType:="NVarChar(50)", Name:="mesto")>
    Public Property Mesto() As String
        Get
            Return Me._Mesto
        End Get
        Set
            If (String.Equals(Me._Mesto, value) = false) Then
                Me._Mesto = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Telefon", DbType:="NVarChar(30)", Name:="telefon")>
    Public Property Telefon() As String
        Get
            Return Me._Telefon
        End Get
        Set
            ' Ordinal compare: "123 456" and "123456" differ, so a change in spacing alone is
            ' stored.
            If (String.Equals(Me._Telefon, value) = false) Then
                Me._Telefon = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Narozendne", DbType:="DateTime", Name:="narozendne")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' Nothing compared with a date is unequal, so clearing a known birth date to Nothing
            ' is stored.
            If (Me._Narozendne.Equals(value) = false) Then
                Me._Narozendne = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' NText keeps Unicode, unlike the Text columns above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Diagnoza", DbType:="NText", Name:="diagnoza")>
    Public Property Diagnoza() As String
        Get
            Return Me._Diagnoza
        End Get
        Set
            ' Same ordinal comparison as the Text columns; the NText type changes nothing in the
            ' setter.
            If (String.Equals(Me._Diagnoza, value) = false) Then
                Me._Diagnoza = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pohyblivost", DbType:="NVarChar(30)", Name:="pohyblivost")>
    Public Property Pohyblivost() As String
        Get
            Return Me._Pohyblivost
        End Get
        Set
            If (String.Equals(Me._Pohyblivost, value) = false) Then
                Me._Pohyblivost = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klic", DbType:="NVarChar(30)", Name:="klic")>
    Public Property Klic() As String
        Get
            Return Me._Klic
        End Get
        Set
            If (String.Equals(Me._Klic, value) = false) Then
                Me._Klic = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' With no Name, the mapping falls back to the property name, so renaming ADRESA changes the
    ''' result column this property expects.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA", DbType:="NVarChar(99)")>
    Public Property ADRESA() As String
        Get
            Return Me._ADRESA
        End Get
        Set
            If (String.Equals(Me._ADRESA, value) = false) Then
                Me._ADRESA = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set
            ' Writing 3 over 3 is skipped; writing Nothing over 3 stores Nothing, and Nothing over
            ' Nothing is skipped.
            If (Me._PORADI.Equals(value) = false) Then
                Me._PORADI = value
            End If
        End Set
    End Property

End Class
