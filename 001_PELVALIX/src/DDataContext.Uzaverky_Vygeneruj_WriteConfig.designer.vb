Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUkonyPodleZkratek")>  _
	Public Function SpUkonyPodleZkratek(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpUkonyPodleZkratekResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUkonyPodleZkratekResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUkonyPoOkrscichStat")>  _
	Public Function SpUkonyPoOkrscichStat(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpUkonyPoOkrscichStatResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUkonyPoOkrscichStatResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUkonyZKategorie")>  _
	Public Function SpUkonyZKategorie(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal kategorie As Global.System.Nullable(Of Integer)) As Global.System.Data.Linq.ISingleResult(Of SpUkonyZKategorieResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), kategorie).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUkonyZKategorieResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUlozLogLogin")>  _
	Public Function SpUlozLogLogin(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datum As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(30)")> ByVal user_machine As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(20)")> ByVal user_name As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal verze As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(260)")> ByVal startuppath As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(256)")> ByVal commandline_args As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(256)")> ByVal os_name As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(100)")> ByVal cpu_name As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(6)")> ByVal cpu_architektura As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="BigInt")> ByVal hdd_total As Global.System.Nullable(Of Long), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="BigInt")> ByVal hdd_free As Global.System.Nullable(Of Long), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="BigInt")> ByVal mem_total As Global.System.Nullable(Of Long), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="BigInt")> ByVal mem_free As Global.System.Nullable(Of Long), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal screen_w As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal screen_h As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="IP", DbType:="VarChar(255)")> ByVal iP As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FontSize", DbType:="Int")> ByVal fontSize As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uzivatel, datum, user_machine, user_name, verze, startuppath, commandline_args, os_name, cpu_name, cpu_architektura, hdd_total, hdd_free, mem_total, mem_free, screen_w, screen_h, iP, fontSize).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUtil_ReIndexDatabase_UpdateStats")>  _
	Public Function SpUtil_ReIndexDatabase_UpdateStats() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzaverkaObedu")>  _
	Public Function SpUzaverkaObedu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzaverkaObedu2016")>  _
	Public Function SpUzaverkaObedu2016(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Kategorie", DbType:="VarChar(14)")> ByVal kategorie As String) As Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObedu2016Result)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek, kategorie).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObedu2016Result))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzaverkaObeduDleTrasy")>  _
	Public Function SpUzaverkaObeduDleTrasy(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduDleTrasyResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduDleTrasyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzaverkaObeduDleTrasyATypu")>  _
	Public Function SpUzaverkaObeduDleTrasyATypu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduDleTrasyATypuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduDleTrasyATypuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzaverkaObeduDleTypu")>  _
	Public Function SpUzaverkaObeduDleTypu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduDleTypuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzaverkaObeduDleTypuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzaverkaPoTrasach")>  _
	Public Function SpUzaverkaPoTrasach(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpUzaverkaPoTrasachResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzaverkaPoTrasachResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzavriDochazku")>  _
	Public Function SpUzavriDochazku(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal zamekID As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), zamekID).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzavriIPP")>  _
	Public Function SpUzavriIPP(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal zamekID As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), zamekID).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzavriKontrolu")>  _
	Public Function SpUzavriKontrolu(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal zamekID As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), zamekID).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spUzivatelDatabaze")>  _
	Public Function SpUzivatelDatabaze(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal name As String) As Global.System.Data.Linq.ISingleResult(Of SpUzivatelDatabazeResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), name).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpUzivatelDatabazeResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVlozNovouCteckuDoSystemu")>  _
	Public Function SpVlozNovouCteckuDoSystemu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DeviceID", DbType:="Int")> ByVal deviceID As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), deviceID).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVratky")>  _
	Public Function SpVratky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Obdobi", DbType:="DateTime")> ByVal obdobi As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpVratkyResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), obdobi).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpVratkyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVratPrazdneRozhodnuti")>  _
	Public Function SpVratPrazdneRozhodnuti(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Rozhodnuti", DbType:="Int")> ByRef rozhodnuti As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), klient, rozhodnuti)
		rozhodnuti = CType(result.GetParameterValue(1),Global.System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVsedniVsSoNeSv")>  _
	Public Function SpVsedniVsSoNeSv(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpVsedniVsSoNeSvResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumod, datumDo).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpVsedniVsSoNeSvResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVyberjidelnicku")>  _
	Public Function SpVyberjidelnicku(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As Global.System.Data.Linq.ISingleResult(Of SpVyberjidelnickuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), okrsek).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpVyberjidelnickuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVyberjidelnicku2")>  _
	Public Function SpVyberjidelnicku2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TrasaID", DbType:="Int")> ByVal trasaID As Global.System.Nullable(Of Integer)) As Global.System.Data.Linq.ISingleResult(Of SpVyberjidelnicku2Result)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), okrsek, trasaID).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpVyberjidelnicku2Result))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVycistiPeci")>  _
	Public Function SpVycistiPeci() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVygenerujObedCivilistovi0")>  _
	Public Function SpVygenerujObedCivilistovi0(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Civilista", DbType:="Int")> ByVal civilista As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="Money")> ByVal cenaObedaVs As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="Money")> ByVal cenaObedaNe As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, civilista, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVygenerujObedCivilistoviMesic")>  _
	Public Function SpVygenerujObedCivilistoviMesic(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Civilista", DbType:="Int")> ByVal civilista As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="Money")> ByVal cenaObedaVs As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="Money")> ByVal cenaObedaNe As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, civilista, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVygenerujObedPracovnikovi0")>  _
	Public Function SpVygenerujObedPracovnikovi0(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pracovnik", DbType:="Int")> ByVal pracovnik As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="Money")> ByVal cenaObedaVs As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="Money")> ByVal cenaObedaNe As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, pracovnik, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVygenerujObedPracovnikoviMesic")>  _
	Public Function SpVygenerujObedPracovnikoviMesic(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pracovnik", DbType:="Int")> ByVal pracovnik As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="Money")> ByVal cenaObedaVs As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="Money")> ByVal cenaObedaNe As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, pracovnik, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVygenerujPeciMesici0")>  _
	Public Function SpVygenerujPeciMesici0(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="UkonyID", DbType:="Int")> ByVal ukonyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="Money")> ByVal cenaObedaVs As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="Money")> ByVal cenaObedaNe As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, ukonyID, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVygenerujPeciUkonu0")>  _
	Public Function SpVygenerujPeciUkonu0(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="UkonyID", DbType:="Int")> ByVal ukonyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="Money")> ByVal cenaObedaVs As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="Money")> ByVal cenaObedaNe As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, ukonyID, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spVyuctovaniSub")>  _
	Public Function SpVyuctovaniSub(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpVyuctovaniSubResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), klient, datumOd, datumDo).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpVyuctovaniSubResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spWriteConfig")>  _
	Public Function SpWriteConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Data", DbType:="Text")> ByVal data As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), data).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spWriteUserComboConfig")>  _
	Public Function SpWriteUserComboConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(64)")> ByVal form As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(64)")> ByVal combo_name As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Text")> ByVal activefilterstring As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(256)")> ByVal filtr As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uzivatel, form, combo_name, activefilterstring, filtr).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spWriteUserConfig")>  _
	Public Function SpWriteUserConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal username As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Text")> ByVal data As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), username, data).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spWriteUserGridConfig")>  _
	Public Function SpWriteUserGridConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal username As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Agenda", DbType:="NVarChar(128)")> ByVal agenda As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Data", DbType:="Text")> ByVal data As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Filtr", DbType:="VarChar(256)")> ByVal filtr As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), username, agenda, data, filtr).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spWriteUserGridConfigPopup")>  _
	Public Function SpWriteUserGridConfigPopup(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Login", DbType:="NVarChar(128)")> ByVal login As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Agenda", DbType:="NVarChar(128)")> ByVal agenda As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Data", DbType:="Text")> ByVal data As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Filtr", DbType:="VarChar(256)")> ByVal filtr As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), login, agenda, data, filtr).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spXZBOZI")>  _
	Public Function SpXZBOZI(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpXZBOZIResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum).ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpXZBOZIResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spZalozitDvojici")>  _
	Public Function SpZalozitDvojici(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Partner", DbType:="Int")> ByVal partner As Global.System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), klient, partner).ReturnValue,Integer)
	End Function
	
End Class
