''' <summary>
''' Maps each row of the dbo.LOCK_KLIENT_HISTORY table to an object for LINQ to SQL. Each property
''' stands for one column: a client number, before and after from/to timestamps, before and after
''' integer codes, and the user, host and change time of the entry. Every setter follows the same
''' path. It compares the incoming value with the stored field, and only when they differ does it
''' call SendPropertyChanging, write the field, then call SendPropertyChanged with the property
''' name. A DataContext tracking the object relies on this order, since the changing notification
''' must arrive while the old value is still in place. Every column uses UpdateCheck.Never, so none
''' takes part in optimistic concurrency checks on update or delete.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LOCK_KLIENT_HISTORY")>  _
Public Class LOCK_KLIENT_HISTORY
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Created once and shared by all instances; it is only handed to listeners and never altered,
    ''' so a property change allocates nothing for the changing event. Its property name is
    ''' String.Empty, so PropertyChanging listeners learn that the object is about to change, not
    ''' which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' After construction the string and nullable fields hold Nothing and _ID holds 0 until the
    ''' database assigns it.
    ''' </summary>
    Private _ID As Integer
    
    Private _Xuser As String
    
    Private _Host As String
    
    Private _Klient As Global.System.Nullable(Of Integer)
    
    Private _Old_from As Global.System.Nullable(Of Date)
    
    Private _Old_to As Global.System.Nullable(Of Date)
    
    Private _New_from As Global.System.Nullable(Of Date)
    
    Private _New_to As Global.System.Nullable(Of Date)
    
    Private _Changed As Global.System.Nullable(Of Date)
    
    Private _Old_TYPZAMKU As Global.System.Nullable(Of Integer)
    
    Private _New_TYPZAMKU As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Sets no field, so a new object carries no client, timestamps or codes until a caller assigns
    ''' them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' IsDbGenerated keeps ID out of the INSERT, and AutoSync.OnInsert makes LINQ to SQL copy the
    ''' identity value the database generated back into _ID after the row is inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Assigning the value already held raises no events, so setting ID to 7 when it is
            ' already 7 leaves the object unmarked as changed.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="xuser", Storage:="_Xuser", DbType:="VarChar(128)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Xuser() As String
        Get
            Return Me._Xuser
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally with
            ' case. Nothing to Nothing is no change, while "a" to "A" or Nothing to "a" raises
            ' both events.
            If (String.Equals(Me._Xuser, value) = false) Then
                Me.SendPropertyChanging
                Me._Xuser = value
                Me.SendPropertyChanged("Xuser")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not check length against the VarChar(128) column; only the database sees the
    ''' limit when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="host", Storage:="_Host", DbType:="VarChar(128)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Host() As String
        Get
            Return Me._Host
        End Get
        Set
            If (String.Equals(Me._Host, value) = false) Then
                Me.SendPropertyChanging
                Me._Host = value
                Me.SendPropertyChanged("Host")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Klient() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Klient
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and an empty value as unequal to
            ' any number. Nothing to 5 or 5 to Nothing raises both events, while Nothing to
            ' Nothing raises none.
            If (Me._Klient.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Klient = value
                Me.SendPropertyChanged("Klient")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="old_from", Storage:="_Old_from", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Old_from() As Global.System.Nullable(Of Date)
        Get
            Return Me._Old_from
        End Get
        Set
            ' Date equality compares ticks only, so re-setting the same instant is ignored.
            ' Nothing here checks that Old_from comes before Old_to, and the same holds for the
            ' New pair.
            If (Me._Old_from.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Old_from = value
                Me.SendPropertyChanged("Old_from")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="old_to", Storage:="_Old_to", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Old_to() As Global.System.Nullable(Of Date)
        Get
            Return Me._Old_to
        End Get
        Set
            If (Me._Old_to.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Old_to = value
                Me.SendPropertyChanged("Old_to")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="new_from", Storage:="_New_from", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property New_from() As Global.System.Nullable(Of Date)
        Get
            Return Me._New_from
        End Get
        Set
            If (Me._New_from.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._New_from = value
                Me.SendPropertyChanged("New_from")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="new_to", Storage:="_New_to", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property New_to() As Global.System.Nullable(Of Date)
        Get
            Return Me._New_to
        End Get
        Set
            If (Me._New_to.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._New_to = value
                Me.SendPropertyChanged("New_to")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The class never fills Changed itself; it holds whatever timestamp the caller assigns, or
    ''' NULL if none is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="changed", Storage:="_Changed", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Changed() As Global.System.Nullable(Of Date)
        Get
            Return Me._Changed
        End Get
        Set
            If (Me._Changed.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Changed = value
                Me.SendPropertyChanged("Changed")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Old_TYPZAMKU and New_TYPZAMKU are independent nullable columns, so either side of the pair
    ''' may be NULL while the other holds a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="old_TYPZAMKU", Storage:="_Old_TYPZAMKU", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property Old_TYPZAMKU() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Old_TYPZAMKU
        End Get
        Set
            If (Me._Old_TYPZAMKU.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Old_TYPZAMKU = value
                Me.SendPropertyChanged("Old_TYPZAMKU")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="new_TYPZAMKU", Storage:="_New_TYPZAMKU", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property New_TYPZAMKU() As Global.System.Nullable(Of Integer)
        Get
            Return Me._New_TYPZAMKU
        End Get
        Set
            If (Me._New_TYPZAMKU.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._New_TYPZAMKU = value
                Me.SendPropertyChanged("New_TYPZAMKU")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanging only when a handler is attached. Setters call it before writing the
    ''' field, the last point at which a tracking DataContext can still observe the old value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Builds a fresh event argument carrying the property name on each call, but skips building it
    ''' when nothing listens. Setters call it after the field is written, so handlers read the new
    ''' value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
