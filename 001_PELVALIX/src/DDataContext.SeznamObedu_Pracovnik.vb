' Exposes SQL Server stored procedures as typed methods on the LINQ to SQL data context. Each
' method carries a FunctionAttribute that names the procedure and ParameterAttribute entries that
' name and type its SQL parameters. Its body passes the running method's reflection info and its
' own arguments, in declaration order, to ExecuteMethodCall, which builds the command, binds the
' values and runs it. The rows come back through ReturnValue: ISingleResult for one result set, or
' IMultipleResults where two result shapes are declared. Results are read lazily, and a LINQ to
' SQL result can be enumerated only once, so callers should copy the rows if they need them again.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection
Imports System.Linq.Expressions


Partial Public Class DDataContext
	Inherits System.Data.Linq.DataContext
	
	''' <summary>
	''' Runs dbo.spSeznamLidiBezObeda for one date and one route number. Both arguments are
	''' nullable, and Nothing is sent as SQL NULL. The procedure decides what a missing date or
	''' route means, so there is no default on this side.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamLidiBezObeda")>  _
	Public Function SpSeznamLidiBezObeda(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Datum", DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasa", DbType:="Int")> ByVal trasa As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamLidiBezObedaResult)
		' MethodInfo.GetCurrentMethod lets ExecuteMethodCall read the attributes on this
		' declaration. The procedure name and the parameter mapping therefore come from the
		' attributes, not from the method name. The arguments must follow the order of the
		' parameter list; swapping datum and trasa here would bind each value to the other SQL
		' parameter.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datum, trasa).ReturnValue,ISingleResult(Of SpSeznamLidiBezObedaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamLidiPokladna")>  _
	Public Function SpSeznamLidiPokladna(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Sloupec", DbType:="Int")> ByVal sloupec As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(200)")> ByVal okrsek As String) As ISingleResult(Of SpSeznamLidiPokladnaResult)
		' Rows are turned into SpSeznamLidiPokladnaResult objects by matching result column names
		' to that type's mapped members. A column the procedure renames is no longer filled.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), sloupec, okrsek).ReturnValue,ISingleResult(Of SpSeznamLidiPokladnaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamLogin")>  _
	Public Function SpSeznamLogin(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamLoginResult)
		' The three values are forwarded in the same order as the signature; ExecuteMethodCall
		' pairs them with the parameters by position.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uzivatel, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamLoginResult))
	End Function
	
	''' <summary>
	''' Takes a date range and a BigInt filter carried as Nullable(Of Long). Its signature matches
	''' SpSeznamLogZaznamy exactly, so the compiler cannot catch a call to the wrong one of the two.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamLogPrint")>  _
	Public Function SpSeznamLogPrint(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="BigInt")> ByVal filtr As System.Nullable(Of Long)) As ISingleResult(Of SpSeznamLogPrintResult)
		' The cast target must be the same element type the method declares. ExecuteMethodCall
		' builds the result from the declared return type, so the two must change together.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, filtr).ReturnValue,ISingleResult(Of SpSeznamLogPrintResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamLogZaznamy")>  _
	Public Function SpSeznamLogZaznamy(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="BigInt")> ByVal filtr As System.Nullable(Of Long)) As ISingleResult(Of SpSeznamLogZaznamyResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, filtr).ReturnValue,ISingleResult(Of SpSeznamLogZaznamyResult))
	End Function
	
	''' <summary>
	''' The named parameters DatumOd and DatumDo are sent with a capital D regardless of the VB
	''' casing. Either end of the range may be Nothing, which is sent as NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamNadbytecnychUkonu")>  _
	Public Function SpSeznamNadbytecnychUkonu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamNadbytecnychUkonuResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamNadbytecnychUkonuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObedu")>  _
	Public Function SpSeznamObedu(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal uzivatel As String) As ISingleResult(Of SpSeznamObeduResult)
		' The single argument is still passed after the MethodInfo, in the same slot order that
		' ExecuteMethodCall expects for every method here.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uzivatel).ReturnValue,ISingleResult(Of SpSeznamObeduResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduNaStvrzence")>  _
	Public Function SpSeznamObeduNaStvrzence(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduNaStvrzenceResult)
		' For example, klientID = 42 with both dates set sends @KlientID = 42 and the two DateTime
		' values. The rows come back as SpSeznamObeduNaStvrzenceResult.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduNaStvrzenceResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduNaStvrzenceC")>  _
	Public Function SpSeznamObeduNaStvrzenceC(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CivilistaID", DbType:="Int")> ByVal civilistaID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduNaStvrzenceCResult)
		' civilistaID is first in the argument list because it is declared first. Moving it would
		' send the key to a date parameter.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), civilistaID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduNaStvrzenceCResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduNaStvrzenceP")>  _
	Public Function SpSeznamObeduNaStvrzenceP(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="PracovnikID", DbType:="Int")> ByVal pracovnikID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduNaStvrzencePResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnikID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduNaStvrzencePResult))
	End Function
	
	''' <summary>
	''' Same parameter names and types as SpSeznamObeduNaStvrzence, so only the procedure name and
	''' the result type tell them apart at the call site.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduNaStvrzenceV")>  _
	Public Function SpSeznamObeduNaStvrzenceV(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduNaStvrzenceVResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduNaStvrzenceVResult))
	End Function
	
	''' <summary>
	''' Identical signature to SpSeznamObeduNaStvrzenceV. It runs dbo.spSeznamObeduNaStvrzenceV2 and
	''' returns a separate row type, so the two result sets cannot be mixed without conversion.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduNaStvrzenceV2")>  _
	Public Function SpSeznamObeduNaStvrzenceV2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduNaStvrzenceV2Result)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduNaStvrzenceV2Result))
	End Function
	
	''' <summary>
	''' Queries meals for one client and a date range using the named parameters KlientID, DatumOd
	''' and DatumDo. The range goes to the server as given, with no validation here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduStravnikAObdobi")>  _
	Public Function SpSeznamObeduStravnikAObdobi(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduStravnikAObdobiResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduStravnikAObdobiResult))
	End Function
	
	''' <summary>
	''' Takes only a date range with no key. The rows come back as SpSeznamObeduVekResult.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamObeduVek")>  _
	Public Function SpSeznamObeduVek(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamObeduVekResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamObeduVekResult))
	End Function
	
	''' <summary>
	''' Has no parameters, so ExecuteMethodCall receives only the context and the MethodInfo, and
	''' the command carries no parameter values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamOdpracUzaverky")>  _
	Public Function SpSeznamOdpracUzaverky() As ISingleResult(Of SpSeznamOdpracUzaverkyResult)
		' Even with no inputs the result is a lazily read single result set, subject to the same
		' once-only enumeration.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,ISingleResult(Of SpSeznamOdpracUzaverkyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPlanKlientu")>  _
	Public Function SpSeznamPlanKlientu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klicovy", DbType:="VarChar(100)")> ByVal klicovy As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(100)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasavs", DbType:="VarChar(150)")> ByVal trasavs As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamPlanKlientuResult)
		' The seven values are forwarded in declaration order. Adding a parameter to the signature
		' means adding it at the same position here.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), status, okrsek, klicovy, pecovatelka, trasavs, donator, datum).ReturnValue,ISingleResult(Of SpSeznamPlanKlientuResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPlanKlientuCastiDne")>  _
	Public Function SpSeznamPlanKlientuCastiDne(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Status", DbType:="Int")> ByVal status As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Klicovy", DbType:="VarChar(100)")> ByVal klicovy As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Pecovatelka", DbType:="VarChar(100)")> ByVal pecovatelka As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Trasavs", DbType:="VarChar(150)")> ByVal trasavs As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Donator", DbType:="VarChar(150)")> ByVal donator As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal datum As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pocetDnu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPlanKlientuCastiDneResult)
		' Eight arguments in declaration order; pocetDnu must stay last, after datum, to match the
		' signature.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), status, okrsek, klicovy, pecovatelka, trasavs, donator, datum, pocetDnu).ReturnValue,ISingleResult(Of SpSeznamPlanKlientuCastiDneResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPnP")>  _
	Public Function SpSeznamPnP(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal statusKlient As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Okrsek", DbType:="VarChar(100)")> ByVal okrsek As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pnp0 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pnp1 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pnp2 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pnp3 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pnp4 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal pnp5 As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal vseNeboPosledni As System.Nullable(Of Boolean)) As ISingleResult(Of SpSeznamPnPResult)
		' The six flags are passed in ascending order after okrsek. Reordering them would silently
		' move each value to a neighbouring bit parameter.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), statusKlient, okrsek, pnp0, pnp1, pnp2, pnp3, pnp4, pnp5, vseNeboPosledni).ReturnValue,ISingleResult(Of SpSeznamPnPResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPracovnikDeti")>  _
	Public Function SpSeznamPracovnikDeti(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikDetiResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik).ReturnValue,ISingleResult(Of SpSeznamPracovnikDetiResult))
	End Function
	
	''' <summary>
	''' The mapped procedure name begins with a capital S, and it is used exactly as written in the
	''' attribute. The filtr parameter here is Int, not the BigInt used by the log queries.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.SpSeznamPracovnikNeodprac")>  _
	Public Function SpSeznamPracovnikNeodprac(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal filtr As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikNeodpracResult)
		' pracovnik is passed before filtr, matching the declaration, so both are bound by
		' position.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik, filtr).ReturnValue,ISingleResult(Of SpSeznamPracovnikNeodpracResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPracovnikSkoleniBOZP")>  _
	Public Function SpSeznamPracovnikSkoleniBOZP(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikSkoleniBOZPResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik).ReturnValue,ISingleResult(Of SpSeznamPracovnikSkoleniBOZPResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPracovnikSkoly")>  _
	Public Function SpSeznamPracovnikSkoly(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikSkolyResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik).ReturnValue,ISingleResult(Of SpSeznamPracovnikSkolyResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.SpSeznamPracovnikSmenyVizualizace")>  _
	Public Function SpSeznamPracovnikSmenyVizualizace(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikSmenyVizualizaceResult)
		' The argument order is range first, then worker key, unlike the single-key methods where
		' the key comes first.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), datumOd, datumDo, pracovnik).ReturnValue,ISingleResult(Of SpSeznamPracovnikSmenyVizualizaceResult))
	End Function
	
	''' <summary>
	''' Two ResultTypeAttribute entries declare the row types that the procedure's result sets may
	''' have. The method therefore returns IMultipleResults rather than a single typed sequence.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPracovnikuComboCheckSum")>  _
	<Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpSeznamPracovnikuComboCheckSumResult1)),  _
	Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(SpSeznamPracovnikuComboCheckSumResult2))>  _
	Public Function SpSeznamPracovnikuComboCheckSum() As IMultipleResults
		' The caller reads each set with GetResult(Of T), in the order the procedure produces
		' them, using the types declared above. Asking for a type not listed in
		' ResultTypeAttribute does not match this mapping.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo)).ReturnValue,IMultipleResults)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPracovnikVzdelavani")>  _
	Public Function SpSeznamPracovnikVzdelavani(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikVzdelavaniResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik).ReturnValue,ISingleResult(Of SpSeznamPracovnikVzdelavaniResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPracovnikZdravotniProhlidky")>  _
	Public Function SpSeznamPracovnikZdravotniProhlidky(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal pracovnik As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamPracovnikZdravotniProhlidkyResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pracovnik).ReturnValue,ISingleResult(Of SpSeznamPracovnikZdravotniProhlidkyResult))
	End Function
	
	''' <summary>
	''' Takes a client key and a date range with named parameters, the same shape as the meal
	''' receipt queries but a different procedure and row type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamPujcenychVeci")>  _
	Public Function SpSeznamPujcenychVeci(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date)) As ISingleResult(Of SpSeznamPujcenychVeciResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo).ReturnValue,ISingleResult(Of SpSeznamPujcenychVeciResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamSmluvKlienta")>  _
	Public Function SpSeznamSmluvKlienta(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSmluvKlientaResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID).ReturnValue,ISingleResult(Of SpSeznamSmluvKlientaResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamSpojenychUkonuNaStvrzence")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzence(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceResult)
		' Four arguments in declaration order, with skupinaUkonu last.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzenceResult))
	End Function
	
	''' <summary>
	''' Same four parameters as SpSeznamSpojenychUkonuNaStvrzence. Only the mapped procedure name,
	''' taken verbatim from the attribute, and the result type differ.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult))
	End Function
	
	''' <summary>
	''' Same four parameters; it runs the _seskup variant and returns its own row type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamSpojenychUkonuNaStvrzence_seskup")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzence_seskup(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_seskupResult)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_seskupResult))
	End Function
	
	''' <summary>
	''' Here the group parameter's Name is Skupinaukonu, with a lowercase u, and that string is sent
	''' as the SQL parameter name. The VB parameter skupinaukonu follows the same spelling.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamSpojenychUkonuNaStvrzence_seskupdopredu")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzence_seskupdopredu(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Skupinaukonu", DbType:="Int")> ByVal skupinaukonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_seskupdopreduResult)
		' skupinaukonu is forwarded last, matching its position in the signature.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo, skupinaukonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_seskupdopreduResult))
	End Function
	
	''' <summary>
	''' Same four parameters as the other _seskupdopredu call, with the group named SkupinaUkonu. It
	''' maps to the _vratka procedure and returns a separate row type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.spSeznamSpojenychUkonuNaStvrzence_seskupdopredu_vratka")>  _
	Public Function SpSeznamSpojenychUkonuNaStvrzence_seskupdopredu_vratka(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="KlientID", DbType:="Int")> ByVal klientID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumOd", DbType:="DateTime")> ByVal datumOd As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DatumDo", DbType:="DateTime")> ByVal datumDo As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="SkupinaUkonu", DbType:="Int")> ByVal skupinaUkonu As System.Nullable(Of Integer)) As ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_seskupdopredu_vratkaResult)
		' As in every method here, the cast requires the element type to match the declared return
		' type exactly.
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), klientID, datumOd, datumDo, skupinaUkonu).ReturnValue,ISingleResult(Of SpSeznamSpojenychUkonuNaStvrzence_seskupdopredu_vratkaResult))
	End Function
	
End Class
