' Maps rows of the dbo.SKOLA table to objects for LINQ to SQL, inheriting from BaseBusiness and
' raising change notifications so a DataContext can track edits. Each column setter compares the
' new value with its field and does nothing when they match; otherwise it raises PropertyChanging,
' stores the value and raises PropertyChanged with the property's name. The nullable PRACOVNIK key
' and the PRACOVNIKPRACOVNIK reference describe one association. Setting the reference rewrites
' the key and moves this row between the old and new objects' SKOLAs collections. Setting the key
' after the reference is loaded or assigned throws. OnValidate limits the inherited checks to
' inserts and updates.
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType(Metadata.SKOLA))>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SKOLA")>
Partial Public Class SKOLA
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by every instance, so changing notices carry an empty property name and tell
    ''' listeners only that this object is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _POZNAMKA As String

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _UKONCENO As System.Nullable(Of Date)

    ''' <summary>
    ''' Holds the related PRACOVNIK object; the PRACOVNIKPRACOVNIK setter keeps the PRACOVNIK key
    ''' field in step with its ID.
    ''' </summary>
    Private _PRACOVNIKPRACOVNIK As System.Data.Linq.EntityRef(Of PRACOVNIK)

    Public Overrides Function ToString() As String
        ' Shows the related object's PRAJM when the reference yields an object, else the raw key;
        ' a null UKONCENO formats as empty text under the d format. Any exception while formatting
        ' falls back to the type name.
        Try
            If PRACOVNIKPRACOVNIK IsNot Nothing Then
                Return String.Format("Škola - Pracovník={0}, Název={1}, Ukončeno={2:d}", PRACOVNIKPRACOVNIK.PRAJM, NAZEV, UKONCENO)
            Else
                Return String.Format("Škola - Pracovník={0}, Název={1}, Ukončeno={2:d}", PRACOVNIK, NAZEV, UKONCENO)
            End If
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        ' Only Insert and Update get through: None and Delete skip the inherited checks, and so
        ' does a false validuj.
        If Not (((action = System.Data.Linq.ChangeAction.None) _
                    Or (action = System.Data.Linq.ChangeAction.Delete))) _
                    AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' Goes through the property, so the field moves from Nothing to an empty string;
        ' String.Equals treats those as different, so notices are raised even here.
        NAZEV = ""
    End Sub

    Public Sub New()
        MyBase.New()
        ' Starts empty, so HasLoadedOrAssignedValue stays false until the association is loaded or
        ' assigned.
        Me._PRACOVNIKPRACOVNIK = CType(Nothing, Global.System.Data.Linq.EntityRef(Of PRACOVNIK))
        Me.OnCreated()
    End Sub

    ''' <summary>
    ''' Identity primary key filled by the database; AutoSync.OnInsert copies the generated value
    ''' back after an insert. UpdateCheck.Never, here and on each column, leaves the value out of
    ''' optimistic concurrency checks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals counts two nulls as equal, so assigning Nothing to an unset key
            ' raises no events.
            If (Me._PRACOVNIK.Equals(value) = False) Then
                ' Once the reference holds a value, the key may change only through
                ' PRACOVNIKPRACOVNIK, so the key and the object cannot disagree.
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKONCENO", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property UKONCENO() As System.Nullable(Of Date)
        Get
            Return Me._UKONCENO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._UKONCENO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._UKONCENO = value
                Me.SendPropertyChanged("UKONCENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_SKOLA_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set(ByVal value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            ' Also runs when the values match but nothing was loaded or assigned yet, so assigning
            ' Nothing to a fresh object still marks the reference as assigned.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The reference is cleared before this row leaves the old object's SKOLAs, so the
                ' old link is gone before that collection changes.
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.SKOLAs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                ' Adds this row to the new object's SKOLAs and writes its ID straight to the
                ' field, bypassing the PRACOVNIK setter whose guard would throw now that the
                ' reference holds a value. An object with ID 7 stores 7, and Nothing stores a null
                ' key.
                If (Not (value) Is Nothing) Then
                    value.SKOLAs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = CType(Nothing, System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        Dim h = Me.PropertyChangingEvent
        If (Not (h) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        Dim h = Me.PropertyChangedEvent
        If (Not (h) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
