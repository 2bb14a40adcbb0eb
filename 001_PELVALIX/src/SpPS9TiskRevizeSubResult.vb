''' <summary>
''' Holds one row of another query result for LINQ to SQL, as seven string properties. Their
''' ColumnAttribute gives Storage and DbType but no Name, so the mapper matches each result column
''' by property name. Every one of those names must therefore match a column name the query returns.
''' As in the other result classes, materialization writes the fields directly. The setters assign
''' only when the new string differs ordinally from the stored one.
''' </summary>
Public Class SpPS9TiskRevizeSubResult


    Private _NAZEV As String


    Private _PRAJM As String


    Private _CETNOST As String


    Private _POPIS As String


    Private _ZPUSOBPODPORY As String


    Private _POMUCKY_UPRAVA_PROSTREDI As String


    Private _RIZIKA As String


    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' VarChar(150) and the other lengths describe the column for the mapper only, and nothing here
    ''' enforces them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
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
    ''' PRAJM is the only NVarChar column in this class. The remaining columns are declared as
    ''' VarChar or Text.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")> _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing when the field already holds Nothing changes nothing, because
            ' String.Equals treats two null references as equal.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CETNOST", DbType:="VarChar(255)")> _
    Public Property CETNOST() As String
        Get
            Return Me._CETNOST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CETNOST, value) = False) Then
                Me._CETNOST = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Text DbType declares no length. POPIS, ZPUSOBPODPORY, POMUCKY_UPRAVA_PROSTREDI and
    ''' RIZIKA all share this type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="Text")> _
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POPIS, value) = False) Then
                Me._POPIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBPODPORY", DbType:="Text")> _
    Public Property ZPUSOBPODPORY() As String
        Get
            Return Me._ZPUSOBPODPORY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZPUSOBPODPORY, value) = False) Then
                Me._ZPUSOBPODPORY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POMUCKY_UPRAVA_PROSTREDI", DbType:="Text")> _
    Public Property POMUCKY_UPRAVA_PROSTREDI() As String
        Get
            Return Me._POMUCKY_UPRAVA_PROSTREDI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POMUCKY_UPRAVA_PROSTREDI, value) = False) Then
                Me._POMUCKY_UPRAVA_PROSTREDI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIZIKA", DbType:="Text")> _
    Public Property RIZIKA() As String
        Get
            Return Me._RIZIKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RIZIKA, value) = False) Then
                Me._RIZIKA = value
            End If
        End Set
    End Property

End Class
