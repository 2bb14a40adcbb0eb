' Maps each row of the dbo.PSC table for LINQ to SQL: an integer key, three text columns and a
' nullable count. Each setter compares the new value with the stored one and, only when they
' differ, raises PropertyChanging before storing and PropertyChanged after, which is how a change
' tracker learns which rows to update. No column takes part in concurrency checks, since each is
' marked UpdateCheck.Never.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PSC")>  _
Public Class PSC
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _Obec As String
    
    Private _PSC1 As String
    
    Private _Posta As String
    
    Private _Cetnost As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This key is not IsDbGenerated, so the caller must set a unique ID before the row is
    ''' inserted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", IsPrimaryKey:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Obec", DbType:="NVarChar(35)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Obec() As String
        Get
            Return Me._Obec
        End Get
        Set
            If (String.Equals(Me._Obec, value) = false) Then
                Me.SendPropertyChanging
                Me._Obec = value
                Me.SendPropertyChanged("Obec")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The database column is named PSC, but the property and the name sent in PropertyChanged are
    ''' PSC1, so bindings must use PSC1; at most 5 characters fit the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PSC", Storage:="_PSC1", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PSC1() As String
        Get
            Return Me._PSC1
        End Get
        Set
            If (String.Equals(Me._PSC1, value) = false) Then
                Me.SendPropertyChanging
                Me._PSC1 = value
                Me.SendPropertyChanged("PSC1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Posta", DbType:="NVarChar(35)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Posta() As String
        Get
            Return Me._Posta
        End Get
        Set
            If (String.Equals(Me._Posta, value) = false) Then
                Me.SendPropertyChanging
                Me._Posta = value
                Me.SendPropertyChanged("Posta")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Maps the lower-case column cetnost; Nothing stands for a database NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cetnost", Storage:="_Cetnost", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cetnost() As System.Nullable(Of Integer)
        Get
            Return Me._Cetnost
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing as unequal to any
            ' number, so changing Nothing to 0 raises events while setting Nothing again does not.
            If (Me._Cetnost.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cetnost = value
                Me.SendPropertyChanged("Cetnost")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            ' Raised with the shared empty-name arguments, so handlers cannot tell which column is
            ' about to change.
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
