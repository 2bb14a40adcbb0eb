''' <summary>
''' Holds one row of a LINQ to SQL result as 25 nullable or reference-typed values, one per mapped
''' column, with no logic beyond storage. LINQ to SQL matches each result column to a property
''' through its ColumnAttribute. It uses Name where the column name has spaces or diacritics and the
''' property name otherwise, and it fills the private field given by Storage. Every setter compares
''' before assigning, so setting an equal value leaves the instance unchanged. No member reads
''' another, so properties can be read or set in any order.
''' </summary>
Public Class SpPS9SeznamPracovnikuResult
    ''' <summary>
    ''' Value types are wrapped in Nullable because any result column may come back as SQL NULL. A
    ''' NULL Int arrives as a value with HasValue False, not as 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    Private _PříJmeníAJméNo As String
    Private _OsobníčíSlo As System.Nullable(Of Integer)
    Private _Ulice As String
    Private _PSČ As String
    Private _MěSto As String
    Private _Telefon As String
    Private _TelefonIPP As String
    Private _E_Mail As String
    Private _ČíSloOP As String
    Private _OběDy_PracovišTě As String
    Private _TRASA_BARVA As System.Nullable(Of Integer)
    Private _OběDCenaVš_Dny As System.Nullable(Of Decimal)
    Private _OběDCenaVíKend As System.Nullable(Of Decimal)
    Private _Status As String
    Private _Skupina1 As String
    Private _Skupina2 As String
    Private _PojišťOvna As String
    Private _DatumNarození As System.Nullable(Of Date)
    Private _MíStoNarození As String
    Private _VěK As System.Nullable(Of Integer)
    Private _VYKAZ_MPSV As System.Nullable(Of Boolean)
    Private _ANONYM As System.Nullable(Of Boolean)
    Private _PSEUDO As System.Nullable(Of Boolean)
    Private _Barva As System.Nullable(Of Integer)
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one instance per row before
    ''' filling its fields. The body only runs the Object base constructor, so every Nullable field
    ''' starts without a value and every String field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' With no Name argument, the column is matched by the property name ID. Storage:="_ID" makes
    ''' LINQ to SQL write the field directly, so the setter below does not run while rows are
    ''' materialized.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals is True when both sides lack a value or both hold the
            ' same number. Setting Nothing over Nothing, or 7 over 7, skips the write, while
            ' setting 7 over Nothing assigns.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Name holds the exact column name, with spaces and diacritics, which cannot be a VB
    ''' identifier, so the property uses a different spelling. Renaming the property keeps the
    ''' mapping, but changing Name breaks the match. NVarChar(36) describes the database column; the
    ''' setter does not check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(36)")>
    Public Property PříJmeníAJméNo() As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Nothing over Nothing is equal and skips the write, while an empty string over
            ' Nothing differs and is assigned.
            If (String.Equals(Me._PříJmeníAJméNo, value) = false) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>
    Public Property OsobníčíSlo() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlo
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OsobníčíSlo.Equals(value) = false) Then
                Me._OsobníčíSlo = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>
    Public Property Ulice() As String
        Get
            Return Me._Ulice
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Ulice, value) = false) Then
                Me._Ulice = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' PSČ is read as text of up to five characters, so the stored characters are kept exactly as
    ''' returned and never converted to a number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSČ", DbType:="NVarChar(5)")>
    Public Property PSČ() As String
        Get
            Return Me._PSČ
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSČ, value) = false) Then
                Me._PSČ = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Name maps the column "Město" to a property whose casing differs. VB identifiers ignore case
    ''' but not accents, so the mapping depends on Name, not on the spelling of the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>
    Public Property MěSto() As String
        Get
            Return Me._MěSto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MěSto, value) = false) Then
                Me._MěSto = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Telefon", DbType:="NVarChar(30)")>
    Public Property Telefon() As String
        Get
            Return Me._Telefon
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Telefon, value) = false) Then
                Me._Telefon = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Telefon IPP", Storage:="_TelefonIPP", DbType:="NVarChar(30)")>
    Public Property TelefonIPP() As String
        Get
            Return Me._TelefonIPP
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TelefonIPP, value) = false) Then
                Me._TelefonIPP = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' E-mail is VarChar, not NVarChar, so the database column holds non-Unicode text. The String
    ''' property still carries whatever comes back, up to the declared 254 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="E-mail", Storage:="_E_Mail", DbType:="VarChar(254)")>
    Public Property E_Mail() As String
        Get
            Return Me._E_Mail
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._E_Mail, value) = false) Then
                Me._E_Mail = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo OP", Storage:="_ČíSloOP", DbType:="NVarChar(12)")>
    Public Property ČíSloOP() As String
        Get
            Return Me._ČíSloOP
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ČíSloOP, value) = false) Then
                Me._ČíSloOP = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column name contains spaces and a hyphen, so Name is required here. The property stands
    ''' in an underscore for the separator.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obědy - pracoviště", Storage:="_OběDy_PracovišTě", DbType:="NVarChar(30)")>
    Public Property OběDy_PracovišTě() As String
        Get
            Return Me._OběDy_PracovišTě
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OběDy_PracovišTě, value) = false) Then
                Me._OběDy_PracovišTě = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' TRASA_BARVA is kept as a raw nullable Int; nothing in this class converts or interprets it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>
    Public Property TRASA_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA_BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._TRASA_BARVA.Equals(value) = false) Then
                Me._TRASA_BARVA = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Money maps to Decimal, which holds four-place money values such as 0.1 exactly, where Double
    ''' could not. A NULL price reads as HasValue False, not as zero, so any sum needs
    ''' GetValueOrDefault or a HasValue check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Oběd cena vš. dny", Storage:="_OběDCenaVš_Dny", DbType:="Money")>
    Public Property OběDCenaVš_Dny() As System.Nullable(Of Decimal)
        Get
            Return Me._OběDCenaVš_Dny
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OběDCenaVš_Dny.Equals(value) = false) Then
                Me._OběDCenaVš_Dny = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is a second, independent price column. The class never falls back from one price to the
    ''' other when either is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Oběd cena víkend", Storage:="_OběDCenaVíKend", DbType:="Money")>
    Public Property OběDCenaVíKend() As System.Nullable(Of Decimal)
        Get
            Return Me._OběDCenaVíKend
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OběDCenaVíKend.Equals(value) = false) Then
                Me._OběDCenaVíKend = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Status is plain VarChar(8) text; no set of allowed values is checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="VarChar(8)")>
    Public Property Status() As String
        Get
            Return Me._Status
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Status, value) = false) Then
                Me._Status = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Skupina1 and Skupina2 are separate VarChar(50) columns, and neither is derived from the
    ''' other.
    ''' </summary>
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pojišťovna", Storage:="_PojišťOvna", DbType:="NVarChar(30)")>
    Public Property PojišťOvna() As String
        Get
            Return Me._PojišťOvna
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PojišťOvna, value) = false) Then
                Me._PojišťOvna = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' DateTime maps to Nullable(Of Date). A NULL in "Datum narození" leaves HasValue False, and
    ''' reading .Value then throws InvalidOperationException.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození", Storage:="_DatumNarození", DbType:="DateTime")>
    Public Property DatumNarození() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarození
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DatumNarození.Equals(value) = false) Then
                Me._DatumNarození = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Místo narození", Storage:="_MíStoNarození", DbType:="NVarChar(20)")>
    Public Property MíStoNarození() As String
        Get
            Return Me._MíStoNarození
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MíStoNarození, value) = false) Then
                Me._MíStoNarození = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' VěK is filled from its own Int column. This class never computes it from DatumNarození, so
    ''' each holds exactly what the query returned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Věk", Storage:="_VěK", DbType:="Int")>
    Public Property VěK() As System.Nullable(Of Integer)
        Get
            Return Me._VěK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._VěK.Equals(value) = false) Then
                Me._VěK = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which has three states: True, False, or no value for NULL.
    ''' An If on .Value throws when the column was NULL, so callers should test HasValue or use
    ''' GetValueOrDefault.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYKAZ_MPSV", DbType:="Bit")>
    Public Property VYKAZ_MPSV() As System.Nullable(Of Boolean)
        Get
            Return Me._VYKAZ_MPSV
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._VYKAZ_MPSV.Equals(value) = false) Then
                Me._VYKAZ_MPSV = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ANONYM follows the same three-state Bit mapping as VYKAZ_MPSV.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit")>
    Public Property ANONYM() As System.Nullable(Of Boolean)
        Get
            Return Me._ANONYM
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._ANONYM.Equals(value) = false) Then
                Me._ANONYM = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSEUDO", DbType:="Bit")>
    Public Property PSEUDO() As System.Nullable(Of Boolean)
        Get
            Return Me._PSEUDO
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._PSEUDO.Equals(value) = false) Then
                Me._PSEUDO = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Barva is a separate Int column from TRASA_BARVA. The setter only stores the number and
    ''' applies no range check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barva", DbType:="Int")>
    Public Property Barva() As System.Nullable(Of Integer)
        Get
            Return Me._Barva
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Barva.Equals(value) = false) Then
                Me._Barva = value
            End If
        End Set
    End Property
End Class
