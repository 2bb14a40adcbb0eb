Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.MSG_INVOLVE")>  _
Partial Public Class MSG_INVOLVE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _ID As Integer
    
    Private _UDALOST As Integer
    
    Private _ENTITA As String
    
    Private _ENTITA_ID As Integer
    
    Private _MSG_UDALOST As EntityRef(Of MSG_UDALOST)
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
    #End Region
    
    #Region "Defines"
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    #End Region
    
    Public Sub New()
        MyBase.New
        Me._MSG_UDALOST = CType(Nothing,EntityRef(Of MSG_UDALOST))
        OnCreated
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UDALOST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UDALOST() As Integer
        Get
            Return Me._UDALOST
        End Get
        Set
            If ((Me._UDALOST = value)  _
                        = false) Then
                If Me._MSG_UDALOST.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._UDALOST = value
                Me.SendPropertyChanged("UDALOST")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA", DbType:="VarChar(50) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ENTITA() As String
        Get
            Return Me._ENTITA
        End Get
        Set
            If (String.Equals(Me._ENTITA, value) = false) Then
                Me.SendPropertyChanging
                Me._ENTITA = value
                Me.SendPropertyChanged("ENTITA")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ENTITA_ID() As Integer
        Get
            Return Me._ENTITA_ID
        End Get
        Set
            If ((Me._ENTITA_ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ENTITA_ID = value
                Me.SendPropertyChanged("ENTITA_ID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_MSG_INVOLVE_UDALOST", Storage:="_MSG_UDALOST", ThisKey:="UDALOST", OtherKey:="ID", IsForeignKey:=true)>  _
    Public Property MSG_UDALOST() As MSG_UDALOST
        Get
            Return Me._MSG_UDALOST.Entity
        End Get
        Set
            Dim previousValue As MSG_UDALOST = Me._MSG_UDALOST.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._MSG_UDALOST.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._MSG_UDALOST.Entity = Nothing
                    previousValue.MSG_INVOLVEs.Remove(Me)
                End If
                Me._MSG_UDALOST.Entity = value
                If (Not (value) Is Nothing) Then
                    value.MSG_INVOLVEs.Add(Me)
                    Me._UDALOST = value.ID
                Else
                    Me._UDALOST = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("MSG_UDALOST")
            End If
        End Set
    End Property
    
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
