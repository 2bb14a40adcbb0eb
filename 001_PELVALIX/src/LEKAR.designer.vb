Option Strict On
Option Explicit On
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LEKAR"),
 Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.LEKAR))>
Partial Public Class LEKAR
    Inherits BaseBusiness
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _NAZEV As String
    Private _TELEFON As String
    Private _ID As Integer

    Private Sub OnValidate(action As ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            Me.ValidujDleAnotaci
            Me.VyhodChyby()
        End If
    End Sub
    Private Sub OnCreated()
        Me.NAZEV = ""
    End Sub

    Public Overrides Function ToString() As String
        Try
            Return String.Format("Lékař - {0}", NAZEV)
        Catch ex As System.Exception
            Return Me.GetType().Name
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        Me.OnCreated
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TELEFON, value) = False) Then
                Me.SendPropertyChanging()
                Me._TELEFON = value
                Me.SendPropertyChanged("TELEFON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
