' Maps each row of the dbo.FAKDETAIL table to an object for LINQ to SQL, with one property per
' column and a FAKTURAFAKTURA reference to the parent FAKTURA row. Every setter compares the new
' value with the old one and, only on a real change, raises PropertyChanging before the write and
' PropertyChanged after it, so the DataContext's change tracking sees the edit. The integer
' FAKTURA key and the FAKTURAFAKTURA reference describe the same link and are kept in step. Once
' the reference is loaded or assigned, the key can only change through the reference.
Option Strict Off
Option Explicit On

Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.FAKDETAIL")>  _
Public Class FAKDETAIL
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared argument object with an empty property name is reused for every PropertyChanging
    ''' event, so no allocation is made per change, but handlers are never told which property is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer

    Private _FAKTURA As Integer

    Private _POPIS As String

    Private _POCET As Decimal

    Private _DPHPROCENT As Byte

    Private _BEZDPH1 As Decimal

    Private _DPH1 As Decimal

    Private _SDPH1 As Decimal

    Private _BEZDPH As Decimal

    Private _DPH As Decimal

    Private _SDPH As Decimal

    Private _JEDNOTKA As String

    Private _FAKULTATIVNI As Boolean

    Private _FAKULTATIVNISLOVY As String

    ''' <summary>
    ''' Starts empty, with HasLoadedOrAssignedValue False, until the context loads the parent or the
    ''' FAKTURAFAKTURA setter assigns one.
    ''' </summary>
    Private _FAKTURAFAKTURA As EntityRef(Of FAKTURA)

    Public Sub New()
        MyBase.New
        Me._FAKTURAFAKTURA = New EntityRef(Of FAKTURA)()
    End Sub

    ''' <summary>
    ''' The database generates the identity value. AutoSync.OnInsert makes the context copy it back
    ''' into _ID after an insert. UpdateCheck.Never, used on every column here, keeps the column out
    ''' of optimistic concurrency checks on update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' An unchanged value raises no events, so assigning the same value leaves the entity
            ' unmodified in the tracker.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKTURA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FAKTURA() As Integer
        Get
            Return Me._FAKTURA
        End Get
        Set
            If ((Me._FAKTURA = value)  _
                        = false) Then
                ' Setting the key directly while the parent reference is loaded or assigned would
                ' make the two disagree, so it throws. Change the parent through FAKTURAFAKTURA
                ' instead.
                If Me._FAKTURAFAKTURA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._FAKTURA = value
                Me.SendPropertyChanged("FAKTURA")
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull False together with NOT NULL means Nothing is rejected when the row is submitted,
    ''' not when the property is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(255) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side, and Nothing and an empty
            ' string count as different values here.
            If (String.Equals(Me._POPIS, value) = false) Then
                Me.SendPropertyChanging
                Me._POPIS = value
                Me.SendPropertyChanged("POPIS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The SQL money type keeps four decimal places, so extra precision in the Decimal is lost on
    ''' the round trip through the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property POCET() As Decimal
        Get
            Return Me._POCET
        End Get
        Set
            If ((Me._POCET = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so values range from 0 to 255. A larger number fails when it is
    ''' converted to Byte, before this setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPHPROCENT", DbType:="TinyInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DPHPROCENT() As Byte
        Get
            Return Me._DPHPROCENT
        End Get
        Set
            If ((Me._DPHPROCENT = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DPHPROCENT = value
                Me.SendPropertyChanged("DPHPROCENT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This and the following five Money columns are stored independently. No setter derives one
    ''' from another, so callers must keep them consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BEZDPH1", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property BEZDPH1() As Decimal
        Get
            Return Me._BEZDPH1
        End Get
        Set
            If ((Me._BEZDPH1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BEZDPH1 = value
                Me.SendPropertyChanged("BEZDPH1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPH1", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DPH1() As Decimal
        Get
            Return Me._DPH1
        End Get
        Set
            If ((Me._DPH1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DPH1 = value
                Me.SendPropertyChanged("DPH1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SDPH1", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SDPH1() As Decimal
        Get
            Return Me._SDPH1
        End Get
        Set
            If ((Me._SDPH1 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SDPH1 = value
                Me.SendPropertyChanged("SDPH1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BEZDPH", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property BEZDPH() As Decimal
        Get
            Return Me._BEZDPH
        End Get
        Set
            If ((Me._BEZDPH = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BEZDPH = value
                Me.SendPropertyChanged("BEZDPH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPH", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DPH() As Decimal
        Get
            Return Me._DPH
        End Get
        Set
            If ((Me._DPH = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DPH = value
                Me.SendPropertyChanged("DPH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SDPH", DbType:="Money NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SDPH() As Decimal
        Get
            Return Me._SDPH
        End Get
        Set
            If ((Me._SDPH = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SDPH = value
                Me.SendPropertyChanged("SDPH")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No NOT NULL, so Nothing is allowed and is stored as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="VarChar(10)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set
            If (String.Equals(Me._JEDNOTKA, value) = false) Then
                Me.SendPropertyChanging
                Me._JEDNOTKA = value
                Me.SendPropertyChanged("JEDNOTKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FAKULTATIVNI() As Boolean
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            If ((Me._FAKULTATIVNI = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._FAKULTATIVNI = value
                Me.SendPropertyChanged("FAKULTATIVNI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable like JEDNOTKA, with up to 100 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNISLOVY", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FAKULTATIVNISLOVY() As String
        Get
            Return Me._FAKULTATIVNISLOVY
        End Get
        Set
            If (String.Equals(Me._FAKULTATIVNISLOVY, value) = false) Then
                Me.SendPropertyChanging
                Me._FAKULTATIVNISLOVY = value
                Me.SendPropertyChanged("FAKULTATIVNISLOVY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The FAKTURA column is matched to the parent's ID. With DeleteOnNull True, setting this
    ''' reference to Nothing and then submitting deletes this row, instead of saving it without a
    ''' parent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_FAKDETAIL_FAKTURA", Storage:="_FAKTURAFAKTURA", ThisKey:="FAKTURA", OtherKey:="ID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property FAKTURAFAKTURA() As FAKTURA
        Get
            Return Me._FAKTURAFAKTURA.Entity
        End Get
        Set
            Dim previousValue As FAKTURA = Me._FAKTURAFAKTURA.Entity
            ' The setter also proceeds when nothing has been loaded or assigned yet, even if value
            ' equals the current entity (for example, both are Nothing). This way the first
            ' assignment is always recorded.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._FAKTURAFAKTURA.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' The old parent is detached first. Because the entity is cleared before Remove, a
                ' callback from the parent's collection into this setter finds no previous value
                ' to detach again.
                If (Not (previousValue) Is Nothing) Then
                    Me._FAKTURAFAKTURA.Entity = Nothing
                    previousValue.FAKDETAILs.Remove(Me)
                End If
                Me._FAKTURAFAKTURA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.FAKDETAILs.Add(Me)
                    ' The field is written directly, not through the FAKTURA property, because
                    ' that setter would throw now that the reference is assigned. For example,
                    ' assigning a parent whose ID is 42 sets _FAKTURA to 42, and only
                    ' FAKTURAFAKTURA is reported as changed.
                    Me._FAKTURA = value.ID
                Else
                    ' CType(Nothing, Integer) is 0, so clearing the parent leaves the key at 0.
                    Me._FAKTURA = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("FAKTURAFAKTURA")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This must run before any field is written, so the tracker can capture the entity's original
    ''' state. The method is Overridable, so a subclass can hook every change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' When there are no subscribers, no PropertyChangedEventArgs object is created.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
