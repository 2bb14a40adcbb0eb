Option Strict Off
Option Explicit On

<System.ComponentModel.DataAnnotations.MetadataType(GetType(Metadata.PRACOVNIK)), _
 System.Data.Linq.Mapping.Table(Name:="dbo.PRACOVNIK")> _
Partial Public Class PRACOVNIK
    Inherits BaseBusiness
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Friend Mesta As String()
    Private myContext As DDataContext = Nothing

    Private _A As System.Nullable(Of Boolean)
    Private _AJ As System.Nullable(Of Boolean)
    Private _B As System.Nullable(Of Boolean)
    Private _C As System.Nullable(Of Boolean)
    Private _CENAOBEDANE As System.Nullable(Of Decimal)
    Private _CENAOBEDAVS As System.Nullable(Of Decimal)
    Private _CPRUKAZU As String
    Private _D As System.Nullable(Of Boolean)
    Private _DIAOBED As System.Nullable(Of Boolean)
    Private _E As System.Nullable(Of Boolean)
    Private _ID As Integer
    Private _JAZYK As String
    Private _JMENO As String
    Private _JMENOKONTAKTU As String
    Private _JMENOPARTNERA As String
    Private _MAOBEDY As System.Nullable(Of Boolean)
    Private _MESTO As String
    Private _MUZ As System.Nullable(Of Boolean)
    Private _NARODNOST As String
    Private _NAROZENDNE As System.Nullable(Of Date)
    Private _NAROZENV As String
    Private _NJ As System.Nullable(Of Boolean)
    Private _OPCIS As String
    Private _OSCIS As System.Nullable(Of Integer)
    Private _PMESTO As String
    Private _POZNAMKA As String
    Private _POZNKONTAKTU As String
    Private _POZNPARTNERA As String
    Private _PPSC As String
    Private _PRACOVISTE As System.Nullable(Of Integer)
    Private _PRIJMENI As String
    Private _PSC As String
    Private _PTELEFON As String
    Private _PULICE As String
    Private _RJ As System.Nullable(Of Boolean)
    Private _RODNE As String
    Private _STAV As System.Nullable(Of Integer)
    Private _STPRISLUSNOST As String
    Private _T As System.Nullable(Of Boolean)
    Private _TELEFON As String
    Private _TITUL As String
    Private _ULICE As String
    Private _VRACENIPRUKAZU As System.Nullable(Of Date)
    Private _VYDANIPRUKAZU As System.Nullable(Of Date)
    Private _ZDRAVI As String
    Private _PRAJM As String
    Private _VZDELANI As Integer
    Private _FOTO As System.Data.Linq.Binary
    Private _AKTUALNI As Boolean
    Private _POJISTOVNA As String
    Private _CISOBEDA As System.Nullable(Of Byte)
    Private _ANONYM As Boolean
    Private _PSEUDO As Boolean
    Private _VYKAZ_MPSV As Boolean
    Private _IPPTELEFON As String
    Private _SKUPINA1 As String
    Private _SKUPINA2 As String
    Private _EMAIL As String
    Private _BARVA As System.Nullable(Of Integer)
    Private _ADRESA_VALID As System.Nullable(Of Boolean)
    Private _ADRESAP_VALID As System.Nullable(Of Boolean)
    Private _CTECKAZPRACOVANIs As System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI)
    Private _DETIs As System.Data.Linq.EntitySet(Of DETI)
    Private _DOKUMENTYPRACOVNIKs As System.Data.Linq.EntitySet(Of DOKUMENTYPRACOVNIK)
    Private _KARIERAs As System.Data.Linq.EntitySet(Of KARIERA)
    Private _KLIENTs As System.Data.Linq.EntitySet(Of KLIENT)
    Private _KLIENT_PRACOVNIKs As System.Data.Linq.EntitySet(Of KLIENT)
    Private _NEODPRACs As System.Data.Linq.EntitySet(Of NEODPRAC)
    Private _OBEDies As System.Data.Linq.EntitySet(Of OBEDY)
    Private _OBEDYPs As System.Data.Linq.EntitySet(Of OBEDYP)
    Private _ODPRACs As System.Data.Linq.EntitySet(Of ODPRAC)
    Private _OKRSEKs As System.Data.Linq.EntitySet(Of OKRSEK)
    Private _PLANPRACEs As System.Data.Linq.EntitySet(Of PLANPRACE)
    Private _CISOBEDACISOBEDA As System.Data.Linq.EntityRef(Of CISOBEDA)
    Private _TRASY As System.Data.Linq.EntityRef(Of TRASY)
    Private _Revizes As System.Data.Linq.EntitySet(Of Revize)
    Private _SETRENIs As System.Data.Linq.EntitySet(Of SETRENI)
    Private _SETRENI_PRACOVNIK2s As System.Data.Linq.EntitySet(Of SETRENI)
    Private _SKOLAs As System.Data.Linq.EntitySet(Of SKOLA)
    Private _SKOLENIs As System.Data.Linq.EntitySet(Of SKOLENI)
    Private _STIZNOSTs As System.Data.Linq.EntitySet(Of STIZNOST)
    Private _STIZNOST_VYRIZUJE_PRACOVNIKs As System.Data.Linq.EntitySet(Of STIZNOST)
    Private _TANKOVANIs As System.Data.Linq.EntitySet(Of TANKOVANI)
    Private _UKONies As System.Data.Linq.EntitySet(Of UKONY)
    Private _UKONYRs As System.Data.Linq.EntitySet(Of UKONYR)
    Private _VZDELAVANI_PRACOVNIKs As System.Data.Linq.EntitySet(Of VZDELAVANI_PRACOVNIK)
    Private _ZDRAVOTNIPROHLIDKAs As System.Data.Linq.EntitySet(Of ZDRAVOTNIPROHLIDKA)

    Public ReadOnly Property NOT_ANONYM() As Boolean
        Get
            Return Not ANONYM
        End Get
    End Property
    Public ReadOnly Property ANONYM_TEXT As String
        Get
            If ANONYM Then
                If PSEUDO Then
                    Return "Pracovník BYL pseudomizován."
                Else
                    Return "Pracovník BYL anonymizován."
                End If
            Else
                Return "Pracovník NEBYL anonymizován."
            End If
        End Get
    End Property
    Public Overrides ReadOnly Property GDPR() As String()
        Get
            Dim s() As String = {NameOf(PRIJMENI), NameOf(JMENO), NameOf(TITUL), NameOf(RODNE), NameOf(NAROZENDNE), NameOf(NAROZENV), NameOf(ULICE), NameOf(MESTO), NameOf(PSC), NameOf(PULICE), NameOf(PMESTO), NameOf(PPSC), NameOf(TELEFON),
                NameOf(PTELEFON), NameOf(OPCIS), NameOf(JMENOKONTAKTU), NameOf(JMENOPARTNERA), NameOf(CPRUKAZU)}
            Return s
        End Get
    End Property

    Public Overrides Function ToString() As String
        Try
            Return String.Format("Pracovník - {0}, Os. číslo={1}", PRAJM, OSCIS)
        Catch ex As Exception
            Return Me.GetType.Name
        End Try

    End Function
    Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
        If Not (action = System.Data.Linq.ChangeAction.None Or action = System.Data.Linq.ChangeAction.Delete) Then
            If validuj Then
                If POJISTOVNA = "" Then POJISTOVNA = Nothing
                If BARVA = -1 Then BARVA = Nothing
                ValidujDleAnotaci()
                VyhodChyby()
            End If
        End If
    End Sub

    Private Sub OnCreated()
        AKTUALNI = True
        VYKAZ_MPSV = True
    End Sub

    Private Sub OnPSCChanging(value As String)
    End Sub
    Public Sub New()
        MyBase.New
        Me._CTECKAZPRACOVANIs = New System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI)(AddressOf Me.attach_CTECKAZPRACOVANIs, AddressOf Me.detach_CTECKAZPRACOVANIs)
        Me._DETIs = New System.Data.Linq.EntitySet(Of DETI)(AddressOf Me.attach_DETIs, AddressOf Me.detach_DETIs)
        Me._DOKUMENTYPRACOVNIKs = New System.Data.Linq.EntitySet(Of DOKUMENTYPRACOVNIK)(AddressOf Me.attach_DOKUMENTYPRACOVNIKs, AddressOf Me.detach_DOKUMENTYPRACOVNIKs)
        Me._KARIERAs = New System.Data.Linq.EntitySet(Of KARIERA)(AddressOf Me.attach_KARIERAs, AddressOf Me.detach_KARIERAs)
        Me._KLIENTs = New System.Data.Linq.EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENTs, AddressOf Me.detach_KLIENTs)
        Me._KLIENT_PRACOVNIKs = New System.Data.Linq.EntitySet(Of KLIENT)(AddressOf Me.attach_KLIENT_PRACOVNIKs, AddressOf Me.detach_KLIENT_PRACOVNIKs)
        Me._NEODPRACs = New System.Data.Linq.EntitySet(Of NEODPRAC)(AddressOf Me.attach_NEODPRACs, AddressOf Me.detach_NEODPRACs)
        Me._OBEDies = New System.Data.Linq.EntitySet(Of OBEDY)(AddressOf Me.attach_OBEDies, AddressOf Me.detach_OBEDies)
        Me._OBEDYPs = New System.Data.Linq.EntitySet(Of OBEDYP)(AddressOf Me.attach_OBEDYPs, AddressOf Me.detach_OBEDYPs)
        Me._ODPRACs = New System.Data.Linq.EntitySet(Of ODPRAC)(AddressOf Me.attach_ODPRACs, AddressOf Me.detach_ODPRACs)
        Me._OKRSEKs = New System.Data.Linq.EntitySet(Of OKRSEK)(AddressOf Me.attach_OKRSEKs, AddressOf Me.detach_OKRSEKs)
        Me._PLANPRACEs = New System.Data.Linq.EntitySet(Of PLANPRACE)(AddressOf Me.attach_PLANPRACEs, AddressOf Me.detach_PLANPRACEs)
        Me._CISOBEDACISOBEDA = CType(Nothing, System.Data.Linq.EntityRef(Of CISOBEDA))
        Me._TRASY = CType(Nothing, System.Data.Linq.EntityRef(Of TRASY))
        Me._Revizes = New System.Data.Linq.EntitySet(Of Revize)(AddressOf Me.attach_Revizes, AddressOf Me.detach_Revizes)
        Me._SETRENIs = New System.Data.Linq.EntitySet(Of SETRENI)(AddressOf Me.attach_SETRENIs, AddressOf Me.detach_SETRENIs)
        Me._SETRENI_PRACOVNIK2s = New System.Data.Linq.EntitySet(Of SETRENI)(AddressOf Me.attach_SETRENI_PRACOVNIK2s, AddressOf Me.detach_SETRENI_PRACOVNIK2s)
        Me._SKOLAs = New System.Data.Linq.EntitySet(Of SKOLA)(AddressOf Me.attach_SKOLAs, AddressOf Me.detach_SKOLAs)
        Me._SKOLENIs = New System.Data.Linq.EntitySet(Of SKOLENI)(AddressOf Me.attach_SKOLENIs, AddressOf Me.detach_SKOLENIs)
        Me._STIZNOSTs = New System.Data.Linq.EntitySet(Of STIZNOST)(AddressOf Me.attach_STIZNOSTs, AddressOf Me.detach_STIZNOSTs)
        Me._STIZNOST_VYRIZUJE_PRACOVNIKs = New System.Data.Linq.EntitySet(Of STIZNOST)(AddressOf Me.attach_STIZNOST_VYRIZUJE_PRACOVNIKs, AddressOf Me.detach_STIZNOST_VYRIZUJE_PRACOVNIKs)
        Me._TANKOVANIs = New System.Data.Linq.EntitySet(Of TANKOVANI)(AddressOf Me.attach_TANKOVANIs, AddressOf Me.detach_TANKOVANIs)
        Me._UKONies = New System.Data.Linq.EntitySet(Of UKONY)(AddressOf Me.attach_UKONies, AddressOf Me.detach_UKONies)
        Me._UKONYRs = New System.Data.Linq.EntitySet(Of UKONYR)(AddressOf Me.attach_UKONYRs, AddressOf Me.detach_UKONYRs)
        Me._VZDELAVANI_PRACOVNIKs = New System.Data.Linq.EntitySet(Of VZDELAVANI_PRACOVNIK)(AddressOf Me.attach_VZDELAVANI_PRACOVNIKs, AddressOf Me.detach_VZDELAVANI_PRACOVNIKs)
        Me._ZDRAVOTNIPROHLIDKAs = New System.Data.Linq.EntitySet(Of ZDRAVOTNIPROHLIDKA)(AddressOf Me.attach_ZDRAVOTNIPROHLIDKAs, AddressOf Me.detach_ZDRAVOTNIPROHLIDKAs)
        OnCreated()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_A", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property A() As System.Nullable(Of Boolean)
        Get
            Return Me._A
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._A.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._A = value
                Me.SendPropertyChanged("A")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_AJ", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property AJ() As System.Nullable(Of Boolean)
        Get
            Return Me._AJ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._AJ.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AJ = value
                Me.SendPropertyChanged("AJ")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_B", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property B() As System.Nullable(Of Boolean)
        Get
            Return Me._B
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._B.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._B = value
                Me.SendPropertyChanged("B")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_C", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property C() As System.Nullable(Of Boolean)
        Get
            Return Me._C
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._C.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._C = value
                Me.SendPropertyChanged("C")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CENAOBEDANE", DbType:="Money", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property CENAOBEDANE() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDANE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDANE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDANE = value
                Me.SendPropertyChanged("CENAOBEDANE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CENAOBEDAVS", DbType:="Money", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property CENAOBEDAVS() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAOBEDAVS
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CENAOBEDAVS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CENAOBEDAVS = value
                Me.SendPropertyChanged("CENAOBEDAVS")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CPRUKAZU", DbType:="NVarChar(15)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property CPRUKAZU() As String
        Get
            Return Me._CPRUKAZU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CPRUKAZU, value) = False) Then
                Me.SendPropertyChanging()
                Me._CPRUKAZU = value
                Me.SendPropertyChanged("CPRUKAZU")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_D", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property D() As System.Nullable(Of Boolean)
        Get
            Return Me._D
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._D.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._D = value
                Me.SendPropertyChanged("D")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DIAOBED", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DIAOBED() As System.Nullable(Of Boolean)
        Get
            Return Me._DIAOBED
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._DIAOBED.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DIAOBED = value
                Me.SendPropertyChanged("DIAOBED")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_E", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property E() As System.Nullable(Of Boolean)
        Get
            Return Me._E
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._E.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._E = value
                Me.SendPropertyChanged("E")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ID", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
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

    <System.Data.Linq.Mapping.Column(Storage:="_JAZYK", DbType:="NVarChar(15)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property JAZYK() As String
        Get
            Return Me._JAZYK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JAZYK, value) = False) Then
                Me.SendPropertyChanging()
                Me._JAZYK = value
                Me.SendPropertyChanged("JAZYK")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_JMENO", DbType:="NVarChar(15)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENO, value) = False) Then
                Me.SendPropertyChanging()
                Me._JMENO = value
                Me.SendPropertyChanged("JMENO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_JMENOKONTAKTU", DbType:="NVarChar(25)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property JMENOKONTAKTU() As String
        Get
            Return Me._JMENOKONTAKTU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENOKONTAKTU, value) = False) Then
                Me.SendPropertyChanging()
                Me._JMENOKONTAKTU = value
                Me.SendPropertyChanged("JMENOKONTAKTU")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_JMENOPARTNERA", DbType:="NVarChar(25)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property JMENOPARTNERA() As String
        Get
            Return Me._JMENOPARTNERA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JMENOPARTNERA, value) = False) Then
                Me.SendPropertyChanging()
                Me._JMENOPARTNERA = value
                Me.SendPropertyChanged("JMENOPARTNERA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_MAOBEDY", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property MAOBEDY() As System.Nullable(Of Boolean)
        Get
            Return Me._MAOBEDY
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MAOBEDY.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._MAOBEDY = value
                Me.SendPropertyChanged("MAOBEDY")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._MESTO = value
                Me.SendPropertyChanged("MESTO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_MUZ", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._MUZ.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._MUZ = value
                Me.SendPropertyChanged("MUZ")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NARODNOST", DbType:="NVarChar(15)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property NARODNOST() As String
        Get
            Return Me._NARODNOST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NARODNOST, value) = False) Then
                Me.SendPropertyChanging()
                Me._NARODNOST = value
                Me.SendPropertyChanged("NARODNOST")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NAROZENDNE", DbType:="DateTime", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property NAROZENDNE() As System.Nullable(Of Date)
        Get
            Return Me._NAROZENDNE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._NAROZENDNE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._NAROZENDNE = value
                Me.SendPropertyChanged("NAROZENDNE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NAROZENV", DbType:="NVarChar(20)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property NAROZENV() As String
        Get
            Return Me._NAROZENV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAROZENV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAROZENV = value
                Me.SendPropertyChanged("NAROZENV")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NJ", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property NJ() As System.Nullable(Of Boolean)
        Get
            Return Me._NJ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._NJ.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._NJ = value
                Me.SendPropertyChanged("NJ")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_OPCIS", DbType:="NVarChar(12)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OPCIS() As String
        Get
            Return Me._OPCIS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPCIS, value) = False) Then
                Me.SendPropertyChanging()
                Me._OPCIS = value
                Me.SendPropertyChanged("OPCIS")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_OSCIS", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OSCIS = value
                Me.SendPropertyChanged("OSCIS")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PMESTO", DbType:="NVarChar(50)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PMESTO() As String
        Get
            Return Me._PMESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PMESTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._PMESTO = value
                Me.SendPropertyChanged("PMESTO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POZNAMKA", DbType:="NText", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNAMKA = value
                Me.SendPropertyChanged("POZNAMKA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POZNKONTAKTU", DbType:="NText", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property POZNKONTAKTU() As String
        Get
            Return Me._POZNKONTAKTU
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNKONTAKTU, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNKONTAKTU = value
                Me.SendPropertyChanged("POZNKONTAKTU")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POZNPARTNERA", DbType:="NText", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property POZNPARTNERA() As String
        Get
            Return Me._POZNPARTNERA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNPARTNERA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POZNPARTNERA = value
                Me.SendPropertyChanged("POZNPARTNERA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PPSC", DbType:="NVarChar(5)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PPSC() As String
        Get
            Return Me._PPSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PPSC, value) = False) Then
                Me.SendPropertyChanging()
                Me._PPSC = value
                Me.SendPropertyChanged("PPSC")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PRACOVISTE", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PRACOVISTE() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVISTE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVISTE.Equals(value) = False) Then
                If Me._TRASY.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._PRACOVISTE = value
                Me.SendPropertyChanged("PRACOVISTE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PRIJMENI", DbType:="NVarChar(20)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me.SendPropertyChanging()
                Me._PRIJMENI = value
                Me.SendPropertyChanged("PRIJMENI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSC, value) = False) Then
                Me.OnPSCChanging(value)
                Me.SendPropertyChanging()
                Me._PSC = value
                Me.SendPropertyChanged("PSC")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PTELEFON", DbType:="NVarChar(30)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PTELEFON() As String
        Get
            Return Me._PTELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PTELEFON, value) = False) Then
                Me.SendPropertyChanging()
                Me._PTELEFON = value
                Me.SendPropertyChanged("PTELEFON")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PULICE", DbType:="NVarChar(40)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PULICE() As String
        Get
            Return Me._PULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._PULICE = value
                Me.SendPropertyChanged("PULICE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_RJ", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property RJ() As System.Nullable(Of Boolean)
        Get
            Return Me._RJ
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._RJ.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._RJ = value
                Me.SendPropertyChanged("RJ")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_RODNE", DbType:="NVarChar(15)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RODNE, value) = False) Then
                Me.SendPropertyChanging()
                Me._RODNE = value
                Me.SendPropertyChanged("RODNE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_STAV", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property STAV() As System.Nullable(Of Integer)
        Get
            Return Me._STAV
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STAV.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._STAV = value
                Me.SendPropertyChanged("STAV")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_STPRISLUSNOST", DbType:="NVarChar(5)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property STPRISLUSNOST() As String
        Get
            Return Me._STPRISLUSNOST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STPRISLUSNOST, value) = False) Then
                Me.SendPropertyChanging()
                Me._STPRISLUSNOST = value
                Me.SendPropertyChanged("STPRISLUSNOST")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_T", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property T() As System.Nullable(Of Boolean)
        Get
            Return Me._T
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._T.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._T = value
                Me.SendPropertyChanged("T")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TELEFON, value) = False) Then
                Me.SendPropertyChanging()
                Me._TELEFON = value
                Me.SendPropertyChanged("TELEFON")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_TITUL", DbType:="NVarChar(10)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TITUL, value) = False) Then
                Me.SendPropertyChanging()
                Me._TITUL = value
                Me.SendPropertyChanged("TITUL")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ULICE = value
                Me.SendPropertyChanged("ULICE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_VRACENIPRUKAZU", DbType:="DateTime", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property VRACENIPRUKAZU() As System.Nullable(Of Date)
        Get
            Return Me._VRACENIPRUKAZU
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._VRACENIPRUKAZU.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._VRACENIPRUKAZU = value
                Me.SendPropertyChanged("VRACENIPRUKAZU")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_VYDANIPRUKAZU", DbType:="DateTime", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property VYDANIPRUKAZU() As System.Nullable(Of Date)
        Get
            Return Me._VYDANIPRUKAZU
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._VYDANIPRUKAZU.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._VYDANIPRUKAZU = value
                Me.SendPropertyChanged("VYDANIPRUKAZU")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ZDRAVI", DbType:="NText", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ZDRAVI() As String
        Get
            Return Me._ZDRAVI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZDRAVI, value) = False) Then
                Me.SendPropertyChanging()
                Me._ZDRAVI = value
                Me.SendPropertyChanged("ZDRAVI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PRAJM", AutoSync:=System.Data.Linq.Mapping.AutoSync.Always, DbType:="NVarChar(36) NOT NULL", CanBeNull:=False, IsDbGenerated:=True, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never, Expression:="(isnull([PRIJMENI],'') + ' ' + isnull([JMENO],''))")> _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me.SendPropertyChanging()
                Me._PRAJM = value
                Me.SendPropertyChanged("PRAJM")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_VZDELANI", DbType:="Int NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property VZDELANI() As Integer
        Get
            Return Me._VZDELANI
        End Get
        Set(ByVal value As Integer)
            If ((Me._VZDELANI = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._VZDELANI = value
                Me.SendPropertyChanged("VZDELANI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_FOTO", DbType:="Image", CanBeNull:=True, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property FOTO() As System.Data.Linq.Binary
        Get
            Return Me._FOTO
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (Object.Equals(Me._FOTO, value) = False) Then
                Me.SendPropertyChanging()
                Me._FOTO = value
                Me.SendPropertyChanged("FOTO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_AKTUALNI", DbType:="Bit NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property AKTUALNI() As Boolean
        Get
            Return Me._AKTUALNI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._AKTUALNI = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._AKTUALNI = value
                Me.SendPropertyChanged("AKTUALNI")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POJISTOVNA", DbType:="NVarChar(30)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property POJISTOVNA() As String
        Get
            Return Me._POJISTOVNA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POJISTOVNA, value) = False) Then
                Me.SendPropertyChanging()
                Me._POJISTOVNA = value
                Me.SendPropertyChanged("POJISTOVNA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CISOBEDA", DbType:="TinyInt", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property CISOBEDA() As System.Nullable(Of Byte)
        Get
            Return Me._CISOBEDA
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._CISOBEDA.Equals(value) = False) Then
                If Me._CISOBEDACISOBEDA.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CISOBEDA = value
                Me.SendPropertyChanged("CISOBEDA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ANONYM", DbType:="Bit NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ANONYM() As Boolean
        Get
            Return Me._ANONYM
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ANONYM = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ANONYM = value
                Me.SendPropertyChanged("ANONYM")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PSEUDO", DbType:="Bit NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property PSEUDO() As Boolean
        Get
            Return Me._PSEUDO
        End Get
        Set(ByVal value As Boolean)
            If ((Me._PSEUDO = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._PSEUDO = value
                Me.SendPropertyChanged("PSEUDO")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_VYKAZ_MPSV", DbType:="Bit NOT NULL", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property VYKAZ_MPSV() As Boolean
        Get
            Return Me._VYKAZ_MPSV
        End Get
        Set(ByVal value As Boolean)
            If ((Me._VYKAZ_MPSV = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._VYKAZ_MPSV = value
                Me.SendPropertyChanged("VYKAZ_MPSV")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_IPPTELEFON", DbType:="NVarChar(30)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property IPPTELEFON() As String
        Get
            Return Me._IPPTELEFON
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._IPPTELEFON, value) = False) Then
                Me.SendPropertyChanging()
                Me._IPPTELEFON = value
                Me.SendPropertyChanged("IPPTELEFON")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA1 = value
                Me.SendPropertyChanged("SKUPINA1")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me.SendPropertyChanging()
                Me._SKUPINA2 = value
                Me.SendPropertyChanged("SKUPINA2")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_EMAIL", DbType:="VarChar(254) NOT NULL", CanBeNull:=False, UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property EMAIL() As String
        Get
            Return Me._EMAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EMAIL, value) = False) Then
                Me.SendPropertyChanging()
                Me._EMAIL = value
                Me.SendPropertyChanged("EMAIL")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_BARVA", DbType:="Int", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._BARVA.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BARVA = value
                Me.SendPropertyChanged("BARVA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ADRESA_VALID", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ADRESA_VALID() As System.Nullable(Of Boolean)
        Get
            Return Me._ADRESA_VALID
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._ADRESA_VALID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ADRESA_VALID = value
                Me.SendPropertyChanged("ADRESA_VALID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ADRESAP_VALID", DbType:="Bit", UpdateCheck:=System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property ADRESAP_VALID() As System.Nullable(Of Boolean)
        Get
            Return Me._ADRESAP_VALID
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._ADRESAP_VALID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ADRESAP_VALID = value
                Me.SendPropertyChanged("ADRESAP_VALID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_CTECKAZPRACOVANI_PRACOVNIK", Storage:="_CTECKAZPRACOVANIs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property CTECKAZPRACOVANIs() As System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI)
        Get
            Return Me._CTECKAZPRACOVANIs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of CTECKAZPRACOVANI))
            Me._CTECKAZPRACOVANIs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_DETI_PRACOVNIK", Storage:="_DETIs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property DETIs() As System.Data.Linq.EntitySet(Of DETI)
        Get
            Return Me._DETIs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of DETI))
            Me._DETIs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_DOKUMENTYPRACOVNIK_PRACOVNIK", Storage:="_DOKUMENTYPRACOVNIKs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property DOKUMENTYPRACOVNIKs() As System.Data.Linq.EntitySet(Of DOKUMENTYPRACOVNIK)
        Get
            Return Me._DOKUMENTYPRACOVNIKs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of DOKUMENTYPRACOVNIK))
            Me._DOKUMENTYPRACOVNIKs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_KARIERA_PRACOVNIK", Storage:="_KARIERAs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property KARIERAs() As System.Data.Linq.EntitySet(Of KARIERA)
        Get
            Return Me._KARIERAs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of KARIERA))
            Me._KARIERAs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_KLIENT_KLICOVY", Storage:="_KLIENTs", ThisKey:="ID", OtherKey:="Klicovy", DeleteRule:="NO ACTION")> _
    Public Property KLIENTs() As System.Data.Linq.EntitySet(Of KLIENT)
        Get
            Return Me._KLIENTs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of KLIENT))
            Me._KLIENTs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_KLIENT_PRACOVNIK", Storage:="_KLIENT_PRACOVNIKs", ThisKey:="ID", OtherKey:="PECOVATELKA", DeleteRule:="NO ACTION")> _
    Public Property KLIENT_PRACOVNIKs() As System.Data.Linq.EntitySet(Of KLIENT)
        Get
            Return Me._KLIENT_PRACOVNIKs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of KLIENT))
            Me._KLIENT_PRACOVNIKs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_NEODPRAC_PRACOVNIK", Storage:="_NEODPRACs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property NEODPRACs() As System.Data.Linq.EntitySet(Of NEODPRAC)
        Get
            Return Me._NEODPRACs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of NEODPRAC))
            Me._NEODPRACs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_OBEDY_PRACOVNIK", Storage:="_OBEDies", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="SET NULL")> _
    Public Property OBEDies() As System.Data.Linq.EntitySet(Of OBEDY)
        Get
            Return Me._OBEDies
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of OBEDY))
            Me._OBEDies.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_OBEDYP_PRACOVNIK", Storage:="_OBEDYPs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property OBEDYPs() As System.Data.Linq.EntitySet(Of OBEDYP)
        Get
            Return Me._OBEDYPs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of OBEDYP))
            Me._OBEDYPs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_ODPRAC_PRACOVNIK", Storage:="_ODPRACs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property ODPRACs() As System.Data.Linq.EntitySet(Of ODPRAC)
        Get
            Return Me._ODPRACs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of ODPRAC))
            Me._ODPRACs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_OKRSEK_PRACOVNIK", Storage:="_OKRSEKs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property OKRSEKs() As System.Data.Linq.EntitySet(Of OKRSEK)
        Get
            Return Me._OKRSEKs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of OKRSEK))
            Me._OKRSEKs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_PLANPRACE_PRACOVNIK", Storage:="_PLANPRACEs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property PLANPRACEs() As System.Data.Linq.EntitySet(Of PLANPRACE)
        Get
            Return Me._PLANPRACEs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of PLANPRACE))
            Me._PLANPRACEs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_PRACOVNIK_CISOBEDA", Storage:="_CISOBEDACISOBEDA", ThisKey:="CISOBEDA", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property CISOBEDACISOBEDA() As CISOBEDA
        Get
            Return Me._CISOBEDACISOBEDA.Entity
        End Get
        Set(ByVal value As CISOBEDA)
            Dim previousValue As CISOBEDA = Me._CISOBEDACISOBEDA.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._CISOBEDACISOBEDA.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._CISOBEDACISOBEDA.Entity = Nothing
                    previousValue.PRACOVNIKs.Remove(Me)
                End If
                Me._CISOBEDACISOBEDA.Entity = value
                If (Not (value) Is Nothing) Then
                    value.PRACOVNIKs.Add(Me)
                    Me._CISOBEDA = value.ID
                Else
                    Me._CISOBEDA = Nothing
                End If
                Me.SendPropertyChanged("CISOBEDACISOBEDA")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_PRACOVNIK_TRASY", Storage:="_TRASY", ThisKey:="PRACOVISTE", OtherKey:="ID", IsForeignKey:=True)> _
    Public Property TRASY() As TRASY
        Get
            Return Me._TRASY.Entity
        End Get
        Set(ByVal value As TRASY)
            Dim previousValue As TRASY = Me._TRASY.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._TRASY.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TRASY.Entity = Nothing
                    previousValue.PRACOVNIKs.Remove(Me)
                End If
                Me._TRASY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.PRACOVNIKs.Add(Me)
                    Me._PRACOVISTE = value.ID
                Else
                    Me._PRACOVISTE = Nothing
                End If
                Me.SendPropertyChanged("TRASY")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_revize_PRACOVNIK", Storage:="_Revizes", ThisKey:="ID", OtherKey:="Klicovy", DeleteRule:="NO ACTION")> _
    Public Property Revizes() As System.Data.Linq.EntitySet(Of Revize)
        Get
            Return Me._Revizes
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of Revize))
            Me._Revizes.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_SETRENI_PRACOVNIK", Storage:="_SETRENIs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property SETRENIs() As System.Data.Linq.EntitySet(Of SETRENI)
        Get
            Return Me._SETRENIs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of SETRENI))
            Me._SETRENIs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_SETRENI_PRACOVNIK2", Storage:="_SETRENI_PRACOVNIK2s", ThisKey:="ID", OtherKey:="PRACOVNIK2", DeleteRule:="NO ACTION")> _
    Public Property SETRENI_PRACOVNIK2s() As System.Data.Linq.EntitySet(Of SETRENI)
        Get
            Return Me._SETRENI_PRACOVNIK2s
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of SETRENI))
            Me._SETRENI_PRACOVNIK2s.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_SKOLA_PRACOVNIK", Storage:="_SKOLAs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property SKOLAs() As System.Data.Linq.EntitySet(Of SKOLA)
        Get
            Return Me._SKOLAs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of SKOLA))
            Me._SKOLAs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_SKOLENI_PRACOVNIK", Storage:="_SKOLENIs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property SKOLENIs() As System.Data.Linq.EntitySet(Of SKOLENI)
        Get
            Return Me._SKOLENIs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of SKOLENI))
            Me._SKOLENIs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_STIZNOST_STIZNOSTPRIJAL_PRACOVNIK", Storage:="_STIZNOSTs", ThisKey:="ID", OtherKey:="STIZNOSTPRIJAL", DeleteRule:="NO ACTION")> _
    Public Property STIZNOSTs() As System.Data.Linq.EntitySet(Of STIZNOST)
        Get
            Return Me._STIZNOSTs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of STIZNOST))
            Me._STIZNOSTs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_STIZNOST_VYRIZUJE_PRACOVNIK", Storage:="_STIZNOST_VYRIZUJE_PRACOVNIKs", ThisKey:="ID", OtherKey:="VYRIZUJE", DeleteRule:="NO ACTION")> _
    Public Property STIZNOST_VYRIZUJE_PRACOVNIKs() As System.Data.Linq.EntitySet(Of STIZNOST)
        Get
            Return Me._STIZNOST_VYRIZUJE_PRACOVNIKs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of STIZNOST))
            Me._STIZNOST_VYRIZUJE_PRACOVNIKs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_TANKOVANI_PRACOVNIK", Storage:="_TANKOVANIs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property TANKOVANIs() As System.Data.Linq.EntitySet(Of TANKOVANI)
        Get
            Return Me._TANKOVANIs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of TANKOVANI))
            Me._TANKOVANIs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_UKONY_PECOVATELKA", Storage:="_UKONies", ThisKey:="ID", OtherKey:="VYCHOZI_PECOVATELKA", DeleteRule:="NO ACTION")> _
    Public Property UKONies() As System.Data.Linq.EntitySet(Of UKONY)
        Get
            Return Me._UKONies
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of UKONY))
            Me._UKONies.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_UKONYR_PRACOVNIK", Storage:="_UKONYRs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property UKONYRs() As System.Data.Linq.EntitySet(Of UKONYR)
        Get
            Return Me._UKONYRs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of UKONYR))
            Me._UKONYRs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_VZDELAVANI_PRACOVNIK_PRAC", Storage:="_VZDELAVANI_PRACOVNIKs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property VZDELAVANI_PRACOVNIKs() As System.Data.Linq.EntitySet(Of VZDELAVANI_PRACOVNIK)
        Get
            Return Me._VZDELAVANI_PRACOVNIKs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of VZDELAVANI_PRACOVNIK))
            Me._VZDELAVANI_PRACOVNIKs.Assign(value)
        End Set
    End Property

    <System.Data.Linq.Mapping.Association(Name:="FK_ZDAVOTNIPROHLDKA_PRACOVNIK", Storage:="_ZDRAVOTNIPROHLIDKAs", ThisKey:="ID", OtherKey:="PRACOVNIK", DeleteRule:="NO ACTION")> _
    Public Property ZDRAVOTNIPROHLIDKAs() As System.Data.Linq.EntitySet(Of ZDRAVOTNIPROHLIDKA)
        Get
            Return Me._ZDRAVOTNIPROHLIDKAs
        End Get
        Set(ByVal value As System.Data.Linq.EntitySet(Of ZDRAVOTNIPROHLIDKA))
            Me._ZDRAVOTNIPROHLIDKAs.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    Private Sub attach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_CTECKAZPRACOVANIs(ByVal entity As CTECKAZPRACOVANI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_DETIs(ByVal entity As DETI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_DETIs(ByVal entity As DETI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_DOKUMENTYPRACOVNIKs(ByVal entity As DOKUMENTYPRACOVNIK)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_DOKUMENTYPRACOVNIKs(ByVal entity As DOKUMENTYPRACOVNIK)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_KARIERAs(ByVal entity As KARIERA)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_KARIERAs(ByVal entity As KARIERA)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Me
    End Sub

    Private Sub detach_KLIENTs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Nothing
    End Sub

    Private Sub attach_KLIENT_PRACOVNIKs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.PECOVATELKAPRACOVNIK = Me
    End Sub

    Private Sub detach_KLIENT_PRACOVNIKs(ByVal entity As KLIENT)
        Me.SendPropertyChanging()
        entity.PECOVATELKAPRACOVNIK = Nothing
    End Sub

    Private Sub attach_NEODPRACs(ByVal entity As NEODPRAC)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_NEODPRACs(ByVal entity As NEODPRAC)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_OBEDies(ByVal entity As OBEDY)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_OBEDies(ByVal entity As OBEDY)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_OBEDYPs(ByVal entity As OBEDYP)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_OBEDYPs(ByVal entity As OBEDYP)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_ODPRACs(ByVal entity As ODPRAC)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_ODPRACs(ByVal entity As ODPRAC)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_OKRSEKs(ByVal entity As OKRSEK)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_OKRSEKs(ByVal entity As OKRSEK)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_PLANPRACEs(ByVal entity As PLANPRACE)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_PLANPRACEs(ByVal entity As PLANPRACE)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_Revizes(ByVal entity As Revize)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Me
    End Sub

    Private Sub detach_Revizes(ByVal entity As Revize)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Nothing
    End Sub

    Private Sub attach_SETRENIs(ByVal entity As SETRENI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_SETRENIs(ByVal entity As SETRENI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_SETRENI_PRACOVNIK2s(ByVal entity As SETRENI)
        Me.SendPropertyChanging()
        entity.PRACOVNIK2PRACOVNIK = Me
    End Sub

    Private Sub detach_SETRENI_PRACOVNIK2s(ByVal entity As SETRENI)
        Me.SendPropertyChanging()
        entity.PRACOVNIK2PRACOVNIK = Nothing
    End Sub

    Private Sub attach_SKOLAs(ByVal entity As SKOLA)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_SKOLAs(ByVal entity As SKOLA)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_SKOLENIs(ByVal entity As SKOLENI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_SKOLENIs(ByVal entity As SKOLENI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_STIZNOSTs(ByVal entity As STIZNOST)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Me
    End Sub

    Private Sub detach_STIZNOSTs(ByVal entity As STIZNOST)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Nothing
    End Sub

    Private Sub attach_STIZNOST_VYRIZUJE_PRACOVNIKs(ByVal entity As STIZNOST)
        Me.SendPropertyChanging()
        entity.VYRIZUJEPRACOVNIK = Me
    End Sub

    Private Sub detach_STIZNOST_VYRIZUJE_PRACOVNIKs(ByVal entity As STIZNOST)
        Me.SendPropertyChanging()
        entity.VYRIZUJEPRACOVNIK = Nothing
    End Sub

    Private Sub attach_TANKOVANIs(ByVal entity As TANKOVANI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_TANKOVANIs(ByVal entity As TANKOVANI)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_UKONies(ByVal entity As UKONY)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Me
    End Sub

    Private Sub detach_UKONies(ByVal entity As UKONY)
        Me.SendPropertyChanging()
        entity.PRACOVNIK = Nothing
    End Sub

    Private Sub attach_UKONYRs(ByVal entity As UKONYR)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_UKONYRs(ByVal entity As UKONYR)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_VZDELAVANI_PRACOVNIKs(ByVal entity As VZDELAVANI_PRACOVNIK)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_VZDELAVANI_PRACOVNIKs(ByVal entity As VZDELAVANI_PRACOVNIK)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

    Private Sub attach_ZDRAVOTNIPROHLIDKAs(ByVal entity As ZDRAVOTNIPROHLIDKA)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Me
    End Sub

    Private Sub detach_ZDRAVOTNIPROHLIDKAs(ByVal entity As ZDRAVOTNIPROHLIDKA)
        Me.SendPropertyChanging()
        entity.PRACOVNIKPRACOVNIK = Nothing
    End Sub

End Class
