' Maps the dbo.SVATKY table to a LINQ to SQL entity for a named date. It raises PropertyChanging
' and PropertyChanged around each column change, so a DataContext can track edits. New instances
' default to today's date and an empty name. Inserts and updates run the BaseBusiness checks
' through OnValidate.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations

<MetadataType(GetType(Metadata.SVATKY))>
<Table(Name:="dbo.SVATKY")>
Partial Public Class SVATKY
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _DATUM As System.Nullable(Of Date)

    Private _NAZEV As String

    Private _ID As Integer

    ''' <summary>
    ''' Only the date is shown, in short date format. NAZEV is not included, and any failure falls
    ''' back to the type name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return $"Svátek - Datum={DATUM:d}"
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL calls a method with this name and signature during SubmitChanges. The checks are
    ''' skipped for deletes and unchanged rows, and when validuj is off. Unlike the complaint
    ''' entity, DATUM keeps any time part it was given.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Not ((action = System.Data.Linq.ChangeAction.None) Or (action = System.Data.Linq.ChangeAction.Delete)) Then
            If Me.validuj Then
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub
    ''' <summary>
    ''' NAZEV maps to a nullable column but starts as an empty string, so a new record is saved with
    ''' "" unless a name is set.
    ''' </summary>
    Private Sub OnCreated()
        Me.DATUM = Today
        Me.NAZEV = ""
    End Sub

    Public Sub New()
        MyBase.New
        OnCreated
    End Sub

    <Column(Storage:="_DATUM", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM() As System.Nullable(Of Date)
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

    <Column(Storage:="_NAZEV", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me.SendPropertyChanging
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database generates the identity, and AutoSync.OnInsert writes it back into _ID after the
    ''' insert. Until then, a new record has the default 0.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The shared args with an empty property name are reused for every change. Each setter calls
    ''' this before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
