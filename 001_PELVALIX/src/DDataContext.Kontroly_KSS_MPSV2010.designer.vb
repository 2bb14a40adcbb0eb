Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection


Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
    
    <[Function](Name:="dbo.spKartaSetreni")>  _
    Public Function SpKartaSetreni(<Parameter(Name:="ID", DbType:="Int")> ByVal iD As System.Nullable(Of Integer)) As ISingleResult(Of SpKartaSetreniResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), iD).ReturnValue,ISingleResult(Of SpKartaSetreniResult))
    End Function
    
    <[Function](Name:="dbo.spKartaZbozi")>  _
    Public Function SpKartaZbozi(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Zbozi", DbType:="Int")> ByVal zbozi As System.Nullable(Of Integer), <Parameter(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As ISingleResult(Of SpKartaZboziResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zbozi, klient).ReturnValue,ISingleResult(Of SpKartaZboziResult))
    End Function
    
    <[Function](Name:="dbo.spKlientAktualniSmlouva")>  _
    Public Function SpKlientAktualniSmlouva(<Parameter(DbType:="Int")> ByVal klientID As System.Nullable(Of Integer)) As ISingleResult(Of SpKlientAktualniSmlouvaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID).ReturnValue,ISingleResult(Of SpKlientAktualniSmlouvaResult))
    End Function
    
    <[Function](Name:="dbo.spKlientUkony")>  _
    Public Function SpKlientUkony(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpKlientUkonyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, datumOd, datumDo).ReturnValue,ISingleResult(Of SpKlientUkonyResult))
    End Function
    
    <[Function](Name:="dbo.spKombinaceUkonu")>  _
    Public Function SpKombinaceUkonu(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SeznamID", DbType:="VarChar(MAX)")> ByVal seznamID As String) As ISingleResult(Of SpKombinaceUkonuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, seznamID).ReturnValue,ISingleResult(Of SpKombinaceUkonuResult))
    End Function
    
    <[Function](Name:="dbo.spKontakt")>  _
    Public Function SpKontakt(<Parameter(Name:="KLIENTID", DbType:="Int")> ByVal kLIENTID As System.Nullable(Of Integer)) As ISingleResult(Of SpKontaktResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), kLIENTID).ReturnValue,ISingleResult(Of SpKontaktResult))
    End Function
    
    <[Function](Name:="dbo.spKontrolaDulezitostTextInsertTrigger")>  _
    Public Function SpKontrolaDulezitostTextInsertTrigger(<Parameter(DbType:="Int")> ByVal id As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(50)")> ByVal find As String, <Parameter(DbType:="Int")> ByVal dulezitost As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id, find, dulezitost).ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spKontrolaKategorii2009")>  _
    Public Function SpKontrolaKategorii2009() As ISingleResult(Of SpKontrolaKategorii2009Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaKategorii2009Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2009")>  _
    Public Function SpKontrolaOSCIS2009() As ISingleResult(Of SpKontrolaOSCIS2009Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2009Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2010")>  _
    Public Function SpKontrolaOSCIS2010() As ISingleResult(Of SpKontrolaOSCIS2010Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2010Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2011")>  _
    Public Function SpKontrolaOSCIS2011() As ISingleResult(Of SpKontrolaOSCIS2011Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2011Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2012")>  _
    Public Function SpKontrolaOSCIS2012() As ISingleResult(Of SpKontrolaOSCIS2012Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2012Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2013")>  _
    Public Function SpKontrolaOSCIS2013() As ISingleResult(Of SpKontrolaOSCIS2013Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2013Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2014")>  _
    Public Function SpKontrolaOSCIS2014() As ISingleResult(Of SpKontrolaOSCIS2014Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2014Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2015")>  _
    Public Function SpKontrolaOSCIS2015() As ISingleResult(Of SpKontrolaOSCIS2015Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2015Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaOSCIS2016")>  _
    Public Function SpKontrolaOSCIS2016(<Parameter(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpKontrolaOSCIS2016Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok).ReturnValue,ISingleResult(Of SpKontrolaOSCIS2016Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2009")>  _
    Public Function SpKontrolaPohlavi2009() As ISingleResult(Of SpKontrolaPohlavi2009Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2009Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2010")>  _
    Public Function SpKontrolaPohlavi2010() As ISingleResult(Of SpKontrolaPohlavi2010Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2010Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2011")>  _
    Public Function SpKontrolaPohlavi2011() As ISingleResult(Of SpKontrolaPohlavi2011Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2011Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2012")>  _
    Public Function SpKontrolaPohlavi2012() As ISingleResult(Of SpKontrolaPohlavi2012Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2012Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2013")>  _
    Public Function SpKontrolaPohlavi2013() As ISingleResult(Of SpKontrolaPohlavi2013Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2013Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2014")>  _
    Public Function SpKontrolaPohlavi2014() As ISingleResult(Of SpKontrolaPohlavi2014Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2014Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2015")>  _
    Public Function SpKontrolaPohlavi2015() As ISingleResult(Of SpKontrolaPohlavi2015Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2015Result))
    End Function
    
    <[Function](Name:="dbo.spKontrolaPohlavi2016")>  _
    Public Function SpKontrolaPohlavi2016(<Parameter(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpKontrolaPohlavi2016Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok).ReturnValue,ISingleResult(Of SpKontrolaPohlavi2016Result))
    End Function
    
    <[Function](Name:="dbo.spKrajePusobnost")>  _
    Public Function SpKrajePusobnost() As ISingleResult(Of SpKrajePusobnostResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKrajePusobnostResult))
    End Function
    
    <[Function](Name:="dbo.spKSSCisPomucky")>  _
    Public Function SpKSSCisPomucky() As ISingleResult(Of SpKSSCisPomuckyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKSSCisPomuckyResult))
    End Function
    
    <[Function](Name:="dbo.spKSSCisRizika")>  _
    Public Function SpKSSCisRizika() As ISingleResult(Of SpKSSCisRizikaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKSSCisRizikaResult))
    End Function
    
    <[Function](Name:="dbo.spKSSCisZpusobyPodpory")>  _
    Public Function SpKSSCisZpusobyPodpory() As ISingleResult(Of SpKSSCisZpusobyPodporyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpKSSCisZpusobyPodporyResult))
    End Function
    
    <[Function](Name:="dbo.spKSSOblasti")>  _
    Public Function SpKSSOblasti(<Parameter(DbType:="Int")> ByVal zentetroSluzba As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal kss As System.Nullable(Of Integer)) As ISingleResult(Of SpKSSOblastiResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), zentetroSluzba, kss).ReturnValue,ISingleResult(Of SpKSSOblastiResult))
    End Function
    
    <[Function](Name:="dbo.spKSSPivotExcel")>  _
    Public Function SpKSSPivotExcel(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpKSSPivotExcelResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpKSSPivotExcelResult))
    End Function
    
    <[Function](Name:="dbo.spKSSPotrebaDetailNovePoradi")>  _
    Public Function SpKSSPotrebaDetailNovePoradi(<Parameter(DbType:="Int")> ByVal detail As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posun As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), detail, posun).ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spKSSPotrebaDetaily")>  _
    Public Function SpKSSPotrebaDetaily(<Parameter(DbType:="Int")> ByVal potreba As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal kss As System.Nullable(Of Integer)) As ISingleResult(Of SpKSSPotrebaDetailyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), potreba, kss).ReturnValue,ISingleResult(Of SpKSSPotrebaDetailyResult))
    End Function
    
    <[Function](Name:="dbo.spKSSPotrebaDetailyCustomized")>  _
    Public Function SpKSSPotrebaDetailyCustomized(<Parameter(DbType:="Int")> ByVal potreba As System.Nullable(Of Integer)) As ISingleResult(Of SpKSSPotrebaDetailyCustomizedResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), potreba).ReturnValue,ISingleResult(Of SpKSSPotrebaDetailyCustomizedResult))
    End Function
    
    <[Function](Name:="dbo.spKSSPotrebaNovePoradi")>  _
    Public Function SpKSSPotrebaNovePoradi(<Parameter(DbType:="Int")> ByVal potreba As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posun As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), potreba, posun).ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spKSSPotrebyDetailniSeradit")>  _
    Public Function SpKSSPotrebyDetailniSeradit(<Parameter(DbType:="Int")> ByVal potreba As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), potreba).ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spKSSPotrebySeradit")>  _
    Public Function SpKSSPotrebySeradit(<Parameter(DbType:="Int")> ByVal tema As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), tema).ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spKSSRizikaPopisIPP")>  _
    Public Function SpKSSRizikaPopisIPP(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal ukon As System.Nullable(Of Integer)) As ISingleResult(Of SpKSSRizikaPopisIPPResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, ukon).ReturnValue,ISingleResult(Of SpKSSRizikaPopisIPPResult))
    End Function
    
    <[Function](Name:="dbo.spLidiPodleDonatoru")>  _
    Public Function SpLidiPodleDonatoru(<Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpLidiPodleDonatoruResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumDo).ReturnValue,ISingleResult(Of SpLidiPodleDonatoruResult))
    End Function
    
    <[Function](Name:="dbo.spLidiPodleOkrsku")>  _
    Public Function SpLidiPodleOkrsku(<Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpLidiPodleOkrskuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumDo).ReturnValue,ISingleResult(Of SpLidiPodleOkrskuResult))
    End Function
    
    <[Function](Name:="dbo.spLoadDokumentKlient")>  _
    Public Function SpLoadDokumentKlient(<Parameter(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer)) As ISingleResult(Of SpLoadDokumentKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght).ReturnValue,ISingleResult(Of SpLoadDokumentKlientResult))
    End Function
    
    <[Function](Name:="dbo.spLoadDokumentKnihaDPS")>  _
    Public Function SpLoadDokumentKnihaDPS(<Parameter(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer)) As ISingleResult(Of SpLoadDokumentKnihaDPSResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght).ReturnValue,ISingleResult(Of SpLoadDokumentKnihaDPSResult))
    End Function
    
    <[Function](Name:="dbo.spLoadDokumentKontrola")>  _
    Public Function SpLoadDokumentKontrola(<Parameter(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer)) As ISingleResult(Of SpLoadDokumentKontrolaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght).ReturnValue,ISingleResult(Of SpLoadDokumentKontrolaResult))
    End Function
    
    <[Function](Name:="dbo.spLoadDokumentPracovnik")>  _
    Public Function SpLoadDokumentPracovnik(<Parameter(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer)) As ISingleResult(Of SpLoadDokumentPracovnikResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght).ReturnValue,ISingleResult(Of SpLoadDokumentPracovnikResult))
    End Function
    
    <[Function](Name:="dbo.spLoadDokumentUdalost")>  _
    Public Function SpLoadDokumentUdalost(<Parameter(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer)) As ISingleResult(Of SpLoadDokumentUdalostResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght).ReturnValue,ISingleResult(Of SpLoadDokumentUdalostResult))
    End Function
    
    <[Function](Name:="dbo.spLogPrintTop")>  _
    Public Function SpLogPrintTop(<Parameter(DbType:="NVarChar(128)")> ByVal username As String, <Parameter(DbType:="VarChar(MAX)")> ByVal reporty As String) As ISingleResult(Of SpLogPrintTopResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), username, reporty).ReturnValue,ISingleResult(Of SpLogPrintTopResult))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010")>  _
    Public Function SpMPSV2010() As ISingleResult(Of SpMPSV2010Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010Result))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010CDS")>  _
    Public Function SpMPSV2010CDS() As ISingleResult(Of SpMPSV2010CDSResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010CDSResult))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010DS")>  _
    Public Function SpMPSV2010DS() As ISingleResult(Of SpMPSV2010DSResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010DSResult))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010FakVazane")>  _
    Public Function SpMPSV2010FakVazane() As ISingleResult(Of SpMPSV2010FakVazaneResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010FakVazaneResult))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010FakVolne")>  _
    Public Function SpMPSV2010FakVolne() As ISingleResult(Of SpMPSV2010FakVolneResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010FakVolneResult))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010OA")>  _
    Public Function SpMPSV2010OA() As ISingleResult(Of SpMPSV2010OAResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010OAResult))
    End Function
    
    <[Function](Name:="dbo.spMPSV2010ODL")>  _
    Public Function SpMPSV2010ODL() As ISingleResult(Of SpMPSV2010ODLResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpMPSV2010ODLResult))
    End Function
    
End Class
