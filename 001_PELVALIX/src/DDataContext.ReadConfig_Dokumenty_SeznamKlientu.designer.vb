Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports System.Reflection


Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spReadConfig")>  _
    Public Function SpReadConfig() As System.Data.Linq.ISingleResult(Of SpReadConfigResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpReadConfigResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spReadUserComboConfig")>  _
    Public Function SpReadUserComboConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(64)")> ByVal form As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(64)")> ByVal combo_name As String) As System.Data.Linq.ISingleResult(Of SpReadUserComboConfigResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uzivatel, form, combo_name)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpReadUserComboConfigResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spReadUserConfig")>  _
    Public Function SpReadUserConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal username As String) As System.Data.Linq.ISingleResult(Of SpReadUserConfigResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), username)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpReadUserConfigResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spReadUserGridConfig")>  _
    Public Function SpReadUserGridConfig(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal username As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Agenda", DbType:="NVarChar(128)")> ByVal agenda As String) As System.Data.Linq.ISingleResult(Of SpReadUserGridConfigResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), username, agenda)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpReadUserGridConfigResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spReadUserGridConfigPopup")>  _
    Public Function SpReadUserGridConfigPopup(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Login", DbType:="NVarChar(128)")> ByVal login As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Agenda", DbType:="NVarChar(128)")> ByVal agenda As String) As System.Data.Linq.ISingleResult(Of SpReadUserGridConfigPopupResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), login, agenda)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpReadUserGridConfigPopupResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRekapitulaceSpojenychStvrzenek")>  _
    Public Function SpRekapitulaceSpojenychStvrzenek(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpRekapitulaceSpojenychStvrzenekResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, skupinaUkonu, seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRekapitulaceSpojenychStvrzenekResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRekapitulaceSpojenychStvrzenekDopredu")>  _
    Public Function SpRekapitulaceSpojenychStvrzenekDopredu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpRekapitulaceSpojenychStvrzenekDopreduResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, skupinaUkonu, seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRekapitulaceSpojenychStvrzenekDopreduResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRekapitulaceSpojenychStvrzenekDopreduVratka")>  _
    Public Function SpRekapitulaceSpojenychStvrzenekDopreduVratka(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumod, datumDo, skupinaUkonu, seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRekapitulaceSpojenychStvrzenekDopreduVratkaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRekapitulaceStvrzenek")>  _
    Public Function SpRekapitulaceStvrzenek(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpRekapitulaceStvrzenekResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumod, datumDo, skupinaUkonu, seznamID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRekapitulaceStvrzenekResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRozborPece")>  _
    Public Function SpRozborPece(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpRozborPeceResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRozborPeceResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRozborPeceDPS")>  _
    Public Function SpRozborPeceDPS(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpRozborPeceDPSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRozborPeceDPSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spRozhodnutiTisk")>  _
    Public Function SpRozhodnutiTisk(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="RozhodnutiID", DbType:="Int")> ByVal rozhodnutiID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpRozhodnutiTiskResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rozhodnutiID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpRozhodnutiTiskResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSaveDokumentKlient")>  _
    Public Function SpSaveDokumentKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DOKUMENT", DbType:="VarBinary(MAX)")> ByVal dOKUMENT As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght, dOKUMENT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSaveDokumentKnihaDPS")>  _
    Public Function SpSaveDokumentKnihaDPS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DOKUMENT", DbType:="VarBinary(MAX)")> ByVal dOKUMENT As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght, dOKUMENT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSaveDokumentKontrola")>  _
    Public Function SpSaveDokumentKontrola(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DOKUMENT", DbType:="VarBinary(MAX)")> ByVal dOKUMENT As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght, dOKUMENT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSaveDokumentPracovnik")>  _
    Public Function SpSaveDokumentPracovnik(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DOKUMENT", DbType:="VarBinary(MAX)")> ByVal dOKUMENT As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght, dOKUMENT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSaveDokumentUdalost")>  _
    Public Function SpSaveDokumentUdalost(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal dokumentID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal offset As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal lenght As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DOKUMENT", DbType:="VarBinary(MAX)")> ByVal dOKUMENT As System.Data.Linq.Binary) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dokumentID, offset, lenght, dOKUMENT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSetDBVersion")>  _
    Public Function SpSetDBVersion(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Version", DbType:="SmallInt")> ByVal version As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), version)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSetDBVersion4")>  _
    Public Function SpSetDBVersion4(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Version", DbType:="SmallInt")> ByVal version As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), version)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamBezplatnychVObdobi")>  _
    Public Function SpSeznamBezplatnychVObdobi(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpSeznamBezplatnychVObdobiResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamBezplatnychVObdobiResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamCisobeda")>  _
    Public Function SpSeznamCisobeda() As System.Data.Linq.ISingleResult(Of SpSeznamCisobedaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamCisobedaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamCivilista")>  _
    Public Function SpSeznamCivilista(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal aktualni As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamCivilistaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), aktualni)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamCivilistaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamDokumentu")>  _
    Public Function SpSeznamDokumentu(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal agenda As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal jePravoKlient As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal jePravoPracovnik As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal jePravoKontrola As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal jePravoAdmin As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String) As System.Data.Linq.ISingleResult(Of SpSeznamDokumentuResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, agenda, jePravoKlient, jePravoPracovnik, okrsek, jePravoKontrola, jePravoAdmin, uzivatel)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamDokumentuResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamDokumentyKlient")>  _
    Public Function SpSeznamDokumentyKlient(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKlientResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKlientResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamDokumentyKnihaDPS")>  _
    Public Function SpSeznamDokumentyKnihaDPS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal kniha As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKnihaDPSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), kniha)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKnihaDPSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamDokumentyKontrola")>  _
    Public Function SpSeznamDokumentyKontrola(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal kontrola As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKontrolaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), kontrola)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKontrolaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamDokumentyPracovnik")>  _
    Public Function SpSeznamDokumentyPracovnik(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamDokumentyPracovnikResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamDokumentyPracovnikResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamDokumentyUdalost")>  _
    Public Function SpSeznamDokumentyUdalost(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal udalost As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamDokumentyUdalostResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), udalost)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamDokumentyUdalostResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamIPP")>  _
    Public Function SpSeznamIPP(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="StatusIPP", DbType:="Int")> ByVal statusIPP As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOdRevize", DbType:="DateTime")> ByVal datumOdRevize As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDoRevize", DbType:="DateTime")> ByVal datumDoRevize As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpSeznamIPPResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, status, okrsek, statusIPP, datumOdRevize, datumDoRevize)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamIPPResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamIPPKlienta")>  _
    Public Function SpSeznamIPPKlienta(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamIPPKlientaResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamIPPKlientaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamIPPUzaverky")>  _
    Public Function SpSeznamIPPUzaverky() As System.Data.Linq.ISingleResult(Of SpSeznamIPPUzaverkyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamIPPUzaverkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKlientuABO")>  _
    Public Function SpSeznamKlientuABO() As System.Data.Linq.ISingleResult(Of SpSeznamKlientuABOResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKlientuABOResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKlientuComboCheckSum")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpSeznamKlientuComboCheckSumResult1)),  _
     Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpSeznamKlientuComboCheckSumResult2))>  _
    Public Function SpSeznamKlientuComboCheckSum() As System.Data.Linq.IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKlientuCtecky")>  _
    Public Function SpSeznamKlientuCtecky() As System.Data.Linq.ISingleResult(Of SpSeznamKlientuCteckyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKlientuCteckyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKlientuExtraComboCheckSum")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpSeznamKlientuExtraComboCheckSumResult1)),  _
     Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpSeznamKlientuExtraComboCheckSumResult2))>  _
    Public Function SpSeznamKlientuExtraComboCheckSum() As System.Data.Linq.IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKlientuSearch")>  _
    Public Function SpSeznamKlientuSearch(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamKlientuSearchResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), status)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKlientuSearchResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKlientuSPlatnouSmlouvou")>  _
    Public Function SpSeznamKlientuSPlatnouSmlouvou(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KeDni", DbType:="DateTime")> ByVal keDni As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpSeznamKlientuSPlatnouSmlouvouResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), keDni)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKlientuSPlatnouSmlouvouResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKontrolaUzaverky")>  _
    Public Function SpSeznamKontrolaUzaverky() As System.Data.Linq.ISingleResult(Of SpSeznamKontrolaUzaverkyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKontrolaUzaverkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKSS")>  _
    Public Function SpSeznamKSS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal statusKlient As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamKSSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, status, statusKlient)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKSSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamKSSPolozkyDlePotreby")>  _
    Public Function SpSeznamKSSPolozkyDlePotreby(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal kss As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal potreba As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpSeznamKSSPolozkyDlePotrebyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), kss, potreba)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of SpSeznamKSSPolozkyDlePotrebyResult))
    End Function
End Class
