' Maps a row of dbo.SKLADY, consisting of an identity key and a name, to a LINQ to SQL entity with
' change notifications. The constructor calls OnCreated, which sets NAZEV to an empty string, and
' each setter raises PropertyChanging and PropertyChanged only when the value really changes.
' OnValidate runs annotation-based validation on inserts and updates.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reactive.Linq

<MetadataType(GetType(PELVALIX.Metadata.SKLADY))>
<Table(Name:="dbo.SKLADY")>
Partial Public Class SKLADY
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Sub OnValidate(ByVal action As ChangeAction)
        ' Skips None and Delete, so only inserts and updates are checked, and only while validuj
        ' is set; ValidujDleAnotaci and VyhodChyby are called in that order.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            If validuj Then
                'pokud se nechytne chyby pri odesilani na server, tak validace chytne alespon tady

                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Metoda na reprezentaci objektu připravená pro windows verze
    ''' </summary>
    ''' <returns></returns>
    Public Overrides Function ToString() As String
        Try
            ' A null NAZEV prints as an empty name, and any exception falls back to the type name.
            Return String.Format("Sklad - {0}", NAZEV)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnCreated()
        NAZEV = ""
    End Sub

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Public Sub New()
        MyBase.New()
        ' OnCreated goes through the NAZEV setter, so a new object starts with an empty string
        ' instead of Nothing. A row loaded from the database then gets its stored name written
        ' over it.
        OnCreated()
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If _ID <> value Then
                SendPropertyChanging()
                _ID = value
                SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return _NAZEV
        End Get
        Set(ByVal value As String)
            If Not String.Equals(_NAZEV, value) Then
                SendPropertyChanging()
                _NAZEV = value
                SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
