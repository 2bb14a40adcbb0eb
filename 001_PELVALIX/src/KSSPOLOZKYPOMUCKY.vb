''' <summary>
''' Maps one row of dbo.KSSPOLOZKYPOMUCKY for LINQ to SQL: a row with a NAZEV and a ZAJISTENI value
''' that belongs to one KSSPOLOZKY through the KSSPOLOZKY key. The KSSPOLOZKYKSSPOLOZKY setter keeps
''' that key, the EntityRef and the parent's KSSPOLOZKYPOMUCKies set in step. The parent's attach
''' and detach callbacks call back into that setter. Setters raise PropertyChanging before each real
''' change and PropertyChanged after it, so the DataContext can track edits.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSSPOLOZKYPOMUCKY")> _
Public Class KSSPOLOZKYPOMUCKY
    Inherits BaseBusiness
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private _ID As Integer
    Private _KSSPOLOZKY As Integer
    Private _NAZEV As String
    Private _ZAJISTENI As String
    Private _KSSPOLOZKYKSSPOLOZKY As Global.System.Data.Linq.EntityRef(Of KSSPOLOZKY)

    ''' <summary>
    ''' A single shared args instance with an empty name is reused for every PropertyChanging event.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public Overrides Function ToString() As String
        ' With a parent loaded, it walks from the parent to its KSS, the client and the parent's
        ' KSSPOTREBADETAIL, and a missing link on that path ends in the catch, which returns the
        ' type name. Without a parent it shows NAZEV and the raw key, e.g. "Položka=7".
        Try
            If KSSPOLOZKYKSSPOLOZKY IsNot Nothing Then
                Return String.Format("KSS Pomůcka - Název={0}, Klient={1}, Datum={2:d}, Potřeba={3}", Me.NAZEV, Me.KSSPOLOZKYKSSPOLOZKY.KSSKSS.KLIENTKLIENT.PRAJM, Me.KSSPOLOZKYKSSPOLOZKY.KSSKSS.DATUM, Me.KSSPOLOZKYKSSPOLOZKY.KSSPOTREBADETAILKSSPOTREBADETAIL.NAZEV)
            Else
                Return String.Format("KSS Pomůcka - Název={0}, Položka={1}", Me.NAZEV, Me.KSSPOLOZKY)
            End If
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' New rows start with a placeholder name and a default ZAJISTENI. Loading from the database
    ''' overwrites both with the stored values.
    ''' </summary>
    Private Sub OnCreated()
        NAZEV = "(zadejte název pomůcky)"
        ZAJISTENI = "1 - má"
    End Sub

    Public Sub New()
        MyBase.New()
        ' The reference starts unassigned, so the first association assignment always passes the
        ' setter's guard.
        Me._KSSPOLOZKYKSSPOLOZKY = CType(Nothing, Global.System.Data.Linq.EntityRef(Of KSSPOLOZKY))
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database generates this identity value, and it is copied back after insert. Until then a
    ''' new row has ID 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KSSPOLOZKY", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property KSSPOLOZKY() As Integer
        Get
            Return Me._KSSPOLOZKY
        End Get
        Set(ByVal value As Integer)
            If Me._KSSPOLOZKY <> value Then
                ' Once a parent entity is attached, the raw key may change only through
                ' KSSPOLOZKYKSSPOLOZKY, or the key and entity would disagree.
                If Me._KSSPOLOZKYKSSPOLOZKY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KSSPOLOZKY = value
                Me.SendPropertyChanged("KSSPOLOZKY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(128)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            ' String.Equals accepts Nothing, so only real changes raise events.
            If String.Equals(Me._NAZEV, value) = False Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAJISTENI", DbType:="VarChar(128)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ZAJISTENI() As String
        Get
            Return Me._ZAJISTENI
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._ZAJISTENI, value) = False Then
                Me.SendPropertyChanging()
                Me._ZAJISTENI = value
                Me.SendPropertyChanged("ZAJISTENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKYPOMUCKY_KSSPOLOZKY", Storage:="_KSSPOLOZKYKSSPOLOZKY", ThisKey:="KSSPOLOZKY", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property KSSPOLOZKYKSSPOLOZKY() As KSSPOLOZKY
        Get
            Return Me._KSSPOLOZKYKSSPOLOZKY.Entity
        End Get
        Set(ByVal value As KSSPOLOZKY)
            Dim previousValue As KSSPOLOZKY = Me._KSSPOLOZKYKSSPOLOZKY.Entity
            ' The old parent is detached first. The reference is emptied before Remove, so the
            ' parent's detach callback, which sets this property to Nothing, finds it already
            ' Nothing and does nothing.
            If Object.Equals(previousValue, value) = False OrElse Me._KSSPOLOZKYKSSPOLOZKY.HasLoadedOrAssignedValue = False Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._KSSPOLOZKYKSSPOLOZKY.Entity = Nothing
                    previousValue.KSSPOLOZKYPOMUCKies.Remove(Me)
                End If
                Me._KSSPOLOZKYKSSPOLOZKY.Entity = value
                If value IsNot Nothing Then
                    ' Adding to the parent's set triggers its attach callback, which assigns the
                    ' same parent back and changes nothing because the reference already holds it.
                    ' The key is then copied from the parent's ID.
                    value.KSSPOLOZKYPOMUCKies.Add(Me)
                    Me._KSSPOLOZKY = value.ID
                Else
                    ' With no parent, the non-nullable key becomes 0.
                    Me._KSSPOLOZKY = 0
                End If
                Me.SendPropertyChanged("KSSPOLOZKYKSSPOLOZKY")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised before every field write so the change tracker can capture original values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
