' Holds one result row of ten columns, nine of them strings and one a nullable Bit, each mapped by
' LINQ to SQL to a private field that it fills directly while reading. Setters compare before
' assigning and raise no change notification.
Partial Public Class SpKontaktResult

    Private _Prajm As String

    Private _Ulice As String

    Private _Psc As String

    Private _Mesto As String

    Private _Telefon As String

    Private _Typ As String

    Private _Vztah As String

    Private _INFORMOVAT As String

    ''' <summary>
    ''' A nullable Boolean read from a Bit column, so it has three states: True, False, and empty
    ''' when the column is NULL.
    ''' </summary>
    Private _JEVYCHOZI As System.Nullable(Of Boolean)

    ''' <summary>
    ''' A separate VarChar(17) column that this class does not compute from JEVYCHOZI; setting one
    ''' property leaves the other untouched, so the two can disagree after an edit.
    ''' </summary>
    Private _JEVYCHOZI_TEXT As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The seven lower-case Name values, prajm through vztah, map columns onto capitalised
    ''' properties; INFORMOVAT, JEVYCHOZI and JEVYCHOZI_TEXT have no Name and match by their
    ''' upper-case property names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ulice", Storage:="_Ulice", DbType:="NVarChar(40)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="psc", Storage:="_Psc", DbType:="NVarChar(5)")>
    Public Property Psc() As String
        Get
            Return Me._Psc
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Psc, value) = False) Then
                Me._Psc = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesto", Storage:="_Mesto", DbType:="NVarChar(50)")>
    Public Property Mesto() As String
        Get
            Return Me._Mesto
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Mesto, value) = False) Then
                Me._Mesto = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(74), much wider than the 30-character phone columns in SpKartaKlientaResult, so a
    ''' value from here may not fit a column of that width in the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="telefon", Storage:="_Telefon", DbType:="NVarChar(74)")>
    Public Property Telefon() As String
        Get
            Return Me._Telefon
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Telefon, value) = False) Then
                Me._Telefon = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(12) and non-Unicode, unlike the neighbouring NVarChar columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="typ", Storage:="_Typ", DbType:="VarChar(12)")>
    Public Property Typ() As String
        Get
            Return Me._Typ
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Typ, value) = False) Then
                Me._Typ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="vztah", Storage:="_Vztah", DbType:="NVarChar(20)")>
    Public Property Vztah() As String
        Get
            Return Me._Vztah
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Vztah, value) = False) Then
                Me._Vztah = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same VarChar(29) as KONTAKT_INFORMOVAT in SpKartaKlientaResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INFORMOVAT", DbType:="VarChar(29)")>
    Public Property INFORMOVAT() As String
        Get
            Return Me._INFORMOVAT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._INFORMOVAT, value) = False) Then
                Me._INFORMOVAT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEVYCHOZI", DbType:="Bit")>
    Public Property JEVYCHOZI() As System.Nullable(Of Boolean)
        Get
            Return Me._JEVYCHOZI
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Boxed comparison on Nullable(Of Boolean): empty versus Nothing is equal and skips
            ' the write, but False versus Nothing is unequal, so clearing a False value does
            ' assign.
            If (Me._JEVYCHOZI.Equals(value) = False) Then
                Me._JEVYCHOZI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEVYCHOZI_TEXT", DbType:="VarChar(17)")>
    Public Property JEVYCHOZI_TEXT() As String
        Get
            Return Me._JEVYCHOZI_TEXT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEVYCHOZI_TEXT, value) = False) Then
                Me._JEVYCHOZI_TEXT = value
            End If
        End Set
    End Property
End Class
