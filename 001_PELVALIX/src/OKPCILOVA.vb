' Maps rows of the dbo.OKPCILOVA table to a LINQ to SQL entity with an identity key, a name, two
' flags, and the KLIENT rows that reference it through FK_KLIENT_OKPCILOVA. Each column setter
' does nothing when the value is unchanged. Otherwise it raises PropertyChanging before storing
' the value and PropertyChanged after, so change tracking only sees real edits. Changing NABIZET
' clears VYCHOZI as a side effect, and OnValidate runs validation only for inserts and updates.
Option Strict On
Option Infer On
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
<Table(Name:="dbo.OKPCILOVA"),
 MetadataType(GetType(PELVALIX.Metadata.OKPCILOVA))>
Partial Public Class OKPCILOVA
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared argument object with an empty property name is reused for every PropertyChanging
    ''' event, so no allocation is made per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _NABIZET As Boolean

    Private _VYCHOZI As Boolean

    Private _KLIENTs As EntitySet(Of KLIENT)

    ''' <summary>
    ''' Builds a label from NAZEV; if formatting throws, the type name is returned instead.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return String.Format("Cílová skupina - {0}", Me.NAZEV)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function
    ''' <summary>
    ''' LINQ to SQL calls this before submitting; None and Delete actions are skipped, so only
    ''' inserts and updates are validated.
    ''' </summary>
    Private Sub OnValidate(action As ChangeAction)
        If Not ((((action) = ChangeAction.None) _
                    Or ((action) = ChangeAction.Delete))) Then
            ' In a single-line If the colon keeps both calls inside Then, so neither
            ' ValidujDleAnotaci nor VyhodChyby runs when validuj is False.
            If validuj Then ValidujDleAnotaci() : VyhodChyby()
        End If
    End Sub
    ''' <summary>
    ''' Runs after any real change of NABIZET in either direction, so after NABIZET changes VYCHOZI
    ''' is False; when both must change, set VYCHOZI after NABIZET.
    ''' </summary>
    Private Sub OnNABIZETChanged()
        Me.VYCHOZI = False
    End Sub
    Public Sub New()
        MyBase.New()
        Me._KLIENTs = New EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
    End Sub

    ''' <summary>
    ''' Identity key generated by the database; AutoSync OnInsert copies the new value back into _ID
    ''' after the insert is submitted.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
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
    <Column(Storage:="_NABIZET", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property NABIZET() As Boolean
        Get
            Return Me._NABIZET
        End Get
        Set(ByVal value As Boolean)
            If ((Me._NABIZET = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._NABIZET = value
                Me.SendPropertyChanged("NABIZET")
                ' Called after PropertyChanged, so listeners see the NABIZET change before the
                ' VYCHOZI change it causes.
                OnNABIZETChanged()
            End If
        End Set
    End Property
    <Column(Storage:="_VYCHOZI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYCHOZI() As Boolean
        Get
            Return Me._VYCHOZI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._VYCHOZI = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._VYCHOZI = value
                Me.SendPropertyChanged("VYCHOZI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many link in which KLIENT.OKPCILOVA holds this row's ID; the setter replaces the
    ''' set's contents through Assign instead of swapping the EntitySet instance.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_OKPCILOVA", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="OKPCILOVA", DeleteRule:="NO ACTION")>
    Public Property KLIENTs() As EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set(ByVal value As EntitySet(Of KLIENT))
            Me._KLIENTs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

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

    ''' <summary>
    ''' The EntitySet calls this when a KLIENT is added, setting its back-reference so both ends of
    ''' the association agree; detach_KLIENTs clears it on removal.
    ''' </summary>
    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.OKPCILOVAOKPCILOVA = Me
    End Sub

    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.OKPCILOVAOKPCILOVA = Nothing
    End Sub
End Class
