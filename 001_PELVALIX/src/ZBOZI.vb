' Maps one row of dbo.ZBOZI to a LINQ to SQL entity for a stock item with name, unit, code, price
' and rental price, and exposes its POHYB rows as a collection. Column setters compare old and new
' values and raise PropertyChanging and PropertyChanged only on a real change. The POHYBs set is
' created with attach and detach callbacks, so adding or removing a POHYB also sets or clears that
' row's ZBOZIZBOZI reference to this item.
Imports CS = System.ComponentModel.DataAnnotations
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<CS.MetadataType(GetType(PELVALIX.Metadata.ZBOZI))>
<TableAttribute(Name:="dbo.ZBOZI")>
Partial Public Class ZBOZI
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _NAZEV As String
    Private _CENA As Nullable(Of Decimal)
    Private _JEDNOTKA As String
    Private _KOD As String
    Private _PUJCOVNE As Nullable(Of Decimal)
    Private _POHYBs As EntitySet(Of POHYB)

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Overrides Function ToString() As String
        Try
            ' A Nothing price or rental formats as an empty field; set values use the current
            ' culture's currency format.
            Return String.Format("Položka skladu - {0}, Kód={1}, Jednotka={2}, Cena={3:c}, Půjčovné={4:c}", NAZEV, KOD, JEDNOTKA, CENA, PUJCOVNE)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(action As System.Data.Linq.ChangeAction)

        ' LINQ to SQL calls this by name on submit; only inserts and updates are validated, and
        ' only while validuj is set.
        If (Not (action = Data.Linq.ChangeAction.None _
            Or action = Data.Linq.ChangeAction.Delete)) _
            AndAlso Me.validuj Then
            Me.ValidujDleAnotaci()
            Me.VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' NAZEV maps to a NOT NULL column with CanBeNull False, so a new item starts with an empty
        ' name instead of Nothing.
        NAZEV = ""  'aby nespadlo nastavení NAZEV na nenastaveno
    End Sub

    Public Sub New()
        MyBase.New()
        ' The callbacks run whenever a POHYB enters or leaves the set, including through Assign,
        ' keeping the child's back-reference in step.
        Me._POHYBs = New EntitySet(Of POHYB)(AddressOf Me.attach_POHYBs, AddressOf Me.detach_POHYBs)
        OnCreated()
    End Sub

    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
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

    <Column(Storage:="_NAZEV", DbType:="VarChar(50) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)
            ' String.Equals treats Nothing and an empty string as different, so switching between
            ' them counts as a change and raises both events.
            If String.Equals(Me._NAZEV, value) = False Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    <Column(Storage:="_CENA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CENA() As Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(value As Nullable(Of Decimal))
            ' Nullable Equals counts two Nothing values as equal but Nothing versus 0 as
            ' different, so clearing a price of 0 still raises events.
            If Me._CENA.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._CENA = value
                Me.SendPropertyChanged("CENA")
            End If
        End Set
    End Property

    <Column(Storage:="_JEDNOTKA", DbType:="VarChar(5)", UpdateCheck:=UpdateCheck.Never)>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(value As String)
            If String.Equals(Me._JEDNOTKA, value) = False Then
                Me.SendPropertyChanging()
                Me._JEDNOTKA = value
                Me.SendPropertyChanged("JEDNOTKA")
            End If
        End Set
    End Property

    <Column(Storage:="_KOD", DbType:="VarChar(10)", UpdateCheck:=UpdateCheck.Never)>
    Public Property KOD() As String
        Get
            Return Me._KOD
        End Get
        Set(value As String)
            If String.Equals(Me._KOD, value) = False Then
                Me.SendPropertyChanging()
                Me._KOD = value
                Me.SendPropertyChanged("KOD")
            End If
        End Set
    End Property

    <Column(Storage:="_PUJCOVNE", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)>
    Public Property PUJCOVNE() As Nullable(Of Decimal)
        Get
            Return Me._PUJCOVNE
        End Get
        Set(value As Nullable(Of Decimal))
            If Me._PUJCOVNE.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._PUJCOVNE = value
                Me.SendPropertyChanged("PUJCOVNE")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Parent side of FK_POHYB_ZBOZI: the set holds POHYB rows whose ZBOZI key equals this item's
    ''' ID.
    ''' </summary>
    <Association(Name:="FK_POHYB_ZBOZI", Storage:="_POHYBs", ThisKey:="ID", OtherKey:="ZBOZI", DeleteRule:="NO ACTION")>
    Public Property POHYBs() As EntitySet(Of POHYB)
        Get
            Return Me._POHYBs
        End Get
        Set(value As EntitySet(Of POHYB))
            ' Assign replaces the set's contents with the given items, running detach for removed
            ' rows and attach for added ones.
            Me._POHYBs.Assign(value)
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Announces that this item is changing, then points the added POHYB at this item.
    ''' </summary>
    Private Sub attach_POHYBs(entity As POHYB)
        Me.SendPropertyChanging()
        entity.ZBOZIZBOZI = Me
    End Sub

    ''' <summary>
    ''' Announces the change, then clears the removed POHYB's reference to this item.
    ''' </summary>
    Private Sub detach_POHYBs(entity As POHYB)
        Me.SendPropertyChanging()
        entity.ZBOZIZBOZI = Nothing
    End Sub
End Class
