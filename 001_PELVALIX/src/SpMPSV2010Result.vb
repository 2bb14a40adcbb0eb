' Represents one row of a fourteen-column result set read through LINQ to SQL: eleven nullable
' integer columns, one text, one bit and one date. It has every column of SpMPSV2010OAResult plus
' six further integer columns. Each column attribute names a backing field through Storage for the
' mapper to fill, and each setter assigns only when the new value differs; the class neither
' computes nor checks anything across columns.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpMPSV2010Result

    ''' <summary>
    ''' Stays Nothing when the ID column is NULL; the other Nullable fields behave the same for
    ''' their own columns.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _Prajm As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _MUZ As System.Nullable(Of Boolean)

    Private _Narozendne As System.Nullable(Of Date)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _Hodinterennich As System.Nullable(Of Integer)

    Private _Hodinambulantnich As System.Nullable(Of Integer)

    Private _Navstevterennich As System.Nullable(Of Integer)

    Private _Navstevambulantnich As System.Nullable(Of Integer)

    Private _Mastravu As System.Nullable(Of Integer)

    Private _Pranizehleni As System.Nullable(Of Integer)

    Private _Velkynakup As System.Nullable(Of Integer)

    Private _Mapecizdarma As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is set, so ID is matched by the member name; the same holds for OSCIS, MUZ and
    ''' OKPCILOVA.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Worked case: _ID = 100 and value = 101 gives Equals False and stores 101, while
            ' value = 100 gives True and skips the write.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name ties the column prajm to Prajm; NVarChar(36) holds at most 36 Unicode characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            ' Ordinal, case-sensitive comparison: replacing "x" with "X" is stored, and so is
            ' replacing Nothing with an empty string.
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
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The bit is read into a Nullable(Of Boolean), so NULL is not folded into False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name matches the lowercase column narozendne, and its DateTime value lands in a nullable
    ''' .NET Date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set
            ' Two dates equal to the tick are equal, so setting an unchanged date writes nothing.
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
    ''' Each remaining column is a nullable Int matched by a lowercase Name, so a count of 0 and a
    ''' NULL stay different.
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

    ''' <summary>
    ''' hodinambulantnich and navstevambulantnich are the two columns this type adds beside the
    ''' hodinterennich and navstevterennich pair it shares with SpMPSV2010OAResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hodinambulantnich", Storage:="_Hodinambulantnich", DbType:="Int")>
    Public Property Hodinambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Hodinambulantnich
        End Get
        Set
            If (Me._Hodinambulantnich.Equals(value) = False) Then
                Me._Hodinambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevterennich", Storage:="_Navstevterennich", DbType:="Int")>
    Public Property Navstevterennich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevterennich
        End Get
        Set
            If (Me._Navstevterennich.Equals(value) = False) Then
                Me._Navstevterennich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="navstevambulantnich", Storage:="_Navstevambulantnich", DbType:="Int")>
    Public Property Navstevambulantnich() As System.Nullable(Of Integer)
        Get
            Return Me._Navstevambulantnich
        End Get
        Set
            ' From Nothing to 0, Equals is False, since a Nullable without a value equals only a
            ' null reference, and 0 is written.
            If (Me._Navstevambulantnich.Equals(value) = False) Then
                Me._Navstevambulantnich = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mastravu", Storage:="_Mastravu", DbType:="Int")>
    Public Property Mastravu() As System.Nullable(Of Integer)
        Get
            Return Me._Mastravu
        End Get
        Set
            If (Me._Mastravu.Equals(value) = False) Then
                Me._Mastravu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' pranizehleni, velkynakup and mapecizdarma, together with mastravu, are columns that
    ''' SpMPSV2010OAResult does not have.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pranizehleni", Storage:="_Pranizehleni", DbType:="Int")>
    Public Property Pranizehleni() As System.Nullable(Of Integer)
        Get
            Return Me._Pranizehleni
        End Get
        Set
            If (Me._Pranizehleni.Equals(value) = False) Then
                Me._Pranizehleni = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="velkynakup", Storage:="_Velkynakup", DbType:="Int")>
    Public Property Velkynakup() As System.Nullable(Of Integer)
        Get
            Return Me._Velkynakup
        End Get
        Set
            If (Me._Velkynakup.Equals(value) = False) Then
                Me._Velkynakup = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mapecizdarma", Storage:="_Mapecizdarma", DbType:="Int")>
    Public Property Mapecizdarma() As System.Nullable(Of Integer)
        Get
            Return Me._Mapecizdarma
        End Get
        Set
            ' From 9 to Nothing, the comparison returns False and Nothing is stored, clearing the
            ' value.
            If (Me._Mapecizdarma.Equals(value) = False) Then
                Me._Mapecizdarma = value
            End If
        End Set
    End Property
End Class
