' Carries one row of an eight-column result set from LINQ to SQL: five nullable integers, a text,
' a bit and a date column. Its first six columns are the same as those of SpMPSV2010CDSResult,
' SpMPSV2010DSResult and SpMPSV2010Result, and it adds hodinterennich and navstevterennich.
' Storage lets the mapper fill the private fields directly, and a property setter assigns its
' field only on a changed value.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpMPSV2010OAResult

    ''' <summary>
    ''' Each Nullable field reads as Nothing when its column is NULL.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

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

    ''' <summary>
    ''' Name links the column prajm to the property Prajm; NVarChar(36) caps it at 36 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            ' OSCIS has no Name, so its column is matched by the member name; a change from 7 to 8
            ' is written.
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            ' A Nullable(Of Boolean) set from False to Nothing stores Nothing, since a False value
            ' never equals a null reference.
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' Dates compare by ticks: the same instant writes nothing, and one tick later is
            ' stored.
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int")>
    Public Property OKPCILOVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get
        Set
            If (Me._OKPCILOVA.Equals(value) = False) Then
                Me._OKPCILOVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name matches the lowercase column hodinterennich, read as a nullable Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinterennich", Storage:="_Hodinterennich", DbType:="Int")>
    Public Property Hodinterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinterennich
        End Get
        Set
            If (Me._Hodinterennich.Equals(value) = False) Then
                Me._Hodinterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            ' With _Navstevterennich = 2 and value = 2, Equals is True and the field stays as it
            ' is.
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property
End Class
