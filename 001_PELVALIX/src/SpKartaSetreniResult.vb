' Holds one result row of twelve columns, three of them nullable dates and the other nine strings,
' each mapped by a LINQ to SQL ColumnAttribute to a private storage field. LINQ to SQL builds the
' instance with the parameterless constructor and writes column values straight into those fields.
' The setters serve code that edits the object afterwards and skip the assignment when nothing
' changed. Several columns share names with ones in SpKartaKlientaResult but are declared with
' different widths or mappings here.
Partial Public Class SpKartaSetreniResult

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _RODNE As String

    Private _TELEFON As String

    Private _Rodinnystav As String

    Private _PODANO As System.Nullable(Of Date)

    Private _SETRENO As System.Nullable(Of Date)

    Private _POZNAMKA As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' NVarChar(12), three characters narrower than KLIENT_JMENO in SpKartaKlientaResult; neither
    ''' setter checks its width, so values moved between the two classes are not trimmed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(12)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped without Name, so the result column is matched by the upper-case property name
    ''' NAROZENDNE, whereas SpKartaKlientaResult maps its counterpart through Name as narozendne.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime")>
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Boxed Nullable comparison: an empty field and Nothing compare equal and nothing is
            ' written; an empty field and any date compare unequal and the date is assigned.
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me._NAROZENDNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Thirteen characters wide and stored as text rather than a number, so leading zeros and any
    ''' non-digit characters come through exactly as the database returns them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)")>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TELEFON, value) = False) Then
                Me._TELEFON = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(12) here, while SpKartaKlientaResult declares its Rodinnystav as VarChar(9); both
    ''' map to the lower-case column rodinnystav.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rodinnystav", Storage:="_Rodinnystav", DbType:="VarChar(12)")>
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

    ''' <summary>
    ''' PODANO and SETRENO are independent nullable DateTime columns. Nothing here requires one to
    ''' be set before the other or checks their order, so either may be empty while the other holds
    ''' a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PODANO", DbType:="DateTime")>
    Public Property PODANO() As System.Nullable(Of Date)
        Get
            Return Me._PODANO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._PODANO.Equals(value) = False) Then
                Me._PODANO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETRENO", DbType:="DateTime")>
    Public Property SETRENO() As System.Nullable(Of Date)
        Get
            Return Me._SETRENO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._SETRENO.Equals(value) = False) Then
                Me._SETRENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText with no declared width, making this the only string property in the class without a
    ''' length limit on the database side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText")>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property
End Class
