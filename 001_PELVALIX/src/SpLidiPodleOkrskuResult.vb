' Holds one name-and-count row from LINQ to SQL, matching the columns nazev and pocet through
' their Name settings, with nazev declared NVarChar(25) and pocet a nullable Int.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLidiPodleOkrskuResult

    Private _Nazev As String

    Private _Pocet As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' NVarChar keeps Unicode text, unlike the VarChar(200) nazev column of
    ''' SpLidiPodleDonatoruResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(25)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="Int")>
    Public Property Pocet() As System.Nullable(Of Integer)
        Get
            Return Me._Pocet
        End Get
        Set
            If (Me._Pocet.Equals(value) = False) Then
                Me._Pocet = value
            End If
        End Set
    End Property
End Class
