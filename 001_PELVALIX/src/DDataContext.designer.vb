Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="psx"),
 Global.System.Data.Linq.Mapping.ProviderAttribute(GetType(Global.System.Data.Linq.SqlClient.Sql2005Provider))>
Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext

    Private _tag As Object

    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    Public Property Tag As Object
        Get
            Return _tag
        End Get
        Set(value As Object)
            _tag = value
        End Set
    End Property

#Region "Extensibility Method Definitions"
    Private Sub OnCreated()
        Dim loadopt As New DataLoadOptions
        LoadOptions = loadopt
    End Sub
    Private Sub InsertCISOBEDA(instance As CISOBEDA)
        Spps9CisobedaInsert(instance.ID, instance.ZKRATKA, instance.NAZEV, instance.CENAOBEDA, instance.CENAOBEDAP)
    End Sub
    Private Sub DeleteKONTROLA(instance As KONTROLA)
        Try
            ExecuteCommand("DELETE FROM KONTROLA_ODBER WHERE KONTROLA = {0}", instance.ID)
            ExecuteCommand("DELETE FROM KONTROLA WHERE ID = {0}", instance.ID)
        Catch Exception As SqlClient.SqlException
            ChyboveHlaseni(Exception.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
        End Try
    End Sub
    Private Sub DeleteKSS(instance As KSS)
        If instance.KSSPOLOZKies.Count > 0 Then
            If DotazovaciHlaseni($"{instance} obsahuje řešené potřeby. Opravdu chcete smazat tuto kartu sociální péče?") <> MsgBoxResult.Yes Then
                Return
            End If
        End If
        ExecuteCommand("DELETE KSSPOLOZKYPOMUCKY FROM KSSPOLOZKYPOMUCKY JOIN KSSPOLOZKY ON KSSPOLOZKY.ID = KSSPOLOZKYPOMUCKY.KSSPOLOZKY WHERE KSSPOLOZKY.KSS = {0}", instance.ID)
        ExecuteCommand("DELETE FROM KSSPOLOZKY WHERE KSS = {0}", instance.ID)
        ExecuteCommand("DELETE FROM KSS WHERE ID = {0}", instance.ID)
    End Sub
    Private Sub DeleteKSSPOLOZKY(instance As KSSPOLOZKY)
        ExecuteCommand("DELETE FROM KSSPOLOZKYPOMUCKY WHERE KSSPOLOZKY = {0}", instance.ID)
        ExecuteCommand("DELETE FROM KSSPOLOZKY WHERE ID = {0}", instance.ID)
    End Sub
    Private Sub DeleteKSSPOTREBA(instance As KSSPOTREBA)
        If Not instance.CUSTOMIZED Then
            ChyboveHlaseni("{0} nemůže být smazána. Jedná se o výchozí potřebu z číselníku.", instance)
            Return
        End If
        If instance.KSSPOTREBADETAILs.Count > 0 Then
            ChyboveHlaseni("{0} nemůže být smazána. Na potřebu jsou vázány detaily.", instance)
            Return
        End If
        ExecuteCommand("DELETE FROM KSSPOTREBA WHERE ID = {0}", instance.ID)
        SpKSSPotrebySeradit(instance.TEMA)
    End Sub
    Private Sub DeleteKSSPOTREBADETAIL(instance As KSSPOTREBADETAIL)
        If Not instance.CUSTOMIZED Then
            ChyboveHlaseni("{0} nemůže být smazána. Jedná se o výchozí detailní potřebu z číselníku.", instance)
            Return
        End If
        If instance.KSSPOLOZKies.Count > 0 Then
            ChyboveHlaseni("{0} nemůže být smazána. Na potřebu jsou vázány položky KSS.", instance)
            Return
        End If
        ExecuteCommand("DELETE FROM KSSPOTREBADETAIL WHERE ID = {0}", instance.ID)
        SpKSSPotrebyDetailniSeradit(instance.POTREBA)
    End Sub
    Private Sub DeleteMSG_ODBER(instance As MSG_ODBER)
        ExecuteCommand("UPDATE MSG_ODBER SET DELETED = 1 WHERE ID = {0}", instance.ID)
    End Sub
    Private Sub DeleteMSG_UDALOST(instance As MSG_UDALOST)
        ExecuteCommand("UPDATE MSG_UDALOST SET DELETED = 1 WHERE ID = {0}", instance.ID)
    End Sub
    Private Sub DeleteOBEDY(instance As OBEDY)
        instance.RemoveUserDB(GetContext(True))
    End Sub
    Private Sub DeleteODPRAC(instance As ODPRAC)
        If instance.ODPRAC_KLIENTs.Count > 0 Then
            If DotazovaciHlaseni($"{instance} obsahuje naplánované klienty. Opravdu chcete smazat tuto směnu?") <> MsgBoxResult.Yes Then
                Return
            End If
        End If
        Try
            ExecuteCommand("DELETE FROM ODPRAC_KLIENT WHERE ODPRAC = {0}", instance.ID)
            ExecuteCommand("DELETE FROM ODPRAC WHERE ID = {0}", instance.ID)
        Catch Exception As SqlClient.SqlException
            ChyboveHlaseni(Exception.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
        End Try
    End Sub
    Private Sub InsertPECE(instance As PECE)
        SpPrihlasPeciUkonu9(instance.DATUM, instance.UKONY, 30, 30, instance.ID, instance.CENAOBEDA, instance.CENAUKONU, instance.CISOBEDA, instance.PECOVATELKA, instance.POCET, instance.TRASA)
    End Sub
    Private Sub DeleteQR(instance As QR)
        ExecuteCommand("DELETE FROM QR_UKON WHERE QR = {0}", instance.ID)
        ExecuteCommand("DELETE FROM QR WHERE ID = {0}", instance.ID)
    End Sub
    Private Sub DeleteRevize(instance As Revize)
        Try
            ExecuteCommand("DELETE FROM UKONYR WHERE REVIZE = {0}", instance.ID)
            ExecuteCommand("DELETE FROM REVIZE WHERE ID = {0}", instance.ID)
        Catch Exception As SqlClient.SqlException
            ChyboveHlaseni(Exception.Message.Replace("The transaction ended in the trigger. The batch has been aborted.", ""))
        End Try
    End Sub
    Private Sub DeleteROZHODNUTI(instance As ROZHODNUTI)
        SpOdstranRozhodnuti(instance.ID)
    End Sub
    Private Sub DeleteTEST_KLIENT(instance As TEST_KLIENT)
        ExecuteCommand("UPDATE TEST_KLIENT SET DELETED = 1 WHERE ID = {0}", instance.ID)
    End Sub
#End Region

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated()
    End Sub

    Public ReadOnly Property ABOs() As Table(Of ABO)
        Get
            Return Me.GetTable(Of ABO)
        End Get
    End Property

    Public ReadOnly Property AKTUALIZACEs() As Table(Of AKTUALIZACE)
        Get
            Return Me.GetTable(Of AKTUALIZACE)
        End Get
    End Property

    Public ReadOnly Property Autos() As Table(Of Auto)
        Get
            Return Me.GetTable(Of Auto)
        End Get
    End Property

    Public ReadOnly Property CISOBEDAs() As Table(Of CISOBEDA)
        Get
            Return Me.GetTable(Of CISOBEDA)
        End Get
    End Property

    Public ReadOnly Property CIVILISTAs() As Table(Of CIVILISTA)
        Get
            Return Me.GetTable(Of CIVILISTA)
        End Get
    End Property

    Public ReadOnly Property CTECKAs() As Table(Of CTECKA)
        Get
            Return Me.GetTable(Of CTECKA)
        End Get
    End Property

    Public ReadOnly Property CTECKADATAs() As Table(Of CTECKADATA)
        Get
            Return Me.GetTable(Of CTECKADATA)
        End Get
    End Property

    Public ReadOnly Property CTECKALOGs() As Table(Of CTECKALOG)
        Get
            Return Me.GetTable(Of CTECKALOG)
        End Get
    End Property

    Public ReadOnly Property CTECKAPAROVANIs() As Table(Of CTECKAPAROVANI)
        Get
            Return Me.GetTable(Of CTECKAPAROVANI)
        End Get
    End Property

    Public ReadOnly Property CTECKAZPRACOVANIs() As Table(Of CTECKAZPRACOVANI)
        Get
            Return Me.GetTable(Of CTECKAZPRACOVANI)
        End Get
    End Property

    Public ReadOnly Property DATUMies() As Table(Of DATUMY)
        Get
            Return Me.GetTable(Of DATUMY)
        End Get
    End Property

    Public ReadOnly Property DETIs() As Table(Of DETI)
        Get
            Return Me.GetTable(Of DETI)
        End Get
    End Property

    Public ReadOnly Property DIETAs() As Table(Of DIETA)
        Get
            Return Me.GetTable(Of DIETA)
        End Get
    End Property

    Public ReadOnly Property DOKLADs() As Table(Of DOKLAD)
        Get
            Return Me.GetTable(Of DOKLAD)
        End Get
    End Property

    Public ReadOnly Property DOKUMENTYKLIENTs() As Table(Of DOKUMENTYKLIENT)
        Get
            Return Me.GetTable(Of DOKUMENTYKLIENT)
        End Get
    End Property

    Public ReadOnly Property DOKUMENTYKNIHADPS() As Table(Of DOKUMENTYKNIHADP)
        Get
            Return Me.GetTable(Of DOKUMENTYKNIHADP)
        End Get
    End Property

    Public ReadOnly Property DOKUMENTYKONTROLAs() As Table(Of DOKUMENTYKONTROLA)
        Get
            Return Me.GetTable(Of DOKUMENTYKONTROLA)
        End Get
    End Property

    Public ReadOnly Property DOKUMENTYPRACOVNIKs() As Table(Of DOKUMENTYPRACOVNIK)
        Get
            Return Me.GetTable(Of DOKUMENTYPRACOVNIK)
        End Get
    End Property

    Public ReadOnly Property DOKUMENTYUDALOSTs() As Table(Of DOKUMENTYUDALOST)
        Get
            Return Me.GetTable(Of DOKUMENTYUDALOST)
        End Get
    End Property

    Public ReadOnly Property DONATORs() As Table(Of DONATOR)
        Get
            Return Me.GetTable(Of DONATOR)
        End Get
    End Property

    Public ReadOnly Property DONORs() As Table(Of DONOR)
        Get
            Return Me.GetTable(Of DONOR)
        End Get
    End Property

    Public ReadOnly Property DRUHpokladnies() As Table(Of DRUHpokladny)
        Get
            Return Me.GetTable(Of DRUHpokladny)
        End Get
    End Property

    Public ReadOnly Property DUCHODs() As Table(Of DUCHOD)
        Get
            Return Me.GetTable(Of DUCHOD)
        End Get
    End Property

    Public ReadOnly Property FAKDETAILs() As Table(Of FAKDETAIL)
        Get
            Return Me.GetTable(Of FAKDETAIL)
        End Get
    End Property

    Public ReadOnly Property FAKTURAs() As Table(Of FAKTURA)
        Get
            Return Me.GetTable(Of FAKTURA)
        End Get
    End Property

    Public ReadOnly Property FINPOMERies() As Table(Of FINPOMERY)
        Get
            Return Me.GetTable(Of FINPOMERY)
        End Get
    End Property

    Public ReadOnly Property FUNKCEs() As Table(Of FUNKCE)
        Get
            Return Me.GetTable(Of FUNKCE)
        End Get
    End Property

    Public ReadOnly Property GDPRs() As Table(Of GDPR)
        Get
            Return Me.GetTable(Of GDPR)
        End Get
    End Property

    Public ReadOnly Property JMENAs() As Table(Of JMENA)
        Get
            Return Me.GetTable(Of JMENA)
        End Get
    End Property

    Public ReadOnly Property KARIERAs() As Table(Of KARIERA)
        Get
            Return Me.GetTable(Of KARIERA)
        End Get
    End Property

    Public ReadOnly Property KLICs() As Table(Of KLIC)
        Get
            Return Me.GetTable(Of KLIC)
        End Get
    End Property

    Public ReadOnly Property KLIENTs() As Table(Of KLIENT)
        Get
            Return Me.GetTable(Of KLIENT)
        End Get
    End Property

    Public ReadOnly Property KNIHADPS() As Table(Of KNIHADP)
        Get
            Return Me.GetTable(Of KNIHADP)
        End Get
    End Property

    Public ReadOnly Property KOMPENZACNI_POMUCKies() As Table(Of KOMPENZACNI_POMUCKY)
        Get
            Return Me.GetTable(Of KOMPENZACNI_POMUCKY)
        End Get
    End Property

    Public ReadOnly Property KONFIGURACEs() As Table(Of KONFIGURACE)
        Get
            Return Me.GetTable(Of KONFIGURACE)
        End Get
    End Property

    Public ReadOnly Property KONTAKTs() As Table(Of KONTAKT)
        Get
            Return Me.GetTable(Of KONTAKT)
        End Get
    End Property

    Public ReadOnly Property KONTROLAs() As Table(Of KONTROLA)
        Get
            Return Me.GetTable(Of KONTROLA)
        End Get
    End Property

    Public ReadOnly Property KONTROLA_ODBERs() As Table(Of KONTROLA_ODBER)
        Get
            Return Me.GetTable(Of KONTROLA_ODBER)
        End Get
    End Property

    Public ReadOnly Property KONTROLA_ZAMEKs() As Table(Of KONTROLA_ZAMEK)
        Get
            Return Me.GetTable(Of KONTROLA_ZAMEK)
        End Get
    End Property

    Public ReadOnly Property KONTROLATEXTs() As Table(Of KONTROLATEXT)
        Get
            Return Me.GetTable(Of KONTROLATEXT)
        End Get
    End Property

    Public ReadOnly Property KRAJEs() As Table(Of KRAJE)
        Get
            Return Me.GetTable(Of KRAJE)
        End Get
    End Property

    Public ReadOnly Property KSSes() As Table(Of KSS)
        Get
            Return Me.GetTable(Of KSS)
        End Get
    End Property

    Public ReadOnly Property KSSOBLASTs() As Table(Of KSSOBLAST)
        Get
            Return Me.GetTable(Of KSSOBLAST)
        End Get
    End Property

    Public ReadOnly Property KSSPOLOZKies() As Table(Of KSSPOLOZKY)
        Get
            Return Me.GetTable(Of KSSPOLOZKY)
        End Get
    End Property

    Public ReadOnly Property KSSPOLOZKYPOMUCKies() As Table(Of KSSPOLOZKYPOMUCKY)
        Get
            Return Me.GetTable(Of KSSPOLOZKYPOMUCKY)
        End Get
    End Property

    Public ReadOnly Property KSSPOMUCKAs() As Table(Of KSSPOMUCKA)
        Get
            Return Me.GetTable(Of KSSPOMUCKA)
        End Get
    End Property

    Public ReadOnly Property KSSPOTREBAs() As Table(Of KSSPOTREBA)
        Get
            Return Me.GetTable(Of KSSPOTREBA)
        End Get
    End Property

    Public ReadOnly Property KSSPOTREBADETAILs() As Table(Of KSSPOTREBADETAIL)
        Get
            Return Me.GetTable(Of KSSPOTREBADETAIL)
        End Get
    End Property

    Public ReadOnly Property KSSRIZIKOs() As Table(Of KSSRIZIKO)
        Get
            Return Me.GetTable(Of KSSRIZIKO)
        End Get
    End Property

    Public ReadOnly Property KSSTEMAs() As Table(Of KSSTEMA)
        Get
            Return Me.GetTable(Of KSSTEMA)
        End Get
    End Property

    Public ReadOnly Property KSSZPUSOBPODPORies() As Table(Of KSSZPUSOBPODPORY)
        Get
            Return Me.GetTable(Of KSSZPUSOBPODPORY)
        End Get
    End Property

    Public ReadOnly Property LEKARs() As Table(Of LEKAR)
        Get
            Return Me.GetTable(Of LEKAR)
        End Get
    End Property

    Public ReadOnly Property LOCKs() As Table(Of LOCK)
        Get
            Return Me.GetTable(Of LOCK)
        End Get
    End Property

    Public ReadOnly Property LOCK_HISTORies() As Table(Of LOCK_HISTORY)
        Get
            Return Me.GetTable(Of LOCK_HISTORY)
        End Get
    End Property

    Public ReadOnly Property LOCK_KLIENTs() As Table(Of LOCK_KLIENT)
        Get
            Return Me.GetTable(Of LOCK_KLIENT)
        End Get
    End Property

    Public ReadOnly Property LOCK_KLIENT_HISTORies() As Table(Of LOCK_KLIENT_HISTORY)
        Get
            Return Me.GetTable(Of LOCK_KLIENT_HISTORY)
        End Get
    End Property

    Public ReadOnly Property LOG_LOGINs() As Table(Of LOG_LOGIN)
        Get
            Return Me.GetTable(Of LOG_LOGIN)
        End Get
    End Property

    Public ReadOnly Property LOG_PRINTs() As Table(Of LOG_PRINT)
        Get
            Return Me.GetTable(Of LOG_PRINT)
        End Get
    End Property

    Public ReadOnly Property LOG_ZAZNAMs() As Table(Of LOG_ZAZNAM)
        Get
            Return Me.GetTable(Of LOG_ZAZNAM)
        End Get
    End Property

    Public ReadOnly Property MSG_INVOLVEs() As Table(Of MSG_INVOLVE)
        Get
            Return Me.GetTable(Of MSG_INVOLVE)
        End Get
    End Property

    Public ReadOnly Property MSG_ODBERs() As Table(Of MSG_ODBER)
        Get
            Return Me.GetTable(Of MSG_ODBER)
        End Get
    End Property

    Public ReadOnly Property MSG_UDALOSTs() As Table(Of MSG_UDALOST)
        Get
            Return Me.GetTable(Of MSG_UDALOST)
        End Get
    End Property

    Public ReadOnly Property NASTAVENIs() As Table(Of NASTAVENI)
        Get
            Return Me.GetTable(Of NASTAVENI)
        End Get
    End Property

    Public ReadOnly Property NEODPRACs() As Table(Of NEODPRAC)
        Get
            Return Me.GetTable(Of NEODPRAC)
        End Get
    End Property

    Public ReadOnly Property OBEDies() As Table(Of OBEDY)
        Get
            Return Me.GetTable(Of OBEDY)
        End Get
    End Property

    Public ReadOnly Property OBEDYCs() As Table(Of OBEDYC)
        Get
            Return Me.GetTable(Of OBEDYC)
        End Get
    End Property

    Public ReadOnly Property OBEDYPs() As Table(Of OBEDYP)
        Get
            Return Me.GetTable(Of OBEDYP)
        End Get
    End Property

    Public ReadOnly Property ODPRACs() As Table(Of ODPRAC)
        Get
            Return Me.GetTable(Of ODPRAC)
        End Get
    End Property

    Public ReadOnly Property ODPRAC_KLIENTs() As Table(Of ODPRAC_KLIENT)
        Get
            Return Me.GetTable(Of ODPRAC_KLIENT)
        End Get
    End Property

    Public ReadOnly Property ODPRAC_ZAMEKs() As Table(Of ODPRAC_ZAMEK)
        Get
            Return Me.GetTable(Of ODPRAC_ZAMEK)
        End Get
    End Property

    Public ReadOnly Property ODUVODNENIs() As Table(Of ODUVODNENI)
        Get
            Return Me.GetTable(Of ODUVODNENI)
        End Get
    End Property

    Public ReadOnly Property OKPs() As Table(Of ZENTETRO)
        Get
            Return Me.GetTable(Of ZENTETRO)
        End Get
    End Property

    Public ReadOnly Property OKPCILOVAs() As Table(Of OKPCILOVA)
        Get
            Return Me.GetTable(Of OKPCILOVA)
        End Get
    End Property

    Public ReadOnly Property OKPFAKULTATIVNIs() As Table(Of OKPFAKULTATIVNI)
        Get
            Return Me.GetTable(Of OKPFAKULTATIVNI)
        End Get
    End Property

    Public ReadOnly Property OKPFAKULTATIVNISLUZBies() As Table(Of OKPFAKULTATIVNISLUZBY)
        Get
            Return Me.GetTable(Of OKPFAKULTATIVNISLUZBY)
        End Get
    End Property

    Public ReadOnly Property OKPSLUZBies() As Table(Of OKPSLUZBY)
        Get
            Return Me.GetTable(Of OKPSLUZBY)
        End Get
    End Property

    Public ReadOnly Property OKRSEKs() As Table(Of OKRSEK)
        Get
            Return Me.GetTable(Of OKRSEK)
        End Get
    End Property

    Public ReadOnly Property OSOBNICILEs() As Table(Of OSOBNICILE)
        Get
            Return Me.GetTable(Of OSOBNICILE)
        End Get
    End Property

    Public ReadOnly Property Palivos() As Table(Of Palivo)
        Get
            Return Me.GetTable(Of Palivo)
        End Get
    End Property

    Public ReadOnly Property PARAGRAFs() As Table(Of PARAGRAF)
        Get
            Return Me.GetTable(Of PARAGRAF)
        End Get
    End Property

    Public ReadOnly Property PECEs() As Table(Of PECE)
        Get
            Return Me.GetTable(Of PECE)
        End Get
    End Property

    Public ReadOnly Property PLACENIs() As Table(Of PLACENI)
        Get
            Return Me.GetTable(Of PLACENI)
        End Get
    End Property

    Public ReadOnly Property PLANPRACEs() As Table(Of PLANPRACE)
        Get
            Return Me.GetTable(Of PLANPRACE)
        End Get
    End Property

    Public ReadOnly Property PLATies() As Table(Of PLATY)
        Get
            Return Me.GetTable(Of PLATY)
        End Get
    End Property

    Public ReadOnly Property POHYBs() As Table(Of POHYB)
        Get
            Return Me.GetTable(Of POHYB)
        End Get
    End Property

    Public ReadOnly Property POHYB_s() As Table(Of POHYB_)
        Get
            Return Me.GetTable(Of POHYB_)
        End Get
    End Property

    Public ReadOnly Property POHYBLIVOSTs() As Table(Of POHYBLIVOST)
        Get
            Return Me.GetTable(Of POHYBLIVOST)
        End Get
    End Property

    Public ReadOnly Property POKLADNAs() As Table(Of POKLADNA)
        Get
            Return Me.GetTable(Of POKLADNA)
        End Get
    End Property

    Public ReadOnly Property PRACOVISTEs() As Table(Of PRACOVISTE)
        Get
            Return Me.GetTable(Of PRACOVISTE)
        End Get
    End Property

    Public ReadOnly Property PRACOVNI_POZICEs() As Table(Of PRACOVNI_POZICE)
        Get
            Return Me.GetTable(Of PRACOVNI_POZICE)
        End Get
    End Property

    Public ReadOnly Property PRACOVNIKs() As Table(Of PRACOVNIK)
        Get
            Return Me.GetTable(Of PRACOVNIK)
        End Get
    End Property

    Public ReadOnly Property PRIBUZNies() As Table(Of PRIBUZNY)
        Get
            Return Me.GetTable(Of PRIBUZNY)
        End Get
    End Property

    Public ReadOnly Property PSCs() As Table(Of PSC)
        Get
            Return Me.GetTable(Of PSC)
        End Get
    End Property

    Public ReadOnly Property PUSOBNOSTs() As Table(Of PUSOBNOST)
        Get
            Return Me.GetTable(Of PUSOBNOST)
        End Get
    End Property

    Public ReadOnly Property QRs() As Table(Of QR)
        Get
            Return Me.GetTable(Of QR)
        End Get
    End Property

    Public ReadOnly Property QR_UKONs() As Table(Of QR_UKON)
        Get
            Return Me.GetTable(Of QR_UKON)
        End Get
    End Property

    Public ReadOnly Property RADAs() As Table(Of RADA)
        Get
            Return Me.GetTable(Of RADA)
        End Get
    End Property

    Public ReadOnly Property Revizes() As Table(Of Revize)
        Get
            Return Me.GetTable(Of Revize)
        End Get
    End Property

    Public ReadOnly Property REVIZE_ZAMEKs() As Table(Of REVIZE_ZAMEK)
        Get
            Return Me.GetTable(Of REVIZE_ZAMEK)
        End Get
    End Property

    Public ReadOnly Property ROZHODNUTIs() As Table(Of ROZHODNUTI)
        Get
            Return Me.GetTable(Of ROZHODNUTI)
        End Get
    End Property

    Public ReadOnly Property RSABLONAs() As Table(Of RSABLONA)
        Get
            Return Me.GetTable(Of RSABLONA)
        End Get
    End Property

    Public ReadOnly Property S3s() As Table(Of S3)
        Get
            Return Me.GetTable(Of S3)
        End Get
    End Property

    Public ReadOnly Property SETRENIs() As Table(Of SETRENI)
        Get
            Return Me.GetTable(Of SETRENI)
        End Get
    End Property

    Public ReadOnly Property SKLADies() As Table(Of SKLADY)
        Get
            Return Me.GetTable(Of SKLADY)
        End Get
    End Property

    Public ReadOnly Property SKOLAs() As Table(Of SKOLA)
        Get
            Return Me.GetTable(Of SKOLA)
        End Get
    End Property

    Public ReadOnly Property SKOLENIs() As Table(Of SKOLENI)
        Get
            Return Me.GetTable(Of SKOLENI)
        End Get
    End Property

    Public ReadOnly Property Skupinaukonus() As Table(Of Skupinaukonu)
        Get
            Return Me.GetTable(Of Skupinaukonu)
        End Get
    End Property

    Public ReadOnly Property STAT_UKONies() As Table(Of STAT_UKONY)
        Get
            Return Me.GetTable(Of STAT_UKONY)
        End Get
    End Property

    Public ReadOnly Property STIZNOSTs() As Table(Of STIZNOST)
        Get
            Return Me.GetTable(Of STIZNOST)
        End Get
    End Property

    Public ReadOnly Property SVATKies() As Table(Of SVATKY)
        Get
            Return Me.GetTable(Of SVATKY)
        End Get
    End Property

    Public ReadOnly Property TANKOVANIs() As Table(Of TANKOVANI)
        Get
            Return Me.GetTable(Of TANKOVANI)
        End Get
    End Property

    Public ReadOnly Property TEST_CINNOSTs() As Table(Of TEST_CINNOST)
        Get
            Return Me.GetTable(Of TEST_CINNOST)
        End Get
    End Property

    Public ReadOnly Property TEST_HODNOCENIs() As Table(Of TEST_HODNOCENI)
        Get
            Return Me.GetTable(Of TEST_HODNOCENI)
        End Get
    End Property

    Public ReadOnly Property TEST_KLIENTs() As Table(Of TEST_KLIENT)
        Get
            Return Me.GetTable(Of TEST_KLIENT)
        End Get
    End Property

    Public ReadOnly Property TRASies() As Table(Of TRASY)
        Get
            Return Me.GetTable(Of TRASY)
        End Get
    End Property

    Public ReadOnly Property TYPBYTUs() As Table(Of TYPBYTU)
        Get
            Return Me.GetTable(Of TYPBYTU)
        End Get
    End Property

    Public ReadOnly Property TYPKLIENTAs() As Table(Of TYPKLIENTA)
        Get
            Return Me.GetTable(Of TYPKLIENTA)
        End Get
    End Property

    Public ReadOnly Property TYPKONTAKTUs() As Table(Of TYPKONTAKTU)
        Get
            Return Me.GetTable(Of TYPKONTAKTU)
        End Get
    End Property

    Public ReadOnly Property TYPPECEs() As Table(Of TYPPECE)
        Get
            Return Me.GetTable(Of TYPPECE)
        End Get
    End Property

    Public ReadOnly Property TYPYZAMKUs() As Table(Of TYPYZAMKU)
        Get
            Return Me.GetTable(Of TYPYZAMKU)
        End Get
    End Property

    Public ReadOnly Property UKONs() As Table(Of UKON)
        Get
            Return Me.GetTable(Of UKON)
        End Get
    End Property

    Public ReadOnly Property UKON_KATEGORIEs() As Table(Of UKON_KATEGORIE)
        Get
            Return Me.GetTable(Of UKON_KATEGORIE)
        End Get
    End Property

    Public ReadOnly Property UKONCENIs() As Table(Of UKONCENI)
        Get
            Return Me.GetTable(Of UKONCENI)
        End Get
    End Property

    Public ReadOnly Property UKONDOKATEGORIEs() As Table(Of UKONDOKATEGORIE)
        Get
            Return Me.GetTable(Of UKONDOKATEGORIE)
        End Get
    End Property

    Public ReadOnly Property UKONHs() As Table(Of UKONH)
        Get
            Return Me.GetTable(Of UKONH)
        End Get
    End Property

    Public ReadOnly Property UKONies() As Table(Of UKONY)
        Get
            Return Me.GetTable(Of UKONY)
        End Get
    End Property

    Public ReadOnly Property UKONYRs() As Table(Of UKONYR)
        Get
            Return Me.GetTable(Of UKONYR)
        End Get
    End Property

    Public ReadOnly Property UZIVATEL_COMBOs() As Table(Of UZIVATEL_COMBO)
        Get
            Return Me.GetTable(Of UZIVATEL_COMBO)
        End Get
    End Property

    Public ReadOnly Property UZIVATEL_GRIDies() As Table(Of UZIVATEL_GRIDY)
        Get
            Return Me.GetTable(Of UZIVATEL_GRIDY)
        End Get
    End Property

    Public ReadOnly Property UZIVATEL_POPUPs() As Table(Of UZIVATEL_POPUP)
        Get
            Return Me.GetTable(Of UZIVATEL_POPUP)
        End Get
    End Property

    Public ReadOnly Property UZIVATEL_REPORTs() As Table(Of UZIVATEL_REPORT)
        Get
            Return Me.GetTable(Of UZIVATEL_REPORT)
        End Get
    End Property

    Public ReadOnly Property V_DATEs() As Table(Of V_DATE)
        Get
            Return Me.GetTable(Of V_DATE)
        End Get
    End Property

    Public ReadOnly Property VELBYTUs() As Table(Of VELBYTU)
        Get
            Return Me.GetTable(Of VELBYTU)
        End Get
    End Property

    Public ReadOnly Property VersionTrackings() As Table(Of VersionTracking)
        Get
            Return Me.GetTable(Of VersionTracking)
        End Get
    End Property

    Public ReadOnly Property VersionTracking4s() As Table(Of VersionTracking4)
        Get
            Return Me.GetTable(Of VersionTracking4)
        End Get
    End Property

    Public ReadOnly Property VwAktualniUkonies() As Table(Of VwAktualniUkony)
        Get
            Return Me.GetTable(Of VwAktualniUkony)
        End Get
    End Property

    Public ReadOnly Property VwAktualniUkonyFulltexts() As Table(Of VwAktualniUkonyFulltext)
        Get
            Return Me.GetTable(Of VwAktualniUkonyFulltext)
        End Get
    End Property

    Public ReadOnly Property VwAktualniUkonySeStravous() As Table(Of VwAktualniUkonySeStravou)
        Get
            Return Me.GetTable(Of VwAktualniUkonySeStravou)
        End Get
    End Property

    Public ReadOnly Property VwIntervals() As Table(Of VwInterval)
        Get
            Return Me.GetTable(Of VwInterval)
        End Get
    End Property

    Public ReadOnly Property VwIntervalAktivnis() As Table(Of VwIntervalAktivni)
        Get
            Return Me.GetTable(Of VwIntervalAktivni)
        End Get
    End Property

    Public ReadOnly Property VwKlientSkupina1s() As Table(Of VwKlientSkupina1)
        Get
            Return Me.GetTable(Of VwKlientSkupina1)
        End Get
    End Property

    Public ReadOnly Property VwKlientSkupina2s() As Table(Of VwKlientSkupina2)
        Get
            Return Me.GetTable(Of VwKlientSkupina2)
        End Get
    End Property

    Public ReadOnly Property VwKontrolaOdberies() As Table(Of VwKontrolaOdbery)
        Get
            Return Me.GetTable(Of VwKontrolaOdbery)
        End Get
    End Property

    Public ReadOnly Property VwKontrolySkupina1s() As Table(Of VwKontrolySkupina1)
        Get
            Return Me.GetTable(Of VwKontrolySkupina1)
        End Get
    End Property

    Public ReadOnly Property VwKontrolySkupina2s() As Table(Of VwKontrolySkupina2)
        Get
            Return Me.GetTable(Of VwKontrolySkupina2)
        End Get
    End Property

    Public ReadOnly Property VwMsgOdberies() As Table(Of VwMsgOdbery)
        Get
            Return Me.GetTable(Of VwMsgOdbery)
        End Get
    End Property

    Public ReadOnly Property VwMsgUdalostis() As Table(Of VwMsgUdalosti)
        Get
            Return Me.GetTable(Of VwMsgUdalosti)
        End Get
    End Property
End Class
