' Holds one result row of 31 columns and holds no logic beyond compare-then-assign setters. LINQ
' to SQL fills it through the Storage fields named in each attribute. An ID, a name-like pair and
' 21 VarChar(5) text columns make up most of the row, along with two VarChar(100) columns, two
' VarChar(7) columns, a last-login date, a login count and a linked text value. Many columns carry
' names with spaces, dots or diacritics. Those reach their properties through the Name argument,
' while the rest match by property name.
Partial Public Class SpSeznamObeduResult

    ''' <summary>
    ''' ID is nullable, so a NULL column reads as Nothing rather than 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _ID_NAZEV As String

    ''' <summary>
    ''' Field names keep the odd casing of their properties because each Storage string must spell
    ''' its field exactly.
    ''' </summary>
    Private _UžIvatel As String

    ''' <summary>
    ''' Stav and Desktop are VarChar(7), a little wider than the 21 VarChar(5) columns.
    ''' </summary>
    Private _Stav As String

    Private _SpráVce As String

    Private _PracovníCi As String

    Private _Klienti As String

    Private _LidskéZdroje As String

    Private _ÚKony As String

    Private _ÚčTováNí As String

    Private _ČTečKy As String

    Private _ZáMkyPéčE As String

    Private _ZáMkyKlient As String

    Private _ŠEtřEní As String

    Private _ZáZnamy As String

    Private _Kontakty As String

    Private _Standardy As String

    Private _Smlouvy As String

    Private _StížNosti As String

    Private _Plachta As String

    Private _Dokumenty As String

    Private _Okrsky As String

    Private _Pokladny As String

    Private _ZáMkyZáZnamů As String

    Private _ZáMkyIPP As String

    Private _ZáMkyDocháZky As String

    Private _GDPR As String

    Private _Desktop As String

    Private _Posl_PřIhlášEní As System.Nullable(Of Date)

    Private _PočEtPřIhlášEní As System.Nullable(Of Integer)

    Private _SváZanýPracovníK As String

    ''' <summary>
    ''' No field is initialised here, so all 31 stay Nothing until the reader or a caller assigns
    ''' them.
    ''' </summary>
    Public Sub New()
        Call MyBase.New()
    End Sub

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

    ''' <summary>
    ''' Without a Name argument this property is matched to the column called ID_NAZEV.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_NAZEV", DbType:="NVarChar(128)")>
    Public Property ID_NAZEV() As String
        Get
            Return Me._ID_NAZEV
        End Get
        Set
            ' VB keywords ignore case, so this lowercase false compares exactly like the other
            ' setters.
            If (String.Equals(Me._ID_NAZEV, Value) = false) Then
                Me._ID_NAZEV = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name ties the property to the column text "Uživatel", so the property can be renamed freely,
    ''' but the Name string must follow any change to the column alias.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Uživatel", Storage:="_UžIvatel", DbType:="NVarChar(128)")>
    Public Property UžIvatel() As String
        Get
            Return Me._UžIvatel
        End Get
        Set
            If (String.Equals(Me._UžIvatel, Value) = False) Then
                Me._UžIvatel = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Stav", DbType:="VarChar(7)")>
    Public Property Stav() As String
        Get
            Return Me._Stav
        End Get
        Set
            If (String.Equals(Me._Stav, Value) = False) Then
                Me._Stav = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The VarChar(5) columns are held as plain strings; the class parses none of them, so callers
    ''' compare the raw text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Správce", Storage:="_SpráVce", DbType:="VarChar(5)")>
    Public Property SpráVce() As String
        Get
            Return Me._SpráVce
        End Get
        Set
            If (String.Equals(Me._SpráVce, Value) = False) Then
                Me._SpráVce = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovníci", Storage:="_PracovníCi", DbType:="VarChar(5)")>
    Public Property PracovníCi() As String
        Get
            Return Me._PracovníCi
        End Get
        Set
            If (String.Equals(Me._PracovníCi, Value) = False) Then
                Me._PracovníCi = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klienti", DbType:="VarChar(5)")>
    Public Property Klienti() As String
        Get
            Return Me._Klienti
        End Get
        Set
            If (String.Equals(Me._Klienti, Value) = False) Then
                Me._Klienti = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' "Lidské zdroje" contains a space, which no VB identifier can hold, so this column is
    ''' reachable only through Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Lidské zdroje", Storage:="_LidskéZdroje", DbType:="VarChar(5)")>
    Public Property LidskéZdroje() As String
        Get
            Return Me._LidskéZdroje
        End Get
        Set
            If (String.Equals(Me._LidskéZdroje, Value) = False) Then
                Me._LidskéZdroje = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Úkony", Storage:="_ÚKony", DbType:="VarChar(5)")>
    Public Property ÚKony() As String
        Get
            Return Me._ÚKony
        End Get
        Set
            If (String.Equals(Me._ÚKony, Value) = False) Then
                Me._ÚKony = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Účtování", Storage:="_ÚčTováNí", DbType:="VarChar(5)")>
    Public Property ÚčTováNí() As String
        Get
            Return Me._ÚčTováNí
        End Get
        Set
            If (String.Equals(Me._ÚčTováNí, Value) = False) Then
                Me._ÚčTováNí = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čtečky", Storage:="_ČTečKy", DbType:="VarChar(5)")>
    Public Property ČTečKy() As String
        Get
            Return Me._ČTečKy
        End Get
        Set
            If (String.Equals(Me._ČTečKy, Value) = False) Then
                Me._ČTečKy = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column names such as "Zámky Péče" mix spaces and capitals, so each Name string must match
    ''' the query's alias character for character.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Zámky Péče", Storage:="_ZáMkyPéčE", DbType:="VarChar(5)")>
    Public Property ZáMkyPéčE() As String
        Get
            Return Me._ZáMkyPéčE
        End Get
        Set
            If (String.Equals(Me._ZáMkyPéčE, Value) = False) Then
                Me._ZáMkyPéčE = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Zámky Klient", Storage:="_ZáMkyKlient", DbType:="VarChar(5)")>
    Public Property ZáMkyKlient() As String
        Get
            Return Me._ZáMkyKlient
        End Get
        Set
            If (String.Equals(Me._ZáMkyKlient, Value) = False) Then
                Me._ZáMkyKlient = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Šetření", Storage:="_ŠEtřEní", DbType:="VarChar(5)")>
    Public Property ŠEtřEní() As String
        Get
            Return Me._ŠEtřEní
        End Get
        Set
            If (String.Equals(Me._ŠEtřEní, Value) = False) Then
                Me._ŠEtřEní = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Záznamy", Storage:="_ZáZnamy", DbType:="VarChar(5)")>
    Public Property ZáZnamy() As String
        Get
            Return Me._ZáZnamy
        End Get
        Set
            If (String.Equals(Me._ZáZnamy, Value) = False) Then
                Me._ZáZnamy = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kontakty", DbType:="VarChar(5)")>
    Public Property Kontakty() As String
        Get
            Return Me._Kontakty
        End Get
        Set
            If (String.Equals(Me._Kontakty, Value) = False) Then
                Me._Kontakty = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Standardy", DbType:="VarChar(5)")>
    Public Property Standardy() As String
        Get
            Return Me._Standardy
        End Get
        Set
            If (String.Equals(Me._Standardy, Value) = False) Then
                Me._Standardy = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Smlouvy", DbType:="VarChar(5)")>
    Public Property Smlouvy() As String
        Get
            Return Me._Smlouvy
        End Get
        Set
            If (String.Equals(Me._Smlouvy, Value) = False) Then
                Me._Smlouvy = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Stížnosti", Storage:="_StížNosti", DbType:="VarChar(5)")>
    Public Property StížNosti() As String
        Get
            Return Me._StížNosti
        End Get
        Set
            If (String.Equals(Me._StížNosti, Value) = False) Then
                Me._StížNosti = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Plachta", DbType:="VarChar(5)")>
    Public Property Plachta() As String
        Get
            Return Me._Plachta
        End Get
        Set
            If (String.Equals(Me._Plachta, Value) = False) Then
                Me._Plachta = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dokumenty", DbType:="VarChar(5)")>
    Public Property Dokumenty() As String
        Get
            Return Me._Dokumenty
        End Get
        Set
            If (String.Equals(Me._Dokumenty, Value) = False) Then
                Me._Dokumenty = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Okrsky and Pokladny are VarChar(100), much wider than the five-character columns around
    ''' them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsky", DbType:="VarChar(100)")>
    Public Property Okrsky() As String
        Get
            Return Me._Okrsky
        End Get
        Set
            If (String.Equals(Me._Okrsky, Value) = False) Then
                Me._Okrsky = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pokladny", DbType:="VarChar(100)")>
    Public Property Pokladny() As String
        Get
            Return Me._Pokladny
        End Get
        Set
            If (String.Equals(Me._Pokladny, Value) = False) Then
                Me._Pokladny = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Zámky Záznamů", Storage:="_ZáMkyZáZnamů", DbType:="VarChar(5)")>
    Public Property ZáMkyZáZnamů() As String
        Get
            Return Me._ZáMkyZáZnamů
        End Get
        Set
            If (String.Equals(Me._ZáMkyZáZnamů, Value) = False) Then
                Me._ZáMkyZáZnamů = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Zámky IPP", Storage:="_ZáMkyIPP", DbType:="VarChar(5)")>
    Public Property ZáMkyIPP() As String
        Get
            Return Me._ZáMkyIPP
        End Get
        Set
            If (String.Equals(Me._ZáMkyIPP, Value) = False) Then
                Me._ZáMkyIPP = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Zámky docházky", Storage:="_ZáMkyDocháZky", DbType:="VarChar(5)")>
    Public Property ZáMkyDocháZky() As String
        Get
            Return Me._ZáMkyDocháZky
        End Get
        Set
            If (String.Equals(Me._ZáMkyDocháZky, Value) = False) Then
                Me._ZáMkyDocháZky = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' GDPR and the other columns without Name are matched by their property name, so renaming one
    ''' of these properties breaks its mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GDPR", DbType:="VarChar(5)")>
    Public Property GDPR() As String
        Get
            Return Me._GDPR
        End Get
        Set
            If (String.Equals(Me._GDPR, Value) = False) Then
                Me._GDPR = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Desktop", DbType:="VarChar(7)")>
    Public Property Desktop() As String
        Get
            Return Me._Desktop
        End Get
        Set
            If (String.Equals(Me._Desktop, Value) = False) Then
                Me._Desktop = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' "Posl. přihlášení" holds both a dot and a space, so only Name can carry it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Posl. přihlášení", Storage:="_Posl_PřIhlášEní", DbType:="DateTime")>
    Public Property Posl_PřIhlášEní() As System.Nullable(Of Date)
        Get
            Return Me._Posl_PřIhlášEní
        End Get
        Set
            ' DateTime equality compares ticks and ignores Kind, so a Utc value with the same
            ' ticks as a held Local value is skipped and the old Kind stays.
            If (Me._Posl_PřIhlášEní.Equals(Value) = False) Then
                Me._Posl_PřIhlášEní = Value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet přihlášení", Storage:="_PočEtPřIhlášEní", DbType:="Int")>
    Public Property PočEtPřIhlášEní() As System.Nullable(Of Integer)
        Get
            Return Me._PočEtPřIhlášEní
        End Get
        Set
            ' A NULL count arrives as Nothing, not 0; two Nothings compare equal and the write is
            ' skipped.
            If (Me._PočEtPřIhlášEní.Equals(Value) = False) Then
                Me._PočEtPřIhlášEní = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) holds Unicode text, unlike the VarChar columns above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Svázaný pracovník", Storage:="_SváZanýPracovníK", DbType:="NVarChar(36)")>
    Public Property SváZanýPracovníK() As String
        Get
            Return Me._SváZanýPracovníK
        End Get
        Set
            ' An empty string and Nothing are unequal here, so "" over Nothing is stored.
            If (String.Equals(Me._SváZanýPracovníK, Value) = False) Then
                Me._SváZanýPracovníK = Value
            End If
        End Set
    End Property
End Class
