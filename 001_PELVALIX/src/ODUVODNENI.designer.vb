Option Strict On

Imports System.Data.Linq.Mapping

<Table(Name:="dbo.ODUVODNENI")> _
Partial Public Class ODUVODNENI
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _NAZEV As String
    
    Private _PLATIPLNE0 As System.Nullable(Of Boolean)
    
    Private _PLATIPLNE1 As System.Nullable(Of Boolean)
    
    Private _PLATIPLNE2 As System.Nullable(Of Boolean)
    
    Private _RSABLONA As System.Nullable(Of Integer)
    
    Private _TEXT As String
    
    Private _TYPKLIENTAMASK As System.Nullable(Of Integer)
    
    Private _TYPPECEMASK As System.Nullable(Of Integer)
    
    Private _ID As Integer
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub OnNAZEVChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnNAZEVChanged()
    End Sub
    Partial Private Sub OnPLATIPLNE0Changing(ByVal value As System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnPLATIPLNE0Changed()
    End Sub
    Partial Private Sub OnPLATIPLNE1Changing(ByVal value As System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnPLATIPLNE1Changed()
    End Sub
    Partial Private Sub OnPLATIPLNE2Changing(ByVal value As System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnPLATIPLNE2Changed()
    End Sub
    Partial Private Sub OnRSABLONAChanging(ByVal value As System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnRSABLONAChanged()
    End Sub
    Partial Private Sub OnTEXTChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTEXTChanged()
    End Sub
    Partial Private Sub OnTYPKLIENTAMASKChanging(ByVal value As System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnTYPKLIENTAMASKChanged()
    End Sub
    Partial Private Sub OnTYPPECEMASKChanging(ByVal value As System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnTYPPECEMASKChanged()
    End Sub
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    #End Region
    
    Public Sub New()
        MyBase.New
        OnCreated
    End Sub
    
    <Column(Storage:="_NAZEV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me.OnNAZEVChanging(value)
                Me.SendPropertyChanging
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
                Me.OnNAZEVChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_PLATIPLNE0", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PLATIPLNE0() As System.Nullable(Of Boolean)
        Get
            Return Me._PLATIPLNE0
        End Get
        Set
            If (Me._PLATIPLNE0.Equals(value) = false) Then
                Me.OnPLATIPLNE0Changing(value)
                Me.SendPropertyChanging
                Me._PLATIPLNE0 = value
                Me.SendPropertyChanged("PLATIPLNE0")
                Me.OnPLATIPLNE0Changed
            End If
        End Set
    End Property
    
    <Column(Storage:="_PLATIPLNE1", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PLATIPLNE1() As System.Nullable(Of Boolean)
        Get
            Return Me._PLATIPLNE1
        End Get
        Set
            If (Me._PLATIPLNE1.Equals(value) = false) Then
                Me.OnPLATIPLNE1Changing(value)
                Me.SendPropertyChanging
                Me._PLATIPLNE1 = value
                Me.SendPropertyChanged("PLATIPLNE1")
                Me.OnPLATIPLNE1Changed
            End If
        End Set
    End Property
    
    <Column(Storage:="_PLATIPLNE2", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PLATIPLNE2() As System.Nullable(Of Boolean)
        Get
            Return Me._PLATIPLNE2
        End Get
        Set
            If (Me._PLATIPLNE2.Equals(value) = false) Then
                Me.OnPLATIPLNE2Changing(value)
                Me.SendPropertyChanging
                Me._PLATIPLNE2 = value
                Me.SendPropertyChanged("PLATIPLNE2")
                Me.OnPLATIPLNE2Changed
            End If
        End Set
    End Property
    
    <Column(Storage:="_RSABLONA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property RSABLONA() As System.Nullable(Of Integer)
        Get
            Return Me._RSABLONA
        End Get
        Set
            If (Me._RSABLONA.Equals(value) = false) Then
                Me.OnRSABLONAChanging(value)
                Me.SendPropertyChanging
                Me._RSABLONA = value
                Me.SendPropertyChanged("RSABLONA")
                Me.OnRSABLONAChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_TEXT", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set
            If (String.Equals(Me._TEXT, value) = false) Then
                Me.OnTEXTChanging(value)
                Me.SendPropertyChanging
                Me._TEXT = value
                Me.SendPropertyChanged("TEXT")
                Me.OnTEXTChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_TYPKLIENTAMASK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TYPKLIENTAMASK() As System.Nullable(Of Integer)
        Get
            Return Me._TYPKLIENTAMASK
        End Get
        Set
            If (Me._TYPKLIENTAMASK.Equals(value) = false) Then
                Me.OnTYPKLIENTAMASKChanging(value)
                Me.SendPropertyChanging
                Me._TYPKLIENTAMASK = value
                Me.SendPropertyChanged("TYPKLIENTAMASK")
                Me.OnTYPKLIENTAMASKChanged
            End If
        End Set
    End Property
    
    <Column(Storage:="_TYPPECEMASK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TYPPECEMASK() As System.Nullable(Of Integer)
        Get
            Return Me._TYPPECEMASK
        End Get
        Set
            If (Me._TYPPECEMASK.Equals(value) = false) Then
                Me.OnTYPPECEMASKChanging(value)
                Me.SendPropertyChanging
                Me._TYPPECEMASK = value
                Me.SendPropertyChanged("TYPPECEMASK")
                Me.OnTYPPECEMASKChanged
            End If
        End Set
    End Property
    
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
