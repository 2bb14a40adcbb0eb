' Maps one row of dbo.palivo for LINQ to SQL: an identity ID, a required NAZEV, and the set of
' Auto rows whose PALIVO column holds this ID. Setters raise PropertyChanging and PropertyChanged
' only on a real change. Adding or removing an Auto through Autos sets or clears that Auto's
' PALIVOPalivo reference through the attach and detach callbacks. When validuj is set, OnValidate
' sends inserts and updates to the inherited validation members.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.palivo"), MetadataType((GetType(Metadata.Palivo)))>
Partial Public Class Palivo
    Inherits BaseBusiness

    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _Autos As EntitySet(Of Auto)

#Region "Extensibility Method Definitions"
    Public Overrides Function ToString() As String
        Try
            ' Falls back to the runtime type name if building the text throws.
            Return $"Pohonná hmota - {NAZEV}"
        Catch ex As Exception
            Return MyBase.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' Called by LINQ to SQL during SubmitChanges. Validation runs only for inserts and updates
    ''' when validuj is set, with ValidujDleAnotaci before VyhodChyby.
    ''' </summary>
    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) Then
            If validuj Then
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub
    ''' <summary>
    ''' NAZEV is mapped with CanBeNull False, so starting it at "" means a new instance does not
    ''' carry Nothing into that column unless a caller sets it.
    ''' </summary>
    Private Sub OnCreated()
        NAZEV = ""
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        ' The Autos set is built before OnCreated, with callbacks that keep each Auto's reference
        ' to this row in step with the set.
        _Autos = New EntitySet(Of Auto)(AddressOf attach_Autos, AddressOf detach_Autos)
        OnCreated()
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The database generates this identity, and it is copied back on insert, so it stays 0
            ' until the row is saved.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The database column allows at most ten characters and is NOT NULL, yet the setter accepts
    ''' any string, including Nothing.
    ''' </summary>
    <Column(Storage:="_NAZEV", DbType:="VarChar(10) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Associates this row's ID with the PALIVO column of Auto. DeleteRule NO ACTION means deleting
    ''' this row does not cascade to its Auto rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_AUTO_PALIVO", Storage:="_Autos", ThisKey:="ID", OtherKey:="PALIVO", DeleteRule:="NO ACTION")>
    Public Property Autos() As EntitySet(Of Auto)
        Get
            Return Me._Autos
        End Get
        Set
            ' Assign replaces the contents of the existing set rather than swapping the instance,
            ' so the attach and detach callbacks stay wired.
            Me._Autos.Assign(value)
        End Set
    End Property
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    ''' <summary>
    ''' Called when an Auto is added to Autos. Pointing its PALIVOPalivo reference at this row keeps
    ''' the Auto's side in step with the set.
    ''' </summary>
    Private Sub attach_Autos(ByVal entity As Auto)
        Me.SendPropertyChanging()
        entity.PALIVOPalivo = Me
    End Sub

    ''' <summary>
    ''' Called when an Auto is removed from Autos. Clearing its PALIVOPalivo reference unlinks it
    ''' from this row.
    ''' </summary>
    Private Sub detach_Autos(ByVal entity As Auto)
        Me.SendPropertyChanging()
        entity.PALIVOPalivo = Nothing
    End Sub

End Class
