Option Strict Off
Option Explicit On

Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
	
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaKlientuTiskAdresy")>  _
    Public Function SpPlachtaKlientuTiskAdresy(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal ukon As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPlachtaKlientuTiskAdresyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), trasa, datumOd, datumDo, razeni, okrsek, ukon).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaKlientuTiskAdresyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaKlientuTypObedaDleTypuTisk")>  _
    Public Function SpPlachtaKlientuTypObedaDleTypuTisk(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CisObeda", DbType:="Int")> ByVal cisObeda As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As System.Data.Linq.ISingleResult(Of SpPlachtaKlientuTypObedaDleTypuTiskResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cisObeda, datumOd, datumDo, razeni, okrsek).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaKlientuTypObedaDleTypuTiskResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaKlientuTypObedaTisk")>  _
    Public Function SpPlachtaKlientuTypObedaTisk(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal ukon As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPlachtaKlientuTypObedaTiskResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), trasa, datumOd, datumDo, razeni, okrsek, ukon).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaKlientuTypObedaTiskResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaPracovniku")>  _
    Public Function SpPlachtaPracovniku(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaPracovnikuPrehledTisk")>  _
    Public Function SpPlachtaPracovnikuPrehledTisk(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String) As System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuPrehledTiskResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, seznamID).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuPrehledTiskResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaPracovnikuTisk")>  _
    Public Function SpPlachtaPracovnikuTisk(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuTiskResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuTiskResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlachtaPracovnikuTiskAdresy")>  _
    Public Function SpPlachtaPracovnikuTiskAdresy(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuTiskAdresyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlachtaPracovnikuTiskAdresyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlanPraceDelete")>  _
    Public Function SpPlanPraceDelete(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ID", DbType:="Int")> ByVal iD As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), iD).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlanPracePecovatelky")>  _
    Public Function SpPlanPracePecovatelky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pracovnik", DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPlanPracePecovatelkyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), pracovnik, datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPlanPracePecovatelkyResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPlanPraceUpdate")>  _
    Public Function SpPlanPraceUpdate(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ID", DbType:="Int")> ByVal iD As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByRef datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef pracovnik As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByRef casod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByRef casdo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(255)")> ByRef poznamka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Money")> ByRef pocet As System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), iD, datum, pracovnik, casod, casdo, poznamka, pocet)
        datum = CType(result.GetParameterValue(1),System.Nullable(Of Date))
        pracovnik = CType(result.GetParameterValue(2),System.Nullable(Of Integer))
        casod = CType(result.GetParameterValue(3),System.Nullable(Of Date))
        casdo = CType(result.GetParameterValue(4),System.Nullable(Of Date))
        poznamka = CType(result.GetParameterValue(5),String)
        pocet = CType(result.GetParameterValue(6),System.Nullable(Of Decimal))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPocetNaTrase")>  _
    Public Function SpPocetNaTrase(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Typ", DbType:="TinyInt")> ByVal typ As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pocet", DbType:="Int")> ByRef pocet As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, trasa, typ, okrsek, pocet)
        pocet = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPoctyObeduPoMesicich")>  _
    Public Function SpPoctyObeduPoMesicich(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Rok", DbType:="Int")> ByVal rok As System.Nullable(Of Integer)) As System.Data.Linq.ISingleResult(Of SpPoctyObeduPoMesicichResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), rok).ReturnValue,System.Data.Linq.ISingleResult(Of SpPoctyObeduPoMesicichResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPohlavi")>  _
    Public Function SpPohlavi(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumdo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPohlaviResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumod, datumdo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPohlaviResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPohybyUctuKlienta")>  _
    Public Function SpPohybyUctuKlienta(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ID", DbType:="Int")> ByVal iD As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Druhpokladny", DbType:="VarChar(100)")> ByVal druhpokladny As String) As System.Data.Linq.ISingleResult(Of SpPohybyUctuKlientaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), iD, druhpokladny).ReturnValue,System.Data.Linq.ISingleResult(Of SpPohybyUctuKlientaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPokladna")>  _
    Public Function SpPokladna(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Rezim", DbType:="Int")> ByVal rezim As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Razeni", DbType:="TinyInt")> ByVal razeni As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Filtr", DbType:="TinyInt")> ByVal filtr As System.Nullable(Of Byte)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), rezim, datumOd, datumDo, razeni, filtr).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPouzeFakultativni")>  _
    Public Function SpPouzeFakultativni(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPouzeFakultativniResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOD, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPouzeFakultativniResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPouzeFakultativni2")>  _
    Public Function SpPouzeFakultativni2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOD", DbType:="DateTime")> ByVal datumOD As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPouzeFakultativni2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOD, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPouzeFakultativni2Result))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPredbeznaObjednavka")>  _
    Public Function SpPredbeznaObjednavka(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaTras", DbType:="VarChar(100)")> ByVal skupinaTras As String) As System.Data.Linq.ISingleResult(Of SpPredbeznaObjednavkaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, skupinaTras).ReturnValue,System.Data.Linq.ISingleResult(Of SpPredbeznaObjednavkaResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrehledUkonuZaMesic")>  _
    Public Function SpPrehledUkonuZaMesic(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SeznamID", DbType:="VarChar(8000)")> ByVal seznamID As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrehledUkonuZaMesicResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), seznamID, datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPrehledUkonuZaMesicResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrehledVratek")>  _
    Public Function SpPrehledVratek(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(255)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="VarChar(255)")> ByVal trasa As String) As System.Data.Linq.ISingleResult(Of SpPrehledVratekResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, okrsek, trasa).ReturnValue,System.Data.Linq.ISingleResult(Of SpPrehledVratekResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPreindexuj")>  _
    Public Function SpPreindexuj() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPremapujUkony")>  _
    Public Function SpPremapujUkony(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="StaraSmlouva", DbType:="Int")> ByVal staraSmlouva As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="NovaSmlouva", DbType:="Int")> ByVal novaSmlouva As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), staraSmlouva, novaSmlouva).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPreplatkyNedoplatky"),  _
     Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpPreplatkyNedoplatkyResult))>  _
    Public Function SpPreplatkyNedoplatky(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ChciPreplatky", DbType:="Bit")> ByVal chciPreplatky As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DruhPokladny", DbType:="VarChar(50)")> ByVal druhPokladny As String) As System.Data.Linq.IMultipleResults
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, chciPreplatky, druhPokladny).ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPreplatkyZaVicemesicu")>  _
    Public Function SpPreplatkyZaVicemesicu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DruhPokladny", DbType:="VarChar(50)")> ByVal druhPokladny As String) As System.Data.Linq.ISingleResult(Of SpPreplatkyZaVicemesicuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo, druhPokladny).ReturnValue,System.Data.Linq.ISingleResult(Of SpPreplatkyZaVicemesicuResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrihlasObedCivilistovi")>  _
    Public Function SpPrihlasObedCivilistovi(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Civilista", DbType:="Int")> ByVal civilista As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="SmallMoney")> ByVal cenaObedaVs As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="SmallMoney")> ByVal cenaObedaNe As System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, civilista, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrihlasObedPracovnikovi")>  _
    Public Function SpPrihlasObedPracovnikovi(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pracovnik", DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVs", DbType:="SmallMoney")> ByVal cenaObedaVs As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="SmallMoney")> ByVal cenaObedaNe As System.Nullable(Of Decimal)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, pracovnik, cenaObedaVs, cenaObedaNe).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrihlasPeciUkonu")>  _
    Public Function SpPrihlasPeciUkonu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Den", DbType:="Int")> ByVal den As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Mesic", DbType:="Int")> ByVal mesic As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Rok", DbType:="Int")> ByVal rok As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="UkonyID", DbType:="Int")> ByVal ukonyID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Stroj", DbType:="TinyInt")> ByVal stroj As System.Nullable(Of Byte)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), den, mesic, rok, ukonyID, stroj).ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrihlasPeciUkonu9")>  _
    Public Function SpPrihlasPeciUkonu9(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="UkonyID", DbType:="Int")> ByVal ukonyID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaVS", DbType:="SmallMoney")> ByVal cenaObedaVS As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CenaObedaNe", DbType:="SmallMoney")> ByVal cenaObedaNe As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="ID", DbType:="Int")> ByRef iD As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Money")> ByRef cenaobeda As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Money")> ByRef cenaukonu As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef cisobeda As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef pecovatelka As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Money")> ByRef pocet As System.Nullable(Of Decimal), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef trasa As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datum, ukonyID, cenaObedaVS, cenaObedaNe, iD, cenaobeda, cenaukonu, cisobeda, pecovatelka, pocet, trasa)
        iD = CType(result.GetParameterValue(4),System.Nullable(Of Integer))
        cenaobeda = CType(result.GetParameterValue(5),System.Nullable(Of Decimal))
        cenaukonu = CType(result.GetParameterValue(6),System.Nullable(Of Decimal))
        cisobeda = CType(result.GetParameterValue(7),System.Nullable(Of Integer))
        pecovatelka = CType(result.GetParameterValue(8),System.Nullable(Of Integer))
        pocet = CType(result.GetParameterValue(9),System.Nullable(Of Decimal))
        trasa = CType(result.GetParameterValue(10),System.Nullable(Of Integer))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintDnuPeceZarok")>  _
    Public Function SpPrintDnuPeceZarok(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpPrintDnuPeceZarokResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumOd, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintDnuPeceZarokResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spPrintDokumentyNejvetsi")>  _
    Public Function SpPrintDokumentyNejvetsi() As System.Data.Linq.ISingleResult(Of SpPrintDokumentyNejvetsiResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,System.Data.Linq.ISingleResult(Of SpPrintDokumentyNejvetsiResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spprintGrafHodinyVObdobi")>  _
    Public Function SpprintGrafHodinyVObdobi(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datumod", DbType:="DateTime")> ByVal datumod As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of SpprintGrafHodinyVObdobiResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), datumod, datumDo).ReturnValue,System.Data.Linq.ISingleResult(Of SpprintGrafHodinyVObdobiResult))
    End Function
    
End Class
