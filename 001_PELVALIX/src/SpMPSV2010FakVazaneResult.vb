' Holds one row of a two-column result: a nullable integer ID, matched by its member name, and a
' nazev text declared NVarChar(128), mapped by Name onto the Nazev property.
Imports System
Imports System.Data.Linq.Mapping

Public Class SpMPSV2010FakVazaneResult

    Private _ID As System.Nullable(Of Integer)

    Private _Nazev As String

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(128)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            ' Setting text equal to the stored value, compared ordinally and case-sensitively,
            ' writes nothing.
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class
