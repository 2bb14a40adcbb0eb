' Item pairs an identifier with display text for use as a list entry. ToString returns VALUE, so
' controls that show objects through ToString display the text, while ID carries the key. The
' class also works as an IComparer that orders two Items by their text, and it declares
' PropertyChanged for change notification.
Imports System.ComponentModel
Imports System.Collections.Generic

Public Class Item
    Implements System.Collections.IComparer


    Implements INotifyPropertyChanged
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Private _ID As Object

    Private _VALUE As String

    ''' <summary>
    ''' New items start out editable.
    ''' </summary>
    Private _EDITABLE As Boolean = True

    Public Property ID() As Object
        Get
            Return _ID
        End Get
        Set(ByVal value As Object)
            _ID = value
        End Set
    End Property

    Public Property VALUE() As String
        Get
            Return Me._VALUE
        End Get
        Set(ByVal value As String)
            Me._VALUE = value
        End Set
    End Property

    Public Property EDITABLE() As Boolean
        Get
            Return Me._EDITABLE
        End Get
        Set(ByVal value As Boolean)
            Me._EDITABLE = value
        End Set
    End Property

    Public Sub New(ByVal id As Object, ByVal value As String)
        Me.ID = id
        Me.VALUE = value
    End Sub

    Public Overrides Function ToString() As String
        Return VALUE
    End Function

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' This compares the two arguments rather than this instance, using String.Compare on VALUE.
    ''' Both arguments must be Items, or the cast throws InvalidCastException.
    ''' </summary>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        Return String.Compare(CType(x, Item).VALUE, CType(y, Item).VALUE)
    End Function
End Class
