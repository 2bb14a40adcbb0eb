' Maps the dbo.QR_UKON table to a LINQ to SQL entity: an identity key, foreign keys to QR and
' UKON, and two integer columns MINUT and PORADI. Each foreign key has a matching reference
' property (QRQR, UKONUKON) whose setter moves the row between parents' QR_UKONs sets and copies
' the parent's ID into the key column. Setters raise PropertyChanging and PropertyChanged only on
' a real change. OnValidate runs the base-class checks for inserts and updates only when validuj
' is true.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.QR_UKON))>
<Table(Name:="dbo.QR_UKON")>
Public Class QR_UKON
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _QR As Integer
    Private _UKON As Integer
    Private _MINUT As Integer
    Private _PORADI As Integer
    ''' <summary>
    ''' EntityRef is a structure; setting it to Nothing in the constructor leaves it neither loaded
    ''' nor assigned, so the raw key setters still accept values until a parent object is linked or
    ''' loaded.
    ''' </summary>
    Private _QRQR As EntityRef(Of QR)
    Private _UKONUKON As EntityRef(Of UKON)

    ''' <summary>
    ''' A shared empty-name argument reused for every PropertyChanging event; handlers are not told
    ''' which property is changing.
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
    ''' The And and AndAlso operators share a precedence level, so inserts and updates are checked
    ''' only when validuj is true, and deletes never are. ValidujDleAnotaci runs before VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(ByVal action As ChangeAction)
        If action <> ChangeAction.None And action <> ChangeAction.Delete _
            AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()

    End Sub

#Region "Konstruktory"
    Public Sub New()
        MyBase.New()
        Me._QRQR = Nothing
        Me._UKONUKON = Nothing
        Me.OnCreated()
    End Sub
#End Region

#Region "Sloupce"
    ''' <summary>
    ''' Generated by the database and read back after insert because of AutoSync.OnInsert; it is 0
    ''' before then.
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

    ''' <summary>
    ''' UpdateCheck.Never on every column leaves them all out of LINQ to SQL's optimistic
    ''' concurrency comparison on update and delete.
    ''' </summary>
    <Column(Storage:="_QR", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property QR() As Integer
        Get
            Return Me._QR
        End Get
        Set(ByVal value As Integer)
            If ((Me._QR = value) _
                        = False) Then
                ' After QRQR has been loaded or assigned, changing the raw key would contradict
                ' the linked QR, so the setter throws and the change must go through QRQR.
                If Me._QRQR.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._QR = value
                Me.SendPropertyChanged("QR")
            End If
        End Set
    End Property

    <Column(Storage:="_UKON", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property UKON() As Integer
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As Integer)
            If ((Me._UKON = value) _
                        = False) Then
                ' Same rule for UKON: once UKONUKON is loaded or assigned, only that reference may
                ' change the key.
                If Me._UKONUKON.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UKON = value
                Me.SendPropertyChanged("UKON")
            End If
        End Set
    End Property

    <Column(Storage:="_MINUT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property MINUT() As Integer
        Get
            Return Me._MINUT
        End Get
        Set(ByVal value As Integer)
            If ((Me._MINUT = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._MINUT = value
                Me.SendPropertyChanged("MINUT")
            End If
        End Set
    End Property

    <Column(Storage:="_PORADI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property PORADI() As Integer
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As Integer)
            If ((Me._PORADI = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PORADI = value
                Me.SendPropertyChanged("PORADI")
            End If
        End Set
    End Property

#End Region

#Region "Asociace"

    <Association(Name:="FK_QRUKON_QR", Storage:="_QRQR", ThisKey:="QR", OtherKey:="ID", IsForeignKey:=True)>
    Public Property QRQR() As QR
        Get
            Return Me._QRQR.Entity
        End Get
        Set(ByVal value As QR)
            Dim previousValue As QR = Me._QRQR.Entity
            ' Example of moving this row from QR A to QR B. The reference is cleared, then
            ' A.QR_UKONs.Remove calls A's detach callback, which sets QRQR to Nothing. That nested
            ' call finds the values equal and the reference already assigned, so it does nothing.
            ' Next, B.QR_UKONs.Add calls attach, which sets QRQR to B. That call also finds
            ' nothing to change. Finally, _QR becomes B.ID.
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._QRQR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    ' Clearing before Remove is what makes the nested QRQR = Nothing from QR's
                    ' detach callback a no-op. Without it, the nested call would see A still
                    ' linked and would try to remove the row again.
                    Me._QRQR.Entity = Nothing
                    previousValue.QR_UKONs.Remove(Me)
                End If
                Me._QRQR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.QR_UKONs.Add(Me)
                    ' The key is taken from the parent's current ID. If that parent has not been
                    ' inserted yet, this is 0 until the parent gets its generated ID.
                    Me._QR = value.ID
                Else
                    ' Nothing for an Integer is 0, so unlinking sets the key column to 0.
                    Me._QR = Nothing
                End If
                Me.SendPropertyChanged("QRQR")
            End If
        End Set
    End Property

    <Association(Name:="FK_QRUKON_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=True)>
    Public Property UKONUKON() As UKON
        Get
            Return Me._UKONUKON.Entity
        End Get
        Set(ByVal value As UKON)
            ' Mirrors QRQR for the UKON link: the row leaves the old UKON's QR_UKONs and joins the
            ' new one's, and _UKON follows the new UKON's ID.
            Dim previousValue As UKON = Me._UKONUKON.Entity
            If ((Object.Equals(previousValue, value) _
                        = False) _
                        OrElse (Me._UKONUKON.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._UKONUKON.Entity = Nothing
                    previousValue.QR_UKONs.Remove(Me)
                End If
                Me._UKONUKON.Entity = value
                If (Not (value) Is Nothing) Then
                    value.QR_UKONs.Add(Me)
                    Me._UKON = value.ID
                Else
                    ' Unlinking sets the UKON key to 0, the Integer default.
                    Me._UKON = Nothing
                End If
                Me.SendPropertyChanged("UKONUKON")
            End If
        End Set
    End Property

#End Region

#Region "INotifyPropertyChanging"
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            ' Events are raised only when a handler is subscribed.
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
        ' Unlike PropertyChanging, each change gets fresh arguments that carry the property name.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region

End Class
