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
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintPracovniciObedy")>  _
	Public Function SpPrintPracovniciObedy(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPrintPracovniciObedyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintPracovniciObedyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintPracovniciTelefony")>  _
	Public Function SpPrintPracovniciTelefony(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal status As System.Nullable(Of Integer)) As ISingleResult(Of SpPrintPracovniciTelefonyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), status)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintPracovniciTelefonyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintQRKlient")>  _
	Public Function SpPrintQRKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobalServerName", DbType:="VarChar(256)")> ByVal globalServerName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobaldbName", DbType:="VarChar(128)")> ByVal globaldbName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintQRKlientResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, globalServerName, globaldbName, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintQRKlientResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintQRKlientCas")>  _
	Public Function SpPrintQRKlientCas(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobalServerName", DbType:="VarChar(256)")> ByVal globalServerName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobaldbName", DbType:="VarChar(128)")> ByVal globaldbName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintQRKlientCasResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, globalServerName, globaldbName, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintQRKlientCasResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintQRKlientMulti")>  _
	Public Function SpPrintQRKlientMulti(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobalServerName", DbType:="VarChar(256)")> ByVal globalServerName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobaldbName", DbType:="VarChar(128)")> ByVal globaldbName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintQRKlientMultiResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, globalServerName, globaldbName, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintQRKlientMultiResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintQRKlientMultiBezCasu")>  _
	Public Function SpPrintQRKlientMultiBezCasu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobalServerName", DbType:="VarChar(256)")> ByVal globalServerName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobaldbName", DbType:="VarChar(128)")> ByVal globaldbName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintQRKlientMultiBezCasuResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, globalServerName, globaldbName, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintQRKlientMultiBezCasuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintQRKlientZaznam")>  _
	Public Function SpPrintQRKlientZaznam(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobalServerName", DbType:="VarChar(256)")> ByVal globalServerName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobaldbName", DbType:="VarChar(128)")> ByVal globaldbName As String) As ISingleResult(Of SpPrintQRKlientZaznamResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, globalServerName, globaldbName)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintQRKlientZaznamResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintQRUkonyCas")>  _
	Public Function SpPrintQRUkonyCas(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobalServerName", DbType:="VarChar(256)")> ByVal globalServerName As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="GlobaldbName", DbType:="VarChar(128)")> ByVal globaldbName As String) As ISingleResult(Of SpPrintQRUkonyCasResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, globalServerName, globaldbName)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintQRUkonyCasResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintRA")>  _
	Public Function SpPrintRA(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintRAResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumod, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintRAResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStatistikaRocniCenaPeceKlientMesic")>  _
	Public Function SpPrintStatistikaRocniCenaPeceKlientMesic(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpPrintStatistikaRocniCenaPeceKlientMesicResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStatistikaRocniCenaPeceKlientMesicResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStatistikaUkonyForma")>  _
	Public Function SpPrintStatistikaUkonyForma(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintStatistikaUkonyFormaResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStatistikaUkonyFormaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStatistikaUkonyFormaCelkem")>  _
	Public Function SpPrintStatistikaUkonyFormaCelkem(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintStatistikaUkonyFormaCelkemResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStatistikaUkonyFormaCelkemResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStiznosti")>  _
	Public Function SpPrintStiznosti(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPrintStiznostiResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStiznostiResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStiznostiSeznam")>  _
	Public Function SpPrintStiznostiSeznam(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As ISingleResult(Of SpPrintStiznostiSeznamResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStiznostiSeznamResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStiznostiSeznamOznacenym")>  _
	Public Function SpPrintStiznostiSeznamOznacenym(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPrintStiznostiSeznamOznacenymResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStiznostiSeznamOznacenymResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintStravenky")>  _
	Public Function SpPrintStravenky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(MAX)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintStravenkyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, datumod, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintStravenkyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintTrzbySkutecneVsMaximalni")>  _
	Public Function SpPrintTrzbySkutecneVsMaximalni(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintTrzbySkutecneVsMaximalniResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintTrzbySkutecneVsMaximalniResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintTrzbySkutecneVsMaximalniKlienti")>  _
	Public Function SpPrintTrzbySkutecneVsMaximalniKlienti(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintTrzbySkutecneVsMaximalniKlientiResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintTrzbySkutecneVsMaximalniKlientiResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintVzdelavani")>  _
	Public Function SpPrintVzdelavani(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(MAX)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpPrintVzdelavaniResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID, datumOd, datumDo)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintVzdelavaniResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintZamkyKlient")>  _
	Public Function SpPrintZamkyKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As ISingleResult(Of SpPrintZamkyKlientResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, klient)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrintZamkyKlientResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrumernyVekKlientu")>  _
	Public Function SpPrumernyVekKlientu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Rok", DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As ISingleResult(Of SpPrumernyVekKlientuResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok)
		Return CType(result.ReturnValue,ISingleResult(Of SpPrumernyVekKlientuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginCilSkupiny")>  _
	Public Function SpPS9BeginCilSkupiny() As ISingleResult(Of SpPS9BeginCilSkupinyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginCilSkupinyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginKontakty")>  _
	Public Function SpPS9BeginKontakty(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klicovy", DbType:="VarChar(100)")> ByVal klicovy As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(100)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasavs", DbType:="VarChar(150)")> ByVal trasavs As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPS", DbType:="VarChar(150)")> ByVal dPS As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Ulice", DbType:="VarChar(100)")> ByVal ulice As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PSC", DbType:="VarChar(100)")> ByVal pSC As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Mesto", DbType:="VarChar(100)")> ByVal mesto As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Lekar", DbType:="VarChar(100)")> ByVal lekar As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klic", DbType:="VarChar(150)")> ByVal klic As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Ukon", DbType:="VarChar(150)")> ByVal ukon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PouzeUkon", DbType:="VarChar(150)")> ByVal pouzeUkon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SKUPINA1", DbType:="VarChar(255)")> ByVal sKUPINA1 As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SKUPINA2", DbType:="VarChar(255)")> ByVal sKUPINA2 As String) As ISingleResult(Of SpPS9BeginKontaktyResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), status, okrsek, klicovy, pecovatelka, trasavs, dPS, ulice, pSC, mesto, lekar, klic, ukon, pouzeUkon, donator, sKUPINA1, sKUPINA2)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginKontaktyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginObed")>  _
	Public Function SpPS9BeginObed(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TypStravnika", DbType:="Int")> ByVal typStravnika As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPS9BeginObedResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, trasa, okrsek, jenPlatici, typStravnika, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginObedResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginObedNEW")>  _
	Public Function SpPS9BeginObedNEW(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TypStravnika", DbType:="Int")> ByVal typStravnika As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPS9BeginObedNEWResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, trasa, okrsek, jenPlatici, typStravnika, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginObedNEWResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginObedV")>  _
	Public Function SpPS9BeginObedV(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TypStravnika", DbType:="Int")> ByVal typStravnika As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPS9BeginObedVResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, trasa, okrsek, jenPlatici, typStravnika, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginObedVResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginObedV_NEW")>  _
	Public Function SpPS9BeginObedV_NEW(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TypStravnika", DbType:="Int")> ByVal typStravnika As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPS9BeginObedV_NEWResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, trasa, okrsek, jenPlatici, typStravnika, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginObedV_NEWResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginObedV2")>  _
	Public Function SpPS9BeginObedV2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TypStravnika", DbType:="Int")> ByVal typStravnika As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPS9BeginObedV2Result)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, trasa, okrsek, jenPlatici, typStravnika, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginObedV2Result))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPS9BeginObedV2_NEW")>  _
	Public Function SpPS9BeginObedV2_NEW(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Zaokrouhleni", DbType:="TinyInt")> ByVal zaokrouhleni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(200)")> ByVal trasa As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="JenPlatici", DbType:="Bit")> ByVal jenPlatici As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="TypStravnika", DbType:="Int")> ByVal typStravnika As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As ISingleResult(Of SpPS9BeginObedV2_NEWResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, zaokrouhleni, trasa, okrsek, jenPlatici, typStravnika, seznamID)
		Return CType(result.ReturnValue,ISingleResult(Of SpPS9BeginObedV2_NEWResult))
	End Function
	
End Class
