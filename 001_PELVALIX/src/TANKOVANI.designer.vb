Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.TANKOVANI)), _
 Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TANKOVANI")> _
Partial Public Class TANKOVANI
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _DATUM As Date

    Private _AUTO As Integer

    Private _KC As Nullable(Of Decimal)

    Private _LITRU As Nullable(Of Decimal)

    Private _TACHOMETR As Integer

    Private _PRACOVNIK As Nullable(Of Integer)

    Private _AUTOAuto As EntityRef(Of Auto)

    Private _PRACOVNIKPRACOVNIK As EntityRef(Of PRACOVNIK)

    Public Overrides Function ToString() As String
        Try
            Const SZABLONA = "Tankování - Vozidlo={0}, Datum={1:d}, Tachometr={2:#,#}, Částka={3:c}, Litrů={4}"

            If AUTOAuto IsNot Nothing Then
                Return String.Format(SZABLONA, AUTOAuto.POPIS, DATUM, TACHOMETR, KC, LITRU)
            Else
                Return String.Format(SZABLONA, AUTO, DATUM, TACHOMETR, KC, LITRU)
            End If

        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If action = ChangeAction.None Or action = ChangeAction.Delete Then Return
        If validuj Then
            DATUM = DATUM.Date

            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        DATUM = Now()
    End Sub

    Public Sub New()
        MyBase.New
        Me._AUTOAuto = CType(Nothing,System.Data.Linq.EntityRef(Of Auto))
        Me._PRACOVNIKPRACOVNIK = CType(Nothing,System.Data.Linq.EntityRef(Of PRACOVNIK))
        OnCreated
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set
            If ((Me._DATUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AUTO", Name:="AUTO", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AUTO() As Integer
        Get
            Return Me._AUTO
        End Get
        Set
            If ((Me._AUTO = value)  _
                        = false) Then
                If Me._AUTOAuto.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._AUTO = value
                Me.SendPropertyChanged("AUTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KC", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property KC() As Nullable(Of Decimal)
        Get
            Return Me._KC
        End Get
        Set
            If (Me._KC.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KC = value
                Me.SendPropertyChanged("KC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LITRU", DbType:="Money", UpdateCheck:=UpdateCheck.Never)> _
    Public Property LITRU() As Nullable(Of Decimal)
        Get
            Return Me._LITRU
        End Get
        Set
            If (Me._LITRU.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LITRU = value
                Me.SendPropertyChanged("LITRU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TACHOMETR", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TACHOMETR() As Integer
        Get
            Return Me._TACHOMETR
        End Get
        Set
            If ((Me._TACHOMETR = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TACHOMETR = value
                Me.SendPropertyChanged("TACHOMETR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = false) Then
                If Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._PRACOVNIK = value
                Me.SendPropertyChanged("PRACOVNIK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_TANKOVANI_AUTO", Storage:="_AUTOAuto", ThisKey:="AUTO", OtherKey:="ID", IsForeignKey:=true)> _
    Public Property AUTOAuto() As Auto
        Get
            Return Me._AUTOAuto.Entity
        End Get
        Set
            Dim previousValue As Auto = Me._AUTOAuto.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._AUTOAuto.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._AUTOAuto.Entity = Nothing
                    previousValue.TANKOVANIs.Remove(Me)
                End If
                Me._AUTOAuto.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TANKOVANIs.Add(Me)
                    Me._AUTO = value.ID
                Else
                    Me._AUTO = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("AUTOAuto")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_TANKOVANI_PRACOVNIK", Storage:="_PRACOVNIKPRACOVNIK", ThisKey:="PRACOVNIK", OtherKey:="ID", IsForeignKey:=true)> _
    Public Property PRACOVNIKPRACOVNIK() As PRACOVNIK
        Get
            Return Me._PRACOVNIKPRACOVNIK.Entity
        End Get
        Set
            Dim previousValue As PRACOVNIK = Me._PRACOVNIKPRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._PRACOVNIKPRACOVNIK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIKPRACOVNIK.Entity = Nothing
                    previousValue.TANKOVANIs.Remove(Me)
                End If
                Me._PRACOVNIKPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TANKOVANIs.Add(Me)
                    Me._PRACOVNIK = value.ID
                Else
                    Me._PRACOVNIK = CType(Nothing,Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("PRACOVNIKPRACOVNIK")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
