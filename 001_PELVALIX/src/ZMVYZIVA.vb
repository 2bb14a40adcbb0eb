' Maps rows of the dbo.ZMVYZIVA table to objects for LINQ to SQL, holding an amount, a lower and
' an upper bound, and a database-generated ID. Each setter compares the new value with the stored
' one. Only on a change does it raise PropertyChanging before the write and PropertyChanged after
' it, which is how the data context's change tracking notices edits. Inserts and updates are
' validated through BaseBusiness members before submission, and new objects start with CASTKA set
' to 0.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations

''' <summary>
''' Annotations for validation are read from Metadata.ZMVYZIVA rather than from this class.
''' </summary>
<MetadataType(GetType(Metadata.ZMVYZIVA))> _
<Global.System.Data.Linq.Mapping.Table(Name:="dbo.ZMVYZIVA")> _
Public Class ZMVYZIVA
	Inherits BaseBusiness
	Implements INotifyPropertyChanging, INotifyPropertyChanged

	''' <summary>
	''' The amount is a SmallInt column, so it ranges from -32768 to 32767. The two bounds are
	''' TinyInt, so they range from 0 to 255.
	''' </summary>
	Private _CASTKA As System.Nullable(Of Short)
	Private _DOLNI As System.Nullable(Of Byte)
	Private _HORNI As System.Nullable(Of Byte)
	Private _ID As Integer

	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

	''' <summary>
	''' A single shared instance with an empty property name, so PropertyChanging listeners are not
	''' told which property is changing.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

	Public Overrides Function ToString() As String
		Try
			' A null CASTKA is shown as 0 in the current culture's currency format, and null
			' bounds print as empty text.
			Return String.Format("Životní minum na výživu - Částka={0:c}, Dolní={1}, Horní={2}", If(CASTKA, 0), DOLNI, HORNI)
		Catch ex As Exception
			Return Me.GetType().Name
		End Try
	End Function

	Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
		' Only inserts and updates are validated, so deletes and unchanged objects pass without
		' checks.
		If action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete Then Return
		' When the inherited validuj flag is false, validation is skipped entirely.
		If Not validuj Then Return
		ValidujDleAnotaci()
		VyhodChyby()
	End Sub

	Private Sub OnCreated()
		' Because _CASTKA starts as Nothing, this counts as a change in the setter, so new rows
		' hold 0 instead of null.
		Me.CASTKA = 0
	End Sub

	Public Sub New()
		MyBase.New()
		OnCreated()
	End Sub

	''' <summary>
	''' UpdateCheck.Never keeps this column out of the optimistic concurrency check on update.
	''' </summary>
	<Global.System.Data.Linq.Mapping.Column(Storage:="_CASTKA", DbType:="SmallInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
	Public Property CASTKA() As System.Nullable(Of Short)
		Get
			Return Me._CASTKA
		End Get
		Set(value As System.Nullable(Of Short))
			' Nullable Equals treats two Nothing values as equal, so assigning the same value,
			' null included, raises no events.
			If Not Me._CASTKA.Equals(value) Then
				Me.SendPropertyChanging()
				Me._CASTKA = value
				Me.SendPropertyChanged("CASTKA")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.Column(Storage:="_DOLNI", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
	Public Property DOLNI() As System.Nullable(Of Byte)
		Get
			Return Me._DOLNI
		End Get
		Set(value As System.Nullable(Of Byte))
			If Not Me._DOLNI.Equals(value) Then
				Me.SendPropertyChanging()
				Me._DOLNI = value
				Me.SendPropertyChanged("DOLNI")
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.Column(Storage:="_HORNI", DbType:="TinyInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
	Public Property HORNI() As System.Nullable(Of Byte)
		Get
			Return Me._HORNI
		End Get
		Set(value As System.Nullable(Of Byte))
			If Not Me._HORNI.Equals(value) Then
				Me.SendPropertyChanging()
				Me._HORNI = value
				Me.SendPropertyChanged("HORNI")
			End If
		End Set
	End Property

	''' <summary>
	''' The database fills this identity value, and AutoSync.OnInsert copies it back into ID after
	''' the insert is submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.Column(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set(value As Integer)
			If Me._ID <> value Then
				Me.SendPropertyChanging()
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property

	''' <summary>
	''' Raised before the field changes, so the data context can record the original value first.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If PropertyChangingEvent IsNot Nothing Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub

	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If PropertyChangedEvent IsNot Nothing Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub

End Class
