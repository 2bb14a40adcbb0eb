' Exposes SQL Server stored procedures as typed methods on a LINQ to SQL data context, so a caller
' runs a procedure by calling a method whose parameters mirror it. Each method carries a Function
' attribute naming the procedure and Parameter attributes giving each argument's SQL name and
' type. At run time the method passes its own MethodInfo and its arguments, in declaration order,
' to ExecuteMethodCall, which reads those attributes to build and run the command. Row-returning
' procedures come back as an ISingleResult of a result class specific to that procedure. The two
' column-list procedures instead return the integer return status and copy an output string back
' into a ByRef argument.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

Partial Public Class DDataContext
	Inherits System.Data.Linq.DataContext
	
	
	''' <summary>
	''' The Int return mapping means the caller gets the procedure's return status rather than rows.
	''' Because list is ByRef, LINQ to SQL treats List as an input-output parameter, so whatever the
	''' caller passes in is also sent to the server.
	''' </summary>
	<[Function](Name:="dbo.spDevColumnList")>  _
Public Function SpDevColumnList(<Parameter(Name:="TableName", DbType:="VarChar(100)")> ByVal tableName As String, <Parameter(Name:="List", DbType:="VarChar(4000)")> ByRef list As String) As <Parameter(DbType:="Int")> Integer
        ' GetCurrentMethod has to be called inside this method itself, because ExecuteMethodCall
        ' reads the Function and Parameter attributes from the MethodInfo it is given. Moving this
        ' line into a shared helper would describe the helper instead. The arguments that follow
        ' must stay in the same order as the declared parameters.
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), tableName, list)
        ' GetParameterValue takes the zero-based position among the method's parameters: tableName
        ' is 0 and list is 1. Without this assignment the caller's variable would keep the value
        ' it passed in, because ByRef alone does not carry the procedure's output back.
        list = CType(result.GetParameterValue(1),String)
        ' ReturnValue holds the procedure's RETURN status, which is why this call has no result
        ' set to enumerate.
        Return CType(result.ReturnValue,Integer)
    End Function
	
	''' <summary>
	''' Follows the same pattern as SpDevColumnList, with an extra PrimaryKey input before List and
	''' List widened from VarChar(4000) to VarChar(8000).
	''' </summary>
	<[Function](Name:="dbo.spDevColumnList2")>  _
Public Function SpDevColumnList2(<Parameter(Name:="TableName", DbType:="VarChar(100)")> ByVal tableName As String, <Parameter(Name:="PrimaryKey", DbType:="NVarChar(128)")> ByVal primaryKey As String, <Parameter(Name:="List", DbType:="VarChar(8000)")> ByRef list As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), tableName, primaryKey, list)
        ' Inserting primaryKey moved the output to index 2 (tableName 0, primaryKey 1, list 2).
        ' Any further insertion or reordering of parameters needs this index updated, or another
        ' parameter's value is read back into list.
        list = CType(result.GetParameterValue(2),String)
        Return CType(result.ReturnValue,Integer)
    End Function
	
	''' <summary>
	''' The nullable dates let a caller pass Nothing, which LINQ to SQL sends as SQL NULL, so the
	''' procedure decides what an open bound means. Okrsek is a text filter declared as
	''' VarChar(100).
	''' </summary>
	<[Function](Name:="dbo.spDlouhoNeprovedeneUkony")>  _
Public Function SpDlouhoNeprovedeneUkony(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpDlouhoNeprovedeneUkonyResult)
        ' The procedure runs on this call, but the ISingleResult can be enumerated only once. A
        ' caller that binds it and also iterates it, or iterates it twice, should first copy it
        ' with ToList while this context is still alive.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpDlouhoNeprovedeneUkonyResult))
    End Function
	
	''' <summary>
	''' Takes exactly the same arguments as SpDlouhoNeprovedeneUkony and differs only in procedure
	''' and row type. All four SpDlouhoNeprovedeneUkony variants accept one set of caller arguments
	''' unchanged.
	''' </summary>
	<[Function](Name:="dbo.spDlouhoNeprovedeneUkonyDleObci")>  _
Public Function SpDlouhoNeprovedeneUkonyDleObci(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpDlouhoNeprovedeneUkonyDleObciResult)
        ' The generic type in the CType must be the declared return type, because
        ' ExecuteMethodCall builds the result object from this method's signature.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpDlouhoNeprovedeneUkonyDleObciResult))
    End Function
	
	<[Function](Name:="dbo.spDlouhoNeprovedeneUkonyDleObciPodrobne")>  _
Public Function SpDlouhoNeprovedeneUkonyDleObciPodrobne(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpDlouhoNeprovedeneUkonyDleObciPodrobneResult)
        ' This is the third of the four variants sharing the DatumOd, DatumDo, Okrsek signature.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpDlouhoNeprovedeneUkonyDleObciPodrobneResult))
    End Function
	
	<[Function](Name:="dbo.spDlouhoNeprovedeneUkonyPodrobne")>  _
Public Function SpDlouhoNeprovedeneUkonyPodrobne(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpDlouhoNeprovedeneUkonyPodrobneResult)
        ' This variant also shares the VarChar(100) Okrsek width, so a change to that width in the
        ' procedures would need all four attributes updated together.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpDlouhoNeprovedeneUkonyPodrobneResult))
    End Function
	
	''' <summary>
	''' Filters only by a date range, with no district argument. SpDotace, SpDotace2 and SpDotace3
	''' take identical arguments and differ only in procedure and row type.
	''' </summary>
	<[Function](Name:="dbo.spDotace")>  _
Public Function SpDotace(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpDotaceResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpDotaceResult))
    End Function
	
	<[Function](Name:="dbo.spDotace2")>  _
Public Function SpDotace2(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpDotace2Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpDotace2Result))
    End Function
	
	<[Function](Name:="dbo.spDotace3")>  _
Public Function SpDotace3(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpDotace3Result)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpDotace3Result))
    End Function
	
	''' <summary>
	''' Takes the date range alone, like the SpDotace group, and returns its own result class.
	''' </summary>
	<[Function](Name:="dbo.spExcelKrizovyRozborPecovatelek")>  _
Public Function SpExcelKrizovyRozborPecovatelek(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpExcelKrizovyRozborPecovatelekResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpExcelKrizovyRozborPecovatelekResult))
    End Function
	
	''' <summary>
	''' Okrsek is declared VarChar(200) here, twice the width used by the SpDlouhoNeprovedeneUkony
	''' group. When either procedure's parameter definition changes, keep the declared width in step
	''' with it.
	''' </summary>
	<[Function](Name:="dbo.spExcelPivotPece")>  _
Public Function SpExcelPivotPece(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpExcelPivotPeceResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpExcelPivotPeceResult))
    End Function
	
	''' <summary>
	''' Metoda maps to TinyInt and is typed Nullable(Of Byte), so it accepts 0 to 255 or Nothing. A
	''' caller holding an Integer must convert it, and a value such as 300 throws an
	''' OverflowException in CByte before any database call is made.
	''' </summary>
	<[Function](Name:="dbo.spFinPomery")>  _
Public Function SpFinPomery(<Parameter(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Parameter(Name:="Metoda", DbType:="TinyInt")> ByVal metoda As System.Nullable(Of Byte)) As ISingleResult(Of SpFinPomeryResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, metoda).ReturnValue,ISingleResult(Of SpFinPomeryResult))
    End Function
	
	''' <summary>
	''' Keyed by a single RozhodnutiID rather than a KlientID, so it reports on one record of that
	''' kind rather than on a client.
	''' </summary>
	<[Function](Name:="dbo.spFinPomeryTisk")>  _
Public Function SpFinPomeryTisk(<Parameter(Name:="RozhodnutiID", DbType:="Int")> ByVal rozhodnutiID As System.Nullable(Of Integer)) As ISingleResult(Of SpFinPomeryTiskResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), rozhodnutiID).ReturnValue,ISingleResult(Of SpFinPomeryTiskResult))
    End Function
	
	''' <summary>
	''' These Parameter attributes have no Name, so LINQ to SQL uses the VB names datumOd and
	''' datumDo as the SQL parameter names. Renaming these arguments therefore changes what is sent
	''' to the procedure.
	''' </summary>
	<[Function](Name:="dbo.spGrafCiloveSkupinyAktualnichKlientu")>  _
Public Function SpGrafCiloveSkupinyAktualnichKlientu(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpGrafCiloveSkupinyAktualnichKlientuResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpGrafCiloveSkupinyAktualnichKlientuResult))
    End Function
	
	''' <summary>
	''' Here okrsek is an Int, unlike the text Okrsek used by the other report procedures. Its
	''' attribute has no Name, so the VB name is sent, while the two dates use explicit names.
	''' </summary>
	<[Function](Name:="dbo.spGrafHodnoceniSobestacnostiADL")>  _
Public Function SpGrafHodnoceniSobestacnostiADL(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafHodnoceniSobestacnostiADLResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpGrafHodnoceniSobestacnostiADLResult))
    End Function
	
	''' <summary>
	''' Has the same signature as SpGrafHodnoceniSobestacnostiADL, including the unnamed integer
	''' okrsek.
	''' </summary>
	<[Function](Name:="dbo.spGrafHodnoceniSobestacnostiIADL")>  _
Public Function SpGrafHodnoceniSobestacnostiIADL(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByVal okrsek As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafHodnoceniSobestacnostiIADLResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, okrsek).ReturnValue,ISingleResult(Of SpGrafHodnoceniSobestacnostiIADLResult))
    End Function
	
	''' <summary>
	''' Takes a client key and a posledniMesice count instead of a date range, both Int with no
	''' explicit Name, so the VB names are sent. SpGrafOdebraneUkonyKlient, SpGrafPeceKlient,
	''' SpGrafPeceZaklFakKlient and SpGrafUkonyZaklFakKlient use the same pair.
	''' </summary>
	<[Function](Name:="dbo.spGrafObedyKlient")>  _
Public Function SpGrafObedyKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafObedyKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, posledniMesice).ReturnValue,ISingleResult(Of SpGrafObedyKlientResult))
    End Function
	
	''' <summary>
	''' The worker counterpart of SpGrafObedyKlient: pracovnik replaces klient, and the argument
	''' order is key then month count.
	''' </summary>
	<[Function](Name:="dbo.spGrafObedyPracovnik")>  _
Public Function SpGrafObedyPracovnik(<Parameter(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafObedyPracovnikResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik, posledniMesice).ReturnValue,ISingleResult(Of SpGrafObedyPracovnikResult))
    End Function
	
	''' <summary>
	''' The key comes first and the month count second. Swapping the two Integer arguments at a call
	''' site still compiles, but the procedure would receive them the wrong way round.
	''' </summary>
	<[Function](Name:="dbo.spGrafOdebraneUkonyKlient")>  _
Public Function SpGrafOdebraneUkonyKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafOdebraneUkonyKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, posledniMesice).ReturnValue,ISingleResult(Of SpGrafOdebraneUkonyKlientResult))
    End Function
	
	<[Function](Name:="dbo.spGrafPeceKlient")>  _
Public Function SpGrafPeceKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafPeceKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, posledniMesice).ReturnValue,ISingleResult(Of SpGrafPeceKlientResult))
    End Function
	
	''' <summary>
	''' Unlike SpGrafPecePracovnikKarta below, this takes a named date range rather than a worker
	''' key and month count.
	''' </summary>
	<[Function](Name:="dbo.spGrafPecePracovnik")>  _
Public Function SpGrafPecePracovnik(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpGrafPecePracovnikResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpGrafPecePracovnikResult))
    End Function
	
	''' <summary>
	''' Uses the same key-and-month-count shape as SpGrafObedyPracovnik.
	''' </summary>
	<[Function](Name:="dbo.spGrafPecePracovnikKarta")>  _
Public Function SpGrafPecePracovnikKarta(<Parameter(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafPecePracovnikKartaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik, posledniMesice).ReturnValue,ISingleResult(Of SpGrafPecePracovnikKartaResult))
    End Function
	
	''' <summary>
	''' Takes the same date range as SpGrafPecePracovnik and returns a separate result class.
	''' </summary>
	<[Function](Name:="dbo.spGrafPecePracovnikNeznamy")>  _
Public Function SpGrafPecePracovnikNeznamy(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpGrafPecePracovnikNeznamyResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpGrafPecePracovnikNeznamyResult))
    End Function
	
	''' <summary>
	''' Takes a client key and month count, again with unnamed parameters.
	''' </summary>
	<[Function](Name:="dbo.spGrafPeceZaklFakKlient")>  _
Public Function SpGrafPeceZaklFakKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafPeceZaklFakKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, posledniMesice).ReturnValue,ISingleResult(Of SpGrafPeceZaklFakKlientResult))
    End Function
	
	<[Function](Name:="dbo.spGrafUkonyZaklFakKlient")>  _
Public Function SpGrafUkonyZaklFakKlient(<Parameter(DbType:="Int")> ByVal klient As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal posledniMesice As System.Nullable(Of Integer)) As ISingleResult(Of SpGrafUkonyZaklFakKlientResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klient, posledniMesice).ReturnValue,ISingleResult(Of SpGrafUkonyZaklFakKlientResult))
    End Function
	
	''' <summary>
	''' Is the date-range member of the ZaklFak procedures; the other two are keyed by client.
	''' </summary>
	<[Function](Name:="dbo.spGrafUkonyZaklFakSoubeh")>  _
Public Function SpGrafUkonyZaklFakSoubeh(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpGrafUkonyZaklFakSoubehResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpGrafUkonyZaklFakSoubehResult))
    End Function
	
	''' <summary>
	''' SpChybejiciCisObeda, SpChybejiciTrasaObeda and SpJineCisObeda all take only a named date
	''' range.
	''' </summary>
	<[Function](Name:="dbo.spChybejiciCisObeda")>  _
Public Function SpChybejiciCisObeda(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpChybejiciCisObedaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpChybejiciCisObedaResult))
    End Function
	
	<[Function](Name:="dbo.spChybejiciTrasaObeda")>  _
Public Function SpChybejiciTrasaObeda(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpChybejiciTrasaObedaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpChybejiciTrasaObedaResult))
    End Function
	
	''' <summary>
	''' Takes a single Datum rather than a range, plus a Klient key. Both are nullable, so either
	''' can be sent as SQL NULL.
	''' </summary>
	<[Function](Name:="dbo.spInventura")>  _
Public Function SpInventura(<Parameter(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Parameter(Name:="Klient", DbType:="Int")> ByVal klient As System.Nullable(Of Integer)) As ISingleResult(Of SpInventuraResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum, klient).ReturnValue,ISingleResult(Of SpInventuraResult))
    End Function
	
	''' <summary>
	''' Like SpGrafCiloveSkupinyAktualnichKlientu, its date parameters are unnamed, so the VB names
	''' datumOd and datumDo reach the procedure.
	''' </summary>
	<[Function](Name:="dbo.spJakSeONasDozvedeli")>  _
Public Function SpJakSeONasDozvedeli(<Parameter(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpJakSeONasDozvedeliResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpJakSeONasDozvedeliResult))
    End Function
	
	''' <summary>
	''' Both strings are NVarChar(128). Only the first has an explicit SQL name, so the second is
	''' sent under the VB name pravo, and passing Nothing for either sends SQL NULL.
	''' </summary>
	<[Function](Name:="dbo.spJePravo")>  _
Public Function SpJePravo(<Parameter(Name:="Nazev", DbType:="NVarChar(128)")> ByVal nazev As String, <Parameter(DbType:="NVarChar(128)")> ByVal pravo As String) As ISingleResult(Of SpJePravoResult)
        ' Any answer arrives as rows of SpJePravoResult rather than through an output parameter or
        ' the return status, so it must be read by enumerating the result, which may hold no rows.
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nazev, pravo).ReturnValue,ISingleResult(Of SpJePravoResult))
    End Function
	
	''' <summary>
	''' The third argument, Trasa, is a nullable Int filter, unlike the text Okrsek filters used
	''' elsewhere.
	''' </summary>
	<[Function](Name:="dbo.spJidla")>  _
Public Function SpJidla(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer)) As ISingleResult(Of SpJidlaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, trasa).ReturnValue,ISingleResult(Of SpJidlaResult))
    End Function
	
	<[Function](Name:="dbo.spJineCisObeda")>  _
Public Function SpJineCisObeda(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpJineCisObedaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpJineCisObedaResult))
    End Function
	
	''' <summary>
	''' Only an upper bound, DatumDo, is passed; no lower date reaches the procedure.
	''' </summary>
	<[Function](Name:="dbo.spJmenaPodleDonatoru")>  _
Public Function SpJmenaPodleDonatoru(<Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpJmenaPodleDonatoruResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumDo).ReturnValue,ISingleResult(Of SpJmenaPodleDonatoruResult))
    End Function
	
	''' <summary>
	''' Has the same single-date shape as SpJmenaPodleDonatoru.
	''' </summary>
	<[Function](Name:="dbo.spJmenaPodleOKRSKU")>  _
Public Function SpJmenaPodleOKRSKU(<Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpJmenaPodleOKRSKUResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumDo).ReturnValue,ISingleResult(Of SpJmenaPodleOKRSKUResult))
    End Function
	
	''' <summary>
	''' Interval is TinyInt and Nullable(Of Byte), with the same 0 to 255 limit as Metoda. The
	''' ExecuteMethodCall arguments must keep the order datumOd, datumDo, interval, okrsek.
	''' </summary>
	<[Function](Name:="dbo.spJubilea")>  _
Public Function SpJubilea(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Interval", DbType:="TinyInt")> ByVal interval As System.Nullable(Of Byte), <Parameter(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String) As ISingleResult(Of SpJubileaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, interval, okrsek).ReturnValue,ISingleResult(Of SpJubileaResult))
    End Function
	
	''' <summary>
	''' Has the same shape as SpJubilea, except that the fourth argument is DPS. The SQL name comes
	''' from the attribute, so the VB spelling dPS has no effect on the call.
	''' </summary>
	<[Function](Name:="dbo.spJubileaKnihaDPS")>  _
Public Function SpJubileaKnihaDPS(<Parameter(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Parameter(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Parameter(Name:="Interval", DbType:="TinyInt")> ByVal interval As System.Nullable(Of Byte), <Parameter(Name:="DPS", DbType:="VarChar(100)")> ByVal dPS As String) As ISingleResult(Of SpJubileaKnihaDPSResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, interval, dPS).ReturnValue,ISingleResult(Of SpJubileaKnihaDPSResult))
    End Function
	
	''' <summary>
	''' Takes one nullable PracovnikID; passing Nothing sends SQL NULL rather than skipping the
	''' parameter.
	''' </summary>
	<[Function](Name:="dbo.spKariera")>  _
Public Function SpKariera(<Parameter(Name:="PracovnikID", DbType:="Int")> ByVal pracovnikID As System.Nullable(Of Integer)) As ISingleResult(Of SpKarieraResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnikID).ReturnValue,ISingleResult(Of SpKarieraResult))
    End Function
	
	''' <summary>
	''' The attribute sends the value as ID, so the VB parameter iD can be renamed without affecting
	''' the call.
	''' </summary>
	<[Function](Name:="dbo.spKartaKlienta")>  _
Public Function SpKartaKlienta(<Parameter(Name:="ID", DbType:="Int")> ByVal iD As System.Nullable(Of Integer)) As ISingleResult(Of SpKartaKlientaResult)
        Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), iD).ReturnValue,ISingleResult(Of SpKartaKlientaResult))
    End Function
	
End Class
