' Maps one row of dbo.KSSPOLOZKY for LINQ to SQL. The row ties a KSS record to a KSSPOTREBADETAIL
' record, may also link a UKON record, and owns a set of KSSPOLOZKYPOMUCKY rows. Each foreign key
' is stored twice, as a raw integer column and as an EntityRef. The association setters keep the
' two in step and move this item between the parents' KSSPOLOZKies collections. Every setter
' raises PropertyChanging before a real change and PropertyChanged after it, which lets the
' DataContext track edits. On insert and update, OnValidate runs annotation checks and a database
' query that rejects a second item for the same KSS and KSSPOTREBADETAIL pair.
Option Strict On
Option Explicit On
Imports System.ComponentModel.DataAnnotations
<MetadataType(GetType(Metadata.KSSPOLOZKY))> _
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KSSPOLOZKY")> _
Partial Public Class KSSPOLOZKY
    Inherits BaseBusiness
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged

    Private _ID As Integer
    ''' <summary>
    ''' The raw key fields hold the same IDs as the entities in the EntityRef fields below. The
    ''' association setters write both, and the key setters refuse a change once an entity is
    ''' attached.
    ''' </summary>
    Private _KSS As Integer
    Private _KSSPOTREBADETAIL As Integer
    Private _ZPUSOBPODPORY As String
    Private _RIZIKA As String
    Private _KDOPODPORUZAJISTI As String
    Private _INTENZITAPECE As String
    Private _UKON As Nullable(Of Integer)
    ''' <summary>
    ''' EntityRef is a structure that starts with no loaded or assigned value, and
    ''' HasLoadedOrAssignedValue tests exactly that state in the setters.
    ''' </summary>
    Private _KSSKSS As Global.System.Data.Linq.EntityRef(Of KSS)
    Private _KSSPOTREBADETAILKSSPOTREBADETAIL As Global.System.Data.Linq.EntityRef(Of KSSPOTREBADETAIL)
    Private _UKONUKON As Global.System.Data.Linq.EntityRef(Of UKON)
    Private _KSSPOLOZKYPOMUCKies As Global.System.Data.Linq.EntitySet(Of KSSPOLOZKYPOMUCKY)

    ''' <summary>
    ''' One shared args instance with an empty property name serves every PropertyChanging event, so
    ''' listeners learn that this entity is about to change but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Public ReadOnly Property KSSNAZEV As String
        Get
            ' Builds display text from the parent KSS: the client's PRAJM and DATUM in the current
            ' culture's short date pattern. Without an attached or loaded KSS it returns an empty
            ' string.
            If KSSKSS IsNot Nothing Then
                Return String.Format("Klient: '{0}', Datum: {1:d}", KSSKSS.KLIENTKLIENT.PRAJM, KSSKSS.DATUM)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property POTREBANAZEV As String
        Get
            ' A NAZEV of Nothing also formats to an empty string, so both branches can yield "".
            If KSSPOTREBADETAILKSSPOTREBADETAIL IsNot Nothing Then
                Return String.Format("{0}", KSSPOTREBADETAILKSSPOTREBADETAIL.NAZEV)
            Else
                Return ""
            End If
        End Get
    End Property

    Public Overrides Function ToString() As String
        ' Uses both linked entities when they are present. Otherwise it falls back to the raw
        ' keys, e.g. KSS=5 and KSSPOTREBADETAIL=12 give "KSS Položka - KSS=5, Potřeba=12". An
        ' exception while walking the related objects returns only the type name instead of
        ' escaping from ToString.
        Try
            If KSSKSS IsNot Nothing And KSSPOTREBADETAILKSSPOTREBADETAIL IsNot Nothing Then
                Return String.Format("KSS Položka - Klient={0}, Datum={1:d}, Potřeba={2}", KSSKSS.KLIENTKLIENT.PRAJM, KSSKSS.DATUM, KSSPOTREBADETAILKSSPOTREBADETAIL.NAZEV)
            Else
                Return String.Format("KSS Položka - KSS={0}, Potřeba={1}", Me.KSS, Me.KSSPOTREBADETAIL)
            End If
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL calls this with the pending change during SubmitChanges. Only Insert and Update
    ''' are checked, and only when validuj is set, so deletes are never validated here.
    ''' </summary>
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If action <> Data.Linq.ChangeAction.None And action <> Data.Linq.ChangeAction.Delete Then
            If validuj Then
                ' Annotation rules run first, so their errors and the uniqueness error are all
                ' collected before VyhodChyby is called.
                ValidujDleAnotaci()
                ' The query runs against the database through the context, so it sees stored rows
                ' only. Excluding Me.ID lets an existing item be updated. For example, item ID 40
                ' with KSS 5 and KSSPOTREBADETAIL 12 fails only if another row, say ID 33, has the
                ' same pair. A new item still holds ID 0 until the insert fills it.
                Dim context = GetContext(True)
                'kontrola unikátního položek nad potřebami v KSS
                If (From k In context.KSSPOLOZKies Where k.KSS = Me.KSS And k.KSSPOTREBADETAIL = Me.KSSPOTREBADETAIL And k.ID <> Me.ID Select k.ID).Count() > 0 Then
                    ' The error is keyed to the association property name rather than to the raw
                    ' key column.
                    PridejValidacniChybu("V databázi je již uložena tato potřeba pro tuto kartu sociálních prací.", "KSSPOTREBADETAILKSSPOTREBADETAIL")
                End If
                VyhodChyby()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Defaults for a new item are set through the properties, so they raise change events. For
    ''' rows loaded by LINQ to SQL, the mapped column values replace them afterwards.
    ''' </summary>
    Private Sub OnCreated()
        ZPUSOBPODPORY = ""
        RIZIKA = ""
        KDOPODPORUZAJISTI = "služba"
        INTENZITAPECE = "0 - bez podpory"
    End Sub

    Public Sub New()
        MyBase.New()
        ' Resetting each EntityRef leaves it unassigned, so the first assignment through an
        ' association setter always passes that setter's guard.
        Me._KSSKSS = CType(Nothing, Global.System.Data.Linq.EntityRef(Of KSS))
        Me._KSSPOTREBADETAILKSSPOTREBADETAIL = CType(Nothing, Global.System.Data.Linq.EntityRef(Of KSSPOTREBADETAIL))
        Me._UKONUKON = CType(Nothing, Global.System.Data.Linq.EntityRef(Of UKON))
        ' The EntitySet calls attach_ and detach_ whenever items are added or removed, which keeps
        ' each child's back-reference pointing at this item.
        Me._KSSPOLOZKYPOMUCKies = New Global.System.Data.Linq.EntitySet(Of KSSPOLOZKYPOMUCKY)(AddressOf Me.attach_KSSPOLOZKYPOMUCKies, AddressOf Me.detach_KSSPOLOZKYPOMUCKies)
        ' OnCreated runs last, after all association fields exist.
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database assigns ID on insert, and AutoSync copies it back. UpdateCheck.Never on every
    ''' column keeps them all out of optimistic-concurrency checks.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KSS", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property KSS() As Integer
        Get
            Return Me._KSS
        End Get
        Set(ByVal value As Integer)
            If Me._KSS <> value Then
                ' Changing the raw key while a KSS entity is attached would leave the key and
                ' entity out of step, so it throws. Changing KSSKSS instead writes _KSS directly.
                If Me._KSSKSS.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KSS = value
                Me.SendPropertyChanged("KSS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KSSPOTREBADETAIL", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property KSSPOTREBADETAIL() As Integer
        Get
            Return Me._KSSPOTREBADETAIL
        End Get
        Set(ByVal value As Integer)
            If Me._KSSPOTREBADETAIL <> value Then
                ' Same rule as KSS: once a KSSPOTREBADETAIL entity is attached, the key changes
                ' only through the association setter.
                If Me._KSSPOTREBADETAILKSSPOTREBADETAIL.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._KSSPOTREBADETAIL = value
                Me.SendPropertyChanged("KSSPOTREBADETAIL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBPODPORY", DbType:="Text", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ZPUSOBPODPORY() As String
        Get
            Return Me._ZPUSOBPODPORY
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' assigning an equal string or Nothing to Nothing raises no events.
            If String.Equals(Me._ZPUSOBPODPORY, value) = False Then
                Me.SendPropertyChanging()
                Me._ZPUSOBPODPORY = value
                Me.SendPropertyChanged("ZPUSOBPODPORY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIZIKA", DbType:="Text", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property RIZIKA() As String
        Get
            Return Me._RIZIKA
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._RIZIKA, value) = False Then
                Me.SendPropertyChanging()
                Me._RIZIKA = value
                Me.SendPropertyChanged("RIZIKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KDOPODPORUZAJISTI", DbType:="VarChar(128)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property KDOPODPORUZAJISTI() As String
        Get
            Return Me._KDOPODPORUZAJISTI
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._KDOPODPORUZAJISTI, value) = False Then
                Me.SendPropertyChanging()
                Me._KDOPODPORUZAJISTI = value
                Me.SendPropertyChanged("KDOPODPORUZAJISTI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INTENZITAPECE", DbType:="VarChar(128)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property INTENZITAPECE() As String
        Get
            Return Me._INTENZITAPECE
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._INTENZITAPECE, value) = False Then
                Me.SendPropertyChanging()
                Me._INTENZITAPECE = value
                Me.SendPropertyChanged("INTENZITAPECE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property UKON() As Nullable(Of Integer)
        Get
            Return Me._UKON
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable.Equals treats two empty values as equal and otherwise compares the
            ' integers. The attached-entity rule is the same as for KSS.
            If Me._UKON.Equals(value) = False Then
                If Me._UKONUKON.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._UKON = value
                Me.SendPropertyChanged("UKON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKY_KSS", Storage:="_KSSKSS", ThisKey:="KSS", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property KSSKSS() As KSS
        Get
            Return Me._KSSKSS.Entity
        End Get
        Set(ByVal value As KSS)
            Dim previousValue As KSS = Me._KSSKSS.Entity
            ' Proceeds when the entity differs or when the reference was never loaded or assigned,
            ' so even a first assignment of Nothing marks it as assigned.
            If Object.Equals(previousValue, value) = False OrElse Me._KSSKSS.HasLoadedOrAssignedValue = False Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    ' Clearing the reference before Remove means that if the old parent's
                    ' collection sets this property back to Nothing, the setter finds nothing to
                    ' change and stops.
                    Me._KSSKSS.Entity = Nothing
                    previousValue.KSSPOLOZKies.Remove(Me)
                End If
                Me._KSSKSS.Entity = value
                If value IsNot Nothing Then
                    ' Adding to the new parent's collection and writing _KSS directly keep the
                    ' entity, the key and the parent's list in step, bypassing the key setter's
                    ' exception.
                    value.KSSPOLOZKies.Add(Me)
                    Me._KSS = value.ID
                Else
                    ' Detaching writes 0 to the non-nullable key column.
                    Me._KSS = 0
                End If
                Me.SendPropertyChanged("KSSKSS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKY_KSSPOTREBADETAIL", Storage:="_KSSPOTREBADETAILKSSPOTREBADETAIL", ThisKey:="KSSPOTREBADETAIL", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property KSSPOTREBADETAILKSSPOTREBADETAIL() As KSSPOTREBADETAIL
        Get
            Return Me._KSSPOTREBADETAILKSSPOTREBADETAIL.Entity
        End Get
        Set(ByVal value As KSSPOTREBADETAIL)
            Dim previousValue As KSSPOTREBADETAIL = Me._KSSPOTREBADETAILKSSPOTREBADETAIL.Entity
            ' Same sequence as KSSKSS, applied to the KSSPOTREBADETAIL link and that parent's
            ' KSSPOLOZKies collection.
            If Object.Equals(previousValue, value) = False OrElse Me._KSSPOTREBADETAILKSSPOTREBADETAIL.HasLoadedOrAssignedValue = False Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._KSSPOTREBADETAILKSSPOTREBADETAIL.Entity = Nothing
                    previousValue.KSSPOLOZKies.Remove(Me)
                End If
                Me._KSSPOTREBADETAILKSSPOTREBADETAIL.Entity = value
                If value IsNot Nothing Then
                    value.KSSPOLOZKies.Add(Me)
                    Me._KSSPOTREBADETAIL = value.ID
                Else
                    Me._KSSPOTREBADETAIL = 0
                End If
                Me.SendPropertyChanged("KSSPOTREBADETAILKSSPOTREBADETAIL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKY_UKON", Storage:="_UKONUKON", ThisKey:="UKON", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property UKONUKON() As UKON
        Get
            Return Me._UKONUKON.Entity
        End Get
        Set(ByVal value As UKON)
            Dim previousValue As UKON = Me._UKONUKON.Entity
            ' Same sequence again, but UKON is a nullable column, so detaching stores Nothing
            ' instead of 0.
            If Object.Equals(previousValue, value) = False OrElse Me._UKONUKON.HasLoadedOrAssignedValue = False Then
                Me.SendPropertyChanging()
                If previousValue IsNot Nothing Then
                    Me._UKONUKON.Entity = Nothing
                    previousValue.KSSPOLOZKies.Remove(Me)
                End If
                Me._UKONUKON.Entity = value
                If value IsNot Nothing Then
                    value.KSSPOLOZKies.Add(Me)
                    Me._UKON = New Nullable(Of Integer)(value.ID)
                Else
                    Me._UKON = Nothing
                End If
                Me.SendPropertyChanged("UKONUKON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSSPOLOZKYPOMUCKY_KSSPOLOZKY", Storage:="_KSSPOLOZKYPOMUCKies", ThisKey:="ID", OtherKey:="KSSPOLOZKY", DeleteRule:="NO ACTION")> _
    Public Property KSSPOLOZKYPOMUCKies() As Global.System.Data.Linq.EntitySet(Of KSSPOLOZKYPOMUCKY)
        Get
            Return Me._KSSPOLOZKYPOMUCKies
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of KSSPOLOZKYPOMUCKY))
            ' Assign copies the given items into the existing EntitySet instead of replacing the
            ' instance, so the attach and detach callbacks registered in the constructor stay in
            ' effect.
            Me._KSSPOLOZKYPOMUCKies.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The change tracker listens to PropertyChanging to capture original values, so every setter
    ''' calls this before writing a field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    Private Sub attach_KSSPOLOZKYPOMUCKies(ByVal entity As KSSPOLOZKYPOMUCKY)
        ' Called by the EntitySet when a child is added. Setting the child's association makes its
        ' KSSPOLOZKY key equal this item's ID.
        Me.SendPropertyChanging()
        entity.KSSPOLOZKYKSSPOLOZKY = Me
    End Sub

    Private Sub detach_KSSPOLOZKYPOMUCKies(ByVal entity As KSSPOLOZKYPOMUCKY)
        ' Called on removal. Clearing the child's association sets its KSSPOLOZKY key to 0.
        Me.SendPropertyChanging()
        entity.KSSPOLOZKYKSSPOLOZKY = Nothing
    End Sub

End Class
