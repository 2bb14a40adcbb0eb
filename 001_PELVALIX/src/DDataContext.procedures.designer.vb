Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection


Partial Public Class DDataContext
    Inherits System.Data.Linq.DataContext
    
    <[Function](Name:="dbo.spZALOZPRAVA")>  _
    Public Function SpZALOZPRAVA(<Parameter(Name:="NAZEV", DbType:="NVarChar(128)")> ByVal nAZEV As String, <Parameter(DbType:="NVarChar(128)")> ByVal vlastnik As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nAZEV, vlastnik)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZalozPrevodku")>  _
    Public Function SpZalozPrevodku(<Parameter(Name:="VizDoklad", DbType:="VarChar(10)")> ByVal vizDoklad As String, <Parameter(Name:="SkladFrom", DbType:="Int")> ByVal skladFrom As System.Nullable(Of Integer), <Parameter(Name:="SkladTo", DbType:="Int")> ByVal skladTo As System.Nullable(Of Integer), <Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Parameter(DbType:="VarChar(100)")> ByVal temptable As String, <Parameter(DbType:="VarChar(80)")> ByVal legenda As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), vizDoklad, skladFrom, skladTo, datum, temptable, legenda)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZalozPrijemku")>  _
    Public Function SpZalozPrijemku(<Parameter(Name:="VizDoklad", DbType:="VarChar(10)")> ByVal vizDoklad As String, <Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Parameter(DbType:="VarChar(100)")> ByVal temptable As String, <Parameter(Name:="LEGENDA", DbType:="VarChar(80)")> ByVal lEGENDA As String, <Parameter(Name:="SkladID", DbType:="Int")> ByVal skladID As System.Nullable(Of Integer)) As ISingleResult(Of SpZalozPrijemkuResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), vizDoklad, datum, temptable, lEGENDA, skladID)
        Return CType(result.ReturnValue,ISingleResult(Of SpZalozPrijemkuResult))
    End Function
    
    <[Function](Name:="dbo.spZalozVydejku")>  _
    Public Function SpZalozVydejku(<Parameter(Name:="VizDoklad", DbType:="VarChar(10)")> ByVal vizDoklad As String, <Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Parameter(DbType:="VarChar(100)")> ByVal temptable As String, <Parameter(Name:="LEGENDA", DbType:="VarChar(80)")> ByVal lEGENDA As String, <Parameter(Name:="SkladID", DbType:="Int")> ByVal skladID As System.Nullable(Of Integer)) As ISingleResult(Of SpZalozVydejkuResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), vizDoklad, datum, temptable, lEGENDA, skladID)
        Return CType(result.ReturnValue,ISingleResult(Of SpZalozVydejkuResult))
    End Function
    
    <[Function](Name:="dbo.spZamekKlientCreate"),  _
     ResultType(GetType(SpZamekKlientCreateResult))>  _
    Public Function SpZamekKlientCreate(<Parameter(DbType:="VarChar(8000)")> ByVal klienti As String, <Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal typZamku As System.Nullable(Of Integer)) As IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klienti, datumOd, datumDo, typZamku)
        Return CType(result.ReturnValue,IMultipleResults)
    End Function
    
    <[Function](Name:="dbo.spZamekKlientUnlock")>  _
    Public Function SpZamekKlientUnlock(<Parameter(DbType:="VarChar(8000)")> ByVal klienti As String, <Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klienti, datumOd, datumDo)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZkontrolujSazby")>  _
    Public Function SpZkontrolujSazby(<Parameter(Name:="DATUMOD", DbType:="DateTime")> ByVal dATUMOD As System.Nullable(Of Date), <Parameter(Name:="DATUMDO", DbType:="DateTime")> ByVal dATUMDO As System.Nullable(Of Date)) As ISingleResult(Of SpZkontrolujSazbyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dATUMOD, dATUMDO)
        Return CType(result.ReturnValue,ISingleResult(Of SpZkontrolujSazbyResult))
    End Function
    
    <[Function](Name:="dbo.spZmenCenuObeda")>  _
    Public Function SpZmenCenuObeda(<Parameter(Name:="UkonID", DbType:="Int")> ByVal ukonID As System.Nullable(Of Integer), <Parameter(Name:="StaraCena", DbType:="Money")> ByVal staraCena As System.Nullable(Of Decimal), <Parameter(Name:="NovaCena", DbType:="Money")> ByVal novaCena As System.Nullable(Of Decimal), <Parameter(Name:="DoSeznamu", DbType:="Bit")> ByVal doSeznamu As System.Nullable(Of Boolean), <Parameter(Name:="DoRozhodnuti", DbType:="Bit")> ByVal doRozhodnuti As System.Nullable(Of Boolean), <Parameter(Name:="DoBudoucich", DbType:="Bit")> ByVal doBudoucich As System.Nullable(Of Boolean), <Parameter(Name:="DoPece", DbType:="Bit")> ByVal doPece As System.Nullable(Of Boolean), <Parameter(Name:="DoPeceOd", DbType:="DateTime")> ByVal doPeceOd As System.Nullable(Of Date), <Parameter(Name:="DoPeceDo", DbType:="DateTime")> ByVal doPeceDo As System.Nullable(Of Date), <Parameter(Name:="DoKaret", DbType:="Bit")> ByVal doKaret As System.Nullable(Of Boolean), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), ukonID, staraCena, novaCena, doSeznamu, doRozhodnuti, doBudoucich, doPece, doPeceOd, doPeceDo, doKaret, okrsek)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZmenCenuUkonu")>  _
    Public Function SpZmenCenuUkonu(<Parameter(Name:="UkonID", DbType:="Int")> ByVal ukonID As System.Nullable(Of Integer), <Parameter(Name:="StaraCena", DbType:="Money")> ByVal staraCena As System.Nullable(Of Decimal), <Parameter(Name:="NovaCena", DbType:="Money")> ByVal novaCena As System.Nullable(Of Decimal), <Parameter(Name:="DoSeznamu", DbType:="Bit")> ByVal doSeznamu As System.Nullable(Of Boolean), <Parameter(Name:="DoRozhodnuti", DbType:="Bit")> ByVal doRozhodnuti As System.Nullable(Of Boolean), <Parameter(Name:="DoBudoucich", DbType:="Bit")> ByVal doBudoucich As System.Nullable(Of Boolean), <Parameter(Name:="DoPece", DbType:="Bit")> ByVal doPece As System.Nullable(Of Boolean), <Parameter(Name:="DoPeceOd", DbType:="DateTime")> ByVal doPeceOd As System.Nullable(Of Date), <Parameter(Name:="DoPeceDo", DbType:="DateTime")> ByVal doPeceDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), ukonID, staraCena, novaCena, doSeznamu, doRozhodnuti, doBudoucich, doPece, doPeceOd, doPeceDo, okrsek)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZmenKlicoveho")>  _
    Public Function SpZmenKlicoveho(<Parameter(Name:="Stara", DbType:="Int")> ByVal stara As System.Nullable(Of Integer), <Parameter(Name:="Nova", DbType:="Int")> ByVal nova As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), stara, nova)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZmenPecovatelku")>  _
    Public Function SpZmenPecovatelku(<Parameter(Name:="Stara", DbType:="Int")> ByVal stara As System.Nullable(Of Integer), <Parameter(Name:="Nova", DbType:="Int")> ByVal nova As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), stara, nova)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZmeny")>  _
    Public Function SpZmeny(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Parameter(Name:="Oproti", DbType:="DateTime")> ByVal oproti As System.Nullable(Of Date)) As ISingleResult(Of SpZmenyResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum, oproti)
        Return CType(result.ReturnValue,ISingleResult(Of SpZmenyResult))
    End Function
    
    <[Function](Name:="dbo.spZrusitDvojici")>  _
    Public Function SpZrusitDvojici(<Parameter(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(Name:="Partner", DbType:="Int")> ByVal partner As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, partner)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZrusUzaverkuIPP")>  _
    Public Function SpZrusUzaverkuIPP(<Parameter(DbType:="Int")> ByVal zamekID As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), zamekID)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZrusUzavirkuKontrola")>  _
    Public Function SpZrusUzavirkuKontrola(<Parameter(DbType:="Int")> ByVal zamekID As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), zamekID)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZrusUzavirkuOdprac")>  _
    Public Function SpZrusUzavirkuOdprac(<Parameter(DbType:="Int")> ByVal zamekID As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), zamekID)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZrychli")>  _
    Public Function SpZrychli() As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.spZTPTP")>  _
    Public Function SpZTPTP(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As ISingleResult(Of SpZTPTPResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek)
        Return CType(result.ReturnValue,ISingleResult(Of SpZTPTPResult))
    End Function
    
    <[Function](Name:="dbo.ZavislostKeDni", IsComposable:=true)>  _
    Public Function ZavislostKeDni(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="DateTime")> ByVal kedni As System.Nullable(Of Date)) As <Parameter(DbType:="Int")> System.Nullable(Of Integer)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, kedni).ReturnValue,System.Nullable(Of Integer))
    End Function
    
    <[Function](Name:="dbo.ZavislostKeDniStupen", IsComposable:=true)>  _
    Public Function ZavislostKeDniStupen(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="DateTime")> ByVal kedni As System.Nullable(Of Date)) As <Parameter(DbType:="NVarChar(2)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, kedni).ReturnValue,String)
    End Function
End Class
