' Maps rows of dbo.OKPFAKULTATIVNISLUZBY for LINQ to SQL, each linking one OKPFAKULTATIVNI to one
' OKPSLUZBY through two integer key columns. A key can be set as a raw integer or through its
' association property. The association setter also moves this row between the parents'
' OKPFAKULTATIVNISLUZBies collections and copies the parent's ID into the key field. Once an
' association holds a value, the raw key setter refuses changes. Each setter raises
' PropertyChanging before writing and PropertyChanged after, so a DataContext can track edits.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

<Table(Name:="dbo.OKPFAKULTATIVNISLUZBY")> _
Public Class OKPFAKULTATIVNISLUZBY
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raised by any
    ''' instance, so listeners learn that a change is coming but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _OKPFAKULTATIVNI As Integer

    Private _OKPSLUZBA As Integer

    Private _OKPFAKULTATIVNIOKPFAKULTATIVNI As EntityRef(Of OKPFAKULTATIVNI)

    Private _OKPSLUZBY As EntityRef(Of OKPSLUZBY)

    Public Sub New()
        ' A default EntityRef reports HasLoadedOrAssignedValue as False, so the raw key setters
        ' accept values until a reference is assigned or loaded.
        Me._OKPFAKULTATIVNIOKPFAKULTATIVNI = CType(Nothing, EntityRef(Of OKPFAKULTATIVNI))
        Me._OKPSLUZBY = CType(Nothing, EntityRef(Of OKPSLUZBY))

    End Sub

    ''' <summary>
    ''' The database generates the identity, and AutoSync.OnInsert reads it back after an insert.
    ''' UpdateCheck.Never, here and on the other columns, keeps them out of the optimistic
    ''' concurrency check on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
     Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPFAKULTATIVNI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
     Public Property OKPFAKULTATIVNI() As Integer
        Get
            Return Me._OKPFAKULTATIVNI
        End Get
        Set(ByVal value As Integer)
            If ((Me._OKPFAKULTATIVNI = value) _
                        = False) Then
                ' Refuses a raw key change once the reference holds a loaded or assigned object,
                ' so key 5 cannot sit beside a parent whose ID is 9; change the parent through
                ' OKPFAKULTATIVNIOKPFAKULTATIVNI instead.
                If Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OKPFAKULTATIVNI = value
                Me.SendPropertyChanged("OKPFAKULTATIVNI")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPSLUZBA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
     Public Property OKPSLUZBA() As Integer
        Get
            Return Me._OKPSLUZBA
        End Get
        Set(ByVal value As Integer)
            If ((Me._OKPSLUZBA = value) _
                        = False) Then
                If Me._OKPSLUZBY.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._OKPSLUZBA = value
                Me.SendPropertyChanged("OKPSLUZBA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OKPFAKULTATIVNISLUZBY_OKPFAKULTATIVNI", Storage:="_OKPFAKULTATIVNIOKPFAKULTATIVNI", ThisKey:="OKPFAKULTATIVNI", OtherKey:="ID", IsForeignKey:=True)> _
      Public Property OKPFAKULTATIVNIOKPFAKULTATIVNI() As OKPFAKULTATIVNI
        Get
            Return Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity
        End Get
        Set(ByVal value As OKPFAKULTATIVNI)
            Dim previousValue As OKPFAKULTATIVNI = Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity
            ' Also runs when the reference holds nothing yet, so assigning Nothing to a new row
            ' still marks the reference as assigned and from then on blocks the raw key setter.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity = Nothing
                    previousValue.OKPFAKULTATIVNISLUZBies.Remove(Me)
                End If
                Me._OKPFAKULTATIVNIOKPFAKULTATIVNI.Entity = value
                If (Not (value) Is Nothing) Then
                    value.OKPFAKULTATIVNISLUZBies.Add(Me)
                    ' Written to the field directly, bypassing the OKPFAKULTATIVNI setter and its
                    ' guard: a parent with ID 7 sets the key to 7.
                    Me._OKPFAKULTATIVNI = value.ID
                Else
                    ' Nothing converts to the Integer default, so clearing the parent leaves the
                    ' NOT NULL key at 0, not a database NULL.
                    Me._OKPFAKULTATIVNI = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("OKPFAKULTATIVNIOKPFAKULTATIVNI")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_OKPFAKULTATIVNISLUZBY_OKPSLUZBA", Storage:="_OKPSLUZBY", ThisKey:="OKPSLUZBA", OtherKey:="ID", IsForeignKey:=True)> _
     Public Property OKPSLUZBY() As OKPSLUZBY
        Get
            Return Me._OKPSLUZBY.Entity
        End Get
        Set(ByVal value As OKPSLUZBY)
            Dim previousValue As OKPSLUZBY = Me._OKPSLUZBY.Entity
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._OKPSLUZBY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Entity is cleared before Remove because Remove runs
                ' OKPSLUZBY.detach_OKPFAKULTATIVNISLUZBies, which assigns Nothing back to this
                ' property. With Entity already Nothing and a value recorded, that nested call
                ' changes nothing.
                If (Not (previousValue) Is Nothing) Then
                    Me._OKPSLUZBY.Entity = Nothing
                    previousValue.OKPFAKULTATIVNISLUZBies.Remove(Me)
                End If
                Me._OKPSLUZBY.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Add runs the parent's attach_OKPFAKULTATIVNISLUZBies, which assigns the
                    ' parent back to this property; Entity already holds it, so the nested call
                    ' does nothing.
                    value.OKPFAKULTATIVNISLUZBies.Add(Me)
                    Me._OKPSLUZBA = value.ID
                Else
                    Me._OKPSLUZBA = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("OKPSLUZBY")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
