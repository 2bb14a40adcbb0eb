Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPs9SeznamKontrolVse")>  _
    Public Function SpPs9SeznamKontrolVse(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PoslednichMesicu", DbType:="Int")> ByVal poslednichMesicu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="VarChar(200)")> ByVal klient As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Provedl", DbType:="VarChar(200)")> ByVal provedl As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dulezitost As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal skupina1 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal skupina2 As String) As System.Data.Linq.ISingleResult(Of SpPs9SeznamKontrolVseResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), poslednichMesicu, klient, provedl, okrsek, dulezitost, skupina1, skupina2).ReturnValue, System.Data.Linq.ISingleResult(Of SpPs9SeznamKontrolVseResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPs9SeznamKontrolVse2024")>  _
    Public Function SpPs9SeznamKontrolVse2024(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="VarChar(200)")> ByVal klient As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Provedl", DbType:="VarChar(200)")> ByVal provedl As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dulezitost As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal skupina1 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal skupina2 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal precteno As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String) As System.Data.Linq.ISingleResult(Of SpPs9SeznamKontrolVse2024Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, status, klient, provedl, okrsek, dulezitost, skupina1, skupina2, precteno, uzivatel).ReturnValue, System.Data.Linq.ISingleResult(Of SpPs9SeznamKontrolVse2024Result))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPs9SeznamObyvatelDPS")>  _
    Public Function SpPs9SeznamObyvatelDPS(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPS", DbType:="VarChar(200)")> ByVal dPS As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPs9SeznamObyvatelDPSResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), dPS, datumOd, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpPs9SeznamObyvatelDPSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spps9SeznamOdprac")>  _
    Public Function Spps9SeznamOdprac(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of Spps9SeznamOdpracResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of Spps9SeznamOdpracResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamPracovniku")>  _
    Public Function SpPS9SeznamPracovniku(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SKUPINA1", DbType:="VarChar(255)")> ByVal sKUPINA1 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SKUPINA2", DbType:="VarChar(255)")> ByVal sKUPINA2 As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamPracovnikuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), status, sKUPINA1, sKUPINA2).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamPracovnikuResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamProVybiraniObedu")>  _
    Public Function SpPS9SeznamProVybiraniObedu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamProVybiraniObeduResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, trasa, okrsek).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamProVybiraniObeduResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamSmluv")>  _
    Public Function SpPS9SeznamSmluv(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPS9SeznamSmluvResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), klientID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamSmluvResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamSpojenychStvrzenek2")>  _
    Public Function SpPS9SeznamSpojenychStvrzenek2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamSpojenychStvrzenek2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumod, datumDo, zaokrouhleni, skupinaUkonu, seznamID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamSpojenychStvrzenek2Result))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamSpojenychStvrzenekDopredu2")>  _
    Public Function SpPS9SeznamSpojenychStvrzenekDopredu2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamSpojenychStvrzenekDopredu2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumod, datumDo, zaokrouhleni, skupinaUkonu, seznamID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamSpojenychStvrzenekDopredu2Result))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamSpojenychStvrzenekDopreduVratka2")>  _
    Public Function SpPS9SeznamSpojenychStvrzenekDopreduVratka2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamSpojenychStvrzenekDopreduVratka2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumod, datumDo, zaokrouhleni, skupinaUkonu, seznamID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamSpojenychStvrzenekDopreduVratka2Result))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamStvrzenek2")>  _
    Public Function SpPS9SeznamStvrzenek2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamStvrzenek2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumod, datumDo, zaokrouhleni, skupinaUkonu, seznamID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamStvrzenek2Result))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamStvrzenek2Obedy")>  _
    Public Function SpPS9SeznamStvrzenek2Obedy(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPS9SeznamStvrzenek2ObedyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumod, datumDo, zaokrouhleni, seznamID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamStvrzenek2ObedyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamUkonu")>  _
    Public Function SpPS9SeznamUkonu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPS9SeznamUkonuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), klientID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamUkonuResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SeznamUkonuBezPecovatelky")>  _
    Public Function SpPS9SeznamUkonuBezPecovatelky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPS9SeznamUkonuBezPecovatelkyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SeznamUkonuBezPecovatelkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9Sklady")>  _
    Public Function SpPS9Sklady() As System.Data.Linq.ISingleResult(Of SpPS9SkladyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo)).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SkladyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SklPolozky")>  _
    Public Function SpPS9SklPolozky() As System.Data.Linq.ISingleResult(Of SpPS9SklPolozkyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo)).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SklPolozkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SklPrijemky")>  _
    Public Function SpPS9SklPrijemky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkladID", DbType:="Int")> ByVal skladID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPS9SklPrijemkyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), skladID, datumOD, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SklPrijemkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SklVydejky")>  _
    Public Function SpPS9SklVydejky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkladID", DbType:="Int")> ByVal skladID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPS9SklVydejkyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), skladID, datumOD, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SklVydejkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9SklZapujcky")>  _
    Public Function SpPS9SklZapujcky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPS9SklZapujckyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOD, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9SklZapujckyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9TiskKontroly")>  _
    Public Function SpPS9TiskKontroly(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KontrolaID", DbType:="Int")> ByVal kontrolaID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPS9TiskKontrolyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), kontrolaID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9TiskKontrolyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9TiskRevize")>  _
    Public Function SpPS9TiskRevize(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="RevizeID", DbType:="Int")> ByVal revizeID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPS9TiskRevizeResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), revizeID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9TiskRevizeResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9TiskRevizeSub")>  _
    Public Function SpPS9TiskRevizeSub(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="RevizeID", DbType:="Int")> ByVal revizeID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPS9TiskRevizeSubResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), revizeID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9TiskRevizeSubResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9UhradyZaObedy")>  _
    Public Function SpPS9UhradyZaObedy(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPS9UhradyZaObedyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, trasa, jenPlatici, okrsek, seznamID).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9UhradyZaObedyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9UkonyMimoEvidenci")>  _
    Public Function SpPS9UkonyMimoEvidenci() As System.Data.Linq.ISingleResult(Of SpPS9UkonyMimoEvidenciResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo)).ReturnValue, System.Data.Linq.ISingleResult(Of SpPS9UkonyMimoEvidenciResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrDispecer")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpQrDispecerResult1)),  _
     Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpQrDispecerResult2))>  _
    Public Function SpQrDispecer(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal interval As System.Nullable(Of Integer)) As System.Data.Linq.IMultipleResults
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), interval).ReturnValue, System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQRMultiSet")>  _
    Public Function SpQRMultiSet(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal qr As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal oznacene As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal minuty As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), qr, oznacene, minuty).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrMultiSmlouva")>  _
    Public Function SpQrMultiSmlouva(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal smlouva As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpQrMultiSmlouvaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), smlouva).ReturnValue, System.Data.Linq.ISingleResult(Of SpQrMultiSmlouvaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrMultiSmlouvaKopie")>  _
    Public Function SpQrMultiSmlouvaKopie(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NovaSmlouvaID", DbType:="Int")> ByVal novaSmlouvaID As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), novaSmlouvaID).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrVykaz")>  _
    Public Function SpQrVykaz(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpQrVykazResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datum, pracovnik).ReturnValue, System.Data.Linq.ISingleResult(Of SpQrVykazResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrVykazScammers")>  _
    Public Function SpQrVykazScammers(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(MAX)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamAll", DbType:="Bit")> ByVal seznamAll As System.Nullable(Of Boolean)) As System.Data.Linq.ISingleResult(Of SpQrVykazScammersResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, seznamID, seznamAll).ReturnValue, System.Data.Linq.ISingleResult(Of SpQrVykazScammersResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrVykazScammersAdresy")>  _
    Public Function SpQrVykazScammersAdresy(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpQrVykazScammersAdresyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpQrVykazScammersAdresyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrVykazScammersNoGPS")>  _
    Public Function SpQrVykazScammersNoGPS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(MAX)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamAll", DbType:="Bit")> ByVal seznamAll As System.Nullable(Of Boolean)) As System.Data.Linq.ISingleResult(Of SpQrVykazScammersNoGPSResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, seznamID, seznamAll).ReturnValue, System.Data.Linq.ISingleResult(Of SpQrVykazScammersNoGPSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spQrVykazScammersPracovnici")>  _
    Public Function SpQrVykazScammersPracovnici(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpQrVykazScammersPracovniciResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue, System.Data.Linq.ISingleResult(Of SpQrVykazScammersPracovniciResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRadaAktualizujVS")>  _
    Public Function SpRadaAktualizujVS(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Civilista", DbType:="Int")> ByVal civilista As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VS", DbType:="VarChar(20)")> ByVal vS As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), klient, civilista, datum, vS).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRadaSetVS")>  _
    Public Function SpRadaSetVS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal prefix As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(20)")> ByVal maska As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), prefix, maska).ReturnValue,Integer)
    End Function
    
End Class
