' Maps rows of dbo.PARAGRAF for LINQ to SQL: an identity key, a text body, two optional byte
' columns and an optional RSABLONA key that links the row to an RSABLONA row. That key is
' nullable, so clearing the association stores NULL instead of 0. The raw key and the
' RSABLONARSABLONA association follow the rule used for the other keys: once the association holds
' a value, the key changes only through it.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

<Table(Name:="dbo.PARAGRAF")> _
Public Class PARAGRAF
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _PARZNENI As String

    Private _RSABLONA As System.Nullable(Of Integer)

    Private _TYPKLIENTA As System.Nullable(Of Byte)

    Private _TYPPECE As System.Nullable(Of Byte)

    Private _RSABLONARSABLONA As EntityRef(Of RSABLONA)

    Public Sub New()
        MyBase.New()
        ' The default EntityRef reports no loaded or assigned value, which is what lets RSABLONA
        ' be set directly on a new row.
        Me._RSABLONARSABLONA = CType(Nothing, EntityRef(Of RSABLONA))
    End Sub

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

    ''' <summary>
    ''' NText column without CanBeNull, which defaults to True, so the property takes Nothing and
    ''' stores NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARZNENI", DbType:="NText", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PARZNENI() As String
        Get
            Return Me._PARZNENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PARZNENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._PARZNENI = value
                Me.SendPropertyChanged("PARZNENI")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RSABLONA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property RSABLONA() As System.Nullable(Of Integer)
        Get
            Return Me._RSABLONA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any number, so going from Nothing to 0 raises events while Nothing to Nothing does
            ' not.
            If (_RSABLONA.Equals(value) = False) Then
                ' Once RSABLONARSABLONA holds a loaded or assigned object, the key must be changed
                ' by setting that association instead.
                If Me._RSABLONARSABLONA.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._RSABLONA = value
                Me.SendPropertyChanged("RSABLONA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPKLIENTA", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TYPKLIENTA() As System.Nullable(Of Byte)
        Get
            Return Me._TYPKLIENTA
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Both byte columns accept 0 to 255 or Nothing; Nothing maps to a NULL TinyInt.
            If (_TYPKLIENTA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._TYPKLIENTA = value
                Me.SendPropertyChanged("TYPKLIENTA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPPECE", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TYPPECE() As System.Nullable(Of Byte)
        Get
            Return Me._TYPPECE
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (_TYPPECE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._TYPPECE = value
                Me.SendPropertyChanged("TYPPECE")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PARAGRAF_RSABLONA", Storage:="_RSABLONARSABLONA", ThisKey:="RSABLONA", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property RSABLONARSABLONA() As RSABLONA
        Get
            Return Me._RSABLONARSABLONA.Entity
        End Get
        Set(ByVal value As RSABLONA)
            Dim previousValue As RSABLONA = Me._RSABLONARSABLONA.Entity

            ' Also runs when nothing was loaded or assigned, so assigning Nothing to a new row
            ' marks the reference assigned and blocks later direct writes to RSABLONA.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._RSABLONARSABLONA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old RSABLONA drops this row from its PARAGRAFs before the new one is linked,
                ' so the row does not stay listed under the old parent.
                If (Not previousValue Is Nothing) Then
                    Me._RSABLONARSABLONA.Entity = Nothing
                    previousValue.PARAGRAFs.Remove(Me)
                End If
                Me._RSABLONARSABLONA.Entity = value
                If (Not value Is Nothing) Then
                    value.PARAGRAFs.Add(Me)
                    ' Copied straight into the field, bypassing the RSABLONA setter and its guard;
                    ' a parent with ID 12 stores 12.
                    Me._RSABLONA = value.ID
                Else
                    ' Converting Nothing to Nullable(Of Integer) gives an empty value, so the
                    ' column is written as NULL rather than 0.
                    Me._RSABLONA = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("RSABLONARSABLONA")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not Me.PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not Me.PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
