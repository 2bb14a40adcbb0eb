<Global.System.ComponentModel.DataAnnotations.MetadataType(GetType(Global.PELVALIX.Metadata.KNIHADP)), Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KNIHADPS")>
Public Class KNIHADP
    Inherits BaseBusinessWithContext
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Friend DriveMesta As String()
    Friend PribuznyMesta As String()

    Private _CBYTU As Global.System.Nullable(Of Short)
    Private _DPS As Global.System.Nullable(Of Integer)
    Private _DRIVEMESTO As String
    Private _DRIVEPSC As String
    Private _DRIVEULICE As String
    Private _JMENO As String
    Private _KLIENT As Global.System.Nullable(Of Integer)
    Private _NASTUP As Global.System.Nullable(Of Date)
    Private _POZNAMKA As String
    Private _PRIJMENI As String
    Private _PRJMENO As String
    Private _PRMESTO As String
    Private _PRPRIJMENI As String
    Private _PRPSC As String
    Private _PRTEL As String
    Private _PRULICE As String
    Private _PRVZTAH As Global.System.Nullable(Of Integer)
    Private _RC As String
    Private _TELEFON As String
    Private _ID As Integer
    Private _KONEC As Global.System.Nullable(Of Date)
    Private _MOBIL As String
    Private _ZAVISLOST As Integer
    Private _MAPS As Boolean
    Private _NAROZENDNE As Global.System.Nullable(Of Date)
    Private _PRAJM As String
    Private _ADRESADRIVE_VALID As Global.System.Nullable(Of Boolean)
    Private _ADRESAPR_VALID As Global.System.Nullable(Of Boolean)
    Private _DOKUMENTYKNIHADPs As System.Data.Linq.EntitySet(Of DOKUMENTYKNIHADP)
    Private _PRACOVISTE As System.Data.Linq.EntityRef(Of PRACOVISTE)

#Region "Standard ToString"
    Public Overrides Function ToString() As String
        Try
            Return String.Format("Obyvatel DPS - {0}, Narozen={1:d}", PRAJM, NAROZENDNE)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try
    End Function
#End Region

#Region "Standard Validations"
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) AndAlso validuj Then
            Me.ValidujDleAnotaci()
            VyhodChyby()
        End If
    End Sub
#End Region

#Region "Extensibility Method Definitions"
    Private Sub OnDRIVEPSCChanging(value As String)
    End Sub
    Private Sub OnPRPSCChanging(value As String)
    End Sub
    Private Sub OnRCChanging(value As String)
        Dim dat As Date? = DatumZRodnehoCislaBezMezer(value)

        If dat.HasValue Then
            NAROZENDNE = dat
        End If

    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        Me._DOKUMENTYKNIHADPs = New System.Data.Linq.EntitySet(Of DOKUMENTYKNIHADP)(AddressOf Me.attach_DOKUMENTYKNIHADPs, AddressOf Me.detach_DOKUMENTYKNIHADPs)
        Me._PRACOVISTE = Nothing
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CBYTU", DbType:="SmallInt", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property CBYTU() As Global.System.Nullable(Of Short)
        Get
            Return Me._CBYTU
        End Get
        Set(ByVal value As Global.System.Nullable(Of Short))
            If Not Me._CBYTU.Equals(value) Then
                Me.SendPropertyChanging()
                Me._CBYTU = value
                Me.SendPropertyChanged("CBYTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPS", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DPS() As Global.System.Nullable(Of Integer)
        Get
            Return Me._DPS
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If Not Me._DPS.Equals(value) Then
                If Me._PRACOVISTE.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._DPS = value
                Me.SendPropertyChanged("DPS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DRIVEMESTO", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DRIVEMESTO() As String
        Get
            Return Me._DRIVEMESTO
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DRIVEMESTO, value) Then
                Me.SendPropertyChanging()
                Me._DRIVEMESTO = value
                Me.SendPropertyChanged("DRIVEMESTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DRIVEPSC", DbType:="NVarChar(5)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DRIVEPSC() As String
        Get
            Return Me._DRIVEPSC
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DRIVEPSC, value) Then
                Me.OnDRIVEPSCChanging(value)
                Me.SendPropertyChanging()
                Me._DRIVEPSC = value
                Me.SendPropertyChanged("DRIVEPSC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DRIVEULICE", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property DRIVEULICE() As String
        Get
            Return Me._DRIVEULICE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._DRIVEULICE, value) Then
                Me.SendPropertyChanging()
                Me._DRIVEULICE = value
                Me.SendPropertyChanged("DRIVEULICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._JMENO, value) Then
                Me.SendPropertyChanging()
                Me._JMENO = value
                Me.SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property KLIENT() As Global.System.Nullable(Of Integer)
        Get
            Return Me._KLIENT
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If Not Me._KLIENT.Equals(value) Then
                Me.SendPropertyChanging()
                Me._KLIENT = value
                Me.SendPropertyChanged("KLIENT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NASTUP", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property NASTUP() As Global.System.Nullable(Of Date)
        Get
            Return Me._NASTUP
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            If Not Me._NASTUP.Equals(value) Then
                Me.SendPropertyChanging()
                Me._NASTUP = value
                Me.SendPropertyChanged("NASTUP")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._POZNAMKA, value) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRIJMENI, value) Then
                Me.SendPropertyChanging()
                Me._PRIJMENI = value
                Me.SendPropertyChanged("PRIJMENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRJMENO", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRJMENO() As String
        Get
            Return Me._PRJMENO
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRJMENO, value) Then
                Me.SendPropertyChanging()
                Me._PRJMENO = value
                Me.SendPropertyChanged("PRJMENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRMESTO", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRMESTO() As String
        Get
            Return Me._PRMESTO
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRMESTO, value) Then
                Me.SendPropertyChanging()
                Me._PRMESTO = value
                Me.SendPropertyChanged("PRMESTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRPRIJMENI", DbType:="NVarChar(15)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRPRIJMENI() As String
        Get
            Return Me._PRPRIJMENI
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRPRIJMENI, value) Then
                Me.SendPropertyChanging()
                Me._PRPRIJMENI = value
                Me.SendPropertyChanged("PRPRIJMENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRPSC", DbType:="NVarChar(5)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRPSC() As String
        Get
            Return Me._PRPSC
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRPSC, value) Then
                Me.OnPRPSCChanging(value)
                Me.SendPropertyChanging()
                Me._PRPSC = value
                Me.SendPropertyChanged("PRPSC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRTEL", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRTEL() As String
        Get
            Return Me._PRTEL
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRTEL, value) Then
                Me.SendPropertyChanging()
                Me._PRTEL = value
                Me.SendPropertyChanged("PRTEL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRULICE", DbType:="NVarChar(40)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRULICE() As String
        Get
            Return Me._PRULICE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRULICE, value) Then
                Me.SendPropertyChanging()
                Me._PRULICE = value
                Me.SendPropertyChanged("PRULICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRVZTAH", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property PRVZTAH() As Global.System.Nullable(Of Integer)
        Get
            Return Me._PRVZTAH
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            If Not Me._PRVZTAH.Equals(value) Then
                Me.SendPropertyChanging()
                Me._PRVZTAH = value
                Me.SendPropertyChanged("PRVZTAH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RC", DbType:="NVarChar(16)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property RC() As String
        Get
            Return Me._RC
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._RC, value) Then
                Me.OnRCChanging(value)
                Me.SendPropertyChanging()
                Me._RC = value
                Me.SendPropertyChanged("RC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._TELEFON, value) Then
                Me.SendPropertyChanging()
                Me._TELEFON = value
                Me.SendPropertyChanged("TELEFON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If (Me._ID <> value) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KONEC", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property KONEC() As Global.System.Nullable(Of Date)
        Get
            Return Me._KONEC
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            If Not Me._KONEC.Equals(value) Then
                Me.SendPropertyChanging()
                Me._KONEC = value
                Me.SendPropertyChanged("KONEC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MOBIL", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property MOBIL() As String
        Get
            Return Me._MOBIL
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._MOBIL, value) Then
                Me.SendPropertyChanging()
                Me._MOBIL = value
                Me.SendPropertyChanged("MOBIL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVISLOST", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ZAVISLOST() As Integer
        Get
            Return Me._ZAVISLOST
        End Get
        Set(ByVal value As Integer)
            If (Me._ZAVISLOST <> value) Then
                Me.SendPropertyChanging()
                Me._ZAVISLOST = value
                Me.SendPropertyChanged("ZAVISLOST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPS", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property MAPS() As Boolean
        Get
            Return Me._MAPS
        End Get
        Set(ByVal value As Boolean)
            If (Me._MAPS <> value) Then
                Me.SendPropertyChanging()
                Me._MAPS = value
                Me.SendPropertyChanged("MAPS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property NAROZENDNE() As Global.System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            If Not Me._NAROZENDNE.Equals(value) Then
                Me.SendPropertyChanging()
                Me._NAROZENDNE = value
                Me.SendPropertyChanged("NAROZENDNE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="NVarChar(33) NOT NULL", CanBeNull:=False, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never, Expression:="((isnull([PRIJMENI],'')+' ')+isnull([JMENO],''))")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRAJM, value) Then
                Me.SendPropertyChanging()
                Me._PRAJM = value
                Me.SendPropertyChanged("PRAJM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESADRIVE_VALID", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ADRESADRIVE_VALID() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ADRESADRIVE_VALID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            If Not Me._ADRESADRIVE_VALID.Equals(value) Then
                Me.SendPropertyChanging()
                Me._ADRESADRIVE_VALID = value
                Me.SendPropertyChanged("ADRESADRIVE_VALID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESAPR_VALID", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property ADRESAPR_VALID() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ADRESAPR_VALID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            If Not Me._ADRESAPR_VALID.Equals(value) Then
                Me.SendPropertyChanging()
                Me._ADRESAPR_VALID = value
                Me.SendPropertyChanged("ADRESAPR_VALID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYKNIHADPS_KNIHA", Storage:="_DOKUMENTYKNIHADPs", ThisKey:="ID", OtherKey:="KNIHADPS", DeleteRule:="NO ACTION")>
    Public Property DOKUMENTYKNIHADPs() As System.Data.Linq.EntitySet(Of DOKUMENTYKNIHADP)
        Get
            Return Me._DOKUMENTYKNIHADPs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of DOKUMENTYKNIHADP))
            Me._DOKUMENTYKNIHADPs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KNIHADPS_PRACOVISTE", Storage:="_PRACOVISTE", ThisKey:="DPS", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVISTE() As PRACOVISTE
        Get
            Return Me._PRACOVISTE.Entity
        End Get
        Set(ByVal value As PRACOVISTE)
            Dim previousValue As PRACOVISTE = Me._PRACOVISTE.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._PRACOVISTE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVISTE.Entity = Nothing
                    previousValue.KNIHADPs.Remove(Me)
                End If
                Me._PRACOVISTE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KNIHADPs.Add(Me)
                    Me._DPS = value.ID
                Else
                    Me._DPS = Nothing
                End If
                Me.SendPropertyChanged("PRACOVISTE")
            End If
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_DOKUMENTYKNIHADPs(ByVal entity As DOKUMENTYKNIHADP)
        Me.SendPropertyChanging
        entity.KNIHADP = Me
    End Sub

    Private Sub detach_DOKUMENTYKNIHADPs(ByVal entity As DOKUMENTYKNIHADP)
        Me.SendPropertyChanging
        entity.KNIHADP = Nothing
    End Sub

End Class
