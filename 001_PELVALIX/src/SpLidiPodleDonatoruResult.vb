' Maps a result row of two columns, nazev and pocet, onto the properties Nazev and Pocet; the Name
' setting in each attribute gives the column name in the result set, while Storage points LINQ to
' SQL at the backing field.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpLidiPodleDonatoruResult

    Private _Nazev As String

    Private _Pocet As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(200)")>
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
            ' Setting Pocet from 4 to 4 makes no assignment, while Nothing to 0 does.
            If (Me._Pocet.Equals(value) = False) Then
                Me._Pocet = value
            End If
        End Set
    End Property
End Class
