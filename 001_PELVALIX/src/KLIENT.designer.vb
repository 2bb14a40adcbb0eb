Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.KLIENT")>
Partial Public Class KLIENT
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Friend Mesta() As String
    Friend MestaTrv() As String

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private myContext As DDataContext = GetAnotherContext()

    Private _BEZMOCNOST As System.Nullable(Of Boolean)

    Private _CENAOBEDANE As System.Nullable(Of Decimal)

    Private _CENAOBEDAVS As System.Nullable(Of Decimal)

    Private _DIAGNOZA As String

    Private _DIAOBED As System.Nullable(Of Boolean)

    Private _DIETA As System.Nullable(Of Integer)

    Private _DIETACHCE600 As System.Nullable(Of Boolean)

    Private _DONOR As System.Nullable(Of Integer)

    Private _DPS As System.Nullable(Of Integer)

    Private _DVOJICE As System.Nullable(Of Boolean)

    Private _EXPORTED As System.Nullable(Of Boolean)

    Private _ID As Integer

    Private _JEVDPS As System.Nullable(Of Boolean)

    Private _JMENO As String

    Private _KATBYTU As System.Nullable(Of Byte)

    Private _KLIC As System.Nullable(Of Integer)

    Private _LEKAR As String

    Private _MESTO As String

    Private _MUZ As System.Nullable(Of Boolean)

    Private _NAROZENDNE As System.Nullable(Of Date)

    Private _NAROZENV As String

    Private _OKRSEK As System.Nullable(Of Integer)

    Private _OSCIS As System.Nullable(Of Integer)

    Private _PARTNER As System.Nullable(Of Integer)

    Private _PATRO As String

    Private _PECOVATELKA As System.Nullable(Of Integer)

    Private _POHYBLIVOST As System.Nullable(Of Integer)

    Private _POJISTOVNA As String

    Private _PORADINE As System.Nullable(Of Integer)

    Private _PORADIVS As System.Nullable(Of Integer)

    Private _POZNAMKA As String

    Private _POZNAMKA2 As String

    Private _PRIJMENI As String

    Private _PRVNI As System.Nullable(Of Boolean)

    Private _PSC As String

    Private _RODNE As String

    Private _ROZHODNUTI As System.Nullable(Of Integer)

    Private _RSABLONA As System.Nullable(Of Integer)

    Private _SPISOVAZN As String

    Private _SPLATNOST As System.Nullable(Of Byte)

    Private _STAV As System.Nullable(Of Integer)

    Private _TELEFON As String

    Private _TELLEKARE As String

    Private _TITUL As String

    Private _TRASANE As System.Nullable(Of Integer)

    Private _TRASAVS As System.Nullable(Of Integer)

    Private _TYPBYTU As System.Nullable(Of Integer)

    Private _ULICE As String

    Private _VELBYTU As System.Nullable(Of Integer)

    Private _VYTAH As System.Nullable(Of Boolean)

    Private _ZADVERMI As System.Nullable(Of Boolean)

    Private _ZAMESTNANI As String

    Private _ZTP As System.Nullable(Of Byte)

    Private _PRAJM As String

    Private _Slozenka As System.Nullable(Of Integer)

    Private _SIPO As System.Nullable(Of Decimal)

    Private _Cisobeda As System.Nullable(Of Byte)

    Private _Dsmlouvy As System.Nullable(Of Date)

    Private _Cdodatku As System.Nullable(Of Integer)

    Private _Klicovy As System.Nullable(Of Integer)

    Private _OSCIL As String

    Private _EMAIL As String

    Private _DONATOR As System.Nullable(Of Integer)

    Private _ZTPTP As System.Nullable(Of Integer)

    Private _NADMORSKA As System.Nullable(Of Integer)

    Private _Cisobedane As System.Nullable(Of Byte)

    Private _OKPCILOVA As System.Nullable(Of Integer)

    Private _ZDROJKONTAKTU As System.Nullable(Of Integer)

    Private _FOTO As System.Data.Linq.Binary

    Private _EXPORT_MPSV As Boolean

    Private _CISLOUCTU As String

    Private _ULICETRV As String

    Private _PSCTRV As String

    Private _MESTOTRV As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Private _ANONYM As Boolean

    Private _PSEUDO As Boolean

    Private _ADRESA_VALID As System.Nullable(Of Boolean)

    Private _LAT As System.Nullable(Of Double)

    Private _LNG As System.Nullable(Of Double)

    Private _ADRESATRV_VALID As System.Nullable(Of Boolean)

    Private _PLANOVAT As Boolean

    Private _CTECKAZPRACOVANIs As EntitySet(Of CTECKAZPRACOVANI)

    Private _DOKLADs As EntitySet(Of DOKLAD)

    Private _DOKUMENTYKLIENTs As EntitySet(Of DOKUMENTYKLIENT)

    Private _CisobedaCISOBEDA As EntityRef(Of CISOBEDA)

    Private _CisobedaneCISOBEDA As EntityRef(Of CISOBEDA)

    Private _DIETADIETA As EntityRef(Of DIETA)

    Private _DONATORDONATOR As EntityRef(Of DONATOR)

    Private _KLICKLIC As EntityRef(Of KLIC)

    Private _PRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _OKPCILOVAOKPCILOVA As EntityRef(Of OKPCILOVA)

    Private _OKRSEKOKRSEK As EntityRef(Of OKRSEK)

    Private _POHYBLIVOSTPOHYBLIVOST As EntityRef(Of POHYBLIVOST)

    Private _PRACOVISTE As EntityRef(Of PRACOVISTE)

    Private _PECOVATELKAPRACOVNIK As EntityRef(Of PRACOVNIK)

    Private _RSABLONARSABLONA As EntityRef(Of RSABLONA)

    Private _TRASY As EntityRef(Of TRASY)

    Private _TRASAVSTRASY As EntityRef(Of TRASY)

    Private _TYPBYTUTYPBYTU As EntityRef(Of TYPBYTU)

    Private _VELBYTUVELBYTU As EntityRef(Of VELBYTU)

    Private _ZDROJKONTAKTUZdrojKontaktu As EntityRef(Of ZdrojKontaktu)

    Private _ZTPTPZTPTP As EntityRef(Of ZTPTP)

    Private _KONTAKTs As EntitySet(Of KONTAKT)

    Private _KONTROLAs As EntitySet(Of KONTROLA)

    Private _KSSes As EntitySet(Of KSS)

    Private _LOCK_KLIENTs As EntitySet(Of LOCK_KLIENT)

    Private _ODPRAC_KLIENTs As EntitySet(Of ODPRAC_KLIENT)

    Private _PLACENI As EntityRef(Of PLACENI)

    Private _Revizes As EntitySet(Of Revize)

    Private _ROZHODNUTIs As EntitySet(Of ROZHODNUTI)

    Private _TEST_KLIENTs As EntitySet(Of TEST_KLIENT)

    Private _ZASTUPCEs As EntitySet(Of ZASTUPCE)

    Private _ZAVISLOSTs As EntitySet(Of ZAVISLOST)

    Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub

    Partial Private Sub OnCreated()
    End Sub

    Partial Private Sub OnDPSChanging(value As System.Nullable(Of Integer))
    End Sub

    Partial Private Sub OnDVOJICEChanged()
    End Sub

    Partial Private Sub OnLEKARChanging(value As String)
    End Sub

    Partial Private Sub OnPARTNERChanging(value As System.Nullable(Of Integer))
    End Sub

    Partial Private Sub OnPARTNERChanged()
    End Sub

    Partial Private Sub OnPRVNIChanged()
    End Sub

    Partial Private Sub OnPSCChanging(value As String)
    End Sub

    Partial Private Sub OnRODNEChanging(value As String)
    End Sub

    Partial Private Sub OnRODNEChanged()
    End Sub

    Partial Private Sub OnPSCTRVChanging(value As String)
    End Sub

    Public Sub New()
        MyBase.New()
        Me._CTECKAZPRACOVANIs = New EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANIs, AddressOf Me.detach_CTECKAZPRACOVANIs)
        Me._DOKLADs = New EntitySet(Of DOKLAD)(AddressOf Me.attach_DOKLADs, AddressOf Me.detach_DOKLADs)
        Me._DOKUMENTYKLIENTs = New EntitySet(Of DOKUMENTYKLIENT)(AddressOf Me.attach_DOKUMENTYKLIENTs, AddressOf Me.detach_DOKUMENTYKLIENTs)
        Me._CisobedaCISOBEDA = CType(Nothing, EntityRef(Of CISOBEDA))
        Me._CisobedaneCISOBEDA = CType(Nothing, EntityRef(Of CISOBEDA))
        Me._DIETADIETA = CType(Nothing, EntityRef(Of DIETA))
        Me._DONATORDONATOR = CType(Nothing, EntityRef(Of DONATOR))
        Me._KLICKLIC = CType(Nothing, EntityRef(Of KLIC))
        Me._PRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        Me._OKPCILOVAOKPCILOVA = CType(Nothing, EntityRef(Of OKPCILOVA))
        Me._OKRSEKOKRSEK = CType(Nothing, EntityRef(Of OKRSEK))
        Me._POHYBLIVOSTPOHYBLIVOST = CType(Nothing, EntityRef(Of POHYBLIVOST))
        Me._PRACOVISTE = CType(Nothing, EntityRef(Of PRACOVISTE))
        Me._PECOVATELKAPRACOVNIK = CType(Nothing, EntityRef(Of PRACOVNIK))
        Me._RSABLONARSABLONA = CType(Nothing, EntityRef(Of RSABLONA))
        Me._TRASY = CType(Nothing, EntityRef(Of TRASY))
        Me._TRASAVSTRASY = CType(Nothing, EntityRef(Of TRASY))
        Me._TYPBYTUTYPBYTU = CType(Nothing, EntityRef(Of TYPBYTU))
        Me._VELBYTUVELBYTU = CType(Nothing, EntityRef(Of VELBYTU))
        Me._ZDROJKONTAKTUZdrojKontaktu = CType(Nothing, EntityRef(Of ZdrojKontaktu))
        Me._ZTPTPZTPTP = CType(Nothing, EntityRef(Of ZTPTP))
        Me._KONTAKTs = New EntitySet(Of KONTAKT)(AddressOf Me.attach_KONTAKTs, AddressOf Me.detach_KONTAKTs)
        Me._KONTROLAs = New EntitySet(Of KONTROLA)(AddressOf Me.attach_KONTROLAs, AddressOf Me.detach_KONTROLAs)
        Me._KSSes = New EntitySet(Of KSS)(AddressOf Me.attach_KSSes, AddressOf Me.detach_KSSes)
        Me._LOCK_KLIENTs = New EntitySet(Of LOCK_KLIENT)(AddressOf Me.attach_LOCK_KLIENTs, AddressOf Me.detach_LOCK_KLIENTs)
        Me._ODPRAC_KLIENTs = New EntitySet(Of ODPRAC_KLIENT)(AddressOf Me.attach_ODPRAC_KLIENTs, AddressOf Me.detach_ODPRAC_KLIENTs)
        Me._PLACENI = CType(Nothing, EntityRef(Of PLACENI))
        Me._Revizes = New EntitySet(Of Revize)(AddressOf Me.attach_Revizes, AddressOf Me.detach_Revizes)
        Me._ROZHODNUTIs = New EntitySet(Of ROZHODNUTI)(AddressOf Me.attach_ROZHODNUTIs, AddressOf Me.detach_ROZHODNUTIs)
        Me._TEST_KLIENTs = New EntitySet(Of TEST_KLIENT)(AddressOf Me.attach_TEST_KLIENTs, AddressOf Me.detach_TEST_KLIENTs)
        Me._ZASTUPCEs = New EntitySet(Of ZASTUPCE)(AddressOf Me.attach_ZASTUPCEs, AddressOf Me.detach_ZASTUPCEs)
        Me._ZAVISLOSTs = New EntitySet(Of ZAVISLOST)(AddressOf Me.attach_ZAVISLOSTs, AddressOf Me.detach_ZAVISLOSTs)
        OnCreated()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BEZMOCNOST", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property BEZMOCNOST As System.Nullable(Of Boolean)
        Get
            Return Me._BEZMOCNOST
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._BEZMOCNOST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BEZMOCNOST = value
                Me.SendPropertyChanged("BEZMOCNOST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDANE", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CENAOBEDANE As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDANE
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDANE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDANE = value
                Me.SendPropertyChanged("CENAOBEDANE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAOBEDAVS", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CENAOBEDAVS As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDAVS
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDAVS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDAVS = value
                Me.SendPropertyChanged("CENAOBEDAVS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAGNOZA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property DIAGNOZA As String
        Get
            Return Me._DIAGNOZA
        End Get

        Set(value As String)
            If (String.Equals(Me._DIAGNOZA, value) = False) Then
                Me.SendPropertyChanging()
                Me._DIAGNOZA = value
                Me.SendPropertyChanged("DIAGNOZA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAOBED", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property DIAOBED As System.Nullable(Of Boolean)
        Get
            Return Me._DIAOBED
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._DIAOBED.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DIAOBED = value
                Me.SendPropertyChanged("DIAOBED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIETA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property DIETA As System.Nullable(Of Integer)
        Get
            Return Me._DIETA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DIETA.Equals(value) = False) Then
                If Me._DIETADIETA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._DIETA = value
                Me.SendPropertyChanged("DIETA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIETACHCE600", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property DIETACHCE600 As System.Nullable(Of Boolean)
        Get
            Return Me._DIETACHCE600
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._DIETACHCE600.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DIETACHCE600 = value
                Me.SendPropertyChanged("DIETACHCE600")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DONOR", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property DONOR As System.Nullable(Of Integer)
        Get
            Return Me._DONOR
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DONOR.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DONOR = value
                Me.SendPropertyChanged("DONOR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPS", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property DPS As System.Nullable(Of Integer)
        Get
            Return Me._DPS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DPS.Equals(value) = False) Then
                If Me._PRACOVISTE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.OnDPSChanging(value)
                Me.SendPropertyChanging()
                Me._DPS = value
                Me.SendPropertyChanged("DPS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property DVOJICE As System.Nullable(Of Boolean)
        Get
            Return Me._DVOJICE
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._DVOJICE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DVOJICE = value
                Me.SendPropertyChanged("DVOJICE")
                Me.OnDVOJICEChanged()
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPORTED", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property EXPORTED As System.Nullable(Of Boolean)
        Get
            Return Me._EXPORTED
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._EXPORTED.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._EXPORTED = value
                Me.SendPropertyChanged("EXPORTED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get

        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEVDPS", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property JEVDPS As System.Nullable(Of Boolean)
        Get
            Return Me._JEVDPS
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._JEVDPS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._JEVDPS = value
                Me.SendPropertyChanged("JEVDPS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)", UpdateCheck:=UpdateCheck.Never)>
    Public Property JMENO As String
        Get
            Return Me._JMENO
        End Get

        Set(value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._JMENO = value
                Me.SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KATBYTU", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property KATBYTU As System.Nullable(Of Byte)
        Get
            Return Me._KATBYTU
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._KATBYTU.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._KATBYTU = value
                Me.SendPropertyChanged("KATBYTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIC", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIC As System.Nullable(Of Integer)
        Get
            Return Me._KLIC
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._KLIC.Equals(value) = False) Then
                If Me._KLICKLIC.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._KLIC = value
                Me.SendPropertyChanged("KLIC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEKAR", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property LEKAR As String
        Get
            Return Me._LEKAR
        End Get

        Set(value As String)
            If (String.Equals(Me._LEKAR, value) = False) Then
                Me.OnLEKARChanging(value)
                Me.SendPropertyChanging()
                Me._LEKAR = value
                Me.SendPropertyChanged("LEKAR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property MESTO As String
        Get
            Return Me._MESTO
        End Get

        Set(value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._MESTO = value
                Me.SendPropertyChanged("MESTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property MUZ As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._MUZ = value
                Me.SendPropertyChanged("MUZ")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENDNE", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAROZENDNE As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._NAROZENDNE = value
                Me.SendPropertyChanged("NAROZENDNE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAROZENV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property NAROZENV As String
        Get
            Return Me._NAROZENV
        End Get

        Set(value As String)
            If (String.Equals(Me._NAROZENV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAROZENV = value
                Me.SendPropertyChanged("NAROZENV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKRSEK As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._OKRSEK.Equals(value) = False) Then
                If Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._OKRSEK = value
                Me.SendPropertyChanged("OKRSEK")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OSCIS As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OSCIS = value
                Me.SendPropertyChanged("OSCIS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARTNER", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PARTNER As System.Nullable(Of Integer)
        Get
            Return Me._PARTNER
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PARTNER.Equals(value) = False) Then
                Me.OnPARTNERChanging(value)
                Me.SendPropertyChanging()
                Me._PARTNER = value
                Me.SendPropertyChanged("PARTNER")
                Me.OnPARTNERChanged()
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATRO", DbType:="NVarChar(3)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PATRO As String
        Get
            Return Me._PATRO
        End Get

        Set(value As String)
            If (String.Equals(Me._PATRO, value) = False) Then
                Me.SendPropertyChanging()
                Me._PATRO = value
                Me.SendPropertyChanged("PATRO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PECOVATELKA As System.Nullable(Of Integer)
        Get
            Return Me._PECOVATELKA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PECOVATELKA.Equals(value) = False) Then
                If Me._PECOVATELKAPRACOVNIK.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._PECOVATELKA = value
                Me.SendPropertyChanged("PECOVATELKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POHYBLIVOST", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property POHYBLIVOST As System.Nullable(Of Integer)
        Get
            Return Me._POHYBLIVOST
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._POHYBLIVOST.Equals(value) = False) Then
                If Me._POHYBLIVOSTPOHYBLIVOST.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._POHYBLIVOST = value
                Me.SendPropertyChanged("POHYBLIVOST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POJISTOVNA", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property POJISTOVNA As String
        Get
            Return Me._POJISTOVNA
        End Get

        Set(value As String)
            If (String.Equals(Me._POJISTOVNA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POJISTOVNA = value
                Me.SendPropertyChanged("POJISTOVNA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADINE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PORADINE As System.Nullable(Of Integer)
        Get
            Return Me._PORADINE
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PORADINE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PORADINE = value
                Me.SendPropertyChanged("PORADINE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADIVS", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property PORADIVS As System.Nullable(Of Integer)
        Get
            Return Me._PORADIVS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._PORADIVS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PORADIVS = value
                Me.SendPropertyChanged("PORADIVS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA As String
        Get
            Return Me._POZNAMKA
        End Get

        Set(value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA2", DbType:="NVarChar(100)", UpdateCheck:=UpdateCheck.Never)>
    Public Property POZNAMKA2 As String
        Get
            Return Me._POZNAMKA2
        End Get

        Set(value As String)
            If (String.Equals(Me._POZNAMKA2, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA2 = value
                Me.SendPropertyChanged("POZNAMKA2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRIJMENI As String
        Get
            Return Me._PRIJMENI
        End Get

        Set(value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._PRIJMENI = value
                Me.SendPropertyChanged("PRIJMENI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRVNI", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRVNI As System.Nullable(Of Boolean)
        Get
            Return Me._PRVNI
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._PRVNI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._PRVNI = value
                Me.SendPropertyChanged("PRVNI")
                Me.OnPRVNIChanged()
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PSC As String
        Get
            Return Me._PSC
        End Get

        Set(value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me.OnPSCChanging(value)
                Me.SendPropertyChanging()
                Me._PSC = value
                Me.SendPropertyChanged("PSC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)", UpdateCheck:=UpdateCheck.Never)>
    Public Property RODNE As String
        Get
            Return Me._RODNE
        End Get

        Set(value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me.OnRODNEChanging(value)
                Me.SendPropertyChanging()
                Me._RODNE = value
                Me.SendPropertyChanged("RODNE")
                Me.OnRODNEChanged()
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROZHODNUTI", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ROZHODNUTI As System.Nullable(Of Integer)
        Get
            Return Me._ROZHODNUTI
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._ROZHODNUTI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ROZHODNUTI = value
                Me.SendPropertyChanged("ROZHODNUTI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RSABLONA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property RSABLONA As System.Nullable(Of Integer)
        Get
            Return Me._RSABLONA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._RSABLONA.Equals(value) = False) Then
                If Me._RSABLONARSABLONA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._RSABLONA = value
                Me.SendPropertyChanged("RSABLONA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPISOVAZN", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SPISOVAZN As String
        Get
            Return Me._SPISOVAZN
        End Get

        Set(value As String)
            If (String.Equals(Me._SPISOVAZN, value) = False) Then
                Me.SendPropertyChanging()
                Me._SPISOVAZN = value
                Me.SendPropertyChanged("SPISOVAZN")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPLATNOST", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property SPLATNOST As System.Nullable(Of Byte)
        Get
            Return Me._SPLATNOST
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._SPLATNOST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SPLATNOST = value
                Me.SendPropertyChanged("SPLATNOST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property STAV As System.Nullable(Of Integer)
        Get
            Return Me._STAV
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._STAV.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._STAV = value
                Me.SendPropertyChanged("STAV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TELEFON As String
        Get
            Return Me._TELEFON
        End Get

        Set(value As String)
            If (String.Equals(Me._TELEFON, value) = False) Then
                Me.SendPropertyChanging()
                Me._TELEFON = value
                Me.SendPropertyChanged("TELEFON")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELLEKARE", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TELLEKARE As String
        Get
            Return Me._TELLEKARE
        End Get

        Set(value As String)
            If (String.Equals(Me._TELLEKARE, value) = False) Then
                Me.SendPropertyChanging()
                Me._TELLEKARE = value
                Me.SendPropertyChanged("TELLEKARE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TITUL As String
        Get
            Return Me._TITUL
        End Get

        Set(value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me.SendPropertyChanging()
                Me._TITUL = value
                Me.SendPropertyChanged("TITUL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASANE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRASANE As System.Nullable(Of Integer)
        Get
            Return Me._TRASANE
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._TRASANE.Equals(value) = False) Then
                If Me._TRASY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._TRASANE = value
                Me.SendPropertyChanged("TRASANE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASAVS", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property TRASAVS As System.Nullable(Of Integer)
        Get
            Return Me._TRASAVS
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._TRASAVS.Equals(value) = False) Then
                If Me._TRASAVSTRASY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._TRASAVS = value
                Me.SendPropertyChanged("TRASAVS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPBYTU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property TYPBYTU As System.Nullable(Of Integer)
        Get
            Return Me._TYPBYTU
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._TYPBYTU.Equals(value) = False) Then
                If Me._TYPBYTUTYPBYTU.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._TYPBYTU = value
                Me.SendPropertyChanged("TYPBYTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ULICE As String
        Get
            Return Me._ULICE
        End Get

        Set(value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ULICE = value
                Me.SendPropertyChanged("ULICE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELBYTU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property VELBYTU As System.Nullable(Of Integer)
        Get
            Return Me._VELBYTU
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._VELBYTU.Equals(value) = False) Then
                If Me._VELBYTUVELBYTU.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._VELBYTU = value
                Me.SendPropertyChanged("VELBYTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYTAH", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYTAH As System.Nullable(Of Boolean)
        Get
            Return Me._VYTAH
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._VYTAH.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._VYTAH = value
                Me.SendPropertyChanged("VYTAH")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZADVERMI", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZADVERMI As System.Nullable(Of Boolean)
        Get
            Return Me._ZADVERMI
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._ZADVERMI.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZADVERMI = value
                Me.SendPropertyChanged("ZADVERMI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMESTNANI", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZAMESTNANI As String
        Get
            Return Me._ZAMESTNANI
        End Get

        Set(value As String)
            If (String.Equals(Me._ZAMESTNANI, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZAMESTNANI = value
                Me.SendPropertyChanged("ZAMESTNANI")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZTP", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZTP As System.Nullable(Of Byte)
        Get
            Return Me._ZTP
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._ZTP.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ZTP = value
                Me.SendPropertyChanged("ZTP")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", AutoSync:=AutoSync.Always, DbType:="NVarChar(36) NOT NULL", CanBeNull:=False, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never, Expression:="(isnull([PRIJMENI],'') + ' ' + isnull([JMENO],''))")>
    Public Property PRAJM As String
        Get
            Return Me._PRAJM
        End Get

        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me.SendPropertyChanging()
                Me._PRAJM = value
                Me.SendPropertyChanged("PRAJM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="slozenka", Storage:="_Slozenka", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Slozenka As System.Nullable(Of Integer)
        Get
            Return Me._Slozenka
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._Slozenka.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Slozenka = value
                Me.SendPropertyChanged("Slozenka")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIPO", DbType:="Decimal(18,0)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SIPO As System.Nullable(Of Decimal)
        Get
            Return Me._SIPO
        End Get

        Set(value As System.Nullable(Of Decimal))
            If (Me._SIPO.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SIPO = value
                Me.SendPropertyChanged("SIPO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cisobeda", Storage:="_Cisobeda", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property Cisobeda As System.Nullable(Of Byte)
        Get
            Return Me._Cisobeda
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._Cisobeda.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Cisobeda = value
                Me.SendPropertyChanged("Cisobeda")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="dsmlouvy", Storage:="_Dsmlouvy", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>
    Public Property Dsmlouvy As System.Nullable(Of Date)
        Get
            Return Me._Dsmlouvy
        End Get

        Set(value As System.Nullable(Of Date))
            If (Me._Dsmlouvy.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Dsmlouvy = value
                Me.SendPropertyChanged("Dsmlouvy")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cdodatku", Storage:="_Cdodatku", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Cdodatku As System.Nullable(Of Integer)
        Get
            Return Me._Cdodatku
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._Cdodatku.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Cdodatku = value
                Me.SendPropertyChanged("Cdodatku")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klicovy", Storage:="_Klicovy", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Klicovy As System.Nullable(Of Integer)
        Get
            Return Me._Klicovy
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._Klicovy.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Klicovy = value
                Me.SendPropertyChanged("Klicovy")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIL", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>
    Public Property OSCIL As String
        Get
            Return Me._OSCIL
        End Get

        Set(value As String)
            If (String.Equals(Me._OSCIL, value) = False) Then
                Me.SendPropertyChanging()
                Me._OSCIL = value
                Me.SendPropertyChanged("OSCIL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EMAIL", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property EMAIL As String
        Get
            Return Me._EMAIL
        End Get

        Set(value As String)
            If (String.Equals(Me._EMAIL, value) = False) Then
                Me.SendPropertyChanging()
                Me._EMAIL = value
                Me.SendPropertyChanged("EMAIL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DONATOR", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property DONATOR As System.Nullable(Of Integer)
        Get
            Return Me._DONATOR
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._DONATOR.Equals(value) = False) Then
                If Me._DONATORDONATOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._DONATOR = value
                Me.SendPropertyChanged("DONATOR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZTPTP", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZTPTP As System.Nullable(Of Integer)
        Get
            Return Me._ZTPTP
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._ZTPTP.Equals(value) = False) Then
                If Me._ZTPTPZTPTP.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._ZTPTP = value
                Me.SendPropertyChanged("ZTPTP")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NADMORSKA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property NADMORSKA As System.Nullable(Of Integer)
        Get
            Return Me._NADMORSKA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._NADMORSKA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._NADMORSKA = value
                Me.SendPropertyChanged("NADMORSKA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cisobedane", Storage:="_Cisobedane", DbType:="TinyInt", UpdateCheck:=UpdateCheck.Never)>
    Public Property Cisobedane As System.Nullable(Of Byte)
        Get
            Return Me._Cisobedane
        End Get

        Set(value As System.Nullable(Of Byte))
            If (Me._Cisobedane.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Cisobedane = value
                Me.SendPropertyChanged("Cisobedane")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKPCILOVA", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKPCILOVA As System.Nullable(Of Integer)
        Get
            Return Me._OKPCILOVA
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._OKPCILOVA.Equals(value) = False) Then
                If Me._OKPCILOVAOKPCILOVA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._OKPCILOVA = value
                Me.SendPropertyChanged("OKPCILOVA")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZDROJKONTAKTU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ZDROJKONTAKTU As System.Nullable(Of Integer)
        Get
            Return Me._ZDROJKONTAKTU
        End Get

        Set(value As System.Nullable(Of Integer))
            If (Me._ZDROJKONTAKTU.Equals(value) = False) Then
                If Me._ZDROJKONTAKTUZdrojKontaktu.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If

                Me.SendPropertyChanging()
                Me._ZDROJKONTAKTU = value
                Me.SendPropertyChanged("ZDROJKONTAKTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOTO", DbType:="Image", CanBeNull:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property FOTO As System.Data.Linq.Binary
        Get
            Return Me._FOTO
        End Get

        Set(value As System.Data.Linq.Binary)
            If (Object.Equals(Me._FOTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._FOTO = value
                Me.SendPropertyChanged("FOTO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPORT_MPSV", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property EXPORT_MPSV As Boolean
        Get
            Return Me._EXPORT_MPSV
        End Get

        Set(value As Boolean)
            If (Me._EXPORT_MPSV <> value) Then
                Me.SendPropertyChanging()
                Me._EXPORT_MPSV = value
                Me.SendPropertyChanged("EXPORT_MPSV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CISLOUCTU", DbType:="VarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property CISLOUCTU As String
        Get
            Return Me._CISLOUCTU
        End Get

        Set(value As String)
            If (String.Equals(Me._CISLOUCTU, value) = False) Then
                Me.SendPropertyChanging()
                Me._CISLOUCTU = value
                Me.SendPropertyChanged("CISLOUCTU")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICETRV", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ULICETRV As String
        Get
            Return Me._ULICETRV
        End Get

        Set(value As String)
            If (String.Equals(Me._ULICETRV, value) = False) Then
                Me.SendPropertyChanging()
                Me._ULICETRV = value
                Me.SendPropertyChanged("ULICETRV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSCTRV", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PSCTRV As String
        Get
            Return Me._PSCTRV
        End Get

        Set(value As String)
            If (String.Equals(Me._PSCTRV, value) = False) Then
                Me.OnPSCTRVChanging(value)
                Me.SendPropertyChanging()
                Me._PSCTRV = value
                Me.SendPropertyChanged("PSCTRV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTOTRV", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property MESTOTRV As String
        Get
            Return Me._MESTOTRV
        End Get

        Set(value As String)
            If (String.Equals(Me._MESTOTRV, value) = False) Then
                Me.SendPropertyChanging()
                Me._MESTOTRV = value
                Me.SendPropertyChanged("MESTOTRV")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SKUPINA1 As String
        Get
            Return Me._SKUPINA1
        End Get

        Set(value As String)
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA1 = value
                Me.SendPropertyChanged("SKUPINA1")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SKUPINA2 As String
        Get
            Return Me._SKUPINA2
        End Get

        Set(value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA2 = value
                Me.SendPropertyChanged("SKUPINA2")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANONYM", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ANONYM As Boolean
        Get
            Return Me._ANONYM
        End Get

        Set(value As Boolean)
            If (Me._ANONYM <> value) Then
                Me.SendPropertyChanging()
                Me._ANONYM = value
                Me.SendPropertyChanged("ANONYM")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSEUDO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property PSEUDO As Boolean
        Get
            Return Me._PSEUDO
        End Get

        Set(value As Boolean)
            If (Me._PSEUDO <> value) Then
                Me.SendPropertyChanging()
                Me._PSEUDO = value
                Me.SendPropertyChanged("PSEUDO")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESA_VALID", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ADRESA_VALID As System.Nullable(Of Boolean)
        Get
            Return Me._ADRESA_VALID
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._ADRESA_VALID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ADRESA_VALID = value
                Me.SendPropertyChanged("ADRESA_VALID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>
    Public Property LAT As System.Nullable(Of Double)
        Get
            Return Me._LAT
        End Get

        Set(value As System.Nullable(Of Double))
            If (Me._LAT.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LAT = value
                Me.SendPropertyChanged("LAT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>
    Public Property LNG As System.Nullable(Of Double)
        Get
            Return Me._LNG
        End Get

        Set(value As System.Nullable(Of Double))
            If (Me._LNG.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._LNG = value
                Me.SendPropertyChanged("LNG")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADRESATRV_VALID", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>
    Public Property ADRESATRV_VALID As System.Nullable(Of Boolean)
        Get
            Return Me._ADRESATRV_VALID
        End Get

        Set(value As System.Nullable(Of Boolean))
            If (Me._ADRESATRV_VALID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ADRESATRV_VALID = value
                Me.SendPropertyChanged("ADRESATRV_VALID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PLANOVAT", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property PLANOVAT As Boolean
        Get
            Return Me._PLANOVAT
        End Get

        Set(value As Boolean)
            If (Me._PLANOVAT <> value) Then
                Me.SendPropertyChanging()
                Me._PLANOVAT = value
                Me.SendPropertyChanged("PLANOVAT")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_CTECKAZPRACOVANI_KLIENT", Storage:="_CTECKAZPRACOVANIs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property CTECKAZPRACOVANIs As EntitySet(Of CTECKAZPRACOVANI)
        Get
            Return Me._CTECKAZPRACOVANIs
        End Get

        Set(value As EntitySet(Of CTECKAZPRACOVANI))
            Me._CTECKAZPRACOVANIs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKLAD_KLIENT", Storage:="_DOKLADs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property DOKLADs As EntitySet(Of DOKLAD)
        Get
            Return Me._DOKLADs
        End Get

        Set(value As EntitySet(Of DOKLAD))
            Me._DOKLADs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_DOKUMENTYKLIENT_KLIENT", Storage:="_DOKUMENTYKLIENTs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property DOKUMENTYKLIENTs As EntitySet(Of DOKUMENTYKLIENT)
        Get
            Return Me._DOKUMENTYKLIENTs
        End Get

        Set(value As EntitySet(Of DOKUMENTYKLIENT))
            Me._DOKUMENTYKLIENTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_CISOBEDA", Storage:="_CisobedaCISOBEDA", ThisKey:="Cisobeda", OtherKey:="ID", IsForeignKey:=True)>
    Public Property CisobedaCISOBEDA As CISOBEDA
        Get
            Return Me._CisobedaCISOBEDA.Entity
        End Get

        Set(value As CISOBEDA)
            Dim previousValue As CISOBEDA = Me._CisobedaCISOBEDA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._CisobedaCISOBEDA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._CisobedaCISOBEDA.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._CisobedaCISOBEDA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._Cisobeda = value.ID
                Else

                    Me._Cisobeda = Nothing
                End If

                Me.SendPropertyChanged("CisobedaCISOBEDA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_CISOBEDANE", Storage:="_CisobedaneCISOBEDA", ThisKey:="Cisobedane", OtherKey:="ID", IsForeignKey:=True)>
    Public Property CisobedaneCISOBEDA As CISOBEDA
        Get
            Return Me._CisobedaneCISOBEDA.Entity
        End Get

        Set(value As CISOBEDA)
            Dim previousValue As CISOBEDA = Me._CisobedaneCISOBEDA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._CisobedaneCISOBEDA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._CisobedaneCISOBEDA.Entity = Nothing
                    previousValue.KLIENT_CISOBEDANEs.Remove(Me)
                End If

                Me._CisobedaneCISOBEDA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENT_CISOBEDANEs.Add(Me)
                    Me._Cisobedane = value.ID
                Else

                    Me._Cisobedane = Nothing
                End If

                Me.SendPropertyChanged("CisobedaneCISOBEDA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_DIETA", Storage:="_DIETADIETA", ThisKey:="DIETA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property DIETADIETA As DIETA
        Get
            Return Me._DIETADIETA.Entity
        End Get

        Set(value As DIETA)
            Dim previousValue As DIETA = Me._DIETADIETA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._DIETADIETA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._DIETADIETA.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._DIETADIETA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._DIETA = value.ID
                Else

                    Me._DIETA = Nothing
                End If

                Me.SendPropertyChanged("DIETADIETA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_DONATOR", Storage:="_DONATORDONATOR", ThisKey:="DONATOR", OtherKey:="ID", IsForeignKey:=True)>
    Public Property DONATORDONATOR As DONATOR
        Get
            Return Me._DONATORDONATOR.Entity
        End Get

        Set(value As DONATOR)
            Dim previousValue As DONATOR = Me._DONATORDONATOR.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._DONATORDONATOR.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._DONATORDONATOR.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._DONATORDONATOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._DONATOR = value.ID
                Else

                    Me._DONATOR = Nothing
                End If

                Me.SendPropertyChanged("DONATORDONATOR")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_KLIC", Storage:="_KLICKLIC", ThisKey:="KLIC", OtherKey:="ID", IsForeignKey:=True)>
    Public Property KLICKLIC As KLIC
        Get
            Return Me._KLICKLIC.Entity
        End Get

        Set(value As KLIC)
            Dim previousValue As KLIC = Me._KLICKLIC.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._KLICKLIC.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._KLICKLIC.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._KLICKLIC.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._KLIC = value.ID
                Else

                    Me._KLIC = Nothing
                End If

                Me.SendPropertyChanged("KLICKLIC")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_KLICOVY", Storage:="_PRACOVNIK", ThisKey:="Klicovy", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVNIK As PRACOVNIK
        Get
            Return Me._PRACOVNIK.Entity
        End Get

        Set(value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._PRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVNIK.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._PRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._Klicovy = value.ID
                Else

                    Me._Klicovy = Nothing
                End If

                Me.SendPropertyChanged("PRACOVNIK")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_OKPCILOVA", Storage:="_OKPCILOVAOKPCILOVA", ThisKey:="OKPCILOVA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property OKPCILOVAOKPCILOVA As OKPCILOVA
        Get
            Return Me._OKPCILOVAOKPCILOVA.Entity
        End Get

        Set(value As OKPCILOVA)
            Dim previousValue As OKPCILOVA = Me._OKPCILOVAOKPCILOVA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._OKPCILOVAOKPCILOVA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._OKPCILOVAOKPCILOVA.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._OKPCILOVAOKPCILOVA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._OKPCILOVA = value.ID
                Else

                    Me._OKPCILOVA = Nothing
                End If

                Me.SendPropertyChanged("OKPCILOVAOKPCILOVA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_OKRSEK", Storage:="_OKRSEKOKRSEK", ThisKey:="OKRSEK", OtherKey:="ID", IsForeignKey:=True)>
    Public Property OKRSEKOKRSEK As OKRSEK
        Get
            Return Me._OKRSEKOKRSEK.Entity
        End Get

        Set(value As OKRSEK)
            Dim previousValue As OKRSEK = Me._OKRSEKOKRSEK.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._OKRSEKOKRSEK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._OKRSEKOKRSEK.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._OKRSEKOKRSEK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._OKRSEK = value.ID
                Else

                    Me._OKRSEK = Nothing
                End If

                Me.SendPropertyChanged("OKRSEKOKRSEK")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_POHYB", Storage:="_POHYBLIVOSTPOHYBLIVOST", ThisKey:="POHYBLIVOST", OtherKey:="ID", IsForeignKey:=True)>
    Public Property POHYBLIVOSTPOHYBLIVOST As POHYBLIVOST
        Get
            Return Me._POHYBLIVOSTPOHYBLIVOST.Entity
        End Get

        Set(value As POHYBLIVOST)
            Dim previousValue As POHYBLIVOST = Me._POHYBLIVOSTPOHYBLIVOST.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._POHYBLIVOSTPOHYBLIVOST.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._POHYBLIVOSTPOHYBLIVOST.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._POHYBLIVOSTPOHYBLIVOST.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._POHYBLIVOST = value.ID
                Else

                    Me._POHYBLIVOST = Nothing
                End If

                Me.SendPropertyChanged("POHYBLIVOSTPOHYBLIVOST")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_PRACOVISTE", Storage:="_PRACOVISTE", ThisKey:="DPS", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PRACOVISTE As PRACOVISTE
        Get
            Return Me._PRACOVISTE.Entity
        End Get

        Set(value As PRACOVISTE)
            Dim previousValue As PRACOVISTE = Me._PRACOVISTE.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._PRACOVISTE.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PRACOVISTE.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._PRACOVISTE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._DPS = value.ID
                Else

                    Me._DPS = Nothing
                End If

                Me.SendPropertyChanged("PRACOVISTE")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_PRACOVNIK", Storage:="_PECOVATELKAPRACOVNIK", ThisKey:="PECOVATELKA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PECOVATELKAPRACOVNIK As PRACOVNIK
        Get
            Return Me._PECOVATELKAPRACOVNIK.Entity
        End Get

        Set(value As PRACOVNIK)
            Dim previousValue As PRACOVNIK = Me._PECOVATELKAPRACOVNIK.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._PECOVATELKAPRACOVNIK.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PECOVATELKAPRACOVNIK.Entity = Nothing
                    previousValue.KLIENT_PRACOVNIKs.Remove(Me)
                End If

                Me._PECOVATELKAPRACOVNIK.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENT_PRACOVNIKs.Add(Me)
                    Me._PECOVATELKA = value.ID
                Else

                    Me._PECOVATELKA = Nothing
                End If

                Me.SendPropertyChanged("PECOVATELKAPRACOVNIK")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_RSABLONA", Storage:="_RSABLONARSABLONA", ThisKey:="RSABLONA", OtherKey:="ID", IsForeignKey:=True)>
    Public Property RSABLONARSABLONA As RSABLONA
        Get
            Return Me._RSABLONARSABLONA.Entity
        End Get

        Set(value As RSABLONA)
            Dim previousValue As RSABLONA = Me._RSABLONARSABLONA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._RSABLONARSABLONA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._RSABLONARSABLONA.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._RSABLONARSABLONA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._RSABLONA = value.ID
                Else

                    Me._RSABLONA = Nothing
                End If

                Me.SendPropertyChanged("RSABLONARSABLONA")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_TRASY", Storage:="_TRASY", ThisKey:="TRASANE", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TRASY As TRASY
        Get
            Return Me._TRASY.Entity
        End Get

        Set(value As TRASY)
            Dim previousValue As TRASY = Me._TRASY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._TRASY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TRASY.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._TRASY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._TRASANE = value.ID
                Else

                    Me._TRASANE = Nothing
                End If

                Me.SendPropertyChanged("TRASY")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_TRASY1", Storage:="_TRASAVSTRASY", ThisKey:="TRASAVS", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TRASAVSTRASY As TRASY
        Get
            Return Me._TRASAVSTRASY.Entity
        End Get

        Set(value As TRASY)
            Dim previousValue As TRASY = Me._TRASAVSTRASY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._TRASAVSTRASY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TRASAVSTRASY.Entity = Nothing
                    previousValue.KLIENT_TRASY1s.Remove(Me)
                End If

                Me._TRASAVSTRASY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENT_TRASY1s.Add(Me)
                    Me._TRASAVS = value.ID
                Else

                    Me._TRASAVS = Nothing
                End If

                Me.SendPropertyChanged("TRASAVSTRASY")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_TYPBYTU", Storage:="_TYPBYTUTYPBYTU", ThisKey:="TYPBYTU", OtherKey:="ID", IsForeignKey:=True)>
    Public Property TYPBYTUTYPBYTU As TYPBYTU
        Get
            Return Me._TYPBYTUTYPBYTU.Entity
        End Get

        Set(value As TYPBYTU)
            Dim previousValue As TYPBYTU = Me._TYPBYTUTYPBYTU.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._TYPBYTUTYPBYTU.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TYPBYTUTYPBYTU.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._TYPBYTUTYPBYTU.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._TYPBYTU = value.ID
                Else

                    Me._TYPBYTU = Nothing
                End If

                Me.SendPropertyChanged("TYPBYTUTYPBYTU")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_VELBYTU", Storage:="_VELBYTUVELBYTU", ThisKey:="VELBYTU", OtherKey:="ID", IsForeignKey:=True)>
    Public Property VELBYTUVELBYTU As VELBYTU
        Get
            Return Me._VELBYTUVELBYTU.Entity
        End Get

        Set(value As VELBYTU)
            Dim previousValue As VELBYTU = Me._VELBYTUVELBYTU.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._VELBYTUVELBYTU.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._VELBYTUVELBYTU.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._VELBYTUVELBYTU.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._VELBYTU = value.ID
                Else

                    Me._VELBYTU = Nothing
                End If

                Me.SendPropertyChanged("VELBYTUVELBYTU")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_ZDROJKONTAKTU", Storage:="_ZDROJKONTAKTUZdrojKontaktu", ThisKey:="ZDROJKONTAKTU", OtherKey:="ID", IsForeignKey:=True)>
    Public Property ZDROJKONTAKTUZdrojKontaktu As ZdrojKontaktu
        Get
            Return Me._ZDROJKONTAKTUZdrojKontaktu.Entity
        End Get

        Set(value As ZdrojKontaktu)
            Dim previousValue As ZdrojKontaktu = Me._ZDROJKONTAKTUZdrojKontaktu.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._ZDROJKONTAKTUZdrojKontaktu.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._ZDROJKONTAKTUZdrojKontaktu.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._ZDROJKONTAKTUZdrojKontaktu.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._ZDROJKONTAKTU = value.ID
                Else

                    Me._ZDROJKONTAKTU = Nothing
                End If

                Me.SendPropertyChanged("ZDROJKONTAKTUZdrojKontaktu")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KLIENT_ZTPTP", Storage:="_ZTPTPZTPTP", ThisKey:="ZTPTP", OtherKey:="ID", IsForeignKey:=True)>
    Public Property ZTPTPZTPTP As ZTPTP
        Get
            Return Me._ZTPTPZTPTP.Entity
        End Get

        Set(value As ZTPTP)
            Dim previousValue As ZTPTP = Me._ZTPTPZTPTP.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._ZTPTPZTPTP.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._ZTPTPZTPTP.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._ZTPTPZTPTP.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._ZTPTP = value.ID
                Else

                    Me._ZTPTP = Nothing
                End If

                Me.SendPropertyChanged("ZTPTPZTPTP")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTAKT_KLIENT", Storage:="_KONTAKTs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property KONTAKTs As EntitySet(Of KONTAKT)
        Get
            Return Me._KONTAKTs
        End Get

        Set(value As EntitySet(Of KONTAKT))
            Me._KONTAKTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KONTROLA_KLIENT", Storage:="_KONTROLAs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property KONTROLAs As EntitySet(Of KONTROLA)
        Get
            Return Me._KONTROLAs
        End Get

        Set(value As EntitySet(Of KONTROLA))
            Me._KONTROLAs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_KSS_KLIENT", Storage:="_KSSes", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property KSSes As EntitySet(Of KSS)
        Get
            Return Me._KSSes
        End Get

        Set(value As EntitySet(Of KSS))
            Me._KSSes.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_LOCK_KLIENT_KLIENT", Storage:="_LOCK_KLIENTs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property LOCK_KLIENTs As EntitySet(Of LOCK_KLIENT)
        Get
            Return Me._LOCK_KLIENTs
        End Get

        Set(value As EntitySet(Of LOCK_KLIENT))
            Me._LOCK_KLIENTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ODPRAC_KLIENT_KLIENT", Storage:="_ODPRAC_KLIENTs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property ODPRAC_KLIENTs As EntitySet(Of ODPRAC_KLIENT)
        Get
            Return Me._ODPRAC_KLIENTs
        End Get

        Set(value As EntitySet(Of ODPRAC_KLIENT))
            Me._ODPRAC_KLIENTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_PLACENI_KLIENT", Storage:="_PLACENI", ThisKey:="Slozenka", OtherKey:="ID", IsForeignKey:=True)>
    Public Property PLACENI As PLACENI
        Get
            Return Me._PLACENI.Entity
        End Get

        Set(value As PLACENI)
            Dim previousValue As PLACENI = Me._PLACENI.Entity
            If ((Object.Equals(previousValue, value) = False) _
                OrElse (Me._PLACENI.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._PLACENI.Entity = Nothing
                    previousValue.KLIENTs.Remove(Me)
                End If

                Me._PLACENI.Entity = value
                If (Not (value) Is Nothing) Then
                    value.KLIENTs.Add(Me)
                    Me._Slozenka = value.ID
                Else

                    Me._Slozenka = Nothing
                End If

                Me.SendPropertyChanged("PLACENI")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_REVIZE_KLIENT", Storage:="_Revizes", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property Revizes As EntitySet(Of Revize)
        Get
            Return Me._Revizes
        End Get

        Set(value As EntitySet(Of Revize))
            Me._Revizes.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ROZHODNUTI_KLIENT", Storage:="_ROZHODNUTIs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property ROZHODNUTIs As EntitySet(Of ROZHODNUTI)
        Get
            Return Me._ROZHODNUTIs
        End Get

        Set(value As EntitySet(Of ROZHODNUTI))
            Me._ROZHODNUTIs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_TEST_KLIENT_KLIENT", Storage:="_TEST_KLIENTs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property TEST_KLIENTs As EntitySet(Of TEST_KLIENT)
        Get
            Return Me._TEST_KLIENTs
        End Get

        Set(value As EntitySet(Of TEST_KLIENT))
            Me._TEST_KLIENTs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ZASTUPCE_KLIENT", Storage:="_ZASTUPCEs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="NO ACTION")>
    Public Property ZASTUPCEs As EntitySet(Of ZASTUPCE)
        Get
            Return Me._ZASTUPCEs
        End Get

        Set(value As EntitySet(Of ZASTUPCE))
            Me._ZASTUPCEs.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_ZAVISLOST_KLIENT", Storage:="_ZAVISLOSTs", ThisKey:="ID", OtherKey:="KLIENT", DeleteRule:="CASCADE")>
    Public Property ZAVISLOSTs As EntitySet(Of ZAVISLOST)
        Get
            Return Me._ZAVISLOSTs
        End Get

        Set(value As EntitySet(Of ZAVISLOST))
            Me._ZAVISLOSTs.Assign(value)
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

    Private Sub attach_CTECKAZPRACOVANIs(entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_CTECKAZPRACOVANIs(entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_DOKLADs(entity As DOKLAD)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_DOKLADs(entity As DOKLAD)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_DOKUMENTYKLIENTs(entity As DOKUMENTYKLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_DOKUMENTYKLIENTs(entity As DOKUMENTYKLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_KONTAKTs(entity As KONTAKT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_KONTAKTs(entity As KONTAKT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_KONTROLAs(entity As KONTROLA)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_KONTROLAs(entity As KONTROLA)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_KSSes(entity As KSS)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_KSSes(entity As KSS)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_LOCK_KLIENTs(entity As LOCK_KLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_LOCK_KLIENTs(entity As LOCK_KLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_ODPRAC_KLIENTs(entity As ODPRAC_KLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_ODPRAC_KLIENTs(entity As ODPRAC_KLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_Revizes(entity As Revize)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_Revizes(entity As Revize)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_ROZHODNUTIs(entity As ROZHODNUTI)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_ROZHODNUTIs(entity As ROZHODNUTI)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_TEST_KLIENTs(entity As TEST_KLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_TEST_KLIENTs(entity As TEST_KLIENT)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_ZASTUPCEs(entity As ZASTUPCE)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_ZASTUPCEs(entity As ZASTUPCE)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

    Private Sub attach_ZAVISLOSTs(entity As ZAVISLOST)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Me
    End Sub

    Private Sub detach_ZAVISLOSTs(entity As ZAVISLOST)
        Me.SendPropertyChanging()
        entity.KLIENTKLIENT = Nothing
    End Sub

End Class
