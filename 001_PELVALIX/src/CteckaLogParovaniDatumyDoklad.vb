' LINQ to SQL entity classes for four tables: CTECKALOG, CTECKAPAROVANI, DATUMY and DOKLAD. In the
' three classes that implement the notification interfaces, each setter first checks whether the
' value really changes. If it does, the setter raises PropertyChanging, writes the backing field,
' then raises PropertyChanged, so a change tracker listening to these events sees the entity both
' before and after the write. CTECKAPAROVANI and DOKLAD each pair a foreign-key integer column
' with an association property and keep the two in step. DATUMY raises no events and maps no
' primary key, so the DataContext can read it but cannot insert, update or delete it.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTECKALOG")>  _
Public Class CTECKALOG
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise,
    ''' so no argument object is allocated per change; listeners get no property name from it.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' ID is an identity column (IsDbGenerated with AutoSync.OnInsert), so the database assigns it
    ''' and the value is copied back into _ID after an insert. Every column in these classes uses
    ''' UpdateCheck.Never, so updates do not compare original values for optimistic concurrency.
    ''' </summary>
    Private _ID As Integer
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _MESSAGE As String
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Returning early when the value is unchanged means assigning the same value raises no
            ' events and does not mark the entity dirty.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal, so assigning Nothing to a DATUM
            ' that is already empty raises nothing.
            If (Me._DATUM.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESSAGE", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property MESSAGE() As String
        Get
            Return Me._MESSAGE
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so a
            ' change only in letter case still counts as a change.
            If (String.Equals(Me._MESSAGE, value) = false) Then
                Me.SendPropertyChanging
                Me._MESSAGE = value
                Me.SendPropertyChanged("MESSAGE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Called before the field is written, so a listener captures the old state.
    ''' PropertyChangingEvent is the implicit delegate field that Visual Basic creates behind the
    ''' event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike PropertyChanging, each call allocates new arguments that carry the changed property's
    ''' name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTECKAPAROVANI")>  _
Public Class CTECKAPAROVANI
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _CTECKA As Integer
    
    Private _DATUM As Date
    
    Private _NATVRDO As Boolean
    
    Private _PRACOVNIK As Integer
    
    ''' <summary>
    ''' Holds the related CTECKA object. The constructor always creates it, so it is never Nothing.
    ''' HasLoadedOrAssignedValue tells a reference that was never touched apart from one that was
    ''' loaded or set, even set to Nothing.
    ''' </summary>
    Private _CTECKACTECKA As EntityRef(Of CTECKA)
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        Me._CTECKACTECKA = New EntityRef(Of CTECKA)()
    End Sub
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CTECKA() As Integer
        Get
            Return Me._CTECKA
        End Get
        Set
            If ((Me._CTECKA = value)  _
                        = false) Then
                ' Once the reference has been loaded or assigned, changing the raw key would leave
                ' the key and the object out of step, so the setter throws. For example, setting
                ' CTECKA = 5 on a new row works, but setting it after CTECKACTECKA has been read
                ' or assigned throws ForeignKeyReferenceAlreadyHasValueException; change the link
                ' through the association property instead.
                If Me._CTECKACTECKA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._CTECKA = value
                Me.SendPropertyChanged("CTECKA")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set
            ' Date.Compare looks only at ticks and ignores Kind, so a value with the same ticks
            ' but a different Kind counts as no change and is not stored.
            If ((Date.Compare(Me._DATUM, value) = 0)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NATVRDO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NATVRDO() As Boolean
        Get
            Return Me._NATVRDO
        End Get
        Set
            If ((Me._NATVRDO = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NATVRDO = value
                Me.SendPropertyChanged("NATVRDO")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PRACOVNIK() As Integer
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If ((Me._PRACOVNIK = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The association joins this row's CTECKA column to the parent's ID. Setting the object also
    ''' updates the key column, and the row is added to or removed from the parent's CTECKAPAROVANIs
    ''' collection.
    ''' </summary>
    <global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAPAROVANI_CTECKA", Storage:="_CTECKACTECKA", ThisKey:="CTECKA", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property CTECKACTECKA() As CTECKA
        Get
            Return Me._CTECKACTECKA.Entity
        End Get
        Set
            Dim previousValue As CTECKA = Me._CTECKACTECKA.Entity
            ' The OrElse branch lets the first assignment through even when it matches the current
            ' value, for example Nothing on an untouched reference, so the reference becomes
            ' marked as assigned.
            If ((object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTECKACTECKA.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Detaches from the old parent first: the reference is cleared and this row is
                    ' removed from that parent's collection, so the row is never listed under two
                    ' parents.
                    Me._CTECKACTECKA.Entity = Nothing
                    previousValue.CTECKAPAROVANIs.Remove(Me)
                End If
                Me._CTECKACTECKA.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.CTECKAPAROVANIs.Add(Me)
                    ' Writes the backing field directly, because the CTECKA setter would throw now
                    ' that the reference is assigned; no CTECKA change event is raised. The key
                    ' takes whatever ID the parent holds at that moment, for example 0 for a
                    ' parent not yet inserted.
                    Me._CTECKA = value.ID
                Else
                    ' CType(Nothing, Integer) is 0, so clearing the reference sets the key to 0
                    ' rather than leaving the old parent's ID.
                    Me._CTECKA = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("CTECKACTECKA")
            End If
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Plain mapped class. Its setters only store values, so no change tracking is triggered through
''' events.
''' </summary>
<global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DATUMY")>  _
Public Class DATUMY
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _DENVTYDNU As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not check the NVarChar(5) length; that limit appears only in the mapping.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DENVTYDNU", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DENVTYDNU() As String
        Get
            Return Me._DENVTYDNU
        End Get
        Set
            If (String.Equals(Me._DENVTYDNU, value) = false) Then
                Me._DENVTYDNU = value
            End If
        End Set
    End Property
End Class

<global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.DOKLAD")>  _
Public Class DOKLAD
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _KLIENT As Integer
    
    Private _DATUM As Date
    
    ''' <summary>
    ''' Byte maps to TinyInt, so AGENDA holds 0 to 255.
    ''' </summary>
    Private _AGENDA As Byte
    
    Private _POZNAMKA As String
    
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        Me._KLIENTKLIENT = New EntityRef(Of KLIENT)()
    End Sub
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set
            If ((Me._KLIENT = value)  _
                        = false) Then
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set
            If ((Date.Compare(Me._DATUM, value) = 0)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property
    
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AGENDA", DbType:="TinyInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property AGENDA() As Byte
        Get
            Return Me._AGENDA
        End Get
        Set
            If ((Me._AGENDA = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._AGENDA = value
                Me.SendPropertyChanged("AGENDA")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts Nothing and strings of any length; NOT NULL, CanBeNull false and
    ''' VarChar(10) are declared only in the mapping metadata.
    ''' </summary>
    <global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = false) Then
                Me.SendPropertyChanging
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as CTECKACTECKA: KLIENT is the key column, it matches the parent's ID, and the
    ''' row is kept in the parent's DOKLADs collection.
    ''' </summary>
    <global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKLAD_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            If ((object.Equals(previousValue, value) = false)  _
                        OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.DOKLADs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.DOKLADs.Add(Me)
                    ' Bypasses the KLIENT setter, which would throw here because _KLIENTKLIENT now
                    ' holds an assigned value.
                    Me._KLIENT = value.ID
                Else
                    ' Clearing the client reference sets KLIENT to 0, which the Int NOT NULL
                    ' column receives as is.
                    Me._KLIENT = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
