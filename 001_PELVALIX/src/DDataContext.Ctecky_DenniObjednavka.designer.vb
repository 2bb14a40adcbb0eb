Partial Public Class DDataContext
	Inherits System.Data.Linq.DataContext
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.SkladOK", IsComposable:=true)>  _
	Public Function SkladOK(<Global.System.Data.Linq.Mapping.ParameterAttribute(name:="KLIENT", DbType:="Int")> ByVal kLIENT As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal zbozi As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal oddata As System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), kLIENT, zbozi, oddata).ReturnValue,System.Nullable(Of Boolean))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_alterdiagram")>  _
	Public Function Sp_alterdiagram(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal diagramname As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal owner_id As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal version As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarBinary(MAX)")> ByVal definition As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), diagramname, owner_id, version, definition).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_creatediagram")>  _
	Public Function Sp_creatediagram(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal diagramname As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal owner_id As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal version As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarBinary(MAX)")> ByVal definition As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), diagramname, owner_id, version, definition).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_dropdiagram")>  _
	Public Function Sp_dropdiagram(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal diagramname As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal owner_id As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), diagramname, owner_id).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_helpdiagramdefinition")>  _
	Public Function Sp_helpdiagramdefinition(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal diagramname As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal owner_id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of Sp_helpdiagramdefinitionResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), diagramname, owner_id).ReturnValue,System.Data.Linq.ISingleResult(Of Sp_helpdiagramdefinitionResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_helpdiagrams")>  _
	Public Function Sp_helpdiagrams(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal diagramname As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal owner_id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of Sp_helpdiagramsResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), diagramname, owner_id).ReturnValue,System.Data.Linq.ISingleResult(Of Sp_helpdiagramsResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_renamediagram")>  _
	Public Function Sp_renamediagram(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal diagramname As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal owner_id As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal new_diagramname As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), diagramname, owner_id, new_diagramname).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.sp_upgraddiagrams")>  _
	Public Function Sp_upgraddiagrams() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spAktualizujCetnostPSC")>  _
	Public Function SpAktualizujCetnostPSC() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spBeginObed")>  _
	Public Function SpBeginObed(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Sorting", DbType:="TinyInt")> ByVal sorting As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FiltrText", DbType:="VarChar(8000)")> ByVal filtrText As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, sorting, trasa, filtrText, jenPlatici).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spBeginPece_JedenKlient")>  _
	Public Function SpBeginPece_JedenKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpBeginPece_JedenKlientResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, klient).ReturnValue,System.Data.Linq.ISingleResult(Of SpBeginPece_JedenKlientResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spBeginPecePracovnik")>  _
	Public Function SpBeginPecePracovnik(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpBeginPecePracovnikResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpBeginPecePracovnikResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spBeginPecePracovnik1")>  _
	Public Function SpBeginPecePracovnik1(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pracovnik", DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpBeginPecePracovnik1Result)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, pracovnik).ReturnValue,System.Data.Linq.ISingleResult(Of SpBeginPecePracovnik1Result))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spBilance")>  _
	Public Function SpBilance(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DruhPokladny", DbType:="VarChar(50)")> ByVal druhPokladny As String) As System.Data.Linq.ISingleResult(Of SpBilanceResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek, druhPokladny).ReturnValue,System.Data.Linq.ISingleResult(Of SpBilanceResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCarky")>  _
	Public Function SpCarky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), klientID, datum).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCarky2")>  _
	Public Function SpCarky2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), klientID, datum).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCas")>  _
	Public Function SpCas(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpCasResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpCasResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCenaPece")>  _
	Public Function SpCenaPece(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Rok", DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpCenaPeceResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), rok).ReturnValue,System.Data.Linq.ISingleResult(Of SpCenaPeceResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCenaPeceOkrsek")>  _
	Public Function SpCenaPeceOkrsek(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpCenaPeceOkrsekResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek).ReturnValue,System.Data.Linq.ISingleResult(Of SpCenaPeceOkrsekResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckaDataPracovnik")>  _
	Public Function SpCteckaDataPracovnik(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PracovnikID", DbType:="Int")> ByVal pracovnikID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamUkonu", DbType:="VarChar(8000)")> ByVal seznamUkonu As String) As System.Data.Linq.ISingleResult(Of SpCteckaDataPracovnikResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), pracovnikID, datumOd, datumDo, seznamUkonu).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckaDataPracovnikResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckaDataPracovnikSum")>  _
	Public Function SpCteckaDataPracovnikSum(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PracovnikID", DbType:="Int")> ByVal pracovnikID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamUkonu", DbType:="VarChar(8000)")> ByVal seznamUkonu As String) As System.Data.Linq.ISingleResult(Of SpCteckaDataPracovnikSumResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), pracovnikID, datumOd, datumDo, seznamUkonu).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckaDataPracovnikSumResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckaQR")>  _
	Public Function SpCteckaQR(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpCteckaQRResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckaQRResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckaQRPlachta")>  _
	Public Function SpCteckaQRPlachta(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpCteckaQRPlachtaResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckaQRPlachtaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckaReport")>  _
	Public Function SpCteckaReport(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pracovnik", DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpCteckaReportResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), pracovnik, datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckaReportResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckaStav")>  _
	Public Function SpCteckaStav(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpCteckaStavResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckaStavResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckyPodleStazeni")>  _
	Public Function SpCteckyPodleStazeni() As System.Data.Linq.ISingleResult(Of SpCteckyPodleStazeniResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,System.Data.Linq.ISingleResult(Of SpCteckyPodleStazeniResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCteckyPracovnici")>  _
	Public Function SpCteckyPracovnici() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spCurrentUsersCount")>  _
	Public Function SpCurrentUsersCount(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CurrentUsersCount", DbType:="SmallInt")> ByRef currentUsersCount As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), currentUsersCount)
		currentUsersCount = CType(result.GetParameterValue(0),System.Nullable(Of Short))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDalsiCisloKlienta")>  _
	Public Function SpDalsiCisloKlienta(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef cislo As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), okrsek, cislo)
		cislo = CType(result.GetParameterValue(1),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDalsiPrevodka")>  _
	Public Function SpDalsiPrevodka(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal rok As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(10)")> ByRef cislo As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), rok, cislo)
		cislo = CType(result.GetParameterValue(1),String)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDalsiPrijemka")>  _
	Public Function SpDalsiPrijemka(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal rok As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(10)")> ByRef cislo As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), rok, cislo)
		cislo = CType(result.GetParameterValue(1),String)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDalsiVydejka")>  _
	Public Function SpDalsiVydejka(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal rok As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(10)")> ByRef cislo As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), rok, cislo)
		cislo = CType(result.GetParameterValue(1),String)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDBVERSION")>  _
	Public Function SpDBVERSION(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByRef verze As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), verze)
		verze = CType(result.GetParameterValue(0),System.Nullable(Of Short))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDenniObjednavka")>  _
	Public Function SpDenniObjednavka(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As System.Data.Linq.ISingleResult(Of SpDenniObjednavkaResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, okrsek).ReturnValue,System.Data.Linq.ISingleResult(Of SpDenniObjednavkaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDenniObjednavkaCrosstabExcel")>  _
	Public Function SpDenniObjednavkaCrosstabExcel(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Skupinatras", DbType:="NVarChar(128)")> ByVal skupinatras As String) As System.Data.Linq.ISingleResult(Of SpDenniObjednavkaCrosstabExcelResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, skupinatras).ReturnValue,System.Data.Linq.ISingleResult(Of SpDenniObjednavkaCrosstabExcelResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDenniObjednavkaCrosstabSource")>  _
	Public Function SpDenniObjednavkaCrosstabSource(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal skupina As String) As System.Data.Linq.ISingleResult(Of SpDenniObjednavkaCrosstabSourceResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, skupina).ReturnValue,System.Data.Linq.ISingleResult(Of SpDenniObjednavkaCrosstabSourceResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDenniPoctyKlientu")>  _
	Public Function SpDenniPoctyKlientu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpDenniPoctyKlientuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpDenniPoctyKlientuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDenniSeznamStravniku")>  _
	Public Function SpDenniSeznamStravniku(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As System.Data.Linq.ISingleResult(Of SpDenniSeznamStravnikuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, okrsek).ReturnValue,System.Data.Linq.ISingleResult(Of SpDenniSeznamStravnikuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spDenniSeznamStravniku2")>  _
	Public Function SpDenniSeznamStravniku2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As System.Data.Linq.ISingleResult(Of SpDenniSeznamStravniku2Result)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, okrsek).ReturnValue,System.Data.Linq.ISingleResult(Of SpDenniSeznamStravniku2Result))
	End Function
	
End Class
