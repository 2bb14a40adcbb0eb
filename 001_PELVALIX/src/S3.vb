' LINQ to SQL entity for the dbo.S3 table, holding one record of storage settings: endpoint,
' bucket, access key, secret key and a TARGET flag. Each mapped setter compares the new value with
' the backing field and, only on a difference, raises PropertyChanging, writes the field, then
' raises PropertyChanged with its name, which the DataContext uses for change tracking. The
' constructor calls OnCreated to set defaults, and TARGET_STATUS derives a display message from
' TARGET.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

<Table(Name:="dbo.S3")> _
Public Class S3
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single shared args object with an empty property name is reused for every PropertyChanging
    ''' notification, so no allocation happens per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Not mapped to a column, so it is never stored. It reads the S3 message when TARGET is True
    ''' and the MSSQL message otherwise, and assignments have no effect.
    ''' </summary>
    Public Property TARGET_STATUS As String
        Get
            If Me.TARGET = True Then
                Return "Nové dokumenty se budou ukládat do S3."
            Else
                Return "Nové dokumenty se budou ukládat do MSSQL."
            End If
        End Get
        Set(value As String)

        End Set
    End Property

#Region "Extensibility Method Definitions"
    ''' <summary>
    ''' Empty strings rather than Nothing match the NOT NULL string columns. TARGET True makes a
    ''' fresh instance report S3 in TARGET_STATUS.
    ''' </summary>
    Private Sub OnCreated()
        Me.ENDPOINT = ""
        Me.BUCKET = ""
        Me.ACCESSKEY = ""
        Me.SECRETKEY = ""
        Me.TARGET = True
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    Private _ID As Integer

    Private _ENDPOINT As String

    Private _BUCKET As String

    Private _ACCESSKEY As String

    Private _SECRETKEY As String

    Private _TARGET As Boolean

#Region "Query_Properties"
    ''' <summary>
    ''' Identity column: the database generates the value and AutoSync.OnInsert reads it back after
    ''' insert. UpdateCheck.Never on every column means no column takes part in concurrency checks.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Assigning the current value raises no events, so the entity is not marked as
            ' changed.
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_ENDPOINT", DbType:="NVarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property ENDPOINT() As String
        Get
            Return Me._ENDPOINT
        End Get
        Set(value As String)
            ' The shared String.Equals compares Nothing on either side without throwing, so a
            ' first assignment from Nothing works.
            If (String.Equals(Me._ENDPOINT, value) = False) Then
                Me.SendPropertyChanging()
                Me._ENDPOINT = value
                Me.SendPropertyChanged("ENDPOINT")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column type caps the bucket name at 63 characters.
    ''' </summary>
    <Column(Storage:="_BUCKET", DbType:="NVarChar(63) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property BUCKET() As String
        Get
            Return Me._BUCKET
        End Get
        Set(value As String)
            If (String.Equals(Me._BUCKET, value) = False) Then
                Me.SendPropertyChanging()
                Me._BUCKET = value
                Me.SendPropertyChanged("BUCKET")
            End If
        End Set
    End Property

    <Column(Storage:="_ACCESSKEY", DbType:="NVarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property [ACCESSKEY]() As String
        Get
            Return Me._ACCESSKEY
        End Get
        Set(value As String)
            If (String.Equals(Me._ACCESSKEY, value) = False) Then
                Me.SendPropertyChanging()
                Me._ACCESSKEY = value
                Me.SendPropertyChanged("ACCESSKEY")
            End If
        End Set
    End Property

    <Column(Storage:="_SECRETKEY", DbType:="NVarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property [SECRETKEY]() As String
        Get
            Return Me._SECRETKEY
        End Get
        Set(value As String)
            If (String.Equals(Me._SECRETKEY, value) = False) Then
                Me.SendPropertyChanging()
                Me._SECRETKEY = value
                Me.SendPropertyChanged("SECRETKEY")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as a Bit. True selects the S3 message in TARGET_STATUS.
    ''' </summary>
    <Column(Storage:="_TARGET", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property [TARGET]() As Boolean
        Get
            Return Me._TARGET
        End Get
        Set(value As Boolean)
            If ((Me._TARGET = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._TARGET = value
                Me.SendPropertyChanged("TARGET")
            End If
        End Set
    End Property
#End Region

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called before the field is written, so a listener sees the old value still in place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called after the write, carrying the name of the changed property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
