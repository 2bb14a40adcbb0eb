Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KONTROLA")>  _
<Global.System.ComponentModel.DataAnnotations.MetadataTypeAttribute(GetType(PELVALIX.Metadata.KONTROLA))>  _
Partial Public Class KONTROLA
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _DATUM As System.Nullable(Of Date)
    
    Private _ID As Integer
    
    Private _KLIENT As System.Nullable(Of Integer)
    
    Private _PROVEDL As String
    
    Private _TEXT As String
    
    Private _CASOD As System.Nullable(Of Date)
    
    Private _CASDO As System.Nullable(Of Date)
    
    Private _MISTO As String
    
    Private _VEC As String
    
    Private _DULEZITOST As Integer
    
    Private _SKUPINA1 As String
    
    Private _SKUPINA2 As String
    
    Private _ZAMEK As Boolean
    
    Private _LAT As System.Nullable(Of Double)
    
    Private _LNG As System.Nullable(Of Double)
    
    Private _DOKUMENTYKONTROLAs As EntitySet(Of DOKUMENTYKONTROLA)
    
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)
    
    Private _KONTROLA_ODBERs As EntitySet(Of KONTROLA_ODBER)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me._DOKUMENTYKONTROLAs = New EntitySet(Of DOKUMENTYKONTROLA)(AddressOf Me.attach_DOKUMENTYKONTROLAs, AddressOf Me.detach_DOKUMENTYKONTROLAs)
        Me._KLIENTKLIENT = New EntityRef(Of KLIENT)
        Me._KONTROLA_ODBERs = New EntitySet(Of KONTROLA_ODBER)(AddressOf Me.attach_KONTROLA_ODBERs, AddressOf Me.detach_KONTROLA_ODBERs)
        OnCreated
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DATUM As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            If (Me._DATUM.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID As Integer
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KLIENT As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get
        Set
            If (Me._KLIENT.Equals(value) = false) Then
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVEDL", DbType:="VarChar(35)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PROVEDL As String
        Get
            Return Me._PROVEDL
        End Get
        Set
            If (String.Equals(Me._PROVEDL, value) = false) Then
                Me.SendPropertyChanging
                Me._PROVEDL = value
                Me.SendPropertyChanged("PROVEDL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TEXT As String
        Get
            Return Me._TEXT
        End Get
        Set
            If (String.Equals(Me._TEXT, value) = false) Then
                Me.SendPropertyChanging
                Me._TEXT = value
                Me.SendPropertyChanged("TEXT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CASOD As System.Nullable(Of Date)
        Get
            Return Me._CASOD
        End Get
        Set
            If (Me._CASOD.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CASOD = value
                Me.SendPropertyChanged("CASOD")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CASDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CASDO As System.Nullable(Of Date)
        Get
            Return Me._CASDO
        End Get
        Set
            If (Me._CASDO.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CASDO = value
                Me.SendPropertyChanged("CASDO")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MISTO", DbType:="VarChar(200)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property MISTO As String
        Get
            Return Me._MISTO
        End Get
        Set
            If (String.Equals(Me._MISTO, value) = false) Then
                Me.SendPropertyChanging
                Me._MISTO = value
                Me.SendPropertyChanged("MISTO")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VEC", DbType:="VarChar(200)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property VEC As String
        Get
            Return Me._VEC
        End Get
        Set
            If (String.Equals(Me._VEC, value) = false) Then
                Me.SendPropertyChanging
                Me._VEC = value
                Me.SendPropertyChanged("VEC")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DULEZITOST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DULEZITOST As Integer
        Get
            Return Me._DULEZITOST
        End Get
        Set
            If ((Me._DULEZITOST = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DULEZITOST = value
                Me.SendPropertyChanged("DULEZITOST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SKUPINA1 As String
        Get
            Return Me._SKUPINA1
        End Get
        Set
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me.SendPropertyChanging
                Me._SKUPINA1 = value
                Me.SendPropertyChanged("SKUPINA1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SKUPINA2 As String
        Get
            Return Me._SKUPINA2
        End Get
        Set
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me.SendPropertyChanging
                Me._SKUPINA2 = value
                Me.SendPropertyChanged("SKUPINA2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZAMEK As Boolean
        Get
            Return Me._ZAMEK
        End Get
        Set
            If ((Me._ZAMEK = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ZAMEK = value
                Me.SendPropertyChanged("ZAMEK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LAT As System.Nullable(Of Double)
        Get
            Return Me._LAT
        End Get
        Set
            If (Me._LAT.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LAT = value
                Me.SendPropertyChanged("LAT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LNG As System.Nullable(Of Double)
        Get
            Return Me._LNG
        End Get
        Set
            If (Me._LNG.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LNG = value
                Me.SendPropertyChanged("LNG")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYKONTROLA_KONTROLA", Storage:="_DOKUMENTYKONTROLAs", ThisKey:="ID", OtherKey:="KONTROLA", DeleteRule:="NO ACTION")>  _
    Public Property DOKUMENTYKONTROLAs As EntitySet(Of DOKUMENTYKONTROLA)
        Get
            Return Me._DOKUMENTYKONTROLAs
        End Get
        Set
            Me._DOKUMENTYKONTROLAs.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTROLA_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property KLIENTKLIENT As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing) _
                            = false) Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.KONTROLAs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If ((value Is Nothing) _
                            = false) Then
                    value.KONTROLAs.Add(Me)
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = Nothing
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTROLA_ODBER_KONTROLA", Storage:="_KONTROLA_ODBERs", ThisKey:="ID", OtherKey:="KONTROLA", DeleteRule:="CASCADE")>  _
    Public Property KONTROLA_ODBERs As EntitySet(Of KONTROLA_ODBER)
        Get
            Return Me._KONTROLA_ODBERs
        End Get
        Set
            Me._KONTROLA_ODBERs.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_DOKUMENTYKONTROLAs(ByVal entity As DOKUMENTYKONTROLA)
        Me.SendPropertyChanging
        entity.KONTROLAKONTROLA = Me
    End Sub
    
    Private Sub detach_DOKUMENTYKONTROLAs(ByVal entity As DOKUMENTYKONTROLA)
        Me.SendPropertyChanging
        entity.KONTROLAKONTROLA = Nothing
    End Sub
    
    Private Sub attach_KONTROLA_ODBERs(ByVal entity As KONTROLA_ODBER)
        Me.SendPropertyChanging
        entity.KONTROLAKONTROLA = Me
    End Sub
    
    Private Sub detach_KONTROLA_ODBERs(ByVal entity As KONTROLA_ODBER)
        Me.SendPropertyChanging
        entity.KONTROLAKONTROLA = Nothing
    End Sub
End Class
