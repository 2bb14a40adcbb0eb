Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection


Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
	
	<[Function](Name:="dbo.spSeznamSpojenychUkonuNaStvrzenceDopredu")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzenceDopredu(<Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceDopreduResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceDopreduResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamSpojenychUkonuNaStvrzenceDopreduVratka")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzenceDopreduVratka(<Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamStiznosti")>  _
	Public Function SpSeznamStiznosti(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal typ As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamStiznostiResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOd, datumDo, okrsek, typ).ReturnValue,ISingleResult(Of SpSeznamStiznostiResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamTestySobestacnosti")>  _
	Public Function SpSeznamTestySobestacnosti(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Bit")> ByVal vseNeboPosledni As System.Nullable(Of Boolean), <Parameter(DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamTestySobestacnostiResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOd, datumDo, vseNeboPosledni, okrsek).ReturnValue,ISingleResult(Of SpSeznamTestySobestacnostiResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonu")>  _
	Public Function SpSeznamUkonu(<Parameter(DbType:="Int")> ByVal rozhodnuti As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), rozhodnuti).ReturnValue,ISingleResult(Of SpSeznamUkonuResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonuNaRozhodnuti")>  _
	Public Function SpSeznamUkonuNaRozhodnuti(<Parameter(Name:="RozhodnutiID", DbType:="Int")> ByVal rozhodnutiID As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuNaRozhodnutiResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), rozhodnutiID).ReturnValue,ISingleResult(Of SpSeznamUkonuNaRozhodnutiResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonuNaStvrzence")>  _
	Public Function SpSeznamUkonuNaStvrzence(<Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuNaStvrzenceResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamUkonuNaStvrzenceResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST")>  _
	Public Function SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST(<Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonuNaStvrzence_seskup")>  _
	Public Function SpSeznamUkonuNaStvrzence_seskup(<Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuNaStvrzence_seskupResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamUkonuNaStvrzence_seskupResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonuOOO")>  _
	Public Function SpSeznamUkonuOOO(<Parameter(Name:="RozhodnutiID", DbType:="Int")> ByVal rozhodnutiID As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuOOOResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), rozhodnutiID).ReturnValue,ISingleResult(Of SpSeznamUkonuOOOResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamUkonuRevize")>  _
	Public Function SpSeznamUkonuRevize(<Parameter(Name:="RevizeID", DbType:="Int")> ByVal revizeID As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamUkonuRevizeResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), revizeID).ReturnValue,ISingleResult(Of SpSeznamUkonuRevizeResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamVzdelavaciAktivity")>  _
	Public Function SpSeznamVzdelavaciAktivity(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamVzdelavaciAktivityResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamVzdelavaciAktivityResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamVzdelavaniUcastnici")>  _
	Public Function SpSeznamVzdelavaniUcastnici(<Parameter(DbType:="Int")> ByVal vzdelavani As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamVzdelavaniUcastniciResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), vzdelavani).ReturnValue,ISingleResult(Of SpSeznamVzdelavaniUcastniciResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamZamku")>  _
	Public Function SpSeznamZamku() As ISingleResult(Of SpSeznamZamkuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo)).ReturnValue,ISingleResult(Of SpSeznamZamkuResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamZamkuKlient")>  _
	Public Function SpSeznamZamkuKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamZamkuKlientResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klient).ReturnValue,ISingleResult(Of SpSeznamZamkuKlientResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamZamkuKlientVse")>  _
	Public Function SpSeznamZamkuKlientVse(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamZamkuKlientVseResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamZamkuKlientVseResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamZapujcenychVeci")>  _
	Public Function SpSeznamZapujcenychVeci(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamZapujcenychVeciResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datum).ReturnValue,ISingleResult(Of SpSeznamZapujcenychVeciResult))
	End Function
	
	<[Function](Name:="dbo.spSeznamZapujcenychVeciKlient")>  _
	Public Function SpSeznamZapujcenychVeciKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamZapujcenychVeciKlientResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), klient).ReturnValue,ISingleResult(Of SpSeznamZapujcenychVeciKlientResult))
	End Function
	
	<[Function](Name:="dbo.spSmazCiziObjekty")>  _
	Public Function SpSmazCiziObjekty() As <Parameter(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo)).ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.spSmlouvaOZapujcce")>  _
	Public Function SpSmlouvaOZapujcce(<Parameter(Name:="Doklad", DbType:="VarChar(20)")> ByVal doklad As String) As ISingleResult(Of SpSmlouvaOZapujcceResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), doklad).ReturnValue,ISingleResult(Of SpSmlouvaOZapujcceResult))
	End Function
	
	<[Function](Name:="dbo.spSmlouvaOZapujcceSub")>  _
	Public Function SpSmlouvaOZapujcceSub(<Parameter(Name:="Doklad", DbType:="VarChar(20)")> ByVal doklad As String) As ISingleResult(Of SpSmlouvaOZapujcceSubResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), doklad).ReturnValue,ISingleResult(Of SpSmlouvaOZapujcceSubResult))
	End Function
	
	<[Function](Name:="dbo.spSrovnejOSCIS")>  _
	Public Function SpSrovnejOSCIS() As <Parameter(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo)).ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.spStatExplainCELKSTAV")>  _
	Public Function SpStatExplainCELKSTAV(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainCELKSTAVResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainCELKSTAVResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainCELKSTAV_DONATOR")>  _
	Public Function SpStatExplainCELKSTAV_DONATOR(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainCELKSTAV_DONATORResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainCELKSTAV_DONATORResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainCELKSTAV_OKRSEK")>  _
	Public Function SpStatExplainCELKSTAV_OKRSEK(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainCELKSTAV_OKRSEKResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainCELKSTAV_OKRSEKResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainKEKONCI")>  _
	Public Function SpStatExplainKEKONCI(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainKEKONCIResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainKEKONCIResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainNARUST")>  _
	Public Function SpStatExplainNARUST(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainNARUSTResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainNARUSTResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainPOCSTAV")>  _
	Public Function SpStatExplainPOCSTAV(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainPOCSTAVResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainPOCSTAVResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainROZHODNUTI")>  _
	Public Function SpStatExplainROZHODNUTI(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainROZHODNUTIResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainROZHODNUTIResult))
	End Function
	
	<[Function](Name:="dbo.spStatExplainUBYTEK")>  _
	Public Function SpStatExplainUBYTEK(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDO", DbType:="DateTime")> ByVal datumDO As System.Nullable(Of Date)) As ISingleResult(Of SpStatExplainUBYTEKResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDO).ReturnValue,ISingleResult(Of SpStatExplainUBYTEKResult))
	End Function
	
	<[Function](Name:="dbo.spStatistikaUkonuPoOkrsichAKlientech")>  _
	Public Function SpStatistikaUkonuPoOkrsichAKlientech(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="OkrsekID", DbType:="Int")> ByVal okrsekID As System.Nullable(Of Integer)) As ISingleResult(Of SpStatistikaUkonuPoOkrsichAKlientechResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOd, datumDo, okrsekID).ReturnValue,ISingleResult(Of SpStatistikaUkonuPoOkrsichAKlientechResult))
	End Function
	
	<[Function](Name:="dbo.spStatPoctyKlientu")>  _
	Public Function SpStatPoctyKlientu(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpStatPoctyKlientuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpStatPoctyKlientuResult))
	End Function
	
	<[Function](Name:="dbo.spTabulkyKExportu")>  _
	Public Function SpTabulkyKExportu() As ISingleResult(Of SpTabulkyKExportuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo)).ReturnValue,ISingleResult(Of SpTabulkyKExportuResult))
	End Function
	
	<[Function](Name:="dbo.spTestSobestacnostiHodnoceni")>  _
	Public Function SpTestSobestacnostiHodnoceni(<Parameter(DbType:="Int")> ByVal testKlient As System.Nullable(Of Integer)) As ISingleResult(Of SpTestSobestacnostiHodnoceniResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), testKlient).ReturnValue,ISingleResult(Of SpTestSobestacnostiHodnoceniResult))
	End Function
	
	<[Function](Name:="dbo.spTrasa")>  _
	Public Function SpTrasa(<Parameter(Name:="TrasaID", DbType:="Int")> ByVal trasaID As System.Nullable(Of Integer)) As ISingleResult(Of SpTrasaResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), trasaID).ReturnValue,ISingleResult(Of SpTrasaResult))
	End Function
	
	<[Function](Name:="dbo.spTrasaDen")>  _
	Public Function SpTrasaDen(<Parameter(Name:="TrasaID", DbType:="Int")> ByVal trasaID As System.Nullable(Of Integer), <Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As ISingleResult(Of SpTrasaDenResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), trasaID, datum).ReturnValue,ISingleResult(Of SpTrasaDenResult))
	End Function
	
	<[Function](Name:="dbo.spTrasaDenKody")>  _
	Public Function SpTrasaDenKody(<Parameter(Name:="TrasaID", DbType:="Int")> ByVal trasaID As System.Nullable(Of Integer), <Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As ISingleResult(Of SpTrasaDenKodyResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), trasaID, datum).ReturnValue,ISingleResult(Of SpTrasaDenKodyResult))
	End Function
	
	<[Function](Name:="dbo.spTrasaVikend")>  _
	Public Function SpTrasaVikend(<Parameter(Name:="TrasaID", DbType:="Int")> ByVal trasaID As System.Nullable(Of Integer)) As ISingleResult(Of SpTrasaVikendResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), trasaID).ReturnValue,ISingleResult(Of SpTrasaVikendResult))
	End Function
	
	<[Function](Name:="dbo.spUdrzba")>  _
	Public Function SpUdrzba() As <Parameter(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo)).ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.spUkonKlientaKalendar")>  _
	Public Function SpUkonKlientaKalendar(<Parameter(Name:="UkonyID", DbType:="Int")> ByVal ukonyID As System.Nullable(Of Integer), <Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpUkonKlientaKalendarResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), ukonyID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpUkonKlientaKalendarResult))
	End Function
	
	<[Function](Name:="dbo.spUkonyPodleObci")>  _
	Public Function SpUkonyPodleObci(<Parameter(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpUkonyPodleObciResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod(),MethodInfo), datumOD, datumDo).ReturnValue,ISingleResult(Of SpUkonyPodleObciResult))
	End Function
	
End Class
