' Maps each row of the dbo.PLANPRACE table to an object that LINQ to SQL tracks for changes. Each
' column property writes its private field only on a real change, raising PropertyChanging before
' and PropertyChanged after, which lets the DataContext detect edits. The integer keys UKONY and
' PRACOVNIK are paired with association properties holding the related UKONY and PRACOVNIK
' entities. Once an association is loaded or assigned, its key can only change through that
' association. Two read-only properties follow the associations to return text from related rows.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PLANPRACE")>
Public Class PLANPRACE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance serves every change notice, because this class always raises
    ''' PropertyChanging with an empty property name rather than the name of the changed member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Both references start as default EntityRef values, which hold no entity and are neither
    ''' loaded nor assigned, so the raw key properties stay writable until an association is
    ''' touched.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        Me._UKONYUKONY = CType(Nothing, EntityRef(Of UKONY))
    End Sub

    Private _ID As Integer

    Private _UKONY As Integer

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _DATUM As Nullable(Of Date)

    Private _CASOD As Nullable(Of Date)

    Private _CASDO As Nullable(Of Date)

    Private _POCET As Decimal

    Private _POZNAMKA As String

    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _UKONYUKONY As EntityRef(Of UKONY)

    ''' <summary>
    ''' The database generates this identity key, and AutoSync.OnInsert copies it back into _ID
    ''' after insert, so a new object reads 0 until SubmitChanges.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONY", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property UKONY As Integer
        Get
            Return Me._UKONY
        End Get
        Set
            ' Changing the raw key throws once UKONYUKONY has been loaded or assigned, since the
            ' number and the entity would then disagree; assign UKONYUKONY instead, which writes
            ' this key itself.
            If ((Me._UKONY = value) _
                = False) Then
                If Me._UKONYUKONY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._UKONY = value
                Me.SendPropertyChanged("UKONY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = False) Then
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging()
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like every column in this class, it is marked UpdateCheck.Never, so its original value is
    ''' left out of the concurrency check when the row is updated or deleted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM As Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property CASOD As Nullable(Of Date)
        Get
            Return Me._CASOD
        End Get
        Set
            If (Me._CASOD.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CASOD = value
                Me.SendPropertyChanged("CASOD")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property CASDO As Nullable(Of Date)
        Get
            Return Me._CASDO
        End Get
        Set
            If (Me._CASDO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CASDO = value
                Me.SendPropertyChanged("CASDO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property POCET As Decimal
        Get
            Return Me._POCET
        End Get
        Set
            If ((Me._POCET = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side, so Nothing and an empty
            ' string count as different and switching between them raises both notices.
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PLANPRACE_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            ' The body runs for a different entity, or on the first assignment even of Nothing,
            ' which marks the reference as assigned and locks the raw PRACOVNIK key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before this row is removed from the old parent's
                ' PLANPRACEs, so that during the removal this side already points at no parent.
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.PLANPRACEs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    ' The new parent's collection gains this row, and the key is written straight
                    ' to the field, because the PRACOVNIK setter would now throw.
                    value.PLANPRACEs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PLANPRACE_UKONY", Storage:="_UKONYUKONY", ThisKey:="UKONY", OtherKey:="ID", IsForeignKey:=True)>
    Public Property UKONYUKONY As UKONY
        Get
            Return Me._UKONYUKONY.Entity
        End Get
        Set
            Dim previousValue As UKONY = Me._UKONYUKONY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._UKONYUKONY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._UKONYUKONY.Entity = Nothing
                    previousValue.PLANPRACEs.Remove(Me)
                End If
                Me._UKONYUKONY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.PLANPRACEs.Add(Me)
                    Me._UKONY = value.ID
                Else
                    ' UKONY is a non-nullable integer, so clearing the reference sets the key to 0
                    ' rather than Nothing; a row linked to UKONY 42 reads UKONY 0 afterwards.
                    Me._UKONY = CType(Nothing, Integer)
                End If
                Me.SendPropertyChanged("UKONYUKONY")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Fires only when a handler is attached and before the field changes; LINQ to SQL listens here
    ''' to copy the entity's original values on its first edit.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Reads through two associations with no Nothing checks, so UKONYUKONY and its UKONUKON must
    ''' both be set, or the getter raises NullReferenceException.
    ''' </summary>
    Public ReadOnly Property nazevukonu() As String
        Get
            Return Me.UKONYUKONY.UKONUKON.NAZEV
        End Get
    End Property

    ''' <summary>
    ''' Follows three associations from UKONYUKONY to PRAJM; as with nazevukonu, every link in the
    ''' chain must be set.
    ''' </summary>
    Public ReadOnly Property prajmklienta() As String
        Get
            Return Me.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM
        End Get
    End Property

End Class
