' Maps one row of dbo.OSOBNICILE for LINQ to SQL, with three columns and no associations. Each
' setter raises PropertyChanging, writes the field and raises PropertyChanged only when the value
' really differs. When validuj is set, OnValidate passes inserts and updates to the inherited
' validation members. NAZEV_SORT is a plain auto-property, so setting it raises no change events
' and does not mark the entity as modified.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OSOBNICILE"), MetadataType((GetType(Metadata.OSOBNICILE)))>
Partial Public Class OSOBNICILE
    Inherits BaseBusiness

    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared arguments object with an empty property name is reused for every PropertyChanging
    ''' raise. Listeners learn that something will change, but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _NAZEV As String

    Private _ZNENI As String

#Region "Extensibility Method Definitions"
    ''' <summary>
    ''' Returns the type name instead if formatting throws. A NAZEV of Nothing gives just the
    ''' prefix.
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Return $"Osobní cíl - {NAZEV}"
        Catch ex As Exception
            Return MyBase.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' NAZEV velkými písmeny bez diakritiky pro řazení; není sloupcem tabulky, plní ji
    ''' NatahniCiselniky.
    ''' </summary>
    Public Property NAZEV_SORT As String

    ''' <summary>
    ''' Called by LINQ to SQL during SubmitChanges. Deletes and unchanged entities skip validation,
    ''' and ValidujDleAnotaci runs before VyhodChyby.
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
    ''' NAZEV starts as "" rather than Nothing, while ZNENI is left as Nothing.
    ''' </summary>
    Private Sub OnCreated()
        NAZEV = ""
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    ''' <summary>
    ''' A database-generated identity that is read back on insert, so it stays 0 until the row is
    ''' saved.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If

        End Set
    End Property

    <Column(Storage:="_NAZEV", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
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
    ''' Holds up to 2500 characters in the database. The same equality guard as NAZEV applies, so
    ''' Nothing and "" count as different values.
    ''' </summary>
    <Column(Storage:="_ZNENI", DbType:="VarChar(2500)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZNENI() As String
        Get
            Return Me._ZNENI
        End Get
        Set
            If (String.Equals(Me._ZNENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZNENI = value
                Me.SendPropertyChanged("ZNENI")
            End If

        End Set
    End Property
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before the field changes, so the change tracker can keep the original value. It does
    ''' nothing without subscribers.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Creates new arguments for each call, naming the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
