' Maps dbo.PRACOVNI_POZICE rows to a change-tracked LINQ to SQL entity on the parent side of a
' one-to-many link with KARIERA. Its KARIERAs collection is an EntitySet whose attach and detach
' callbacks set or clear each child's PRACOVNI_POZICEPRACOVNI_POZICE reference, so adding or
' removing a child here updates the child's side too.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PRACOVNI_POZICE")>
Public Class PRACOVNI_POZICE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _CLENENI As String

    Private _SKUPINA As String

    Private _NAZEV As String

    Private _KARIERAs As EntitySet(Of KARIERA)

    Public Sub New()
        MyBase.New
        ' The set is built with both callbacks, which it calls as entities are added to or removed
        ' from it.
        Me._KARIERAs = New EntitySet(Of KARIERA)(AddressOf Me.attach_KARIERAs, AddressOf Me.detach_KARIERAs)
    End Sub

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

    ''' <summary>
    ''' CanBeNull False, set on CLENENI, SKUPINA and NAZEV, marks each of these text columns as NOT
    ''' NULL in the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLENENI", DbType:="VarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property CLENENI As String
        Get
            Return Me._CLENENI
        End Get
        Set
            If (String.Equals(Me._CLENENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._CLENENI = value
                Me.SendPropertyChanged("CLENENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA", DbType:="VarChar(34) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property SKUPINA As String
        Get
            Return Me._SKUPINA
        End Get
        Set
            If (String.Equals(Me._SKUPINA, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA = value
                Me.SendPropertyChanged("SKUPINA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(59) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the KARIERA rows whose PRACOVNI_POZICE column equals this ID; DeleteRule NO ACTION only
    ''' describes the database rule and makes LINQ to SQL delete no children.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KARIERA_PRACOVNI_POZICE", Storage:="_KARIERAs", ThisKey:="ID", OtherKey:="PRACOVNI_POZICE", DeleteRule:="NO ACTION")>
    Public Property KARIERAs As EntitySet(Of KARIERA)
        Get
            Return Me._KARIERAs
        End Get
        Set
            ' Assign replaces the contents of the existing set rather than the set itself, so the
            ' attach and detach callbacks stay wired.
            Me._KARIERAs.Assign(value)
        End Set
    End Property


    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging


    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub


    Private Sub attach_KARIERAs(entity As KARIERA)
        ' Notifies the tracker that this parent is changing, then points the child back at Me, so
        ' a KARIERA added to KARIERAs also gets its parent reference.
        Me.SendPropertyChanging()
        entity.PRACOVNI_POZICEPRACOVNI_POZICE = Me
    End Sub


    Private Sub detach_KARIERAs(entity As KARIERA)
        ' Clears the child's back-reference when it leaves KARIERAs; the child object itself is
        ' not deleted.
        Me.SendPropertyChanging()
        entity.PRACOVNI_POZICEPRACOVNI_POZICE = Nothing
    End Sub
End Class
