' Holds one result row of three columns read through LINQ to SQL: the Int ID, the VarChar(10)
' Palivo and the Int Auta. LINQ to SQL writes each private field directly through the Storage name
' in its ColumnAttribute. The setters replace a field only when the new value differs from the
' current one.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisPalivaResult

    Private _ID As System.Nullable(Of Integer)

    Private _Palivo As String

    Private _Auta As System.Nullable(Of Integer)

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
    ''' Palivo has the same VarChar(10) column type as the Palivo column of SpPS9CisAutaResult.
    ''' Neither class checks or links the two values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Palivo", DbType:="VarChar(10)")>
    Public Property Palivo() As String
        Get
            Return Me._Palivo
        End Get
        Set
            If (String.Equals(Me._Palivo, value) = False) Then
                Me._Palivo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Auta has no Name, so the result must contain a column called Auta for this field to be set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Auta", DbType:="Int")>
    Public Property Auta() As System.Nullable(Of Integer)
        Get
            Return Me._Auta
        End Get
        Set
            If (Me._Auta.Equals(value) = False) Then
                Me._Auta = value
            End If
        End Set
    End Property
End Class
