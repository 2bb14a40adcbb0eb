' Maps a row of dbo.OKPFAKULTATIVNI for LINQ to SQL: an identity key, a required name, and two
' child collections whose rows point back through their OKPFAKULTATIVNI column. Setters announce
' each change before and after writing, which is how a DataContext tracks edits. The child sets
' call back into this record whenever an item is added or removed, so each child's reference stays
' paired with the set holding it.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.OKPFAKULTATIVNI")>
Public Class OKPFAKULTATIVNI
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every PropertyChanging event, since the argument names no
    ''' property and never varies.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _OKPFAKULTATIVNISLUZBies As EntitySet(Of OKPFAKULTATIVNISLUZBY)

    Private _UKONs As EntitySet(Of UKON)

    Public Sub New()
        MyBase.New()
        ' Each set gets attach and detach callbacks, which it invokes as entities are added to or
        ' removed from it.
        Me._OKPFAKULTATIVNISLUZBies = New EntitySet(Of OKPFAKULTATIVNISLUZBY)(AddressOf Me.attach_OKPFAKULTATIVNISLUZBies, AddressOf Me.detach_OKPFAKULTATIVNISLUZBies)
        Me._UKONs = New EntitySet(Of UKON)(AddressOf Me.attach_UKONs, AddressOf Me.detach_UKONs)
    End Sub

    ''' <summary>
    ''' AutoSync.OnInsert with IsDbGenerated reads the identity back into _ID after an insert is
    ''' submitted; until then a new record holds 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Both events fire only on a real change, so assigning the current value leaves the
            ' record unmodified.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)
            ' String.Equals accepts Nothing on either side, so switching between Nothing and text
            ' counts as a change.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OKPFAKULTATIVNISLUZBY_OKPFAKULTATIVNI", Storage:="_OKPFAKULTATIVNISLUZBies", ThisKey:="ID", OtherKey:="OKPFAKULTATIVNI", DeleteRule:="NO ACTION")>
    Public Property OKPFAKULTATIVNISLUZBies() As EntitySet(Of OKPFAKULTATIVNISLUZBY)
        Get
            Return Me._OKPFAKULTATIVNISLUZBies
        End Get
        Set(value As EntitySet(Of OKPFAKULTATIVNISLUZBY))
            ' Assign replaces the contents of the existing set, not the set object, so the
            ' constructor's callbacks run for each item moved in or out.
            Me._OKPFAKULTATIVNISLUZBies.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_UKON_OKPFAKULTATIVNI", Storage:="_UKONs", ThisKey:="ID", OtherKey:="OKPFAKULTATIVNI", DeleteRule:="NO ACTION")>
    Public Property UKONs() As EntitySet(Of UKON)
        Get
            Return Me._UKONs
        End Get
        Set(value As EntitySet(Of UKON))
            Me._UKONs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Raises PropertyChanging on this parent before pointing the added child at it, so listeners
    ''' see the parent change as well.
    ''' </summary>
    Private Sub attach_OKPFAKULTATIVNISLUZBies(ByVal entity As OKPFAKULTATIVNISLUZBY)
        Me.SendPropertyChanging()
        entity.OKPFAKULTATIVNIOKPFAKULTATIVNI = Me
    End Sub

    ''' <summary>
    ''' Reverses the attach callback; the UKONs callbacks below follow the same pattern.
    ''' </summary>
    Private Sub detach_OKPFAKULTATIVNISLUZBies(ByVal entity As OKPFAKULTATIVNISLUZBY)
        Me.SendPropertyChanging()
        entity.OKPFAKULTATIVNIOKPFAKULTATIVNI = Nothing
    End Sub

    Private Sub attach_UKONs(ByVal entity As UKON)
        Me.SendPropertyChanging()
        entity.OKPFAKULTATIVNIOKPFAKULTATIVNI = Me
    End Sub

    Private Sub detach_UKONs(ByVal entity As UKON)
        Me.SendPropertyChanging()
        entity.OKPFAKULTATIVNIOKPFAKULTATIVNI = Nothing
    End Sub

End Class
