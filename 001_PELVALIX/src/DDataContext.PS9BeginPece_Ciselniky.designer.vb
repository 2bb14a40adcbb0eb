Partial Public Class DDataContext
	Inherits System.Data.Linq.DataContext
	
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPece")>  _
    Public Function SpPS9BeginPece(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="VcetneNul", DbType:="Bit")> ByVal vcetneNul As Global.System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Ukon", DbType:="VarChar(200)")> ByVal ukon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Placeni", DbType:="VarChar(200)")> ByVal placeni As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(150)")> ByVal pecovatelka As String) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPeceResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, okrsek, vcetneNul, ukon, placeni, seznamID, donator, pecovatelka)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPeceResult))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPece2014")>
    Public Function SpPS9BeginPece2014(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Ukon", DbType:="VarChar(200)")> ByVal ukon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Placeni", DbType:="VarChar(200)")> ByVal placeni As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(150)")> ByVal pecovatelka As String) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece2014Result)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, okrsek, ukon, placeni, seznamID, donator, pecovatelka)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece2014Result))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPece2014AddOn")>
    Public Function SpPS9BeginPece2014AddOn(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece2014AddOnResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece2014AddOnResult))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPece2014AddOnZamek")>
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpPS9BeginPece2014AddOnZamekResult1))>
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpPS9BeginPece2014AddOnZamekResult2))>
    Public Function SpPS9BeginPece2014AddOnZamek(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.IMultipleResults
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue, Global.System.Data.Linq.IMultipleResults)
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPece80HodinKlienti")>
    Public Function SpPS9BeginPece80HodinKlienti(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal testCena As Global.System.Nullable(Of Integer)) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece80HodinKlientiResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, testCena)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece80HodinKlientiResult))
    End Function
	
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPece80HodinPece")>
    Public Function SpPS9BeginPece80HodinPece(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal klient As Global.System.Nullable(Of Integer)) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece80HodinPeceResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, klient)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPece80HodinPeceResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPlatba")>  _
	Public Function SpPS9BeginPlatba(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(200)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPlatbaResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator)
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPlatbaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginPracovnik")>  _
	Public Function SpPS9BeginPracovnik() As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPracovnikResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9BeginPracovnikResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginSmlouva")>  _
    Public Function SpPS9BeginSmlouva(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(200)")> ByVal rsablona As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatne", DbType:="Bit")> ByVal jenPlatne As Global.System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dzahajeniOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dzahajeniDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSmlouvaResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), okrsek, rsablona, jenPlatne, dzahajeniOd, dzahajeniDo)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSmlouvaResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginSmlouvaUkony")>  _
    Public Function SpPS9BeginSmlouvaUkony(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(200)")> ByVal ukon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(200)")> ByVal rsablona As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatne", DbType:="Bit")> ByVal jenPlatne As Global.System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dzahajeniOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dzahajeniDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSmlouvaUkonyResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), ukon, okrsek, donator, rsablona, jenPlatne, dzahajeniOd, dzahajeniDo)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSmlouvaUkonyResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginSpojenaPlatba")>  _
    Public Function SpPS9BeginSpojenaPlatba(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(200)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSpojenaPlatbaResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSpojenaPlatbaResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginSpojenaPlatbaDopredu")>
    Public Function SpPS9BeginSpojenaPlatbaDopredu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(200)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSpojenaPlatbaDopreduResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSpojenaPlatbaDopreduResult))
    End Function

    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginSpojenaPlatbaDopreduVratka")>
    Public Function SpPS9BeginSpojenaPlatbaDopreduVratka(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(200)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="VarChar(200)")> ByVal skupinaUkonu As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOd, datumDo, zaokrouhleni, okrsek, pecovatelka, skupinaUkonu, trasa, seznamID, donator)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginTrasy")>  _
	Public Function SpPS9BeginTrasy() As Global.System.Data.Linq.ISingleResult(Of SpPS9BeginTrasyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9BeginTrasyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisAuta")>  _
	Public Function SpPS9CisAuta() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisAutaResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisAutaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisDiety")>  _
	Public Function SpPS9CisDiety() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisDietyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisDietyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisDuchody")>  _
	Public Function SpPS9CisDuchody() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisDuchodyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisDuchodyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisDuvodyUkonceni")>  _
	Public Function SpPS9CisDuvodyUkonceni() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisDuvodyUkonceniResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisDuvodyUkonceniResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisFunkce")>  _
	Public Function SpPS9CisFunkce() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisFunkceResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisFunkceResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisKategorieUkonu")>  _
	Public Function SpPS9CisKategorieUkonu() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisKategorieUkonuResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisKategorieUkonuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisKlice")>  _
	Public Function SpPS9CisKlice() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisKliceResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisKliceResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisLekari")>  _
	Public Function SpPS9CisLekari() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisLekariResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisLekariResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisObecniUrady")>  _
	Public Function SpPS9CisObecniUrady() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisObecniUradyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisObecniUradyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spps9CisobedaInsert")>  _
	Public Function Spps9CisobedaInsert(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByRef id As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zkratka", DbType:="VarChar(3)")> ByVal zkratka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Nazev", DbType:="VarChar(50)")> ByVal nazev As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal cenaobeda As Global.System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallMoney")> ByVal cenaobedap As Global.System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo), id, zkratka, nazev, cenaobeda, cenaobedap)
		id = CType(result.GetParameterValue(0),Global.System.Nullable(Of Byte))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisOkrsky")>  _
	Public Function SpPS9CisOkrsky() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisOkrskyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisOkrskyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisOsobniCile")>  _
	Public Function SpPS9CisOsobniCile() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisOsobniCileResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisOsobniCileResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisPaliva")>  _
	Public Function SpPS9CisPaliva() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisPalivaResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisPalivaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisPlatyPracovniku")>  _
	Public Function SpPS9CisPlatyPracovniku() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisPlatyPracovnikuResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisPlatyPracovnikuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisPohyblivost")>  _
	Public Function SpPS9CisPohyblivost() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisPohyblivostResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisPohyblivostResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisPokladny")>  _
	Public Function SpPS9CisPokladny() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisPokladnyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisPokladnyResult))
	End Function
	
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisPracoviste")>
    Public Function SpPS9CisPracoviste() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisPracovisteResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo))
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9CisPracovisteResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisPrispevatele")>  _
	Public Function SpPS9CisPrispevatele() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisPrispevateleResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisPrispevateleResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisSkupinyUkonu")>  _
	Public Function SpPS9CisSkupinyUkonu() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisSkupinyUkonuResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisSkupinyUkonuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisSvatky")>  _
	Public Function SpPS9CisSvatky() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisSvatkyResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisSvatkyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisTankovani")>  _
    Public Function SpPS9CisTankovani(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As Global.System.Nullable(Of Date)) As Global.System.Data.Linq.ISingleResult(Of SpPS9CisTankovaniResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(), System.Reflection.MethodInfo), datumOD, datumDo)
        Return CType(result.ReturnValue, Global.System.Data.Linq.ISingleResult(Of SpPS9CisTankovaniResult))
    End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisTypyBytu")>  _
	Public Function SpPS9CisTypyBytu() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisTypyBytuResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisTypyBytuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisVelikostiBytu")>  _
	Public Function SpPS9CisVelikostiBytu() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisVelikostiBytuResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisVelikostiBytuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisZdrojKontaktu")>  _
	Public Function SpPS9CisZdrojKontaktu() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisZdrojKontaktuResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisZdrojKontaktuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisZivMinDomacnost")>  _
	Public Function SpPS9CisZivMinDomacnost() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisZivMinDomacnostResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisZivMinDomacnostResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9CisZivMinVyziva")>  _
	Public Function SpPS9CisZivMinVyziva() As Global.System.Data.Linq.ISingleResult(Of SpPS9CisZivMinVyzivaResult)
		Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod(),System.Reflection.MethodInfo))
		Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of SpPS9CisZivMinVyzivaResult))
	End Function
	
End Class
