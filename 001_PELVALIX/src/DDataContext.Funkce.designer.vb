Option Strict Off
Option Explicit On

#Region "Imports statements"

Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection
Imports System.Linq
Imports System.Linq.Expressions
Imports System.ComponentModel
Imports System

#End Region

Partial Public Class DDataContext
Inherits System.Data.Linq.DataContext

Public ReadOnly Property VwMsgUdalostiSkupina1s() As System.Data.Linq.Table(Of VwMsgUdalostiSkupina1)
Get
Return Me.GetTable(Of VwMsgUdalostiSkupina1)()
End Get
End Property

Public ReadOnly Property VwMsgUdalostiSkupina2s() As System.Data.Linq.Table(Of VwMsgUdalostiSkupina2)
Get
Return Me.GetTable(Of VwMsgUdalostiSkupina2)()
End Get
End Property

Public ReadOnly Property VwNeodpracPoDneches() As System.Data.Linq.Table(Of VwNeodpracPoDnech)
Get
Return Me.GetTable(Of VwNeodpracPoDnech)()
End Get
End Property

Public ReadOnly Property VwOdhadies() As System.Data.Linq.Table(Of VwOdhady)
Get
Return Me.GetTable(Of VwOdhady)()
End Get
End Property

Public ReadOnly Property VwOdpracNeodpracCastecnas() As System.Data.Linq.Table(Of VwOdpracNeodpracCastecna)
Get
Return Me.GetTable(Of VwOdpracNeodpracCastecna)()
End Get
End Property

Public ReadOnly Property VwOdpracNeodpracCastecnaPoDneches() As System.Data.Linq.Table(Of VwOdpracNeodpracCastecnaPoDnech)
Get
Return Me.GetTable(Of VwOdpracNeodpracCastecnaPoDnech)()
End Get
End Property

Public ReadOnly Property VwOdpracNeodpracCelodennis() As System.Data.Linq.Table(Of VwOdpracNeodpracCelodenni)
Get
Return Me.GetTable(Of VwOdpracNeodpracCelodenni)()
End Get
End Property

Public ReadOnly Property VwPece2010s() As System.Data.Linq.Table(Of VwPece2010)
Get
Return Me.GetTable(Of VwPece2010)()
End Get
End Property

Public ReadOnly Property VwPece2011s() As System.Data.Linq.Table(Of VwPece2011)
Get
Return Me.GetTable(Of VwPece2011)()
End Get
End Property

Public ReadOnly Property VwPece2012s() As System.Data.Linq.Table(Of VwPece2012)
Get
Return Me.GetTable(Of VwPece2012)()
End Get
End Property

Public ReadOnly Property VwPece2013s() As System.Data.Linq.Table(Of VwPece2013)
Get
Return Me.GetTable(Of VwPece2013)()
End Get
End Property

Public ReadOnly Property VwPece2014s() As System.Data.Linq.Table(Of VwPece2014)
Get
Return Me.GetTable(Of VwPece2014)()
End Get
End Property

Public ReadOnly Property VwPece2015s() As System.Data.Linq.Table(Of VwPece2015)
Get
Return Me.GetTable(Of VwPece2015)()
End Get
End Property

Public ReadOnly Property VwPece2016s() As System.Data.Linq.Table(Of VwPece2016)
Get
Return Me.GetTable(Of VwPece2016)()
End Get
End Property

Public ReadOnly Property VwPece2017s() As System.Data.Linq.Table(Of VwPece2017)
Get
Return Me.GetTable(Of VwPece2017)()
End Get
End Property

Public ReadOnly Property VwPece2018s() As System.Data.Linq.Table(Of VwPece2018)
Get
Return Me.GetTable(Of VwPece2018)()
End Get
End Property

Public ReadOnly Property VwPece2019s() As System.Data.Linq.Table(Of VwPece2019)
Get
Return Me.GetTable(Of VwPece2019)()
End Get
End Property

Public ReadOnly Property VwPece2020s() As System.Data.Linq.Table(Of VwPece2020)
Get
Return Me.GetTable(Of VwPece2020)()
End Get
End Property

Public ReadOnly Property VwPlanPraces() As System.Data.Linq.Table(Of VwPlanPrace)
Get
Return Me.GetTable(Of VwPlanPrace)()
End Get
End Property

Public ReadOnly Property VwPracovniFormies() As System.Data.Linq.Table(Of VwPracovniFormy)
Get
Return Me.GetTable(Of VwPracovniFormy)()
End Get
End Property

Public ReadOnly Property VwPRACOVNIKSkupina1s() As System.Data.Linq.Table(Of VwPRACOVNIKSkupina1)
Get
Return Me.GetTable(Of VwPRACOVNIKSkupina1)()
End Get
End Property

Public ReadOnly Property VwPRACOVNIKSkupina2s() As System.Data.Linq.Table(Of VwPRACOVNIKSkupina2)
Get
Return Me.GetTable(Of VwPRACOVNIKSkupina2)()
End Get
End Property

Public ReadOnly Property VwPrevodkies() As System.Data.Linq.Table(Of VwPrevodky)
Get
Return Me.GetTable(Of VwPrevodky)()
End Get
End Property

Public ReadOnly Property VwPrijemkies() As System.Data.Linq.Table(Of VwPrijemky)
Get
Return Me.GetTable(Of VwPrijemky)()
End Get
End Property

Public ReadOnly Property VwPrvniRevizes() As System.Data.Linq.Table(Of VwPrvniRevize)
Get
Return Me.GetTable(Of VwPrvniRevize)()
End Get
End Property

Public ReadOnly Property VwSearchKlients() As System.Data.Linq.Table(Of VwSearchKlient)
Get
Return Me.GetTable(Of VwSearchKlient)()
End Get
End Property

Public ReadOnly Property VwSetreniVysledkies() As System.Data.Linq.Table(Of VwSetreniVysledky)
Get
Return Me.GetTable(Of VwSetreniVysledky)()
End Get
End Property

Public ReadOnly Property VwStatistikas() As System.Data.Linq.Table(Of VwStatistika)
Get
Return Me.GetTable(Of VwStatistika)()
End Get
End Property

Public ReadOnly Property VwStiznostiTyps() As System.Data.Linq.Table(Of VwStiznostiTyp)
Get
Return Me.GetTable(Of VwStiznostiTyp)()
End Get
End Property

Public ReadOnly Property VwTankovanis() As System.Data.Linq.Table(Of VwTankovani)
Get
Return Me.GetTable(Of VwTankovani)()
End Get
End Property

Public ReadOnly Property VwTEST_KLIENTs() As System.Data.Linq.Table(Of VwTEST_KLIENT)
Get
Return Me.GetTable(Of VwTEST_KLIENT)()
End Get
End Property

Public ReadOnly Property VwUkoncenaRozhodnutis() As System.Data.Linq.Table(Of VwUkoncenaRozhodnuti)
Get
Return Me.GetTable(Of VwUkoncenaRozhodnuti)()
End Get
End Property

Public ReadOnly Property VwUkonSkupina1s() As System.Data.Linq.Table(Of VwUkonSkupina1)
Get
Return Me.GetTable(Of VwUkonSkupina1)()
End Get
End Property

Public ReadOnly Property VwUkonSkupina2s() As System.Data.Linq.Table(Of VwUkonSkupina2)
Get
Return Me.GetTable(Of VwUkonSkupina2)()
End Get
End Property

Public ReadOnly Property VwVydejkies() As System.Data.Linq.Table(Of VwVydejky)
Get
Return Me.GetTable(Of VwVydejky)()
End Get
End Property

Public ReadOnly Property VwVychoziKontakts() As System.Data.Linq.Table(Of VwVychoziKontakt)
Get
Return Me.GetTable(Of VwVychoziKontakt)()
End Get
End Property

Public ReadOnly Property VwVzdelanis() As System.Data.Linq.Table(Of VwVzdelani)
Get
Return Me.GetTable(Of VwVzdelani)()
End Get
End Property

Public ReadOnly Property VwVzdelavaciAktivityFormies() As System.Data.Linq.Table(Of VwVzdelavaciAktivityFormy)
Get
Return Me.GetTable(Of VwVzdelavaciAktivityFormy)()
End Get
End Property

Public ReadOnly Property VwVzdelavaciAktivityStavs() As System.Data.Linq.Table(Of VwVzdelavaciAktivityStav)
Get
Return Me.GetTable(Of VwVzdelavaciAktivityStav)()
End Get
End Property

Public ReadOnly Property VwZPUSOBOBEZNAMENISTEZOVATELEs() As System.Data.Linq.Table(Of VwZPUSOBOBEZNAMENISTEZOVATELE)
Get
Return Me.GetTable(Of VwZPUSOBOBEZNAMENISTEZOVATELE)()
End Get
End Property

Public ReadOnly Property VYHLASKOVA_KATEGORIEs() As System.Data.Linq.Table(Of VYHLASKOVA_KATEGORIE)
Get
Return Me.GetTable(Of VYHLASKOVA_KATEGORIE)()
End Get
End Property

Public ReadOnly Property VZDELAVANIs() As System.Data.Linq.Table(Of VZDELAVANI)
Get
Return Me.GetTable(Of VZDELAVANI)()
End Get
End Property

Public ReadOnly Property VZDELAVANI_PRACOVNIKs() As System.Data.Linq.Table(Of VZDELAVANI_PRACOVNIK)
Get
Return Me.GetTable(Of VZDELAVANI_PRACOVNIK)()
End Get
End Property

Public ReadOnly Property VZORies() As System.Data.Linq.Table(Of VZORY)
Get
Return Me.GetTable(Of VZORY)()
End Get
End Property

Public ReadOnly Property XKLIENTs() As System.Data.Linq.Table(Of XKLIENT)
Get
Return Me.GetTable(Of XKLIENT)()
End Get
End Property

Public ReadOnly Property XPLACENIs() As System.Data.Linq.Table(Of XPLACENI)
Get
Return Me.GetTable(Of XPLACENI)()
End Get
End Property

Public ReadOnly Property ZASTUPCEs() As System.Data.Linq.Table(Of ZASTUPCE)
Get
Return Me.GetTable(Of ZASTUPCE)()
End Get
End Property

Public ReadOnly Property ZAVISLOSTs() As System.Data.Linq.Table(Of ZAVISLOST)
Get
Return Me.GetTable(Of ZAVISLOST)()
End Get
End Property

Public ReadOnly Property ZBOZIs() As System.Data.Linq.Table(Of ZBOZI)
Get
Return Me.GetTable(Of ZBOZI)()
End Get
End Property

Public ReadOnly Property ZDRAVOTNIPROHLIDKAs() As System.Data.Linq.Table(Of ZDRAVOTNIPROHLIDKA)
Get
Return Me.GetTable(Of ZDRAVOTNIPROHLIDKA)()
End Get
End Property

Public ReadOnly Property ZdrojKontaktus() As System.Data.Linq.Table(Of ZdrojKontaktu)
Get
Return Me.GetTable(Of ZdrojKontaktu)()
End Get
End Property

Public ReadOnly Property ZMDOMACNOSTs() As System.Data.Linq.Table(Of ZMDOMACNOST)
Get
Return Me.GetTable(Of ZMDOMACNOST)()
End Get
End Property

Public ReadOnly Property ZMVYZIVAs() As System.Data.Linq.Table(Of ZMVYZIVA)
Get
Return Me.GetTable(Of ZMVYZIVA)()
End Get
End Property

Public ReadOnly Property ZPUSOBPLACENIs() As System.Data.Linq.Table(Of ZPUSOBPLACENI)
Get
Return Me.GetTable(Of ZPUSOBPLACENI)()
End Get
End Property

Public ReadOnly Property ZTPTPs() As System.Data.Linq.Table(Of ZTPTP)
Get
Return Me.GetTable(Of ZTPTP)()
End Get
End Property

<[Function](Name:="dbo.base64_decode", IsComposable:=true)>  _
Public Function Base64_decode(<Parameter(DbType:="VarChar(8000)")> ByVal encoded_text As String) As <Parameter(DbType:="VarChar(6000)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), encoded_text).ReturnValue,String)
End Function

<[Function](Name:="dbo.base64_encode", IsComposable:=true)>  _
Public Function Base64_encode(<Parameter(DbType:="VarChar(6000)")> ByVal plain_text As String) As <Parameter(DbType:="VarChar(8000)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), plain_text).ReturnValue,String)
End Function

<[Function](Name:="dbo.BezDK", IsComposable:=true)>  _
Public Function BezDK(<Parameter(DbType:="VarChar(1024)")> ByVal input As String) As <Parameter(DbType:="VarChar(1024)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), input).ReturnValue,String)
End Function

<[Function](Name:="dbo.DatumBezCasu", IsComposable:=true)>  _
Public Function DatumBezCasu(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="DateTime")> System.Nullable(Of Date)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Date))
End Function

<[Function](Name:="dbo.fn_diagramobjects", IsComposable:=true)>  _
Public Function Fn_diagramobjects() As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fn_Split", IsComposable:=true)>  _
Public Function Fn_Split(<Parameter(DbType:="VarChar(8000)")> ByVal text As String, <Parameter(DbType:="VarChar(20)")> ByVal delimiter As String) As IQueryable(Of Fn_SplitResult)
Return Me.CreateMethodCallQuery(Of Fn_SplitResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), text, delimiter)
End Function

<[Function](Name:="dbo.fn_SplitString", IsComposable:=true)>  _
Public Function Fn_SplitString(<Parameter(DbType:="VarChar(MAX)")> ByVal text As String, <Parameter(DbType:="VarChar(1)")> ByVal delimiter As String) As IQueryable(Of Fn_SplitStringResult)
Return Me.CreateMethodCallQuery(Of Fn_SplitStringResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), text, delimiter)
End Function

<[Function](Name:="dbo.fnAktualniSmlouva", IsComposable:=true)>  _
Public Function FnAktualniSmlouva(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnAnonymizacePovolenaKlient", IsComposable:=true)>  _
Public Function FnAnonymizacePovolenaKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As <Parameter(DbType:="Bit")> System.Nullable(Of Boolean)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient).ReturnValue,System.Nullable(Of Boolean))
End Function

<[Function](Name:="dbo.fnDokumentPripona", IsComposable:=true)>  _
Public Function FnDokumentPripona(<Parameter(DbType:="VarChar(260)")> ByVal soubor As String) As <Parameter(DbType:="VarChar(30)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), soubor).ReturnValue,String)
End Function

<[Function](Name:="dbo.fnDurationHHMM", IsComposable:=true)>  _
Public Function FnDurationHHMM(<Parameter(DbType:="DateTime")> ByVal start As System.Nullable(Of Date), <Parameter(Name:="end", DbType:="DateTime")> ByVal [end] As System.Nullable(Of Date)) As <Parameter(DbType:="VarChar(20)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), start, [end]).ReturnValue,String)
End Function

<[Function](Name:="dbo.fnCheckSumKlienti", IsComposable:=true)>  _
Public Function FnCheckSumKlienti() As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnCheckSumKlientiExtra", IsComposable:=true)>  _
Public Function FnCheckSumKlientiExtra() As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnCheckSumPracovnici", IsComposable:=true)>  _
Public Function FnCheckSumPracovnici() As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnCheckSumQr", IsComposable:=true)>  _
Public Function FnCheckSumQr() As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnIPPZamek", IsComposable:=true)>  _
Public Function FnIPPZamek(<Parameter(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="BigInt")> System.Nullable(Of Long)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Long))
End Function

<[Function](Name:="dbo.fnJeSoNeSv", IsComposable:=true)>  _
Public Function FnJeSoNeSv(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnKontrolaZamek", IsComposable:=true)>  _
Public Function FnKontrolaZamek(<Parameter(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="BigInt")> System.Nullable(Of Long)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Long))
End Function

<[Function](Name:="dbo.fnMPSVPraxePracovnik", IsComposable:=true)>  _
Public Function FnMPSVPraxePracovnik(<Parameter(DbType:="Int")> ByVal rok As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok, pracovnik).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnOdpracKlienti", IsComposable:=true)>  _
Public Function FnOdpracKlienti(<Parameter(DbType:="Int")> ByVal odprac As System.Nullable(Of Integer)) As IQueryable(Of FnOdpracKlientiResult)
Return Me.CreateMethodCallQuery(Of FnOdpracKlientiResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), odprac)
End Function

<[Function](Name:="dbo.fnOdpracKlientiCastDne", IsComposable:=true)>  _
Public Function FnOdpracKlientiCastDne(<Parameter(DbType:="Int")> ByVal odprac As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(1)")> ByVal cast_dne As String) As IQueryable(Of FnOdpracKlientiCastDneResult)
Return Me.CreateMethodCallQuery(Of FnOdpracKlientiCastDneResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), odprac, cast_dne)
End Function

<[Function](Name:="dbo.fnOdpracZamekExists", IsComposable:=true)>  _
Public Function FnOdpracZamekExists(<Parameter(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="Bit")> System.Nullable(Of Boolean)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Boolean))
End Function

<[Function](Name:="dbo.fnPece", IsComposable:=true)>  _
Public Function FnPece(<Parameter(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As IQueryable(Of FnPeceResult)
Return Me.CreateMethodCallQuery(Of FnPeceResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok)
End Function

<[Function](Name:="dbo.fnQrMulti", IsComposable:=true)>  _
Public Function FnQrMulti(<Parameter(DbType:="Int")> ByVal qr As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal smlouva As System.Nullable(Of Integer)) As IQueryable(Of FnQrMultiResult)
Return Me.CreateMethodCallQuery(Of FnQrMultiResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), qr, smlouva)
End Function

<[Function](Name:="dbo.fnStNezavislostiADL", IsComposable:=true)>  _
Public Function FnStNezavislostiADL(<Parameter(DbType:="Int")> ByVal body As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), body).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnStNezavislostiIADL", IsComposable:=true)>  _
Public Function FnStNezavislostiIADL(<Parameter(DbType:="Int")> ByVal body As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), body).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.fnStNezavislostiTextADL", IsComposable:=true)>  _
Public Function FnStNezavislostiTextADL(<Parameter(DbType:="Int")> ByVal body As System.Nullable(Of Integer)) As <Parameter(DbType:="VarChar(26)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), body).ReturnValue,String)
End Function

<[Function](Name:="dbo.fnStNezavislostiTextIADL", IsComposable:=true)>  _
Public Function FnStNezavislostiTextIADL(<Parameter(DbType:="Int")> ByVal body As System.Nullable(Of Integer)) As <Parameter(DbType:="VarChar(35)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), body).ReturnValue,String)
End Function

<[Function](Name:="dbo.fnVsedniSoneSvatek", IsComposable:=true)>  _
Public Function FnVsedniSoneSvatek(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.GetPercentageOfTwoStringMatching", IsComposable:=true)>  _
Public Function GetPercentageOfTwoStringMatching(<Parameter(DbType:="NVarChar(100)")> ByVal string1 As String, <Parameter(DbType:="NVarChar(100)")> ByVal string2 As String) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), string1, string2).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.LEVENSHTEIN", IsComposable:=true)>  _
Public Function LEVENSHTEIN(<Parameter(DbType:="VarChar(100)")> ByVal left As String, <Parameter(DbType:="VarChar(100)")> ByVal right As String) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), left, right).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.LocalDbTimeDiff", IsComposable:=true)>  _
Public Function LocalDbTimeDiff(<Parameter(Name:="date", DbType:="DateTime")> ByVal [date] As System.Nullable(Of Date)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), [date]).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.MesicRokDatum", IsComposable:=true)>  _
Public Function MesicRokDatum(<Parameter(DbType:="SmallInt")> ByVal mesic As System.Nullable(Of Short), <Parameter(DbType:="SmallInt")> ByVal rok As System.Nullable(Of Short)) As <Parameter(DbType:="DateTime")> System.Nullable(Of Date)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), mesic, rok).ReturnValue,System.Nullable(Of Date))
End Function

<[Function](Name:="dbo.nahoru", IsComposable:=true)>  _
Public Function Nahoru(<Parameter(DbType:="Money")> ByVal cislo As System.Nullable(Of Decimal), <Parameter(DbType:="TinyInt")> ByVal zpusob As System.Nullable(Of Byte)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cislo, zpusob).ReturnValue,System.Nullable(Of Integer))
End Function

<[Function](Name:="dbo.NazevSloupce", IsComposable:=true)>  _
Public Function NazevSloupce(<Parameter(Name:="Sloupec", DbType:="Int")> ByVal sloupec As System.Nullable(Of Integer)) As <Parameter(DbType:="VarChar(50)")> String
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), sloupec).ReturnValue,String)
End Function

<[Function](Name:="dbo.PosledniSekundaDen", IsComposable:=true)>  _
Public Function PosledniSekundaDen(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="DateTime")> System.Nullable(Of Date)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Date))
End Function

<[Function](Name:="dbo.PosledniSekundaMesic", IsComposable:=true)>  _
Public Function PosledniSekundaMesic(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Parameter(DbType:="DateTime")> System.Nullable(Of Date)
Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum).ReturnValue,System.Nullable(Of Date))
End Function
End Class
