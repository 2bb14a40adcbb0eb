Option Strict On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.ODPRAC_KLIENT")> _
Partial Public Class ODPRAC_KLIENT
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _ODPRAC As Integer
    
    Private _KLIENT As Integer
    
    Private _PORADI As Integer
    
    Private _CAST_DNE As String
    
    Private _KLIENTKLIENT As EntityRef(Of KLIENT)
    
    Private _ODPRACODPRAC As EntityRef(Of ODPRAC)
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    Partial Private Sub OnODPRACChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnODPRACChanged()
    End Sub
    Partial Private Sub OnKLIENTChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnKLIENTChanged()
    End Sub
    Partial Private Sub OnPORADIChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnPORADIChanged()
    End Sub
    Partial Private Sub OnCAST_DNEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCAST_DNEChanged()
    End Sub
    #End Region
    
    Public Sub New()
        MyBase.New
        Me._KLIENTKLIENT = New EntityRef(Of KLIENT)()
        Me._ODPRACODPRAC = New EntityRef(Of ODPRAC)()
        OnCreated
    End Sub
    
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value)  _
                        = false) Then
                Me.OnIDChanging(value)
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
                Me.OnIDChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_ODPRAC", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ODPRAC() As Integer
        Get
            Return Me._ODPRAC
        End Get
        Set
            If ((Me._ODPRAC = value)  _
                        = false) Then
                If Me._ODPRACODPRAC.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.OnODPRACChanging(value)
                Me.SendPropertyChanging
                Me._ODPRAC = value
                Me.SendPropertyChanged("ODPRAC")
                Me.OnODPRACChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set
            If ((Me._KLIENT = value)  _
                        = false) Then
                If Me._KLIENTKLIENT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.OnKLIENTChanging(value)
                Me.SendPropertyChanging
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
                Me.OnKLIENTChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_PORADI", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PORADI() As Integer
        Get
            Return Me._PORADI
        End Get
        Set
            If ((Me._PORADI = value)  _
                        = false) Then
                Me.OnPORADIChanging(value)
                Me.SendPropertyChanging
                Me._PORADI = value
                Me.SendPropertyChanged("PORADI")
                Me.OnPORADIChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_CAST_DNE", DbType:="NVarChar(1)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CAST_DNE() As String
        Get
            Return Me._CAST_DNE
        End Get
        Set
            If (String.Equals(Me._CAST_DNE, value) = false) Then
                Me.OnCAST_DNEChanging(value)
                Me.SendPropertyChanging
                Me._CAST_DNE = value
                Me.SendPropertyChanged("CAST_DNE")
                Me.OnCAST_DNEChanged
            End If
        End Set
    End Property
    
    <Association(Name:="FK_ODPRAC_KLIENT_KLIENT", Storage:="_KLIENTKLIENT", ThisKey:="KLIENT", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property KLIENTKLIENT() As KLIENT
        Get
            Return Me._KLIENTKLIENT.Entity
        End Get
        Set
            Dim previousValue As KLIENT = Me._KLIENTKLIENT.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._KLIENTKLIENT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._KLIENTKLIENT.Entity = Nothing
                    previousValue.ODPRAC_KLIENTs.Remove(Me)
                End If
                Me._KLIENTKLIENT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.ODPRAC_KLIENTs.Add(Me)
                    Me._KLIENT = value.ID
                Else
                    Me._KLIENT = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("KLIENTKLIENT")
            End If
        End Set
    End Property
    
    <Association(Name:="FK_ODPRAC_KLIENT_ODPRAC", Storage:="_ODPRACODPRAC", ThisKey:="ODPRAC", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property ODPRACODPRAC() As ODPRAC
        Get
            Return Me._ODPRACODPRAC.Entity
        End Get
        Set
            Dim previousValue As ODPRAC = Me._ODPRACODPRAC.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._ODPRACODPRAC.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._ODPRACODPRAC.Entity = Nothing
                    previousValue.ODPRAC_KLIENTs.Remove(Me)
                End If
                Me._ODPRACODPRAC.Entity = value
                If (Not (value) Is Nothing) Then
                    value.ODPRAC_KLIENTs.Add(Me)
                    Me._ODPRAC = value.ID
                Else
                    Me._ODPRAC = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("ODPRACODPRAC")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
