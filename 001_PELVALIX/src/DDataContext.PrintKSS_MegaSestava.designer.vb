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
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintHodnoceniSobestacnosti")>  _
    Public Function SpPrintHodnoceniSobestacnosti(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintHodnoceniSobestacnostiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintHodnoceniSobestacnostiResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintIPPNeexistujici")>  _
    Public Function SpPrintIPPNeexistujici(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintIPPNeexistujiciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintIPPNeexistujiciResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKlientiTelefony")>  _
    Public Function SpPrintKlientiTelefony(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klicovy", DbType:="VarChar(100)")> ByVal klicovy As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(100)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasavs", DbType:="VarChar(150)")> ByVal trasavs As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DPS", DbType:="VarChar(150)")> ByVal dPS As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Ulice", DbType:="VarChar(100)")> ByVal ulice As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PSC", DbType:="VarChar(100)")> ByVal pSC As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Mesto", DbType:="VarChar(100)")> ByVal mesto As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Lekar", DbType:="VarChar(100)")> ByVal lekar As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klic", DbType:="VarChar(150)")> ByVal klic As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Ukon", DbType:="VarChar(150)")> ByVal ukon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PouzeUkon", DbType:="VarChar(150)")> ByVal pouzeUkon As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String) As System.Data.Linq.ISingleResult(Of SpPrintKlientiTelefonyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), status, okrsek, klicovy, pecovatelka, trasavs, dPS, ulice, pSC, mesto, lekar, klic, ukon, pouzeUkon, donator)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKlientiTelefonyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKlientiUkonyNevyuzite")>  _
    Public Function SpPrintKlientiUkonyNevyuzite(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKlientiUkonyNevyuziteResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKlientiUkonyNevyuziteResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKlientZavislosti")>  _
    Public Function SpPrintKlientZavislosti() As System.Data.Linq.ISingleResult(Of SpPrintKlientZavislostiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKlientZavislostiResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKlientZavislostiObdobi")>  _
    Public Function SpPrintKlientZavislostiObdobi(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKlientZavislostiObdobiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKlientZavislostiObdobiResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKlientZavislostiObdobiSoucet")>  _
    Public Function SpPrintKlientZavislostiObdobiSoucet(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKlientZavislostiObdobiSoucetResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKlientZavislostiObdobiSoucetResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSS")>  _
    Public Function SpPrintKSS(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPrintKSSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSBezUkonu")>  _
    Public Function SpPrintKSSBezUkonu(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKSSBezUkonuResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSBezUkonuResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSChybejiciKarty")>  _
    Public Function SpPrintKSSChybejiciKarty(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKSSChybejiciKartyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSChybejiciKartyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSNejPotreby")>  _
    Public Function SpPrintKSSNejPotreby(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKSSNejPotrebyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSNejPotrebyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSNejPotrebyDetaily")>  _
    Public Function SpPrintKSSNejPotrebyDetaily(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintKSSNejPotrebyDetailyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSNejPotrebyDetailyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSPomucky")>  _
    Public Function SpPrintKSSPomucky(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal polozka As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintKSSPomuckyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), polozka)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSPomuckyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSResenePotreby")>  _
    Public Function SpPrintKSSResenePotreby(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintKSSResenePotrebyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSResenePotrebyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSResenePotrebyKlienti")>  _
    Public Function SpPrintKSSResenePotrebyKlienti(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintKSSResenePotrebyKlientiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSResenePotrebyKlientiResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintKSSResenePotrebySouhrnne")>  _
    Public Function SpPrintKSSResenePotrebySouhrnne(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintKSSResenePotrebySouhrnneResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rok)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintKSSResenePotrebySouhrnneResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintLogZaznamy")>  _
    Public Function SpPrintLogZaznamy(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(100)")> ByVal entita As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintLogZaznamyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), entita, id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintLogZaznamyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlient")>  _
    Public Function SpPrintMegaSestavaKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientADL")>  _
    Public Function SpPrintMegaSestavaKlientADL(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientADLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientADLResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientDokumenty")>  _
    Public Function SpPrintMegaSestavaKlientDokumenty(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientDokumentyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientDokumentyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientIADL")>  _
    Public Function SpPrintMegaSestavaKlientIADL(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientIADLResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientIADLResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientIPP")>  _
    Public Function SpPrintMegaSestavaKlientIPP(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientIPPResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientIPPResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientKontakty")>  _
    Public Function SpPrintMegaSestavaKlientKontakty(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientKontaktyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientKontaktyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientKontrola")>  _
    Public Function SpPrintMegaSestavaKlientKontrola(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientKontrolaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientKontrolaResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientPece")>  _
    Public Function SpPrintMegaSestavaKlientPece(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPeceResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPeceResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientPeceMesic")>  _
    Public Function SpPrintMegaSestavaKlientPeceMesic(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPeceMesicResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPeceMesicResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientPecePracovnici")>  _
    Public Function SpPrintMegaSestavaKlientPecePracovnici(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPecePracovniciResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPecePracovniciResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientPP")>  _
    Public Function SpPrintMegaSestavaKlientPP(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPPResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientPPResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientUdalosti")>  _
    Public Function SpPrintMegaSestavaKlientUdalosti(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientUdalostiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id, uzivatel)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientUdalostiResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientUkony")>  _
    Public Function SpPrintMegaSestavaKlientUkony(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientUkonyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientUkonyResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMegaSestavaKlientUkonyHistoricke")>  _
    Public Function SpPrintMegaSestavaKlientUkonyHistoricke(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal id As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientUkonyHistorickeResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), id)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMegaSestavaKlientUkonyHistorickeResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMsgAktualni")>  _
    Public Function SpPrintMsgAktualni(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String) As System.Data.Linq.ISingleResult(Of SpPrintMsgAktualniResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uzivatel)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMsgAktualniResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMsgInvolved")>  _
    Public Function SpPrintMsgInvolved(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal udalost As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMsgInvolvedResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), udalost)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMsgInvolvedResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMsgKlienta")>  _
    Public Function SpPrintMsgKlienta(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMsgKlientaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMsgKlientaResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintMsgPracovnika")>  _
    Public Function SpPrintMsgPracovnika(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintMsgPracovnikaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintMsgPracovnikaResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintOdpracDen")>  _
    Public Function SpPrintOdpracDen(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintOdpracDenResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintOdpracDenResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintOdpracMesic")>  _
    Public Function SpPrintOdpracMesic(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintOdpracMesicResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintOdpracMesicResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintOdpracSnimekDneGraf")>  _
    Public Function SpPrintOdpracSnimekDneGraf(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintOdpracSnimekDneGrafResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum, pracovnik)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintOdpracSnimekDneGrafResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintOdpracSnimekDneGrafDetail")>  _
    Public Function SpPrintOdpracSnimekDneGrafDetail(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPrintOdpracSnimekDneGrafDetailResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum, pracovnik)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintOdpracSnimekDneGrafDetailResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintPece80Hodin")>  _
    Public Function SpPrintPece80Hodin(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintPece80HodinResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintPece80HodinResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintPeceKontrola"),  _
     Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpPrintPeceKontrolaResult1)),  _
     Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpPrintPeceKontrolaResult2))>  _
    Public Function SpPrintPeceKontrola(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintPeceObdobi")>  _
    Public Function SpPrintPeceObdobi(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPrintPeceObdobiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintPeceObdobiResult))
    End Function
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode"),  _
     Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintPokladniDoklady")>  _
    Public Function SpPrintPokladniDoklady(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPrintPokladniDokladyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintPokladniDokladyResult))
    End Function
End Class
