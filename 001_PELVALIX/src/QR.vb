' Maps the dbo.QR table to a LINQ to SQL entity with columns ID, ROZHODNUTI and NAZEV, a
' foreign-key reference to a ROZHODNUTI row and a child set of QR_UKON rows. Every column setter
' raises PropertyChanging before and PropertyChanged after a real change, so a change-tracking
' context can record the edit. The reference setter and the child set's attach/detach callbacks
' keep both ends of each link and the key column in step. OnValidate runs the base-class checks
' for inserts and updates only when validuj is set.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.QR))>
<Table(Name:="dbo.QR")>
Public Class QR
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _ROZHODNUTI As Integer
    Private _NAZEV As String
    Private _ROZHODNUTIROZHODNUTI As EntityRef(Of ROZHODNUTI)
    Private _QR_UKONs As EntitySet(Of QR_UKON)

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event, so
    ''' handlers learn only that some property is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Overrides Function ToString() As String
        Dim returnString As String
        Try
            returnString = Me.GetType().Name
        Catch ex As Exception
            returnString = Me.GetType().Name
        End Try
        Return returnString
    End Function

    ''' <summary>
    ''' VB's And and AndAlso share a precedence level, so this reads as (not None And not Delete)
    ''' AndAlso validuj. As a result, only inserts and updates are checked, and only when validuj is
    ''' true; ValidujDleAnotaci always runs before VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(ByVal action As ChangeAction)
        If action <> ChangeAction.None And action <> ChangeAction.Delete _
            AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    ''' <summary>
    ''' NAZEV maps to a NOT NULL column, so a new object starts with an empty string instead of
    ''' Nothing. The constructor calls this before any handler can subscribe, so no events reach
    ''' listeners.
    ''' </summary>
    Private Sub OnCreated()
        NAZEV = ""
    End Sub

#Region "Sloupce"
    ''' <summary>
    ''' The database generates the key, and AutoSync.OnInsert copies it back after insert. Until
    ''' then, ID stays at its default of 0.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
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

    <Column(Storage:="_ROZHODNUTI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ROZHODNUTI() As Integer
        Get
            Return Me._ROZHODNUTI
        End Get
        Set(ByVal value As Integer)
            If ((Me._ROZHODNUTI = value) _
                        = False) Then
                ' Once the ROZHODNUTIROZHODNUTI reference is loaded or assigned, the key may only
                ' change through that reference. Setting the raw column would leave the two out of
                ' step, so it throws instead.
                If Me._ROZHODNUTIROZHODNUTI.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ROZHODNUTI = value
                Me.SendPropertyChanged("ROZHODNUTI")
            End If
        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="VarChar(30) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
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


#End Region

#Region "Asociace"

    <Association(Name:="FK_QR_ROZHODNUTI", Storage:="_ROZHODNUTIROZHODNUTI", ThisKey:="ROZHODNUTI", OtherKey:="ID", IsForeignKey:=True)>
    Public Property ROZHODNUTIROZHODNUTI() As ROZHODNUTI
        Get
            Return Me._ROZHODNUTIROZHODNUTI.Entity
        End Get
        Set(ByVal value As ROZHODNUTI)
            Dim previousValue As ROZHODNUTI = Me._ROZHODNUTIROZHODNUTI.Entity
            ' The setter also runs when the values are equal but the reference was never loaded or
            ' assigned, so the first assignment of Nothing still marks it as assigned.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._ROZHODNUTIROZHODNUTI.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared before removal from the old parent's QRs, so any
                    ' callback that reads back this side already sees no parent.
                    Me._ROZHODNUTIROZHODNUTI.Entity = Nothing
                    previousValue.QRs.Remove(Me)
                End If
                Me._ROZHODNUTIROZHODNUTI.Entity = value
                If (Not (value) Is Nothing) Then
                    value.QRs.Add(Me)
                    Me._ROZHODNUTI = value.ID
                Else
                    ' For an Integer field, Nothing is 0. Unlinking therefore sets the key column
                    ' to 0, not to a null value.
                    Me._ROZHODNUTI = Nothing
                End If
                Me.SendPropertyChanged("ROZHODNUTIROZHODNUTI")
            End If
        End Set
    End Property

    <Association(Name:="FK_QRUKON_QR", Storage:="_QR_UKONs", ThisKey:="ID", OtherKey:="QR", DeleteRule:="NO ACTION")>
    Public Property QR_UKONs() As EntitySet(Of QR_UKON)
        Get
            Return Me._QR_UKONs
        End Get
        Set(ByVal value As EntitySet(Of QR_UKON))
            ' Assign replaces the set's contents. Each removed and added QR_UKON passes through
            ' detach_QR_UKONs or attach_QR_UKONs, which rewrite its QRQR.
            Me._QR_UKONs.Assign(value)
        End Set
    End Property

#End Region

#Region "Konstruktory"
    Public Sub New()
        MyBase.New()
        Me._ROZHODNUTIROZHODNUTI = Nothing
        ' The set is built with this object's attach and detach callbacks. Adding a QR_UKON
        ' therefore sets its QRQR to this QR, and removing it sets its QRQR to Nothing.
        Me._QR_UKONs = New EntitySet(Of QR_UKON)(New Action(Of QR_UKON)(AddressOf Me.attach_QR_UKONs), New Action(Of QR_UKON)(AddressOf Me.detach_QR_UKONs))
        Me.OnCreated()
    End Sub
#End Region

#Region "INotifyPropertyChanging"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Raised only when at least one handler is subscribed.
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
#End Region

#Region "INotifyPropertyChanged"
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Me.PropertyChangedEvent Is Nothing) Then
            Return
        End If
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region

#Region "Eventy - asociace"
    ''' <summary>
    ''' Called by the EntitySet on Add. The QRQR setter on the child then finds this QR already set
    ''' as its parent and stops, which ends the round trip.
    ''' </summary>
    Private Sub attach_QR_UKONs(ByVal entity As QR_UKON)
        Me.SendPropertyChanging()
        entity.QRQR = Me
    End Sub

    Private Sub detach_QR_UKONs(ByVal entity As QR_UKON)
        Me.SendPropertyChanging()
        entity.QRQR = Nothing
    End Sub

#End Region

End Class
