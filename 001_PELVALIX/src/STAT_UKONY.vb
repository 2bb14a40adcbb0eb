' Maps one row of dbo.STAT_UKONY to a LINQ to SQL entity with nullable count, price and two more
' integer columns, an identity key, and a nullable foreign key to UKON. That key is exposed both
' as the raw UKON value and as the UKONUKON association. Every setter raises PropertyChanging
' before a real change and PropertyChanged after it, which LINQ to SQL change tracking relies on.
' The raw key may only be set while the association is unloaded; after that, the association
' setter owns the key and keeps the parent's STAT_UKONies collection in step.
Imports System.ComponentModel
Imports System.Data.Linq

<System.ComponentModel.DataAnnotations.MetadataType(GetType(PELVALIX.Metadata.STAT_UKONY))>
<System.Data.Linq.Mapping.Table(Name:="dbo.STAT_UKONY")>
Partial Public Class STAT_UKONY
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _POCET As System.Nullable(Of Integer)
    Private _CENA As System.Nullable(Of Decimal)
    Private _NASMLOUVALI As System.Nullable(Of Integer)
    Private _VYUZILI As System.Nullable(Of Integer)
    Private _ID As Integer
    Private _UKON As System.Nullable(Of Integer)
    Private _UKONUKON As EntityRef(Of UKON)
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging
    ''' notification, so listeners are not told which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Zobrazení v textové podobě
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            ' Example: POCET=3 and CENA=150.5 give the count as 3 and the price in the current
            ' culture's currency format; a null value formats as empty text.
            Return String.Format("Úkon mimo evidenci - Počet={0}, Cena={1:c}", POCET, CENA)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        ' Validation runs only for insert and update actions and only while the inherited validuj
        ' flag is set; the annotation checks run first, then VyhodChyby.
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso validuj Then
            ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' Every newly constructed entity starts with a count of 1 before any caller sets
        ' properties.
        Me.POCET = 1
    End Sub

    Public Sub New()
        MyBase.New()
        ' The association starts empty, so HasLoadedOrAssignedValue stays false until UKONUKON is
        ' assigned or loaded.
        Me._UKONUKON = CType(Nothing, EntityRef(Of UKON))
        OnCreated()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_POCET", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property POCET() As System.Nullable(Of Integer)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two nulls as equal, so assigning Nothing over Nothing raises
            ' no events.
            If (Me._POCET.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._POCET = value
                Me.SendPropertyChanged("POCET")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CENA", DbType:="Money", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENA = value
                Me.SendPropertyChanged("CENA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NASMLOUVALI", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property NASMLOUVALI() As System.Nullable(Of Integer)
        Get
            Return Me._NASMLOUVALI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NASMLOUVALI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._NASMLOUVALI = value
                Me.SendPropertyChanged("NASMLOUVALI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_VYUZILI", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property VYUZILI() As System.Nullable(Of Integer)
        Get
            Return Me._VYUZILI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._VYUZILI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._VYUZILI = value
                Me.SendPropertyChanged("VYUZILI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database generates this identity key, and AutoSync.OnInsert copies the new value back
    ''' into _ID after the row is inserted.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_UKON", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property UKON() As System.Nullable(Of Integer)
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._UKON.Equals(value) = False) Then
                ' Once the association is loaded or assigned, a different raw key would disagree
                ' with it, so the change is refused and UKONUKON must be set instead.
                If Me._UKONUKON.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UKON = value
                Me.SendPropertyChanged("UKON")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_STAT_UKONY_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=True)>
    Public Property UKONUKON() As UKON
        Get
            Return Me._UKONUKON.Entity
        End Get
        Set(ByVal value As UKON)
            Dim previousValue As UKON = Me._UKONUKON.Entity
            ' The setter also proceeds when the reference was never loaded or assigned, so
            ' assigning Nothing to a fresh entity still marks the association as assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._UKONUKON.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The reference is cleared before this entity leaves the old parent's
                    ' collection. A re-entrant assignment of Nothing during that removal then
                    ' finds the old and new values equal and the association assigned, and it
                    ' stops.
                    Me._UKONUKON.Entity = Nothing
                    previousValue.STAT_UKONies.Remove(Me)
                End If
                Me._UKONUKON.Entity = value
                If ((value Is Nothing) = False) Then
                    value.STAT_UKONies.Add(Me)
                    ' Example: moving from a UKON with ID 5 to one with ID 7 removes this entity
                    ' from the first collection and adds it to the second. It then writes 7
                    ' straight into _UKON, bypassing the UKON setter and its exception.
                    Me._UKON = value.ID
                Else
                    ' Clearing the association also resets the foreign key to null.
                    Me._UKON = New System.Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("UKONUKON")
            End If
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
