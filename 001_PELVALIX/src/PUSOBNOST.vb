' Maps each row of dbo.PUSOBNOST for LINQ to SQL, with a generated ID, two integer key columns, a
' licence text and two entity references held in EntityRef fields. The reference setters keep
' three things in step: the EntityRef, the key field, and the PUSOBNOSTs collection on both the
' old and the new related object. Key setters refuse a change once the matching reference is
' loaded or assigned, so code that sets raw keys must do so before touching KRAJE or OKPOKP. All
' changes go through SendPropertyChanging and SendPropertyChanged so a change tracker sees them.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' Links an ZENTETRO row and a KRAJE row through the key columns ZENTETRO and KRAJ. Each key can also be set
''' through its reference property.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PUSOBNOST")>  _
Public Class PUSOBNOST
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _ZENTETRO As Integer
    
    Private _KRAJ As Integer
    
    Private _LICENCE As String
    
    Private _KRAJE As EntityRef(Of KRAJE)
    
    Private _OKPOKP As EntityRef(Of ZENTETRO)
    
    Public Sub New()
        MyBase.New
        ' Each EntityRef starts with no loaded or assigned value, which keeps the KRAJ and
        ' ZENTETRO setters usable until a reference is touched.
        Me._KRAJE = New EntityRef(Of KRAJE)
        Me._OKPOKP = New EntityRef(Of ZENTETRO)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZENTETRO", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZENTETRO() As Integer
        Get
            Return Me._ZENTETRO
        End Get
        Set
            If ((Me._ZENTETRO = value)  _
                        = false) Then
                ' Once the ZENTETRO entity is loaded or assigned, this key may only change through
                ' OKPOKP, and setting it here throws.
                If Me._OKPOKP.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ZENTETRO = value
                Me.SendPropertyChanged("ZENTETRO")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KRAJ", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KRAJ() As Integer
        Get
            Return Me._KRAJ
        End Get
        Set
            If ((Me._KRAJ = value)  _
                        = false) Then
                ' Same guard as for ZENTETRO, tied to KRAJE: after KRAJE has been loaded or
                ' assigned, change the key by assigning KRAJE instead.
                If Me._KRAJE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._KRAJ = value
                Me.SendPropertyChanged("KRAJ")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar is a non-Unicode type, so characters outside the column's code page may not survive
    ''' a round trip.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LICENCE", DbType:="VarChar(8000)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LICENCE() As String
        Get
            Return Me._LICENCE
        End Get
        Set
            If (String.Equals(Me._LICENCE, value) = false) Then
                Me.SendPropertyChanging
                Me._LICENCE = value
                Me.SendPropertyChanged("LICENCE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PUSOBNOST_KRAJ", Storage:="_KRAJE", ThisKey:="KRAJ", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property KRAJE() As KRAJE
        Get
            Return Me._KRAJE.Entity
        End Get
        Set
            Dim previousValue As KRAJE = Me._KRAJE.Entity
            ' The second test lets the first assignment through even when it equals the current
            ' entity, for example Nothing over Nothing, so the reference becomes marked as
            ' assigned and the KRAJ setter starts refusing changes.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._KRAJE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before the row is removed from the old object's
                    ' PUSOBNOSTs, so the link is gone on this side first.
                    Me._KRAJE.Entity = Nothing
                    previousValue.PUSOBNOSTs.Remove(Me)
                End If
                Me._KRAJE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.PUSOBNOSTs.Add(Me)
                    ' The key field is written directly, bypassing the KRAJ setter, which would
                    ' throw now that the reference is assigned; for example a KRAJE whose ID is 7
                    ' leaves KRAJ at 7.
                    Me._KRAJ = value.ID
                Else
                    ' With no related object the key falls back to 0, the Integer default, and no
                    ' separate KRAJ change is reported, only KRAJE.
                    Me._KRAJ = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("KRAJE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same rules as KRAJE: clear the old side, attach the new one, and copy its ID
    ''' into the ZENTETRO key field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PUSOBNOST_ZENTETRO", Storage:="_OKPOKP", ThisKey:="ZENTETRO", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property OKPOKP() As ZENTETRO
        Get
            Return Me._OKPOKP.Entity
        End Get
        Set
            Dim previousValue As ZENTETRO = Me._OKPOKP.Entity
            ' As with KRAJE, an unassigned reference always goes through, even when the new value
            ' equals the current one.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._OKPOKP.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._OKPOKP.Entity = Nothing
                    previousValue.PUSOBNOSTs.Remove(Me)
                End If
                Me._OKPOKP.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.PUSOBNOSTs.Add(Me)
                    ' Writes the field, not the ZENTETRO property, whose guard would throw here; a
                    ' ZENTETRO with ID 12 leaves the key at 12, and Nothing leaves it at 0.
                    Me._ZENTETRO = value.ID
                Else
                    Me._ZENTETRO = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("OKPOKP")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
