' Holds one result row of five columns read through LINQ to SQL. The columns are an ID, a Unicode
' name, a Bit flag and two Int counts. ColumnAttribute maps each to a Nullable or String field
' that LINQ to SQL writes directly through its Storage name. The setters compare before assigning
' and keep the field on an equal value.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisFunkceResult

    Private _ID As System.Nullable(Of Integer)

    Private _NáZev As String

    Private _PečOvatelka As System.Nullable(Of Boolean)

    Private _PracovníKů As System.Nullable(Of Integer)

    Private _AktuáLníPracovníCi As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(30)")>
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = False) Then
                Me._NáZev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit reads into Boolean, held as Nullable, so the flag has three states: True, False, and
    ''' Nothing for a NULL column. In Visual Basic an If test on Nothing takes the False branch, so
    ''' NULL and False behave alike there unless HasValue is checked.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="Bit")>
    Public Property PečOvatelka() As System.Nullable(Of Boolean)
        Get
            Return Me._PečOvatelka
        End Get
        Set
            ' Nullable(Of Boolean).Equals treats False and Nothing as different, so assigning
            ' False over Nothing stores False.
            If (Me._PečOvatelka.Equals(value) = False) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovníků", Storage:="_PracovníKů", DbType:="Int")>
    Public Property PracovníKů() As System.Nullable(Of Integer)
        Get
            Return Me._PracovníKů
        End Get
        Set
            If (Me._PracovníKů.Equals(value) = False) Then
                Me._PracovníKů = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PracovníKů and AktuáLníPracovníCi are unrelated Int columns as far as this class is
    ''' concerned; neither is checked against the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Aktuální pracovníci", Storage:="_AktuáLníPracovníCi", DbType:="Int")>
    Public Property AktuáLníPracovníCi() As System.Nullable(Of Integer)
        Get
            Return Me._AktuáLníPracovníCi
        End Get
        Set
            If (Me._AktuáLníPracovníCi.Equals(value) = False) Then
                Me._AktuáLníPracovníCi = value
            End If
        End Set
    End Property
End Class
