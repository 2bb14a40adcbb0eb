' Maps one row of dbo.KONTROLA_ZAMEK for LINQ to SQL: a lock record with a generated ID and a date
' that defaults to today. Setters raise change events only for real changes so the DataContext can
' track edits, and OnValidate runs annotation checks on insert and update unless validation was
' turned off. UzavriAgendu hands this record's ID to a stored procedure on a given context.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<MetadataType(GetType(Global.PELVALIX.Metadata.KONTROLA_ZAMEK))>
<Table(Name:="dbo.KONTROLA_ZAMEK")>
Public Class KONTROLA_ZAMEK
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _DATUM As Date

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' ID is filled only after the insert is submitted, so on a new unsaved lock this sends 0.
    ''' </summary>
    Public Sub UzavriAgendu(DB As DDataContext)
        DB.SpUzavriKontrolu(ID)
    End Sub

    Public Overrides Function ToString() As String
        Try
            ' The {0:d} format prints only the date part in the current culture.
            Return String.Format("Zámek agendy záznamů - Datum={0:d}", DATUM)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function

    Private Sub OnValidate(action As ChangeAction)
        ' Delete and no-change actions skip validation, as do objects on which ZakazValidace was
        ' called.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso Me.validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' Today has no time part, so the DateTime column stores midnight of the creation day.
        DATUM = Today
    End Sub

    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set(value As Date)
            ' Equal dates, time included, raise no events and leave the object unchanged for the
            ' tracker.
            If ((Me._DATUM = value) = False) Then
                Me.SendPropertyChanging()
                Me._DATUM = value
                Me.SendPropertyChanged("DATUM")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The shared args carry no property name, so handlers learn only that some value is about to
    ''' change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        If ((Me.PropertyChangedEvent) Is Nothing) = False Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
