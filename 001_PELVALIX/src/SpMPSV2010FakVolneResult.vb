' Holds a single VarChar(150) column, nazev, from a LINQ to SQL result row, read through the Nazev
' property and stored only when a set changes the text.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpMPSV2010FakVolneResult

    Private _Nazev As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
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
End Class
