' Maps a vehicle row of dbo.auto for LINQ to SQL, with change notification, an optional link to
' one Palivo row and a set of TANKOVANI rows. Each column setter acts only when the value really
' differs, raising PropertyChanging before the write and PropertyChanged after it, so the
' DataContext can track edits. The PALIVO key and the PALIVOPalivo reference are kept in step: the
' reference setter writes the key field and both Palivo.Autos collections, and the key setter
' refuses once the reference is in use. On insert or update OnValidate checks the data annotations
' from the metadata type and throws one exception holding every error.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<MetadataType(GetType(Global.PELVALIX.Metadata.Auto))>
<Table(Name:="dbo.auto")>
Public Class Auto
    Inherits BaseBusiness
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private _ID As Integer
    Private _SPZ As String
    Private _POPIS As String
    Private _LM As Decimal
    Private _LS As Decimal
    Private _ZM As Decimal
    Private _ZS As Decimal
    Private _PALIVO As Nullable(Of Integer)
    Private _PALIVOPalivo As EntityRef(Of Palivo)
    Private _TANKOVANIs As EntitySet(Of TANKOVANI)

    ''' <summary>
    ''' A single shared args object with no property name is reused for every PropertyChanging, so
    ''' no allocation happens per change, but listeners cannot tell which property is about to
    ''' change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Overrides Function ToString() As String
        Try
            ' Also used as the report title when the base class shows a record's history.
            Return String.Format("Vozidlo - Popis={0}, SPZ={1}", POPIS, SPZ)
        Catch ex As Exception
            Return Me.GetType().Name
        End Try
    End Function

    ''' <summary>
    ''' LINQ to SQL finds a method with this name and signature and runs it during SubmitChanges;
    ''' only Insert and Update pass the test, and only while ZakazValidace has not turned validuj
    ''' off.
    ''' </summary>
    Private Sub OnValidate(action As ChangeAction)
        If Not (action = ChangeAction.None Or action = ChangeAction.Delete) AndAlso Me.validuj Then
            ValidujDleAnotaci()
            ' Throws ValidacniException when any error was collected, which aborts the whole
            ' submit.
            VyhodChyby()
        End If
    End Sub

    Private Sub OnCreated()
        ' The columns are NOT NULL, so a new vehicle starts with empty text rather than Nothing;
        ' no handler can be attached yet, so no events fire here.
        SPZ = ""
        POPIS = ""
    End Sub

    Public Sub New()
        MyBase.New()
        ' A default EntityRef has no loaded or assigned value, which the PALIVO setter relies on
        ' to allow writing the key directly.
        Me._PALIVOPalivo = CType(Nothing, EntityRef(Of Palivo))
        ' The callbacks run on Add and Remove, setting or clearing each TANKOVANI's back-reference
        ' to this vehicle.
        Me._TANKOVANIs = New EntitySet(Of TANKOVANI)(AddressOf Me.attach_TANKOVANIs, AddressOf Me.detach_TANKOVANIs)
        OnCreated()
    End Sub

    ''' <summary>
    ''' The database fills ID on insert and AutoSync copies it back, so a new object holds 0 until
    ''' SubmitChanges succeeds.
    ''' </summary>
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

    <Column(Storage:="_SPZ", DbType:="VarChar(10) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property SPZ() As String
        Get
            Return Me._SPZ
        End Get
        Set(value As String)
            If (String.Equals(Me._SPZ, value) = False) Then
                Me.SendPropertyChanging()
                Me._SPZ = value
                Me.SendPropertyChanged("SPZ")
            End If
        End Set
    End Property

    <Column(Storage:="_POPIS", DbType:="VarChar(20) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(value As String)
            If (String.Equals(Me._POPIS, value) = False) Then
                Me.SendPropertyChanging()
                Me._POPIS = value
                Me.SendPropertyChanged("POPIS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney keeps four decimal places within about plus or minus 214748, so a Decimal outside
    ''' that range is only rejected by the database at submit.
    ''' </summary>
    <Column(Storage:="_LM", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property LM() As Decimal
        Get
            Return Me._LM
        End Get
        Set(value As Decimal)
            If ((Me._LM = value) = False) Then
                Me.SendPropertyChanging()
                Me._LM = value
                Me.SendPropertyChanged("LM")
            End If
        End Set
    End Property

    <Column(Storage:="_LS", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property LS() As Decimal
        Get
            Return Me._LS
        End Get
        Set(value As Decimal)
            If ((Me._LS = value) = False) Then
                Me.SendPropertyChanging()
                Me._LS = value
                Me.SendPropertyChanged("LS")
            End If
        End Set
    End Property

    <Column(Storage:="_ZM", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZM() As Decimal
        Get
            Return Me._ZM
        End Get
        Set(value As Decimal)
            If ((Me._ZM = value) = False) Then
                Me.SendPropertyChanging()
                Me._ZM = value
                Me.SendPropertyChanged("ZM")
            End If
        End Set
    End Property

    <Column(Storage:="_ZS", DbType:="SmallMoney NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZS() As Decimal
        Get
            Return Me._ZS
        End Get
        Set(value As Decimal)
            If ((Me._ZS = value) = False) Then
                Me.SendPropertyChanging()
                Me._ZS = value
                Me.SendPropertyChanged("ZS")
            End If
        End Set
    End Property

    <Column(Storage:="_PALIVO", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PALIVO() As Nullable(Of Integer)
        Get
            Return Me._PALIVO
        End Get
        Set(value As Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal, so writing Nothing over Nothing
            ' does nothing.
            If (Me._PALIVO.Equals(value) = False) Then
                ' Once PALIVOPalivo is loaded or assigned, the key may only change through that
                ' property; for example, after assigning a Palivo, setting PALIVO to a different
                ' number throws.
                If Me._PALIVOPalivo.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PALIVO = value
                Me.SendPropertyChanged("PALIVO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_AUTO_PALIVO", Storage:="_PALIVOPalivo", ThisKey:="PALIVO", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PALIVOPalivo() As Palivo
        Get
            Return Me._PALIVOPalivo.Entity
        End Get
        Set(value As Palivo)
            Dim previousValue As Palivo = Me._PALIVOPalivo.Entity
            ' It also proceeds when the reference was never loaded, so assigning Nothing still
            ' marks it assigned.
            If ((Object.Equals(previousValue, value) = False) OrElse (Me._PALIVOPalivo.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If ((previousValue Is Nothing) = False) Then
                    ' The old entity is cleared before this vehicle is removed from its Autos, so
                    ' both sides agree when the removal finishes.
                    Me._PALIVOPalivo.Entity = Nothing
                    previousValue.Autos.Remove(Me)
                End If
                Me._PALIVOPalivo.Entity = value
                If ((value Is Nothing) = False) Then
                    value.Autos.Add(Me)
                    ' Writes the field rather than the PALIVO property, which would throw now that
                    ' the reference holds an assigned value.
                    Me._PALIVO = value.ID
                Else
                    Me._PALIVO = New Nullable(Of Integer)()
                End If
                Me.SendPropertyChanged("PALIVOPalivo")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_TANKOVANI_AUTO", Storage:="_TANKOVANIs", ThisKey:="ID", OtherKey:="AUTO", DeleteRule:="NO ACTION")>
    Public Property TANKOVANIs() As EntitySet(Of TANKOVANI)
        Get
            Return Me._TANKOVANIs
        End Get
        Set(value As EntitySet(Of TANKOVANI))
            ' Assign replaces the contents but keeps this EntitySet instance, so the attach and
            ' detach callbacks stay wired.
            Me._TANKOVANIs.Assign(value)
        End Set
    End Property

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

    Private Sub attach_TANKOVANIs(entity As TANKOVANI)
        ' Raising PropertyChanging first lets change tracking record this vehicle before the
        ' child's reference moves.
        Me.SendPropertyChanging()
        entity.AUTOAuto = Me
    End Sub

    Private Sub detach_TANKOVANIs(entity As TANKOVANI)
        Me.SendPropertyChanging()
        entity.AUTOAuto = Nothing
    End Sub
End Class
